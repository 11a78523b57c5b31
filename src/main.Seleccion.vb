' Handles the selection side of the main form: it fills the first actor grid from .jpg files whose
' names carry actor, show and role in brackets, keeps the selected row of each grid in shared
' fields, and opens modal viewers for actors, artwork and show posters. The RowEnter and RowLeave
' handlers write ROWSERIE, ROWCAPITULO, ROWACTOR1 and ROWACTOR2. The preview, detail and poster
' methods then read those fields as their current row, and an actor row of -1 stops them. A show's
' poster lives in its posters subfolder, where default.ini holds the chosen file name: setPoster
' writes it, setPosterRandom deletes it, and seleccionar_serie_lista1 reads it or picks a random
' .jpg. seleccionar_serie_lista1 then stores the full path in serie_preview.Tag for later clicks.
' Actor previews take the first image path from a cell whose paths are joined with a middle dot.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'METODOS DE PRUEBA

    ''' <summary>
    ''' CARGA LOS ACTORES
    ''' </summary>
    ''' <remarks></remarks>
    Sub cargarActores1()
        ' Folders are created first and the grid is emptied, so each call rebuilds the list from
        ' disk; any exception ends the scan quietly and keeps whatever rows were added before it.
        crearDirs()
        lista_actores1.Rows.Clear()
        Try
            '1-Carpeta de actores
            Dim dActores As New IO.DirectoryInfo(d_actores)
            ' Only first-level folders under d_actores are taken, and in each of them only its
            ' top-level .jpg files; deeper folders are not searched.
            Dim sActores() As IO.DirectoryInfo = dActores.GetDirectories("**", IO.SearchOption.TopDirectoryOnly)
            ' listado_actores mirrors the grid: each new actor is added here and gets one new row
            ' at the same moment, so an actor's index in this list is also its row number in
            ' lista_actores1.
            Dim listado_actores As New ArrayList

            'Recorremos cada actor
            For Each d_actor As IO.DirectoryInfo In sActores
                Dim subdir As New IO.DirectoryInfo(d_actor.FullName)
                Dim files() As IO.FileInfo = subdir.GetFiles("*.jpg", IO.SearchOption.TopDirectoryOnly)
                For Each file As IO.FileInfo In files
                    Dim nombre_file As String = IO.Path.GetFileNameWithoutExtension(file.FullName)
                    ' Only names shaped as three bracketed parts are used. Example: "[Name] [Show]
                    ' [Role]" becomes "Name·Show·Role" after the three replacements and splits
                    ' into Name, Show and Role. A name with another count of parts, or with a
                    ' middle dot inside a part, fails the length check below and is skipped.
                    If nombre_file.Contains("] [") Then
                        nombre_file = nombre_file.Replace("] [", "·")
                        nombre_file = nombre_file.Replace("[", "")
                        nombre_file = nombre_file.Replace("]", "")
                        Dim datos_imagen() As String = nombre_file.Split("·"c)
                        If datos_imagen.Length = 3 Then
                            Dim actor As String = datos_imagen(0)
                            Dim serie As String = datos_imagen(1)
                            Dim rol As String = datos_imagen(2)

                            'nomalizamos
                            normalizar(actor)
                            normalizar(serie)
                            normalizar(rol)

                            'NUEVA OPCION DE CAPTURA
                            '--obtenemos la posicion del actor
                            Dim posd As Integer = listado_actores.IndexOf(actor)
                            ' Files whose actor and show parts are both empty after normalizing
                            ' are passed over before they can create a row or extend an existing
                            ' one.
                            If actor = "" And serie = "" Then Continue For '--> INTRODUCIDO PARA DETECTAR LOS NUMEROS DE PUBLICACION
                            ' IndexOf compares the actor text exactly, so names that still differ
                            ' in case or spacing after normalizar end up in separate rows.
                            If posd = -1 Then
                                'no existe,lo almacenamos,incrementamos la fila y aplicamos cambios
                                listado_actores.Add(actor)
                                lista_actores1.Rows.Add()
                                ' The row just added is the last one, so its index is Count - 1;
                                ' for the first actor found this is 0.
                                Dim fila As Integer = lista_actores1.Rows.Count - 1
                                Dim id_actor As String = getId(fila, 4)
                                lista_actores1(cactors1id.Index, fila).Value = id_actor
                                lista_actores1(cactors1name.Index, fila).Value = actor
                                lista_actores1(cactors1show.Index, fila).Value = serie
                                lista_actores1(cactors1role.Index, fila).Value = rol
                                ' The image column keeps full paths; later images of the same
                                ' actor are appended to this cell with a middle dot between them.
                                lista_actores1(cactors1image.Index, fila).Value = file.FullName
                            Else
                                'si existe, entonces obtenemos los valores de sus series y roles, y le añadimos los nuevos
                                Dim vseries As String = lista_actores1(cactors1show.Index, posd).Value
                                Dim vroles As String = lista_actores1(cactors1role.Index, posd).Value
                                lista_actores1(cactors1show.Index, posd).Value = vseries & ", " & serie
                                lista_actores1(cactors1role.Index, posd).Value = vroles & ", " & rol
                                'Obtenemos la ruta de las imagenes de los actores y le añadimos la nueva si no la tiene
                                Dim rutas_images As String = lista_actores1(cactors1image.Index, posd).Value
                                ' Example: a first path P1 and a second path P2 give "P1·P2";
                                ' cargarPreviewActor1 shows P1 and detallesActor1 passes both.
                                If rutas_images = "" Then
                                    rutas_images = file.FullName
                                Else
                                    rutas_images = rutas_images & "·" & file.FullName
                                End If
                                lista_actores1(cactors1image.Index, posd).Value = rutas_images
                            End If
                        End If
                    End If
                Next
            Next
        Catch ex As Exception

        End Try
    End Sub

    '*************************************************************************************************************************************************
    '* Marcamos las filas al entrar en ellas 
    '*************************************************************************************************************************************************
    Private Sub lista_series_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles lista_series.RowEnter
        ' Enter and leave handlers both record e.RowIndex. The grid raises RowLeave for the old
        ' row before RowEnter for the new one, so the field ends on the newly entered row, which
        ' the other methods read as the current selection.
        ROWSERIE = e.RowIndex
    End Sub

    Private Sub lista_capitulos_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles lista_capitulos.RowEnter
        ROWCAPITULO = e.RowIndex
    End Sub

    Private Sub lista_actores1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores1.RowEnter
        ROWACTOR1 = e.RowIndex
    End Sub

    Private Sub lista_actores2_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores2.RowEnter
        ROWACTOR2 = e.RowIndex
        ' ROWACTOR2 must be set before this call, since cargarPreviewActor2 reads it to choose the
        ' image.
        cargarPreviewActor2()
    End Sub

    '*************************************************************************************************************************************************
    '* Marcamos las filas al salir de ellas
    '*************************************************************************************************************************************************
    Private Sub lista_series_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles lista_series.RowLeave
        ' Leaving a row stores that row's own index, which holds only until the following RowEnter
        ' replaces it.
        ROWSERIE = e.RowIndex
    End Sub

    Private Sub lista_capitulos_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles lista_capitulos.RowLeave
        ROWCAPITULO = e.RowIndex
    End Sub

    Private Sub lista_actores1_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores1.RowLeave
        ROWACTOR1 = e.RowIndex
    End Sub

    Private Sub lista_actores2_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores2.RowLeave
        ROWACTOR2 = e.RowIndex
    End Sub

    '*************************************************************************************************************************************************
    '* Cargamos la informacion de la serie
    '*************************************************************************************************************************************************
    Private Sub btnLoadSerie_Click(sender As Object, e As EventArgs) Handles btnLoadSerie.Click
        cargar_datos_serie_actual(-1)
    End Sub

    '*************************************************************************************************************************************************
    '* Hacemos click doble sobre las filas
    '*************************************************************************************************************************************************
    Private Sub lista_series_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles lista_series.CellDoubleClick
        ' Double-clicking a show row and pressing the load button both call
        ' cargar_datos_serie_actual with -1, so they behave the same.
        cargar_datos_serie_actual(-1)
    End Sub

    Private Sub lista_actores1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores1.CellDoubleClick
        detallesActor1()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached with AddHandler or
    ''' called directly.
    ''' </summary>
    Private Sub actor_preview_Click(sender As Object, e As EventArgs)
        detallesActor2()
    End Sub

    Private Sub lista_actores2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores2.CellDoubleClick
        detallesActor2()
    End Sub

    Sub detallesActor1()
        ' panelConfigOFF runs before the row check, so the config panel closes even when no actor
        ' row is selected.
        panelConfigOFF()
        If ROWACTOR1 = -1 Then Exit Sub
        Dim nombre_actor As String = lista_actores1(cactors1name.Index, ROWACTOR1).Value
        ' The lists were joined with ", " in cargarActores1; turning that into a plain comma and
        ' splitting gives parallel arrays, e.g. "S1, S2" and "R1, R2" become two shows and two
        ' roles.
        Dim listado_series As String = lista_actores1(cactors1show.Index, ROWACTOR1).Value.ToString.Replace(", ", ",")
        Dim listado_roles As String = lista_actores1(cactors1role.Index, ROWACTOR1).Value.ToString.Replace(", ", ",")
        Dim series() As String = listado_series.Split(",")
        Dim roles() As String = listado_roles.Split(",")
        Dim paquete_imagenes() As String = lista_actores1(cactors1image.Index, ROWACTOR1).Value.ToString.Split("·"c)
        ' The viewer opens only when shows and roles have the same count; a comma inside one name
        ' adds an element to one side and keeps it closed. Images are split on the same middle dot
        ' used when they were joined.
        If series.Length > 0 And series.Length = roles.Length And paquete_imagenes.Length > 0 Then
            Dim detalles As New visor_actores(nombre_actor, series, roles, paquete_imagenes)
            detalles.ShowDialog()
        End If
    End Sub

    Sub detallesActor2()
        panelConfigOFF()
        ' Unlike detallesActor1, the show list comes from CURRENT_SHOW rather than the row, and
        ' the row's role cell is split on commas to pair with it.
        If ROWACTOR2 = -1 Then Exit Sub
        Try
            Dim imagen As String = lista_actores2(cactors2image.Index, ROWACTOR2).Value.ToString
            Dim nombre_actor As String = lista_actores2(cactors2name.Index, ROWACTOR2).Value
            Dim role As String = lista_actores2(cactors2role.Index, ROWACTOR2).Value
            Dim serie As String = Me.CURRENT_SHOW
            Dim series() As String = serie.Split(",")
            Dim roles() As String = role.Split(",")
            Dim paquete_imagenes() As String = lista_actores2(cactors2image.Index, ROWACTOR2).Value.ToString.Split("·"c)
            ' The image cell is tested as one path: the viewer opens only when that file exists
            ' and its path contains .jpg in any case. Any exception, such as a cell with no value,
            ' ends the method quietly.
            If My.Computer.FileSystem.FileExists(imagen) And imagen.ToLower.Contains(".jpg") Then
                Dim detalles As New visor_actores(nombre_actor, series, roles, paquete_imagenes)
                detalles.ShowDialog()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lista_series_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lista_series.MouseDoubleClick
    End Sub

    Private Sub lista_capitulos_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lista_capitulos.MouseDoubleClick
    End Sub

    Private Sub lista_actores1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lista_actores1.MouseDoubleClick
    End Sub

    Private Sub lista_actores2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lista_actores2.MouseDoubleClick
    End Sub

    '**********************************************************************************************************************************************************
    '*
    '* GESTION DE TABS DE TBC1->TBC1
    '*
    '**********************************************************************************************************************************************************

    Sub colorear_paneles_carga()
        ' Resets the five status panels to the same Gainsboro-to-White gradient; Refresh repaints
        ' each one at once instead of waiting for the next paint message.
        panel_estado_main.FillColor = Color.Gainsboro
        panel_estado_main.GradientColor = Color.White
        panel_estado_actors.FillColor = Color.Gainsboro
        panel_estado_actors.GradientColor = Color.White
        panel_estado_banners.FillColor = Color.Gainsboro
        panel_estado_banners.GradientColor = Color.White
        panel_estado_posters.FillColor = Color.Gainsboro
        panel_estado_posters.GradientColor = Color.White
        panel_estado_fanart.FillColor = Color.Gainsboro
        panel_estado_fanart.GradientColor = Color.White
        panel_estado_main.Refresh()
        panel_estado_actors.Refresh()
        panel_estado_banners.Refresh()
        panel_estado_posters.Refresh()
        panel_estado_fanart.Refresh()
    End Sub

    Private Sub TBC1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TBC1.SelectedIndexChanged
        ' Switching tabs reloads the matching preview: tab 0 re-reads the current show's poster
        ' and tab 1 the current actor's picture; other tabs do nothing here.
        If TBC1.SelectedIndex = 0 Then seleccionar_serie_lista1()
        If TBC1.SelectedIndex = 1 Then seleccionar_actor_lista1()

    End Sub

    Private Sub TBC2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TBC2.SelectedIndexChanged
        evalSeleccionTab()
    End Sub


    Private Sub btnUpdateMultimedia_Click(sender As Object, e As EventArgs) Handles btnUpdateMultimedia.Click
        panelConfigOFF()
        actualizarDatosMultimedia()
    End Sub

    ''' <summary>
    ''' GESTION DE ARCHIVOS EN LISTVIEW
    ''' </summary>
    ''' <remarks></remarks>
    Sub cargarImagen(ByVal tipo As String, ByVal contenedor As ListView, ByVal contenedor_rutas As ArrayList, W As Integer, H As Integer, d_imagenes As String)
        ' Nothing opens without a selected item or while SALIDA_AUTORIZADA is True.
        If contenedor.SelectedItems.Count = 0 Then Exit Sub
        If SALIDA_AUTORIZADA = True Then Exit Sub

        Try
            Dim ruta_imagen As String = ""
            ' With several items selected, the last one in SelectedItems decides the path.
            For Each elem As ListViewItem In contenedor.SelectedItems
                If contenedor_rutas.Count > 0 Then
                    ' Each item's image index is its file's place in the stored paths, which were
                    ' added in the same order; the item text is upper case and may miss the file
                    ' on a case-sensitive disk. With no stored paths, ruta_imagen stays "" and the
                    ' FileExists check opens nothing.
                    ruta_imagen = contenedor_rutas(elem.ImageIndex)
                End If
            Next

            ' panelConfigOFF runs only once the file is known to exist, just before the modal
            ' viewer, which receives the type label, e.g. "BANNERS :: ", together with
            ' CURRENT_SHOW.
            If My.Computer.FileSystem.FileExists(ruta_imagen) Then
                Dim fila As String = tipo & " :: "
                Dim serie As String = Me.CURRENT_SHOW
                panelConfigOFF()
                Dim banner As New visor_imagenes(fila, serie, ruta_imagen)
                banner.ShowDialog()
            End If
        Catch ex As Exception
        End Try


    End Sub

    Private Sub cBANNERS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cBANNERS.SelectedIndexChanged
        ' Each handler pairs its ListView with its own path list, label, size and last folder;
        ' that list must be the one filled alongside this ListView, because cargarImagen indexes
        ' it by image index.
        If cBANNERS.SelectedItems.Count > 0 Then
            cargarImagen("BANNERS", cBANNERS, rutas_banners, 758, 140, last_d_banners)
        End If

    End Sub

    Private Sub cFANART_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cFANART.SelectedIndexChanged
        If cFANART.SelectedItems.Count > 0 Then
            cargarImagen("FANART", cFANART, rutas_fanart, 1280, 720, last_d_fanart)
        End If
    End Sub

    Private Sub CPOSTERS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CPOSTERS.SelectedIndexChanged
        If CPOSTERS.SelectedItems.Count > 0 Then
            cargarImagen("POSTERS", CPOSTERS, rutas_posters, 680, 1000, last_d_posters)
        End If
    End Sub

    Private Sub cACTORS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cACTORS.SelectedIndexChanged
        If cACTORS.SelectedItems.Count > 0 Then
            cargarImagen("ACTORS", cACTORS, rutas_actors, 300, 450, last_d_actors)
        End If
    End Sub

    Private Sub btn_d_banners_Click(sender As Object, e As EventArgs) Handles btn_d_banners.Click
        ' A Tag of "0" makes the button do nothing; otherwise the lower-case type name picks the
        ' folder in especial_dir.
        If btn_d_banners.Tag = "0" Then Exit Sub
        especial_dir("banners")
    End Sub

    Private Sub btn_d_fanart_Click(sender As Object, e As EventArgs) Handles btn_d_fanart.Click
        If btn_d_fanart.Tag = "0" Then Exit Sub
        especial_dir("fanart")
    End Sub

    Private Sub btn_d_posters_Click(sender As Object, e As EventArgs) Handles btn_d_posters.Click
        If btn_d_posters.Tag = "0" Then Exit Sub
        especial_dir("posters")
    End Sub

    Private Sub btn_d_actors_Click(sender As Object, e As EventArgs) Handles btn_d_actors.Click
        If btn_d_actors.Tag = "0" Then Exit Sub
        especial_dir("actors")
    End Sub

    Sub especial_dir(ByVal tipo As String)
        ' Each folder is created before Process.Start opens it in the shell, so opening works even
        ' when the folder did not exist yet. A tipo other than the four names does nothing, and
        ' errors are dropped.
        Try
            If tipo = "banners" Then
                My.Computer.FileSystem.CreateDirectory(last_d_banners)
                Process.Start(last_d_banners)
            End If
            If tipo = "fanart" Then
                My.Computer.FileSystem.CreateDirectory(last_d_fanart)
                Process.Start(last_d_fanart)
            End If
            If tipo = "posters" Then
                My.Computer.FileSystem.CreateDirectory(last_d_posters)
                Process.Start(last_d_posters)
            End If
            If tipo = "actors" Then
                My.Computer.FileSystem.CreateDirectory(last_d_actors)
                Process.Start(last_d_actors)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Sub setPosterRandom()
        Try
            ' The posters folder is taken from the current poster path in serie_preview.Tag.
            ' Deleting default.ini removes the fixed choice, so seleccionar_serie_lista1 falls
            ' back to a random .jpg from that folder and shows it on tab 0.
            Dim dir_poster As String = IO.Path.GetDirectoryName(serie_preview.Tag) & "\"
            Dim poster As String = dir_poster & "default.ini"
            My.Computer.FileSystem.CreateDirectory(dir_poster)
            If My.Computer.FileSystem.FileExists(poster) Then My.Computer.FileSystem.DeleteFile(poster)
            seleccionar_serie_lista1()
            TBC1.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Sub setPoster()
        Try
            Dim dir_poster As String = IO.Path.GetDirectoryName(serie_preview.Tag) & "\"
            My.Computer.FileSystem.CreateDirectory(dir_poster)
            ' The folder was just created, so this check passes unless creation failed; the dialog
            ' then starts inside it and offers only .jpg files.
            If My.Computer.FileSystem.DirectoryExists(dir_poster) Then
                Dim dImagen As New OpenFileDialog
                dImagen.Title = idioma.traducir("Select a poster for the current tv show..")
                dImagen.FileName = ""
                dImagen.Filter = "JPG Files (*.jpg)|*.jpg"
                dImagen.Multiselect = False
                dImagen.InitialDirectory = dir_poster
                If dImagen.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim dest_poster As String = dir_poster & "default.ini"
                    ' default.ini is overwritten (append is False) with only the bare file name,
                    ' with no path and no newline. seleccionar_serie_lista1 joins what it reads to
                    ' the posters folder and resolves it with GetFullPath.
                    Dim escribidor As New IO.StreamWriter(dest_poster, False, System.Text.Encoding.Default)
                    escribidor.Write(IO.Path.GetFileName(dImagen.FileName))
                    escribidor.Close()
                    ' A poster picked in another folder is copied into this one, where its name is read.
                    Dim copia As String = dir_poster & IO.Path.GetFileName(dImagen.FileName)
                    If Not My.Computer.FileSystem.FileExists(copia) Then My.Computer.FileSystem.CopyFile(dImagen.FileName, copia)
                    ' Tag must hold the full path of the copy, because clicking the preview opens
                    ' Tag and setPoster and setPosterRandom take the posters folder from it.
                    serie_preview.Tag = copia
                    ' A temporary PictureBox loads the copy from disk so its Image can become the
                    ' preview background; tab 0 is selected afterwards.
                    Dim imagen As New PictureBox            '-> Mostramos la imagen
                    imagen.Load(IO.Path.GetFullPath(copia))
                    serie_preview.BackgroundImage = imagen.Image
                    TBC1.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub serie_preview_MouseClick(sender As Object, e As MouseEventArgs) Handles serie_preview.MouseClick
        ' Tag holds the full poster path set by seleccionar_serie_lista1 or setPoster;
        ' cargarPoster opens nothing unless that file exists.
        cargarPoster(serie_preview.Tag)
    End Sub

    Sub cargarPoster(ByVal ruta_imagen As String)
        If My.Computer.FileSystem.FileExists(ruta_imagen) = False Then Exit Sub
        If SALIDA_AUTORIZADA = True Then Exit Sub
        Try
            Dim fila As String = "POSTERS :: "
            ' The viewer's show label comes from the title cell of ROWSERIE, not from CURRENT_SHOW
            ' as in cargarImagen.
            Dim serie As String = lista_series(ctitulo.Index, ROWSERIE).Value
            panelConfigOFF()
            Dim poster As New visor_imagenes(fila, serie, ruta_imagen)
            poster.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lista_series_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles lista_series.CellContentClick

    End Sub

    Private Sub lista_actores1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores1.CellContentClick

    End Sub

    Private Sub lista_actores2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles lista_actores2.CellContentClick

    End Sub

    Sub cargarPreviewActor1()
        ' This preview clears IMDB_button_active, while cargarPreviewActor2 sets it.
        IMDB_button_active = False
        Try
            If ROWACTOR1 = -1 Then
                borrarPreviewActor()
                Exit Sub
            End If
            'cargamos los datos del actor que se ha seleccionado
            Dim paquete_imagenes() As String = lista_actores1(cactors1image.Index, ROWACTOR1).Value.ToString.Split("·"c)
            Dim path_imagen As String = paquete_imagenes(0)

            ' The file must exist and its path must contain .jpg in any case. Otherwise, or on any
            ' exception such as a cell with no value, the placeholder picture is shown.
            If My.Computer.FileSystem.FileExists(path_imagen) And path_imagen.ToLower.Contains(".jpg") Then
                Dim iFoto As New PictureBox
                iFoto.Load(IO.Path.GetFullPath(path_imagen))
                actor_preview1.BackgroundImage = iFoto.Image
                actor_preview2.BackgroundImage = iFoto.Image
                If actor_preview1.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview1.BackgroundImageLayout = ImageLayout.Stretch
                If actor_preview2.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview2.BackgroundImageLayout = ImageLayout.Stretch
            Else
                borrarPreviewActor()
            End If
        Catch ex As Exception
            borrarPreviewActor()
        End Try
    End Sub

    Sub cargarPreviewActor2()
        Me.IMDB_button_active = True
        Try
            If ROWACTOR2 = -1 Then
                borrarPreviewActor()
                Exit Sub
            End If
            'cargamos los datos del actor que se ha seleccionado
            Dim paquete_imagenes As String = lista_actores2(cactors2image.Index, ROWACTOR2).Value.ToString
            If My.Computer.FileSystem.FileExists(paquete_imagenes) And paquete_imagenes.ToLower.Contains(".jpg") Then
                Dim iFoto As New PictureBox
                iFoto.Load(IO.Path.GetFullPath(paquete_imagenes))
                actor_preview1.BackgroundImage = iFoto.Image
                actor_preview2.BackgroundImage = iFoto.Image
                If actor_preview1.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview1.BackgroundImageLayout = ImageLayout.Stretch
                If actor_preview2.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview2.BackgroundImageLayout = ImageLayout.Stretch
            Else
                borrarPreviewActor()
            End If
        Catch ex As Exception
            borrarPreviewActor()
        End Try
    End Sub

    ''' <summary>
    ''' Both previews fall back to the iActorNotExists image, stretched like a loaded photo.
    ''' </summary>
    Sub borrarPreviewActor()
        actor_preview1.BackgroundImage = iActorNotExists.Image
        actor_preview2.BackgroundImage = iActorNotExists.Image
        If actor_preview1.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview1.BackgroundImageLayout = ImageLayout.Stretch
        If actor_preview2.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview2.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    '-----------------------------------------------------------------------------------------------------------------------------------
    '- Seleccionar contenido de los DataGridView
    '-----------------------------------------------------------------------------------------------------------------------------------
    Sub seleccionar_serie(Optional ByVal forzarFila As Integer = -1)
        ' If the details view is on (cbDetails.Tag "1"), it is switched off first. Selecting tab 0
        ' raises SelectedIndexChanged when the tab really changes, which reloads the poster once
        ' more from ROWSERIE, where any forced row is already stored.
        If cbDetails.Tag = "1" Then details("off")
        seleccionar_serie_lista1(forzarFila)
        TBC1.SelectedIndex = 0
    End Sub

    Sub seleccionar_actor1()
        ' Same pattern as seleccionar_serie, for the first actor grid and tab 1, whose change also
        ' reloads the actor preview once more.
        If cbDetails.Tag = "1" Then details("off")
        seleccionar_actor_lista1()
        TBC1.SelectedIndex = 1
    End Sub

    Sub seleccionar_actor2()
        ' The second actor grid changes no tab and leaves the details view as it is.
        seleccionar_actor_lista2()
    End Sub

    Private Sub lista_series_MouseClick(sender As Object, e As MouseEventArgs) Handles lista_series.MouseClick
        ' A plain click also runs the selection, so the preview follows the mouse even when no
        ' RowEnter fires, as when the clicked row is already the current one.
        seleccionar_serie()
    End Sub

    Private Sub lista_actores1_MouseClick(sender As Object, e As MouseEventArgs) Handles lista_actores1.MouseClick
        seleccionar_actor1()
    End Sub

    Private Sub lista_actores2_MouseClick(sender As Object, e As MouseEventArgs) Handles lista_actores2.MouseClick
        seleccionar_actor2()
    End Sub


    Sub seleccionar_serie_lista1(Optional ByVal forzarFila As Integer = -1)
        ' Any forced row other than -1, up to RowCount - 1, replaces ROWSERIE; with the default -1
        ' the row recorded by the RowEnter handler is used. Example: with 10 rows, 9 is taken and
        ' 10 is ignored.
        If forzarFila <> -1 And forzarFila <= lista_series.RowCount - 1 Then ROWSERIE = forzarFila
        Dim ruta_serie As String = ""
        Dim nombre_serie As String = ""
        Dim nota As String = ""
        Try
            ' ruta_serie is joined directly with "posters\", so the path cell must end with a
            ' separator.
            ruta_serie = lista_series(cpathlocal.Index, ROWSERIE).Value
            nombre_serie = lista_series(ctitulo.Index, ROWSERIE).Value
            nota = lista_series(cnota.Index, ROWSERIE).Value
            '***********************************************************************************
            '* Cargamos la configuracion de la serie
            '***********************************************************************************
            If My.Computer.FileSystem.DirectoryExists(ruta_serie) Then
                Dim dir_posters As New IO.DirectoryInfo(ruta_serie & "posters\")     '->Contenido del subdir posters
                Dim archivo_configuracion As String = ruta_serie & "posters\default.ini"       '->Archivo con poster por defecto
                Dim ruta_foto As String = ""
                Try
                    ' The reader honours a byte-order mark and otherwise uses the system default
                    ' encoding, as setPoster does when writing. A missing or unreadable
                    ' default.ini, or a named file that no longer exists, leaves ruta_foto empty.
                    Dim lector As New IO.StreamReader(archivo_configuracion, System.Text.Encoding.Default, True)
                    ruta_foto = lector.ReadToEnd()
                    lector.Close()
                    ruta_foto = IO.Path.GetFullPath(ruta_serie & "posters\" & ruta_foto)
                    If My.Computer.FileSystem.FileExists(ruta_foto) = False Then ruta_foto = ""
                Catch ex As Exception
                    ruta_foto = ""
                End Try
                ' Without a valid stored choice a random .jpg is picked: Next(0, n) returns 0 to n
                ' - 1, so with three posters the index is 0, 1 or 2. With no posters Next(0, 0)
                ' gives 0, files(0) throws, and the Catch shows the no-poster state.
                If My.Computer.FileSystem.FileExists(ruta_foto) = False Then
                    Dim files() As IO.FileInfo = dir_posters.GetFiles("*.jpg", System.IO.SearchOption.TopDirectoryOnly)
                    Dim generador As New Random
                    Dim rimagen As Integer = generador.Next(0, files.Length)
                    ruta_foto = files(rimagen).FullName

                End If


                ' Tag keeps the full path of the poster shown; setPoster, setPosterRandom and
                ' clicks on the preview all read it.
                If My.Computer.FileSystem.FileExists(ruta_foto) Then    '-> Si el archivo existe, mostramos la imagen
                    Dim image As New PictureBox
                    image.Load(ruta_foto)
                    serie_preview.Tag = ruta_foto
                    serie_preview.BackgroundImage = image.Image
                    serie_preview.BackgroundImageLayout = ImageLayout.Stretch
                    noPoster.Visible = False
                Else
                    ' The label stands in for the picture and names the show when its title is
                    ' known.
                    serie_preview.Tag = ""
                    serie_preview.BackgroundImage = Nothing
                    serie_preview.BackgroundImageLayout = ImageLayout.Stretch
                    noPoster.Visible = True
                    If nombre_serie <> "" Then noPoster.Text = nombre_serie Else noPoster.Text = "No poster"
                End If
            Else
                ' A show folder missing from disk shows "no poster" through the Catch.
                Throw New IO.DirectoryNotFoundException(ruta_serie)
            End If
        Catch ex As Exception
            ' Any failure, including a row index outside the grid, ends in the same no-poster
            ' state as above.
            serie_preview.Tag = ""
            serie_preview.BackgroundImage = Nothing
            serie_preview.BackgroundImageLayout = ImageLayout.Stretch
            noPoster.Visible = True
            If nombre_serie <> "" Then noPoster.Text = nombre_serie Else noPoster.Text = "No poster"
        End Try
    End Sub

    Sub seleccionar_actor_lista1()
        cargarPreviewActor1()
        etiquetas_detalles(1)
    End Sub

    Sub seleccionar_actor_lista2()
        ' marcarActorPrincipal runs before the preview and the detail labels are filled for the
        ' second grid.
        marcarActorPrincipal()
        cargarPreviewActor2()
        etiquetas_detalles(2)
    End Sub
End Class
