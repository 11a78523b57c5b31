' Stand-in for the web sites the program reads: the data of the shows it serves, read from shows.txt.
Public Class Actor
    Public Nombre, Papel, Imdb, MovieDb As String
    Public Conocido As String()
End Class

Public Class Serie
    Public Id, Titulo, Aired, Descripcion, DescripcionES As String
    Public Generos As String()
    Public Temporadas, Banners, FanArt, Posters As Integer
    Public Actores As New List(Of Actor)
End Class

Public Class Datos
    Public Version As String = ""
    Public Cambios As New List(Of String())
    Public Series As New List(Of Serie)

    Public Shared Function Leer(ByVal ruta As String) As Datos
        Dim d As New Datos
        Dim actual As Serie = Nothing
        For Each linea As String In File.ReadAllLines(ruta, Encoding.UTF8)
            Dim i As Integer = linea.IndexOf("="c)
            If linea.StartsWith("#") Or i < 0 Then Continue For
            Dim clave As String = linea.Substring(0, i)
            Dim partes As String() = linea.Substring(i + 1).Split("|"c)
            Select Case clave
                Case "VERSION"
                    d.Version = partes(0)
                Case "CHANGE"
                    d.Cambios.Add(partes)
                Case "SHOW"
                    actual = New Serie With {.Id = partes(0), .Titulo = partes(1), .Generos = partes(2).Split("/"c), .Aired = partes(3),
                        .Temporadas = CInt(partes(4)), .Banners = CInt(partes(5)), .FanArt = CInt(partes(6)), .Posters = CInt(partes(7))}
                    d.Series.Add(actual)
                Case "DESC"
                    actual.Descripcion = partes(0)
                Case "DESC_ES"
                    actual.DescripcionES = partes(0)
                Case "ACTOR"
                    actual.Actores.Add(New Actor With {.Nombre = partes(0), .Papel = partes(1), .Imdb = partes(2), .MovieDb = partes(3), .Conocido = partes(4).Split("/"c)})
            End Select
        Next
        Return d
    End Function

    ''' <summary>Ids are numbers: "0080101" finds 80101, as the program pads them.</summary>
    Public Function BuscarSerie(ByVal id As String) As Serie
        Return Series.Find(Function(s) s.Id = id.TrimStart("0"c))
    End Function

    Public Function BuscarActor(ByVal nombre As String) As Actor
        For Each s As Serie In Series
            For Each a As Actor In s.Actores
                If a.Nombre.ToLower = nombre.ToLower Then Return a
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>"Marta Lindqvist" with id 51001 gives "51001-marta-lindqvist", as the movie database names its pages.</summary>
    Public Shared Function Slug(ByVal id As String, ByVal nombre As String) As String
        Return id & "-" & nombre.ToLower.Replace(" ", "-")
    End Function
End Class
