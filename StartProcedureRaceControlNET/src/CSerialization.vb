Imports System.Xml.Serialization

''' <summary>
''' Saves objects as XML files, one a name, in the user's application data folder.
''' </summary>
Public Class CSerialization

    ''' <summary>
    ''' Resolved once per run, as a subfolder of the user's roaming application data folder.
    ''' </summary>
    Public Shared Folder As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "StartProcedureRaceControlNET")

    Public Shared Sub Serialize(ByVal Obj As Object, ByVal Name As String)
        ' CreateDirectory does nothing when the folder already exists, so each save can call it.
        System.IO.Directory.CreateDirectory(Folder)
        ' FileMode.Create truncates any existing file, so each save rewrites the whole file.
        Using Stream As New System.IO.FileStream(FileOf(Name), System.IO.FileMode.Create)
            Call New XmlSerializer(Obj.GetType).Serialize(Stream, Obj)
        End Using
    End Sub

    Public Shared Function Deserialize(Of T)(ByVal Name As String) As T
        ' FileMode.Open throws when no file of that name exists; fMain's constructor catches that
        ' when it loads the profiles.
        Using Stream As New System.IO.FileStream(FileOf(Name), System.IO.FileMode.Open)
            Return New XmlSerializer(GetType(T)).Deserialize(Stream)
        End Using
    End Function

    Public Shared Function ToXElement(ByVal Obj As Object) As XElement
        Dim Document As New XDocument
        Using Writer = Document.CreateWriter
            ' The same serializer writes into the document, so bSend and bStop send the same
            ' elements a save would write.
            Call New XmlSerializer(Obj.GetType).Serialize(Writer, Obj)
        End Using
        Return Document.Root
    End Function

    Private Shared Function FileOf(ByVal Name As String) As String
        Return System.IO.Path.Combine(Folder, Name & ".xml")
    End Function

End Class
