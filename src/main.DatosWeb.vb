' Downloads a TV show's pages from thetvdb.com over HTTP. It pulls the description, first-air
' date, season count and image and actor links out of the HTML by string splitting, and writes the
' result into the show's folder; it also re-sorts the main form's grids and refreshes the tab
' counters. actualizarDatosMultimedia drives the flow: it reads the selected row of lista_series
' and calls getDatos, which calls getSource and the four list scrapers, then hands the filled
' t_datos to a modal downloader and reloads the row. Grid selection is shared through ROWSERIE,
' ROWACTOR1 and ROWACTOR2, where -1 means nothing selected. Network and parse failures are caught
' and swallowed, leaving empty text, empty lists or a partly filled record.
Imports System.IO
Imports System.Text
Imports PRINOZA.general
Imports System.Net
Imports System.Threading
Imports System.Security.Cryptography

Partial Public Class main
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Sorts the series grid ascending by the column matched to campo (id, titulo, fecha, genero or
    ''' nota, in any case) and reselects a row. An unknown campo skips the sort but still reselects.
    ''' With no forzarPos, the row kept in ROWSERIE is reused, or row 0 when ROWSERIE is -1. Errors
    ''' are swallowed.
    ''' </summary>
    Sub ordenarSeries(ByVal campo As String, Optional ByVal forzarPos As Integer = -1)
        If forzarPos = -1 Then
            If ROWSERIE <> -1 Then
                forzarPos = ROWSERIE
            Else
                forzarPos = 0
            End If
        End If
        Try
            campo = campo.ToLower

            If campo = "id" Then lista_series.Sort(cid, System.ComponentModel.ListSortDirection.Ascending)
            If campo = "titulo" Then lista_series.Sort(ctitulo, System.ComponentModel.ListSortDirection.Ascending)
            If campo = "fecha" Then lista_series.Sort(cinicio, System.ComponentModel.ListSortDirection.Ascending)
            If campo = "genero" Then lista_series.Sort(cgenero, System.ComponentModel.ListSortDirection.Ascending)
            If campo = "nota" Then lista_series.Sort(cnota, System.ComponentModel.ListSortDirection.Ascending)
            ' Every row is cleared first so that only the forced row ends up selected.
            For a As Integer = 0 To (lista_series.RowCount - 1)
                lista_series.Rows(a).Selected = False
            Next
            ' The row index is kept, not the series, so after a sort the selected row can hold a
            ' different series. The index is stored after the select, so an index past the last
            ' row, or row 0 of an empty grid, throws first and is not stored.
            lista_series.Rows(forzarPos).Selected = True
            ROWSERIE = forzarPos
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sorts the first actors grid by its id column and reselects a row, choosing the default row
    ''' from ROWACTOR1 the same way ordenarSeries uses ROWSERIE.
    ''' </summary>
    Sub ordenarActores1(Optional ByVal forzarPos As Integer = -1)
        If forzarPos = -1 Then
            If ROWACTOR1 <> -1 Then
                forzarPos = ROWACTOR1
            Else
                forzarPos = 0
            End If
        End If
        Try
            lista_actores1.Sort(cactors1id, System.ComponentModel.ListSortDirection.Ascending)
            For a As Integer = 0 To (lista_actores1.RowCount - 1)
                lista_actores1.Rows(a).Selected = False
            Next
            ' Unlike ordenarSeries, the index is stored before the select, so ROWACTOR1 keeps the
            ' number even when selecting it throws, for example 0 on an empty grid.
            ROWACTOR1 = forzarPos
            lista_actores1.Rows(forzarPos).Selected = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works like ordenarActores1, but for the second actors grid, keeping its row in ROWACTOR2.
    ''' </summary>
    Sub ordenarActores2(Optional ByVal forzarPos As Integer = -1)
        If forzarPos = -1 Then
            If ROWACTOR2 <> -1 Then
                forzarPos = ROWACTOR2
            Else
                forzarPos = 0
            End If
        End If
        Try
            lista_actores2.Sort(cactors2id, System.ComponentModel.ListSortDirection.Ascending)
            For a As Integer = 0 To (lista_actores2.RowCount - 1)
                lista_actores2.Rows(a).Selected = False
            Next
            ' As in ordenarActores1, ROWACTOR2 is set before the select and keeps the index even
            ' if the select throws.
            ROWACTOR2 = forzarPos
            lista_actores2.Rows(forzarPos).Selected = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the images and actors of the selected show after two yes/no prompts: the first
    ''' confirms the update, and the second sets whether content already present is overwritten.
    ''' Nothing happens while OCUPADO is True or when no show row is selected.
    ''' </summary>
    Sub actualizarDatosMultimedia()
        If OCUPADO = True Then Exit Sub

        Dim sobrescribe As Boolean = False
        If ROWSERIE = -1 Then
            MsgBox(traducir("You must select a TV Show before continue.."), MsgBoxStyle.Exclamation, traducir("Warning"))
            Exit Sub
        End If


        Dim td As t_datos = Nothing
        Dim id As String = lista_series.Item(cid.Index, ROWSERIE).Value
        Dim titulo As String = lista_series.Item(ctitulo.Index, ROWSERIE).Value
        Dim enlace As String = lista_series.Item(cenlace.Index, ROWSERIE).Value

        If MsgBox(traducir("Do you want to update the multimedia content for:") + " " + titulo + "?", MsgBoxStyle.YesNo, traducir("Notice")) = MsgBoxResult.Yes Then
            If MsgBox(traducir("Do you want to update also the existing content?"), MsgBoxStyle.YesNo, traducir("Notice")) = MsgBoxResult.Yes Then
                sobrescribe = True
            Else
                sobrescribe = False
            End If
            ' The genre comes from the grid, not from the page, and getDatos carries it into the
            ' record and into data.ini.
            td = getDatos(titulo, lista_series.Item(cgenero.Index, ROWSERIE).Value, enlace)
            Try
                Dim hay_banners As Boolean = False
                Dim hay_fanart As Boolean = False
                Dim hay_posters As Boolean = False
                Dim hay_actores As Boolean = False
                ' If a list is Nothing, Count throws, and the catch leaves that flag and every
                ' later flag False; so a missing banners list also hides fanart, posters and
                ' actors.
                Try
                    hay_banners = td._BANNERS.Count > 0
                    hay_fanart = td._FANART.Count > 0
                    hay_posters = td._POSTERS.Count > 0
                    hay_actores = td._ACTORES.Count > 0
                Catch ex As Exception

                End Try
                ' The downloader opens only when at least one list has entries; otherwise only the
                ' show's data is reloaded.
                If (hay_banners Or hay_fanart Or hay_posters Or hay_actores) Then
                    ' The timer is put back to its earlier state, not forced on.
                    Dim antes As Boolean = Me.tcontrol.Enabled
                    ' The tcontrol timer is paused while the modal downloader runs. DoEvents lets
                    ' the status panel paint before the dialog blocks.
                    Me.tcontrol.Enabled = False
                    panel_estado_main.Visible = True
                    barra_estado_main.Value = 0
                    Application.DoEvents()
                    colorear_paneles_carga()

                    CURRENT_SHOW = ""
                    ' The downloader receives the record with its URL lists and the overwrite
                    ' flag; ShowDialog blocks until it closes.
                    Dim fdown As New downloader(td, sobrescribe)
                    fdown.ShowDialog()
                    panel_estado_main.Visible = False
                    Application.DoEvents()
                    Me.tcontrol.Enabled = antes
                End If
                ' Reloads the show at ROWSERIE whether or not anything was downloaded.
                cargar_datos_serie_actual(ROWSERIE)
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Builds a t_datos for one show from its page at enlace_busqueda. As side effects it saves the
    ''' main banner, creates the show folder and writes data.ini and synopsis.ini. Title and genre
    ''' come from the arguments; description, start date and season count come from the page. When
    ''' the id or the content block is missing, or parsing throws, the fallback fills only link, id,
    ''' title, genre and a "Not Seen" mark.
    ''' </summary>
    Public Function getDatos(ByVal titulo_busqueda As String, ByVal genero_busqueda As String, ByVal enlace_busqueda As String) As t_datos

        '//////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////

        Dim td As New t_datos
        Dim id As String = ""

        ' Double quotes become single quotes, so every marker searched below can be written with
        ' single quotes, such as <div id='content'>.
        Dim pagina As String = getSource(enlace_busqueda).Replace("""", "'")
        Dim contenido As String = pagina
        td._1_TITULO = titulo_busqueda
        td._2_GENERO = genero_busqueda
        td._0_ENLACE = enlace_busqueda

        '#############################################################
        '#############################################################
        '#############################################################

        Dim paso1 As String
        Dim d1() As String
        Try
            ' The id is the text between the first &id= or &lid= marker and the next one:
            ' "...&id=12345&lid=7" splits into "...", "12345" and "7", giving 12345. A link with
            ' neither marker gives one piece, so d1(1) throws and id stays empty.
            paso1 = enlace_busqueda.Replace("&id=", "·").Replace("&lid=", "·")
            d1 = paso1.Split("·"c)
            id = d1(1)
        Catch ex As Exception
            id = ""
        End Try

        '#############################################################
        '#############################################################
        '#############################################################


        '///////////////////////////////////////////////////////////
        'Comprobamos que la serie contenga la información buscada
        '///////////////////////////////////////////////////////////
        If id <> "" And contenido.Contains("<div id='content'>") Then

            '/////////////////////////////////////////////////////////////
            Try

                '/////////////////////////////////////////////////////////
                'Separar cadena descriptiva principal
                '/////////////////////////////////////////////////////////
                contenido = contenido.Replace("<div id='content'>", "·")
                ' The three markers cut the page into pieces. When they appear in this order,
                ' cad(1) is the block after the content div, cad(2) runs from the Information
                ' header to the season row, and cad(3) holds the rest, including the season links.
                contenido = contenido.Replace("<h1>Information</h1>", "·")
                contenido = contenido.Replace("<td>Season Number:</td>", "·")

                '/////////////////////////////////////////////////////////
                'Aqui empieza esto a enredarse bastante, evitemos errores
                '/////////////////////////////////////////////////////////
                Dim cad() As String = contenido.Split("·"c)
                ' Fewer than four pieces means a marker was missing. The record then keeps only
                ' the title, genre and link set at the top, and no files are written.
                If cad.Length > 3 Then

                    ' These RichTextBox controls only hold text for splitting; paso3 and pasoch
                    ' are split through their Lines property. None is added to a form here.
                    Dim paso As New Windows.Forms.RichTextBox
                    Dim paso2 As New Windows.Forms.RichTextBox
                    Dim paso3 As New Windows.Forms.RichTextBox
                    paso.Text = cad(1)
                    paso2.Text = cad(2)
                    paso3.Text = cad(3)

                    '/////////////////////////////////////////////////////////
                    'Descripcion 
                    '/////////////////////////////////////////////////////////
                    paso.Text = paso.Text.Replace("</h1>", "·")
                    ' The description is the text between the first </h1> or </div> in cad(1) and
                    ' the next one, read as d2(1) further down.
                    paso.Text = paso.Text.Replace("</div>", "·")
                    Dim d2() As String = paso.Text.Split("·"c)

                    '/////////////////////////////////////////////////////////
                    'Fecha
                    '/////////////////////////////////////////////////////////
                    paso2.Text = paso2.Text.Replace("align='right'>", "·")
                    ' The date is the fourth piece, d5(3), after splitting on align='right'> and
                    ' </td>; which cell that is depends on the page's table layout.
                    paso2.Text = paso2.Text.Replace("</td>", "·")
                    Dim d5() As String = paso2.Text.Split("·"c)
                    ' Example: "January 5, 2010" becomes "January 5  2010", collapses to "January
                    ' 5 2010" and splits into month, day and year. The day is padded to "05" and
                    ' the month mapped to "01", giving "2010.01.05".
                    Dim fecha As String = d5(3).Replace(",", " "), dia As String, mes As String, ano As String
                    Do While fecha.Contains("  ")
                        fecha = fecha.Replace("  ", " ")
                    Loop
                    Dim d6() As String = fecha.Split(" "c)
                    dia = d6(1)
                    mes = d6(0).ToLower
                    ano = d6(2)
                    If dia.Length = 1 Then dia = "0" + dia
                    Do Until mes.StartsWith(" ") = False
                        mes = mes.Substring(1)
                    Loop
                    ' Only lowercase English month names are mapped, and a month text that matches
                    ' none stays in the result as is. The checks cannot chain, because each
                    ' replacement is two digits that no later name contains.
                    If mes.Contains("january") = True Then mes = "01"
                    If mes.Contains("february") = True Then mes = "02"
                    If mes.Contains("march") = True Then mes = "03"
                    If mes.Contains("april") = True Then mes = "04"
                    If mes.Contains("may") = True Then mes = "05"
                    If mes.Contains("june") = True Then mes = "06"
                    If mes.Contains("july") = True Then mes = "07"
                    If mes.Contains("august") = True Then mes = "08"
                    If mes.Contains("september") = True Then mes = "09"
                    If mes.Contains("october") = True Then mes = "10"
                    If mes.Contains("november") = True Then mes = "11"
                    If mes.Contains("december") = True Then mes = "12"


                    fecha = ano + "." + mes + "." + dia

                    '/////////////////////////////////////////////////////////
                    'Número de temporadas
                    '/////////////////////////////////////////////////////////
                    Dim nTemporadas As Integer = 0
                    Dim ctemp() As String
                    ' Each numeric piece on a seasonlink line counts as one season, so a line
                    ' linking seasons 1, 2 and 3 gives 3. A link whose label is not numeric is not
                    ' counted.
                    For Each tmenor In paso3.Lines
                        If tmenor.Contains("seasonlink") Then
                            tmenor = tmenor.Replace("'>", "·")
                            tmenor = tmenor.Replace("</a> ", "·")
                            ctemp = tmenor.Split("·"c)
                            For Each cini In ctemp
                                If IsNumeric(cini) Then
                                    nTemporadas += 1
                                End If
                            Next
                        End If
                    Next


                    '/////////////////////////////////////////////////////////
                    'Guardar Banner Grande
                    '/////////////////////////////////////////////////////////
                    Dim pasoch As New Windows.Forms.RichTextBox
                    ' Only the first line with a background-image URL is used. Exit For runs on
                    ' that line even when the URL has no .jpg, and then no main image is saved.
                    pasoch.Text = pagina.Replace("""", "'")
                    For Each base In pasoch.Lines
                        If base.Contains("background-image: url(/") Then
                            base = base.Replace("background-image: url(/", "·").Replace(")'>", "·")
                            Dim bases() As String = base.Split("·"c)
                            Dim dir As String = "http://thetvdb.com/" + bases(1)
                            If dir.Contains(".jpg") Then
                                getImagenPrincipal(dir, id, td._1_TITULO)
                            End If
                            Exit For
                        End If
                    Next
                    '########################################################
                    '########################################################


                    '########################################################
                    'BANNERS, FANART, ACTORES
                    '########################################################
                    td._BANNERS = getBanners(id)
                    ' Each list scraper fetches its own tab page for the id, so these four calls
                    ' make four more requests. An empty page yields an empty list.
                    td._FANART = getfanart(id)
                    td._POSTERS = getPosters(id)
                    td._ACTORES = getActores(id)

                    '/////////////////////////////////////////////////////////
                    'Guardado
                    '/////////////////////////////////////////////////////////
                    td._0_ENLACE = enlace_busqueda
                    ' The raw id from the link is passed to getId with 7. The folder name below
                    ' uses the raw id, not this value.
                    td._0_ID = getId(id, 7)
                    td._1_TITULO = titulo_busqueda
                    td._2_GENERO = genero_busqueda
                    td._3_NOTA = "Not Seen"
                    ' The season count is stored as text, so the padding below works on its
                    ' length.
                    td._4_TEMPORADAS = nTemporadas
                    td._5_CAPITULOS = ""
                    td._7_INICIO = fecha
                    td._8_DESCRIPCION = d2(1)
                    quitarSignos(td._1_TITULO, True)
                    quitarSignos(td._2_GENERO, True)
                    quitarSignos(td._8_DESCRIPCION, True)
                    '//////////////////////////////////////////////////////////
                    'Correcciones
                    '//////////////////////////////////////////////////////////
                    If td._4_TEMPORADAS.Length = 2 Then td._4_TEMPORADAS = "0" + td._4_TEMPORADAS
                    ' Together with the check above, this pads the season count to three digits: 5
                    ' becomes "005" and 12 becomes "012". A count of 100 or more is left as it is.
                    If td._4_TEMPORADAS.Length = 1 Then td._4_TEMPORADAS = "00" + td._4_TEMPORADAS

                    '/////////////////////////////////////////////////////////
                    'Creamos el directorio principal de la serie
                    '/////////////////////////////////////////////////////////
                    My.Computer.FileSystem.CreateDirectory(d_series + getFolderSerie(id, td._1_TITULO))

                    '/////////////////////////////////////////////////////////
                    'Guardar informacion principal de la serie
                    '/////////////////////////////////////////////////////////
                    Try
                        ' Both files go to the folder created just above and are overwritten each
                        ' time (append is False), in the system's default ANSI encoding. data.ini
                        ' holds KEY=value lines between dashed rules; synopsis.ini holds only the
                        ' description. Write failures are swallowed, and the returned record is
                        ' unaffected.
                        Dim xpath As String = d_series + getFolderSerie(id, td._1_TITULO) + "\data.ini"
                        Dim xpath2 As String = d_series + getFolderSerie(id, td._1_TITULO) + "\synopsis.ini"

                        Dim archivodatos As New StreamWriter(xpath, False, Encoding.Default)
                        archivodatos.WriteLine("---------------------------------------------------------------------")
                        archivodatos.WriteLine("ID=" + td._0_ID)
                        archivodatos.WriteLine("---------------------------------------------------------------------")
                        archivodatos.WriteLine("TITULO=" + td._1_TITULO)
                        archivodatos.WriteLine("GENERO=" + td._2_GENERO)
                        archivodatos.WriteLine("NOTA=" + td._3_NOTA)
                        archivodatos.WriteLine("TEMPORADAS=" + td._4_TEMPORADAS)
                        archivodatos.WriteLine("CAPITULOS=" + td._5_CAPITULOS)
                        archivodatos.WriteLine("INICIO=" + td._7_INICIO)
                        archivodatos.WriteLine("---------------------------------------------------------------------")
                        archivodatos.Close()

                        Dim archivodatos2 As New StreamWriter(xpath2, False, Encoding.Default)
                        archivodatos2.Write(td._8_DESCRIPCION)
                        archivodatos2.Close()
                    Catch ex As Exception

                    End Try
                    '/////////////////////////////////////////////////////////
                    'Terminar
                    '/////////////////////////////////////////////////////////
                End If


            Catch ex As Exception
                ' An exception anywhere in the parse lands here, and the text fields are
                ' overwritten with the fallback values. Lists assigned before the failure are
                ' kept.
                td._0_ENLACE = enlace_busqueda
                td._0_ID = id
                td._1_TITULO = titulo_busqueda
                td._2_GENERO = genero_busqueda
                td._3_NOTA = traducir("Not Seen")
                td._4_TEMPORADAS = ""
                td._5_CAPITULOS = ""
                td._7_INICIO = ""
                td._8_DESCRIPCION = ""
            End Try
        Else
            ' Reached when id is empty or the page lacks the content div, which includes the empty
            ' text getSource returns when offline. No files are written and no lists are set here.
            td._0_ENLACE = enlace_busqueda
            td._0_ID = id
            td._1_TITULO = titulo_busqueda
            td._2_GENERO = genero_busqueda
            td._3_NOTA = traducir("Not Seen")
            td._4_TEMPORADAS = ""
            td._5_CAPITULOS = ""
            td._7_INICIO = ""
            td._8_DESCRIPCION = ""
        End If
        Return td
    End Function

    Function getBanners(ByVal id As String) As ArrayList
        Dim lista As New ArrayList
        Dim uri As String = "http://thetvdb.com/?tab=seriesbanners&id=" + id
        Dim pasoch As New Windows.Forms.RichTextBox
        pasoch.Text = getSource(uri)
        pasoch.Text = pasoch.Text.ToLower
        pasoch.Text = pasoch.Text.Replace("""", "'")
        For Each base In pasoch.Lines
            If base.Contains("view full size") And base.Contains("banners/graphical/") Then
                base = base.Replace("<a href='", "·")
                base = base.Replace("' target", "·")
                Dim bases() As String = base.Split("·"c)
                Dim dir As String = ""
                ' At least three pieces are needed so that bases(1) exists. Links without .jpg are
                ' dropped.
                If bases.Length >= 3 Then
                    dir = "http://thetvdb.com/" + bases(1)
                    If dir.ToLower.Contains(".jpg") Then
                        lista.Add(dir)
                    End If
                End If

            End If
        Next
        Return lista
    End Function
    ''' <summary>
    ''' Scrapes the fanart tab the same way getBanners does, keeping links under banners/fanart/.
    ''' </summary>
    Function getfanart(ByVal id As String) As ArrayList
        Dim lista As New ArrayList
        Dim uri As String = "http://thetvdb.com/?tab=seriesfanart&id=" + id
        Dim pasoch As New Windows.Forms.RichTextBox
        pasoch.Text = getSource(uri)
        pasoch.Text = pasoch.Text.ToLower
        pasoch.Text = pasoch.Text.Replace("""", "'")
        For Each base In pasoch.Lines
            If base.Contains("view full size") And base.Contains("banners/fanart/") Then
                base = base.Replace("<a href='", "·")
                base = base.Replace("' target", "·")
                Dim bases() As String = base.Split("·"c)
                Dim dir As String = ""
                If bases.Length >= 3 Then
                    dir = "http://thetvdb.com/" + bases(1)
                    If dir.ToLower.Contains(".jpg") Then
                        lista.Add(dir)
                    End If
                End If
            End If
        Next
        Return lista
    End Function
    ''' <summary>
    ''' Scrapes the posters tab the same way getBanners does, keeping links under banners/posters/.
    ''' </summary>
    Function getPosters(ByVal id As String) As ArrayList
        Dim lista As New ArrayList
        Dim uri As String = "http://thetvdb.com/?tab=seriesposters&id=" + id
        Dim pasoch As New Windows.Forms.RichTextBox
        pasoch.Text = getSource(uri)
        pasoch.Text = pasoch.Text.ToLower
        pasoch.Text = pasoch.Text.Replace("""", "'")
        For Each base In pasoch.Lines
            If base.Contains("view full size") And base.Contains("banners/posters/") Then
                base = base.Replace("<a href='", "·")
                base = base.Replace("' target", "·")
                Dim bases() As String = base.Split("·"c)
                Dim dir As String = ""
                If bases.Length >= 3 Then
                    dir = "http://thetvdb.com/" + bases(1)
                    If dir.ToLower.Contains(".jpg") Then
                        lista.Add(dir)
                    End If
                End If
            End If
        Next
        Return lista
    End Function
    ''' <summary>
    ''' Scrapes the actors tab into three lists returned in a fixed order: names at index 0, roles
    ''' at 1 and image URLs at 2. The lists fill independently, so an actor's name, role and picture
    ''' share an index only when the page gives every actor all three, in the same order.
    ''' </summary>
    Function getActores(ByVal id As String) As ArrayList
        Dim retorno As New ArrayList
        Dim lista1 As New ArrayList
        Dim lista2 As New ArrayList
        Dim lista3 As New ArrayList
        Dim uri As String = "http://thetvdb.com/?tab=actors&id=" + id
        Dim pasoch As New Windows.Forms.RichTextBox
        pasoch.Text = getSource(uri)
        ' Lowercasing also applies to names and roles. Roles get their first letter raised again
        ' below; names stay lowercase.
        pasoch.Text = pasoch.Text.ToLower
        pasoch.Text = pasoch.Text.Replace("""", "'")
        For Each linea In pasoch.Lines
            If linea.Contains("name='name' size='20' value='") Then
                ' Name and role are each the value attribute of the input named name or role, cut
                ' at the next '>.
                linea = linea.Replace("name='name' size='20' value='", "·")
                linea = linea.Replace("'>", "·")
                Dim d1() As String = linea.Split("·"c)
                If d1.Length >= 3 Then
                    lista1.Add(d1(1))
                End If
            End If
            If linea.Contains("name='role' size='20' value='") Then
                linea = linea.Replace("name='role' size='20' value='", "·")
                linea = linea.Replace("'>", "·")
                Dim d1() As String = linea.Split("·"c)
                If d1.Length >= 3 Then
                    Dim rol As String = d1(1)
                    ' Example: "doctor/surgeon" becomes "doctor, surgeon", the comma step turns
                    ' that into "doctor,  surgeon", and the collapse loop brings it back to
                    ' "doctor, surgeon". Dots become spaces. Leading spaces are stripped; trailing
                    ' ones stay.
                    rol = rol.Replace("/", ", ")
                    rol = rol.Replace(",", ", ")
                    rol = rol.Replace(".", " ")
                    Do While rol.Contains("  ")
                        rol = rol.Replace("  ", " ")
                    Loop
                    Do Until rol.StartsWith(" ") = False
                        rol = rol.Substring(1)
                    Loop
                    ' An empty role skips the capitalization but is still added to the list.
                    If rol.Length > 0 Then
                        Dim letra1 As Char = rol(0)
                        rol = letra1.ToString.ToUpper + rol.Substring(1)
                    End If
                    lista3.Add(rol)
                End If
            End If
            ' Actor pictures come from the cached thumbnail path: the text between <img src='/ and
            ' ' class='banner' is joined to the site root.
            If linea.Contains("<img src='/banners/_cache/actors/") Then
                linea = linea.Replace("<img src='/", "·")
                linea = linea.Replace("' class='banner'", "·")
                Dim d1() As String = linea.Split("·"c)
                Dim dir As String = ""
                If d1.Length >= 3 Then
                    dir = "http://thetvdb.com/" + d1(1)
                    If dir.ToLower.Contains(".jpg") Then
                        lista2.Add(dir)
                    End If
                End If

            End If
        Next
        retorno.Add(lista1)
        retorno.Add(lista3)
        retorno.Add(lista2)
        Return retorno
    End Function
    ''' <summary>
    ''' Returns the response body as text. It returns an empty string when the network is reported
    ''' unavailable or when the request or read throws, so callers cannot tell an empty page from a
    ''' failure. StreamReader decodes as UTF-8 unless the body starts with a byte order mark.
    ''' </summary>
    Function getSource(ByVal direccion As String) As String
        Dim rt As String = ""
        If My.Computer.Network.IsAvailable = True Then
            Try
                Dim oReq As WebRequest = WebRequest.Create(direccion)
                Dim oResp As WebResponse = oReq.GetResponse()
                Dim read As StreamReader = New StreamReader(oResp.GetResponseStream())
                rt = read.ReadToEnd()
                read.Close()
            Catch ex As Exception

            End Try
        End If
        Return rt
    End Function
    ''' <summary>
    ''' Rewrites the tab and button captions with current counts: Rows.Count for the grids,
    ''' lista_capitulos.Tag for chapters, and the contador_ fields for images. Tag must be set
    ''' before this call, since ToString is called on it.
    ''' </summary>
    Sub updateContadores()
        tp11.Text = traducir("TV Shows") + " (" + lista_series.Rows.Count.ToString + ")"
        tp12.Text = traducir("Actors") + " (" + lista_actores1.Rows.Count.ToString + ")"
        tpCHAPTERS.Text = traducir("Seasons") + " (" + lista_temporadas.Rows.Count.ToString + ") " + traducir("Chapters") + " (" + lista_capitulos.Tag.ToString + ")"
        tpACTORS.Text = traducir("Actors") + " (" + lista_actores2.Rows.Count.ToString + ")"
        tpSYNOPSIS.Text = traducir("Introduction")

        tpBANNERS.Text = "Banners (" + contador_banners.ToString + ")"
        tpFANART.Text = "FanArt (" + contador_fanart.ToString + ")"
        tpPOSTERS.Text = "Posters (" + contador_posters.ToString + ")"
        tpACTORSIMG.Text = traducir("Actors (Gallery)") + " (" + contador_actors.ToString + ")"

        btn_d_banners.GlowText = tpBANNERS.Text
        btn_d_fanart.GlowText = tpFANART.Text
        btn_d_posters.GlowText = tpPOSTERS.Text
        btn_d_actors.GlowText = traducir("Actors") + " (" + contador_actors.ToString + ")"
        ' Each button's Tag is "1" when its counter is above zero and "0" otherwise, so a zero or
        ' negative counter gives "0".
        If contador_banners > 0 Then
            btn_d_banners.Tag = "1"
        Else
            btn_d_banners.Tag = "0"
        End If
        If contador_fanart > 0 Then
            btn_d_fanart.Tag = "1"
        Else
            btn_d_fanart.Tag = "0"
        End If
        If contador_posters > 0 Then
            btn_d_posters.Tag = "1"
        Else
            btn_d_posters.Tag = "0"
        End If
        If contador_actors > 0 Then
            btn_d_actors.Tag = "1"
        Else
            btn_d_actors.Tag = "0"
        End If

        ' Refresh and DoEvents repaint the buttons at once rather than waiting for the next idle
        ' paint.
        btn_d_banners.Refresh()
        btn_d_fanart.Refresh()
        btn_d_posters.Refresh()
        btn_d_actors.Refresh()
        Application.DoEvents()
    End Sub

End Class
