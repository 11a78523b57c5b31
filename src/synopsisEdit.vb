Imports System.IO
Public Class synopsisEdit

    Private fSynopsis As String = ""

    Public Sub New(ByVal f As String)
        InitializeComponent()

        fSynopsis = f
        traducirLOCAL()
        cargarDatos()
    End Sub

    Public Sub traducirLOCAL()
        traducirGUI(HEADER_SHOW.Text)
        traducirGUI(btnCancel.GlowText)
        traducirGUI(btnOk.GlowText)
    End Sub

    Public Sub cargarDatos()
        Try

            synopsis.Text = ""

            ' True lets a byte order mark choose the encoding; without one the system ANSI code
            ' page is used, matching what guardarDatos writes.
            Dim lector As New StreamReader(fSynopsis, System.Text.Encoding.Default, True)

            synopsis.Text = lector.ReadToEnd
            lector.Close()

        Catch ex As FileNotFoundException
            ' No synopsis yet: the box starts empty.
        Catch ex As Exception
            ' A synopsis that exists but cannot be read is not overwritten with the empty box.
            btnOk.Enabled = False
            MsgBox(idioma.traducir("There was an error while performing the operation."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
        End Try
    End Sub
    Public Function guardarDatos() As Boolean
        Try
            ' False truncates the file instead of appending to it.
            Dim escritor As New StreamWriter(fSynopsis, False, System.Text.Encoding.Default)

            escritor.Write(synopsis.Text)
            escritor.Close()
            Return True
        Catch ex As Exception
            MsgBox(idioma.traducir("There was an error while performing the operation."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
            Return False
        End Try
    End Function
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Save before setting DialogResult, which closes a dialog shown with ShowDialog. A failed
        ' save keeps the dialog open.
        If guardarDatos() Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
