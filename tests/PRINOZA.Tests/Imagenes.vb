' Images whose paths the program builds: they reach GDI+ in the form the file calls resolve.
Imports System.Drawing

<Collection("Programa")>
Public Class ImagenesDeLaSerie
    ''' <summary>
    ''' xUnit runs this before each test, so every test starts from the state these three calls
    ''' leave.
    ''' </summary>
    Public Sub New()
        IniciarServidor()
        VaciarPrograma()
        SinDialogosDeInicio()
    End Sub

    ''' <summary>
    ''' Maps a missing image to Size.Empty so that a size assertion fails cleanly instead of
    ''' throwing on Nothing.
    ''' </summary>
    Private Shared Function Tamano(ByVal i As Image) As Size
        Return If(i Is Nothing, Size.Empty, i.Size)
    End Function

    <Fact>
    Public Sub ImagenPrincipalSuEdicionYElPosterElegido()
        ' The trailing backslash lets the later paths be joined by plain concatenation.
        Dim d As String = general.d_series & general.getFolderSerie("80108", "The Glass Kitchen") & "\"
        Using g As New Guion(ElegirArchivo("80108-1.jpg"))
            Dim m As main = AbrirPrograma(g)
            AnadirSerie(m, "glass")
            ' After adding the show, the synopsis tab's background is 900 by 506.
            Assert.Equal(New Size(900, 506), Tamano(m.tpSYNOPSIS.BackgroundImage))
            ' "Edit main picture" with a fan art file picked in the folder its dialog opens on.
            Pulsar(m.btnEditMainPict)
            Assert.Empty(g.Mensajes)
            ' Both files are opened through Path.GetFullPath, and Using disposes the bitmaps so
            ' the files are not left open.
            Using b As New Bitmap(Path.GetFullPath(d & "main_picture.jpg")), fanart As New Bitmap(Path.GetFullPath(d & "fanart\80108-1.jpg"))
                Assert.Equal(New Size(900, 506), b.Size)
                Dim a As Color = b.GetPixel(5, 5), c As Color = fanart.GetPixel(5, 5)
                ' Adds the absolute channel differences at one pixel. For example, (100,50,20)
                ' against (110,45,30) gives 10+5+10=25, which passes, so the saved picture need
                ' only be close to the fan art. CInt makes the subtraction Integer so that a
                ' negative difference is kept.
                Assert.True(Math.Abs(CInt(a.R) - c.R) + Math.Abs(CInt(a.G) - c.G) + Math.Abs(CInt(a.B) - c.B) < 30)
            End Using
            CerrarPrograma(m)
        End Using
        ' "Set a poster" on the show chosen in the list writes the file's name into posters\default.ini
        ' and shows it, also when the show is chosen again; "Use random posters" removes it.
        Using g As New Guion(ElegirArchivo("80108-2.jpg"))
            Dim m As main = AbrirPrograma(g)
            m.seleccionar_serie_lista1(0)
            Pulsar(m.btnForzarPoster)
            ' default.ini holds only the file name, not a path.
            Assert.Equal("80108-2.jpg", File.ReadAllText(d & "posters\default.ini"))
            ' The first pass checks straight after the poster is set, and the later passes check
            ' after the show has been reselected once and then twice.
            For i As Integer = 1 To 3
                Assert.EndsWith("80108-2.jpg", CStr(m.serie_preview.Tag))
                Assert.False(m.noPoster.Visible)
                m.seleccionar_serie_lista1(0)
            Next
            Pulsar(m.btnPosterRandom)
            Assert.False(File.Exists(d & "posters\default.ini"))
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub VistaPreviaDeDescargaVisorDeImagenesYFotosDeActores()
        Dim vistas As New List(Of String)
        Dim previa As Size
        Dim verDescarga As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is downloader Then Return False
                ' The preview size is read when the downloader closes, after the search result has
                ' been shown in it.
                AddHandler f.FormClosing, Sub() previa = Tamano(CType(f, downloader).preview.Image)
                Return True
            End Function
        Dim verImagen As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is visor_imagenes Then Return False
                Dim v As visor_imagenes = CType(f, visor_imagenes)
                ' Each entry is recorded before its button is pressed. The three entries are
                ' therefore the banner opened, the banner after Next, and the banner after one
                ' Prev; the second Prev is pressed but not recorded.
                For Each boton As Control In {v.btnNext, v.btnPrev, v.btnPrev}
                    vistas.Add(v.header2.Text & " " & Tamano(v.main_imagen.Image).ToString)
                    Pulsar(boton)
                Next
                v.Close()
                Return True
            End Function
        Dim fotoActor As Size
        Dim verActor As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is visor_actores Then Return False
                fotoActor = Tamano(CType(f, visor_actores).imagen.BackgroundImage)
                f.Close()
                Return True
            End Function
        Using g As New Guion(Buscar("night"), verDescarga, verImagen, verActor)
            Dim m As main = AbrirPrograma(g)
            Pulsar(m.cbAddSerie)
            Assert.Equal(New Size(960, 540), previa)
            ' A banner clicked in the gallery opens in the image viewer; next and previous go round.
            m.TBC2.SelectedIndex = m.tpBANNERS_index
            m.cBANNERS.Items(0).Selected = True
            ' The third entry repeats g1, which shows that Prev went back from g2 to g1.
            Assert.Equal({"BANNERS :: 80101-g1 {Width=758, Height=140}", "BANNERS :: 80101-g2 {Width=758, Height=140}", "BANNERS :: 80101-g1 {Width=758, Height=140}"}, vistas.ToArray())
            ' The row index is set before each load call. borrarPreviewActor runs between the two
            ' preview loads.
            m.ROWACTOR1 = 0
            m.cargarPreviewActor1()
            Assert.Equal(New Size(150, 225), Tamano(m.actor_preview1.BackgroundImage))
            m.borrarPreviewActor()
            m.ROWACTOR2 = 0
            m.cargarPreviewActor2()
            Assert.Equal(New Size(150, 225), Tamano(m.actor_preview2.BackgroundImage))
            ' detallesActor2 opens visor_actores, whose picture size the verActor handler recorded
            ' before closing it.
            m.detallesActor2()
            Assert.Equal(New Size(150, 225), fotoActor)
            ' Pictures that cannot be loaded leave each actor row with its own file.
            For i As Integer = 1 To 4
                ' Each broken file holds plain text with a .jpg name. Each copy reuses row 0's
                ' working picture under a new role.
                File.WriteAllText(m.last_d_actors & "[" & i & "] [Broken] [Nobody " & i & "].jpg", "not a picture")
                File.Copy(CStr(m.lista_actores2.Item(m.cactors2image.Index, 0).Value), m.last_d_actors & "[9] [Copy] [Role " & i & "].jpg")
            Next
            m.cargar_galeria_actors(m.last_d_actors, 150, 225)
            ' The reload yields six rows even though the folder also holds the four unreadable
            ' pictures.
            Assert.Equal(6, m.lista_actores2.Rows.Count)
            For Each r As DataGridViewRow In m.lista_actores2.Rows
                ' ToUpper makes the check ignore case, and each row's role must appear in its own
                ' image file name.
                Assert.Contains(CStr(r.Cells(m.cactors2role.Index).Value).ToUpper, Path.GetFileName(CStr(r.Cells(m.cactors2image.Index).Value)).ToUpper)
            Next
            CerrarPrograma(m)
        End Using
        ' With no picture in its folder, Next in the image viewer does nothing.
        Dim vacia As String = Path.Combine(Path.GetTempPath(), "sin-imagenes")
        ' CreateDirectory does nothing if the folder already exists. No picture is written into
        ' it.
        Directory.CreateDirectory(vacia)
        Using v As New visor_imagenes("POSTERS :: ", "Show", Path.Combine(vacia, "poster.png"))
            Pulsar(v.btnNext)
            ' A SelectedIndex of -1 means Next selected nothing.
            Assert.Equal(-1, v.images.SelectedIndex)
        End Using
    End Sub
End Class
