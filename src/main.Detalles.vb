' Runs the details side of the main form. It fills the actor labels and three parallel pickers for
' show, role and image, and finds matching actor or title rows in lista_actores1, lista_actores2
' and lista_series. It also opens and closes the details panel, reacts to tab changes in TBC2 by
' sorting lists or filling empty galleries, and loads seasons and chapters from ".season" text
' files. The OCUPADO flag stops cargarImagen from running while etiquetas_detalles refills the
' pickers. The ROW* fields carry the current row from one method to the next, and most failures
' end in empty labels or index -1.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Threading

Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads one actor row. For id 1 it uses lista_actores1 at ROWACTOR1, whose role, show and
    ''' image cells are ", "-separated lists rewritten to "·". For id 2 it uses lista_actores2 at
    ''' ROWACTOR2, with CURRENT_SHOW as the show. Example: roles "Ann, Bob" becomes "Ann·Bob", which
    ''' splits to two entries. dROLE1 then shows "Ann" and actor_roles holds both entries. Any other
    ''' id leaves every string empty.
    ''' </summary>
    Sub etiquetas_detalles(ByVal id As Integer)
        ' Raising OCUPADO before the pickers are refilled makes cargarImagen exit at once when the
        ' SelectedIndex assignments below fire their change events, so no preview image is loaded
        ' here.
        OCUPADO = True
        Try
            Dim txt_actores As String = ""
            Dim txt_roles As String = ""
            Dim txt_shows As String = ""
            Dim txt_imgs As String = ""
            If id = 1 Then
                txt_actores = lista_actores1(cactors1name.Index, ROWACTOR1).Value
                ' A cell with no value makes ToString throw, which lands in the Catch and blanks
                ' the labels.
                txt_roles = lista_actores1(cactors1role.Index, ROWACTOR1).Value.ToString.Replace(", ", "·")
                txt_shows = lista_actores1(cactors1show.Index, ROWACTOR1).Value.ToString.Replace(", ", "·")
                txt_imgs = lista_actores1(cactors1image.Index, ROWACTOR1).Value.ToString.Replace(", ", "·")
            ElseIf id = 2 Then
                txt_actores = lista_actores2(cactors2name.Index, ROWACTOR2).Value
                txt_roles = lista_actores2(cactors2role.Index, ROWACTOR2).Value
                txt_shows = CURRENT_SHOW
                txt_imgs = lista_actores2(cactors2image.Index, ROWACTOR2).Value
            End If

            ' Split always returns at least one element, even for "", so each picker gets an item
            ' and the index 0 assignments below have something to select.
            Dim actores() As String = txt_actores.Split("·")
            Dim roles() As String = txt_roles.Split("·")
            Dim shows() As String = txt_shows.Split("·")
            Dim imgs() As String = txt_imgs.Split("·")

            dROLE1.Text = roles(0)
            dSERIE1.Text = shows(0)
            dACTOR2.Text = actores(0)
            dROLE2.Text = roles(0)

            actor_series.Items.Clear()
            actor_roles.Items.Clear()
            actor_paths.Items.Clear()
            For Each s As String In shows
                actor_series.Items.Add(s)
            Next
            For Each r As String In roles
                actor_roles.Items.Add(r)
            Next
            For Each i As String In imgs
                actor_paths.Items.Add(i)
            Next
            ' The three pickers are kept parallel: entry i of shows, roles and images is meant to
            ' describe the same appearance.
            actor_series.SelectedIndex = 0
            actor_roles.SelectedIndex = 0
            actor_paths.SelectedIndex = 0
        Catch ex As Exception
            dROLE1.Text = ""
            dROLE2.Text = ""
            dSERIE1.Text = ""
            dACTOR2.Text = ""
            actor_series.Items.Clear()
            actor_roles.Items.Clear()
            actor_series.SelectedIndex = -1
            actor_roles.SelectedIndex = -1
        End Try
        ' Placed after the Try so the flag clears on both the normal path and the Catch path.
        OCUPADO = False
    End Sub

    ''' <summary>
    ''' The picker the user changed drives the other two, so all three sit on the same index. Then
    ''' the image from actor_paths is shown in both previews. The OCUPADO guard also stops the
    ''' nested change events raised by these SelectedIndex assignments from re-entering. Any
    ''' argument other than "serie" is treated as a role change.
    ''' </summary>
    Sub cargarImagen(ByVal serie_role As String)
        If OCUPADO Then Exit Sub
        OCUPADO = True
        Try

            If serie_role = "serie" Then
                ' If actor_paths or actor_roles has fewer items than the chosen index, the
                ' assignment throws and the Catch blanks the labels. Example: three shows but two
                ' images, then picking the third show.
                actor_paths.SelectedIndex = actor_series.SelectedIndex
                actor_roles.SelectedIndex = actor_series.SelectedIndex
            Else
                actor_paths.SelectedIndex = actor_roles.SelectedIndex
                actor_series.SelectedIndex = actor_roles.SelectedIndex
            End If

            Dim path As String = actor_paths.Text
            ' The image loads only for an existing file whose path contains ".jpg" in any letter
            ' case. Otherwise both previews keep their previous image.
            If My.Computer.FileSystem.FileExists(path) And (path.ToLower.Contains(".jpg")) Then
                Dim pic As New PictureBox
                pic.Load(path)
                ' Both previews get the same Image object loaded through a temporary PictureBox.
                actor_preview1.BackgroundImage = pic.Image
                actor_preview2.BackgroundImage = pic.Image
                If actor_preview1.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview1.BackgroundImageLayout = ImageLayout.Stretch
                If actor_preview2.BackgroundImageLayout <> ImageLayout.Stretch Then actor_preview2.BackgroundImageLayout = ImageLayout.Stretch
            End If

            dROLE1.Text = actor_roles.Text
            dSERIE1.Text = actor_series.Text
            dROLE2.Text = actor_roles.Text
            ' dACTOR2 receives the show text here, while etiquetas_detalles puts the actor name in
            ' it.
            dACTOR2.Text = actor_series.Text

        Catch ex As Exception
            dROLE1.Text = ""
            dSERIE1.Text = ""
            dROLE2.Text = ""
            dACTOR2.Text = ""
        End Try
        OCUPADO = False
    End Sub

    ''' <summary>
    ''' Scans every row of lista_actores1 for a name equal, ignoring case, to the name in
    ''' lista_actores2 row ROWACTOR2. It clears each row's selection along the way. If several rows
    ''' match, the last one wins because pos is overwritten.
    ''' </summary>
    Sub marcarActorPrincipal()
        Try
            Dim searchName As String = lista_actores2(cactors2name.Index, ROWACTOR2).Value.ToString.ToLower
            Dim cont As Int32 = 0
            Dim pos As Int32 = -1
            While cont < lista_actores1.Rows.Count
                Dim findingName As String = lista_actores1(cactors1name.Index, cont).Value.ToString.ToLower
                lista_actores1.Rows(cont).Selected = False
                If searchName = findingName Then
                    pos = cont
                End If
                cont += 1
            End While
            If pos <> -1 Then
                ' On a match it switches TBC1 to tab 1, selects and scrolls to the row, and makes
                ' it ROWACTOR1. Without a match it scrolls to the top and sets ROWACTOR1 to 0, or
                ' to -1 for an empty grid.
                TBC1.SelectedIndex = 1
                lista_actores1.Rows(pos).Selected = True
                lista_actores1.FirstDisplayedScrollingRowIndex = pos
                ROWACTOR1 = pos
            Else
                If lista_actores1.RowCount > 0 Then
                    lista_actores1.FirstDisplayedScrollingRowIndex = 0
                    ROWACTOR1 = 0
                Else
                    lista_actores1.FirstDisplayedScrollingRowIndex = -1
                    ROWACTOR1 = -1
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors marcarActorPrincipal in the other direction, from lista_actores1 row ROWACTOR1 into
    ''' lista_actores2. It returns True only when a matching row was found and selected. Exceptions
    ''' are swallowed and return False.
    ''' </summary>
    Function marcarActorSecundario() As Boolean
        Try
            Dim searchName As String = lista_actores1(cactors1name.Index, ROWACTOR1).Value.ToString.ToLower
            Dim cont As Int32 = 0
            Dim pos As Int32 = -1
            While cont < lista_actores2.Rows.Count
                Dim findingName As String = lista_actores2(cactors2name.Index, cont).Value.ToString.ToLower
                lista_actores2.Rows(cont).Selected = False
                If searchName = findingName Then
                    pos = cont
                End If
                cont += 1
            End While
            If pos <> -1 Then
                TBC2.SelectedIndex = tpACTORS_index
                lista_actores2.Rows(pos).Selected = True
                lista_actores2.FirstDisplayedScrollingRowIndex = pos
                ROWACTOR2 = pos
                Return True
            Else
                If lista_actores2.RowCount > 0 Then
                    lista_actores2.FirstDisplayedScrollingRowIndex = 0
                    ROWACTOR2 = 0
                Else
                    lista_actores2.FirstDisplayedScrollingRowIndex = -1
                    ROWACTOR2 = -1
                End If
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Looks up a series row by title, ignoring case. The grid is reordered by title first, so
    ''' ROWSERIE is an index into that sorted order. TBC1 is switched to tab 0 whether or not a
    ''' match is found.
    ''' </summary>
    Function marcarTitulo(ByVal nombre_buscado As String) As Boolean
        Try
            nombre_buscado = nombre_buscado.ToLower
            ordenarSeries("titulo", -1)
            Dim cont As Int32 = 0
            Dim pos As Int32 = -1
            While cont < lista_series.Rows.Count
                Dim lower_title As String = lista_series(ctitulo.Index, cont).Value.ToString.ToLower
                lista_series.Rows(cont).Selected = False
                If nombre_buscado = lower_title Then
                    pos = cont
                End If
                cont += 1
            End While

            TBC1.SelectedIndex = 0

            If pos <> -1 Then
                lista_series.Rows(pos).Selected = True
                lista_series.FirstDisplayedScrollingRowIndex = pos
                ROWSERIE = pos
                Return True
            Else
                If lista_series.RowCount > 0 Then
                    lista_series.FirstDisplayedScrollingRowIndex = 0
                    ROWSERIE = 0
                Else
                    lista_series.FirstDisplayedScrollingRowIndex = -1
                    ROWSERIE = -1
                End If
            End If
        Catch ex As Exception
            ' After any failure, ROWSERIE is set to -1 so that no row counts as chosen.
            lista_series.FirstDisplayedScrollingRowIndex = -1
            ROWSERIE = -1
        End Try
        Return False
    End Function

    Private Sub cbDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDetails.Click
        ' The button does nothing until a show is loaded. Tag "0" means collapsed and any other
        ' value means expanded.
        If CURRENT_SHOW = "" Then Exit Sub

        If cbDetails.Tag = "0" Then
            details("on")
        Else
            details("off")
        End If
    End Sub

    ''' <summary>
    ''' The comparison ignores letter case, and any value other than "on" collapses the panel.
    ''' Expanding sets Tag "1", a red theme, a 400-pixel pTBC2 and the edit and gallery buttons.
    ''' Collapsing sets Tag "0", 45 pixels and hidden buttons. With a show loaded, TBC2 always
    ''' returns to its first tab.
    ''' </summary>
    Sub details(ByVal estado As String)
        If CURRENT_SHOW <> "" Then TBC2.SelectedIndex = 0

        ordenarSeries("titulo", -1)
        estado = estado.ToLower
        If estado = "on" Then
            cbDetails.Tag = "1"
            cbDetails.GlowText = idioma.traducir("Hide details")
            cbDetails.ThemeColor = Color.FromArgb(192, 0, 0)
            ptitulo.GradientEnable = True
            pTBC2.Height = 400
            HEADER_SHOW.Text = CURRENT_SHOW
            btnChapters.Visible = True
            btnEditMainPict.Visible = True
            btnEditSynopsis.Visible = True
            btn_d_actors.Visible = True
            btn_d_banners.Visible = True
            btn_d_posters.Visible = True
            btn_d_fanart.Visible = True
        Else
            cbDetails.Tag = "0"
            cbDetails.GlowText = idioma.traducir("Show details")
            cbDetails.ThemeColor = Color.DodgerBlue
            ptitulo.GradientEnable = False
            pTBC2.Height = 45
            If CURRENT_SHOW <> "" Then
                ' A collapsed header with a loaded show invites a click, and HEADER_SHOW_Click
                ' uses that to expand the panel.
                HEADER_SHOW.Text = CURRENT_SHOW & " " & idioma.traducir("(Click here to show details)")
            Else
                HEADER_SHOW.Text = ""
            End If
            btnChapters.Visible = False
            btnEditMainPict.Visible = False
            btnEditSynopsis.Visible = False
            btn_d_actors.Visible = False
            btn_d_banners.Visible = False
            btn_d_posters.Visible = False
            btn_d_fanart.Visible = False
        End If
        cbDetails.Refresh()
    End Sub

    Private Sub HEADER_SHOW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HEADER_SHOW.Click

        ' Clicking the header only ever expands the panel. An empty header, meaning no show is
        ' loaded, is ignored.
        If HEADER_SHOW.Text = "" Then Exit Sub

        If cbDetails.Tag = "0" Then
            details("on")
        End If
    End Sub

    ''' <summary>
    ''' Each tab check stands alone and compares TBC2.SelectedIndex with the tp*_index fields. A
    ''' gallery is filled only when its list is still empty, so the first visit loads it and later
    ''' visits reuse the items.
    ''' </summary>
    Sub evalSeleccionTab()
        colorear_paneles_carga()
        Try
            If TBC2.SelectedIndex = tpSYNOPSIS_index Then
                ' The loaded show's row is marked, but ROWSERIE keeps the row the user chose last.
                Dim fila_elegida As Integer = ROWSERIE
                marcarTitulo(CURRENT_SHOW)
                ROWSERIE = fila_elegida
            End If

            If TBC2.SelectedIndex = tpCHAPTERS_index Then
                lista_temporadas.Sort(cseason, System.ComponentModel.ListSortDirection.Ascending)
                lista_capitulos.Sort(cchapter, System.ComponentModel.ListSortDirection.Ascending)
            End If

            If TBC2.SelectedIndex = tpACTORS_index Then
                ordenarActores2(0)
                seleccionar_actor_lista2()
            End If

            If TBC2.SelectedIndex = tpBANNERS_index Then
                If cBANNERS.Items.Count = 0 Then
                    cargar_galeria_banners(last_d_banners, 205, 40)
                End If

                ' Setting ActiveControl before Focus sends keyboard input to the gallery as soon
                ' as the tab opens.
                ActiveControl = cBANNERS
                cBANNERS.Focus()
            End If

            If TBC2.SelectedIndex = tpFANART_index Then
                If cFANART.Items.Count = 0 Then
                    cargar_galeria_fanart(last_d_fanart, 256, 144)
                End If

                ActiveControl = cFANART
                cFANART.Focus()
            End If

            If TBC2.SelectedIndex = tpPOSTERS_index Then
                If CPOSTERS.Items.Count = 0 Then
                    cargar_galeria_posters(last_d_posters, 170, 250)
                End If

                ActiveControl = CPOSTERS
                CPOSTERS.Focus()
            End If

            If TBC2.SelectedIndex = tpACTORS_IMGS_index Then
                If cACTORS.Items.Count = 0 Then
                    cargar_galeria_actors(last_d_actors, 150, 225)
                End If

                ActiveControl = cACTORS
                cACTORS.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub infoIMDB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infoIMDB1.Click
        cargarIMDB()
    End Sub

    Private Sub infoIMDB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infoIMDB2.Click
        cargarIMDB()
    End Sub

    ''' <summary>
    ''' When details are expanded (Tag "1"), the actor comes from lista_actores2 at ROWACTOR2;
    ''' otherwise it comes from lista_actores1 at ROWACTOR1. The link from getLinkIMDB is handed to
    ''' Process.Start, and any failure is ignored.
    ''' </summary>
    Sub cargarIMDB()
        If cbDetails.Tag = "1" Then

            If (ROWACTOR2 = -1) Then Exit Sub

            Try
                Dim Actor_Name As String = lista_actores2(cactors2name.Index, ROWACTOR2).Value
                Dim link As String = getLinkIMDB(Actor_Name)
                Process.Start(link)
            Catch ex As Exception
            End Try
        Else

            If (ROWACTOR1 = -1) Then Exit Sub

            Try
                Dim Actor_Name As String = lista_actores1(cactors1name.Index, ROWACTOR1).Value
                Dim link As String = getLinkIMDB(Actor_Name)
                Process.Start(link)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub btnVisorActores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisorActores.Click
        detallesActor1()
    End Sub

    Private Sub actor_series_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actor_series.SelectedIndexChanged
        ' A change in either picker goes through cargarImagen, which moves the other pickers to
        ' the same index.
        cargarImagen("serie")
    End Sub

    Private Sub actor_roles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actor_roles.SelectedIndexChanged
        cargarImagen("role")
    End Sub

    Private Sub serie_preview_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles serie_preview.Paint
    End Sub

    Private Sub btnForzarPoster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForzarPoster.Click
        setPoster()
    End Sub

    Private Sub btnPosterRandom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPosterRandom.Click
        setPosterRandom()
    End Sub

    Private Sub lista_temporadas_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lista_temporadas.RowEnter
        ' Tracks the current season row; seleccionar_temporada reads ROWTEMPORADA to choose which
        ' file to open.
        ROWTEMPORADA = e.RowIndex
    End Sub

    ''' <summary>
    ''' Each "*.season" file in CURRENT_DIR &amp; "chapters\" becomes one season row named after the
    ''' file without its extension. CURRENT_DIR is joined directly, so it has to end with a path
    ''' separator. CreateDirectory makes the folder when it is missing and leaves an existing one
    ''' alone.
    ''' </summary>
    Sub cargar_temporadas()

        If My.Computer.FileSystem.DirectoryExists(CURRENT_DIR) = False Then Exit Sub

        lista_temporadas.Rows.Clear()
        lista_capitulos.Rows.Clear()
        ' lista_capitulos.Tag holds a running line count over all season files. Example: files
        ' with 10 and 12 lines leave it at 10 and then 22.
        lista_capitulos.Tag = "0"

        Try
            Dim carpeta_txt As String = CURRENT_DIR & "chapters\"
            My.Computer.FileSystem.CreateDirectory(carpeta_txt)
            'obtener la lista de cada temporada desde el directorio
            Dim di As New DirectoryInfo(carpeta_txt)
            Dim Arc As System.IO.FileInfo

            Dim fiArr As System.IO.FileInfo() = di.GetFiles("*.season", SearchOption.TopDirectoryOnly)
            Dim total_capitulos As Int32 = 0

            For Each Arc In fiArr
                Dim fileName As String = Path.GetFileNameWithoutExtension(Arc.FullName)

                'Cargo todos los capitulos
                Try
                    ' The last argument lets a byte order mark choose the encoding; without one,
                    ' the system default code page is used.
                    Dim lector_temporada As New System.IO.StreamReader(Arc.FullName, System.Text.Encoding.Default, True)
                    Do While Not lector_temporada.EndOfStream
                        lector_temporada.ReadLine()
                        total_capitulos += 1
                    Loop
                    lector_temporada.Close()
                Catch ex As Exception
                End Try
                lista_capitulos.Tag = total_capitulos

                lista_temporadas.Rows.Add(fileName)
            Next

            If lista_temporadas.RowCount > 0 Then
                ' ROWTEMPORADA has to be set before the call, because seleccionar_temporada reads
                ' it to pick the first season.
                ROWTEMPORADA = 0
                seleccionar_temporada()
            End If
            lista_temporadas.Refresh()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Each line of the chosen season file is a chapter path. Every line becomes a row, even when
    ''' its file is missing: the file name, the full path, and "True" or "False" as text in the
    ''' exists column. updateContadores runs after the Try, so it runs whenever CURRENT_DIR exists,
    ''' even if reading failed.
    ''' </summary>
    Sub seleccionar_temporada()

        If My.Computer.FileSystem.DirectoryExists(CURRENT_DIR) = False Then Exit Sub

        lista_capitulos.Rows.Clear()
        Try
            Dim selected_season As String = lista_temporadas(cseason.Index, ROWTEMPORADA).Value
            Dim carpeta_txt As String = CURRENT_DIR & "chapters\"
            My.Computer.FileSystem.CreateDirectory(carpeta_txt)
            Dim path_season As String = carpeta_txt & selected_season & ".season"
            If My.Computer.FileSystem.FileExists(path_season) Then

                'Cargo todos los capitulos
                Try
                    Dim lector_temporada As New System.IO.StreamReader(path_season, System.Text.Encoding.Default, True)
                    Do While Not lector_temporada.EndOfStream
                        Dim ruta As String = lector_temporada.ReadLine()
                        Dim fileName As String = Path.GetFileNameWithoutExtension(ruta)
                        lista_capitulos.Rows.Add()
                        Dim index As Int32 = lista_capitulos.Rows.Count - 1

                        If My.Computer.FileSystem.FileExists(ruta) Then
                            lista_capitulos(cchapter.Index, index).Value = fileName
                            lista_capitulos(cchapterpath.Index, index).Value = ruta
                            lista_capitulos(cchapterexists.Index, index).Value = "True"

                            ' Each cell gets a new style with a white selection background, so the
                            ' green or red text stays readable when the row is selected.
                            Dim celda_estilo As New DataGridViewCellStyle()
                            celda_estilo.SelectionBackColor = Color.White
                            celda_estilo.SelectionForeColor = Color.Green
                            celda_estilo.BackColor = Color.White
                            celda_estilo.ForeColor = Color.Green
                            lista_capitulos(cchapterexists.Index, index).Style = celda_estilo

                        Else
                            lista_capitulos(cchapter.Index, index).Value = fileName
                            lista_capitulos(cchapterpath.Index, index).Value = ruta
                            lista_capitulos(cchapterexists.Index, index).Value = "False"

                            Dim celda_estilo As New DataGridViewCellStyle()
                            celda_estilo.SelectionBackColor = Color.White
                            celda_estilo.SelectionForeColor = Color.Red
                            celda_estilo.BackColor = Color.White
                            celda_estilo.ForeColor = Color.Red
                            lista_capitulos(cchapterexists.Index, index).Style = celda_estilo

                        End If

                    Loop
                    lector_temporada.Close()
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try

        updateContadores()
    End Sub

    Private Sub lista_temporadas_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lista_temporadas.MouseClick
        seleccionar_temporada()
    End Sub

    Private Sub lista_temporadas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lista_temporadas.CellContentClick
    End Sub

    ''' <summary>
    ''' Opens the path from row ROWCAPITULO, not from e.RowIndex, with the file's associated program
    ''' through Process.Start. A missing file brings a translated warning.
    ''' </summary>
    Private Sub lista_capitulos_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lista_capitulos.CellDoubleClick

        Try
            Dim selected_path As String = lista_capitulos(cchapterpath.Index, ROWCAPITULO).Value
            If My.Computer.FileSystem.FileExists(selected_path) Then
                Process.Start(selected_path)
            Else
                MsgBox(idioma.traducir("File not found."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds two styles and gives them to all five grids: white rows alternating with WhiteSmoke
    ''' rows, black text, and a lavender selection color of (192, 192, 255).
    ''' </summary>
    Sub cargar_estilos()

        Dim Estilo_Positivo As New DataGridViewCellStyle()
        Dim Estilo_Negativo As New DataGridViewCellStyle()
        Dim SelColor As Color = Color.Black
        Dim back As Color = Color.White
        Dim backalt As Color = Color.WhiteSmoke
        Dim actBack As Color = Color.FromArgb(192, 192, 255)

        Estilo_Positivo.BackColor = back
        Estilo_Positivo.ForeColor = SelColor
        Estilo_Positivo.SelectionBackColor = actBack
        Estilo_Positivo.SelectionForeColor = SelColor

        Estilo_Negativo.BackColor = backalt
        Estilo_Negativo.ForeColor = SelColor
        Estilo_Negativo.SelectionBackColor = actBack
        Estilo_Negativo.SelectionForeColor = SelColor

        ' Mono, unlike .NET, draws no text in a style without a font: both keep the designer's font.
        Estilo_Positivo.Font = Me.lista_series.DefaultCellStyle.Font
        Estilo_Negativo.Font = Estilo_Positivo.Font

        Me.lista_series.DefaultCellStyle = Estilo_Positivo
        Me.lista_actores1.DefaultCellStyle = Estilo_Positivo
        Me.lista_temporadas.DefaultCellStyle = Estilo_Positivo
        Me.lista_capitulos.DefaultCellStyle = Estilo_Positivo
        Me.lista_actores2.DefaultCellStyle = Estilo_Positivo

        Me.lista_series.AlternatingRowsDefaultCellStyle = Estilo_Negativo
        Me.lista_actores1.AlternatingRowsDefaultCellStyle = Estilo_Negativo
        Me.lista_temporadas.AlternatingRowsDefaultCellStyle = Estilo_Negativo
        Me.lista_capitulos.AlternatingRowsDefaultCellStyle = Estilo_Negativo
        Me.lista_actores2.AlternatingRowsDefaultCellStyle = Estilo_Negativo
    End Sub

    Private Sub logo_programa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logo_programa.Click
        moduloCreditos()
    End Sub

    Private Sub m1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1b.Click
        ' The configuration panel is closed before the form itself closes.
        panelConfigOFF()
        Close()
    End Sub

    Private Sub m2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m2.Click
        panelConfig()
    End Sub

    Private Sub m3e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3e.Click
        moduloCreditos()
    End Sub

    Private Sub m3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3a.Click
        panelConfigOFF()
        ' panelChangeLogs returns False when it cannot fetch the change logs, and that triggers
        ' the server warning.
        If Not panelChangeLogs() Then
            MsgBox(idioma.traducir("Unable to contact with the server."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
        End If
    End Sub

    Private Sub m3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3b.Click
        panelConfigOFF()
        visitarWebPrograma()
    End Sub

    Private Sub m3c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3c.Click
        panelConfigOFF()
        visitarWebPrograma()
    End Sub

    Private Sub m3d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3d.Click
        panelConfigOFF()
        actualizar(True)
    End Sub

    ''' <summary>
    ''' Turning off CheckForIllegalCrossThreadCalls stops WinForms from throwing when thread_update
    ''' touches controls from its worker thread. The thread is created here but not started.
    ''' </summary>
    Sub inicializar_threads()
        CheckForIllegalCrossThreadCalls = False
        thread_updater = New Thread(AddressOf thread_update)
    End Sub

    Sub thread_update()
        ' Runs on thread_updater and passes False, where the m3d menu item calls actualizar with
        ' True.
        actualizar(False)
    End Sub

End Class
