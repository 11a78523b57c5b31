' A Windows Forms dialog that downloads a series' images into category folders under the series
' folder, in a fixed order: actor images, then posters, banners and fan art. The constructor
' stores the series data and the overwrite flag, and it seeds four category checkboxes from the
' global configuration panel. A timer counts down and then calls iniciarDescarga, which the Start
' button can also call. All downloading runs on the UI thread, and DoEvents calls inside each loop
' let the Cancel button and the checkboxes respond between items. The form refuses to close until
' iniciarDescarga sets SALIDA_AUTORIZADA and assigns DialogResult OK.
Imports System.IO

Public Class downloader
    ''' <summary>
    ''' Set only by btnCancel_Click after the user confirms. Each download loop checks it before the
    ''' next item and returns from descargarContenido, and iniciarDescarga then still reports OK.
    ''' </summary>
    Dim CANCELAR_PROCESO As Boolean = False
    ''' <summary>
    ''' Read by FormClosing, which cancels every close request while this is False. Only
    ''' iniciarDescarga sets it, after descargarContenido returns.
    ''' </summary>
    Dim SALIDA_AUTORIZADA As Boolean = False
    ''' <summary>
    ''' Countdown in timer ticks before the download starts automatically. With 1, the first tick
    ''' shows "(0)" and the second tick starts the download.
    ''' </summary>
    Dim autostart As Integer = 1
    Dim datos_serie As general.t_datos = New general.t_datos
    ''' <summary>
    ''' When True, each category folder is deleted after being created and existing files are not
    ''' skipped. The flag is also passed to descargarImagenActor.
    ''' </summary>
    Dim overwriteData As Boolean = False

    Public Sub New(ByVal datos As general.t_datos, ByVal sobreescribir As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        datos_serie = datos
        header.Text = datos._1_TITULO
        info1.Text = idioma.traducir("Waiting..")
        info2.Text = idioma.traducir("Waiting..")
        overwriteData = sobreescribir
        btnStart.GlowText = idioma.traducir("Start") & " (" & autostart & ").."
        getActors.Checked = general.panelCFG.OPTION_DOWNLOAD_ACTORS.Checked
        getBanners.Checked = general.panelCFG.OPTION_DOWNLOAD_BANNERS.Checked
        getFanArt.Checked = general.panelCFG.OPTION_DOWNLOAD_FANART.Checked
        getPosters.Checked = general.panelCFG.OPTION_DOWNLOAD_POSTERS.Checked
        Dim act As Boolean = getActors.Checked
        Dim ban As Boolean = getBanners.Checked
        Dim fan As Boolean = getFanArt.Checked
        Dim pos As Boolean = getPosters.Checked
        ' If all four options are off in the configuration, all four are turned on, so the dialog
        ' never opens with nothing selected.
        If act = False And ban = False And fan = False And pos = False Then
            getActors.Checked = True
            getBanners.Checked = True
            getFanArt.Checked = True
            getPosters.Checked = True
        End If
        traducirLOCAL()
    End Sub

    ''' <summary>
    ''' Passes the header label text and both button captions to idioma.traducirGUI. It runs at the
    ''' end of the constructor, after the Start caption has already been built from a translated
    ''' string.
    ''' </summary>
    Public Sub traducirLOCAL()
        With h1
            idioma.traducirGUI(.Text)
        End With

        With btnStart
            idioma.traducirGUI(.GlowText)
        End With

        With btnCancel
            idioma.traducirGUI(.GlowText)
        End With
    End Sub

    'solo permitir cerrar el formulario mediante llamar a cerrar()
    Private Sub downloader_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only iniciarDescarga authorizes closing, so the window cannot be closed before or during
        ' a download.
        If SALIDA_AUTORIZADA = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub downloader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starts the countdown as soon as the form loads.
        tcontrol.Enabled = True
    End Sub

    Private Sub tcontrol_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        ' Each tick decrements the counter and redraws the caption. At zero, the timer disables
        ' itself before starting, so the timer can start only one download.
        If autostart > 0 Then
            autostart = autostart - 1
            btnStart.GlowText = idioma.traducir("Start") & " (" & autostart & ").."
            btnStart.Refresh()
        Else
            tcontrol.Enabled = False
            iniciarDescarga()
        End If
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Stopped as in tcontrol_Tick, so the countdown cannot start a second download.
        tcontrol.Enabled = False
        iniciarDescarga()
    End Sub

    ''' <summary>
    ''' Swaps the Start button for the Cancel button and calls evalGets so that at least one
    ''' category is selected. descargarContenido blocks until it finishes or is cancelled;
    ''' afterwards exit is authorized and the result is OK in either case.
    ''' </summary>
    Sub iniciarDescarga()
        btnStart.Visible = False
        btnCancel.Visible = True
        evalGets()
        descargarContenido(datos_serie)
        SALIDA_AUTORIZADA = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Sub descargarContenido(ByVal datos_serie As general.t_datos)
        Dim serieID As String = datos_serie._0_ID

        barra1.Value = 0
        barra2.Value = 0

        'contar items a descargar
        Try
            ' barra2.Maximum is the sum of banners, fan art, posters and actor names, so 3
            ' banners, 2 fan art, 4 posters and 5 actors give 14. Any exception here is swallowed,
            ' which leaves the previous maximum in place.
            Dim cant_banners As Integer = datos_serie._BANNERS.Count
            Dim cant_fanart As Integer = datos_serie._FANART.Count
            Dim cant_posters As Integer = datos_serie._POSTERS.Count
            Dim cant_actor_name As Integer = datos_serie._ACTORES(0).Count
            Dim cant_actor_character As Integer = datos_serie._ACTORES(1).Count
            Dim cant_actor_image As Integer = datos_serie._ACTORES(2).Count
            barra2.Maximum = cant_banners + cant_fanart + cant_posters + cant_actor_name
        Catch ex As Exception
        End Try

        'actors images -----------------------------------------------------------------------------------
        Try
            ' The actor folder path is d_series plus the series folder from getFolderSerie plus
            ' "\actors\". With overwriteData set, the folder and its contents are deleted right
            ' after it is created.
            Dim FILE_ACTOR As String = general.d_series + general.getFolderSerie(serieID, datos_serie._1_TITULO) + "\actors\"
            My.Computer.FileSystem.CreateDirectory(FILE_ACTOR)
            If overwriteData = True Then
                My.Computer.FileSystem.DeleteDirectory(FILE_ACTOR, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If

            ' These are three parallel lists indexed by the same ID. The loop is bounded by the
            ' image count, so a shorter name or character list raises an exception, and the outer
            ' Catch ends the actor section.
            Dim ACTORES_NAME As ArrayList = datos_serie._ACTORES(0)
            Dim ACTORES_CHARACTER As ArrayList = datos_serie._ACTORES(1)
            Dim ACTORES_IMAGE As ArrayList = datos_serie._ACTORES(2)
            Dim ACTOR_NAME As String
            Dim CHARACTER As String
            Dim ACTOR_IMAGEN As String
            Dim ID As Integer = 0
            barra1.Value = 0
            barra1.Maximum = ACTORES_IMAGE.Count

            While ID < ACTORES_IMAGE.Count
                ' Cancelling returns from the whole method. Unchecking Actors mid-run ends only
                ' this section, and the next section proceeds.
                If CANCELAR_PROCESO = True Then
                    Exit Sub
                End If
                If getActors.Checked = False Then
                    Exit While
                End If
                ACTOR_NAME = ACTORES_NAME(ID)
                CHARACTER = ACTORES_CHARACTER(ID)
                ACTOR_IMAGEN = ACTORES_IMAGE(ID)

                ' Processes pending clicks, including Cancel and the checkboxes, before each item.
                Windows.Forms.Application.DoEvents()
                ' ID is shown before it is incremented, so with five actors the first item reads
                ' "(0/5)".
                info1.Text = idioma.traducir("Downloading actors") & " (" & ID & "/" & ACTORES_IMAGE.Count & ")"
                info2.Text = "Total (" & barra2.Value & "/" & barra2.Maximum & ")"
                info3.Text = "[" & ACTOR_NAME & "] [" & CHARACTER & "]"

                'download image ---------------------------------------------------------------------
                ACTOR_NAME = ACTOR_NAME.Replace("/", ", ")
                CHARACTER = CHARACTER.Replace("/", ", ")
                general.quitarSignos(ACTOR_NAME, True)
                general.quitarSignos(CHARACTER, False)

                Dim FILE_serie As String = datos_serie._1_TITULO
                ' The folder, character and actor name are concatenated with no separator before
                ' ".jpg".
                Dim FILE_ACTOR_image As String = FILE_ACTOR + CHARACTER + ACTOR_NAME + ".jpg"
                Dim ACT_IMG As String = ""
                ' A failed download becomes an empty path, so FileExists is False, no preview
                ' loads, and the loop still advances.
                Try
                    ACT_IMG = general.descargarImagenActor(ACTOR_IMAGEN, ACTOR_NAME, CHARACTER, FILE_serie, FILE_ACTOR_image, overwriteData)
                Catch ex As Exception
                    ACT_IMG = ""
                End Try

                If My.Computer.FileSystem.FileExists(ACT_IMG) Then 'sabes que siempre tratara de descargar la imagen BB
                    preview.Load(IO.Path.GetFullPath(ACT_IMG))
                End If
                '-----------------------------------------------------------------end of: download image for actor

                ID = ID + 1
                barra1.Value = barra1.Value + 1
                barra2.Value = barra2.Value + 1
            End While
        Catch ex As Exception
        End Try
        ' Runs even when the actor section is skipped or fails, filling barra1 and showing
        ' COMPLETED.
        info3.Text = ""
        barra1.Value = barra1.Maximum
        info1.Text = "COMPLETED"
        Windows.Forms.Application.DoEvents()
        '-----------------------------------------------------------end of: actors images


        'load posters
        Dim FILE_POSTERS As String = general.d_series + general.getFolderSerie(serieID, datos_serie._1_TITULO) + "\posters\"
        ' Unlike the actor section, the poster, banner and fan art sections have no Try block, so
        ' exceptions from file operations or descargarImagen propagate out of descargarContenido.
        My.Computer.FileSystem.CreateDirectory(FILE_POSTERS)
        If overwriteData = True Then
            My.Computer.FileSystem.DeleteDirectory(FILE_POSTERS, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If

        Dim done_posters As Integer = 0
        barra1.Value = 0
        barra1.Maximum = datos_serie._POSTERS.Count

        For Each poster As String In datos_serie._POSTERS
            If CANCELAR_PROCESO = True Then
                Exit Sub
            End If
            If getPosters.Checked = False Then
                Exit For
            End If
            Windows.Forms.Application.DoEvents()
            info1.Text = idioma.traducir("Downloading posters") & " (" & done_posters & "/" & datos_serie._POSTERS.Count & ")"
            info2.Text = "Total (" & barra2.Value & "/" & barra2.Maximum & ")"

            ' The local name is the last path segment of the URL. For example, "posters/123-1.jpg"
            ' is saved as "123-1.jpg" in the posters folder.
            Dim nombre_poster As String = FILE_POSTERS + Path.GetFileName(poster)

            ' Without overwrite, an existing file is skipped but still counted through the label
            ' below.
            If overwriteData = False Then
                If My.Computer.FileSystem.FileExists(nombre_poster) = True Then
                    GoTo eval_posters
                End If
            End If

            ' descargarImagen returns the saved path, and the preview loads it only if that file
            ' exists.
            Dim ruta_poster As String = general.descargarImagen(poster, nombre_poster)
            If My.Computer.FileSystem.FileExists(ruta_poster) Then
                preview.Load(IO.Path.GetFullPath(ruta_poster))
            End If

' The skip path and the download path share this label, so the counters and both bars advance
' exactly once per poster.
eval_posters:
            done_posters = done_posters + 1
            barra1.Value = barra1.Value + 1
            barra2.Value = barra2.Value + 1
        Next
        barra1.Value = barra1.Maximum
        info1.Text = "COMPLETED"
        Windows.Forms.Application.DoEvents()
        '---------------------------------------------------------end of: posters download

        'load banners
        Dim FILE_BANNERS As String = general.d_series + general.getFolderSerie(serieID, datos_serie._1_TITULO) + "\banners\"
        ' Banners follow the same steps as posters: create or empty the folder, skip existing
        ' files unless overwriting, and advance the counters once per item.
        My.Computer.FileSystem.CreateDirectory(FILE_BANNERS)
        If overwriteData = True Then
            My.Computer.FileSystem.DeleteDirectory(FILE_BANNERS, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If

        Dim done_banners As Integer = 0
        barra1.Value = 0
        barra1.Maximum = datos_serie._BANNERS.Count
        For Each banner As String In datos_serie._BANNERS
            If CANCELAR_PROCESO = True Then
                Exit Sub
            End If
            If getBanners.Checked = False Then
                Exit For
            End If
            Windows.Forms.Application.DoEvents()
            info1.Text = idioma.traducir("Downloading banners") & " (" & done_banners & "/" & datos_serie._BANNERS.Count & ")"
            info2.Text = "Total (" & barra2.Value & "/" & barra2.Maximum & ")"

            Dim nombre_banner As String = FILE_BANNERS + Path.GetFileName(banner)

            If overwriteData = False Then
                If My.Computer.FileSystem.FileExists(nombre_banner) = True Then
                    GoTo eval_banners
                End If
            End If

            Dim ruta_banner As String = general.descargarImagen(banner, nombre_banner)
            If My.Computer.FileSystem.FileExists(ruta_banner) Then
                preview.Load(IO.Path.GetFullPath(ruta_banner))
            End If

eval_banners:
            done_banners = done_banners + 1
            barra1.Value = barra1.Value + 1
            barra2.Value = barra2.Value + 1
        Next
        barra1.Value = barra1.Maximum
        info1.Text = "COMPLETED"
        Windows.Forms.Application.DoEvents()
        '-------------------------------------------------------------end of: banners download

        'load fanart
        Dim FILE_FANART As String = general.d_series + general.getFolderSerie(serieID, datos_serie._1_TITULO) + "\fanart\"
        My.Computer.FileSystem.CreateDirectory(FILE_FANART)
        If overwriteData = True Then
            My.Computer.FileSystem.DeleteDirectory(FILE_FANART, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If

        Dim done_fanart As Integer = 0
        barra1.Value = 0
        barra1.Maximum = datos_serie._FANART.Count
        For Each FA As String In datos_serie._FANART
            If CANCELAR_PROCESO = True Then
                Exit Sub
            End If
            If getFanArt.Checked = False Then
                Exit For
            End If
            Windows.Forms.Application.DoEvents()
            info1.Text = idioma.traducir("Downloading fanart") & " (" & done_fanart & "/" & datos_serie._FANART.Count & ")"
            info2.Text = "Total (" & barra2.Value & "/" & barra2.Maximum & ")"

            Dim nombre_fa As String = ""
            ' A URL containing "vignette" in any letter case is saved as its base name plus
            ' "_extra.jpg". For example, "vignette/5.png" becomes "5_extra.jpg", while other URLs
            ' keep their own file name.
            If FA.ToLower.Contains("vignette") = True Then
                nombre_fa = FILE_FANART + Path.GetFileNameWithoutExtension(FA) + "_extra.jpg"
            Else
                nombre_fa = FILE_FANART + Path.GetFileName(FA)
            End If

            If overwriteData = False Then
                If My.Computer.FileSystem.FileExists(nombre_fa) = True Then
                    GoTo eval_fanart
                End If
            Else

            End If

            ' Same download-and-preview step as posters and banners. A skipped file jumps past it
            ' to eval_fanart.
            Dim ruta_fanart As String = general.descargarImagen(FA, nombre_fa)
            If My.Computer.FileSystem.FileExists(ruta_fanart) Then
                preview.Load(IO.Path.GetFullPath(ruta_fanart))
            End If

eval_fanart:
            done_fanart = done_fanart + 1
            barra1.Value = barra1.Value + 1
            barra2.Value = barra2.Value + 1
        Next
        barra1.Value = barra1.Maximum
        info1.Text = "COMPLETED"
        Windows.Forms.Application.DoEvents()
        '-------------------------------------------------------------end of: fanart download

        barra1.Maximum = 1
        ' Forces both bars to 1 of 1 so they show full even when categories were unchecked and
        ' barra2 never reached its sum.
        barra2.Maximum = 1
        barra1.Value = 1
        barra2.Value = 1

        Windows.Forms.Application.DoEvents()
        info1.Text = "COMPLETED"
        info2.Text = "COMPLETED"
        info3.Text = ""
        Windows.Forms.Application.DoEvents()
        ' Blocks the UI thread for 2.5 seconds so the completed state stays visible before
        ' iniciarDescarga closes the form.
        System.Threading.Thread.Sleep(2500)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancellation takes effect only at the next loop check, after the current image has
        ' finished downloading.
        If MsgBox(idioma.traducir("Do you want to stop the current download process?"), MsgBoxStyle.YesNo, idioma.traducir("Warning")) = MsgBoxResult.Yes Then
            CANCELAR_PROCESO = True
        End If
    End Sub

    Private Sub getBanners_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getBanners.CheckedChanged
        ' Each checkbox handler reruns evalGets. Unchecking a category during a download makes its
        ' running loop exit at the next item.
        evalGets()
    End Sub

    Private Sub getFanArt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getFanArt.CheckedChanged
        evalGets()
    End Sub

    Private Sub getPosters_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getPosters.CheckedChanged
        evalGets()
    End Sub

    Private Sub getActors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getActors.CheckedChanged
        evalGets()
    End Sub

    Sub evalGets()
        ' If every box is unchecked, Actors is rechecked. That fires getActors_CheckedChanged,
        ' which reenters evalGets, finds one box checked and only updates the colours.
        If getBanners.Checked = False And getFanArt.Checked = False And getPosters.Checked = False And getActors.Checked = False Then
            getActors.Checked = True
        End If

        ' A checked category is drawn in green-yellow and an unchecked one in white.
        If getBanners.Checked = False Then
            getBanners.ForeColor = Color.White
        Else
            getBanners.ForeColor = Color.GreenYellow
        End If

        If getFanArt.Checked = False Then
            getFanArt.ForeColor = Color.White
        Else
            getFanArt.ForeColor = Color.GreenYellow
        End If

        If getPosters.Checked = False Then
            getPosters.ForeColor = Color.White
        Else
            getPosters.ForeColor = Color.GreenYellow
        End If

        If getActors.Checked = False Then
            getActors.ForeColor = Color.White
        Else
            getActors.ForeColor = Color.GreenYellow
        End If
    End Sub
End Class
