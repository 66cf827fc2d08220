''' <summary>
''' Shows the license state at startup and lets the user enter a key. The constructor picks a layout
''' from the status text and the UTC expiry date: an internet notice, an expired prompt with key
''' entry, or the expiry date with an optional renewal warning. Every layout except the expired
''' prompt starts a five-second auto-close timer, and so does a successful activation.
''' </summary>
Public Class FmSplash

    Private WithEvents TiClose As New Timer

    Public Sub New(ByVal Status As String,
                   ByVal Valid As Date,
                   ByVal Key As String,
                   ByVal Reminder As Date)

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l’appel InitializeComponent().
        LaVersion.Text = "V " + Application.ProductVersion

        TiClose.Enabled = False
        TiClose.Interval = 5000

        ' Initialisation des champs
        LaStatus.Text = Status
        TbKey.Text = Key

        ' Any status containing "internet" skips the date checks.
        If Status.Contains("internet") Then
            LaValid.Text = ""
            TbKey.Visible = False
            BuActivate.Visible = False
            TiClose.Enabled = True
        Else
            ' Valid is compared with UTC now, so it must hold a UTC time.
            If Valid < Now.ToUniversalTime Then
                LaValid.Text = "Please enter a valid license key"
                TbKey.Visible = True
                BuActivate.Visible = True
            Else
                ' Copying the ticks gives an Unspecified Kind, which ToLocalTime treats as UTC.
                LaValid.Text = "Valid until " + New Date(Valid.Ticks).ToLocalTime.ToString
                TbKey.Visible = False
                BuActivate.Visible = False
                If (Now.ToUniversalTime - Reminder).TotalDays > 0 Then
                    ' Days truncates, so 3.9 days left shows as 3.
                    LaWarning.Text = "Your License will be deactivated in " + (Valid - Now.ToUniversalTime).Days.ToString + " days, please contact us for renewal."
                    LaWarning.Visible = True
                End If
                TiClose.Enabled = True
            End If
        End If
    End Sub

    Private Sub BuActivate_Click(sender As Object, e As EventArgs) Handles BuActivate.Click
        ' The key is saved before activating, so it is kept even if activation fails.
        My.Settings.LicenseKey = TbKey.Text
        My.Settings.Save()
        If GlobalDatas.Main.ActivateLicense Then
            LaStatus.Text = "License is activated"
            LaValid.Text = "Valid until " + GlobalDatas.Main.License.LicenseDetails.ExpirationDate.Value.ToLocalTime.ToString
            TbKey.Visible = False
            BuActivate.Visible = False
            TiClose.Enabled = True
        Else
            MessageBox.Show("An error occured during the validation process, please verify your License Key and try again.")
        End If


    End Sub

    Private Sub TiClose_Action() Handles TiClose.Tick
        Try
            ' Stopping the timer first keeps later ticks from calling Close again.
            TiClose.Enabled = False
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub
End Class
