Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms as the user would: each test has its own profile folder, pumps the
''' message loop while it waits, and answers modal dialogs from a timer.
''' </summary>
Module UI

    ''' <summary>
    ''' A fresh profile folder and an empty profile list, then fMain as the start creates it.
    ''' </summary>
    Function NewMain(Optional ByVal Show As Boolean = True) As fMain
        CSerialization.Folder = System.IO.Path.Combine(System.IO.Path.GetTempPath, "sprc-tests", Guid.NewGuid.ToString)
        GlobalDatas.Profiles = New Dictionary(Of String, CProfile)
        Dim F As New fMain
        If Show Then F.Show() : Pump(0.2)
        Return F
    End Function

    ''' <summary>
    ''' The program started again on the same profile folder.
    ''' </summary>
    Function Restart() As fMain
        GlobalDatas.Profiles = New Dictionary(Of String, CProfile)
        Return New fMain
    End Function

    ReadOnly Property Settings As Start_Procedure_Race_Control_NET.My.MySettings
        Get
            Return Start_Procedure_Race_Control_NET.My.MySettings.Default
        End Get
    End Property

    Function Profile(ByVal Name As String, ByVal StartTime As String, ParamArray Titles() As String) As CProfile
        Dim P As New CProfile(Name) With {.StartTime = StartTime}
        For N As Integer = 1 To Titles.Length
            P.Title(N) = Titles(N - 1)
        Next
        Return P
    End Function

    ''' <summary>
    ''' Adds the profile to the list and selects it in the window, as choosing it does.
    ''' </summary>
    Sub Choose(ByVal F As fMain, ByVal P As CProfile)
        GlobalDatas.Profiles(P.Name) = P
        F.CbProfile.Items.Add(P.Name)
        F.CbProfile.SelectedItem = P.Name
    End Sub

    Sub Pump(ByVal Seconds As Double)
        WaitFor(Function() False, Seconds)
    End Sub

    Function WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Double = 5) As Boolean
        Dim Until As Date = Now.AddSeconds(Seconds)
        Do
            Application.DoEvents()
            If Condition() Then Return True
            Threading.Thread.Sleep(10)
        Loop While Now < Until
        Return False
    End Function

    ''' <summary>
    ''' Once a form of type T is open, hands it to Act; for the modal dialogs that a click opens.
    ''' </summary>
    Function Answer(Of T As Form)(ByVal Act As Action(Of T)) As Timer
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick, Sub()
                                    Dim Dialog As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(D) D.Visible)
                                    If Dialog Is Nothing Then Return
                                    Ticker.Dispose()
                                    Act(Dialog)
                                End Sub
        Ticker.Start()
        Return Ticker
    End Function

    Function Field(ByVal F As Object, ByVal Name As String) As Object
        Return F.GetType.GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)
    End Function

End Module
