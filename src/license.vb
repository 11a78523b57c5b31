Public Class license

    Private LAST_URL As String = ""

    Public Sub New()

        '
        'Tenemos que llamar a InitializeComponent().
        '
        InitializeComponent()
        currentLicense.Text = currentLicense.Text.Replace("$software_name", "Galvaria TV Show Organizer")
        currentLicense.Text = currentLicense.Text.Replace("$year1", Now.Year)
        ' $year2 is always five above $year1, and both come from the current clock year.
        currentLicense.Text = currentLicense.Text.Replace("$year2", Now.Year + 5)
        currentLicense.Text = currentLicense.Text.Replace("$linkportfolio", general.webPortfolio)
        ' This is assigned only after every placeholder is replaced, so the browser never shows
        ' the raw tokens.
        licencia.DocumentText = currentLicense.Text      'Load the License
        '
        'Tenemos que agregar cualquier constructor adicional debajo.
        '
    End Sub

    Private Sub license_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tcontrol.Enabled = True
        ' Accept stays off until RadioButton2 becomes unchecked.
        btn1.Enabled = False
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            btn1.Enabled = False
        Else
            btn1.Enabled = True
        End If
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Polling stops before the dialog closes, and setting DialogResult closes the modal form.
        tcontrol.Enabled = False
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        tcontrol.Enabled = False
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logo.Click
        general.visitarPortfolio()
    End Sub

    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        ' Mono's WebBrowser has no engine and gives Nothing for StatusText; & makes it "".
        If (licencia.StatusText & "").StartsWith("http://") Then
            ' This is not cleared afterwards, so the most recent link stays stored after the
            ' pointer leaves it.
            LAST_URL = licencia.StatusText
        End If
    End Sub

    Private Sub licencia_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles licencia.NewWindow
        e.Cancel = True  'Cancelar el web browser
        ' Nothing opens if no link has been captured yet.
        If Not LAST_URL = "" Then
            Process.Start(LAST_URL)    'Abrir la nueva URL
        End If
    End Sub
End Class
