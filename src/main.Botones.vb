' Drives the main window of a TV-show library: a timer-driven refresh of the user interface, the
' button handlers that edit or delete shows, and the loader that fills every panel for the
' selected show. The tick handler does not react to events. On every tick it recomputes which
' panels, buttons and labels are visible from the grids and from shared fields such as ROWSERIE,
' CURRENT_SHOW, CURRENT_DIR and cbDetails.Tag. Handlers that change data therefore only update
' state. cargar_datos_serie_actual sets ROWSERIE and the last_d_* folders, and other handlers rely
' on them, so a show must be loaded first. Most handlers call panelConfigOFF and then stop while
' OCUPADO is True.
Imports System.IO
Imports System.Text
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports PhoenixCtrls

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "Funciones Varias"

    ''' <summary>
    ''' Resetting each row index to -1 when its grid is empty makes the getters below return "" and
    ''' stops stale indexes from addressing rows that no longer exist.
    ''' </summary>
    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        If lista_series.RowCount = 0 Then ROWSERIE = -1
        If lista_temporadas.RowCount = 0 Then ROWTEMPORADA = -1
        If lista_capitulos.RowCount = 0 Then ROWCAPITULO = -1
        If lista_actores1.RowCount = 0 Then ROWACTOR1 = -1
        If lista_actores2.RowCount = 0 Then ROWACTOR2 = -1

        ' Clearing the show also clears CURRENT_DIR on the next tick, so path-building handlers
        ' see an empty directory once no show is loaded.
        If CURRENT_SHOW = "" Then
            cbDetails.Visible = False
        Else
            cbDetails.Visible = True
        End If
        If CURRENT_SHOW = "" Then CURRENT_DIR = ""

        If HEADER_SHOW.Text <> "" Then
            HEADER_SHOW.Cursor = Cursors.Hand
        Else
            HEADER_SHOW.Cursor = Cursors.Default
        End If

        ' Detail labels are shown only when they have text, so empty fields take no space on
        ' screen.
        If dROLE1.Text = "" Then
            dROLE1.Visible = False
        Else
            dROLE1.Visible = True
        End If
        If dSERIE1.Text = "" Then
            dSERIE1.Visible = False
        Else
            dSERIE1.Visible = True
        End If
        If dROLE2.Text = "" Then
            dROLE2.Visible = False
        Else
            dROLE2.Visible = True
        End If
        If dACTOR2.Text = "" Then
            dACTOR2.Visible = False
        Else
            dACTOR2.Visible = True
        End If

        ' With no shows at all, the second tab control, its tools and the remove buttons are
        ' hidden and any leftover chapter rows are dropped. The remove buttons appear only while
        ' the first tab of TBC1 is selected.
        If lista_series.Rows.Count > 0 Then
            pTBC2.Visible = True
            ptools2.Visible = True
            btnUpdateMultimedia.Visible = True
            If TBC1.SelectedIndex = 0 Then
                btnRemove1.Visible = True
                btnRemove2.Visible = True
            Else
                btnRemove1.Visible = False
                btnRemove2.Visible = False
            End If
        Else
            pTBC2.Visible = False
            ptools2.Visible = False
            btnUpdateMultimedia.Visible = False
            btnRemove1.Visible = False
            btnRemove2.Visible = False
            If lista_capitulos.Rows.Count > 0 Then lista_capitulos.Rows.Clear()
        End If


        ' The glow type is compared before it is assigned, so Refresh repaints the header only
        ' when the mode actually changes, not on every tick.
        If HEADER_SHOW.Text <> "" Then
            If cbDetails.Tag = "1" Then
                If HEADER_SHOW.GlowType <> ColorLabel.GlowTypes.Full Then
                    HEADER_SHOW.GlowType = ColorLabel.GlowTypes.Full
                    HEADER_SHOW.Refresh()
                End If
            Else
                If HEADER_SHOW.GlowType <> ColorLabel.GlowTypes.Basic Then
                    HEADER_SHOW.GlowType = ColorLabel.GlowTypes.Basic
                    HEADER_SHOW.Refresh()
                End If
            End If
        End If

        If lista_actores2.RowCount = 0 Then actor_preview2.Visible = False Else actor_preview2.Visible = True
        ' A Tag of "1" hides both previews. The IMDB button then shows only on the actors tab,
        ' with an actor row selected and IMDB_button_active set. With any other Tag, each preview
        ' shows only when its grid has rows and a valid selection.
        If cbDetails.Tag = "1" Then
            pseries_preview.Visible = False
            pactor_preview1.Visible = False
            If TBC2.SelectedIndex = tpACTORS_index And ROWACTOR2 <> -1 And IMDB_button_active Then
                infoIMDB2.Visible = True
            Else
                infoIMDB2.Visible = False
            End If
        Else
            If lista_series.RowCount <> 0 And ROWSERIE <> -1 Then pseries_preview.Visible = True Else pseries_preview.Visible = False
            If lista_actores1.RowCount <> 0 And ROWACTOR1 <> -1 Then pactor_preview1.Visible = True Else pactor_preview1.Visible = False
            infoIMDB2.Visible = False
        End If

    End Sub

#End Region

#Region "Botones"

#Region "Temporadas"

    ''' <summary>
    ''' Opens the chapters dialog on the show's chapters folder. On OK it rebuilds the season and
    ''' chapter grids and rewrites the season files from the dialog's lists. updateContadores runs
    ''' whether or not the dialog was accepted, but not when OCUPADO stops the handler.
    ''' </summary>
    Private Sub btnChapters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChapters.Click
        panelConfigOFF()
        If OCUPADO = True Then Exit Sub

        ' CURRENT_DIR ends with a separator, as paths from getDirSerie do. The folder is created
        ' before the dialog opens so the dialog always gets an existing directory.
        Dim dir_cap As String = CURRENT_DIR + "chapters\"
        My.Computer.FileSystem.CreateDirectory(dir_cap)
        Dim ofrm As New capitulos(dir_cap)

        If ofrm.ShowDialog() = Windows.Forms.DialogResult.OK Then

            lista_temporadas.Rows.Clear() : lista_capitulos.Rows.Clear()

            ' Every existing .season file is deleted before any is written. A season removed in
            ' the dialog therefore leaves no file behind, and a file that cannot be deleted is
            ' silently kept.
            Dim oDirInfo As New System.IO.DirectoryInfo(dir_cap)
            Dim aFileInfo() As System.IO.FileInfo = oDirInfo.GetFiles("*.season", SearchOption.TopDirectoryOnly)
            For Each oFileInfo In aFileInfo
                Try
                    My.Computer.FileSystem.DeleteFile(oFileInfo.FullName)
                Catch ex As Exception
                End Try
            Next

            If CURRENT_DIR <> "" Then
                My.Computer.FileSystem.CreateDirectory(dir_cap)

                Dim i As Integer = 0
                ' TEMPORADAS, TEMPORADAS_v.Items and CAPITULOS are read by the same index i, so
                ' season i's name and its chapter list must sit at the same position in all three.
                Do While i < ofrm.TEMPORADAS.Count
                    Dim nombre As String = ofrm.TEMPORADAS_v.Items.Item(i)
                    Dim cap As ArrayList = ofrm.CAPITULOS.Item(i)

                    lista_temporadas.Rows.Add(nombre)
                    Try
                        Dim i2 As Integer = 0
                        ' The season name becomes the file name, and False overwrites any file of
                        ' that name. The file holds one chapter path per line in the system's
                        ' default ANSI code page.
                        Dim sw As New StreamWriter(dir_cap & nombre & ".season", False, System.Text.Encoding.Default)
                        Do While i2 < cap.Count
                            Dim path As String = cap.Item(i2)
                            sw.WriteLine(path)

                            ' Each chapter row takes its name from the file name without
                            ' extension, so "C:\tv\S01E01.avi" shows as "S01E01". The flag column
                            ' holds the text "True" in green when the file exists and "False" in
                            ' red otherwise.
                            lista_capitulos.Rows.Add()
                            Dim lr As Integer = lista_capitulos.RowCount - 1
                            lista_capitulos.Item(cchapter.Index, lr).Value = IO.Path.GetFileNameWithoutExtension(path)
                            lista_capitulos.Item(cchapterpath.Index, lr).Value = path
                            If My.Computer.FileSystem.FileExists(path) = True Then
                                Dim celda_estilo As New DataGridViewCellStyle
                                With celda_estilo
                                    .ForeColor = Color.Green
                                    .BackColor = Color.White
                                    .SelectionForeColor = Color.Green
                                    .SelectionBackColor = Color.White
                                End With
                                lista_capitulos.Item(cchapterexists.Index, lr).Value = "True"
                                lista_capitulos(cchapterexists.Index, lr).Style = celda_estilo
                            Else
                                Dim celda_estilo As New DataGridViewCellStyle
                                With celda_estilo
                                    .ForeColor = Color.Red
                                    .BackColor = Color.White
                                    .SelectionForeColor = Color.Red
                                    .SelectionBackColor = Color.White
                                End With
                                lista_capitulos.Item(cchapterexists.Index, lr).Value = "False"
                                lista_capitulos(cchapterexists.Index, lr).Style = celda_estilo
                            End If
                            i2 = i2 + 1
                        Loop
                        sw.Close()
                    Catch ex As Exception
                        MsgBox(idioma.traducir("There was an error while performing the operation."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
                    End Try
                    i = i + 1
                Loop
                TBC2.SelectedIndex = tpCHAPTERS_index
            Else
                MsgBox(idioma.traducir("The current directory is invalid."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
            End If
            ' The season list is reloaded after the dialog is accepted, even when the directory
            ' check above failed.
            cargar_temporadas()
        End If
        updateContadores()
    End Sub
#End Region

#Region "Synopsis"

    ''' <summary>
    ''' Works only after a show has been loaded, because last_d_fanart is set by
    ''' cargar_datos_serie_actual. The chosen JPG is resized to 900×506 and saved over the show's
    ''' main picture path, then shown as the synopsis tab background.
    ''' </summary>
    Private Sub btnEditMainPict_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditMainPict.Click
        panelConfigOFF()
        If OCUPADO = True Then Exit Sub
        If last_d_fanart <> "" Then
            My.Computer.FileSystem.CreateDirectory(last_d_fanart)
            Dim opd As New OpenFileDialog
            With opd
                .InitialDirectory = last_d_fanart
                .Title = idioma.traducir("Select a new main picture..")
                .FileName = ""
                .Filter = ("JPG Files (*.jpg)|*.jpg")
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim tempFile As String = IO.Path.GetFullPath(.FileName)
                    Dim localFile As String = last_main_picture
                    Try
                        ' redimensionarImagen reports failure by returning False, not by throwing,
                        ' so both paths lead to the same warning.
                        If redimensionarImagen(tempFile, localFile, 900, 506, Drawing.Imaging.ImageFormat.Jpeg) = True Then
                            Dim b As New PictureBox()
                            b.Load(localFile)
                            tpSYNOPSIS.BackgroundImage = b.Image
                            tpSYNOPSIS.BackgroundImageLayout = ImageLayout.None
                            TBC2.SelectedIndex = tpSYNOPSIS_index
                        Else
                            MsgBox(idioma.traducir("There was an error while performing the operation."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
                        End If
                    Catch ex As Exception
                        MsgBox(idioma.traducir("There was an error while performing the operation."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
                    End Try
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handlers this one does not check OCUPADO. The editor opens only when the
    ''' show's directory exists, and it works on synopsis.ini inside that directory.
    ''' </summary>
    Private Sub btnEditSynopsis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditSynopsis.Click
        panelConfigOFF()
        Dim ini_path As String = CURRENT_DIR + "synopsis.ini"
        If My.Computer.FileSystem.DirectoryExists(CURRENT_DIR) = True Then
            Dim ofrm As New synopsisEdit(ini_path)
            If ofrm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TBC2.SelectedIndex = tpSYNOPSIS_index
                sinopsis.Text = ""
                sinopsis.Text = ofrm.synopsis.Text
            End If
        End If
    End Sub

#End Region

#Region "Series"

    ''' <summary>
    ''' Each getter reads one cell of the row at ROWSERIE and returns "" when no row is selected, so
    ''' callers need no bounds check.
    ''' </summary>
    Public Function getTituloSerie() As String
        If ROWSERIE = -1 Then Return ""
        Return (lista_series.Item(ctitulo.Index, ROWSERIE).Value)
    End Function

    Public Function getDescSerie() As String
        If ROWSERIE = -1 Then Return ""
        Return (lista_series.Item(csinopsis.Index, ROWSERIE).Value)
    End Function

    Public Function getDirSerie() As String
        If ROWSERIE = -1 Then Return ""
        Return (lista_series.Item(cpathlocal.Index, ROWSERIE).Value)
    End Function

    ''' <summary>
    ''' Scans from the top and returns the first selected row. With several rows selected the lowest
    ''' index wins, and -1 means none is selected.
    ''' </summary>
    Public Function getSerieSeleccionada() As Integer
        Dim i As Integer = 0
        Do While i < lista_series.Rows.Count
            If lista_series.Rows(i).Selected = True Then Return i
            i = i + 1
        Loop
        Return -1
    End Function

    ''' <summary>
    ''' Removing a show deletes its whole directory, its id in ID_AÑADIDAS and its grid row. If the
    ''' directory is missing, nothing is removed. When only one show remains, borrarTodo wipes all
    ''' data instead.
    ''' </summary>
    Private Sub btnRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove1.Click
        panelConfigOFF()
        If OCUPADO = True Then Exit Sub

        ROWSERIE = getSerieSeleccionada()
        If ROWSERIE = -1 Then
            MsgBox(idioma.traducir("You must select a TV Show before continue.."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
            Exit Sub
        End If
        Dim og_show As String = lista_series.Item(ctitulo.Index, ROWSERIE).Value
        If MsgBox(idioma.traducir("Do you want to delete the data for the current TV Show?") & vbCr & vbCr & og_show, MsgBoxStyle.YesNo, idioma.traducir("Notice")) = MsgBoxResult.Yes Then
            If lista_series.RowCount > 1 Then
                Dim path As String = getDirSerie()
                If My.Computer.FileSystem.DirectoryExists(path) = True Then
                    My.Computer.FileSystem.DeleteDirectory(path, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Dim id_show As String = lista_series.Item(cid.Index, ROWSERIE).Value
                    Dim index_show As Integer = ID_AÑADIDAS.IndexOf(id_show)
                    If index_show <> -1 Then ID_AÑADIDAS.RemoveAt(index_show)
                    lista_series.Rows.RemoveAt(ROWSERIE)
                    ' CURRENT_SHOW holds the header text built by cargarHeader, and the comparison
                    ' ignores case. With separar_letras False that text equals the title, e.g.
                    ' "Lost" matches "lost".
                    If CURRENT_SHOW.ToLower = og_show.ToLower Then
                        CURRENT_SHOW = ""
                        HEADER_SHOW.Text = ""
                    End If
                    If lista_series.Rows.Count > 0 Then
                        ' After sorting, the view is reloaded with the top row forced as the
                        ' selection, because ROWSERIE may point past the removed row.
                        ordenarSeries("titulo", -1)
                        cargar_datos_serie_actual(0)
                    End If
                End If
            Else
                borrarTodo()
            End If
        End If
    End Sub

#End Region

#Region "Borrar todo"

    ''' <summary>
    ''' Deleting everything needs two confirmations in a row, and the grid must have at least one
    ''' show.
    ''' </summary>
    Private Sub btnRemove2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove2.Click
        panelConfigOFF()
        If OCUPADO = True Then Exit Sub
        If lista_series.Rows.Count = 0 Then
            MsgBox(idioma.traducir("There is not any data."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
            Exit Sub
        End If
        If MsgBox(idioma.traducir("Do you want to delete all data?"), MsgBoxStyle.YesNo, idioma.traducir("Notice")) = MsgBoxResult.Yes Then
            If MsgBox(idioma.traducir("This operation is irreversible, Are you sure?"), MsgBoxStyle.YesNo, idioma.traducir("Notice")) = MsgBoxResult.Yes Then borrarTodo()
        End If
    End Sub

    ''' <summary>
    ''' Disables the form, deletes each show folder and then every actor JPG in any subfolder,
    ''' reporting progress in the window title, and finally deletes both root folders. Every
    ''' deletion error is ignored. Both roots are created first so the directory listings do not
    ''' fail on a missing folder.
    ''' </summary>
    Public Sub borrarTodo()
        Me.Enabled = False
        Dim title As String = Me.Text
        Dim contador_files As Integer = 0
        Dim contador_files2 As Integer = 0
        My.Computer.FileSystem.CreateDirectory(d_series)
        My.Computer.FileSystem.CreateDirectory(d_actores)

        Dim oDirInfo As New System.IO.DirectoryInfo(d_series)
        Dim aDirInfo() As System.IO.DirectoryInfo = oDirInfo.GetDirectories("*", SearchOption.TopDirectoryOnly)
        For Each oDirI In aDirInfo
            ' The counter counts items finished before the current one, so with 3 folders the
            ' title reads 0/3, 1/3, then 2/3.
            Me.Text = idioma.traducir("Deleting files") & " (" & contador_files & "/" & aDirInfo.Length & ").."
            contador_files = contador_files + 1
            Try
                My.Computer.FileSystem.DeleteDirectory(oDirI.FullName, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex As Exception
            End Try
        Next

        Dim oDirInfo2 As New System.IO.DirectoryInfo(d_actores)
        Dim aFileInfo() As System.IO.FileInfo = oDirInfo2.GetFiles("*.jpg", SearchOption.AllDirectories)
        For Each oFileInfo In aFileInfo
            Me.Text = idioma.traducir("Deleting files") & " (" & contador_files2 & "/" & aFileInfo.Length & ").."
            contador_files2 = contador_files2 + 1
            Try
                My.Computer.FileSystem.DeleteFile(oFileInfo.FullName)
            Catch ex As Exception
            End Try
        Next

        Try
            My.Computer.FileSystem.DeleteDirectory(d_series, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try
        Try
            My.Computer.FileSystem.DeleteDirectory(d_actores, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try

        ' Added ids and the header are cleared before cargarDatos reloads from the now-empty
        ' folders.
        ID_AÑADIDAS.Clear()

        CURRENT_SHOW = ""
        HEADER_SHOW.Text = ""

        Me.Text = title
        cargarDatos()
        ' The title is set again after cargarDatos so the window ends with its original caption
        ' even if the reload writes to it.
        Me.Text = title
        Me.Enabled = True
    End Sub

#End Region

#Region "Resto"

    Private Sub btnLoadDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadDir.Click
        ' The data folders are created first so the shell always gets an existing directory to
        ' open.
        crearDirs()
        System.Diagnostics.Process.Start(d_datos)
    End Sub

    ''' <summary>
    ''' Builds CURRENT_SHOW character by character from the selected title and also sets
    ''' CURRENT_DIR. With separar_letras True, "Lost" becomes "L o s t"; with False the title is
    ''' copied unchanged. An empty title leaves CURRENT_SHOW "", which the timer uses to hide
    ''' cbDetails.
    ''' </summary>
    Public Sub cargarHeader(ByVal separar_letras As Boolean)
        CURRENT_SHOW = ""
        Dim titulo_serie As String = getTituloSerie()
        CURRENT_DIR = getDirSerie()

        Dim i3 As Integer = 0
        Do While i3 < titulo_serie.Length
            If CURRENT_SHOW = "" Then
                CURRENT_SHOW = titulo_serie.Chars(i3)
            Else
                If separar_letras = True Then
                    CURRENT_SHOW = CURRENT_SHOW & " " & titulo_serie.Chars(i3)
                Else
                    CURRENT_SHOW = CURRENT_SHOW & titulo_serie.Chars(i3)
                End If
            End If
            i3 = i3 + 1
        Loop
        HEADER_SHOW.Text = CURRENT_SHOW
    End Sub

#End Region


#End Region

#Region "Cargar Datos de Serie"

    ''' <summary>
    ''' Loads everything for the show at ROWSERIE, or at forzar_pos when one is given. The progress
    ''' bar goes through five steps: header and colouring, synopsis, background picture, image
    ''' folders and counts, then the actor gallery and seasons. Both tab controls stay disabled
    ''' until the end, so the DoEvents calls cannot start other tab actions mid-load.
    ''' </summary>
    Public Sub cargar_datos_serie_actual(Optional ByVal forzar_pos As Integer = -1)
        TBC1.Enabled = False : TBC2.Enabled = False
        colorear_paneles_carga()
        TBC2.SelectedIndex = 0
        Application.DoEvents()
        borrarPreviewActor()

        barra_estado_main.Maximum = 5
        barra_estado_main.Value = 0
        barra_estado_main.Style = ProgressBarStyle.Blocks

        ' All rows are deselected first so that only the forced row stays selected. An
        ' out-of-range index is swallowed, which leaves every row deselected and ROWSERIE
        ' unchanged.
        If forzar_pos <> -1 Then
            Try
                Dim ic As Integer = 0
                Do While ic < lista_series.Rows.Count
                    lista_series.Rows(ic).Selected = False
                    ic += 1
                Loop
                lista_series.Rows(forzar_pos).Selected = True
                ROWSERIE = forzar_pos
            Catch ex As Exception
            End Try
        End If


        If ROWSERIE <> -1 Then
            ' Scrolls the grid so the loaded show is the first visible row.
            lista_series.FirstDisplayedScrollingRowIndex = ROWSERIE

            Try
                Dim path As String = getDirSerie()

                cargarHeader(False)
                ' If the show's directory is missing, only the header and CURRENT_DIR change. The
                ' previous synopsis, picture and galleries are left as they were.
                If My.Computer.FileSystem.DirectoryExists(path) = True Then

                    panel_estado_main.Visible = True

                    barra_estado_main.Value = 1
                    Application.DoEvents()
                    colorear_paneles_carga()

                    barra_estado_main.Value = 2
                    Application.DoEvents()
                    sinopsis.Text = "" : sinopsis.Text = getDescSerie()

                    barra_estado_main.Value = 3
                    Application.DoEvents()
                    ' getDirSerie is expected to end with a path separator.
                    ' GetFullPath gives GDI+ the path in the form the file calls resolve.
                    Dim picture_path As String = IO.Path.GetFullPath(getDirSerie() & "main_picture.jpg")
                    ' Kept so btnEditMainPict writes the new picture over this show's file.
                    last_main_picture = picture_path

                    tpSYNOPSIS.BackgroundImageLayout = ImageLayout.None
                    tpSYNOPSIS.BackColor = Color.Black
                    tpSYNOPSIS.BackgroundImageLayout = ImageLayout.None
                    sinopsis.BackColor = Color.Transparent

                    ' A PathTooLongException is retried by copying the picture to a temp file and
                    ' loading that copy. Any other failure shows the iActorNotExists image
                    ' instead.
                    Try
                        Dim a As New PictureBox()
                        a.Load(picture_path)
                        tpSYNOPSIS.BackgroundImage = a.Image
                    Catch ex As PathTooLongException
                        Dim path_tmp As String = My.Computer.FileSystem.GetTempFileName
                        Try
                            My.Computer.FileSystem.CopyFile(picture_path, path_tmp, True)
                            Dim a As New PictureBox()
                            a.Load(path_tmp)
                            tpSYNOPSIS.BackgroundImage = a.Image
                        Catch ex2 As Exception
                            tpSYNOPSIS.BackgroundImage = iActorNotExists.Image
                        End Try
                        ' The temp file is deleted after the retry. If that deletion throws, the
                        ' outer handler clears the show's view.
                        My.Computer.FileSystem.DeleteFile(path_tmp)
                    Catch ex As Exception
                        tpSYNOPSIS.BackgroundImage = iActorNotExists.Image
                    End Try

                    barra_estado_main.Value = 4
                    Application.DoEvents()

                    ' These folders are shared with the other handlers, e.g. btnEditMainPict opens
                    ' last_d_fanart. Because path ends with a separator, each folder also ends
                    ' with one.
                    last_d_banners = path & "banners\"
                    last_d_fanart = path & "fanart\"
                    last_d_posters = path & "posters\"
                    last_d_actors = path & "actors\"

                    Try
                        'Asegurar que estan los directorios
                        My.Computer.FileSystem.CreateDirectory(last_d_banners)
                        My.Computer.FileSystem.CreateDirectory(last_d_fanart)
                        My.Computer.FileSystem.CreateDirectory(last_d_posters)
                        My.Computer.FileSystem.CreateDirectory(last_d_actors)

                        Dim oDirInfo_banners As New System.IO.DirectoryInfo(last_d_banners)
                        Dim oDirInfo_fanart As New System.IO.DirectoryInfo(last_d_fanart)
                        Dim oDirInfo_posters As New System.IO.DirectoryInfo(last_d_posters)
                        Dim oDirInfo_actors As New System.IO.DirectoryInfo(last_d_actors)

                        Dim aFileInfo_banners() As System.IO.FileInfo = oDirInfo_banners.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)
                        Dim aFileInfo_fanart() As System.IO.FileInfo = oDirInfo_fanart.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)
                        Dim aFileInfo_posters() As System.IO.FileInfo = oDirInfo_posters.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)
                        Dim aFileInfo_actors() As System.IO.FileInfo = oDirInfo_actors.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)

                        ' Each counter is the number of top-level JPGs in its folder. If any step
                        ' before here throws, the catch leaves all four counters at their old
                        ' values.
                        contador_banners = aFileInfo_banners.Length
                        contador_fanart = aFileInfo_fanart.Length
                        contador_posters = aFileInfo_posters.Length
                        contador_actors = aFileInfo_actors.Length

                    Catch ex As Exception
                    End Try

                    ' The gallery lists are emptied, so the Count test always passes and the actor
                    ' gallery is rebuilt with 150×225 thumbnails. The banner, fanart and poster
                    ' lists stay empty.
                    cBANNERS.Items.Clear() : cFANART.Items.Clear() : CPOSTERS.Items.Clear() : cACTORS.Items.Clear()
                    If cACTORS.Items.Count = 0 Then cargar_galeria_actors(last_d_actors, 150, 225)

                    barra_estado_main.Value = 5
                    Application.DoEvents()

                    estado.Text = idioma.traducir("Ready")
                    cargar_temporadas()
                End If
            Catch ex As Exception
                ' Any failure while loading resets the show name, synopsis, chapter and actor
                ' lists and all galleries, so no mix of two shows stays on screen.
                CURRENT_SHOW = ""
                sinopsis.Text = ""
                lista_capitulos.Rows.Clear() : lista_actores2.Rows.Clear()
                cBANNERS.Items.Clear() : cFANART.Items.Clear() : CPOSTERS.Items.Clear() : cACTORS.Items.Clear()
            End Try
        Else
            CURRENT_SHOW = ""
            sinopsis.Text = ""
            lista_capitulos.Rows.Clear() : lista_actores2.Rows.Clear()
            cBANNERS.Items.Clear() : cFANART.Items.Clear() : CPOSTERS.Items.Clear() : cACTORS.Items.Clear()
        End If
        ' These steps run on every path, success or failure, so the tab controls are always
        ' enabled again and the counters are refreshed.
        details("on")
        panel_estado_main.Visible = False
        updateContadores()
        TBC1.Enabled = True : TBC2.Enabled = True
        evalSeleccionTab()
    End Sub

#End Region

End Class
