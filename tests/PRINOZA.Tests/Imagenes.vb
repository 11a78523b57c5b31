' Images whose paths the program builds: they reach GDI+ in the form the file calls resolve.
Imports System.Drawing

<Collection("Programa")>
Public Class ImagenesDeLaSerie
    Public Sub New()
        IniciarServidor()
        VaciarPrograma()
        SinDialogosDeInicio()
    End Sub

    Private Shared Function Tamano(ByVal i As Image) As Size
        Return If(i Is Nothing, Size.Empty, i.Size)
    End Function

    <Fact>
    Public Sub ImagenPrincipalSuEdicionYElPosterElegido()
        Dim d As String = general.d_series & general.getFolderSerie("80108", "The Glass Kitchen") & "\"
        Dim nueva As String = Path.Combine(Path.GetTempPath(), "nueva-principal.jpg")
        Using b As New Bitmap(640, 480), gr As Graphics = Graphics.FromImage(b)
            gr.Clear(Color.Red)
            b.Save(nueva, Imaging.ImageFormat.Jpeg)
        End Using
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            AnadirSerie(m, "glass")
            Assert.Equal(New Size(900, 506), Tamano(m.tpSYNOPSIS.BackgroundImage))
            ' What "Edit main picture" does with the chosen file, on the path the show's load keeps.
            Assert.True(general.redimensionarImagen(nueva, m.last_main_picture, 900, 506, Imaging.ImageFormat.Jpeg))
            Using b As New Bitmap(Path.GetFullPath(d & "main_picture.jpg"))
                Assert.Equal(New Size(900, 506), b.Size)
                Assert.True(b.GetPixel(450, 250).R > 200)
            End Using
            CerrarPrograma(m)
        End Using
        ' "Set a poster" writes the chosen file's name into posters\default.ini.
        File.WriteAllText(d & "posters\default.ini", "80108-2.jpg")
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            For i As Integer = 1 To 4
                m.seleccionar_serie_lista1(0)
                Assert.EndsWith("80108-2.jpg", CStr(m.serie_preview.Tag))
                Assert.False(m.noPoster.Visible)
            Next
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub VistaPreviaDeDescargaVisorDeImagenesYFotosDeActores()
        Dim vistas As New List(Of Size)
        Dim previa As Size
        Dim verDescarga As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is downloader Then Return False
                AddHandler f.FormClosing, Sub() previa = Tamano(CType(f, downloader).preview.Image)
                Return True
            End Function
        Dim verImagen As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is visor_imagenes Then Return False
                Dim v As visor_imagenes = CType(f, visor_imagenes)
                vistas.Add(Tamano(v.main_imagen.Image))
                Pulsar(v.btnNext)
                vistas.Add(Tamano(v.main_imagen.Image))
                Pulsar(v.btnPrev)
                vistas.Add(Tamano(v.main_imagen.Image))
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
        Using g As New Guion(Buscar("night", 1), verDescarga, verImagen, verActor)
            Dim m As main = AbrirPrograma(g)
            Pulsar(m.cbAddSerie)
            Assert.Equal(New Size(960, 540), previa)
            m.TBC2.SelectedIndex = m.tpPOSTERS_index
            m.CPOSTERS.Items(0).Selected = True
            Assert.Equal({New Size(340, 500), New Size(340, 500), New Size(340, 500)}, vistas.ToArray())
            m.ROWACTOR1 = 0
            m.cargarPreviewActor1()
            Assert.Equal(New Size(150, 225), Tamano(m.actor_preview1.BackgroundImage))
            m.borrarPreviewActor()
            m.ROWACTOR2 = 0
            m.cargarPreviewActor2()
            Assert.Equal(New Size(150, 225), Tamano(m.actor_preview2.BackgroundImage))
            m.detallesActor2()
            Assert.Equal(New Size(150, 225), fotoActor)
            CerrarPrograma(m)
        End Using
    End Sub
End Class
