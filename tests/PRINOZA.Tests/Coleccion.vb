' Adding, updating and reading shows through the TV database stand-in.
<Collection("Programa")>
Public Class Coleccion
    Public Sub New()
        IniciarServidor()
        VaciarPrograma()
        SinDialogosDeInicio()
    End Sub

    ''' <summary>
    ''' The trailing backslash lets callers append a file or folder name directly, as in
    ''' Carpeta(...) &amp; "data.ini".
    ''' </summary>
    Private Shared Function Carpeta(ByVal id As String, ByVal titulo As String) As String
        Return general.d_series & general.getFolderSerie(id, titulo) & "\"
    End Function

    <Fact>
    Public Sub AnadirSerieGuardaSusDatosYSuContenidoYLaLista()
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            AnadirSerie(m, "night")
            Assert.Equal(1, m.lista_series.Rows.Count)
            Assert.Equal("The Night Harbor", m.lista_series.Item(m.ctitulo.Index, 0).Value)
            Assert.Equal("Drama Mystery", m.lista_series.Item(m.cgenero.Index, 0).Value)
            Assert.Equal("003", m.lista_series.Item(m.ctemporadas.Index, 0).Value)
            Assert.Equal("2004.09.22", m.lista_series.Item(m.cinicio.Index, 0).Value)
            Dim d As String = Carpeta("80101", "The Night Harbor")
            Assert.Contains("TEMPORADAS=003", File.ReadAllText(d & "data.ini"))
            Assert.StartsWith("A harbor town keeps its secrets", File.ReadAllText(d & "synopsis.ini"))
            Assert.True(File.Exists(d & "main_picture.jpg"))
            Assert.Equal({3, 2, 2, 2}, {Imagenes(d & "posters"), Imagenes(d & "banners"), Imagenes(d & "fanart"), Imagenes(d & "actors")})
            Assert.Equal(2, m.lista_actores1.Rows.Count)
            Assert.StartsWith("A harbor town", m.sinopsis.Text)
            CerrarPrograma(m)
        End Using
        ' Start pressed during the download window's countdown: the countdown ticks no more.
        Dim cuenta As New List(Of String)
        ' The Tick handler is only added once the download window is seen, so it counts ticks
        ' after Start; "running" is recorded if the timer is still enabled right after Start, and
        ' the test wants neither.
        Dim empezar As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is downloader Then Return False
                Dim w As downloader = CType(f, downloader)
                AddHandler w.tcontrol.Tick, Sub() cuenta.Add("tick")
                Pulsar(w.btnStart)
                If w.tcontrol.Enabled Then cuenta.Add("running")
                Return True
            End Function
        ' The actions serve once each, in order, and each one only takes its own window type:
        ' Buscar takes the search window, empezar takes the download window.
        Using g As New Guion(Buscar("desert"), empezar)
            Dim m As main = AbrirPrograma(g)
            Pulsar(m.cbAddSerie)
            Assert.Contains("downloader", g.Ventanas)
            Assert.Empty(cuenta)
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub BusquedaEnEspanolListaVariasYTraeLaSinopsisEnEspanol()
        Dim vistos As New List(Of String)
        ' Row 1 of the results and language index 1; vistos collects the listed titles and then
        ' any notice text, giving the three entries checked below.
        Using g As New Guion(Buscar("harbor", 1, 1, vistos))
            Dim m As main = AbrirPrograma(g)
            Pulsar(m.cbAddSerie)
            Assert.Equal({"The Night Harbor", "Harbor Lights", "2 results found."}, vistos.ToArray())
            Assert.StartsWith("Dos fareros", File.ReadAllText(Carpeta("80103", "Harbor Lights") & "synopsis.ini"))
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub AvisosAlBuscarYAlAnadir()
        Dim vistos As New List(Of String)
        ' Both searches cancel after searching (row -1); the empty term leaves no title and no
        ' notice, so only the second search adds to vistos.
        Using g As New Guion(Buscar("", -1, 0, vistos), Buscar("zzz", -1, 0, vistos))
            Dim m As main = AbrirPrograma(g)
            Pulsar(m.cbAddSerie)
            Pulsar(m.cbAddSerie)
            ' An empty term searches nothing; a term with no hit says so.
            Assert.Equal({"Not found any result."}, vistos.ToArray())
            AnadirSerie(m, "desert")
            ' The second add runs its own Guion while g's timer also runs, so the "already exists"
            ' box may be answered by either one; both message lists are searched.
            Assert.Contains("The TV Show selected already exists.", AnadirSerie(m, "desert").Mensajes.Concat(g.Mensajes))
            CerrarPrograma(m)
        End Using
        ' Five hand-made show folders (ids 901 to 905) plus Desert Kings give the six rows
        ' expected after the restart.
        For i As Integer = 1 To 5
            CrearSerie(CStr(900 + i), "Hand Show " & i)
        Next
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            Assert.Equal(6, m.lista_series.Rows.Count)
            Pulsar(m.cbAddSerie)
            ' The limit message is the first box shown, and the search window never opens.
            Assert.Contains("Demo shows number limit reached.", g.Mensajes(0))
            Assert.DoesNotContain("buscador", g.Ventanas)
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub ActualizarContenidoConYSinSobrescribir()
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' Row 1 of the "orbit" results is the show whose folder is built below.
            AnadirSerie(m, "orbit", 1)
            ' After a restart the show's link is the one the collection's folder gives.
            CerrarPrograma(m)
            m = AbrirPrograma(g)
            Dim d As String = Carpeta("80107", "Orbit Station Nine")
            File.Copy(d & "main_picture.jpg", d & "posters\extra.jpg")
            ' Keys are fragments of the box's text and values are the button to press; a box
            ' matching no key gets OK, or No where there is no OK.
            g.Respuestas("Do you want to update the multimedia content for:") = "Yes"
            g.Respuestas("Do you want to update also the existing content?") = "No"
            m.ROWSERIE = 0
            Pulsar(m.btnUpdateMultimedia)
            ' Without overwriting, extra.jpg stays beside the 2 posters: 3 files.
            Assert.Equal(3, Imagenes(d & "posters"))
            Assert.Equal("Science Fiction Comedy", m.lista_series.Item(m.cgenero.Index, 0).Value)
            Assert.Contains("GENERO=Science Fiction Comedy", File.ReadAllText(d & "data.ini"))
            g.Respuestas("Do you want to update also the existing content?") = "Yes"
            Pulsar(m.btnUpdateMultimedia)
            Assert.False(File.Exists(d & "posters\extra.jpg"))
            ' With overwriting, the existing content is replaced, so extra.jpg is gone and the 2
            ' posters remain.
            Assert.Equal(2, Imagenes(d & "posters"))
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub TrasAnadirActualizarContenidoPreguntaPorLaSerieMostrada()
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            AnadirSerie(m, "harbor", 1)
            ' The new show sorts before the one already listed.
            AnadirSerie(m, "desert")
            ' No row is chosen by hand, so the question names whichever show the window shows
            ' after the second add; the assert expects Desert Kings.
            Pulsar(m.btnUpdateMultimedia)
            Assert.Equal("Do you want to update the multimedia content for: Desert Kings?", g.Mensajes.Last())
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub VentanaDelActorConDosSeriesSigueAlPapelElegido()
        Dim vistos As New List(Of String)
        Dim elegir As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is visor_actores Then Return False
                Dim v As visor_actores = CType(f, visor_actores)
                ' Choosing role 1 and then role 0 must move the series box to match; then choosing
                ' series 1 must move the role box back.
                For Each i As Integer In {1, 0}
                    v.roles.SelectedIndex = i
                    vistos.Add(v.series.Text & "|" & v.dSERIE.Text & "|" & v.dROLE.Text)
                Next
                v.series.SelectedIndex = 1
                vistos.Add(v.roles.Text & "|" & v.dSERIE.Text & "|" & v.dROLE.Text)
                v.Close()
                Return True
            End Function
        ' One actor plays in two shows.
        Dim datos As String() = File.ReadAllLines(DatosServidor)
        Dim otros As New List(Of String)(datos)
        otros.Insert(otros.FindIndex(Function(l) l.StartsWith("ACTOR=Elena Voss")) + 1, "ACTOR=Ray Duarte|Harbor Pilot|nm9100006|51006|Dust Road")
        File.WriteAllLines(DatosServidor, otros)
        Try
            Using g As New Guion(elegir)
                Dim m As main = AbrirPrograma(g)
                AnadirSerie(m, "harbor", 1)
                AnadirSerie(m, "desert")
                ' The actor's row is looked up by name, since the order of the actor grid is not
                ' fixed by this test.
                For i As Integer = 0 To m.lista_actores1.Rows.Count - 1
                    If m.lista_actores1(m.cactors1name.Index, i).Value = "Ray Duarte" Then m.ROWACTOR1 = i
                Next
                m.detallesActor1()
                CerrarPrograma(m)
            End Using
        Finally
            ' Restores the shared data file even when the test fails, so later tests see the
            ' original actors.
            File.WriteAllLines(DatosServidor, datos)
        End Try
        ' Asserted after the Using, so the program is already closed and the data restored when a
        ' mismatch throws.
        Assert.Equal({"Desert Kings|Desert Kings|Sheriff Tom Vance", "Harbor Lights|Harbor Lights|Harbor Pilot", "Sheriff Tom Vance|Desert Kings|Sheriff Tom Vance"}, vistos.ToArray())
    End Sub

    <Fact>
    Public Sub SoloPostersSegunLaConfiguracion()
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' With actors, banners and fan art turned off, only posters are fetched: 3, 0, 0, 0.
            general.panelCFG.OPTION_DOWNLOAD_ACTORS.Checked = False
            general.panelCFG.OPTION_DOWNLOAD_BANNERS.Checked = False
            general.panelCFG.OPTION_DOWNLOAD_FANART.Checked = False
            AnadirSerie(m, "kings", 1)
            Dim d As String = Carpeta("80105", "Kings Of The North")
            Assert.Equal({3, 0, 0, 0}, {Imagenes(d & "posters"), Imagenes(d & "banners"), Imagenes(d & "fanart"), Imagenes(d & "actors")})
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub VentanaDelActorConocidoPorYEnlaces()
        Dim conocidos As New List(Of String)
        ' The known-for list fills after the window opens, so the action waits up to 20 seconds
        ' for it; the action is given twice because each one serves only one window.
        Dim verActor As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is visor_actores Then Return False
                Dim v As visor_actores = CType(f, visor_actores)
                Esperar(Function() v.cActorKnown.Items.Count > 0)
                conocidos.AddRange(v.cActorKnown.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                v.Close()
                Return True
            End Function
        Dim guardado As String
        Using g As New Guion(verActor, verActor)
            Dim m As main = AbrirPrograma(g)
            AnadirSerie(m, "silent")
            m.ROWACTOR1 = 0
            m.detallesActor1()
            ' A second opening shows the posters kept from the first, not fetched again.
            guardado = Directory.GetFiles(general.d_actores, "*.jpg", SearchOption.AllDirectories).First(Function(f) f.Contains("KnownFor"))
            File.SetLastWriteTime(guardado, New Date(2000, 1, 1))
            m.detallesActor1()
            CerrarPrograma(m)
        End Using
        Assert.Equal(New Date(2000, 1, 1), File.GetLastWriteTime(guardado))
        ' The first opening's three titles are compared sorted; the second opening must list the
        ' same titles in the same order.
        Assert.Equal({"DEEP FIELD", "LAST SIGNAL", "SILENT ORBIT"}, conocidos.Take(3).OrderBy(Function(c) c).ToArray())
        Assert.Equal(conocidos.Take(3), conocidos.Skip(3))
        Assert.Equal("http://www.imdb.com/name/nm9100009/", general.getLinkIMDB("Noor Aziz"))
        Assert.Equal("http://www.themoviedb.org/person/51009-noor-aziz", general.getLinkMOVIEDB("Noor Aziz"))
        ' A name the search does not find gives an IMDb find address, with the space written as
        ' "+".
        Assert.Equal("http://www.imdb.com/find?q=Nobody+Known", general.getLinkIMDB("Nobody Known"))
    End Sub

    <Fact>
    Public Sub ActualizarProgramaContraLaVersionDelFabricante()
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            Dim cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            Try
                ' The vendor's "1.1" is read the same where the decimal separator is a comma.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
                m.m3d.PerformClick()
                ' The culture is restored right after the click, so only the version check runs
                ' under es-ES.
                Threading.Thread.CurrentThread.CurrentCulture = cultura
                Assert.Equal("You have the lastest version.", g.Mensajes.Last())
                ' A higher vendor version brings the new-version question, answered No; the Tag of
                ' version_azul is expected to become "1".
                CambiarDato("VERSION=", "1.2")
                g.Respuestas("New version available") = "No"
                m.m3d.PerformClick()
                Assert.Equal("New version available. Do you want to continue?", g.Mensajes.Last())
                Assert.Equal("1", m.version_azul.Tag)
                ' A version that cannot be read is reported as the server being unreachable.
                CambiarDato("VERSION=", "unreadable")
                m.m3d.PerformClick()
                Assert.Equal("Unable to contact with the server.", g.Mensajes.Last())
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = cultura
                ' Resets the shared data file, so later tests see the vendor version again as the
                ' one this test started with.
                CambiarDato("VERSION=", "1.1")
                CerrarPrograma(m)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ReglasDeLosLectoresDePaginas()
        ' The main window is built but never shown; only its page parsers are used, and it is
        ' disposed at the end.
        Dim m As main = NuevoMain()
        Dim td As general.t_datos = m.getDatos("Desert Kings", "Western, Action", "http://thetvdb.com/index.php?tab=series&id=80104&lid=7")
        ' The id comes back padded to seven digits, and the comma in the genre is dropped:
        ' "Western, Action" becomes "Western Action".
        Assert.Equal({"0080104", "1998.01.08", "004", "Western Action"}, {td._0_ID, td._7_INICIO, td._4_TEMPORADAS, td._2_GENERO})
        Assert.Equal({"http://thetvdb.com/banners/graphical/80104-g1.jpg", "http://thetvdb.com/banners/graphical/80104-g2.jpg"}, td._BANNERS.Cast(Of String).ToArray())
        ' Actor names come back in lower case, and roles with only the first letter capitalised.
        Assert.Equal({"ray duarte"}, CType(td._ACTORES(0), ArrayList).Cast(Of String).ToArray())
        Assert.Equal({"Sheriff tom vance"}, CType(td._ACTORES(1), ArrayList).Cast(Of String).ToArray())
        ' An id the database does not know gives no content.
        Dim nada As general.t_datos = m.getDatos("None", "Drama", "http://thetvdb.com/index.php?tab=series&id=99999&lid=7")
        Assert.Equal("", nada._8_DESCRIPCION)
        Assert.Null(nada._BANNERS)
        ' The search page: a genre list becomes "A, B", the Spanish links carry lid 16.
        Dim b As New buscador
        Dim lista As ArrayList = b.getTitulos(general.getSourceTVDB("orbit", "es"))
        Assert.Equal({"Science-Fiction", "Science-Fiction, Comedy"}, CType(lista(1), ArrayList).Cast(Of String).ToArray())
        ' The links on the search page carry lid=16 when the search is made in Spanish ("es").
        Assert.Equal("http://thetvdb.com/index.php?tab=series&id=80106&lid=16", CType(lista(2), ArrayList)(0))
        ' A show with no genre listed stays in the results.
        lista = b.getTitulos("<h1>Results - 1 series</h1>" & vbLf & "<tr><td class='odd'>1</td><td class='odd'><a href='/index.php?tab=series&amp;id=7'>Bare Show</a></td><td class='odd'>" & vbLf & "<div class='footer'>")
        Assert.Equal({"Bare Show"}, CType(lista(0), ArrayList).Cast(Of String).ToArray())
        m.Dispose()
    End Sub
End Class
