' Shows one actor's series, roles and image paths in three parallel lists, plus a gallery of
' "known for" posters. The constructor fills the lists and the form's timer later starts the
' gallery load. The gallery load takes jpg files from the actor's known-for folder; if that folder
' is empty, it first downloads posters scraped from the movie database's known-for page. Series
' posters are also taken from matching series folders. Cached web links and the OCUPADO flag are
' shared state across handlers, and a countdown lets the gallery load start only on the second
' timer tick.
Imports System.IO

Partial Public Class visor_actores
    ''' <summary>
    ''' Cached web links for the actor; an empty value means the link has not been looked up yet (or
    ''' was reset), so the next use fetches it again.
    ''' </summary>
    Dim LINK_IMDB As String = "", LINK_MOVIEDB As String = ""
    Dim d_actorMain As String = "", d_actorKnown As String = ""
    Dim OCUPADO As Boolean = False
    ''' <summary>
    ''' Full paths of gallery posters, added in the same order as images enter disp_knownfor.
    ''' </summary>
    Dim rutas_posters As New ArrayList
    ''' <summary>
    ''' Series names kept as received, before normalizar runs on the copies shown in the list; the
    ''' gallery load matches folders against these.
    ''' </summary>
    Dim series_seguras As New ArrayList
    Dim contador_posters As Integer = 0
    ''' <summary>
    ''' Countdown for tdatos: starting at 1, the first tick only lowers it to 0 and the second tick
    ''' does the load.
    ''' </summary>
    Dim kT As Integer = 1

    ''' <summary>
    ''' The three arrays are expected to line up by index: entry i of each belongs to the same
    ''' appearance, which cargarImagen relies on.
    ''' </summary>
    Public Sub New(ByVal nombre As String, ByVal array_series() As String, ByVal array_roles() As String, ByVal array_paths() As String)
        InitializeComponent()
        d_actorMain = getDirActorMain(nombre)
        d_actorKnown = getDirActorKnown(nombre)
        crearDirs()

        For Each serie As String In array_series
            series_seguras.Add(serie)
        Next

        My.Computer.FileSystem.CreateDirectory(d_actorMain)
        My.Computer.FileSystem.CreateDirectory(d_actorKnown)

        series.Items.Clear()
        roles.Items.Clear()
        paths.Items.Clear()
        actor_name.Text = nombre

        For Each serie As String In array_series
            normalizar(serie)
            series.Items.Add(serie)
        Next

        For Each role As String In array_roles
            normalizar(role)
            roles.Items.Add(role)
        Next

        For Each path As String In array_paths
            paths.Items.Add(path)
        Next


        ' Selecting the first series triggers cargarImagen; with an empty series list the
        ' assignment throws and the form opens with nothing selected.
        Try
            series.SelectedIndex = 0
        Catch ex As Exception

        End Try

        traducirLOCAL()
    End Sub

    Sub traducirLOCAL()
        traducirGUI(CARGA.Text)
        traducirGUI(h1.Text)
        traducirGUI(h2.Text)
        traducirGUI(estado.Text)
        traducirGUI(btnUpdateData.GlowText)
        traducirGUI(infoInternet.GlowText)
    End Sub

    Private Sub series_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles series.SelectedIndexChanged
        cargarImagen("serie")
    End Sub

    Private Sub roles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles roles.SelectedIndexChanged
        cargarImagen("role")
    End Sub

    ''' <summary>
    ''' Keeps series, roles and paths on the same index, then shows that entry's image and labels.
    ''' Setting another list's SelectedIndex raises its own change event, which calls back in here;
    ''' the OCUPADO check makes those nested calls return at once.
    ''' </summary>
    Sub cargarImagen(ByVal serie_role As String)
        If OCUPADO = True Then Exit Sub
        OCUPADO = True

        ' If the lists differ in length, an index that one list lacks throws, and the catch blanks
        ' the labels instead.
        Try
            If serie_role = "serie" Then
                paths.SelectedIndex = series.SelectedIndex
                roles.SelectedIndex = series.SelectedIndex
            Else
                paths.SelectedIndex = roles.SelectedIndex
                series.SelectedIndex = roles.SelectedIndex
            End If

            Dim path As String = paths.Text
            ' The ".jpg" test is case-insensitive and matches anywhere in the path; a missing or
            ' non-jpg file keeps the previous image.
            If My.Computer.FileSystem.FileExists(path) And path.ToLower.Contains(".jpg") Then
                Dim temporal As New PictureBox
                temporal.Load(IO.Path.GetFullPath(path))
                imagen.BackgroundImage = temporal.Image
                imagen.BackgroundImageLayout = ImageLayout.Stretch
            End If
            dACTOR.Text = actor_name.Text
            dROLE.Text = roles.Text
            dSERIE.Text = series.Text

        Catch ex As Exception


            dACTOR.Text = ""
            dROLE.Text = ""
            dSERIE.Text = ""
        End Try

        ' Runs after the catch as well, so a failed load never leaves the form locked.
        OCUPADO = False
    End Sub

    Private Sub infoInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infoInternet.Click
        buscarInfoInternet(actor_name.Text)
    End Sub

    Private Sub infoIMDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infoIMDB.Click
        ' The form is disabled while the lookup runs, blocking clicks until a link comes back;
        ' later clicks reuse the cached link.
        If LINK_IMDB = "" Then
            Me.Enabled = False
            LINK_IMDB = getLinkIMDB(actor_name.Text)
            Me.Enabled = True
        End If

        System.Diagnostics.Process.Start(LINK_IMDB)
    End Sub

    Private Sub infoMOVIEDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infoMOVIEDB.Click
        If LINK_MOVIEDB = "" Then
            Me.Enabled = False
            LINK_MOVIEDB = getLinkMOVIEDB(actor_name.Text)
            Me.Enabled = True
        End If

        System.Diagnostics.Process.Start(LINK_MOVIEDB)
    End Sub

    Sub vaciar_images_known_for()

        cActorKnown.Items.Clear()
        disp_knownfor.Images.Clear()
        rutas_posters.Clear()
        contador_posters = 0

    End Sub

    ''' <summary>
    ''' Rebuilds the gallery with images stretched to W by H. Series posters come first; then every
    ''' top-level jpg in directorio is added, keyed by its upper-cased file name without extension.
    ''' The list view then shows one item per image key, sorted ascending.
    ''' </summary>
    Sub cargar_images_known_for(ByVal directorio As String, ByVal W As Integer, ByVal H As Integer)
        IO.Directory.CreateDirectory(directorio)
        cActorKnown.Items.Clear()


        panel_estado_posters.Visible = True
        barra_estado_posters.Value = 0

        colorear_paneles_carga()


        vaciar_images_known_for()

        crearDirs()

        IO.Directory.CreateDirectory(d_actorMain)
        IO.Directory.CreateDirectory(d_actorKnown)

        Try

            Dim infoReader As New System.IO.DirectoryInfo(directorio)
            Dim listaArch As IO.FileInfo() = infoReader.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)
            disp_knownfor.ColorDepth = ColorDepth.Depth32Bit


            ' For each series, every top-level folder under d_series whose name contains the
            ' lower-cased series name is checked. If it has a posters subfolder with jpgs, one is
            ' picked at random and keyed by the upper-cased series name. A series matching several
            ' folders gets one entry per folder.
            For Each nombre_serie As String In series_seguras
                Dim dser As New IO.DirectoryInfo(d_series)
                Dim dsers As IO.DirectoryInfo() = dser.GetDirectories("*", SearchOption.TopDirectoryOnly)

                nombre_serie = nombre_serie.ToLower()

                For Each serie_dir As DirectoryInfo In dsers

                    Dim CARPETA_POSTERS As String = serie_dir.FullName & "\posters\"
                    Dim nombre_carpeta As String = Path.GetFileName(serie_dir.FullName).ToLower

                    If My.Computer.FileSystem.DirectoryExists(CARPETA_POSTERS) And nombre_carpeta.Contains(nombre_serie) Then

                        Dim infoReader_2 As New System.IO.DirectoryInfo(CARPETA_POSTERS)
                        Dim listaArch_2 As IO.FileInfo() = infoReader_2.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)

                        If listaArch_2.Length > 0 Then


                            Try
                                ' Seleccionamos al azar un poster
                                Dim aleatorio As New Random
                                ' Random.Next's upper bound is exclusive, so with 4 posters the
                                ' index is 0 to 3.
                                Dim rango_posters As Integer = aleatorio.Next(0, listaArch_2.Length)
                                Dim temporal As New PictureBox
                                temporal.Width = W
                                temporal.Height = H
                                temporal.SizeMode = PictureBoxSizeMode.StretchImage

                                Dim path_actual As String = listaArch_2(rango_posters).FullName

                                temporal.Load(path_actual)
                                rutas_posters.Add(path_actual)

                                ' Every image in the list shares this size, so it is set to the
                                ' same W and H each time.
                                disp_knownfor.ImageSize = New Size(W, H)

                                disp_knownfor.Images.Add(nombre_serie.ToUpper, temporal.Image)

                            Catch ex As Exception

                            End Try

                        End If

                    End If

                Next

            Next

            For Each file As FileInfo In listaArch

                Try
                    Dim temporal As New PictureBox
                    temporal.Width = W
                    temporal.Height = H

                    temporal.SizeMode = PictureBoxSizeMode.StretchImage
                    temporal.Load(file.FullName)

                    rutas_posters.Add(file.FullName)

                    Dim nombre_serie As String = Path.GetFileNameWithoutExtension(file.FullName)
                    disp_knownfor.ImageSize = New Size(W, H)

                    disp_knownfor.Images.Add(nombre_serie.ToUpper, temporal.Image)

                    ' The bar counts all images, including series posters added above.
                    barra_estado_posters.Maximum = listaArch.Length
                    barra_estado_posters.Value = disp_knownfor.Images.Count
                    cambiarEstado(barra_estado_posters.Value, barra_estado_posters.Maximum)

                Catch ex As Exception

                End Try

            Next

            cActorKnown.Items.Clear()

            cActorKnown.LargeImageList = disp_knownfor
            cActorKnown.SmallImageList = disp_knownfor
            cActorKnown.Sorting = SortOrder.Ascending


            cActorKnown.View = View.LargeIcon

            barra_estado_posters.Value = 0
            ' The item text is the image key and the item's image index is i, so items and images
            ' stay paired.
            For i As Integer = 0 To disp_knownfor.Images.Count - 1
                Try
                    Dim nombre_temporal As String = disp_knownfor.Images.Keys(i)
                    cActorKnown.Items.Add(nombre_temporal, i)

                    barra_estado_posters.Maximum = disp_knownfor.Images.Count
                    barra_estado_posters.Value = i
                    Application.DoEvents()

                Catch ex As Exception

                End Try
            Next


        Catch ex As Exception

        End Try

        ' Any failure inside the outer Try still ends here, so the panel is hidden and the status
        ' reset.
        contador_posters = cActorKnown.Items.Count


        panel_estado_posters.Visible = False
        estado.Text = "  Ready"
    End Sub

    Sub colorear_paneles_carga()

        panel_estado_posters.FillColor = Color.Gainsboro
        panel_estado_posters.GradientColor = Color.White

        panel_estado_posters.Refresh()

    End Sub

    Private Sub visor_actores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        tdatos.Enabled = True
    End Sub

    ''' <summary>
    ''' Only runs when no link is cached, and downloads posters only if a link was found.
    ''' </summary>
    Sub actualizarDatos()
        If LINK_MOVIEDB = "" Then
            Me.Enabled = False
            LINK_MOVIEDB = getLinkMOVIEDB(actor_name.Text)
            If Not LINK_MOVIEDB = "" Then getActorData(LINK_MOVIEDB, actor_name.Text)
            Me.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Scrapes the actor's known-for page and downloads each poster into the actor's known-for
    ''' folder. Double quotes become single quotes so the fixed markup markers below can match. The
    ''' markers are then replaced with "·" and split on, leaving hrefs and image URLs as separate
    ''' parts.
    ''' </summary>
    Sub getActorData(ByVal enlace_moviedb As String, ByVal nombre_actor As String)
        Dim contador_real As Integer = 0

        panel_estado_posters.Visible = True
        barra_estado_posters.Value = 0

        Try

            Dim html As New RichTextBox
            html.Text = getSource(enlace_moviedb)
            html.Text = html.Text.Replace("""", "'")
            html.Text = getSource(enlace_moviedb & "/remote/known-for")
            html.Text = html.Text.Replace("""", "'")

            If Not html.Text = "" Then

                For Each linea As String In html.Lines

                    ' Value is the count of lines before this one, so across n lines the bar runs
                    ' from 0 to n-1.
                    barra_estado_posters.Maximum = html.Lines.Length
                    barra_estado_posters.Value = contador_real
                    contador_real += 1

                    cambiarEstado(barra_estado_posters.Value, barra_estado_posters.Maximum)

                    linea = linea.Replace("href='", "·")
                    linea = linea.Replace("'><img class='shadow' src='", "·")
                    linea = linea.Replace("' width='92' height='138' />", "·")

                    Dim partes() As String = linea.Split("·")
                    Dim name_pelicula As String = "", path_imagen As String = ""

                    For Each parte As String In partes
                        If name_pelicula = "" Then
                            ' A movie href gives the name: "/movie/603-the-matrix" becomes
                            ' "603-the-matrix", then splits on "-" into 603, the, matrix. The
                            ' leading piece is dropped, giving "the matrix" before normalizar. A
                            ' slug with no dash is kept whole.
                            If parte.Contains("/movie/") Then
                                parte = parte.Replace("/movie/", "")
                                name_pelicula = parte
                            End If
                            If name_pelicula.Contains("-") Then
                                Dim newNames() As String = name_pelicula.Split("-")
                                name_pelicula = ""
                                For a As Integer = 0 To newNames.Length - 1
                                    If Not a = 0 Then
                                        If name_pelicula = "" Then
                                            name_pelicula = newNames(a)
                                        Else
                                            name_pelicula &= " " & newNames(a)
                                        End If
                                    End If
                                Next
                                normalizar(name_pelicula)
                            End If
                        End If

                        ' A poster is saved under the movie name last seen before it on the line,
                        ' or under the URL's file name if none was seen. Clearing the name
                        ' afterwards keeps it from carrying over to the next poster.
                        If parte.StartsWith("http://") And parte.Contains(".jpg") Then
                            If contador_real Mod 5 = 0 Then Application.DoEvents()

                            Dim path_final As String = ""
                            If Not name_pelicula = "" Then
                                path_final = getDirActorKnown(nombre_actor) & (name_pelicula) & ".jpg"
                            Else
                                path_final = getDirActorKnown(nombre_actor) & Path.GetFileName(parte)
                            End If

                            name_pelicula = ""

                            ' The file name comes from page text, so the download only happens
                            ' when the resolved target stays inside the known-for folder.
                            If estaDentroDeCarpeta(getDirActorKnown(nombre_actor), path_final) Then
                                ' Existing files are overwritten, and each download is limited by
                                ' MaxTimeDescarga. A failed poster is skipped, not the rest.
                                Try
                                    My.Computer.Network.DownloadFile(parte, path_final, "", "", False, MaxTimeDescarga, True)
                                Catch ex As Exception
                                End Try
                            End If

                        End If

                    Next

                Next

            End If

        Catch ex As Exception

        End Try

        ' The bar is shown full and held for 1.2 seconds. DoEvents before and after the pause lets
        ' the form repaint and then catch up on queued messages.
        barra_estado_posters.Maximum = 1
        barra_estado_posters.Value = 1

        Application.DoEvents()
        Threading.Thread.Sleep(1200)
        Application.DoEvents()

        panel_estado_posters.Visible = False
        barra_estado_posters.Value = 0
    End Sub

    ''' <summary>
    ''' Resolves both paths and checks prefix containment case-insensitively; an empty base means
    ''' the current directory. The trailing separator keeps "C:\a\known" from also accepting
    ''' "C:\a\knownX\p.jpg". A path that cannot be resolved returns False.
    ''' </summary>
    Private Function estaDentroDeCarpeta(ByVal carpeta_base As String, ByVal ruta As String) As Boolean
        Try
            Dim baseCompleta As String = Path.GetFullPath(If(carpeta_base = "", ".", carpeta_base))
            If Not baseCompleta.EndsWith(Path.DirectorySeparatorChar.ToString()) Then baseCompleta &= Path.DirectorySeparatorChar
            Dim rutaCompleta As String = Path.GetFullPath(ruta)
            Return rutaCompleta.StartsWith(baseCompleta, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Sub cambiarEstado(ByVal min As Integer, ByVal max As Integer)
        Try
            ' The "/" gives a Double that is rounded into the Integer: 3 of 7 gives 42.857, shown
            ' as 43%. With max 0 the conversion overflows, the catch swallows it, and the status
            ' text stays as it was.
            Dim porcentaje As Integer = (min * 100) / max
            If porcentaje <= 100 Then
                estado.Text = "  " & traducir("Loading data") & " (" & porcentaje & "%).."
            Else
                ' Used when min exceeds max, showing a raw count such as "(12/10)" rather than a
                ' percentage above 100.
                estado.Text = "  " & traducir("Loading data") & " (" & min & "/" & max & ").."
            End If

            ' Letting the UI process messages only on even percentages spaces out the repaints.
            If porcentaje Mod 2 = 0 Then Application.DoEvents()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub tdatos_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tdatos.Tick
        If kT = 0 Then
            tdatos.Enabled = False

            cargar_imagenes_known_for()


            ' Re-armed so that re-enabling the timer again waits one tick before loading.
            kT = 1
        Else
            kT -= 1

        End If
    End Sub

    ''' <summary>
    ''' After confirmation, the cached link and all downloaded posters are discarded. With the
    ''' folder gone, the restarted timer's load finds no jpgs and fetches everything again from the
    ''' web.
    ''' </summary>
    Private Sub btnUpdateData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateData.Click
        If Not MsgBox(traducir("Are you sure?"), MsgBoxStyle.YesNo, traducir("Notice")) = MsgBoxResult.Yes Then
            Exit Sub
        End If

        LINK_MOVIEDB = ""
        If My.Computer.FileSystem.DirectoryExists(d_actorKnown) Then My.Computer.FileSystem.DeleteDirectory(d_actorKnown, FileIO.DeleteDirectoryOption.DeleteAllContents)
        cActorKnown.Clear()
        tdatos.Enabled = True
    End Sub

    Sub cargar_imagenes_known_for()

        Try
            ' Only an empty folder is removed: one holding posters, or a missing one, makes this
            ' throw; that is ignored, and the folder is recreated just below.
            My.Computer.FileSystem.DeleteDirectory(d_actorKnown, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
        Catch ex As Exception

        End Try

        ' Also recreates the folder if it was missing or deleted above.
        My.Computer.FileSystem.CreateDirectory(d_actorKnown)

        Dim infoReader As New System.IO.DirectoryInfo(d_actorKnown)
        Dim listaArch As IO.FileInfo() = infoReader.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)

        If listaArch.Length = 0 Then
            ' Si no hay imágenes. The link may already be cached by the movie database button.
            LINK_MOVIEDB = ""
            actualizarDatos()
        End If

        ' 92 by 138 matches the poster width and height in the markup that getActorData parses.
        cargar_images_known_for(d_actorKnown, 92, 138)
    End Sub

End Class
