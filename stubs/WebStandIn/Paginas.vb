' Stand-in for the web sites the program reads: builds each site's pages and images from the data for
' the address asked. The pages have the shapes that the program's own parsers look for.
Imports System.Drawing.Imaging
Imports System.Linq

''' <summary>
''' Every picture is drawn here rather than stored: a flat colour taken from a hash of its path,
''' with a caption, so the same path always gives the same picture, where the real sites serve
''' stored artwork.
''' </summary>
Public Class Paginas
    Private ReadOnly datos As Datos

    Public Sub New(ByVal datos As Datos)
        Me.datos = datos
    End Sub

    ''' <summary>The body and content type for an address, or Nothing where the site has no such page.</summary>
    Public Function Responder(ByVal url As Uri, ByRef tipo As String) As Byte()
        Dim q As Dictionary(Of String, String) = Parametros(url.Query)
        Dim ruta As String = url.AbsolutePath
        tipo = "text/html; charset=utf-8"
        Dim html As String = Nothing
        Select Case url.Host.ToLower
            Case "thetvdb.com", "www.thetvdb.com"
                If ruta.StartsWith("/banners/") Then
                    tipo = "image/jpeg"
                    Return ImagenTVDB(ruta.Substring(9))
                End If
                html = PaginaTVDB(Valor(q, "tab"), q)
            Case "image.themoviedb.org"
                Dim a As Actor = ActorPorMovieDb(Path.GetFileNameWithoutExtension(ruta).Split("-"c)(0))
                Dim k As Integer = CInt(Val(Path.GetFileNameWithoutExtension(ruta).Split("-"c).Last()))
                If a Is Nothing OrElse k < 1 OrElse k > a.Conocido.Length Then Return Nothing
                tipo = "image/jpeg"
                Return Imagen(92, 138, ruta, a.Conocido(k - 1))
            Case "www.themoviedb.org"
                html = PaginaMovieDb(ruta, q)
            Case "www.google.com"
                ' The search page holds at most one link, the IMDb page of the actor whose name
                ' the query gives after " imdb" is removed, where the real search engine lists
                ' many results.
                Dim a As Actor = datos.BuscarActor(Valor(q, "q").Replace(" imdb", ""))
                html = "<html><body><h2>Search</h2>" & vbLf
                If a IsNot Nothing Then html &= "<a href=""http://www.imdb.com/name/" & a.Imdb & "/"">" & a.Nombre & " - IMDb</a>" & vbLf
                html &= "</body></html>"
            Case "www.vendor.example"
                If ruta = "/versions/tvshoworganizer.html" Then
                    tipo = "text/plain"
                    html = datos.Version & vbLf
                ElseIf ruta = "/changelogs/tvshoworganizer.html" Then
                    html = "<html><body><h2>Change log</h2>" & vbLf
                    For Each c As String() In datos.Cambios
                        html &= "<h3>Version " & c(0) & "</h3><p>" & c(1) & "</p>" & vbLf
                    Next
                    html &= "</body></html>"
                End If
            Case "licensing.example"
                ' The licence server never confirms a purchase, and its revoked list holds nobody.
                If ruta.StartsWith("/@keyauth/check/") Then
                    tipo = "text/plain"
                    html = "invalid"
                End If
        End Select
        If html Is Nothing Then Return Nothing
        Return Encoding.UTF8.GetBytes(html)
    End Function

    Private Function PaginaTVDB(ByVal tab As String, ByVal q As Dictionary(Of String, String)) As String
        Dim s As New StringBuilder("<html><body>" & vbLf)
        If tab = "advancedsearch" Then
            Dim lid As String = If(Valor(q, "language") = "16", "16", "7")
            Dim termino As String = Valor(q, "seriesname").ToLower
            Dim hallados As List(Of Serie) = datos.Series.FindAll(Function(x) termino <> "" AndAlso x.Titulo.ToLower.Contains(termino))
            s.Append("<h1>Results - " & hallados.Count & " series</h1>" & vbLf & "<table class=""listtable"">" & vbLf)
            For i As Integer = 0 To hallados.Count - 1
                Dim clase As String = If(i Mod 2 = 0, "odd", "even")
                s.Append("<tr><td class=""" & clase & """>" & (i + 1) & "</td><td class=""" & clase & """><a href=""/index.php?tab=series&amp;id=" & hallados(i).Id & "&amp;lid=" & lid & """>" & hallados(i).Titulo & "</a></td><td class=""" & clase & """>|" & String.Join("|", hallados(i).Generos) & "|" & vbLf & "</td></tr>" & vbLf)
            Next
            s.Append("</table>" & vbLf & "<div class=""footer"">TV database stand-in</div>" & vbLf)
        Else
            Dim serie As Serie = datos.BuscarSerie(Valor(q, "id"))
            If serie Is Nothing Then Return "<html><body><p>No such series.</p></body></html>"
            Select Case tab
                Case "series"
                    Dim desc As String = If(Valor(q, "lid") = "16" And serie.DescripcionES <> "", serie.DescripcionES, serie.Descripcion)
                    s.Append("<div id=""fanart"" style=""background-image: url(/banners/" & serie.Id & "-main.jpg)"">" & vbLf)
                    s.Append("<div id=""content"">" & vbLf & "<h1>" & serie.Titulo & "</h1>" & desc & "</div>" & vbLf & "</div>" & vbLf)
                    s.Append("<h1>Information</h1>" & vbLf & "<table>" & vbLf)
                    s.Append("<tr><td align=""right"">First Aired:</td><td align=""right"">" & serie.Aired & "</td></tr>" & vbLf)
                    s.Append("<tr><td>Season Number:</td><td>" & vbLf)
                    For t As Integer = 1 To serie.Temporadas
                        s.Append("<a href=""/index.php?tab=season&amp;seriesid=" & serie.Id & "&amp;seasonid=" & t & """ class=""seasonlink"">" & t & "</a> ")
                    Next
                    s.Append("<a href=""/index.php?tab=seasonall&amp;id=" & serie.Id & """ class=""seasonlink"">All</a> </td></tr>" & vbLf & "</table>" & vbLf)
                Case "seriesbanners"
                    Enlaces(s, "banners/graphical/" & serie.Id & "-g", serie.Banners)
                Case "seriesfanart"
                    Enlaces(s, "banners/fanart/original/" & serie.Id & "-", serie.FanArt)
                Case "seriesposters"
                    Enlaces(s, "banners/posters/" & serie.Id & "-", serie.Posters)
                Case "actors"
                    For Each a As Actor In serie.Actores
                        s.Append("<img src=""/banners/_cache/actors/" & a.MovieDb & ".jpg"" class=""banner"" alt=""" & a.Nombre & """ />" & vbLf)
                        s.Append("<input type=""text"" name=""name"" size=""20"" value=""" & a.Nombre & """>" & vbLf)
                        s.Append("<input type=""text"" name=""role"" size=""20"" value=""" & a.Papel & """>" & vbLf)
                    Next
            End Select
        End If
        s.Append("</body></html>")
        Return s.ToString
    End Function

    Private Shared Sub Enlaces(ByVal s As StringBuilder, ByVal prefijo As String, ByVal cuantos As Integer)
        For n As Integer = 1 To cuantos
            s.Append("<a href=""" & prefijo & n & ".jpg"" target=""_blank"">View Full Size</a>" & vbLf)
        Next
    End Sub

    Private Function PaginaMovieDb(ByVal ruta As String, ByVal q As Dictionary(Of String, String)) As String
        If ruta = "/search/person" Then
            Dim a As Actor = datos.BuscarActor(Valor(q, "query"))
            Dim html As String = "<html><body><h2>People</h2>" & vbLf
            If a IsNot Nothing Then html &= "<a href=""/person/" & Datos.Slug(a.MovieDb, a.Nombre) & """ title=""" & a.Nombre & """>" & a.Nombre & "</a>" & vbLf
            Return html & "</body></html>"
        End If
        If Not ruta.StartsWith("/person/") Then Return Nothing
        Dim partes As String() = ruta.Substring(8).Split("/"c)
        Dim actor As Actor = ActorPorMovieDb(partes(0).Split("-"c)(0))
        If actor Is Nothing Then Return Nothing
        If partes.Length = 1 Then Return "<html><body><h2>" & actor.Nombre & "</h2></body></html>"
        Dim s As New StringBuilder("<html><body>" & vbLf)
        For k As Integer = 1 To actor.Conocido.Length
            s.Append("<a href=""/movie/" & Datos.Slug(actor.MovieDb & k, actor.Conocido(k - 1)) & """><img class=""shadow"" src=""http://image.themoviedb.org/posters/" & actor.MovieDb & "-" & k & ".jpg"" width=""92"" height=""138"" /></a>" & vbLf)
        Next
        Return s.Append("</body></html>").ToString
    End Function

    Private Function ActorPorMovieDb(ByVal id As String) As Actor
        For Each s As Serie In datos.Series
            For Each a As Actor In s.Actores
                If a.MovieDb = id Then Return a
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The TV database's images, named in lower case: graphical/ID-gN (banner), fanart/original/ID-N,
    ''' posters/ID-N, _cache/actors/MOVIEDBID and ID-main (the show page's large picture).
    ''' </summary>
    Private Function ImagenTVDB(ByVal ruta As String) As Byte()
        Dim nombre As String = Path.GetFileNameWithoutExtension(ruta)
        If ruta.StartsWith("_cache/actors/") Then
            Dim a As Actor = ActorPorMovieDb(nombre)
            If a Is Nothing Then Return Nothing
            Return Imagen(150, 225, ruta, a.Nombre)
        End If
        Dim serie As Serie = datos.BuscarSerie(nombre.Split("-"c)(0))
        If serie Is Nothing Or Not ruta.EndsWith(".jpg") Then Return Nothing
        Dim n As String = nombre.Substring(serie.Id.Length + 1)
        If ruta.StartsWith("graphical/") Then Return Imagen(758, 140, ruta, serie.Titulo & " - Banner " & n.TrimStart("g"c))
        If ruta.StartsWith("fanart/original/") Then Return Imagen(960, 540, ruta, serie.Titulo & " - Fan art " & n)
        If ruta.StartsWith("posters/") Then Return Imagen(340, 500, ruta, serie.Titulo & " - Poster " & n)
        If n = "main" Then Return Imagen(900, 506, ruta, serie.Titulo)
        Return Nothing
    End Function

    ''' <summary>A JPEG of the size asked, in a colour taken from its address, with its caption.</summary>
    Public Shared Function Imagen(ByVal ancho As Integer, ByVal alto As Integer, ByVal ruta As String, ByVal texto As String) As Byte()
        Dim h As Integer = 0
        For Each c As Char In ruta
            h = (h * 31 + AscW(c)) And &HFFFFFF
        Next
        Using bmp As New Bitmap(ancho, alto), g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.FromArgb(255, 40 + (h And &H7F), 40 + ((h >> 8) And &H7F), 40 + ((h >> 16) And &H7F)))
            Using f As New Font(FontFamily.GenericSansSerif, Math.Max(8, alto \ 12), FontStyle.Bold, GraphicsUnit.Pixel)
                Dim formato As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                g.DrawString(texto, f, Brushes.White, New RectangleF(0, 0, ancho, alto), formato)
            End Using
            Using m As New MemoryStream
                bmp.Save(m, ImageFormat.Jpeg)
                Return m.ToArray
            End Using
        End Using
    End Function

    Private Shared Function Parametros(ByVal query As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For Each par As String In query.TrimStart("?"c).Split("&"c)
            Dim i As Integer = par.IndexOf("="c)
            If i > 0 Then d(par.Substring(0, i)) = Uri.UnescapeDataString(par.Substring(i + 1).Replace("+", " "))
        Next
        Return d
    End Function

    Private Shared Function Valor(ByVal q As Dictionary(Of String, String), ByVal clave As String) As String
        Return If(q.ContainsKey(clave), q(clave), "")
    End Function
End Class
