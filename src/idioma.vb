' Translates user-interface text between English and Spanish with two parallel lists, where the
' Spanish entry at a given index is the translation of the English entry at the same index.
' cargarIdiomaSistema fills both lists and then picks the active language: first from a one-line
' override file, otherwise from the installed operating-system UI culture. forzarIdiomaInterfaz
' writes or removes that override file and switches the active language at once. traducir and
' traducirGUI look a string up only while Spanish is active, and return it unchanged otherwise or
' when nothing matches. All state is shared, so the code in idioma_general applies to every caller
' at the same time.
Imports System.IO
Imports PRINOZA.general

Public Class idioma

    ''' <summary>
    ''' Built by plain concatenation, so d_datos must already end in a path separator for the file
    ''' to sit inside that folder rather than beside it with a merged name.
    ''' </summary>
    Public Shared f_forzar_idioma As String = d_datos & "idioma.ini"
    ''' <summary>
    ''' Active language code. Every assignment in this class stores "ES" or "EN" here. Because it
    ''' starts as "EN", text passes through untranslated until cargarIdiomaSistema or
    ''' forzarIdiomaInterfaz changes it.
    ''' </summary>
    Private Shared idioma_general As String = "EN"
    ''' <summary>
    ''' English keys searched by traducir. Position is the link to the translation: index i here
    ''' selects index i of I_ESPAÑOL, so an entry added or removed in one list must be mirrored at
    ''' the same position in the other.
    ''' </summary>
    Public Shared I_ENGLISH As New ArrayList
    ''' <summary>
    ''' Read only by index from traducir. If this list were shorter than I_ENGLISH, a match past its
    ''' end would throw, and traducir would catch it and return the untranslated text.
    ''' </summary>
    Public Shared I_ESPAÑOL As New ArrayList

    ''' <summary>
    ''' Returns "ES" or "EN" when the file's first line holds one of them in any letter case. A file
    ''' holding anything else, for example "fr" or " es" with a leading space, is deleted and "EN"
    ''' is returned. A missing, empty or unreadable file gives an empty string, which
    ''' cargarIdiomaSistema takes as "no override".
    ''' </summary>
    Public Shared Function getIdiomaForzado() As String
        Dim ID_IDIOMA As String = ""
        Try
            ' The True argument lets a byte order mark override the system default encoding, so a
            ' UTF-8 or UTF-16 file with a BOM is still read correctly.
            Dim s As New StreamReader(f_forzar_idioma, System.Text.Encoding.Default, True)
            ID_IDIOMA = s.ReadLine
            s.Close()
            ' For an empty file ReadLine returns Nothing, and ToUpper then throws; the Catch below
            ' turns that into the empty result.
            ID_IDIOMA = ID_IDIOMA.ToUpper
            If ID_IDIOMA = "ES" Then
                ID_IDIOMA = "ES"
            ElseIf ID_IDIOMA = "EN" Then
                ID_IDIOMA = "EN"
            Else
                ' After this deletion the next start finds no file and follows the system culture,
                ' while this call still answers "EN". If the deletion itself fails, the Catch
                ' replaces that answer with "".
                My.Computer.FileSystem.DeleteFile(f_forzar_idioma)
                ID_IDIOMA = "EN"
            End If
        Catch ex As Exception
            ' Any exception, including the file not existing, ends here, so the caller falls back
            ' to the system culture rather than assuming English.
            ID_IDIOMA = ""
        End Try
        getIdiomaForzado = ID_IDIOMA
    End Function

    ''' <summary>
    ''' Translation needs this call: it is the only code here that fills the two lists, and both
    ''' loaders clear their list first, so repeated calls do not duplicate entries. The language is
    ''' chosen only after the lists are loaded, override file first and system culture second.
    ''' </summary>
    Public Shared Sub cargarIdiomaSistema()
        CargarIdiomaEN()
        CargarIdiomaES()

        crearDirs()

        idioma_general = getIdiomaForzado()

        If idioma_general = "" Then

            Try
                ' EnglishName looks like "Spanish (Spain)" or "Spanish (Mexico)"; lowercased, both
                ' contain "spanish" and select "ES". The extra "spain" test also selects Spanish
                ' for other cultures of Spain, such as "Catalan (Spain)". "English (United
                ' States)" matches neither and gives "EN". Any failure reading the culture also
                ' gives "EN".
                Dim actual_lang As String = My.Computer.Info.InstalledUICulture.EnglishName.ToLower()
                If actual_lang.Contains("spanish") Or actual_lang.Contains("spain") Then
                    idioma_general = "ES"
                Else
                    idioma_general = "EN"
                End If
            Catch ex As Exception
                idioma_general = "EN"
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Sets the interface language and keeps it across runs. "es", "ES", "en" or "EN" is written as
    ''' the single line that getIdiomaForzado reads later, replacing any earlier file. Any other
    ''' code deletes the file, so the next start follows the system culture, and switches this run
    ''' to English. The lists already hold both languages and are not reloaded; later traducir calls
    ''' see the change, but text translated earlier keeps its old language.
    ''' </summary>
    Public Shared Sub forzarIdiomaInterfaz(ByVal ID_IDIOMA As String)
        ' This runs before the Try, so a Nothing argument raises NullReferenceException to the
        ' caller instead of being swallowed.
        ID_IDIOMA = ID_IDIOMA.ToUpper
        Try

            crearDirs()

            If ID_IDIOMA = "ES" Or ID_IDIOMA = "EN" Then
                ' False means overwrite, so the file always holds just the one code line written
                ' here.
                Dim st As StreamWriter = _
                    New StreamWriter(f_forzar_idioma, False, System.Text.Encoding.Default)
                st.WriteLine(ID_IDIOMA)
                st.Close()
                ' Assigned only after the write finished. If opening or writing the file throws,
                ' the empty Catch skips this line and the active language stays as it was.
                idioma_general = ID_IDIOMA
            Else
                ' The FileExists check keeps an absent file from raising. A deletion that fails
                ' jumps to the Catch and leaves idioma_general unchanged, because the next line is
                ' skipped.
                If My.Computer.FileSystem.FileExists(f_forzar_idioma) Then My.Computer.FileSystem.DeleteFile(f_forzar_idioma)
                idioma_general = "EN"
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns the active code. If the field held neither "EN" nor "ES", it would be rebuilt
    ''' through cargarIdiomaSistema, which leaves one of the two in every path.
    ''' </summary>
    Public Shared Function getIdiomaGeneral() As String
        If idioma_general = "EN" Or idioma_general = "ES" Then
        Else
            cargarIdiomaSistema()
        End If
        Return idioma_general
    End Function

    ''' <summary>
    ''' ByRef replaces the caller's variable with its translation, following the same matching rules
    ''' as traducir.
    ''' </summary>
    Public Shared Sub traducirGUI(ByRef TEXTO_GUI As String)
        TEXTO_GUI = traducir(TEXTO_GUI)
    End Sub

    ''' <summary>
    ''' Does a linear, case-insensitive, whole-string search of I_ENGLISH that stops at the first
    ''' match. With Spanish active, "configuration" matches index 10 "Configuration" and returns
    ''' "Configuración" from index 10 of I_ESPAÑOL. Text with no exact match, such as one with an
    ''' extra space or a trailing colon, comes back unchanged. Every input comes back unchanged
    ''' while English is active. When a key is listed twice, only the translation at its first
    ''' position can ever be returned.
    ''' </summary>
    Public Shared Function traducir(ByVal ORIGEN As String) As String
        Dim n_pos As Integer = 0, resultado As String = ORIGEN
        Dim current_lang As String = "", result_lang As String = ""

        ' The language is checked on every call, so a switch made by forzarIdiomaInterfaz affects
        ' the very next lookup.
        If getIdiomaGeneral() = "ES" Then
            Try
                While n_pos < I_ENGLISH.Count
                    current_lang = I_ENGLISH(n_pos)
                    ' Lowercasing both sides lets "DO YOU WANT TO EXIT?" match "Do you want to
                    ' exit?". Once the list is non-empty, a Nothing ORIGEN throws here, and the
                    ' Catch returns Nothing, because resultado started as ORIGEN.
                    If ORIGEN.ToLower = current_lang.ToLower Then
                        result_lang = I_ESPAÑOL(n_pos)
                        resultado = result_lang
                        Exit While
                    End If
                    n_pos += 1
                End While
            Catch ex As Exception

            End Try
        Else
            resultado = ORIGEN
        End If

        Return resultado
    End Function

    ''' <summary>
    ''' Fills the English keys in the exact order that CargarIdiomaEN's counterpart, CargarIdiomaES,
    ''' mirrors one Add for one Add. Clear first keeps a second call from doubling the list.
    ''' </summary>
    Private Shared Sub CargarIdiomaEN()
        I_ENGLISH.Clear()

        ' Index 0. Entries are matched as whole strings including punctuation, so the parentheses
        ' are part of the key.
        I_ENGLISH.Add("(Click here to show details)")

        I_ENGLISH.Add("Actors (Gallery)")
        I_ENGLISH.Add("Actors")

        I_ENGLISH.Add("Add a TV Show")

        I_ENGLISH.Add("Awful")
        I_ENGLISH.Add("Bad")

        I_ENGLISH.Add("Banners")

        I_ENGLISH.Add("Chapter")
        I_ENGLISH.Add("Chapters")

        I_ENGLISH.Add("Checking for updates..")

        I_ENGLISH.Add("Configuration")

        ' Index 11. Its translation and the translation of "Regular" at index 51 are the same
        ' Spanish word, so two different keys give one result.
        I_ENGLISH.Add("Decent")

        I_ENGLISH.Add("Deleting files")
        I_ENGLISH.Add("Do you want to delete all data?")
        I_ENGLISH.Add("Do you want to delete the data for the current TV Show?")
        I_ENGLISH.Add("Do you want to exit?")
        I_ENGLISH.Add("Do you want to update also the existing content?")
        I_ENGLISH.Add("Do you want to update the multimedia content for:")

        I_ENGLISH.Add("Edit content")
        I_ENGLISH.Add("Edit main picture")
        I_ENGLISH.Add("Edit synopsis")
        I_ENGLISH.Add("Excellent")
        I_ENGLISH.Add("Exit..")

        I_ENGLISH.Add("FanArt")
        I_ENGLISH.Add("File not found.")
        I_ENGLISH.Add("File")

        I_ENGLISH.Add("Genre")
        I_ENGLISH.Add("Good")
        I_ENGLISH.Add("Great")

        I_ENGLISH.Add("Help")
        I_ENGLISH.Add("Hide details")

        I_ENGLISH.Add("Infamous")
        I_ENGLISH.Add("Interesting")

        I_ENGLISH.Add("Introduction")

        I_ENGLISH.Add("Load main directory")
        I_ENGLISH.Add("Load this TV Show..")

        I_ENGLISH.Add("Loading actors")
        I_ENGLISH.Add("Loading banners")
        I_ENGLISH.Add("Loading content, please wait a few seconds..")
        I_ENGLISH.Add("Loading fanart")
        I_ENGLISH.Add("Loading posters")

        I_ENGLISH.Add("Name")

        I_ENGLISH.Add("New version available, click here for more information.")
        I_ENGLISH.Add("No information for the current title.")
        I_ENGLISH.Add("Not network available.")
        I_ENGLISH.Add("Not Seen")
        I_ENGLISH.Add("Notice")

        I_ENGLISH.Add("Poor")
        I_ENGLISH.Add("Posters")

        I_ENGLISH.Add("Rating")
        I_ENGLISH.Add("Ready")
        I_ENGLISH.Add("Regular")
        I_ENGLISH.Add("Remove All")

        I_ENGLISH.Add("Remove")

        I_ENGLISH.Add("Season")
        I_ENGLISH.Add("Seasons")
        I_ENGLISH.Add("Select a new main picture..")
        I_ENGLISH.Add("Select a poster for the current tv show..")
        I_ENGLISH.Add("Set a poster for this TV Show")
        I_ENGLISH.Add("Show details")
        I_ENGLISH.Add("Shows")
        I_ENGLISH.Add("Start Date")

        I_ENGLISH.Add("The current directory is invalid.")
        I_ENGLISH.Add("The TV Show selected already exists.")
        I_ENGLISH.Add("There is not any data.")
        I_ENGLISH.Add("There was an error while performing the operation.")
        I_ENGLISH.Add("This operation is irreversible, Are you sure?")

        I_ENGLISH.Add("Title")
        I_ENGLISH.Add("TV Shows")

        I_ENGLISH.Add("Unable to check current version.")
        I_ENGLISH.Add("Unable to connect with official server at this time.")
        I_ENGLISH.Add("Unable to contact with the server.")
        I_ENGLISH.Add("Update content")
        I_ENGLISH.Add("Update program..")
        I_ENGLISH.Add("Use random posters")

        I_ENGLISH.Add("Very Good")

        I_ENGLISH.Add("Warning")

        I_ENGLISH.Add("You have the lastest version.")
        I_ENGLISH.Add("You must select a TV Show before continue..")

        'Nuevos (2.- 16 Febrero 2011) INTERFAZ ----
        I_ENGLISH.Add("Accept")

        I_ENGLISH.Add("Add a TV Show to my collection")
        I_ENGLISH.Add("Autoload the first tv show available")

        I_ENGLISH.Add("Cancel")
        I_ENGLISH.Add("Check for updates at start")
        I_ENGLISH.Add("Configuration")
        I_ENGLISH.Add("Content to download")

        I_ENGLISH.Add("Do you want to stop the current download process?")
        I_ENGLISH.Add("Downloading actors")
        I_ENGLISH.Add("Downloading banners")
        I_ENGLISH.Add("Downloading fanart")
        I_ENGLISH.Add("Downloading posters")

        I_ENGLISH.Add("Edit synopsis")

        I_ENGLISH.Add("Find a TV Show..")

        I_ENGLISH.Add("General")

        I_ENGLISH.Add("Image")

        I_ENGLISH.Add("Known for")

        I_ENGLISH.Add("Load directory")
        I_ENGLISH.Add("More info..")

        I_ENGLISH.Add("Not found any result.")

        I_ENGLISH.Add("Preview")

        ' Stored as a lowercase fragment. Because matching needs the whole string, it is found
        ' only when passed on its own, not inside a longer sentence; capitalised input still
        ' matches.
        I_ENGLISH.Add("results found.")

        I_ENGLISH.Add("Search")
        I_ENGLISH.Add("Show presentation window always at start")
        I_ENGLISH.Add("Start")

        I_ENGLISH.Add("Thanks to this software developed by Galvaria Interactive you will can classify and organize all your tv shows collection easily.")
        I_ENGLISH.Add("This software is sold in only through the Envato Marketplaces.")
        I_ENGLISH.Add("To begin, click on the button below to add a television show.")
        I_ENGLISH.Add("TV Shows availables")

        I_ENGLISH.Add("Update content")
        I_ENGLISH.Add("Updates")

        I_ENGLISH.Add("Waiting..")
        I_ENGLISH.Add("Welcome to Galvaria TV Show Organizer.")

        'Nuevos (3.- 17 Febrero 2011) EDITOR DE ESTRUCTURA ----
        I_ENGLISH.Add("Seasons")
        I_ENGLISH.Add("Chapters")

        I_ENGLISH.Add("Add season/s")
        I_ENGLISH.Add("Move season down")
        I_ENGLISH.Add("Move season up")
        I_ENGLISH.Add("Add chapter/s")
        I_ENGLISH.Add("Edit season name")
        I_ENGLISH.Add("Delete season/s")
        I_ENGLISH.Add("Delete chapters")
        I_ENGLISH.Add("Save changes")
        I_ENGLISH.Add("Add season/s..")

        I_ENGLISH.Add("You can use comma ( , ) as separator to add various seasons at once..")
        I_ENGLISH.Add("You can use the syntax:  [ i-X ] for add a great quantity of seasons at once.")
        I_ENGLISH.Add("For example: 1-9 to add the first nine seasons.")

        ' Case is ignored when matching, so this key and "Season" earlier in the list compare
        ' equal, and the earlier position is the one the lookup stops at.
        I_ENGLISH.Add("SEASON")

        I_ENGLISH.Add("Already exists a SEASON with that name.")
        I_ENGLISH.Add("Already exists some SEASONS with the same name.")

        I_ENGLISH.Add("Add one or more CHAPTERS")
        I_ENGLISH.Add("Edit SEASON")

        'Nuevos 25 Febrero 2011
        I_ENGLISH.Add("Are you sure?")
        I_ENGLISH.Add("This operation is irreversible, are you sure?")
        I_ENGLISH.Add("You must restart the program for the changes to take effect.")

        'Nuevos 28 Febrero 2011
        I_ENGLISH.Add("Language")
        I_ENGLISH.Add("New version available. Do you want to continue?")
        I_ENGLISH.Add("You have the lastest version.")

        'Nuevos 3 Marzo 2011
        I_ENGLISH.Add("[Click] Delete season selected.")
        I_ENGLISH.Add("[Ctrl+Click] Delete all.")

        'Nuevos 3 Marzo 2011
        I_ENGLISH.Add("Update list..")
        I_ENGLISH.Add("If you have any suggestion or request, just click here.")
        I_ENGLISH.Add("Refresh")
        I_ENGLISH.Add("Close")

        'Nuevos 4 Marzo 2011
        I_ENGLISH.Add("View change log..")

        'Nuevos 5 Marzo 2011.
        I_ENGLISH.Add("Rate program..")
        I_ENGLISH.Add("Activate program..")
        I_ENGLISH.Add("Where is my purchase code ?")
        I_ENGLISH.Add("Activation")
        I_ENGLISH.Add("To activate this program, you'll need to enter the following data:")
        I_ENGLISH.Add("Please type here your Envato's Username:")
        I_ENGLISH.Add("Please type here your application purchase code:")
        I_ENGLISH.Add("Activate")
        I_ENGLISH.Add("Galvaria TV Show Organizer has been successfully activated.")
        I_ENGLISH.Add("You must type your Envato's Username.")
        I_ENGLISH.Add("You must type your application purchase code.")
        I_ENGLISH.Add("This purchase code has been revoked.")
        I_ENGLISH.Add("Username or purchase code are incorrect.")
        I_ENGLISH.Add("Unable to contact with official server.")
        I_ENGLISH.Add("No network connection.")
        I_ENGLISH.Add("Galvaria TV Show Organizer is not activated.")

        'NUEVO 6 Marzo 2011
        I_ENGLISH.Add("Hello. Welcome to Galvaria TV Show Organizer.")
        I_ENGLISH.Add("First of all. Thank you very much for purchase a license for this program.")
        I_ENGLISH.Add("Please, don't forget to rate this program at the CodeCanyon Website.")
        I_ENGLISH.Add("This only will take you a few seconds.")
        I_ENGLISH.Add("Thank you very much.")
        I_ENGLISH.Add("How to rate")
        I_ENGLISH.Add("Rate now")

        'Nuevo 7 Marzo 2011
        I_ENGLISH.Add("About..")
        I_ENGLISH.Add("Official WebSite")
        I_ENGLISH.Add("CodeCanyon Profile")
        I_ENGLISH.Add("Other Programs")

        'Nuevo 9 Marzo 2011
        I_ENGLISH.Add("Get Full Version")
        I_ENGLISH.Add("Get full version for only 5$")

        'Nuevo 16 Marzo 2011
        I_ENGLISH.Add("Demo shows number limit reached.")
        ' This sentence and the "titles." fragment below are separate keys, so each must be
        ' translated on its own. Any number placed between them stays outside the lookup.
        I_ENGLISH.Add("On this demo version you only can add a max of")
        I_ENGLISH.Add("titles.")
    End Sub

    ''' <summary>
    ''' Fills the translations so that the n-th Add here is the translation of the n-th Add in
    ''' CargarIdiomaEN. The section comments match block for block, which helps keep the counts
    ''' equal when entries are added.
    ''' </summary>
    Private Shared Sub CargarIdiomaES()

        ' Cleared for the same reason as the English list: repeated loading would otherwise append
        ' a second copy and push indexes out of step only on this side.
        I_ESPAÑOL.Clear()

        I_ESPAÑOL.Add("(Haz clic aquí para ver los detalles)")

        I_ESPAÑOL.Add("Actores (Galería)")
        I_ESPAÑOL.Add("Actores")

        I_ESPAÑOL.Add("Añadir Serie")

        I_ESPAÑOL.Add("Horrible")
        I_ESPAÑOL.Add("Mala")

        I_ESPAÑOL.Add("Banners")

        I_ESPAÑOL.Add("Capítulo")
        I_ESPAÑOL.Add("Capítulos")

        I_ESPAÑOL.Add("Buscando actualizaciones..")

        I_ESPAÑOL.Add("Configuración")

        ' Index 11, paired with "Decent"; the same text appears again at index 51, paired with
        ' "Regular".
        I_ESPAÑOL.Add("Regular")

        I_ESPAÑOL.Add("Borrando archivos")
        I_ESPAÑOL.Add("¿Deseas borrar todos los datos?")
        I_ESPAÑOL.Add("¿Deseas borrar la serie actual?")
        I_ESPAÑOL.Add("¿Deseas salir del programa?")
        I_ESPAÑOL.Add("¿Deseas actualizar también el contenido existente?")
        I_ESPAÑOL.Add("¿Deseas actualizar el contenido multimedia para el siguiente título:")

        I_ESPAÑOL.Add("Editar contenido")
        I_ESPAÑOL.Add("Editar portada")
        I_ESPAÑOL.Add("Editar sinopsis")
        I_ESPAÑOL.Add("Excellente")
        I_ESPAÑOL.Add("Salir del programa..")

        I_ESPAÑOL.Add("FanArt")

        I_ESPAÑOL.Add("Archivo no encontrado.")
        I_ESPAÑOL.Add("Archivo")

        I_ESPAÑOL.Add("Género")

        I_ESPAÑOL.Add("Buena")
        I_ESPAÑOL.Add("Genial")

        I_ESPAÑOL.Add("Ayuda")
        I_ESPAÑOL.Add("Ocultar detalles")

        I_ESPAÑOL.Add("Abobinable")
        I_ESPAÑOL.Add("Interesante")

        I_ESPAÑOL.Add("Introducción")

        I_ESPAÑOL.Add("Cargar directorio")
        I_ESPAÑOL.Add("Cargar esta serie..")

        I_ESPAÑOL.Add("Cargando actores")
        I_ESPAÑOL.Add("Cargando banners")
        I_ESPAÑOL.Add("Cargando contenido, por favor espera unos instantes..")
        I_ESPAÑOL.Add("Cargando fanart")
        I_ESPAÑOL.Add("Cargando posters")

        I_ESPAÑOL.Add("Nombre")

        I_ESPAÑOL.Add("Nueva versión disponible, haz clic aquí para más información.")
        I_ESPAÑOL.Add("No hay datos para el título actual.")
        I_ESPAÑOL.Add("No hay conexión.")
        I_ESPAÑOL.Add("No vista")
        I_ESPAÑOL.Add("Aviso")

        I_ESPAÑOL.Add("Mediocre")
        I_ESPAÑOL.Add("Posters")

        I_ESPAÑOL.Add("Puntuación")
        I_ESPAÑOL.Add("En espera")
        I_ESPAÑOL.Add("Regular")
        I_ESPAÑOL.Add("Borrar todo")

        I_ESPAÑOL.Add("Borrar")

        I_ESPAÑOL.Add("Temporada")
        I_ESPAÑOL.Add("Temporadas")
        I_ESPAÑOL.Add("Selecciona la imagen principal..")
        I_ESPAÑOL.Add("Selecciona un poster para la serie actual..")
        I_ESPAÑOL.Add("Fijar poster para esta serie")
        I_ESPAÑOL.Add("Ver detalles")
        I_ESPAÑOL.Add("Series")
        I_ESPAÑOL.Add("Fecha Inicial")

        I_ESPAÑOL.Add("El directorio actual es invalido.")
        I_ESPAÑOL.Add("La serie indicada ya existe.")
        I_ESPAÑOL.Add("No hay datos.")
        I_ESPAÑOL.Add("Se ha producido un error al realizar la operación.")
        I_ESPAÑOL.Add("Esta operación es irreversible, ¿Deseas continuar?")

        I_ESPAÑOL.Add("Título")

        I_ESPAÑOL.Add("Series")

        I_ESPAÑOL.Add("Imposible comprobar la versión actual.")
        I_ESPAÑOL.Add("Imposible contactar con el servidor oficial en este momento.")
        I_ESPAÑOL.Add("Imposible contactar con el servidor oficial.")
        I_ESPAÑOL.Add("Actualizar contenido")
        I_ESPAÑOL.Add("Actualizar programa..")

        I_ESPAÑOL.Add("Posters aleatorios")

        I_ESPAÑOL.Add("Muy buena")

        I_ESPAÑOL.Add("Atención")
        ' Index 77, the Spanish text returned for "You have the lastest version." wherever that
        ' key appears, since the lookup stops at its first position.
        I_ESPAÑOL.Add("Actualmente tienes la última versión.")

        I_ESPAÑOL.Add("Debes seleccionar una serie antes de continuar..")

        'Nuevos (2.- 16 Febrero 2011) INTERFAZ ----
        I_ESPAÑOL.Add("Aceptar")
        I_ESPAÑOL.Add("Añadir una serie a la colección")
        I_ESPAÑOL.Add("Autocargar la primera serie disponible")
        I_ESPAÑOL.Add("Cancelar")
        I_ESPAÑOL.Add("Comprobar actualizaciones al inicio")
        I_ESPAÑOL.Add("Configuración")
        I_ESPAÑOL.Add("Contenido a descargar")
        I_ESPAÑOL.Add("¿Deseas cancelar la descarga en curso?")
        I_ESPAÑOL.Add("Descargando actores")
        I_ESPAÑOL.Add("Descargando banners")
        I_ESPAÑOL.Add("Descargando fanart")
        I_ESPAÑOL.Add("Descargando posters")
        I_ESPAÑOL.Add("Editar sinopsis")
        I_ESPAÑOL.Add("Buscar serie..")
        I_ESPAÑOL.Add("General")
        I_ESPAÑOL.Add("Imagen")
        I_ESPAÑOL.Add("Conocido/a por")
        I_ESPAÑOL.Add("Cargar directorio")
        I_ESPAÑOL.Add("Más info..")
        I_ESPAÑOL.Add("No se ha encontrado ningún resultado.")
        I_ESPAÑOL.Add("Vista prévia")
        I_ESPAÑOL.Add("resultados encontrados.")
        I_ESPAÑOL.Add("Buscar")
        I_ESPAÑOL.Add("Mostrar ventana de presentación al inicio")
        I_ESPAÑOL.Add("Iniciar descarga")
        I_ESPAÑOL.Add("Gracias a este programa desarrollado por Galvaria Interactive podrás catalogar fácilmente toda tu colección de series de televisión.")
        I_ESPAÑOL.Add("Este software se distribuye exclusivamente a través de Envato Marketplaces.")
        I_ESPAÑOL.Add("Para comenzar haz clic en el siguiente botón para agregar una serie de televisión a la colección.")
        I_ESPAÑOL.Add("Series disponibles")
        I_ESPAÑOL.Add("Actualizar contenido")
        I_ESPAÑOL.Add("Actualizaciones")
        I_ESPAÑOL.Add("Esperando..")
        ' Last entry of the second block; it pairs with the English welcome line that ends the
        ' same block there.
        I_ESPAÑOL.Add("Bienvenido/a Galvaria TV Show Organizer.")

        'Nuevos (3.- 17 Febrero 2011) EDITOR DE ESTRUCTURA ----
        I_ESPAÑOL.Add("Temporadas")
        I_ESPAÑOL.Add("Capítulos")

        I_ESPAÑOL.Add("Añadir temporada/s")
        I_ESPAÑOL.Add("Bajar temporada")
        I_ESPAÑOL.Add("Subir temporada")
        I_ESPAÑOL.Add("Añadir capitulo/s")
        I_ESPAÑOL.Add("Editar temporada")
        I_ESPAÑOL.Add("Borrar temporada/s")
        I_ESPAÑOL.Add("Borrar capítulos")
        I_ESPAÑOL.Add("Guardar cambios")

        I_ESPAÑOL.Add("Añadir temporada/s..")

        I_ESPAÑOL.Add("Puedes utilizar una coma ( , ) para separar varias temporadas..")
        I_ESPAÑOL.Add("Puedes utilizar la sintaxis:  [ i-X ] para añadir un rango de temporadas de una vez.")
        I_ESPAÑOL.Add("Por ejemplo: 1-9 para añadir las primeras 9 temporadas.")

        I_ESPAÑOL.Add("TEMPORADA")

        I_ESPAÑOL.Add("Ya existe una TEMPORADA con ese nombre.")
        I_ESPAÑOL.Add("Ya exísten algunas TEMPORADAS con esos nombres.")

        I_ESPAÑOL.Add("Añadir uno o más CAPÍTULOS")
        I_ESPAÑOL.Add("Editar TEMPORADA")

        'Nuevos 25 Febrero 2011
        I_ESPAÑOL.Add("¿Estas seguro?")
        I_ESPAÑOL.Add("Esta operación es irreversible, ¿Estas seguro?")
        I_ESPAÑOL.Add("Se necesita reiniciar el programa para que los cambios surtan efecto.")

        'Nuevos 28 Febrero 2011
        I_ESPAÑOL.Add("Idioma")
        I_ESPAÑOL.Add("Nueva versión disponible, ¿Deseas continuar?")
        I_ESPAÑOL.Add("Actualmente dispones de la última versión.")

        'Nuevos 3 Marzo 2011
        I_ESPAÑOL.Add("[Click] Borrar la temporada actual.")
        I_ESPAÑOL.Add("[Ctrl+Click] Borrar todo.")

        'Nuevos 3 Marzo 2011
        I_ESPAÑOL.Add("Actualizar listado..")
        I_ESPAÑOL.Add("Si tienes alguna sugerencia, haz clic aquí.")
        I_ESPAÑOL.Add("Actualizar")
        I_ESPAÑOL.Add("Cerrar")

        'Nuevos 4 Marzo 2011
        I_ESPAÑOL.Add("Ver registro de cambios..")

        'Nuevos 5 Marzo 2011.
        I_ESPAÑOL.Add("Valorar programa..")
        I_ESPAÑOL.Add("Activar programa..")
        I_ESPAÑOL.Add("¿Dónde esta mi código de compra?")
        I_ESPAÑOL.Add("Activación")
        I_ESPAÑOL.Add("Para activar este programa introduce los siguientes datos:")
        I_ESPAÑOL.Add("Introduce a continuación tu nombre de usuario de Envato:")
        I_ESPAÑOL.Add("Introduce a continuación el código de compra:")
        I_ESPAÑOL.Add("Activar")
        I_ESPAÑOL.Add("Galvaria TV Show Organizer ha sido activado con éxito.")
        I_ESPAÑOL.Add("Debes introducir tu nombre de usuario de Envato.")
        I_ESPAÑOL.Add("Debes introducir el código de compra.")
        I_ESPAÑOL.Add("This purchase code has been revoked.")
        I_ESPAÑOL.Add("Los datos introducidos son incorrectos.")
        I_ESPAÑOL.Add("Imposible contactar con el servidor oficial.")
        I_ESPAÑOL.Add("No hay conexión a la red.")
        I_ESPAÑOL.Add("Galvaria TV Show Organizer no esta activado.")

        'Nuevo 6 Marzo 2011
        I_ESPAÑOL.Add("Hola. Bienvenido a Galvaria TV Show Organizer.")
        I_ESPAÑOL.Add("Antes de nada. Muchas gracias por comprar una licencia para este programa.")
        I_ESPAÑOL.Add("Por favor no olvides valorar el programa en la web de CodeCanyon.")
        I_ESPAÑOL.Add("Esto solo te llevará unos instantes.")
        I_ESPAÑOL.Add("Muchas gracias de nuevo.")
        I_ESPAÑOL.Add("Ayuda")
        I_ESPAÑOL.Add("Valorar ahora")

        'Nuevo 7 Marzo 2011
        I_ESPAÑOL.Add("Acerca de..")
        I_ESPAÑOL.Add("Web Oficial")
        I_ESPAÑOL.Add("Perfil CodeCanyon")
        I_ESPAÑOL.Add("Otros Programas")

        'Nuevo 9 Marzo 2011
        I_ESPAÑOL.Add("Versión Completa")
        I_ESPAÑOL.Add("Obtener versión completa por 5$")

        'Nuevo 16 Marzo 2011
        I_ESPAÑOL.Add("Se ha alcanzado el número máximo de títulos para esta versión.")
        ' The sentence and fragment at the end of this list mirror the last two English entries,
        ' so both lists end with the same number of items.
        I_ESPAÑOL.Add("En esta demostración solo pueden agregarse un máximo de")
        I_ESPAÑOL.Add("títulos.")
    End Sub

End Class
