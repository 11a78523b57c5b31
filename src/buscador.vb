''' <summary>
''' Runs a search dialog that takes a typed title and fetches a result page through getSourceTVDB in
''' the chosen language. It parses the page's rows into three parallel list boxes of titles, genres
''' and links. A search starts from Enter in the title box, from the button, or from a language
''' change when a title is present. buscar trims the term, disables the form while fetching, fills
''' the lists and shows a colored notice that a timer later hides. Double-clicking a row copies that
''' row's three entries into the public *_FINAL fields and sets DialogResult to OK.
''' </summary>
Public Class buscador
    ''' <summary>
    ''' These three fields are set only by a double-click on a row and stay empty otherwise.
    ''' </summary>
    Public TITULO_FINAL As String = ""
    Public GENERO_FINAL As String = ""
    Public ENLACE_FINAL As String = ""
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        traducirLOCAL()

    End Sub
    ''' <summary>
    ''' Runs from the constructor after InitializeComponent, so the labels and the button already
    ''' exist when their texts are passed to idioma.traducirGUI.
    ''' </summary>
    Public Sub traducirLOCAL()
        idioma.traducirGUI(h1.Text)
        idioma.traducirGUI(h2.Text)
        idioma.traducirGUI(cbBuscar.GlowText)
    End Sub
    ''' <summary>
    ''' Picks index 1 for "ES" and 0 for anything else, so it depends on the order of the items in
    ''' idiomas. Setting SelectedIndex raises idiomas_SelectedIndexChanged, which clears the lists.
    ''' </summary>
    Private Sub buscador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If idioma.getIdiomaGeneral = "ES" Then
            idiomas.SelectedIndex = 1
        Else
            idiomas.SelectedIndex = 0
        End If
        titulo.Focus()
    End Sub
    Private Sub titulo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles titulo.KeyDown
        If e.KeyCode = Keys.Enter Then
            buscar()
        End If
    End Sub
    Private Sub idiomas_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles idiomas.SelectedIndexChanged
        titulos.Items.Clear()
        generos.Items.Clear()
        enlaces.Items.Clear()
        ' A language change clears the old results, and it searches again only when a language is
        ' selected and the title box is not empty.
        If Not idiomas.SelectedIndex = -1 And Not titulo.Text = "" Then
            buscar()
        End If
    End Sub
    Private Sub cbBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBuscar.Click
        buscar()
    End Sub
    ''' <summary>
    ''' With no argument it uses the title box text. Because filtrar trims by reference, a term made
    ''' only of spaces becomes empty, and the second check exits without showing a notice.
    ''' </summary>
    Public Sub buscar(Optional ByVal termino As String = "")
        If termino = "" Then
            termino = titulo.Text
        End If
        If termino = "" Then
            Exit Sub
        End If
        filtrar(termino)
        If termino = "" Then
            Exit Sub
        End If
        ' The form stays disabled during the fetch and the parse, because getTitulos pumps
        ' messages through DoEvents and clicks could otherwise start a second search.
        Me.Enabled = False
        Dim originalTitle As String = Me.Text
        codigo.Text = ""
        titulos.Items.Clear()
        generos.Items.Clear()
        enlaces.Items.Clear()
        ' The selected item's text, lowercased, is passed as the language argument, so an
        ' unselected list is forced to its first entry.
        If idiomas.SelectedIndex = -1 Then
            idiomas.SelectedIndex = 0
        End If
        codigo.Text = getSourceTVDB(termino, idiomas.Text.ToLower)
        ' An empty page with no network calls errorRed. With the network up nothing is added, and
        ' the notice below reports no result.
        If codigo.Text = "" Then
            If Not My.Computer.Network.IsAvailable = True Then
                errorRed()
            Else

            End If
        Else
            ' The locals titulos, generos and enlaces shadow the list boxes, hence the Me. prefix.
            ' The three lists are added in matching order, so index i refers to the same row in
            ' each box.
            If codigo.Text.Contains("<h1>Results") And codigo.Text.Contains("listtable") Then
                'Muchas series
                Dim lista As ArrayList = getTitulos(codigo.Text)
                Dim titulos As ArrayList = lista(0)
                Dim generos As ArrayList = lista(1)
                Dim enlaces As ArrayList = lista(2)
                For Each s As String In titulos
                    Me.titulos.Items.Add(s)
                Next
                For Each s As String In generos
                    Me.generos.Items.Add(s)
                Next
                For Each s As String In enlaces
                    Me.enlaces.Items.Add(s)
                Next
            ElseIf codigo.Text.Contains("view all") And codigo.Text.Contains("seasons") Then
                'TITULO DIRECTO
            End If
        End If
        Me.Enabled = True
        Me.Text = originalTitle
        ' Here titulos is the list box again. With a count of 3 the notice reads "3 " followed by
        ' the translated "results found.".
        Dim total As Integer = titulos.Items.Count
        If Not total = 0 Then
            avisar(total & " " & traducir("results found."), True)
        Else
            avisar(traducir("Not found any result."), False)
        End If
    End Sub
    ''' <summary>
    ''' Strips leading and trailing spaces, then collapses runs of spaces. For example, "  Lost
    ''' Girl " becomes "Lost   Girl"; the first Replace turns the three spaces into two, and the
    ''' loop repeats until one is left.
    ''' </summary>
    Public Sub filtrar(ByRef termino As String)
        If termino = "" Then Exit Sub
        While termino.StartsWith(" ")
            termino = termino.Substring(1)
        End While
        While termino.Length > 0 AndAlso termino.Chars(termino.Length - 1).ToString = " "
            termino = termino.Substring(0, termino.Length - 1)
        End While
        While termino.Contains("  ")
            termino = termino.Replace("  ", " ")
        End While
    End Sub
    ''' <summary>
    ''' Both markers become "·" and piece 1 is kept, which is the text between the results heading
    ''' and the footer. If a marker is missing, Split yields fewer pieces, index 1 throws and the
    ''' outer catch returns three empty lists.
    ''' </summary>
    Public Function getTitulos(ByVal source_s As String) As ArrayList
        Dim result As New ArrayList
        Dim source As New RichTextBox
        Try
            source.Text = source_s.Replace("""", "'")
            source.Text = source.Text.Replace("<h1>Results -", "·")
            source.Text = source.Text.Replace("<div class='footer'>", "·")
            source.Text = source.Text.Split("·"c)(1)
            'PARTO
            Dim listaTitulos As New ArrayList
            Dim listaGeneros As New ArrayList
            Dim listaEnlaces As New ArrayList
            For Each LINEA As String In source.Lines
                DoEvents()
                ' Only rows containing "odd" or "even" are parsed. Once the anchor markup is
                ' turned into "·", pieces 3, 4 and 6 are read as the path, the name and the genre.
                ' A shorter row throws, and the inner catch skips it.
                If LINEA.Contains("odd") Or LINEA.Contains("even") Then
                    LINEA = LINEA.Replace("<a href='", "·")
                    LINEA = LINEA.Replace("'>", "·")
                    LINEA = LINEA.Replace("</a>", "·")
                    Dim links() As String = LINEA.Split("·"c)
                    Try
                        Dim link As String = "http://thetvdb.com" & links(3)
                        Dim nombre As String = links(4)
                        Dim genero As String = links(6)
                        If Not link = "" And Not nombre = "" Then
                            ' For example, "|Drama|Comedy|" loses its leading pipe, then its last
                            ' character, and then becomes "Drama, Comedy".
                            While genero.StartsWith("|")
                                genero = genero.Substring(1)
                            End While
                            ' An empty genre is kept as it is.
                            If genero.EndsWith("|") Then
                                Dim i As Integer = 0
                                Dim nuevo As String = ""
                                While i < genero.Length - 1
                                    nuevo &= genero.Chars(i)
                                    i += 1
                                End While
                                genero = nuevo
                            End If
                            ' Names containing "duplicate" or "***", in any case, are dropped. The
                            ' three Adds run together, so the lists stay the same length.
                            If Not nombre.ToLower.Contains("duplicate") And Not nombre.ToLower.Contains("***") Then
                                link = link.Replace("&amp;", "&")
                                genero = genero.Replace("|", ", ")
                                normalizar(nombre)
                                listaTitulos.Add(nombre)
                                listaGeneros.Add(genero)
                                listaEnlaces.Add(link)
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next
            result.Add(listaTitulos)
            result.Add(listaGeneros)
            result.Add(listaEnlaces)
        Catch ex As Exception
            ' A page not in the expected form gives three empty lists.
            result = New ArrayList From {New ArrayList, New ArrayList, New ArrayList}
        End Try
        Return result
    End Function
    Public Function getLinks(ByVal origen As String) As ArrayList
        Dim lista As New ArrayList
        Dim source As New RichTextBox
        source.Text = origen.Replace("""", "'")
        For Each LINEA As String In source.Lines
            DoEvents()
            LINEA = LINEA.Replace("'", "·")
            For Each s As String In LINEA.Split("·"c)
                DoEvents()
                If s.StartsWith("http://") Then
                    lista.Add(s)
                End If
            Next
        Next
        Return lista
    End Function
    Public Sub DoEvents()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' The single selected index is read from all three boxes, which relies on them holding
    ''' parallel rows. On a modal dialog, setting DialogResult closes the form.
    ''' </summary>
    Private Sub titulos_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles titulos.MouseDoubleClick
        Dim i As Integer = titulos.SelectedIndex
        If Not i = -1 Then
            Try
                Dim titulo1 As String = titulos.Items(i)
                Dim genero1 As String = generos.Items(i)
                Dim enlace1 As String = enlaces.Items(i)
                TITULO_FINAL = titulo1
                GENERO_FINAL = genero1
                ENLACE_FINAL = enlace1
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub titulos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titulos.SelectedIndexChanged

    End Sub

    Private ReadOnly maxaviso As Integer = 5
    Dim kaviso As Integer = -1
    ''' <summary>
    ''' Blocks the UI for 1.2 seconds after showing the panel and only then starts taviso. The panel
    ''' is green with DarkGreen fill for success and red with DarkRed fill otherwise.
    ''' </summary>
    Public Sub avisar(ByVal mensaje As String, ByVal ok As Boolean)
        kaviso = maxaviso
        maviso.Text = mensaje
        If ok Then
            paviso.FillColor = Color.DarkGreen
            paviso.GradientColor = Color.Green
        Else
            paviso.FillColor = Color.DarkRed
            paviso.GradientColor = Color.Red
        End If
        paviso.Refresh()
        paviso.Visible = True
        Application.DoEvents()
        Threading.Thread.Sleep(1200)
        taviso.Enabled = True
    End Sub
    ''' <summary>
    ''' kaviso starts at maxaviso, which is 5. Ticks one to five count it down to 0, and the sixth
    ''' tick hides the panel, stops the timer and resets the counter.
    ''' </summary>
    Private Sub taviso_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taviso.Tick
        If kaviso <= 0 Then
            taviso.Enabled = False
            kaviso = maxaviso
            paviso.Visible = False
        Else
            kaviso -= 1
        End If
    End Sub
End Class
