' Shows a modal prompt with a caller-supplied title and returns the typed text through the
' DialogResult of the form. An empty value never closes it as OK: the Ok button, the Enter key and
' aceptar all check for non-empty text.
Imports Microsoft.VisualBasic.ControlChars

Public Class textinput

    Public Sub New(ByVal t As String, ByVal enmascarar As Boolean)

        ' Llamada necesaria para el compilador.
        InitializeComponent()

        titulo.Text = t

        ' With masking on, each typed character is shown as an asterisk; NullChar turns masking
        ' off so the text is shown as typed.
        If enmascarar Then
            valor.PasswordChar = "*"c
        Else
            valor.PasswordChar = NullChar
        End If

        ' Runs after InitializeComponent, because the labels and buttons it translates must
        ' already exist.
        traducirLOCAL()
    End Sub

    'Traducir LOCAL GUI
    Public Sub traducirLOCAL()
        idioma.traducirGUI(info1.Text)
        idioma.traducirGUI(info2.Text)
        idioma.traducirGUI(info3.Text)
        idioma.traducirGUI(btnCancel.GlowText)
        idioma.traducirGUI(btnOk.GlowText)
    End Sub

    Public Sub cancelar()
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Public Sub aceptar()
        ' Setting DialogResult on a modal form closes it, so an empty value leaves the dialog
        ' open.
        If valor.Text <> "" Then DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles valor.GotFocus
        valor.BackColor = Color.Azure
    End Sub

    Private Sub valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles valor.LostFocus
        valor.BackColor = Color.Lavender
    End Sub

    Private Sub valor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles valor.KeyDown
        If e.KeyCode = Keys.Enter Then
            If valor.Text <> "" Then
                aceptar()
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        cancelar()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        aceptar()
    End Sub

    Private Sub valor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valor.TextChanged
        ' Keeps the Ok button in step with the emptiness check in aceptar.
        If valor.Text = "" Then
            btnOk.Enabled = False
        Else
            btnOk.Enabled = True
        End If
    End Sub

    Private Sub textinput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        valor.Focus()
        ' Focus during Load can fail because the form is not yet visible, so ActiveControl makes
        ' sure the field gets focus when the form is shown.
        Me.ActiveControl = valor
    End Sub
End Class
