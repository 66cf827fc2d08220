''' <summary>
''' Shares the main form and the string-keyed profiles across the application.
''' </summary>
Module GlobalDatas

    Public Main As fMain

    Public Profiles As New Dictionary(Of String, CProfile)

End Module
