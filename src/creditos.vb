''' <summary>
''' Credits dialog: on load it puts the running version into the program label and passes the other
''' captions through idioma.traducirGUI. Each button or link opens a website and swallows any
''' failure, and Close ends the modal dialog with OK.
''' </summary>
Public Class creditos

    Private Sub creditos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblPrograma.Text = "Galvaria TV Show Organizer (v." & version_actual_s & ")"
        ' lblPrograma is not handled in traducirLOCAL, so the program name and version stay
        ' untranslated.
        traducirLOCAL()
    End Sub

    ' The desktop may refuse an address; the window stays open either way.
    Private Sub btnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeb.Click
        Try : visitarWebOficial() : Catch ex As Exception : End Try
    End Sub

    Private Sub btnPerfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerfil.Click
        Try : visitarWebPerfil() : Catch ex As Exception : End Try
    End Sub

    Private Sub btnProgramas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramas.Click
        Try : visitarPortfolio() : Catch ex As Exception : End Try
    End Sub

    Private Sub lnkEnvato_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEnvato.LinkClicked
        Try : visitarEnvato() : Catch ex As Exception : End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Setting DialogResult on a modal form hides it and hands OK back to the ShowDialog
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Public Sub traducirLOCAL()
        idioma.traducirGUI(Me.Text)
        idioma.traducirGUI(Me.lblInfo.Text)
        idioma.traducirGUI(Me.lnkEnvato.Text)
        idioma.traducirGUI(Me.btnWeb.GlowText)
        idioma.traducirGUI(Me.btnPerfil.GlowText)
        idioma.traducirGUI(Me.btnProgramas.GlowText)
        idioma.traducirGUI(Me.btnClose.GlowText)
    End Sub
End Class
