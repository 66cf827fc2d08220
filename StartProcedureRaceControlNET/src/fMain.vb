' Main form: the constructor gathers fifteen numbered rows of controls into arrays, loads saved
' profiles into the profile list and restores a saved speech voice. License handling builds a
' license object from application settings and activates it with the stored key, then saves the
' random key it returns. Dispose frees designer components before the base form.
Imports System.ComponentModel
Imports JalbeNia
Imports System.Net.Sockets
Imports System.Speech.Synthesis
Imports IO.ESL

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BuDeleteProfile As Button
    Friend WithEvents BuEdit As Button
    Friend WithEvents BuSave As Button
    Friend WithEvents BuCancel As Button
    Friend WithEvents CbShow15 As CheckBox
    Friend WithEvents CbShow14 As CheckBox
    Friend WithEvents CbShow13 As CheckBox
    Friend WithEvents CbShow12 As CheckBox
    Friend WithEvents CbShow11 As CheckBox
    Friend WithEvents CbShow10 As CheckBox
    Friend WithEvents CbShow9 As CheckBox
    Friend WithEvents CbShow8 As CheckBox
    Friend WithEvents CbShow7 As CheckBox
    Friend WithEvents CbShow6 As CheckBox
    Friend WithEvents CbShow5 As CheckBox
    Friend WithEvents CbShow4 As CheckBox
    Friend WithEvents CbShow3 As CheckBox
    Friend WithEvents CbShow2 As CheckBox
    Friend WithEvents CbShow1 As CheckBox
    Friend WithEvents Label1 As Label

    Dim portNumber As Integer = 55001
    Dim client As TcpClient
    Dim received As New List(Of Byte)
    ''' <summary>
    ''' True from the start of Connect until it ends, so that only one runs at a time.
    ''' </summary>
    Dim Connecting As Boolean = False

    Dim synthVoice As New SpeechSynthesizer()

    ''' <summary>
    ''' Each array is sized for indices 0 to 15, but only 1 to 15 are filled, so index 0 stays
    ''' unused. The arrays sized 14 cover rows 1 to 14.
    ''' </summary>
    Dim LaInfo(15) As TextBox
    Dim TbTime(15) As MaskedTextBox
    Dim TbCountDown(15) As MaskedTextBox
    Dim CbAlert(15) As CheckBox
    Dim CbShow(15) As CheckBox
    Dim LaPlus(14) As Label
    Dim TbPlus(14) As MaskedTextBox
    Dim FullText(15) As String
    Dim GapsM(14) As Integer
    Dim GapsS(14) As Integer
    Dim VoiceDone(15) As Boolean
    Dim FlashDone(15) As Boolean
    Dim Edit As Boolean = False

    Dim AskQuestion As New DgQuestion
    Dim AskAnswer As New DgInput
    Dim AskIP As New DgIP

    Public License As CsLicense

    Public Sub New()
        InitializeComponent()
        ' Controls are looked up by name, such as "TbTime3". A control that is not found there
        ' leaves its array slot as Nothing.
        For N As Integer = 1 To 15
            LaInfo(N) = Controls("LaInfo" & N)
            TbTime(N) = Controls("TbTime" & N)
            TbCountDown(N) = Controls("TbCountDown" & N)
            CbAlert(N) = Controls("CbAlert" & N)
            CbShow(N) = Controls("CbShow" & N)
            ' In a single-line If, both statements after the colon run only when N is below 15,
            ' because row 15 has no plus controls.
            If N < 15 Then LaPlus(N) = Controls("LaPlus" & N) : TbPlus(N) = Controls("TbPlus" & N)
        Next
        Try
            ' Any failure to read or convert the profiles is swallowed, so Profiles keeps its
            ' earlier value. This includes two profiles sharing a name, which makes ToDictionary
            ' throw.
            GlobalDatas.Profiles = CSerialization.Deserialize(Of List(Of CProfile))("Profiles").ToDictionary(Function(P) P.Name)
        Catch ex As Exception
        End Try
        CbProfile.Items.AddRange(GlobalDatas.Profiles.Keys.ToArray)
        ' The handler is called directly so that state built from the start field is set up before
        ' the user types anything.
        tbStart_TextChanged(Me, New EventArgs())
        Try
            ' An empty setting keeps the default voice. A voice that cannot be selected is
            ' ignored.
            If My.Settings.Voice <> "" Then synthVoice.SelectVoice(My.Settings.Voice)
        Catch ex As Exception
        End Try
    End Sub

    Friend Shared Function NewLicense() As CsLicense
        Return New CsLicense(My.Settings.ApplicationID, My.Settings.PrivateKey, My.Settings.PublicKey, My.Settings.RandomKey)
    End Function

    ''' <summary>
    ''' Activates the saved license key and keeps the random key that the activation gives.
    ''' </summary>
    Public Function ActivateLicense() As Boolean
        Try
            ' An existing license object is reused.
            If License Is Nothing Then License = NewLicense()
            If Not License.Activate(My.Settings.LicenseKey) Then Return False
            ' The random key is saved only after a successful activation. The result still depends
            ' on Valid, not just on the Activate result.
            My.Settings.RandomKey = License.RandomKey
            My.Settings.Save()
            Return License.Valid
        Catch ex As Exception
            Return False
        End Try
    End Function

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form dispose even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
