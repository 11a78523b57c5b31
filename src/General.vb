' Shared helper class for the whole program: it fixes every data path under the program's folder,
' gates the changelog and rating dialogs on marker files, opens web pages in the default browser,
' scrapes search results for profile links, downloads images into folders named from zero-padded
' ids and cleaned names, and resizes images. Most file work follows the same path: names go
' through quitarSignos or normalizar, ids through getId, crearDirs runs before any write, and
' DownloadFile uses MaxTimeDescarga as its timeout. Nearly all failures are swallowed and reported
' only as an empty string or False, so callers must check those results.
Imports System.IO
Imports System.Net
Imports System.Text


Public Class general
    'Informacion del Software
    Public Shared version_actual As Decimal = 1.1D
    Public Shared version_actual_s As String = "1.1"

    'Informacion Webs
    Public Shared s_actualizacion As String = "http://www.vendor.example/versions/tvshoworganizer.html"
    Public Shared webChangeLog As String = "http://www.vendor.example/changelogs/tvshoworganizer.html"

    'Constantes
    Public Shared ReadOnly d_programa As String = My.Application.Info.DirectoryPath & "\" 'directorio en donde se ejecuta el programa
    Public Shared ReadOnly d_datos As String = d_programa & "Data\" 'directorio con la data principal
    Public Shared ReadOnly d_licencias As String = d_programa & "Licenses\"
    Public Shared ReadOnly d_series As String = d_datos & "Shows\"
    Public Shared ReadOnly d_actores As String = d_datos & "Actors\"
    Public Shared ReadOnly d_releases As String = d_programa & "Releases\"
    Public Shared ReadOnly f_config As String = d_programa & "configuration.ini" 'archivo que almacena las configuraciones de Data
    Public Shared ReadOnly f_libreria As String = d_programa & "PhoenixCtrls.dll"
    Public Shared ReadOnly f_licencia As String = d_licencias & My.User.Name.Replace("\", "@").Replace("/", "@") & ".eua"

    'Enlaces
    Public Shared ReadOnly webOficialGalvaria As String = "http://www.vendor.example/"
    Public Shared ReadOnly webOficialPhoenix As String = "http://www.controls.example/"
    Public Shared ReadOnly webPortfolio As String = "http://www.vendor.example/portfolio"
    Public Shared ReadOnly webPerfilGalvaria As String = "http://www.vendor.example/profile"
    Public Shared ReadOnly webPrograma As String = "http://www.vendor.example/tv-show-organizer"
    Public Shared ReadOnly WebSupport As String = "http://www.vendor.example/tv-show-organizer/support"
    Public Shared ReadOnly webEnvato As String = "http://www.envato.com/"
    Public Shared ReadOnly webCodeCanyon As String = "http://www.codecanyon.net/"

    'Registros
    Public Shared ReadOnly f_log_control As String = d_releases & "LogControl [" & version_actual_s & "].ini"
    Public Shared ReadOnly f_log_file As String = d_releases & My.Application.Info.AssemblyName & ".html" 'archivo que almacena el registro de los cambios
    Public Shared ReadOnly f_rate_file As String = d_programa & "Rated.ini"

    'Recursos para la descarga de informacion
    Public Shared OCUPADO As Boolean = False 'evita que se puedan descargar varias informaciones a la vez
    ''' <summary>
    ''' Passed as the connection timeout, in milliseconds, to every DownloadFile call in this class.
    ''' </summary>
    Public Shared MaxTimeDescarga As Integer = 5000 'Describe el maximo tiempo de busqueda antes de desecharla

    'VARIABLES GLOBALES
    ''' <summary>
    ''' Made by main at its start, not here: this class is first used by the start's check for
    ''' PhoenixCtrls.dll, and the panel cannot be made without that library.
    ''' </summary>
    Public Shared panelCFG As configuration

    ''' <summary>
    ''' The dialog is opened only if the network is up or a local changelog file exists; with
    ''' neither, it returns False without showing anything.
    ''' </summary>
    Public Shared Function panelChangeLogs() As Boolean
        Dim L As Boolean = False
        If My.Computer.Network.IsAvailable Then
            L = True
        ElseIf My.Computer.FileSystem.FileExists(f_log_file) Then
            L = True
        Else
            L = False
        End If
        If L Then
            Dim fs As New changelog
            ' Any result other than Abort, including Cancel or a plain close, counts as success.
            If (fs.ShowDialog() = Windows.Forms.DialogResult.Abort) Then
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' True only when the activation dialog closes with OK; any other result, including Cancel,
    ''' gives False.
    ''' </summary>
    Public Shared Function panelActivacion() As Boolean
        Dim f As New panel_activacion
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function
    'Proceso que ejecutan los CHANGELOG
    Public Shared Sub evalChangeLog()
        ' The rating prompt comes first, so on a first run the user sees it before the changelog.
        askVote(False)
        If My.Computer.FileSystem.FileExists(f_log_control) = False Then
            Call panelChangeLogs()
            Try
                crearDirs()
                ' The current date is written to the marker so later starts of this version skip
                ' the changelog; if this write fails, the error is swallowed and the changelog
                ' shows again next start.
                Dim file As New StreamWriter(f_log_control, False, Encoding.Default)
                file.WriteLine(Date.Now) 'Actualizamos la fecha
                file.Close()
            Catch ex As Exception
            End Try
        End If
    End Sub
    Public Shared Sub askVote(ByVal forzar As Boolean)
        ' The rate dialog appears while Rated.ini is missing, or every time when forzar is True.
        If Not My.Computer.FileSystem.FileExists(f_rate_file) Or forzar = True Then
            Dim frm As New rate
            frm.ShowDialog()
        End If
    End Sub
    'Enlaces
    Public Shared Sub visitarPortfolio()
        Process.Start(webPortfolio)
    End Sub
    Public Shared Sub visitarCodeCanyon()
        Process.Start(webCodeCanyon)
    End Sub
    Public Shared Sub visitarEnvato()
        Process.Start(webEnvato)
    End Sub
    Public Shared Sub visitarWebOficial()
        Process.Start(webOficialGalvaria)
    End Sub
    Public Shared Sub visitarWebSupport()
        Process.Start(WebSupport)
    End Sub
    Public Shared Sub visitarWebPerfil()
        Process.Start(webPerfilGalvaria)
    End Sub
    Public Shared Sub visitarWebPrograma()
        Process.Start(webPrograma)
    End Sub
    'Creditos
    Public Shared Sub moduloCreditos()
        ' panelCFG must already be assigned or this line throws; the configuration panel is hidden
        ' before the modal credits window opens.
        panelCFG.Visible = False

        Dim windowCreditos As New creditos
        windowCreditos.ShowDialog()
    End Sub

    'Creador de directorios basicos
    Public Shared Sub crearDirs()
        ' CreateDirectory also makes missing parents and does nothing for existing folders, so
        ' calling this before each write is cheap; any failure is swallowed and shows up later as
        ' a failed write.
        Try
            My.Computer.FileSystem.CreateDirectory(d_datos)
            My.Computer.FileSystem.CreateDirectory(d_licencias)
            My.Computer.FileSystem.CreateDirectory(d_series)
            My.Computer.FileSystem.CreateDirectory(d_actores)
            My.Computer.FileSystem.CreateDirectory(d_releases)
        Catch ex As Exception
        End Try
    End Sub

    'obtenedores de directorio
    Public Shared Function getDirActorMain(ByVal nombre_actor As String) As String
        crearDirs()
        ' The actor name is used as given, so callers must strip path-breaking signs first, as
        ' descargarImagenActor does.
        Dim d As String = d_actores & nombre_actor & "\" 'nombre
        My.Computer.FileSystem.CreateDirectory(d)
        Return d
    End Function
    Public Shared Function getDirActorKnown(ByVal nombre_actor As String) As String
        crearDirs()
        Dim d As String = d_actores & nombre_actor & "\KnownFor\" 'KnownNames
        My.Computer.FileSystem.CreateDirectory(d)
        Return d
    End Function
    ''' <summary>
    ''' Returns the first .jpg found directly in the actor's folder, skipping subfolders such as
    ''' KnownFor; a missing folder or no image gives "".
    ''' </summary>
    Public Shared Function getImgActor(ByVal nombre_actor As String) As String
        Try
            Dim di As DirectoryInfo = New DirectoryInfo(d_actores & nombre_actor)
            Dim rgFiles As FileInfo() = di.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)
            For Each fi As FileInfo In rgFiles
                Return fi.FullName
            Next
        Catch ex As Exception

        End Try
        Return ""
    End Function

    'Funciones utilitarias Generales
    Public Structure t_datos
        Public _0_ID As String
        Public _0_ENLACE As String
        Public _1_TITULO As String
        Public _2_GENERO As String
        Public _3_NOTA As String
        Public _4_TEMPORADAS As String
        Public _5_CAPITULOS As String
        Public _6_ACTORES As String
        Public _7_INICIO As String
        Public _8_DESCRIPCION As String
        Public _BANNERS As ArrayList
        Public _FANART As ArrayList
        Public _POSTERS As ArrayList
        Public _ACTORES As ArrayList 'name,rol,people_id,thumb_source,thumb_path,imdb_url,profile_url
    End Structure
    Public Shared Function getImagenPrincipal(ByVal link As String, ByVal id As String, ByVal tit As String) As Boolean
        ' The id is padded to seven digits, e.g. "42" becomes "0000042", so the folder name
        ' matches the one getFolderSerie builds.
        id = getId(id, 7)
        Dim f As String = d_series & getFolderSerie(id, tit) & "\main_picture.jpg"
        crearDirs()
        ' Mono's DownloadFile, unlike .NET's, does not create the show's folder.
        My.Computer.FileSystem.CreateDirectory(Path.GetDirectoryName(f))
        Try
            ' Overwrite is True, so a new download replaces the show's existing main picture; the
            ' timeout is MaxTimeDescarga.
            My.Computer.Network.DownloadFile(link, f, "", "", False, MaxTimeDescarga, True)
            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Pads with leading zeros only; a string already at or above max comes back unchanged, e.g.
    ''' getId("12345", 4) stays "12345".
    ''' </summary>
    Public Shared Function getId(ByVal id As String, Optional ByVal max As Integer = 4) As String
        Do While id.Length < max
            id = "0" & id
        Loop
        Return id
    End Function
    Public Shared Sub buscarInfoInternet(ByVal busq As String)
        ' Spaces become "+" and the term is wrapped in %22, the URL-encoded double quote, so the
        ' search engine looks for the exact phrase.
        busq = busq.Replace(" ", "+")
        Try
            ' The Spanish search page is used only when idioma.getIdiomaGeneral returns exactly
            ' "ES"; every other value falls back to English.
            If idioma.getIdiomaGeneral = "ES" Then
                Process.Start("http://www.google.es/search?q=%22" & busq & "%22&hl=es")
            Else
                Process.Start("http://www.google.com/search?q=%22" & busq & "%22&hl=en")
            End If
        Catch ex As Exception

        End Try
    End Sub
    'Retorna el link de IMDB de la persona ingresada.
    Public Shared Function getLinkIMDB(ByVal nombre_actor As String) As String
        Dim cad As String = "" 'cadena a almacenar en el fichero.
        nombre_actor = nombre_actor.Replace(" ", "+") 'preparamos el texto

        Try
            Dim url As String = "http://www.google.com/search?q=" & nombre_actor & "+imdb"
            'Buscamos en imdb
            Dim texto As New RichTextBox
            ' The page is loaded into a RichTextBox only so its Lines property can split the HTML
            ' into lines.
            texto.Text = getSource(url)
            If texto.Text.Contains("http://www.imdb.com/name/") Then
                For Each linea As String In texto.Lines
                    Application.DoEvents()
                    If linea.ToLower.Contains("http://www.imdb.com/name/") Then
                        ' Turning both quote kinds into "·" and splitting on it leaves each
                        ' attribute value as its own fragment.
                        linea = linea.Replace(Chr(34), "'") 'reemplzamos comillas dobles " to '
                        linea = linea.Replace("'", "·")
                        Dim div1 As String() = linea.Split("·")
                        For Each div As String In div1
                            If div.Contains("http://www.imdb.com/name/") Then
                                Do Until div.StartsWith("http://")
                                    div = div.Substring(1)
                                Loop
                                div = div.Replace("http://www.imdb.com/name/", "")

                                Dim i As Integer = 0
                                Dim e As String = ""
                                Dim fin As Boolean = False
                                ' Collects characters up to the first "/" after the prefix, so
                                ' "nm0000123/bio" yields "nm0000123", rebuilt below as the
                                ' canonical profile link with a trailing slash.
                                Do While i < div.Length And fin = False
                                    If div(i) <> "/" Then
                                        If e = "" Then
                                            e = div(i)
                                        Else
                                            e = e & div(i)
                                        End If
                                    Else
                                        fin = True
                                    End If
                                    i = i + 1
                                Loop
                                e = "http://www.imdb.com/name/" & e & "/"

                                cad = e
                                ' The GoTo leaves both loops at once, so the first matching
                                ' fragment on the page wins.
                                GoTo fb
                            End If
                        Next
                    End If
                Next
fb:             If cad.StartsWith("http://www.imdb.com/name/") Then Return cad
            End If

        Catch ex As Exception

        End Try
        'si no puedo encontrar el enlace retorno una busqueda
        Return "http://www.imdb.com/find?q=" & nombre_actor
    End Function
    'Retorna el link de THEMOVIEDB de la persona ingresada.
    Public Shared Function getLinkMOVIEDB(ByVal nombre_actor As String) As String
        Dim busq As String = ""
        Dim cad As String = "" 'cadena a almacenar en el fichero.
        Try
            ' Spaces are encoded as %20 here rather than "+"; the empty query fields are passed
            ' along unchanged.
            busq = "http://www.themoviedb.org/search/person?query=" & nombre_actor.Replace(" ", "%20") & "&movie_page=&movie_collection_page=&person_page=&company_page=&keyword_page=&list_page=&active=0"
            'Buscamos en themoviedb
            Dim texto As New RichTextBox
            texto.Text = getSource(busq)
            If texto.Text.Contains("/person/") Then
                For Each linea As String In texto.Lines
                    Application.DoEvents()
                    ' A line must contain "/person/" and also the whole actor name, compared in
                    ' lower case, so partial or reordered names never match.
                    If linea.ToLower.Contains("/person/") And linea.ToLower.Contains(nombre_actor.ToLower) Then
                        linea = linea.Replace(Chr(34), "'") 'reemplzamos comillas dobles " to '
                        linea = linea.Replace("'", "·")
                        Dim div1 As String() = linea.Split("·")
                        For Each div As String In div1
                            If div.Contains("/person/") Then
                                ' The fragment is trimmed from the front until it starts with
                                ' "/person/"; e.g. "/person/12345-some-name" then gives
                                ' "12345-some-name", kept up to any further "/".
                                Do Until div.StartsWith("/person/")
                                    div = div.Substring(1)
                                Loop
                                div = div.Replace("/person/", "")

                                Dim i As Integer = 0
                                Dim e As String = ""
                                Dim fin As Boolean = False
                                Do While i < div.Length And fin = False
                                    If div(i) <> "/" Then
                                        If e = "" Then
                                            e = div(i)
                                        Else
                                            e = e & div(i)
                                        End If
                                    Else
                                        fin = True
                                    End If
                                    i = i + 1
                                Loop
                                e = "http://www.themoviedb.org/person/" & e

                                cad = e
                                GoTo fb
                            End If
                        Next
                    End If
                Next
fb:             If cad.StartsWith("http://www.themoviedb.org/person/") Then Return cad
            End If

        Catch ex As Exception

        End Try
        'si no puedo encontrar el enlace retorno una busqueda
        Return busq
    End Function
    'Trabajo de conexiones
    Public Shared Sub errorRed()
        MsgBox("Unable to connect with the server at this time, there is not network connection.", MsgBoxStyle.Exclamation, "Warning")
    End Sub
    ''' <summary>
    ''' Returns "" when the network is down or when the request or read fails, so callers cannot
    ''' tell an empty page from a failure.
    ''' </summary>
    Public Shared Function getSource(ByVal direccion As String) As String
        Dim resultado As String = ""
        If My.Computer.Network.IsAvailable Then
            Try
                Dim request As WebRequest = WebRequest.Create(direccion)
                Dim response As WebResponse = request.GetResponse
                Dim reader As New StreamReader(response.GetResponseStream)
                resultado = reader.ReadToEnd
                reader.Close()
            Catch ex As Exception

            End Try
        End If
        Return resultado
    End Function
    Public Shared Function getSourceTVDB(ByVal termino As String, ByVal language As String) As String
        Dim resultado As String = ""
        If My.Computer.Network.IsAvailable Then
            Try
                Dim url As String = ""
                Dim lang As String = ""
                ' "en" and "es" each map to their own code, compared without regard to case; any
                ' other language leaves the parameter empty.
                If language.ToLower = "en" Then
                    lang = "7"
                ElseIf language.ToLower = "es" Then
                    lang = "16"
                End If
                ' Spaces become "+" before the term is placed in the search URL.
                Do Until termino.Contains(" ") = False
                    termino = termino.Replace(" ", "+")
                Loop
                url = "http://thetvdb.com/index.php?seriesname=" & termino & "&fieldlocation=2&language=" & lang & "&genre=&year=&network=&zap2it_id=&tvcom_id=&imdb_id=&order=translation&addedBy=&searching=Search&tab=advancedsearch"

                Dim request As WebRequest = WebRequest.Create(url)
                Dim response As WebResponse = request.GetResponse
                Dim reader As New StreamReader(response.GetResponseStream)
                resultado = reader.ReadToEnd
                reader.Close()
            Catch ex As Exception

            End Try
        End If
        Return resultado
    End Function
    ''' <summary>
    ''' Only the folder of destino is used; its file name is replaced by a numbered one.
    ''' </summary>
    Public Shared Function descargarImagenNumeradas(ByVal origen As String, ByVal destino As String) As String
        crearDirs()
        Dim directorio As String = Path.GetDirectoryName(destino) & "\"
        My.Computer.FileSystem.CreateDirectory(directorio)
        Dim di As DirectoryInfo = New DirectoryInfo(directorio)
        Dim rgFiles As FileInfo() = di.GetFiles("*.jpg", SearchOption.AllDirectories)
        ' Numbering starts at the count of .jpg files in the folder and its subfolders and moves
        ' up past names already taken: with three images, it tries 0003.jpg, then 0004.jpg if that
        ' exists.
        Dim num As Integer = rgFiles.Length
        destino = directorio & getId(num) & ".jpg"
        Do While My.Computer.FileSystem.FileExists(destino)
            num = num + 1
            destino = directorio & getId(num) & ".jpg"
        Loop
        Try
            My.Computer.Network.DownloadFile(origen, destino, "", "", False, MaxTimeDescarga, True)
            ' Returns the path actually written, or "" when the download fails.
            Return destino
        Catch ex As Exception
        End Try
        Return ""
    End Function
    Public Shared Function descargarImagen(ByVal origen As String, ByVal destino As String) As String
        crearDirs()
        Dim directorio As String = Path.GetDirectoryName(destino) & "\"
        My.Computer.FileSystem.CreateDirectory(directorio)
        Dim di As DirectoryInfo = New DirectoryInfo(directorio)
        Dim rgFiles As FileInfo() = di.GetFiles("*.jpg", SearchOption.AllDirectories)
        Dim num As Integer = rgFiles.Length
        ' Unlike the numbered version, the given file name is kept and any existing file is
        ' overwritten.
        destino = directorio & IO.Path.GetFileName(destino)

        Try
            My.Computer.Network.DownloadFile(origen, destino, "", "", False, MaxTimeDescarga, True)
            Return destino
        Catch ex As Exception
        End Try
        Return ""
    End Function
    Public Shared Function descargarImagenActor(ByVal origen As String, ByVal nombre_actor As String, ByVal role_actor As String, ByVal nombre_serie As String, ByVal destino As String, ByVal overwriteData As Boolean) As String
        crearDirs()
        Dim directorio As String = Path.GetDirectoryName(destino) & "\"
        My.Computer.FileSystem.CreateDirectory(directorio)
        Dim di As DirectoryInfo = New DirectoryInfo(directorio)
        Dim rgFiles As FileInfo() = di.GetFiles("*.jpg", SearchOption.AllDirectories)
        Dim num As Integer = rgFiles.Length 'cantidad de ficheros

        ' These calls are ByRef, so the three names are changed in place before use; the series
        ' name only loses its signs, while actor and role are also capitalized.
        quitarSignos(nombre_serie)
        quitarSignos(nombre_actor)
        quitarSignos(role_actor)
        normalizar(nombre_actor)
        normalizar(role_actor)
        Dim patron As String = ""
        Dim nombre_archivo As String = ""
        Dim ruta As String = ""
        Dim encontrado As Boolean = False

        ' An earlier image for the same actor and role is found by a case-insensitive match of
        ' "[actor] [role]" anywhere in the file name, whatever number it starts with.
        For Each fi As FileInfo In rgFiles
            patron = "[" & nombre_actor & "] [" & role_actor & "]"
            nombre_archivo = IO.Path.GetFileName(fi.FullName)
            ruta = fi.FullName
            patron = patron.ToLower
            nombre_archivo = nombre_archivo.ToLower
            If nombre_archivo.Contains(patron) Then
                encontrado = True
                GoTo fi
            End If
        Next
fi:
        If encontrado Then
            destino = ruta
        Else
            ' A new file is named from the current image count, e.g. with five images, "[0005]
            ' [Actor Name] [Role Name].jpg".
            destino = directorio & "[" & getId(num) & "] [" & nombre_actor & "] [" & role_actor & "].jpg" 'nombre actor [nombre rol].jpg
        End If

        ' An existing image is returned without a download unless overwriteData is True.
        If My.Computer.FileSystem.FileExists(destino) And overwriteData = False Then
            Return destino 'si el archivo existe y no tiene que actualizarse le devuelvo la data
        Else
            Try
                'descargo la imagen y la guardo de manera personalizada para el perfil del usuario
                crearDirs()
                My.Computer.Network.DownloadFile(origen, destino, "", "", False, MaxTimeDescarga, True)
                Try
                    'Copio el archivo al dir personalizado
                    Dim m As String = getDirActorMain(nombre_actor) & "[" & nombre_actor & "] [" & nombre_serie & "] [" & role_actor & "].jpg"
                    My.Computer.FileSystem.CopyFile(destino, m, True)
                Catch ex As Exception

                End Try
                Return destino
            Catch ex As Exception
            End Try
        End If
        Return ""
    End Function
    'elimina signos que no se permiten en el path
    Public Shared Sub quitarSignos(ByRef cad As String, Optional ByVal quitarComas As Boolean = True)
        ' Only leading spaces and tabs are removed, in that order; trailing spaces stay, and a
        ' sign turned into a space at the start also stays.
        Dim alborotadores As New System.Collections.ArrayList
        Do While cad.StartsWith(Chr(32))
            cad = cad.Substring(1)
        Loop
        Do While cad.StartsWith(Chr(9))
            cad = cad.Substring(1)
        Loop

        alborotadores.Add(Chr(9))
        alborotadores.Add(Chr(34))
        If quitarComas Then alborotadores.Add(",")
        alborotadores.Add("/")
        alborotadores.Add("$")
        alborotadores.Add("#")
        alborotadores.Add("|")
        alborotadores.Add(":")
        alborotadores.Add(";")
        alborotadores.Add("\")
        alborotadores.Add("*")
        alborotadores.Add("?")
        alborotadores.Add("<")
        alborotadores.Add(">")
        alborotadores.Add("-")
        alborotadores.Add(".")
        ' "&quot;" and "&quot" must stay ahead of "&". If "&" came first, the entity would leave
        ' "quot" behind in the name.
        alborotadores.Add("&quot;")
        alborotadores.Add("&quot")
        alborotadores.Add("&")
        ' Each sign is turned into a space in list order; e.g. "Law & Order: SVU" becomes "Law
        ' Order  SVU" before the space collapse below.
        For Each a As String In alborotadores
            Try
                Do Until cad.Contains(a) = False
                    cad = cad.Replace(a, Chr(32))
                Loop
            Catch ex As Exception

            End Try
        Next
        ' Runs of spaces are collapsed to one, so the example above ends as "Law Order SVU".
        Do While cad.Contains(Chr(32) & Chr(32))
            cad = cad.Replace(Chr(32) & Chr(32), Chr(32))
        Loop
    End Sub
    ' Pone en mayuscula la primera letra de cada palabra y el resto en minuscula
    Public Shared Sub normalizar(ByRef cad As String)
        ' An empty string is left as it is; otherwise signs are stripped first, so "-" and "." act
        ' as word breaks.
        If Not cad = "" Then
            quitarSignos(cad)
            Dim s As String = ""
            Dim i As Integer = 0
            Dim esPrimera As Boolean = False
            Do While i < cad.Length
                ' A letter is raised after each space and at the start, and the rest are lowered,
                ' so "john o'neil-smith" becomes "John O'neil Smith"; the apostrophe is kept, so
                ' the letter after it is lowered.
                If esPrimera = True Or i = 0 Then
                    s = s & cad(i).ToString.ToUpper
                Else
                    s = s & cad(i).ToString.ToLower
                End If

                If cad(i).ToString = Chr(32) Then
                    esPrimera = True
                Else
                    esPrimera = False
                End If
                i = i + 1
            Loop
            cad = s
        End If
    End Sub
    ''' <summary>
    ''' Builds the show folder name, e.g. id "42" and title "Lost: Pilot" give "[0000042] [Lost
    ''' Pilot]".
    ''' </summary>
    Public Shared Function getFolderSerie(ByVal id As String, ByVal titulo As String) As String
        quitarSignos(titulo)
        id = getId(id, 7)
        Return "[" & id & "] [" & titulo & "]"
    End Function
    'funciones para escalar imagenes
    Overloads Shared Function redimensionarImagen(ByVal origen As String, ByVal destino As String,
                         ByVal anchura As Integer, ByVal altura As Integer, ByVal formato As System.Drawing.Imaging.ImageFormat) As Boolean
        Try
            Dim imagen As New System.Drawing.Bitmap(origen)
            Dim nuevaAnchura As Integer = anchura
            Dim nuevaAltura As Integer = altura
            ' The target is stretched to exactly anchura by altura, without keeping the aspect
            ' ratio.
            Dim bmpDestino As New System.Drawing.Bitmap(nuevaAnchura, nuevaAltura)
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmpDestino)
            g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(imagen, New System.Drawing.Rectangle(0, 0, nuevaAnchura, nuevaAltura), New System.Drawing.Rectangle(0, 0, imagen.Width, imagen.Height), System.Drawing.GraphicsUnit.Pixel)
            g.Dispose()
            ' The source bitmap keeps its file open until disposed, so disposing it before Save
            ' lets destino be the same path as origen.
            imagen.Dispose()
            bmpDestino.Save(destino, formato)
            bmpDestino.Dispose()
            Return True
        Catch ex As Exception
        End Try
        Return False
    End Function
    Overloads Shared Function redimensionarImagen(ByVal origen As String, ByVal destino As String,
                         ByVal porcentaje As Double, ByVal formato As System.Drawing.Imaging.ImageFormat) As Boolean
        Try
            Dim imagen As New System.Drawing.Bitmap(origen)
            ' porcentaje is the fraction taken away, not kept: 0.25 on 800x600 gives 600x450; 1
            ' gives a zero size, the Bitmap constructor throws, and the result is False; a
            ' negative value enlarges.
            Dim nuevaAnchura As Integer = CInt(imagen.Width - imagen.Width * porcentaje)
            Dim nuevaAltura As Integer = CInt(imagen.Height - imagen.Height * porcentaje)
            Dim bmpDestino As New System.Drawing.Bitmap(nuevaAnchura, nuevaAltura)
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmpDestino)
            g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(imagen, New System.Drawing.Rectangle(0, 0, nuevaAnchura, nuevaAltura), New System.Drawing.Rectangle(0, 0, imagen.Width, imagen.Height), System.Drawing.GraphicsUnit.Pixel)
            g.Dispose()
            imagen.Dispose()
            ' As in the overload above, the source is released before saving, so the image can be
            ' resized in place.
            bmpDestino.Save(destino, formato)
            bmpDestino.Dispose()
            Return True
        Catch ex As Exception
        End Try
        Return False
    End Function
End Class
