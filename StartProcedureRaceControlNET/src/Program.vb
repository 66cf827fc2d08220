Imports JalbeNia

''' <summary>
''' The start: the license is checked and shown on the splash, and the main window opens only
''' with a valid license.
''' </summary>
Module Program

    ''' <summary>
    ''' The splash warns of the end of the license from this many days before it.
    ''' </summary>
    Private Const ReminderDays As Integer = 30

    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        GlobalDatas.Main = New fMain
        Dim Status As String = "License is not activated"
        Dim Valid As Date = Date.MinValue
        Try
            GlobalDatas.Main.License = fMain.NewLicense
            If GlobalDatas.Main.License.CheckActivation(My.Settings.LicenseKey) Then
                Status = "License is activated"
                Valid = GlobalDatas.Main.License.LicenseDetails.ExpirationDate.Value.ToUniversalTime
            End If
        Catch ex As Exception
        End Try
        Dim Reminder As Date = If(Valid = Date.MinValue, Valid, Valid.AddDays(-ReminderDays))
        Using Splash As New FmSplash(Status, Valid, My.Settings.LicenseKey, Reminder)
            Splash.ShowDialog()
        End Using
        If GlobalDatas.Main.License IsNot Nothing AndAlso GlobalDatas.Main.License.Valid Then Application.Run(GlobalDatas.Main)
    End Sub

End Module
