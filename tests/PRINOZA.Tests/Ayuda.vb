' Helpers of the tests: the web stand-in, the program's folder and a driver that answers the
' program's dialogs the way a user does, from a timer that runs inside their modal loops.
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

<CollectionDefinition("Programa", DisableParallelization:=True)>
Public Class ColeccionPrograma
End Class

Public Module Ayuda
    Private servidor As Process
    Public DatosServidor As String

    ''' <summary>The checkout's root, found from where the test assembly was built.</summary>
    Public Function Raiz() As String
        Dim d As String = Path.GetDirectoryName(New Uri(GetType(Ayuda).Assembly.CodeBase).LocalPath)
        Do Until Directory.Exists(Path.Combine(d, "stubs"))
            d = Path.GetDirectoryName(d)
        Loop
        Return d
    End Function

    ''' <summary>
    ''' Starts the web stand-in once, on a free port and with its own copy of the data, and points
    ''' the program at it through http_proxy, as the README's start command does.
    ''' </summary>
    Public Sub IniciarServidor()
        If servidor IsNot Nothing Then Exit Sub
        Dim libre As New TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        Dim exe As String = Path.Combine(Raiz(), "stubs", "WebStandIn", "bin", "Debug", "net48", "WebStandIn.exe")
        DatosServidor = Path.Combine(Path.GetTempPath(), "standin-" & puerto & ".txt")
        File.Copy(Path.Combine(Path.GetDirectoryName(exe), "shows.txt"), DatosServidor, True)
        servidor = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & puerto & " """ & DatosServidor & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        servidor.StandardOutput.ReadLine()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() servidor.Kill()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & puerto)
    End Sub

    ''' <summary>Sets one line of the stand-in's data, such as "VERSION=", to a new value.</summary>
    Public Sub CambiarDato(ByVal clave As String, ByVal valor As String)
        Dim lineas As String() = File.ReadAllLines(DatosServidor)
        For i As Integer = 0 To lineas.Length - 1
            If lineas(i).StartsWith(clave) Then lineas(i) = clave & valor
        Next
        File.WriteAllLines(DatosServidor, lineas)
    End Sub

    ''' <summary>Clicks a control as the mouse does: its Click event runs.</summary>
    Public Sub Pulsar(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Sub DobleClic(ByVal c As Control)
        GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
    End Sub

    ''' <summary>Clicks a row of a grid as the mouse does: pressed, released and clicked on it.</summary>
    Public Sub ClicEnFila(ByVal lista As DataGridView, ByVal fila As Integer)
        Dim celda As Drawing.Rectangle = lista.GetCellDisplayRectangle(0, fila, True)
        For Each evento As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(Control).GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0)})
        Next
    End Sub

    ''' <summary>
    ''' The search window as a user fills it: language, term, Search; then a double click on the
    ''' result in the given row. With no such row it is closed after the search.
    ''' </summary>
    Public Function Buscar(ByVal termino As String, Optional ByVal fila As Integer = 0, Optional ByVal lengua As Integer = 0, Optional ByVal vistos As List(Of String) = Nothing) As Func(Of Form, Boolean)
        Return Function(f)
                   If Not TypeOf f Is buscador Then Return False
                   Dim b As buscador = CType(f, buscador)
                   b.idiomas.SelectedIndex = lengua
                   b.titulo.Text = termino
                   Pulsar(b.cbBuscar)
                   If vistos IsNot Nothing Then
                       vistos.AddRange(b.titulos.Items.Cast(Of String))
                       If b.paviso.Visible Then vistos.Add(b.maviso.Text)
                   End If
                   If fila < 0 Or fila >= b.titulos.Items.Count Then
                       b.DialogResult = DialogResult.Cancel
                   Else
                       b.titulos.SelectedIndex = fila
                       DobleClic(b.titulos)
                   End If
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' Answers an open-file dialog as a user does: a file name is typed in the folder the dialog
    ''' opens on, a full path's folder is typed and opened first; then Open. Mono's dialog is a form
    ''' whose owner holds its controls. Open waits for the thread that draws the list's thumbnails,
    ''' so it is pressed while that thread is between pictures (its lock free), as a user's click is.
    ''' </summary>
    Public Function ElegirArchivo(ByVal archivo As String) As Func(Of Form, Boolean)
        Return Function(f)
                   ' A dialog this answer has begun to move is left to it.
                   If f.GetType.Name <> "DialogForm" OrElse (f.Tag IsNot Nothing AndAlso CStr(f.Tag) <> archivo) Then Return False
                   Dim campo = Function(o As Object, t As Type, n As String) t.GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
                   Dim dialogo As Object = campo(f, f.GetType, "owner")
                   Dim vista As Object = campo(dialogo, GetType(FileDialog), "mwfFileView")
                   Dim caja As Control = CType(campo(dialogo, GetType(FileDialog), "fileNameComboBox"), Control)
                   Dim abrir As Button = CType(campo(dialogo, GetType(FileDialog), "openSaveButton"), Button)
                   Dim miniaturas As Object = campo(vista, vista.GetType, "thumbCreator")
                   Dim cerrojo As Object = If(miniaturas Is Nothing, New Object, campo(miniaturas, miniaturas.GetType, "lockobject"))
                   If Not Threading.Monitor.TryEnter(cerrojo) Then Return False
                   Try
                       Dim carpeta As String = Path.GetDirectoryName(archivo)
                       If Path.IsPathRooted(archivo) AndAlso CStr(campo(vista, vista.GetType, "currentRealFolder")).TrimEnd("/"c) <> carpeta Then
                           caja.Text = carpeta
                           abrir.PerformClick()
                           f.Tag = archivo
                           Return False
                       End If
                       caja.Text = Path.GetFileName(archivo)
                       abrir.PerformClick()
                   Finally
                       Threading.Monitor.Exit(cerrojo)
                   End Try
                   Return True
               End Function
    End Function

    ''' <summary>Adds a show through "Add a TV Show", the search window and the download window.</summary>
    Public Function AnadirSerie(ByVal m As main, ByVal termino As String, Optional ByVal fila As Integer = 0, Optional ByVal lengua As Integer = 0) As Guion
        Dim g As New Guion(Buscar(termino, fila, lengua))
        Pulsar(m.cbAddSerie)
        g.Dispose()
        Return g
    End Function

    ''' <summary>The jpg files in a folder of a show.</summary>
    Public Function Imagenes(ByVal carpeta As String) As Integer
        If Not Directory.Exists(carpeta) Then Return 0
        Return Directory.GetFiles(carpeta, "*.jpg").Length
    End Function

    ''' <summary>Pumps the message loop until the condition holds; False after the time is up.</summary>
    Public Function Esperar(ByVal condicion As Func(Of Boolean), Optional ByVal segundos As Integer = 20) As Boolean
        Dim fin As Date = Date.Now.AddSeconds(segundos)
        Do Until condicion()
            If Date.Now > fin Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Empties the program's data (shows, actors, settings, records), keeping the licence file.</summary>
    Public Sub VaciarPrograma()
        For Each d As String In {general.d_series, general.d_actores, general.d_releases}
            If Directory.Exists(d) Then Directory.Delete(d, True)
        Next
        For Each f As String In {general.f_config, general.f_rate_file, idioma.f_forzar_idioma}
            If File.Exists(f) Then File.Delete(f)
        Next
        general.crearDirs()
    End Sub

    ''' <summary>The program already rated and its change log seen: no dialog opens at the start.</summary>
    Public Sub SinDialogosDeInicio()
        File.WriteAllText(general.f_rate_file, "rated")
        File.WriteAllText(general.f_log_control, "seen")
    End Sub

    ''' <summary>Writes a show folder by hand, with the data.ini and synopsis.ini the program keeps for a show.</summary>
    Public Function CrearSerie(ByVal id As String, ByVal titulo As String, Optional ByVal genero As String = "Drama", Optional ByVal sinopsis As String = "A synopsis.") As String
        Dim d As String = Path.Combine(general.d_series, general.getFolderSerie(id, titulo))
        Directory.CreateDirectory(d)
        File.WriteAllLines(Path.Combine(d, "data.ini"), {"ID=" & general.getId(id, 7), "TITULO=" & titulo, "GENERO=" & genero, "NOTA=Not Seen", "TEMPORADAS=002", "INICIO=2004.09.22"})
        File.WriteAllText(Path.Combine(d, "synopsis.ini"), sinopsis)
        Return d
    End Function

    ''' <summary>
    ''' Starts the main window as My.MyApplication does; the script answers what it shows before
    ''' and while it loads (the licence is accepted, the splash is let through).
    ''' </summary>
    Public Function AbrirPrograma(ByVal guion As Guion) As main
        Dim m As main = NuevoMain()
        m.Show()
        Esperar(Function() m.PROGRAMA_CARGA_INICIAL)
        Return m
    End Function

    ''' <summary>
    ''' A main window, built once the windows left to the collector are finalized: Mono's
    ''' engine-less WebBrowser, when finalized, unloads every browser not yet shown, and a main
    ''' window built meanwhile fails as it hides its own.
    ''' </summary>
    Public Function NuevoMain() As main
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Return New main
    End Function

    ''' <summary>Closes the main window without the exit path, which ends the whole program.</summary>
    Public Sub CerrarPrograma(ByVal m As main)
        m.SALIDA_AUTORIZADA = True
        m.tcontrol.Enabled = False
        m.Hide()
        m.Dispose()
    End Sub
End Module

''' <summary>
''' Answers the dialogs the program opens while a test runs. Message boxes are recorded and answered
''' with the button named for a fragment of their text ("OK" or "No" otherwise); other windows go to
''' the actions, the first that returns True having handled them.
''' </summary>
Public Class Guion
    Implements IDisposable
    Private WithEvents reloj As New Timer With {.Interval = 100}
    Private ReadOnly atendidas As New List(Of Form)
    Public ReadOnly Mensajes As New List(Of String)
    Public ReadOnly Ventanas As New List(Of String)
    Public ReadOnly Respuestas As New Dictionary(Of String, String)
    Public ReadOnly Acciones As New List(Of Func(Of Form, Boolean))

    Private ReadOnly unaVez As New List(Of Func(Of Form, Boolean))

    ''' <summary>The actions given here serve once each, in their order; the usual answers after them stay.</summary>
    Public Sub New(ParamArray acciones() As Func(Of Form, Boolean))
        Me.Acciones.AddRange(acciones)
        unaVez.AddRange(acciones)
        ' The licence is accepted as a user does: "I accept", then Accept. The splash goes by.
        Me.Acciones.Add(Function(f) AceptarLicencia(f))
        Me.Acciones.Add(Function(f) TypeOf f Is logo AndAlso Cerrar(f))
        Me.Acciones.Add(Function(f) TypeOf f Is rate AndAlso Pulsa(CType(f, rate).cbNO))
        Me.Acciones.Add(Function(f) TypeOf f Is changelog AndAlso Pulsa(CType(f, changelog).btnClose))
        reloj.Start()
    End Sub

    Public Shared Function Pulsa(ByVal c As Control) As Boolean
        Pulsar(c)
        Return True
    End Function

    Public Shared Function Cerrar(ByVal f As Form) As Boolean
        f.DialogResult = DialogResult.OK
        Return True
    End Function

    Private Shared Function AceptarLicencia(ByVal f As Form) As Boolean
        If Not TypeOf f Is license Then Return False
        Dim l As license = CType(f, license)
        l.RadioButton1.Checked = True
        Pulsar(l.btn1)
        Return True
    End Function

    Private Sub reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible Or atendidas.Contains(f) Or TypeOf f Is main Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                atendidas.Add(f)
                Dim texto As String = CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Mensajes.Add(texto)
                Dim boton As String = Respuestas.Where(Function(r) texto.Contains(r.Key)).Select(Function(r) r.Value).FirstOrDefault()
                Dim botones As Button() = CType(f.GetType.GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                Dim elegido As Button = botones.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.Text = If(boton, "OK"))
                If elegido Is Nothing Then elegido = botones.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.Text = "No")
                elegido.PerformClick()
            Else
                For Each accion As Func(Of Form, Boolean) In Acciones
                    If accion(f) Then
                        atendidas.Add(f)
                        Ventanas.Add(f.GetType.Name)
                        If unaVez.Remove(accion) Then Acciones.Remove(accion)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Also disposes the closed windows it answered, which the program leaves to the collector, so
    ''' their WebBrowsers unload here, where no window is being built (see NuevoMain).
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Stop()
        reloj.Dispose()
        For Each f As Form In atendidas
            If Not f.Visible Then f.Dispose()
        Next
    End Sub
End Class
