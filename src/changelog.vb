Public Class changelog

    Private Sub changelog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        traducirLOCAL()
        ' Without the local file and without a way to fetch it, the dialog closes with Abort.
        If Not cargarLog(My.Computer.Network.IsAvailable) Then
            Me.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the local copy from the vendor when asked, then shows whatever copy exists.
    ''' Returns False when there is none.
    ''' </summary>
    Public Function cargarLog(ByVal descargar As Boolean) As Boolean
        If descargar Then
            ' A failed download removes its target, so the copy is replaced only once a new one arrived.
            Try
                crearDirs()
                My.Computer.Network.DownloadFile(webChangeLog, f_log_file & ".tmp", "", "", False, MaxTimeDescarga, True)
                My.Computer.FileSystem.MoveFile(f_log_file & ".tmp", f_log_file, True)
            Catch ex As Exception
            End Try
        End If
        If My.Computer.FileSystem.FileExists(f_log_file) Then
            registro.DocumentText = My.Computer.FileSystem.ReadAllText(f_log_file)
            Return True
        End If
        Return False
    End Function

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        If My.Computer.Network.IsAvailable Then
            cargarLog(True)
        Else
            errorRed()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub lnkSupport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSupport.LinkClicked
        Try : visitarWebSupport() : Catch ex As Exception : End Try
    End Sub

    Public Sub traducirLOCAL()
        idioma.traducirGUI(Me.btnRefresh.GlowText)
        idioma.traducirGUI(Me.btnClose.GlowText)
        idioma.traducirGUI(Me.lnkSupport.Text)
        idioma.traducirGUI(Me.Text)
    End Sub
End Class
