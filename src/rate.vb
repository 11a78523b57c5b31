''' <summary>
''' Dialog with three buttons that open web pages or close the form. The yes button opens a page in
''' the default browser; when a network is available, it records the current time in
''' general.f_rate_file and closes with OK, otherwise the form stays open. The no button closes with
''' Cancel, help opens a support page, and on load every caption is passed through
''' idioma.traducirGUI.
''' </summary>
Public Class rate

    Private Sub cbNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNO.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub cbSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSI.Click
        Dim url As String

        url = "http://codecanyon.net/downloads"
        ' Launch failures are swallowed, so a missing browser never stops the dialog.
        Try : Process.Start(url) : Catch ex As Exception : End Try

        If My.Computer.Network.IsAvailable Then

            Try
                ' False overwrites, so the file keeps only the latest timestamp; write errors are
                ' ignored and OK is still set.
                Dim writer As New System.IO.StreamWriter(general.f_rate_file, False, System.Text.Encoding.Default)
                writer.WriteLine(DateTime.Now)
                writer.Close()
            Catch ex As Exception

            End Try

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub cbAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAyuda.Click
        showHelp()
    End Sub

    Public Sub showHelp()
        Dim url As String

        url = "http://support.example/envato/@ratesoftware/"
        Try : Process.Start(url) : Catch ex As Exception : End Try
    End Sub


    Private Sub rate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are processed before the form is first shown.
        traducirLOCAL()
    End Sub

    Public Sub traducirLOCAL()
        idioma.traducirGUI(Me.m1.Text)
        idioma.traducirGUI(Me.m2.Text)
        idioma.traducirGUI(Me.m5.Text)
        idioma.traducirGUI(Me.m6.Text)
        idioma.traducirGUI(Me.m7.Text)

        idioma.traducirGUI(Me.cbAyuda.GlowText)
        idioma.traducirGUI(Me.cbNO.GlowText)
        idioma.traducirGUI(Me.cbSI.GlowText)
    End Sub
End Class
