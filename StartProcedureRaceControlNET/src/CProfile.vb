''' <summary>
''' A start procedure: its start time and up to 15 timed steps. Index 0 of each array is unused, so
''' step N sits under N like the numbered step controls of fMain; TimeAdd(N) is the gap after step N.
''' </summary>
Public Class CProfile
    Public Property Name As String = ""
    ''' <summary>hh:mm:ss</summary>
    Public Property StartTime As String = ""
    Public Property Title As String() = New String(15) {}
    ''' <summary>mm:ss; a new profile's gaps read 00:00.</summary>
    Public Property TimeAdd As String() = Enumerable.Repeat("00:00", 15).ToArray
    Public Property Alert As Boolean() = New Boolean(15) {}
    Public Property Show As Boolean() = New Boolean(15) {}

    ''' <summary>
    ''' For the XML serializer.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal Name As String)
        Me.Name = Name
    End Sub
End Class
