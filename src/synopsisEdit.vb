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
            Dim lufa As New StreamReader(fSynopsis, System.Text.Encoding.Default, True)

            synopsis.Text = lufa.ReadToEnd
            lufa.Close()

        Catch ex As Exception

        End Try
    End Sub
    Public Sub guardarDatos()
        Try
            ' False truncates the file instead of appending to it.
            Dim lufa As New StreamWriter(fSynopsis, False, System.Text.Encoding.Default)

            lufa.Write(synopsis.Text)
            lufa.Close()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Save before setting DialogResult, which closes a dialog shown with ShowDialog.
        guardarDatos()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
