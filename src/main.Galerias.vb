' Part of the main form that fills four image galleries (banners, fanart, posters and actors) from
' the .jpg files in a folder, rebuilds the series grid from the show folders on disk, and adds a
' new show through a search dialog followed by a download dialog. Each gallery loader clears and
' refills its own ImageList, its path list and its ListView, then sets its counter and calls
' updateContadores. The actor loader also fills lista_actores2 with rows parsed from the image
' names. cargarSeries and addTvShow share ID_AÑADIDAS, so the same show ID is never added to
' lista_series twice. All long loops call Application.DoEvents so the progress bars and status
' text repaint while the UI thread stays busy.
Partial Public Class main
    Inherits System.Windows.Forms.Form


#Region "Actualizador de Galerias"

    '***************************************************************************
    '*******************FUNCION PARA CARGAR LOS BANNERS*************************
    '***************************************************************************

    Public Sub cargar_galeria_banners(directorio As String, W As Integer, H As Integer)

        ' The folder is created first so that GetFiles below has a folder to read. If the folder
        ' already exists, this call does nothing, and a new folder simply yields an empty gallery.
        My.Computer.FileSystem.CreateDirectory(directorio)

        Me.cBANNERS.Items.Clear()
        Me.panel_estado_banners.Visible = True
        Me.barra_estado_banners.Value = 0
        ' The progress panel is shown before any file is read, so it stays visible through both
        ' loops until it is hidden at the end.
        colorear_paneles_carga()

        Try

            Dim d As New System.IO.DirectoryInfo(directorio)
            Dim archivos() As System.IO.FileInfo = d.GetFiles("*.jpg", IO.SearchOption.TopDirectoryOnly)
            ' Every image is added in 32-bit depth, so any transparency in a thumbnail is kept.
            Me.disp_banners.ColorDepth = ColorDepth.Depth32Bit
            Me.disp_banners.Images.Clear()
            rutas_banners.Clear()

            For Each archivo In archivos

                Try
                    Dim pb As New PictureBox
                    pb.Width = W
                    pb.Height = H
                    pb.SizeMode = PictureBoxSizeMode.StretchImage
                    ' A file that fails to load throws here, before its path is recorded, so the
                    ' catch below skips it and the image list and path list stay in step.
                    pb.Load(archivo.FullName)
                    rutas_banners.Add(archivo.FullName)
                    Dim nombre As String = IO.Path.GetFileNameWithoutExtension(archivo.FullName)
                    disp_banners.ImageSize = New Size(W, H)
                    Me.disp_banners.Images.Add(nombre.ToUpper(), pb.Image)
                Catch ex As Exception
                End Try

                ' The maximum is the number of files, but the value is the number of images
                ' actually added. If 2 of 10 files fail, the bar ends at 8/10.
                Me.barra_estado_banners.Maximum = archivos.Length
                Me.barra_estado_banners.Value = disp_banners.Images.Count
                Me.estado.Text = idioma.traducir("Loading banners") & " (" & Me.barra_estado_banners.Value & "/" & Me.barra_estado_banners.Maximum & ").."
                Application.DoEvents()

            Next

            ' Items are built from the ImageList keys, not from the files, so only images that
            ' loaded get an entry. Each entry passes its image index i, which keeps the right
            ' thumbnail after the ascending sort reorders the items.
            Me.cBANNERS.Items.Clear()
            Me.cBANNERS.LargeImageList = disp_banners
            Me.cBANNERS.SmallImageList = disp_banners
            Me.cBANNERS.Sorting = SortOrder.Ascending
            Me.cBANNERS.View = View.LargeIcon
            Me.barra_estado_banners.Value = 0

            For i = 0 To disp_banners.Images.Count - 1
                Dim nombre As String = disp_banners.Images.Keys(i)
                Me.cBANNERS.Items.Add(nombre, i)
                ' The maximum is reset to the image count because failed files can leave it lower
                ' than the file count set in the first loop.
                Me.barra_estado_banners.Maximum = disp_banners.Images.Count
                Me.barra_estado_banners.Value = i + 1
                Application.DoEvents()
            Next

        Catch ex As Exception

        End Try

        ' This runs after the outer catch, so even if the loop stopped early the counter matches
        ' the items actually shown.
        Me.contador_banners = Me.cBANNERS.Items.Count
        Me.panel_estado_banners.Visible = False
        Me.updateContadores()
        Me.estado.Text = idioma.traducir("Ready")

    End Sub

    '***************************************************************************
    '*******************FUNCION PARA CARGAR LOS FANART**************************
    '***************************************************************************

    Public Sub cargar_galeria_fanart(directorio As String, W As Integer, H As Integer)

        ' Same steps as the banner loader, applied to disp_fanart, rutas_fanart, cFANART and the
        ' fanart progress controls.
        My.Computer.FileSystem.CreateDirectory(directorio)

        Me.cFANART.Items.Clear()
        Me.panel_estado_fanart.Visible = True
        Me.barra_estado_fanart.Value = 0
        colorear_paneles_carga()

        Try

            Dim d As New System.IO.DirectoryInfo(directorio)
            Dim archivos() As System.IO.FileInfo = d.GetFiles("*.jpg", IO.SearchOption.TopDirectoryOnly)
            Me.disp_fanart.ColorDepth = ColorDepth.Depth32Bit
            Me.disp_fanart.Images.Clear()
            rutas_fanart.Clear()

            For Each archivo In archivos

                Try
                    Dim pb As New PictureBox
                    pb.Width = W
                    pb.Height = H
                    pb.SizeMode = PictureBoxSizeMode.StretchImage
                    pb.Load(archivo.FullName)
                    rutas_fanart.Add(archivo.FullName)
                    Dim nombre As String = IO.Path.GetFileNameWithoutExtension(archivo.FullName)
                    disp_fanart.ImageSize = New Size(W, H)
                    Me.disp_fanart.Images.Add(nombre.ToUpper(), pb.Image)
                Catch ex As Exception
                End Try

                ' The value counts only the fanart images that loaded. Files that failed still
                ' count toward the maximum, so the bar can stop short of full.
                Me.barra_estado_fanart.Maximum = archivos.Length
                Me.barra_estado_fanart.Value = disp_fanart.Images.Count
                Me.estado.Text = idioma.traducir("Loading fanart") & " (" & Me.barra_estado_fanart.Value & "/" & Me.barra_estado_fanart.Maximum & ").."
                Application.DoEvents()

            Next

            Me.cFANART.Items.Clear()
            Me.cFANART.LargeImageList = disp_fanart
            Me.cFANART.SmallImageList = disp_fanart
            Me.cFANART.Sorting = SortOrder.Ascending
            Me.cFANART.View = View.LargeIcon
            Me.barra_estado_fanart.Value = 0

            ' Keys are the file names without extension, in upper case, and become the item
            ' captions.
            For i = 0 To disp_fanart.Images.Count - 1
                Dim nombre As String = disp_fanart.Images.Keys(i)
                Me.cFANART.Items.Add(nombre, i)
                Me.barra_estado_fanart.Maximum = disp_fanart.Images.Count
                Me.barra_estado_fanart.Value = i + 1
                Application.DoEvents()
            Next

        Catch ex As Exception

        End Try

        ' Stores the fanart item count for updateContadores, which runs next.
        Me.contador_fanart = Me.cFANART.Items.Count
        Me.panel_estado_fanart.Visible = False
        Me.updateContadores()
        Me.estado.Text = idioma.traducir("Ready")

    End Sub

    '***************************************************************************
    '*******************FUNCION PARA CARGAR LOS POSTERS*************************
    '***************************************************************************

    Public Sub cargar_galeria_posters(directorio As String, W As Integer, H As Integer)

        ' Same steps as the banner loader, applied to the poster controls and the rutas_posters
        ' list.
        My.Computer.FileSystem.CreateDirectory(directorio)

        Me.CPOSTERS.Items.Clear()
        Me.panel_estado_posters.Visible = True
        Me.barra_estado_posters.Value = 0
        colorear_paneles_carga()

        Try

            Dim d As New System.IO.DirectoryInfo(directorio)
            Dim archivos() As System.IO.FileInfo = d.GetFiles("*.jpg", IO.SearchOption.TopDirectoryOnly)
            Me.disp_posters.ColorDepth = ColorDepth.Depth32Bit
            Me.disp_posters.Images.Clear()
            rutas_posters.Clear()

            For Each archivo In archivos

                Try
                    Dim pb As New PictureBox
                    pb.Width = W
                    pb.Height = H
                    pb.SizeMode = PictureBoxSizeMode.StretchImage
                    pb.Load(archivo.FullName)
                    rutas_posters.Add(archivo.FullName)
                    Dim nombre As String = IO.Path.GetFileNameWithoutExtension(archivo.FullName)
                    disp_posters.ImageSize = New Size(W, H)
                    Me.disp_posters.Images.Add(nombre.ToUpper(), pb.Image)
                Catch ex As Exception
                End Try

                ' For posters that failed to load, the bar shows fewer done than the file total.
                Me.barra_estado_posters.Maximum = archivos.Length
                Me.barra_estado_posters.Value = disp_posters.Images.Count
                Me.estado.Text = idioma.traducir("Loading posters") & " (" & Me.barra_estado_posters.Value & "/" & Me.barra_estado_posters.Maximum & ").."
                Application.DoEvents()

            Next

            Me.CPOSTERS.Items.Clear()
            Me.CPOSTERS.LargeImageList = disp_posters
            Me.CPOSTERS.SmallImageList = disp_posters
            Me.CPOSTERS.Sorting = SortOrder.Ascending
            Me.CPOSTERS.View = View.LargeIcon
            Me.barra_estado_posters.Value = 0

            ' Each poster item keeps image index i, so sorting by caption does not break the
            ' thumbnail link.
            For i = 0 To disp_posters.Images.Count - 1
                Dim nombre As String = disp_posters.Images.Keys(i)
                Me.CPOSTERS.Items.Add(nombre, i)
                Me.barra_estado_posters.Maximum = disp_posters.Images.Count
                Me.barra_estado_posters.Value = i + 1
                Application.DoEvents()
            Next

        Catch ex As Exception

        End Try

        ' Counter, panel and status are reset whether or not loading threw.
        Me.contador_posters = Me.CPOSTERS.Items.Count
        Me.panel_estado_posters.Visible = False
        Me.updateContadores()
        Me.estado.Text = idioma.traducir("Ready")

    End Sub

    '***************************************************************************
    '*******************FUNCION PARA CARGAR LOS ACTORES*************************
    '***************************************************************************

    Public Sub cargar_galeria_actors(directorio As String, W As Integer, H As Integer)

        ' Same steps as the other loaders, except that the second loop also parses each image name
        ' into a row of lista_actores2.
        My.Computer.FileSystem.CreateDirectory(directorio)

        Me.cACTORS.Items.Clear()
        Me.panel_estado_actors.Visible = True
        Me.barra_estado_actors.Value = 0
        colorear_paneles_carga()

        Try

            Dim d As New System.IO.DirectoryInfo(directorio)
            Dim archivos() As System.IO.FileInfo = d.GetFiles("*.jpg", IO.SearchOption.TopDirectoryOnly)
            Me.disp_actors.ColorDepth = ColorDepth.Depth32Bit
            Me.disp_actors.Images.Clear()
            rutas_actors.Clear()

            For Each archivo In archivos

                Try
                    Dim pb As New PictureBox
                    pb.Width = W
                    pb.Height = H
                    pb.SizeMode = PictureBoxSizeMode.StretchImage
                    pb.Load(archivo.FullName)
                    rutas_actors.Add(archivo.FullName)
                    Dim nombre As String = IO.Path.GetFileNameWithoutExtension(archivo.FullName)
                    disp_actors.ImageSize = New Size(W, H)
                    Me.disp_actors.Images.Add(nombre.ToUpper(), pb.Image)
                Catch ex As Exception
                End Try

                Me.barra_estado_actors.Maximum = archivos.Length
                Me.barra_estado_actors.Value = disp_actors.Images.Count
                Me.estado.Text = idioma.traducir("Loading actors") & " (" & Me.barra_estado_actors.Value & "/" & Me.barra_estado_actors.Maximum & ").."
                Application.DoEvents()

            Next

            Me.cACTORS.Items.Clear()
            ' The actor grid is rebuilt from scratch on every load, so no row from an earlier load
            ' survives.
            Me.lista_actores2.Rows.Clear()
            Me.cACTORS.LargeImageList = disp_actors
            Me.cACTORS.SmallImageList = disp_actors
            Me.cACTORS.Sorting = SortOrder.Ascending
            Me.cACTORS.View = View.LargeIcon
            Me.barra_estado_actors.Value = 0

            For i = 0 To disp_actors.Images.Count - 1

                Dim nombre As String = disp_actors.Images.Keys(i)
                ' Names are expected as "[id] [actor] [role]". For example, "[12] [JOHN DOE]
                ' [SAM]" becomes "12·JOHN DOE·SAM" after these three replaces, and the split gives
                ' three pieces. The keys were upper-cased when added, so the actor and role come
                ' out in upper case too.
                nombre = nombre.Replace("] [", "·")
                nombre = nombre.Replace("[", "")
                nombre = nombre.Replace("]", "")

                Dim trozos() As String = nombre.Split("·")
                Dim id As String = ""
                Dim actor As String = ""
                Dim personaje As String = ""
                Dim ruta As String = ""

                Try
                    ' rutas_actors holds the path of each image that loaded, in the images' order.
                    ruta = rutas_actors(i)
                Catch ex As Exception
                    ' If no path exists at index i, the grid row gets an empty image path instead
                    ' of stopping the loop.
                    ruta = ""
                End Try

                Dim nombre_real As String = ""

                ' Only names with exactly three pieces produce a grid row. Any other name shows
                ' its raw key and adds nothing to lista_actores2.
                If trozos.Length = 3 Then

                    id = trozos(0)
                    actor = trozos(1)
                    personaje = trozos(2)

                    normalizar(actor)
                    normalizar(personaje)

                    ' The caption wraps each piece in brackets, such as "(12) (JOHN DOE) (SAM)",
                    ' using the values left after normalizar.
                    nombre_real = "(" & id & ") (" & actor & ") (" & personaje & ")"

                    lista_actores2.Rows.Add()
                    ' The grid's own id comes from getId, called with the new row count and 4, not
                    ' from the id parsed from the file name.
                    Dim n_id = getId(Me.lista_actores2.Rows.Count, 4)
                    Dim pp As Integer = lista_actores2.Rows.Count - 1

                    lista_actores2.Item(cactors2id.Index, pp).Value = n_id
                    lista_actores2.Item(cactors2name.Index, pp).Value = actor
                    lista_actores2.Item(cactors2role.Index, pp).Value = personaje
                    lista_actores2.Item(cactors2image.Index, pp).Value = ruta

                Else

                    ' A name that does not split into three pieces keeps its raw upper-case key as
                    ' the caption.
                    nombre_real = disp_actors.Images.Keys(i)

                End If

                Me.cACTORS.Items.Add(nombre_real, i)
                Me.barra_estado_actors.Maximum = disp_actors.Images.Count
                Me.barra_estado_actors.Value = i + 1
                Application.DoEvents()

            Next

        Catch ex As Exception

        End Try

        ' Counts every actor item, including those that got no grid row.
        Me.contador_actors = Me.cACTORS.Items.Count
        Me.panel_estado_actors.Visible = False
        Me.updateContadores()
        Me.estado.Text = idioma.traducir("Ready")

    End Sub

#End Region

    ''' <summary>
    ''' Returns True when lista_series has any row after the scan. Rows added by earlier calls count
    ''' too, because this method never clears the grid.
    ''' </summary>
    Public Function cargarSeries() As Boolean

        Me.panel_estado_main.Visible = True
        Me.barra_estado_main.Value = 0
        Me.TBC2.SelectedIndex = 0
        Application.DoEvents()
        ' crearDirs runs before d_series is read below.
        crearDirs()

        Try

            Dim LISTA_SERIES As New IO.DirectoryInfo(d_series)
            Dim SUBCARPETAS() As IO.DirectoryInfo = LISTA_SERIES.GetDirectories("*", IO.SearchOption.TopDirectoryOnly)

            For Each CARPETA In SUBCARPETAS

                ' Show folders are named "[id] [title]". For example, "[81189] [SHOW]" becomes
                ' "81189·SHOW", which splits into two pieces. A folder is used only if it gives
                ' exactly two pieces and the first is numeric.
                Dim NOMBRE As String = IO.Path.GetFileName(CARPETA.FullName)
                NOMBRE = NOMBRE.Replace("] [", "·")
                NOMBRE = NOMBRE.Replace("[", "")
                NOMBRE = NOMBRE.Replace("]", "")
                Dim trozos() As String = NOMBRE.Split("·")

                If trozos.Length = 2 Then

                    If IsNumeric(trozos(0)) Then

                        Dim serie As New t_datos

                        serie._0_ENLACE = "http://thetvdb.com/index.php?tab=series&id=" & trozos(0)
                        serie._0_ID = trozos(0)
                        serie._1_TITULO = trozos(1)

                        Try

                            ' A folder with no data.ini makes the StreamReader throw, and the
                            ' catch at the end of this Try skips that show entirely.
                            Dim d_file = CARPETA.FullName & "\data.ini"
                            Dim d_syn = CARPETA.FullName & "\synopsis.ini"

                            serie._8_DESCRIPCION = ""
                            Dim auxlector As New IO.StreamReader(d_file, System.Text.Encoding.Default, True)

                            Do While Not auxlector.EndOfStream

                                Dim lectura As String = auxlector.ReadLine

                                If lectura.Contains("=") Then

                                    ' Lines are split on "=" by turning it into "·". A value that
                                    ' contains "=" or "·" gives more than two parts and is
                                    ' ignored. Keys are compared in upper case, so "Titulo=" and
                                    ' "TITULO=" both match.
                                    lectura = lectura.Replace("=", "·")
                                    Dim partes() As String = lectura.Split("·")

                                    If partes.Length = 2 Then

                                        ' Values from data.ini replace the ID and title taken from
                                        ' the folder name.
                                        If partes(0).ToUpper = "ID" Then serie._0_ID = partes(1)
                                        If partes(0).ToUpper = "TITULO" Then serie._1_TITULO = partes(1)
                                        If partes(0).ToUpper = "GENERO" Then serie._2_GENERO = partes(1)
                                        If partes(0).ToUpper = "NOTA" Then serie._3_NOTA = partes(1)
                                        If partes(0).ToUpper = "TEMPORADAS" Then serie._4_TEMPORADAS = partes(1)
                                        If partes(0).ToUpper = "CAPITULOS" Then serie._5_CAPITULOS = partes(1)
                                        If partes(0).ToUpper = "INICIO" Then serie._7_INICIO = partes(1)

                                    End If

                                End If

                            Loop

                            auxlector.Close()

                            'Cogemos el contenido de la SINOPSIS
                            Try
                                Dim auxiliar_lector As New IO.StreamReader(d_syn, System.Text.Encoding.Default, True)
                                serie._8_DESCRIPCION = auxiliar_lector.ReadToEnd
                                quitarSignos(serie._8_DESCRIPCION, True)
                                auxiliar_lector.Close()
                            Catch ex As Exception
                                ' A missing or unreadable synopsis.ini leaves an empty description
                                ' and does not skip the show.
                                serie._8_DESCRIPCION = ""
                            End Try

                            ' A show is added only when it has a non-empty ID and title, and its
                            ' ID has not been added before. The shared ID_AÑADIDAS set blocks
                            ' duplicates across repeated scans and manual adds.
                            If serie._0_ID <> "" And serie._1_TITULO <> "" Then

                                If Not ID_AÑADIDAS.Contains(serie._0_ID) Then

                                    Dim PATH_SERIE As String = CARPETA.FullName & "\"

                                    If My.Computer.FileSystem.DirectoryExists(PATH_SERIE) Then

                                        If Not Me.pTBC2.Visible Then Me.pTBC2.Visible = True : Me.ptools2.Visible = True : Application.DoEvents()
                                        ' Once the grid holds 6 rows, Exit Try leaves this show's
                                        ' block before its ID is recorded, but the loop goes on
                                        ' and still calls cargarActores1 for every remaining
                                        ' folder.
                                        If Me.lista_series.RowCount >= 6 Then Exit Try

                                        Me.lista_series.Rows.Add()
                                        ID_AÑADIDAS.Add(serie._0_ID)
                                        Dim rowtoadd As Integer = Me.lista_series.Rows.Count - 1
                                        Me.lista_series.Rows(rowtoadd).Selected = False

                                        ' A purely numeric genre is treated as no genre.
                                        If IsNumeric(serie._2_GENERO) Then serie._2_GENERO = ""

                                        normalizar(serie._7_INICIO)
                                        ' After normalizar, every space in the start value becomes
                                        ' a dot.
                                        serie._7_INICIO = serie._7_INICIO.Replace(" ", ".")

                                        Me.lista_series.Item(cenlace.Index, rowtoadd).Value = serie._0_ENLACE
                                        Me.lista_series.Item(cid.Index, rowtoadd).Value = serie._0_ID
                                        Me.lista_series.Item(ctitulo.Index, rowtoadd).Value = serie._1_TITULO
                                        Me.lista_series.Item(cgenero.Index, rowtoadd).Value = serie._2_GENERO
                                        Me.lista_series.Item(cnota.Index, rowtoadd).Value = serie._3_NOTA
                                        Me.lista_series.Item(ctemporadas.Index, rowtoadd).Value = serie._4_TEMPORADAS
                                        Me.lista_series.Item(cinicio.Index, rowtoadd).Value = serie._7_INICIO
                                        Me.lista_series.Item(csinopsis.Index, rowtoadd).Value = serie._8_DESCRIPCION
                                        Me.lista_series.Item(cpathlocal.Index, rowtoadd).Value = PATH_SERIE

                                        Try
                                            ' The bar is updated only at rows such as 10, 15 and
                                            ' 20 (above 8 and a multiple of 5), which limits the
                                            ' number of repaints.
                                            If rowtoadd > 8 And rowtoadd Mod 5 = 0 Then
                                                Me.barra_estado_main.Maximum = SUBCARPETAS.Length
                                                Me.barra_estado_main.Value = rowtoadd
                                                Application.DoEvents()
                                            End If
                                        Catch ex As Exception
                                        End Try

                                    End If
                                End If
                            End If

                        Catch ex As Exception
                        End Try

                    End If

                End If

                ' cargarActores1 runs once per subfolder, whether or not that folder produced a
                ' row.
                cargarActores1()

            Next

        Catch ex As Exception
        End Try

        ' Filling the bar to 1/1 shows completion before the panel is hidden, whatever the scan
        ' reached.
        Me.barra_estado_main.Maximum = 1
        Me.barra_estado_main.Value = 1
        Application.DoEvents()
        Me.panel_estado_main.Visible = False

        Application.DoEvents()
        If lista_series.Rows.Count > 0 Then Return True Else Return False

    End Function

    Private Sub cbAddSerie_Click(sender As System.Object, e As EventArgs) Handles cbAddSerie.Click
        addTvShow()
    End Sub

    ''' <summary>
    ''' OCUPADO guards against re-entry. It is set only after the busy, activation and row-limit
    ''' checks pass, so those early exits leave it unchanged. Once set, it is cleared at the end on
    ''' every path.
    ''' </summary>
    Sub addTvShow()

        panelConfigOFF()
        If OCUPADO Then Exit Sub

        If Not activacion.sePuedeContinuar() Then
            ' If activation does not allow continuing, panelActivacion gets a chance to allow it.
            ' The method returns only when that also fails.
            If Not panelActivacion() Then
                Exit Sub
            End If
        End If

        ' New shows are refused once the grid reaches 6 rows, the same cap cargarSeries applies
        ' while scanning.
        If Me.lista_series.RowCount >= 6 Then
            MsgBox(idioma.traducir("Demo shows number limit reached.") & vbCr & vbCr & idioma.traducir("On this demo version you only can add a max of") & " 6 " & idioma.traducir("titles."), MsgBoxStyle.Exclamation, idioma.traducir("Notice"))
            Exit Sub
        End If

        OCUPADO = True
        ' The window title is saved so it can be restored once the dialogs below close.
        Dim old_titulo As String = Me.Text
        Me.panel_estado_main.Visible = True
        Me.barra_estado_main.Value = 0
        TBC2.SelectedIndex = 0
        Application.DoEvents()
        Dim nv_serie As New buscador

        If nv_serie.ShowDialog = DialogResult.OK Then

            If nv_serie.TITULO_FINAL <> "" Then

                TBC1.SelectedIndex = 0
                TBC2.SelectedIndex = 0

                ' Show data is fetched from the title, genre and link chosen in the buscador
                ' dialog.
                Dim n_datos As t_datos = getDatos(nv_serie.TITULO_FINAL, nv_serie.GENERO_FINAL, nv_serie.ENLACE_FINAL)

                ' The else branch covers both a duplicate ID and an empty ID from getDatos. It
                ' tells them apart by checking ID_AÑADIDAS and then network availability.
                If n_datos._0_ID <> "" And Not ID_AÑADIDAS.Contains(n_datos._0_ID) Then

                    lista_series.Rows.Add()
                    ID_AÑADIDAS.Add(n_datos._0_ID)
                    Dim row As Integer = Me.lista_series.Rows.Count - 1
                    ' Scrolls the grid so the new row is visible.
                    Me.lista_series.FirstDisplayedScrollingRowIndex = row
                    Me.lista_series.Rows(row).Selected = False

                    If IsNumeric(n_datos._2_GENERO) Then n_datos._2_GENERO = ""
                    normalizar(n_datos._7_INICIO)
                    n_datos._7_INICIO = n_datos._7_INICIO.Replace(" ", ".")

                    lista_series.Item(cenlace.Index, row).Value = nv_serie.ENLACE_FINAL
                    lista_series.Item(cid.Index, row).Value = n_datos._0_ID
                    lista_series.Item(ctitulo.Index, row).Value = n_datos._1_TITULO
                    lista_series.Item(cgenero.Index, row).Value = n_datos._2_GENERO
                    ' A newly added show starts as "Not Seen" in the rating column instead of
                    ' taking a fetched value.
                    lista_series.Item(cnota.Index, row).Value = "Not Seen"
                    lista_series.Item(ctemporadas.Index, row).Value = n_datos._4_TEMPORADAS
                    lista_series.Item(cinicio.Index, row).Value = n_datos._7_INICIO
                    quitarSignos(n_datos._8_DESCRIPCION, True)
                    lista_series.Item(csinopsis.Index, row).Value = n_datos._8_DESCRIPCION
                    ' The local path is built the same way as the folder that is expected to hold
                    ' the show's files, with a trailing separator as in cargarSeries.
                    lista_series.Item(cpathlocal.Index, row).Value = d_series & getFolderSerie(n_datos._0_ID, n_datos._1_TITULO) & "\"
                    Application.DoEvents()
                    Threading.Thread.Sleep(500)

                    'Bajamos las imagenes solo si contiene imagenes que bajar
                    Dim hay_banners As Boolean = False
                    Dim hay_fanart As Boolean = False
                    Dim hay_posters As Boolean = False
                    Dim hay_actores As Boolean = False

                    ' If a collection is Nothing, the exception stops the remaining checks. For
                    ' example, with _FANART Nothing, hay_banners is set, but the fanart, posters
                    ' and actors flags stay False.
                    Try
                        hay_banners = n_datos._BANNERS.Count > 0
                        hay_fanart = n_datos._FANART.Count > 0
                        hay_posters = n_datos._POSTERS.Count > 0
                        hay_actores = n_datos._ACTORES.Count > 0
                    Catch ex As Exception
                    End Try

                    If hay_banners Or hay_fanart Or hay_posters Or hay_actores Then
                        ' tcontrol is disabled during the modal download and then put back to its
                        ' earlier state, not forced to enabled.
                        Dim antes = Me.tcontrol.Enabled
                        Me.tcontrol.Enabled = False
                        Me.colorear_paneles_carga()
                        ' CURRENT_SHOW is cleared before the downloader opens.
                        CURRENT_SHOW = ""
                        Dim dw As New downloader(n_datos, True)
                        dw.ShowDialog()
                        dw.Dispose()
                        Me.tcontrol.Enabled = antes
                    End If

                    ' Runs only after any download finishes, so the actor data and the selected
                    ' row's details are loaded after the new files exist.
                    cargarActores1()
                    cargar_datos_serie_actual(row)
                    marcarTitulo(n_datos._1_TITULO)

                Else
                    If ID_AÑADIDAS.Contains(n_datos._0_ID) Then
                        MsgBox(idioma.traducir("The TV Show selected already exists."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
                    Else
                        If My.Computer.Network.IsAvailable Then
                            MsgBox(idioma.traducir("No information for the current title."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
                        Else
                            MsgBox(idioma.traducir("Unable to connect with official server at this time."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
                        End If
                    End If

                End If

            End If

        End If

        ' The dialog is disposed on every path, including cancel and an empty title.
        nv_serie.Dispose()
        Me.panel_estado_main.Visible = False
        Application.DoEvents()

        OCUPADO = False
        ' Restores the title saved before the search and download dialogs.
        Me.Text = old_titulo

    End Sub

End Class
