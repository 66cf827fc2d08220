' Stand-in for System.Speech, which Mono does not have: only the members that fMain calls. It hands
' on to espeak-ng (Debian's package) for the installed voices and the speech, and writes each text
' that it speaks to standard output, so that a run without a sound card shows it.
Imports System.Collections.ObjectModel

Namespace System.Speech.Synthesis

    Public Class SpeechSynthesizer
        Private _Voice As String = ""

        ''' <summary>
        ''' espeak-ng --voices lists a voice a line under a header: priority, language, age and
        ''' gender, then the name with its spaces written as underscores.
        ''' </summary>
        Public Function GetInstalledVoices() As ReadOnlyCollection(Of InstalledVoice)
            Dim Voices As New List(Of InstalledVoice)
            Dim Lines() As String = Espeak("--voices", True).StandardOutput.ReadToEnd.Split(ControlChars.Lf)
            For Each Line As String In Lines.Skip(1)
                Dim Columns() As String = Line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                If Columns.Length >= 4 Then Voices.Add(New InstalledVoice(Columns(3).Replace("_", " ")))
            Next
            Return Voices.AsReadOnly
        End Function

        Public Sub SelectVoice(ByVal name As String)
            If Not GetInstalledVoices.Any(Function(V) V.VoiceInfo.Name = name) Then
                Throw New ArgumentException("No installed voice is named " & name, NameOf(name))
            End If
            _Voice = name
        End Sub

        Public Sub SpeakAsync(ByVal textToSpeak As String)
            Console.WriteLine(textToSpeak)
            Dim Arguments As String = """" & textToSpeak.Replace("""", "\""") & """"
            If _Voice <> "" Then Arguments = "-v """ & _Voice & """ " & Arguments
            Espeak(Arguments, False)
        End Sub

        Private Shared Function Espeak(ByVal Arguments As String, ByVal ReadOutput As Boolean) As Process
            Return Process.Start(New ProcessStartInfo("espeak-ng", Arguments) With {
                .UseShellExecute = False,
                .RedirectStandardOutput = ReadOutput})
        End Function
    End Class

    Public Class InstalledVoice
        Public ReadOnly Property VoiceInfo As VoiceInfo

        Friend Sub New(ByVal Name As String)
            VoiceInfo = New VoiceInfo(Name)
        End Sub
    End Class

    Public Class VoiceInfo
        Public ReadOnly Property Name As String

        Friend Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub
    End Class

End Namespace
