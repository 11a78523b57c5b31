' Displays a zoomed picture alongside a list of the .jpg files in the folder of the image the form
' was opened with, each listed as the header text followed by the file name without its extension.
' The constructor fills the list and keeps the series, header and folder in form fields. Choosing
' a list entry rebuilds the file path from those fields and loads that picture. The previous and
' next buttons only change the selection, wrapping at either end, and the selection handler then
' loads the picture.
Option Explicit On
Option Strict On

Public Class visor_imagenes
    Dim CURRENT_SERIE As String = "" : Dim CURRENT_HEADER As String = "" : Dim CURRENT_PATH As String = ""
    Public Sub New(ByVal header As String, ByVal serie As String, ByVal fImagen As String)
        InitializeComponent()
        ' The folder path keeps a trailing backslash so that file names can be appended to it
        ' directly when paths are rebuilt.
        CURRENT_SERIE = serie : CURRENT_HEADER = header : CURRENT_PATH = IO.Path.GetDirectoryName(fImagen) & "\"
        header1.Text = CURRENT_SERIE : header2.Text = CURRENT_HEADER & IO.Path.GetFileNameWithoutExtension(fImagen)
        main_imagen.SizeMode = PictureBoxSizeMode.Zoom : images.Items.Clear()
        If My.Computer.FileSystem.DirectoryExists(CURRENT_PATH) Then
            Dim q_dirInfo As New IO.DirectoryInfo(CURRENT_PATH) : Dim filesInfo() As IO.FileInfo = q_dirInfo.GetFiles("*.jpg", IO.SearchOption.TopDirectoryOnly)
            For Each fInfo As IO.FileInfo In filesInfo
                images.Items.Add(CURRENT_HEADER & IO.Path.GetFileNameWithoutExtension(fInfo.FullName))
            Next
        End If
        ' The list is hidden when the folder is missing or holds no .jpg files.
        If images.Items.Count = 0 Then images.Visible = False Else images.Visible = True
        images.Text = header2.Text
        Me.traducirLOCAL()
    End Sub
    Sub traducirLOCAL()
        Call idioma.traducirGUI(Me.findInfo.GlowText)
        Call idioma.traducirGUI(Me.btnLoadDir.GlowText)
    End Sub

#Region " BUTTONS "
    Private Sub btnLoadDir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadDir.Click
        Try
            Process.Start(CURRENT_PATH)
        Catch ex As Exception
            ' If opening the image folder throws, d_programa is opened instead.
            Process.Start(d_programa)
        End Try
    End Sub
    Private Sub findInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles findInfo.Click
        buscarInfoInternet(CURRENT_SERIE & "+tv+show")
    End Sub
#End Region
#Region " OTHER EVENTS "
    Private Sub images_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles images.SelectedIndexChanged
        ' An index of -1 means no entry is selected, so no path is built.
        If images.SelectedIndex = -1 Then Exit Sub
        Try
            ' Items are the header plus the file name without extension, so cutting the header off
            ' the front and adding ".jpg" rebuilds the path: header "S01 " and item "S01 pic" give
            ' CURRENT_PATH & "pic.jpg".
            Dim f_directorioImagen As String = CURRENT_PATH & images.Text.Substring(CURRENT_HEADER.Length) & ".jpg"
            header2.Text = images.Text
            If My.Computer.FileSystem.FileExists(f_directorioImagen) Then main_imagen.Load(IO.Path.GetFullPath(f_directorioImagen))
        Catch ex As Exception
            ' Any failure while building the path or loading the file leaves the picture empty.
            main_imagen.Image = Nothing
        End Try
    End Sub
    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Call imagen_anterior()
    End Sub
    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Call imagen_siguiente()
    End Sub
    Public Sub imagen_anterior()
        Try
            images.SelectedIndex -= 1
            ' Stepping back from the first entry sets the index to -1, which clears the selection,
            ' so this check wraps to the last entry instead.
            If images.Items.Count > 0 And images.SelectedIndex = -1 Then
                images.SelectedIndex = images.Items.Count - 1
            End If
        Catch ex As Exception
            images.SelectedIndex = images.Items.Count - 1
        End Try
    End Sub
    Public Sub imagen_siguiente()
        Try
            ' Past the last item, setting SelectedIndex throws, and the catch wraps to the first
            ' item, if there is one.
            images.SelectedIndex += 1
        Catch ex As Exception
            If images.Items.Count > 0 Then images.SelectedIndex = 0
        End Try
    End Sub
#End Region
End Class
