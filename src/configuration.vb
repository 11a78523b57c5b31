''' <summary>
''' A settings window that handles interface language and which kinds of artwork to download. On
''' load it selects the radio button matching the stored forced language, passes that choice on
''' again without a notice, and then translates its own captions. Clicking a language radio button
''' passes the new choice to forzarIdiomaInterfaz and shows a restart notice. Clicking a download
''' checkbox runs a check that keeps at least one download type selected. Closing only hides the
''' form, so the same instance and its control state stay alive.
''' </summary>
Public Class configuration
    Inherits System.Windows.Forms.Form

    Public Sub traducirLOCAL()
        Dim selfText As String

        ' Each caption is copied into selfText, handed to traducirGUI and written back, so a
        ' control's text changes only if that call alters the variable.
        selfText = HEADER_SHOW.Text
        traducirGUI(selfText)
        HEADER_SHOW.Text = selfText

        selfText = h1.Text
        traducirGUI(selfText)
        h1.Text = selfText

        selfText = h2.Text
        traducirGUI(selfText)
        h2.Text = selfText

        selfText = h3.Text
        traducirGUI(selfText)
        h3.Text = selfText

        selfText = h4.Text
        traducirGUI(selfText)
        h4.Text = selfText

        selfText = OPTION_AUTOLOAD_FIRSTSHOW.Text
        traducirGUI(selfText)
        OPTION_AUTOLOAD_FIRSTSHOW.Text = selfText

        selfText = OPTION_DOWNLOAD_ACTORS.Text
        traducirGUI(selfText)
        OPTION_DOWNLOAD_ACTORS.Text = selfText

        selfText = OPTION_DOWNLOAD_POSTERS.Text
        traducirGUI(selfText)
        OPTION_DOWNLOAD_POSTERS.Text = selfText

        selfText = OPTION_DOWNLOAD_BANNERS.Text
        traducirGUI(selfText)
        OPTION_DOWNLOAD_BANNERS.Text = selfText

        selfText = OPTION_DOWNLOAD_FANART.Text
        traducirGUI(selfText)
        OPTION_DOWNLOAD_FANART.Text = selfText


        selfText = OPTION_AUTOUPDATE.Text
        traducirGUI(selfText)
        OPTION_AUTOUPDATE.Text = selfText
    End Sub

    Private Sub configuration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding instead keeps this instance usable, so later Show calls
        ' reuse it with its checkbox and radio state intact.
        e.Cancel = True
        Me.Visible = False
    End Sub

    Private Sub configuration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True

        ' The language radio buttons are set before the captions are translated.
        Call cargarCFGForzar()

        ' Translation runs on every Load, which happens once per instance because closing only
        ' hides the form.
        Call traducirLOCAL()
    End Sub
    Public Sub cargarCFGForzar()
        ' Any code other than ES or EN, including an empty one, selects the AUTO button.
        Dim nacionalidad As String = idioma.getIdiomaForzado()
        If nacionalidad = "ES" Then
            idioma_ES.Checked = True
        ElseIf nacionalidad = "EN" Then
            idioma_EN.Checked = True
        Else
            idioma_AUTO.Checked = True
        End If

        ' False skips the restart notice, since only the stored setting is being reapplied.
        Call eval_forzar_idioma(False)

    End Sub

    Private Sub OPTION_DOWNLOAD_ACTORS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_ACTORS.CheckedChanged

    End Sub

    Private Sub OPTION_DOWNLOAD_POSTERS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_POSTERS.CheckedChanged

    End Sub

    Private Sub OPTION_DOWNLOAD_FANART_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_FANART.CheckedChanged

    End Sub

    Private Sub OPTION_DOWNLOAD_BANNERS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_BANNERS.CheckedChanged

    End Sub

    Private Sub OPTION_DOWNLOAD_ACTORS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_ACTORS.Click
        Call eval_estado()
    End Sub

    Private Sub OPTION_DOWNLOAD_POSTERS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_POSTERS.Click
        Call eval_estado()
    End Sub

    Private Sub OPTION_DOWNLOAD_FANART_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_FANART.Click
        Call eval_estado()
    End Sub

    Private Sub OPTION_DOWNLOAD_BANNERS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OPTION_DOWNLOAD_BANNERS.Click
        Call eval_estado()
    End Sub

    Public Sub eval_estado()
        ' The boxes are read through panelCFG rather than Me, so the result depends on which
        ' instance that name refers to.
        Dim resA As Boolean = panelCFG.OPTION_DOWNLOAD_ACTORS.Checked
        Dim resB As Boolean = panelCFG.OPTION_DOWNLOAD_BANNERS.Checked
        Dim resC As Boolean = panelCFG.OPTION_DOWNLOAD_FANART.Checked
        Dim resD As Boolean = panelCFG.OPTION_DOWNLOAD_POSTERS.Checked

        ' If the click left all four unchecked, all four are checked again. For example,
        ' unchecking the only checked box, FANART, leaves every box checked.
        If resA = False And resB = False And resC = False And resD = False Then
            panelCFG.OPTION_DOWNLOAD_ACTORS.Checked = True
            panelCFG.OPTION_DOWNLOAD_BANNERS.Checked = True
            panelCFG.OPTION_DOWNLOAD_FANART.Checked = True
            panelCFG.OPTION_DOWNLOAD_POSTERS.Checked = True
        End If
    End Sub

    Public Sub eval_forzar_idioma(Optional ByVal avisar As Boolean = True)
        ' The notice is shown before the choice is passed on.
        If avisar = True Then
            MsgBox(traducir("You must restart the program for the changes to take effect."), MsgBoxStyle.Information, traducir("Notice"))
        End If
        ' AUTO is tested first, then EN, then ES. If none is checked, forzarIdiomaInterfaz is not
        ' called.
        If Me.idioma_AUTO.Checked Then
            forzarIdiomaInterfaz("AUTO")
        ElseIf Me.idioma_EN.Checked Then
            forzarIdiomaInterfaz("EN")
        ElseIf Me.idioma_ES.Checked Then
            forzarIdiomaInterfaz("ES")
        End If
    End Sub

    Private Sub idioma_AUTO_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles idioma_AUTO.MouseClick
        ' A keyboard change of the selection raises no MouseClick, so this handler runs only on
        ' mouse clicks.
        eval_forzar_idioma(True)
    End Sub

    Private Sub idioma_EN_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles idioma_EN.MouseClick
        eval_forzar_idioma(True)
    End Sub

    Private Sub idioma_ES_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles idioma_ES.MouseClick
        eval_forzar_idioma(True)
    End Sub
End Class
