''' <summary>
''' Checks a trimmed username and purchase code, and shows a translated prompt in lblEstado if
''' either is empty. Otherwise activacion.checkpurchase runs under a wait cursor, and
''' activacion.getEstado is read after it, so the status belongs to this check. An "ok" status saves
''' the pair with activacion.saveDatosLocal, shows a confirmation and closes the form with
''' DialogResult.OK. Other known statuses only set a translated message. On load, every caption,
''' including the button's GlowText, is passed to idioma.traducirGUI.
''' </summary>
Public Class panel_activacion

    Private Sub panel_activacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        traducirLOCAL()
    End Sub

    Private Sub btnActivar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivar.Click
        Dim usuario As String = txtUsuario.Text.Trim
        Dim codigo As String = txtCodigo.Text.Trim
        If usuario = "" Then
            lblEstado.Text = idioma.traducir("You must type your Envato's Username.")
        ElseIf codigo = "" Then
            lblEstado.Text = idioma.traducir("You must type your application purchase code.")
        Else
            Me.Cursor = Cursors.WaitCursor
            activacion.checkpurchase(usuario, codigo)
            Me.Cursor = Cursors.Default
            ' A status not listed below sets no message, so lblEstado keeps its previous text and
            ' the form stays open.
            Select Case activacion.getEstado()
                Case "ok"
                    activacion.saveDatosLocal(usuario, codigo)
                    MsgBox(idioma.traducir("Galvaria TV Show Organizer has been successfully activated."), MsgBoxStyle.Information, idioma.traducir("Activation"))
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Case "anulado"
                    lblEstado.Text = idioma.traducir("This purchase code has been revoked.")
                Case "incorrect"
                    lblEstado.Text = idioma.traducir("Username or purchase code are incorrect.")
                Case "server"
                    lblEstado.Text = idioma.traducir("Unable to contact with official server.")
                Case "red"
                    lblEstado.Text = idioma.traducir("No network connection.")
            End Select
        End If
    End Sub

    Private Sub lnkCodigo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCodigo.LinkClicked
        ' Any exception from opening the support page is discarded, and the form stays as it was.
        Try : visitarWebSupport() : Catch ex As Exception : End Try
    End Sub

    Public Sub traducirLOCAL()
        idioma.traducirGUI(Me.Text)
        idioma.traducirGUI(Me.lblIntro.Text)
        idioma.traducirGUI(Me.lblUsuario.Text)
        idioma.traducirGUI(Me.lblCodigo.Text)
        idioma.traducirGUI(Me.lblEstado.Text)
        idioma.traducirGUI(Me.lnkCodigo.Text)
        idioma.traducirGUI(Me.btnActivar.GlowText)
    End Sub
End Class
