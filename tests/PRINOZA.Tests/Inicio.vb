' Start of the program: licence agreement, splash, main window and the parts joined to the start.
<Collection("Programa")>
Public Class Inicio
    ''' <summary>
    ''' SinDialogosDeInicio is not called here, unlike in the other test classes. Tests that need it
    ''' call it themselves.
    ''' </summary>
    Public Sub New()
        IniciarServidor()
        VaciarPrograma()
    End Sub

    <Fact>
    Public Sub PrimerInicioAceptaLicenciaYListaLasSeriesOrdenadas()
        ' Removing the licence file makes this run a first start.
        If File.Exists(general.f_licencia) Then File.Delete(general.f_licencia)
        ' Zeta is created before Alpha, so Alpha appearing first proves the list is sorted by
        ' title.
        CrearSerie("123", "Zeta Show", "Comedy", "Zeta synopsis.")
        CrearSerie("124", "Alpha Show", "Drama", "Alpha synopsis.")
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' The licence window appears first and the splash second.
            Assert.Equal({"license", "logo"}, g.Ventanas.Take(2).ToArray())
            Assert.True(File.Exists(general.f_licencia))
            Assert.Equal(2, m.lista_series.Rows.Count)
            Assert.Equal("Alpha Show", m.lista_series.Item(m.ctitulo.Index, 0).Value)
            Assert.Equal("Zeta Show", m.lista_series.Item(m.ctitulo.Index, 1).Value)
            Assert.Contains("Alpha Show", m.HEADER_SHOW.Text)
            ' The stored "Alpha synopsis." is displayed as "Alpha synopsis ", with a space where
            ' the period was.
            Assert.Equal("Alpha synopsis ", m.sinopsis.Text)
            CerrarPrograma(m)
        End Using
        ' A second start goes straight to the splash. From a details tab other than Introduction, a
        ' click on a show selects it and "Load this TV Show.." loads it.
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            Assert.Equal("logo", g.Ventanas(0))
            m.TBC2.SelectedIndex = m.tpPOSTERS_index
            ' On the posters tab, clicking row 1 only selects Zeta Show: noPoster shows its name,
            ' and the show is loaded only after btnLoadSerie.
            ClicEnFila(m.lista_series, 1)
            Assert.Equal("Zeta Show", m.noPoster.Text)
            Pulsar(m.btnLoadSerie)
            Assert.Contains("Zeta Show", m.HEADER_SHOW.Text)
            Assert.Equal("Zeta synopsis ", m.sinopsis.Text)
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub LicenciaSoloSeAceptaTrasElegirAceptarYRechazarlaNoLaGuarda()
        Dim l As New license
        l.Show()
        ' btn1 is enabled only while RadioButton1 is checked, and checking RadioButton2 disables
        ' it again.
        Assert.False(l.btn1.Enabled)
        l.RadioButton1.Checked = True
        Assert.True(l.btn1.Enabled)
        l.RadioButton2.Checked = True
        Assert.False(l.btn1.Enabled)
        Pulsar(l.btn2)
        Assert.Equal(DialogResult.Cancel, l.DialogResult)
        l.Dispose()

        If File.Exists(general.f_licencia) Then File.Delete(general.f_licencia)
        ' AndAlso stops at the type test, so Pulsa runs only on the licence form, and the handler
        ' returns its result.
        Using g As New Guion(Function(f) TypeOf f Is license AndAlso Guion.Pulsa(CType(f, license).btn2))
            Dim m As main = NuevoMain()
            Assert.False(m.LICENCIA_ACEPTADA)
            Assert.False(File.Exists(general.f_licencia))
            ' With the licence refused, the splash never opens and no licence file is written.
            Assert.DoesNotContain("logo", g.Ventanas)
            m.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub SalirConSiGuardaLasValoracionesSinVolverACargar()
        Dim d As String = CrearSerie("123", "Zeta Show")
        ' bloqueada is Alpha Show's data.ini. Alpha sorts first, so row 1 of the grid is Zeta
        ' Show.
        Dim bloqueada As String = Path.Combine(CrearSerie("124", "Alpha Show"), "data.ini")
        SinDialogosDeInicio()
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            m.lista_series.Item(m.cnota.Index, 1).Value = "08 - Very Good"
            ' Without Rated.ini a load would ask for a rating; exiting must not load again.
            File.Delete(general.f_rate_file)
            g.Respuestas("Do you want to exit?") = "Yes"
            ' File > Exit.. ends by handing the vendor's page to the desktop, which Mono refuses.
            ' The first show's data.ini is held open elsewhere: its save fails and is reported (Mono
            ' empties the file as it refuses it), and the next show is still saved.
            Using New FileStream(bloqueada, FileMode.Open, FileAccess.Read, FileShare.Read)
                m.m1b.PerformClick()
            End Using
            ' In the program Mono raises Load again when the exit recreates the window, and
            ' Application.Exit raises FormClosing; here they are raised the same way.
            GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {EventArgs.Empty})
            GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)})
            ' The three messages come from the confirmation, the failed save and the refused page.
            Assert.Equal({"Do you want to exit?", "There was an error while performing the operation.", "Cannot find the specified file"}, g.Mensajes.ToArray())
            ' No rate window means the exit did not load the shows again.
            Assert.DoesNotContain("rate", g.Ventanas)
            Assert.Contains("NOTA=08 - Very Good", File.ReadAllText(Path.Combine(d, "data.ini")))
            CerrarPrograma(m)
        End Using
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' The second start looks Zeta Show up by title and finds the rating that was saved on
            ' exit.
            Assert.Equal("08 - Very Good", m.lista_series.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(m.ctitulo.Index).Value) = "Zeta Show").Cells(m.cnota.Index).Value)
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub ConfiguracionElegidaSeGuardaAlSalirYSeLeeAlIniciar()
        CrearSerie("123", "Zeta Show")
        Dim elegir = Sub(r As RadioButton)
                         r.Checked = True
                         ' Setting Checked raises no MouseClick, so the protected OnMouseClick is
                         ' invoked by reflection to give the radio button the click a user would.
                         GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(r, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                     End Sub
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            m.m2.PerformClick()
            Dim p As configuration = general.panelCFG
            Dim contenido = Function() {p.OPTION_DOWNLOAD_ACTORS.Checked, p.OPTION_DOWNLOAD_BANNERS.Checked, p.OPTION_DOWNLOAD_FANART.Checked, p.OPTION_DOWNLOAD_POSTERS.Checked}
            ' The four content boxes are never all off: clearing the last one turns all four on.
            For Each c As CheckBox In {p.OPTION_DOWNLOAD_ACTORS, p.OPTION_DOWNLOAD_BANNERS, p.OPTION_DOWNLOAD_FANART}
                Pulsar(c)
            Next
            ' Clearing actors, banners and fan art leaves only posters checked.
            Assert.Equal({False, False, False, True}, contenido())
            Pulsar(p.OPTION_DOWNLOAD_POSTERS)
            Assert.Equal({True, True, True, True}, contenido())
            ' From all four checked, banners and auto-update are cleared. The second start then
            ' reads back True, False, True, True, False.
            Pulsar(p.OPTION_DOWNLOAD_BANNERS)
            Pulsar(p.OPTION_AUTOUPDATE)
            ' A language chosen is written to idioma.ini; Automatic removes it. Each asks for a restart.
            elegir(p.idioma_ES)
            Assert.Equal("ES", File.ReadAllText(idioma.f_forzar_idioma).Trim())
            elegir(p.idioma_AUTO)
            Assert.False(File.Exists(idioma.f_forzar_idioma))
            ' The two messages are one restart request for each language change.
            Assert.Equal(2, g.Mensajes.Count)
            g.Respuestas("Do you want to exit?") = "Yes"
            m.m1b.PerformClick()
            Assert.Contains("DOWNLOAD_BANNERS=0", File.ReadAllLines(general.f_config))
            CerrarPrograma(m)
        End Using
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            Dim p As configuration = general.panelCFG
            Assert.Equal({True, False, True, True, False}, {p.OPTION_DOWNLOAD_ACTORS.Checked, p.OPTION_DOWNLOAD_BANNERS.Checked, p.OPTION_DOWNLOAD_FANART.Checked, p.OPTION_DOWNLOAD_POSTERS.Checked, p.OPTION_AUTOUPDATE.Checked})
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub InterfazEnEspanolConElIdiomaElegido()
        ' Finally restores AUTO so that later tests do not start in Spanish.
        idioma.forzarIdiomaInterfaz("ES")
        Try
            ' As My.MyApplication does at start.
            idioma.cargarIdiomaSistema()
            Using g As New Guion
                Dim m As main = AbrirPrograma(g)
                ' I_ENGLISH and I_ESPAÑOL are read as parallel lists: the English text's index
                ' picks its Spanish text.
                Dim espanol = Function(texto As String) CStr(idioma.I_ESPAÑOL(idioma.I_ENGLISH.IndexOf(texto)))
                Assert.Equal({espanol("Add a TV Show"), espanol("Remove All"), espanol("Exit.."), espanol("Update list..")}, {m.cbAddSerie.GlowText, m.btnRemove2.GlowText, m.m1b.Text, m.m1a.Text})
                ' Guards against the Spanish lookup returning the English text itself.
                Assert.NotEqual("Add a TV Show", m.cbAddSerie.GlowText)
                CerrarPrograma(m)
            End Using
        Finally
            idioma.forzarIdiomaInterfaz("AUTO")
        End Try
    End Sub

    <Fact>
    Public Sub ValoracionYRegistroDeCambiosUnaVezPorVersion()
        Using g As New Guion
            CerrarPrograma(AbrirPrograma(g))
            ' The first start shows the rating window and then the change log, and writes
            ' f_log_control.
            Assert.Equal({"rate", "changelog"}, g.Ventanas.Where(Function(v) v = "rate" Or v = "changelog").ToArray())
            Assert.True(File.Exists(general.f_log_control))
        End Using
        Using g As New Guion
            CerrarPrograma(AbrirPrograma(g))
            ' On the second start the rating window appears again but the change log does not.
            Assert.Contains("rate", g.Ventanas)
            Assert.DoesNotContain("changelog", g.Ventanas)
        End Using
    End Sub

    <Fact>
    Public Sub ComprobacionDeVersionAlInicioSoloConLaOpcion()
        File.WriteAllText(general.f_config, "AUTOUPDATE=0" & vbCrLf)
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' With AUTOUPDATE=0 the test waits 1.5 seconds and pumps messages so that a check, if
            ' one ran, could show a label.
            Threading.Thread.Sleep(1500)
            Application.DoEvents()
            Assert.False(m.version_verde.Visible Or m.version_amarillo.Visible)
            CerrarPrograma(m)
        End Using
        File.WriteAllText(general.f_config, "AUTOUPDATE=1" & vbCrLf)
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' Esperar must return True once the green label gets text.
            Assert.True(Esperar(Function() m.version_verde.Text <> ""))
            Assert.Equal("You have the lastest version.", m.version_verde.Text)
            CerrarPrograma(m)
        End Using
    End Sub
End Class
