' Main window of a TV show organizer: it handles the license prompt, startup loading, option
' persistence and a single controlled shutdown. The constructor creates panelCFG, builds the UI,
' decides LICENCIA_ACEPTADA and translates captions. Load then reads settings into panelCFG, may
' start the updater, caches tab indices and fills the show list through cargarDatos, or calls
' salir if the license was refused. Settings round-trip through a text file of KEY=0/1 lines:
' guardarConfiguracion writes them and cargarConfiguracion reads them, both through panelCFG's
' checkboxes. Every close path ends in salir, and SALIDA_AUTORIZADA keeps its work from running
' twice.
Imports System.IO
Imports PhoenixCtrls
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Net.Sockets
Imports System.Text

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "VARIABLES"
    ''' <summary>
    ''' Cleared together with lista_series in vaciarCampos, so after a reload it starts empty
    ''' alongside the grid.
    ''' </summary>
    Public ID_AÑADIDAS As New ArrayList
    ''' <summary>
    ''' Row markers start at -1, outside the range of valid grid row indices, which start at 0.
    ''' </summary>
    Public ROWSERIE As Integer = -1
    Public ROWTEMPORADA As Integer = -1
    Public ROWCAPITULO As Integer = -1
    Public ROWACTOR1 As Integer = -1
    Public ROWACTOR2 As Integer = -1

    ''' <summary>
    ''' Stay -1 until inicializarIndices runs during Load, and become -1 again for any page not in
    ''' TBC2, because that is what TabPages.IndexOf returns then.
    ''' </summary>
    Public tpSYNOPSIS_index As Integer = -1
    Public tpCHAPTERS_index As Integer = -1
    Public tpACTORS_index As Integer = -1
    Public tpBANNERS_index As Integer = -1
    Public tpFANART_index As Integer = -1
    Public tpPOSTERS_index As Integer = -1
    Public tpACTORS_IMGS_index As Integer = -1

    Public last_d_banners As String = ""
    Public last_d_fanart As String = ""
    Public last_d_posters As String = ""
    Public last_d_actors As String = ""

    Public last_main_picture As String = ""
    Public CURRENT_SHOW As String = ""
    Public CURRENT_DIR As String = ""

    'CONTENEDORES PRINCIPALES
    Public rutas_banners As New ArrayList
    Public rutas_fanart As New ArrayList
    Public rutas_posters As New ArrayList
    Public rutas_actors As New ArrayList

    Public contador_banners As Integer = 0
    Public contador_fanart As Integer = 0
    Public contador_posters As Integer = 0
    Public contador_actors As Integer = 0

    ''' <summary>
    ''' Set only by salir. Once True, salir and main_Load return at once and FormClosing stops
    ''' asking the user.
    ''' </summary>
    Public SALIDA_AUTORIZADA As Boolean = False
    ''' <summary>
    ''' True when the license file already exists or the license dialog returns OK. When False, Load
    ''' calls salir instead of loading data, and the logo is not shown.
    ''' </summary>
    Public LICENCIA_ACEPTADA As Boolean = False

    Public IMDB_button_active As Boolean = False
    ''' <summary>
    ''' Set once the first cargarDatos in Load finishes; the code here never sets it back to False.
    ''' </summary>
    Public PROGRAMA_CARGA_INICIAL As Boolean = False
#End Region

    Public Sub New()
        ' panelCFG must exist before any settings method runs, because defaultConfiguracion,
        ' cargarConfiguracion and guardarConfiguracion all read or write its checkboxes directly.
        panelCFG = New configuration
        InitializeComponent()

        crearDirs()
        Me.Text = "Galvaria TV Show Organizer (v." + version_actual_s + ") (##DEMO VERSION##)"
        lista_capitulos.Tag = "0"

        ' The file's existence is the only proof of acceptance; its contents are never read back.
        If Not My.Computer.FileSystem.FileExists(f_licencia) Then
            Dim licencia As New license
            If licencia.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                LICENCIA_ACEPTADA = True

                ' A failed write is swallowed: acceptance then lasts for this session only, and
                ' the dialog appears again on the next start because the file is still missing.
                Try
                    Dim fLic As New StreamWriter(f_licencia, False, System.Text.Encoding.Default)
                    fLic.WriteLine("Licensed accepted at: " & Date.Now)
                    fLic.Close()
                Catch ex As Exception

                End Try

            Else
                ' The constructor still finishes building the UI; shutdown happens later, in
                ' main_Load.
                LICENCIA_ACEPTADA = False
            End If
        Else
            LICENCIA_ACEPTADA = True
        End If

        Me.details("on")
        panel_estado_main.Dock = DockStyle.Fill
        sinopsis.Text = ""
        Me.traducirLOCAL()

        ' Modal, so the splash blocks until closed before the main form is shown.
        If LICENCIA_ACEPTADA Then
            Dim p As New logo
            p.ShowDialog()
        End If
    End Sub

    Private Sub main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' An exit already authorised by salir closes without asking, and salir returns at once.
        ' Otherwise the close is cancelled unless the user answers Yes.
        If SALIDA_AUTORIZADA Then
            Me.salir()
        Else
            If Me.quieres_salir() Then
                Me.salir()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' With MsgBoxStyle.YesNo the answer is Yes or No, and only Yes returns True.
    ''' </summary>
    Public Function quieres_salir() As Boolean
        If MsgBox(idioma.traducir("Do you want to exit?"), MsgBoxStyle.YesNo, idioma.traducir("Notice")) = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs from the constructor after InitializeComponent. A new control caption gets translated
    ''' only if a line is added here.
    ''' </summary>
    Public Sub traducirLOCAL()
        idioma.traducirGUI(Me.cbFull.GlowText)
        idioma.traducirGUI(Me.lnkFull.Text)
        idioma.traducirGUI(Me.m1.Text)
        idioma.traducirGUI(Me.m1a.Text)
        idioma.traducirGUI(Me.m1b.Text)
        idioma.traducirGUI(Me.m2.Text)
        idioma.traducirGUI(Me.m3.Text)
        idioma.traducirGUI(Me.m3a.Text)
        idioma.traducirGUI(Me.m3b.Text)
        idioma.traducirGUI(Me.m3c.Text)
        idioma.traducirGUI(Me.m3d.Text)
        idioma.traducirGUI(Me.m3e.Text)
        idioma.traducirGUI(Me.tp11.Text)
        idioma.traducirGUI(Me.tp12.Text)
        idioma.traducirGUI(Me.estado.Text)
        idioma.traducirGUI(Me.version_azul.Text)
        idioma.traducirGUI(Me.CARGA1.Text)
        idioma.traducirGUI(Me.CARGA2.Text)
        idioma.traducirGUI(Me.CARGA3.Text)
        idioma.traducirGUI(Me.CARGA4.Text)
        idioma.traducirGUI(Me.CARGA5.Text)
        idioma.traducirGUI(Me.tpSYNOPSIS.Text)
        idioma.traducirGUI(Me.tpCHAPTERS.Text)
        idioma.traducirGUI(Me.tpACTORS.Text)
        idioma.traducirGUI(Me.tpACTORSIMG.Text)
        idioma.traducirGUI(Me.tpBANNERS.Text)
        idioma.traducirGUI(Me.tpPOSTERS.Text)
        idioma.traducirGUI(Me.tpFANART.Text)
        idioma.traducirGUI(Me.ctitulo.HeaderText)
        idioma.traducirGUI(Me.cnota.HeaderText)
        idioma.traducirGUI(Me.cgenero.HeaderText)
        idioma.traducirGUI(Me.ctemporadas.HeaderText)
        idioma.traducirGUI(Me.cinicio.HeaderText)
        idioma.traducirGUI(Me.cactors1name.HeaderText)
        idioma.traducirGUI(Me.cactors1show.HeaderText)
        idioma.traducirGUI(Me.cactors1role.HeaderText)
        idioma.traducirGUI(Me.cactors2name.HeaderText)
        idioma.traducirGUI(Me.cactors2role.HeaderText)
        idioma.traducirGUI(Me.cseason.HeaderText)
        idioma.traducirGUI(Me.cchapter.HeaderText)
        idioma.traducirGUI(Me.btnRemove1.GlowText)
        idioma.traducirGUI(Me.btnRemove2.GlowText)
        idioma.traducirGUI(Me.btnUpdateMultimedia.GlowText)
        idioma.traducirGUI(Me.cbAddSerie.GlowText)
        idioma.traducirGUI(Me.btnForzarPoster.GlowText)
        idioma.traducirGUI(Me.btnPosterRandom.GlowText)
        idioma.traducirGUI(Me.btnLoadSerie.GlowText)
        idioma.traducirGUI(Me.btnVisorActores.GlowText)
        idioma.traducirGUI(Me.btnChapters.GlowText)
        idioma.traducirGUI(Me.btnEditMainPict.GlowText)
        idioma.traducirGUI(Me.btnEditSynopsis.GlowText)
        idioma.traducirGUI(Me.btn_d_actors.GlowText)
        idioma.traducirGUI(Me.btnLoadDir.GlowText)
    End Sub

    Public Sub salir()
        ' The FormClosing raised by Application.Exit below comes back here: the exit runs once.
        If Me.SALIDA_AUTORIZADA Then Exit Sub
        Me.SALIDA_AUTORIZADA = True
        ' Order matters: guardarConfiguracion reads panelCFG's checkboxes, so both saves run
        ' before panelCFG.Dispose below.
        Me.guardarNotas()
        Me.guardarConfiguracion()
        Me.tcontrol.Enabled = False
        panelCFG.Dispose()
        ' The window is hidden and disabled before visitarWebPrograma runs, so the user cannot act
        ' on a form that is already shutting down.
        Me.ShowInTaskbar = False
        Me.Opacity = 0
        Me.Enabled = False

        visitarWebPrograma()

        'DETENER TODOS LOS PROCESOS
        If Not Me.IsDisposed Then
            Application.Exit()
        End If

    End Sub

    Private Sub main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono raises Load again when salir's ShowInTaskbar change recreates the window: exiting, nothing loads.
        If SALIDA_AUTORIZADA Then Exit Sub
        ' The two hidden browsers navigate only when a network is reported; navigation errors are
        ' ignored and loading carries on.
        If My.Computer.Network.IsAvailable Then
            Try
                wbhide1.Navigate(webOficialPhoenix)
                wbhide2.Navigate(webPortfolio)
            Catch ex As Exception

            End Try
        End If
        If LICENCIA_ACEPTADA Then
            tcontrol.Enabled = True
            ' Settings must be loaded before cargarDatos, which reads OPTION_AUTOLOAD_FIRSTSHOW,
            ' and before the update check, which runs only when its option is on.
            cargarConfiguracion()
            If panelCFG.OPTION_AUTOUPDATE.Checked Then
                ' Errors from creating or starting the updater thread are swallowed, so startup
                ' continues without an update check.
                Try
                    Me.inicializar_threads()
                    Me.thread_updater.Start()
                Catch ex As Exception

                End Try
            End If
            ' Tab indices and styles are set up before cargarDatos fills the controls.
            inicializarIndices()
            cargar_estilos()
            Me.cargarDatos()
            PROGRAMA_CARGA_INICIAL = True
            ' Runs only after PROGRAMA_CARGA_INICIAL is True.
            evalChangeLog()
        Else
            ' cargarConfiguracion has not run on this path, so the settings salir writes are
            ' panelCFG's initial checkbox states.
            Me.salir()
        End If

    End Sub

    Public Sub guardarConfiguracion()

        Try
            ' Append is False, so each save replaces the whole file, written in Encoding.Default.
            Dim saveFile As New StreamWriter(f_config, False, System.Text.Encoding.Default)

            ' The banner lines contain no '=', so cargarConfiguracion skips them when reading.
            saveFile.WriteLine("--------------------------------------------------")
            saveFile.WriteLine("GALVARIA - TV SHOW ORGANIZER")
            saveFile.WriteLine("--------------------------------------------------")


            ' Key names must match the ones cargarConfiguracion compares against after
            ' upper-casing. 1 means checked, 0 means unchecked.
            If panelCFG.OPTION_AUTOLOAD_FIRSTSHOW.Checked Then
                saveFile.WriteLine("AUTOLOAD=1")
            Else
                saveFile.WriteLine("AUTOLOAD=0")
            End If

            If panelCFG.OPTION_DOWNLOAD_ACTORS.Checked Then
                saveFile.WriteLine("DOWNLOAD_ACTORS=1")
            Else
                saveFile.WriteLine("DOWNLOAD_ACTORS=0")
            End If

            If panelCFG.OPTION_DOWNLOAD_BANNERS.Checked Then
                saveFile.WriteLine("DOWNLOAD_BANNERS=1")
            Else
                saveFile.WriteLine("DOWNLOAD_BANNERS=0")
            End If

            If panelCFG.OPTION_DOWNLOAD_FANART.Checked Then
                saveFile.WriteLine("DOWNLOAD_FANART=1")
            Else
                saveFile.WriteLine("DOWNLOAD_FANART=0")
            End If

            If panelCFG.OPTION_DOWNLOAD_POSTERS.Checked Then
                saveFile.WriteLine("DOWNLOAD_POSTERS=1")
            Else
                saveFile.WriteLine("DOWNLOAD_POSTERS=0")
            End If

            If panelCFG.OPTION_AUTOUPDATE.Checked Then
                saveFile.WriteLine("AUTOUPDATE=1")
            Else
                saveFile.WriteLine("AUTOUPDATE=0")
            End If

            saveFile.WriteLine("--------------------------------------------------")
            saveFile.WriteLine("--------------------------------------------------")
            saveFile.Close()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub cargarConfiguracion()
        Try
            ' Defaults come first, so any key missing from the file stays checked.
            defaultConfiguracion()

            Dim linea As String
            Dim lector As StreamReader = New StreamReader(f_config, System.Text.Encoding.Default, True)
            While lector.EndOfStream = False
                ' Upper-casing makes keys and values case-insensitive: "autoload=0" unchecks
                ' AUTOLOAD_FIRSTSHOW.
                linea = lector.ReadLine.ToUpper()

                Dim partes() As String = linea.Split("="c)
                ' Only lines with exactly one '=' count: "A=B=C" splits into 3 parts and is
                ' ignored. Nothing is trimmed, so "AUTOLOAD = 1" gives the key "AUTOLOAD " and
                ' matches nothing.
                If partes.Length = 2 Then

                    If partes(0) = "AUTOLOAD" Then
                        ' Any value other than "1" unchecks the option: "AUTOLOAD=YES" sets it to
                        ' False.
                        If partes(1) = "1" Then
                            panelCFG.OPTION_AUTOLOAD_FIRSTSHOW.Checked = True
                        Else
                            panelCFG.OPTION_AUTOLOAD_FIRSTSHOW.Checked = False
                        End If
                    End If

                    If partes(0) = "DOWNLOAD_ACTORS" Then
                        If partes(1) = "1" Then
                            panelCFG.OPTION_DOWNLOAD_ACTORS.Checked = True
                        Else
                            panelCFG.OPTION_DOWNLOAD_ACTORS.Checked = False
                        End If
                    End If

                    If partes(0) = "DOWNLOAD_BANNERS" Then
                        If partes(1) = "1" Then
                            panelCFG.OPTION_DOWNLOAD_BANNERS.Checked = True
                        Else
                            panelCFG.OPTION_DOWNLOAD_BANNERS.Checked = False
                        End If
                    End If

                    If partes(0) = "DOWNLOAD_FANART" Then
                        If partes(1) = "1" Then
                            panelCFG.OPTION_DOWNLOAD_FANART.Checked = True
                        Else
                            panelCFG.OPTION_DOWNLOAD_FANART.Checked = False
                        End If
                    End If

                    If partes(0) = "DOWNLOAD_POSTERS" Then
                        If partes(1) = "1" Then
                            panelCFG.OPTION_DOWNLOAD_POSTERS.Checked = True
                        Else
                            panelCFG.OPTION_DOWNLOAD_POSTERS.Checked = False
                        End If
                    End If

                    If partes(0) = "AUTOUPDATE" Then
                        If partes(1) = "1" Then
                            panelCFG.OPTION_AUTOUPDATE.Checked = True
                        Else
                            panelCFG.OPTION_AUTOUPDATE.Checked = False
                        End If
                    End If
                End If
            End While
            lector.Close()

            Dim da As Boolean = panelCFG.OPTION_DOWNLOAD_ACTORS.Checked
            Dim db As Boolean = panelCFG.OPTION_DOWNLOAD_BANNERS.Checked
            Dim df As Boolean = panelCFG.OPTION_DOWNLOAD_FANART.Checked
            Dim dp As Boolean = panelCFG.OPTION_DOWNLOAD_POSTERS.Checked
            ' At least one download option always stays on. A file with all four DOWNLOAD_* keys
            ' at 0 loads with all four checked again, while AUTOLOAD and AUTOUPDATE keep their
            ' file values.
            If Not da And Not db And Not df And Not dp Then
                panelCFG.OPTION_DOWNLOAD_ACTORS.Checked = True
                panelCFG.OPTION_DOWNLOAD_BANNERS.Checked = True
                panelCFG.OPTION_DOWNLOAD_FANART.Checked = True
                panelCFG.OPTION_DOWNLOAD_POSTERS.Checked = True
            End If

        Catch ex As Exception
            ' Any read error, such as a missing file, restores every default and discards values
            ' already read.
            defaultConfiguracion()
        End Try
    End Sub

    ''' <summary>
    ''' Every option defaults to checked; cargarConfiguracion relies on this as its base state.
    ''' </summary>
    Public Sub defaultConfiguracion()

        panelCFG.OPTION_AUTOLOAD_FIRSTSHOW.Checked = True

        panelCFG.OPTION_DOWNLOAD_ACTORS.Checked = True
        panelCFG.OPTION_DOWNLOAD_BANNERS.Checked = True
        panelCFG.OPTION_DOWNLOAD_FANART.Checked = True
        panelCFG.OPTION_DOWNLOAD_POSTERS.Checked = True

        panelCFG.OPTION_AUTOUPDATE.Checked = True

    End Sub

    Public Sub inicializarIndices()
        ' A failure here shows only a message; indices not yet assigned keep their previous value.
        Try
            tpCHAPTERS_index = TBC2.TabPages.IndexOf(tpCHAPTERS)
            tpACTORS_index = TBC2.TabPages.IndexOf(tpACTORS)
            tpSYNOPSIS_index = TBC2.TabPages.IndexOf(tpSYNOPSIS)
            tpBANNERS_index = TBC2.TabPages.IndexOf(tpBANNERS)
            tpFANART_index = TBC2.TabPages.IndexOf(tpFANART)
            tpPOSTERS_index = TBC2.TabPages.IndexOf(tpPOSTERS)
            tpACTORS_IMGS_index = TBC2.TabPages.IndexOf(tpACTORSIMG)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub m1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1a.Click
        Me.cargarDatos()
    End Sub

    Public Sub cargarDatos()
        ' The form and tcontrol are disabled while the grids are cleared and refilled, and enabled
        ' again at the end.
        Me.Enabled = False
        Me.panelConfigOFF()
        updateContadores()
        tcontrol.Enabled = False
        vaciarCampos()
        ' When cargarSeries returns False there is no sorting or selection, but counters and
        ' controls are still restored below.
        If cargarSeries() Then
            ordenarSeries("titulo", -1)

            ' Row 0 is selected in both branches; only with autoload on does
            ' cargar_datos_serie_actual also load that show's details.
            If panelCFG.OPTION_AUTOLOAD_FIRSTSHOW.Checked = True Then

                seleccionar_serie(0)
                cargar_datos_serie_actual(0)
            Else
                seleccionar_serie(0)
            End If

        End If
        tcontrol.Enabled = True
        updateContadores()
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears all four grids, the four image lists and ID_AÑADIDAS, so cargarSeries refills from an
    ''' empty state.
    ''' </summary>
    Public Sub vaciarCampos()
        lista_series.Rows.Clear()
        ID_AÑADIDAS.Clear()
        lista_capitulos.Rows.Clear()
        lista_actores1.Rows.Clear()
        lista_actores2.Rows.Clear()

        cBANNERS.Items.Clear()
        cFANART.Items.Clear()
        CPOSTERS.Items.Clear()
        cACTORS.Items.Clear()
    End Sub

End Class
