' The change log, About and activation windows, reached the way the program reaches them.
<Collection("Programa")>
Public Class Ventanas
    ''' <summary>
    ''' xUnit makes a new instance for each test, so these three setup calls run before every test,
    ''' in this order.
    ''' </summary>
    Public Sub New()
        IniciarServidor()
        VaciarPrograma()
        SinDialogosDeInicio()
    End Sub

    <Fact>
    Public Sub RegistroDeCambiosSeRefrescaDelFabricanteOCierraConAbortSinCopia()
        ' The address is saved so the Finally block restores it even when an assertion fails, and
        ' later tests in the collection still get the real address.
        Dim original As String = general.webChangeLog
        Try
            Using g As New Guion
                Assert.True(general.panelChangeLogs())
                Assert.Contains("Version 1.1", File.ReadAllText(general.f_log_file))
                ' The vendor's page cannot be had: the copy already there is shown.
                general.webChangeLog = "http://www.vendor.example/missing.html"
                Assert.True(general.panelChangeLogs())
                ' Each of the two calls opened the change-log window once, so the second call
                ' still showed the copy on disk after the page failed.
                Assert.Equal({"changelog", "changelog"}, g.Ventanas.ToArray())
                ' Neither a copy nor the page: the menu says the server cannot be reached.
                File.Delete(general.f_log_file)
                Dim m As main = AbrirPrograma(g)
                m.m3a.PerformClick()
                Assert.Contains("Unable to contact with the server.", g.Mensajes)
                ' The count stays at two, so the menu item opened no change-log window when
                ' neither the copy nor the page existed, and only the message appeared.
                Assert.Equal(2, g.Ventanas.Where(Function(v) v = "changelog").Count())
                CerrarPrograma(m)
            End Using
        Finally
            general.webChangeLog = original
        End Try
    End Sub

    <Fact>
    Public Sub AcercaDeDesdeElMenuOcultaElPanelYSusBotonesNoLoCierran()
        Dim pulsados As New List(Of String)
        Dim visitar As Func(Of Form, Boolean) =
            Function(f)
                ' Only the creditos window is handled here; every other form gets False.
                If Not TypeOf f Is creditos Then Return False
                Dim c As creditos = CType(f, creditos)
                For Each b As Control In {c.btnWeb, c.btnPerfil, c.btnProgramas}
                    Pulsar(b)
                    ' A name is recorded only if the window is still open and visible after its
                    ' click, so the full list of three shows that no button closed it.
                    If Not c.IsDisposed And c.Visible Then pulsados.Add(b.Name)
                Next
                Pulsar(c.btnClose)
                Return True
            End Function
        Using g As New Guion(visitar)
            Dim m As main = AbrirPrograma(g)
            ' The panel is shown first so the check after the click proves that opening About hid
            ' it.
            general.panelCFG.Visible = True
            m.m3e.PerformClick()
            Assert.False(general.panelCFG.Visible)
            Assert.Equal({"btnWeb", "btnPerfil", "btnProgramas"}, pulsados.ToArray())
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub ActivacionPideLosDatosYElServidorLaRechaza()
        Dim avisos As New List(Of String)
        Dim activar As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is panel_activacion Then Return False
                Dim p As panel_activacion = CType(f, panel_activacion)
                ' The fields are filled one at a time: first neither, then only the username, then
                ' both. The status label is read after each click, giving the three messages in
                ' that order.
                Pulsar(p.btnActivar)
                avisos.Add(p.lblEstado.Text)
                p.txtUsuario.Text = "someone"
                Pulsar(p.btnActivar)
                avisos.Add(p.lblEstado.Text)
                p.txtCodigo.Text = "0000-1111"
                Pulsar(p.btnActivar)
                avisos.Add(p.lblEstado.Text)
                ' Cancelling closes the dialog, and the assertion below expects panelActivacion to
                ' report False.
                p.DialogResult = DialogResult.Cancel
                Return True
            End Function
        Using g As New Guion(activar)
            Assert.False(general.panelActivacion())
        End Using
        Assert.Equal({"You must type your Envato's Username.", "You must type your application purchase code.", "Username or purchase code are incorrect."}, avisos.ToArray())
        ' The rejected code must leave the activation state at anything other than "ok".
        Assert.NotEqual("ok", activacion.getEstado())
    End Sub
End Class
