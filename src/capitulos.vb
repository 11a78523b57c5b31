''' <summary>
''' A dialog for editing a show's seasons and, for each season, its list of chapter file paths. The
''' constructor reads every *.season file in the given folder: the file name becomes a season and
''' each non-empty line becomes a link. TEMPORADAS, CAPITULOS and the visible TEMPORADAS_v list are
''' kept parallel, so the same index means the same season in all three, and every add, rename or
''' delete updates them together. A timer recolours the buttons on each tick and sets their Tag to
''' "1" when usable or "0" when not; btnDelete2_Click relies on that Tag. OK and Cancel only set
''' DialogResult, and the two public lists hold the edited data.
''' </summary>
Public Class capitulos

    ''' <summary>
    ''' Season names in the order of TEMPORADAS_v's items; index i here, in CAPITULOS and in
    ''' TEMPORADAS_v is always the same season.
    ''' </summary>
    Public TEMPORADAS As New ArrayList
    ''' <summary>
    ''' One ArrayList of link strings (full file paths) per season, aligned by index with
    ''' TEMPORADAS.
    ''' </summary>
    Public CAPITULOS As New ArrayList
    Private SHOW_DIR As String = ""
    ''' <summary>
    ''' Folder of the last chapter pick; it starts empty, so the first file dialog opens at C:\.
    ''' </summary>
    Private LAST_DIR As String = ""

    'Carga temporadas/capitulos de los ficheros .season
    Sub New(ByVal CURRENT_DIR As String)

        InitializeComponent()
        ' Loading runs after InitializeComponent because addNewSeason writes into TEMPORADAS_v,
        ' which exists only once the controls are built.
        SHOW_DIR = CURRENT_DIR

        Dim DI_Desc As New System.IO.DirectoryInfo(SHOW_DIR)
        Dim FI_desc As System.IO.FileInfo()
        ' Only the top folder is searched, and seasons are added in the order GetFiles returns
        ' them.
        FI_desc = DI_Desc.GetFiles("*.season", System.IO.SearchOption.TopDirectoryOnly)

        For Each FILE As System.IO.FileInfo In FI_desc
            ' "SEASON 01.season" gives the season "SEASON 01".
            Dim season_name As String = System.IO.Path.GetFileNameWithoutExtension(FILE.FullName)
            addNewSeason(season_name)
            ' A read error is swallowed and the season keeps whatever links were read before it.
            Try
                ' Default ANSI encoding is used unless a byte order mark says otherwise (the third
                ' argument is True).
                Dim sr As New System.IO.StreamReader(FILE.FullName, System.Text.Encoding.Default, True)
                While Not sr.EndOfStream
                    Dim link As String = sr.ReadLine
                    ' Blank lines are skipped; a repeated link is dropped by addLinkToSeason.
                    If link <> "" Then
                        addLinkToSeason(season_name, link)
                    End If
                End While
                sr.Close()

            Catch ex As Exception
            End Try
        Next

        ' Runs last, once the season list is filled.
        traducirLOCAL()
    End Sub

    'MULTILANGUAGE
    Sub traducirLOCAL()
        idioma.traducirGUI(h1.Text)
        idioma.traducirGUI(h2.Text)

        idioma.traducirGUI(btnAdd1.GlowText)
        idioma.traducirGUI(btnAdd2.GlowText)
        idioma.traducirGUI(btnEdit1.GlowText)
        idioma.traducirGUI(btnDelete1.GlowText)
        idioma.traducirGUI(btnDelete2.GlowText)
        idioma.traducirGUI(btnCancel.GlowText)
        idioma.traducirGUI(btnOk.GlowText)

        Dim s1, s2 As String
        s1 = "[Click] Delete season selected."
        s2 = "[Ctrl+Click] Delete all."
        ' Two translated lines joined by a carriage return describe the plain-click and Ctrl+click
        ' modes of btnDelete1_Click.
        tip.SetToolTip(btnDelete1, idioma.traducir(s1) & vbCr & idioma.traducir(s2))

    End Sub


#Region "Add/Edit/Delete Seasons"

    'Añadir temporada
    Private Sub addNewSeason(ByVal season_name As String)
        Try
            ' An existing name is left untouched, so it keeps its links; duplicates are checked
            ' against the visible list.
            If Not TEMPORADAS_v.Items.Contains(season_name) Then
                TEMPORADAS_v.Items.Add(season_name)
                TEMPORADAS.Add(season_name)

                Dim links As New ArrayList
                ' The empty link list is added in the same step so CAPITULOS stays aligned with
                ' TEMPORADAS.
                CAPITULOS.Add(links)
            End If

        Catch ex As Exception

        End Try
    End Sub

    'Añadir temporada + link
    Private Sub addNewSeason(ByVal season_name As String, ByVal link As String)
        ' Called by addLinkToSeason for an unknown season, which is then created already holding
        ' its first link.
        Try
            If Not TEMPORADAS_v.Items.Contains(season_name) Then
                TEMPORADAS_v.Items.Add(season_name)
                TEMPORADAS.Add(season_name)

                Dim links As New ArrayList
                links.Add(link)
                CAPITULOS.Add(links)
            End If

        Catch ex As Exception

        End Try
    End Sub

    'Añadir link
    Public Sub addLinkToSeason(ByVal season_name As String, ByVal link As String)
        Try
            ' Membership is tested on TEMPORADAS, not the visible list.
            If TEMPORADAS.Contains(season_name) Then
                Dim temp As String = ""
                For i1 As Integer = 0 To TEMPORADAS.Count - 1
                    temp = TEMPORADAS(i1).ToString
                    If season_name = temp Then
                        ' Linear search for the season's index; only the first season with that
                        ' name receives the link.
                        Dim links As ArrayList = CAPITULOS(i1)
                        If Not links.Contains(link) Then
                            links.Add(link)
                            CAPITULOS.RemoveAt(i1)
                            CAPITULOS.Insert(i1, links)
                        End If
                        Exit For
                    End If
                Next
            Else
                ' An unknown season is created on the fly with this link.
                Me.addNewSeason(season_name, link)
            End If
        Catch ex As Exception
        End Try
    End Sub

    'aQUI Añade una o más temporadas
    Private Sub btnAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd1.Click

        Dim input As New textinput(idioma.traducir("Add season/s.."), False)

        If input.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Primero si es un formato "1-xxxx"
            If input.valor.Text.Contains("-") Then

                ' "1-10" splits into two parts. "3-" gives an empty second part that fails
                ' IsNumeric, and input with two dashes has three parts; both add nothing.
                Dim x As String() = input.valor.Text.Split("-")
                'xxx-xxxxx
                If x.Length = 2 Then
                    'If numbers
                    Dim a, b As String
                    a = x(0)
                    b = x(1)
                    Dim i0 As Integer = 0
                    Dim i1 As Integer = 0
                    ' Equal bounds are ignored, so "5-5" adds nothing.
                    If IsNumeric(a) And IsNumeric(b) And a <> b Then

                        ' The bounds are put in order, so "10-1" and "1-10" both give i0=1, i1=11;
                        ' i1 is one past the last season.
                        If CDbl(a) < CDbl(b) Then
                            i0 = a
                            i1 = b + 1
                        Else
                            i0 = b
                            i1 = a + 1
                        End If

                        ' The lower bound is clamped to 1, so "0-3" adds seasons 1 to 3.
                        If i0 <= 0 Then i0 = 1
                        Dim s As String
                        For i2 As Integer = i0 To i1 - 1
                            s = i2
                            ' Pads to the width of the upper bound, i1 - 1. "1-10" gives seasons
                            ' 01..10; "1-9" gives 1..9.
                            While s.Length < (i1 - 1).ToString.Length
                                s = "0" & s
                            End While
                            'If Has more than 1 digit in start, add a new digit
                            Dim ss As String = idioma.traducir("SEASON").ToUpper & " " & s
                            addNewSeason(ss)

                        Next
                    End If
                End If
            Else
                'si son várias paso cada una.
                Dim x As String() = input.valor.Text.Split(",")
                addSEASONS(x)
            End If

        End If

    End Sub

    'UP - distinguisca si es "numero" precedido de "season". Comprobar si existe.
    Public Sub addSEASONS(ByVal ts As String())
        Dim exists_some As Boolean = False
        For Each s As String In ts
            ' A bare number gets the translated "Season" prefix, and every entry is then
            ' upper-cased, so "3" becomes "<SEASON> 3".
            If IsNumeric(s) Then
                s = idioma.traducir("Season") & " " & s
            End If
            s = s.ToUpper
            If Not TEMPORADAS_v.Items.Contains(s) Then
                Me.addNewSeason(s)
            Else
                ' A single entry warns at once; with several entries the duplicates are collected
                ' into one warning after the loop.
                If ts.Length = 1 Then
                    MsgBox(idioma.traducir("Already exists a SEASON with that name."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
                Else
                    exists_some = True
                End If
            End If
        Next
        If exists_some Then
            MsgBox(idioma.traducir("Already exists some SEASONS with the same name."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
        End If
    End Sub

    'aQUI Añade 1 o más capitulos
    Private Sub btnAdd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd2.Click

        ' Chapters need a selected season to attach to.
        If TEMPORADAS_v.SelectedIndex = -1 Then
            Exit Sub
        End If

        'Browse File Dialog (UP)
        Dim ofd As New OpenFileDialog
        ofd.Title = idioma.traducir("Add one or more CHAPTERS") & ".."
        ofd.Filter = idioma.traducir("Any file") & " (*.*)|*.*"
        ofd.Multiselect = True
        If My.Computer.FileSystem.DirectoryExists(LAST_DIR) Then
            ofd.InitialDirectory = LAST_DIR
        Else
            ofd.InitialDirectory = "C:" & "\"
        End If
        ofd.FileName = ""

        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The folder is taken from the first selected file and reused by the next dialog.
            LAST_DIR = IO.Path.GetDirectoryName(ofd.FileName)
            Dim season As String = TEMPORADAS_v.Text
            ' The view is replaced with just the files picked now; the season's full stored list
            ' is shown again when it is reselected.
            CAPITULOS_v.Items.Clear()
            For Each s1 As String In ofd.FileNames
                addLinkToSeason(season, s1)
                CAPITULOS_v.Items.Add(System.IO.Path.GetFileNameWithoutExtension(s1))
            Next
        End If

    End Sub

    'Edit season
    Private Sub btnEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit1.Click

        If TEMPORADAS_v.SelectedIndex = -1 Then
            Exit Sub
        End If

        Dim input As New textinput(idioma.traducir("Edit SEASON") & "..", False)
        input.valor.Text = TEMPORADAS_v.Text
        If input.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ss As String = input.valor.Text
            Dim i1 As Integer = TEMPORADAS_v.SelectedIndex
            ' The item is swapped at the same index, so alignment with CAPITULOS holds; the name
            ' is stored as typed, without the upper-casing addSEASONS applies.
            TEMPORADAS_v.Items.RemoveAt(i1)
            TEMPORADAS_v.Items.Insert(i1, ss)
            TEMPORADAS(i1) = ss
        End If

    End Sub

    'Elimina una/s temporada/s
    Private Sub btnDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete1.Click

        Dim choose_delete_all As Boolean = False
        'Si es click en boton[ELIMINAR TODOS]
        If My.Computer.Keyboard.CtrlKeyDown Then
            choose_delete_all = True
        Else
            'Si es click en boton[ELIMINAR TEMPORADA SELECCIONADA]
            If TEMPORADAS_v.SelectedIndex = -1 Then
                Exit Sub
            End If
        End If

        If MsgBox(idioma.traducir("Are you sure?"), MsgBoxStyle.YesNo, idioma.traducir("Notice")) = MsgBoxResult.Yes Then
            If Not choose_delete_all Then
                ' The same index is removed from all three collections to keep them aligned.
                Dim i1 As Integer = TEMPORADAS_v.SelectedIndex
                TEMPORADAS_v.Items.RemoveAt(i1)
                TEMPORADAS.RemoveAt(i1)
                CAPITULOS.RemoveAt(i1)
                CAPITULOS_v.Items.Clear()
            Else
                If MsgBox(idioma.traducir("This operation is irreversible, are you sure?"), _
                          MsgBoxStyle.YesNo, idioma.traducir("Notice")) = MsgBoxResult.Yes Then
                    TEMPORADAS_v.Items.Clear()
                    CAPITULOS_v.Items.Clear()
                    TEMPORADAS.Clear()
                    CAPITULOS.Clear()
                End If
            End If
        End If

    End Sub

    'Elimina todos los capitulos de la temporada seleccionada
    Private Sub btnDelete2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete2.Click
        'No se elimina si tag="0"
        If btnDelete2.Tag = "0" Then
            Exit Sub
        End If
        If MsgBox(idioma.traducir("This operation is irreversible, are you sure?"), _
                  MsgBoxStyle.YesNo, idioma.traducir("Notice")) = MsgBoxResult.Yes Then
            Dim i1 As Integer = TEMPORADAS_v.SelectedIndex
            CAPITULOS_v.Items.Clear()

            ' The season keeps its name and position but gets a new, empty link list.
            Dim links As New ArrayList
            CAPITULOS.RemoveAt(i1)
            CAPITULOS.Insert(i1, links)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Polls the list state on every tick and restyles the buttons, writing Tag "1" (usable) or "0"
    ''' (unusable).
    ''' </summary>
    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick

        Dim T1 As Integer = TEMPORADAS_v.Items.Count
        Dim T2 As Integer = CAPITULOS_v.Items.Count

        ' With both lists empty, every action except adding seasons is greyed out.
        If T1 = 0 And T2 = 0 Then

            ' Once Tag is "0" the repaint is skipped, so an empty form is not redrawn on every
            ' tick.
            If btnEdit1.Tag <> "0" Then
                'BOTONES EDITAR Y BORRAR TEMPORADA
                btnEdit1.ThemeColor = Color.FromArgb(50, 50, 50)
                btnDelete1.ThemeColor = Color.FromArgb(50, 50, 50)
                btnEdit1.ForeColor = Color.White
                btnDelete1.ForeColor = Color.White
                btnEdit1.Tag = "0"
                btnDelete1.Tag = "0"
                btnEdit1.Refresh() : btnDelete1.Refresh()

                'BOTONES AÑADIR CAPITULO Y BORRAR TODO
                btnAdd2.ThemeColor = Color.FromArgb(50, 50, 50)
                btnDelete2.ThemeColor = Color.FromArgb(50, 50, 50)
                btnAdd2.ForeColor = Color.White
                btnAdd2.Tag = "0"
                btnDelete2.Tag = "0"
                btnAdd2.Refresh() : btnDelete2.Refresh()
            End If

        Else

            ' Items exist but none is selected, so the per-season actions are greyed.
            If TEMPORADAS_v.SelectedIndex = -1 Then

                'BOTONES EDITAR Y BORRAR TEMPORADA
                btnEdit1.ThemeColor = Color.FromArgb(50, 50, 50)
                btnDelete1.ThemeColor = Color.FromArgb(50, 50, 50)
                btnDelete2.ThemeColor = Color.FromArgb(50, 50, 50)
                btnAdd2.ThemeColor = Color.FromArgb(50, 50, 50)
                btnEdit1.ForeColor = Color.White
                btnDelete1.ForeColor = Color.White
                btnAdd2.ForeColor = Color.White
                btnEdit1.Tag = "0"
                btnDelete1.Tag = "0"
                btnDelete2.Tag = "0"
                btnAdd2.Tag = "0"
                btnEdit1.Refresh() : btnDelete1.Refresh() : btnDelete2.Refresh()

            Else


                btnEdit1.ThemeColor = Color.WhiteSmoke 'gray to lightly
                btnDelete1.ThemeColor = Color.WhiteSmoke 'gray to lightly
                'UP(Marcar tag!=0 cuando sea usable)
                btnAdd2.ThemeColor = Color.WhiteSmoke 'gray to lightly
                btnEdit1.ForeColor = Color.Black 'white to black
                btnDelete1.ForeColor = Color.Black 'white to black
                btnAdd2.ForeColor = Color.Black
                btnEdit1.Tag = "1"
                btnDelete1.Tag = "1"
                btnAdd2.Tag = "1"
                'UP2(Rojo si hay capitulos)
                If CAPITULOS_v.Items.Count > 0 Then
                    btnDelete2.ThemeColor = Color.FromArgb(192, 0, 0)
                    btnDelete2.Tag = "1"
                Else
                    btnDelete2.ThemeColor = Color.FromArgb(50, 50, 50)
                    btnDelete2.Tag = "0"
                End If

                btnEdit1.Refresh() : btnDelete1.Refresh() : btnDelete2.Refresh()

            End If

            btnAdd2.Refresh()

        End If

    End Sub

    Private Sub capitulos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The timer runs only while the form is open: it is enabled on Load and disabled here.
        tcontrol.Enabled = False
    End Sub

    Private Sub capitulos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        tcontrol.Enabled = True
    End Sub

    ''' <summary>
    ''' Rebuilds the chapter view from CAPITULOS at the same index, showing file names without
    ''' extensions.
    ''' </summary>
    Private Sub TEMPORADAS_v_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEMPORADAS_v.SelectedIndexChanged
        Try
            Dim i1 As Integer = TEMPORADAS_v.SelectedIndex
            ' The view is cleared before the -1 check, so deselecting leaves it empty.
            CAPITULOS_v.Items.Clear()
            If i1 = -1 Then Exit Sub

            Dim arrayCaps As ArrayList = CAPITULOS(i1)
            For Each ss As String In arrayCaps
                Dim s1 As String = System.IO.Path.GetFileNameWithoutExtension(ss)
                CAPITULOS_v.Items.Add(s1)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a form shown with ShowDialog and returns this value.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
