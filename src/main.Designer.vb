Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pTBC1 = New System.Windows.Forms.Panel()
        Me.TBC1 = New System.Windows.Forms.TabControl()
        Me.tp11 = New System.Windows.Forms.TabPage()
        Me.lista_series = New System.Windows.Forms.DataGridView()
        Me.cid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctitulo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cnota = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.cgenero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctemporadas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cinicio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cpathlocal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cenlace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.csinopsis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pseries_preview = New System.Windows.Forms.Panel()
        Me.btnPosterRandom = New PhoenixCtrls.ColorButton()
        Me.btnForzarPoster = New PhoenixCtrls.ColorButton()
        Me.btnLoadSerie = New PhoenixCtrls.ColorButton()
        Me.serie_preview = New System.Windows.Forms.Panel()
        Me.noPoster = New PhoenixCtrls.ColorLabel()
        Me.tp12 = New System.Windows.Forms.TabPage()
        Me.lista_actores1 = New System.Windows.Forms.DataGridView()
        Me.cactors1id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cactors1name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cactors1show = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cactors1role = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cactors1image = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pactor_preview1 = New System.Windows.Forms.Panel()
        Me.actor_paths = New System.Windows.Forms.ComboBox()
        Me.infoIMDB1 = New PhoenixCtrls.ColorButton()
        Me.btnVisorActores = New PhoenixCtrls.ColorButton()
        Me.actor_series = New System.Windows.Forms.ComboBox()
        Me.actor_roles = New System.Windows.Forms.ComboBox()
        Me.actor_preview1 = New System.Windows.Forms.Panel()
        Me.dROLE1 = New PhoenixCtrls.ColorLabel()
        Me.dSERIE1 = New PhoenixCtrls.ColorLabel()
        Me.pTBC2 = New System.Windows.Forms.Panel()
        Me.TBC2 = New System.Windows.Forms.TabControl()
        Me.tpSYNOPSIS = New System.Windows.Forms.TabPage()
        Me.panel_estado_main = New PhoenixCtrls.ColorPanel()
        Me.barra_estado_main = New System.Windows.Forms.ProgressBar()
        Me.CARGA1 = New System.Windows.Forms.Label()
        Me.btnLoadDir = New PhoenixCtrls.ColorButton()
        Me.sinopsis = New PhoenixCtrls.ColorLabel()
        Me.tpCHAPTERS = New System.Windows.Forms.TabPage()
        Me.lista_capitulos = New System.Windows.Forms.DataGridView()
        Me.cchapter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cchapterpath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cchapterexists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lista_temporadas = New System.Windows.Forms.DataGridView()
        Me.cseason = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpACTORS = New System.Windows.Forms.TabPage()
        Me.iActorNotExists = New System.Windows.Forms.PictureBox()
        Me.lista_actores2 = New System.Windows.Forms.DataGridView()
        Me.cactors2id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cactors2name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cactors2role = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cactors2image = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.actor_preview2 = New System.Windows.Forms.Panel()
        Me.dROLE2 = New PhoenixCtrls.ColorLabel()
        Me.dACTOR2 = New PhoenixCtrls.ColorLabel()
        Me.tpACTORSIMG = New System.Windows.Forms.TabPage()
        Me.panel_estado_actors = New PhoenixCtrls.ColorPanel()
        Me.barra_estado_actors = New System.Windows.Forms.ProgressBar()
        Me.CARGA2 = New System.Windows.Forms.Label()
        Me.cACTORS = New System.Windows.Forms.ListView()
        Me.tpBANNERS = New System.Windows.Forms.TabPage()
        Me.panel_estado_banners = New PhoenixCtrls.ColorPanel()
        Me.barra_estado_banners = New System.Windows.Forms.ProgressBar()
        Me.CARGA3 = New System.Windows.Forms.Label()
        Me.cBANNERS = New System.Windows.Forms.ListView()
        Me.tpPOSTERS = New System.Windows.Forms.TabPage()
        Me.panel_estado_posters = New PhoenixCtrls.ColorPanel()
        Me.barra_estado_posters = New System.Windows.Forms.ProgressBar()
        Me.CARGA4 = New System.Windows.Forms.Label()
        Me.CPOSTERS = New System.Windows.Forms.ListView()
        Me.tpFANART = New System.Windows.Forms.TabPage()
        Me.panel_estado_fanart = New PhoenixCtrls.ColorPanel()
        Me.barra_estado_fanart = New System.Windows.Forms.ProgressBar()
        Me.CARGA5 = New System.Windows.Forms.Label()
        Me.cFANART = New System.Windows.Forms.ListView()
        Me.ptitulo = New PhoenixCtrls.ColorPanel()
        Me.HEADER_SHOW = New PhoenixCtrls.ColorLabel()
        Me.infoIMDB2 = New PhoenixCtrls.ColorButton()
        Me.cbDetails = New PhoenixCtrls.ColorButton()
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.disp_banners = New System.Windows.Forms.ImageList(Me.components)
        Me.disp_fanart = New System.Windows.Forms.ImageList(Me.components)
        Me.disp_posters = New System.Windows.Forms.ImageList(Me.components)
        Me.disp_actors = New System.Windows.Forms.ImageList(Me.components)
        Me.ptop = New PhoenixCtrls.ColorPanel()
        Me.cbFull = New PhoenixCtrls.ColorButton()
        Me.wbhide2 = New System.Windows.Forms.WebBrowser()
        Me.wbhide1 = New System.Windows.Forms.WebBrowser()
        Me.logo_programa = New System.Windows.Forms.PictureBox()
        Me.btnUpdateMultimedia = New PhoenixCtrls.ColorButton()
        Me.cbAddSerie = New PhoenixCtrls.ColorButton()
        Me.btnRemove2 = New PhoenixCtrls.ColorButton()
        Me.btnRemove1 = New PhoenixCtrls.ColorButton()
        Me.ptools2 = New PhoenixCtrls.ColorPanel()
        Me.btn_d_banners = New PhoenixCtrls.ColorButton()
        Me.btnEditSynopsis = New PhoenixCtrls.ColorButton()
        Me.btn_d_fanart = New PhoenixCtrls.ColorButton()
        Me.btnEditMainPict = New PhoenixCtrls.ColorButton()
        Me.btnChapters = New PhoenixCtrls.ColorButton()
        Me.btn_d_posters = New PhoenixCtrls.ColorButton()
        Me.btn_d_actors = New PhoenixCtrls.ColorButton()
        Me.mainMenu = New System.Windows.Forms.MenuStrip()
        Me.m1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.m1a = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m1b = New System.Windows.Forms.ToolStripMenuItem()
        Me.m2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.m3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.m3e = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m3a = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.m3b = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.m3c = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.m3d = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.estado = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lnkFull = New System.Windows.Forms.ToolStripStatusLabel()
        Me.version_verde = New System.Windows.Forms.ToolStripStatusLabel()
        Me.version_amarillo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.version_azul = New System.Windows.Forms.ToolStripStatusLabel()
        Me.menu_principal = New PhoenixCtrls.ColorPanel()
        Me.pTBC1.SuspendLayout()
        Me.TBC1.SuspendLayout()
        Me.tp11.SuspendLayout()
        CType(Me.lista_series, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pseries_preview.SuspendLayout()
        Me.serie_preview.SuspendLayout()
        Me.tp12.SuspendLayout()
        CType(Me.lista_actores1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pactor_preview1.SuspendLayout()
        Me.actor_preview1.SuspendLayout()
        Me.pTBC2.SuspendLayout()
        Me.TBC2.SuspendLayout()
        Me.tpSYNOPSIS.SuspendLayout()
        Me.panel_estado_main.SuspendLayout()
        Me.tpCHAPTERS.SuspendLayout()
        CType(Me.lista_capitulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lista_temporadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpACTORS.SuspendLayout()
        CType(Me.iActorNotExists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lista_actores2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.actor_preview2.SuspendLayout()
        Me.tpACTORSIMG.SuspendLayout()
        Me.panel_estado_actors.SuspendLayout()
        Me.tpBANNERS.SuspendLayout()
        Me.panel_estado_banners.SuspendLayout()
        Me.tpPOSTERS.SuspendLayout()
        Me.panel_estado_posters.SuspendLayout()
        Me.tpFANART.SuspendLayout()
        Me.panel_estado_fanart.SuspendLayout()
        Me.ptitulo.SuspendLayout()
        Me.ptop.SuspendLayout()
        CType(Me.logo_programa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ptools2.SuspendLayout()
        Me.mainMenu.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.menu_principal.SuspendLayout()
        Me.SuspendLayout()
        '
        'pTBC1
        '
        Me.pTBC1.Controls.Add(Me.TBC1)
        Me.pTBC1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pTBC1.Location = New System.Drawing.Point(0, 102)
        Me.pTBC1.Name = "pTBC1"
        Me.pTBC1.Size = New System.Drawing.Size(1018, 130)
        Me.pTBC1.TabIndex = 0
        '
        'TBC1
        '
        Me.TBC1.Controls.Add(Me.tp11)
        Me.TBC1.Controls.Add(Me.tp12)
        Me.TBC1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBC1.Location = New System.Drawing.Point(0, 0)
        Me.TBC1.Name = "TBC1"
        Me.TBC1.SelectedIndex = 0
        Me.TBC1.Size = New System.Drawing.Size(1018, 130)
        Me.TBC1.TabIndex = 1
        '
        'tp11
        '
        Me.tp11.Controls.Add(Me.lista_series)
        Me.tp11.Controls.Add(Me.pseries_preview)
        Me.tp11.Location = New System.Drawing.Point(4, 23)
        Me.tp11.Name = "tp11"
        Me.tp11.Padding = New System.Windows.Forms.Padding(3)
        Me.tp11.Size = New System.Drawing.Size(1010, 103)
        Me.tp11.TabIndex = 0
        Me.tp11.Text = "TV Shows"
        Me.tp11.UseVisualStyleBackColor = True
        '
        'lista_series
        '
        Me.lista_series.AllowUserToAddRows = False
        Me.lista_series.AllowUserToDeleteRows = False
        Me.lista_series.AllowUserToResizeColumns = False
        Me.lista_series.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.lista_series.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lista_series.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.lista_series.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lista_series.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cid, Me.ctitulo, Me.cnota, Me.cgenero, Me.ctemporadas, Me.cinicio, Me.cpathlocal, Me.cenlace, Me.csinopsis})
        Me.lista_series.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lista_series.DefaultCellStyle = DataGridViewCellStyle2
        Me.lista_series.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lista_series.Location = New System.Drawing.Point(253, 3)
        Me.lista_series.MultiSelect = False
        Me.lista_series.Name = "lista_series"
        Me.lista_series.RowHeadersVisible = False
        Me.lista_series.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lista_series.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lista_series.Size = New System.Drawing.Size(754, 97)
        Me.lista_series.TabIndex = 0
        '
        'cid
        '
        Me.cid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cid.HeaderText = "ID"
        Me.cid.Name = "cid"
        Me.cid.ReadOnly = True
        Me.cid.Width = 46
        '
        'ctitulo
        '
        Me.ctitulo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ctitulo.HeaderText = "Title"
        Me.ctitulo.Name = "ctitulo"
        Me.ctitulo.ReadOnly = True
        '
        'cnota
        '
        Me.cnota.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cnota.HeaderText = "Rating"
        Me.cnota.Items.AddRange(New Object() {"Not Seen", "10 - Excellent", "09 - Great", "08 - Very Good", "07 - Good", "06 - Interesting", "05 - Decent", "04 - Regular", "03 - Poor", "02 - Bad", "01 - Awful", "00 - Infamous"})
        Me.cnota.Name = "cnota"
        Me.cnota.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cnota.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cnota.Width = 72
        '
        'cgenero
        '
        Me.cgenero.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cgenero.HeaderText = "Genre"
        Me.cgenero.Name = "cgenero"
        Me.cgenero.Width = 70
        '
        'ctemporadas
        '
        Me.ctemporadas.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ctemporadas.HeaderText = "Seasons"
        Me.ctemporadas.Name = "ctemporadas"
        Me.ctemporadas.Width = 86
        '
        'cinicio
        '
        Me.cinicio.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cinicio.HeaderText = "Start Date"
        Me.cinicio.Name = "cinicio"
        Me.cinicio.Width = 97
        '
        'cpathlocal
        '
        Me.cpathlocal.HeaderText = "Path"
        Me.cpathlocal.Name = "cpathlocal"
        Me.cpathlocal.ReadOnly = True
        Me.cpathlocal.Visible = False
        '
        'cenlace
        '
        Me.cenlace.HeaderText = "Link"
        Me.cenlace.Name = "cenlace"
        Me.cenlace.ReadOnly = True
        Me.cenlace.Visible = False
        '
        'csinopsis
        '
        Me.csinopsis.HeaderText = "Synopsis"
        Me.csinopsis.Name = "csinopsis"
        Me.csinopsis.ReadOnly = True
        Me.csinopsis.Visible = False
        '
        'pseries_preview
        '
        Me.pseries_preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pseries_preview.Controls.Add(Me.btnPosterRandom)
        Me.pseries_preview.Controls.Add(Me.btnForzarPoster)
        Me.pseries_preview.Controls.Add(Me.btnLoadSerie)
        Me.pseries_preview.Controls.Add(Me.serie_preview)
        Me.pseries_preview.Dock = System.Windows.Forms.DockStyle.Left
        Me.pseries_preview.Location = New System.Drawing.Point(3, 3)
        Me.pseries_preview.MaximumSize = New System.Drawing.Size(250, 0)
        Me.pseries_preview.Name = "pseries_preview"
        Me.pseries_preview.Size = New System.Drawing.Size(250, 97)
        Me.pseries_preview.TabIndex = 12
        Me.pseries_preview.Visible = False
        '
        'btnPosterRandom
        '
        Me.btnPosterRandom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPosterRandom.BackColor = System.Drawing.Color.Transparent
        Me.btnPosterRandom.BorderColor = System.Drawing.Color.Black
        Me.btnPosterRandom.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnPosterRandom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPosterRandom.FillRounded = True
        Me.btnPosterRandom.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPosterRandom.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnPosterRandom.GlowAnimationSpeed = 50
        Me.btnPosterRandom.GlowColor = System.Drawing.Color.Black
        Me.btnPosterRandom.GlowText = "Use random posters"
        Me.btnPosterRandom.GradientColor = System.Drawing.Color.Black
        Me.btnPosterRandom.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnPosterRandom.GradientEnable = True
        Me.btnPosterRandom.GradientStrength = 50
        Me.btnPosterRandom.Location = New System.Drawing.Point(10, 13)
        Me.btnPosterRandom.Name = "btnPosterRandom"
        Me.btnPosterRandom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPosterRandom.RoundRadius = 8
        Me.btnPosterRandom.Size = New System.Drawing.Size(230, 40)
        Me.btnPosterRandom.TabIndex = 17
        Me.btnPosterRandom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPosterRandom.TextGlowColor = System.Drawing.Color.White
        Me.btnPosterRandom.TextGlowItensity = 1
        Me.btnPosterRandom.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnPosterRandom.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPosterRandom.ThemeOpacity = 255
        Me.btnPosterRandom.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnPosterRandom.Toggled = False
        Me.btnPosterRandom.UseCompatibleTextRendering = True
        '
        'btnForzarPoster
        '
        Me.btnForzarPoster.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnForzarPoster.BackColor = System.Drawing.Color.Transparent
        Me.btnForzarPoster.BorderColor = System.Drawing.Color.Black
        Me.btnForzarPoster.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnForzarPoster.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnForzarPoster.FillRounded = True
        Me.btnForzarPoster.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnForzarPoster.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnForzarPoster.GlowAnimationSpeed = 50
        Me.btnForzarPoster.GlowColor = System.Drawing.Color.Black
        Me.btnForzarPoster.GlowText = "Set a poster for this TV Show"
        Me.btnForzarPoster.GradientColor = System.Drawing.Color.Black
        Me.btnForzarPoster.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnForzarPoster.GradientEnable = True
        Me.btnForzarPoster.GradientStrength = 50
        Me.btnForzarPoster.Location = New System.Drawing.Point(10, -23)
        Me.btnForzarPoster.Name = "btnForzarPoster"
        Me.btnForzarPoster.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnForzarPoster.RoundRadius = 8
        Me.btnForzarPoster.Size = New System.Drawing.Size(230, 40)
        Me.btnForzarPoster.TabIndex = 16
        Me.btnForzarPoster.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnForzarPoster.TextGlowColor = System.Drawing.Color.White
        Me.btnForzarPoster.TextGlowItensity = 1
        Me.btnForzarPoster.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnForzarPoster.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnForzarPoster.ThemeOpacity = 255
        Me.btnForzarPoster.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnForzarPoster.Toggled = False
        Me.btnForzarPoster.UseCompatibleTextRendering = True
        '
        'btnLoadSerie
        '
        Me.btnLoadSerie.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoadSerie.BackColor = System.Drawing.Color.Transparent
        Me.btnLoadSerie.BorderColor = System.Drawing.Color.Black
        Me.btnLoadSerie.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnLoadSerie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadSerie.FillRounded = True
        Me.btnLoadSerie.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadSerie.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnLoadSerie.GlowAnimationSpeed = 50
        Me.btnLoadSerie.GlowColor = System.Drawing.Color.Black
        Me.btnLoadSerie.GlowText = "Load this TV Show.."
        Me.btnLoadSerie.GradientColor = System.Drawing.Color.Black
        Me.btnLoadSerie.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnLoadSerie.GradientEnable = True
        Me.btnLoadSerie.GradientStrength = 50
        Me.btnLoadSerie.Location = New System.Drawing.Point(10, 49)
        Me.btnLoadSerie.Name = "btnLoadSerie"
        Me.btnLoadSerie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLoadSerie.RoundRadius = 8
        Me.btnLoadSerie.Size = New System.Drawing.Size(230, 40)
        Me.btnLoadSerie.TabIndex = 15
        Me.btnLoadSerie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLoadSerie.TextGlowColor = System.Drawing.Color.White
        Me.btnLoadSerie.TextGlowItensity = 1
        Me.btnLoadSerie.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnLoadSerie.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLoadSerie.ThemeOpacity = 255
        Me.btnLoadSerie.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnLoadSerie.Toggled = False
        Me.btnLoadSerie.UseCompatibleTextRendering = True
        '
        'serie_preview
        '
        Me.serie_preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.serie_preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.serie_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.serie_preview.Controls.Add(Me.noPoster)
        Me.serie_preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.serie_preview.Location = New System.Drawing.Point(18, 11)
        Me.serie_preview.Name = "serie_preview"
        Me.serie_preview.Size = New System.Drawing.Size(214, 320)
        Me.serie_preview.TabIndex = 10
        '
        'noPoster
        '
        Me.noPoster.BackColor = System.Drawing.Color.Transparent
        Me.noPoster.Border = PhoenixCtrls.ColorLabel.BorderType.Left
        Me.noPoster.BorderColor = System.Drawing.Color.Black
        Me.noPoster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.noPoster.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.noPoster.FillOpacity = 150
        Me.noPoster.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic)
        Me.noPoster.ForeColor = System.Drawing.Color.White
        Me.noPoster.GlowAnimationSpeed = 100
        Me.noPoster.GlowColor = System.Drawing.Color.RoyalBlue
        Me.noPoster.GlowItensity = 5
        Me.noPoster.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.None
        Me.noPoster.GradientStrength = 50
        Me.noPoster.Image = Nothing
        Me.noPoster.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleMiddle
        Me.noPoster.Location = New System.Drawing.Point(0, 0)
        Me.noPoster.Name = "noPoster"
        Me.noPoster.RoundRadius = 1
        Me.noPoster.Size = New System.Drawing.Size(212, 318)
        Me.noPoster.TabIndex = 9
        Me.noPoster.TabStop = False
        Me.noPoster.Text = "No Poster"
        Me.noPoster.TextAlign = System.Drawing.StringAlignment.Center
        Me.noPoster.Visible = False
        '
        'tp12
        '
        Me.tp12.Controls.Add(Me.lista_actores1)
        Me.tp12.Controls.Add(Me.pactor_preview1)
        Me.tp12.Location = New System.Drawing.Point(4, 22)
        Me.tp12.Name = "tp12"
        Me.tp12.Padding = New System.Windows.Forms.Padding(3)
        Me.tp12.Size = New System.Drawing.Size(1010, 104)
        Me.tp12.TabIndex = 1
        Me.tp12.Text = "Actors"
        Me.tp12.UseVisualStyleBackColor = True
        '
        'lista_actores1
        '
        Me.lista_actores1.AllowUserToAddRows = False
        Me.lista_actores1.AllowUserToDeleteRows = False
        Me.lista_actores1.AllowUserToResizeColumns = False
        Me.lista_actores1.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.lista_actores1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.lista_actores1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.lista_actores1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lista_actores1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cactors1id, Me.cactors1name, Me.cactors1show, Me.cactors1role, Me.cactors1image})
        Me.lista_actores1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lista_actores1.DefaultCellStyle = DataGridViewCellStyle4
        Me.lista_actores1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lista_actores1.Location = New System.Drawing.Point(253, 3)
        Me.lista_actores1.MultiSelect = False
        Me.lista_actores1.Name = "lista_actores1"
        Me.lista_actores1.RowHeadersVisible = False
        Me.lista_actores1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lista_actores1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lista_actores1.Size = New System.Drawing.Size(754, 98)
        Me.lista_actores1.TabIndex = 1
        '
        'cactors1id
        '
        Me.cactors1id.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cactors1id.HeaderText = "ID"
        Me.cactors1id.Name = "cactors1id"
        Me.cactors1id.ReadOnly = True
        Me.cactors1id.Width = 46
        '
        'cactors1name
        '
        Me.cactors1name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cactors1name.HeaderText = "Name"
        Me.cactors1name.Name = "cactors1name"
        Me.cactors1name.ReadOnly = True
        Me.cactors1name.Width = 68
        '
        'cactors1show
        '
        Me.cactors1show.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cactors1show.HeaderText = "Shows"
        Me.cactors1show.Name = "cactors1show"
        Me.cactors1show.ReadOnly = True
        '
        'cactors1role
        '
        Me.cactors1role.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cactors1role.HeaderText = "Roles"
        Me.cactors1role.Name = "cactors1role"
        Me.cactors1role.ReadOnly = True
        '
        'cactors1image
        '
        Me.cactors1image.HeaderText = "Image Path"
        Me.cactors1image.Name = "cactors1image"
        Me.cactors1image.ReadOnly = True
        Me.cactors1image.Visible = False
        '
        'pactor_preview1
        '
        Me.pactor_preview1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pactor_preview1.Controls.Add(Me.actor_paths)
        Me.pactor_preview1.Controls.Add(Me.infoIMDB1)
        Me.pactor_preview1.Controls.Add(Me.btnVisorActores)
        Me.pactor_preview1.Controls.Add(Me.actor_series)
        Me.pactor_preview1.Controls.Add(Me.actor_roles)
        Me.pactor_preview1.Controls.Add(Me.actor_preview1)
        Me.pactor_preview1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pactor_preview1.Location = New System.Drawing.Point(3, 3)
        Me.pactor_preview1.MaximumSize = New System.Drawing.Size(250, 0)
        Me.pactor_preview1.Name = "pactor_preview1"
        Me.pactor_preview1.Size = New System.Drawing.Size(250, 98)
        Me.pactor_preview1.TabIndex = 11
        Me.pactor_preview1.Visible = False
        '
        'actor_paths
        '
        Me.actor_paths.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actor_paths.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.actor_paths.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actor_paths.FormattingEnabled = True
        Me.actor_paths.Location = New System.Drawing.Point(18, 419)
        Me.actor_paths.Name = "actor_paths"
        Me.actor_paths.Size = New System.Drawing.Size(55, 26)
        Me.actor_paths.TabIndex = 16
        Me.actor_paths.TabStop = False
        Me.actor_paths.Visible = False
        '
        'infoIMDB1
        '
        Me.infoIMDB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.infoIMDB1.BackColor = System.Drawing.Color.Transparent
        Me.infoIMDB1.BorderColor = System.Drawing.Color.Black
        Me.infoIMDB1.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.infoIMDB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.infoIMDB1.FillRounded = True
        Me.infoIMDB1.Font = New System.Drawing.Font("Verdana", 12.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic))
        Me.infoIMDB1.ForeColor = System.Drawing.Color.Black
        Me.infoIMDB1.GlowAnimationSpeed = 50
        Me.infoIMDB1.GlowColor = System.Drawing.Color.Black
        Me.infoIMDB1.GlowText = "IMDB"
        Me.infoIMDB1.GradientColor = System.Drawing.Color.Black
        Me.infoIMDB1.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.infoIMDB1.GradientEnable = True
        Me.infoIMDB1.GradientStrength = 50
        Me.infoIMDB1.Location = New System.Drawing.Point(148, 50)
        Me.infoIMDB1.Name = "infoIMDB1"
        Me.infoIMDB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.infoIMDB1.RoundRadius = 8
        Me.infoIMDB1.Size = New System.Drawing.Size(89, 40)
        Me.infoIMDB1.TabIndex = 8
        Me.infoIMDB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.infoIMDB1.TextGlowColor = System.Drawing.Color.White
        Me.infoIMDB1.TextGlowItensity = 1
        Me.infoIMDB1.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.infoIMDB1.ThemeColor = System.Drawing.Color.Gold
        Me.infoIMDB1.ThemeOpacity = 255
        Me.infoIMDB1.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.infoIMDB1.Toggled = False
        Me.infoIMDB1.UseCompatibleTextRendering = True
        '
        'btnVisorActores
        '
        Me.btnVisorActores.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVisorActores.BackColor = System.Drawing.Color.Transparent
        Me.btnVisorActores.BorderColor = System.Drawing.Color.Black
        Me.btnVisorActores.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnVisorActores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVisorActores.FillRounded = True
        Me.btnVisorActores.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisorActores.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnVisorActores.GlowAnimationSpeed = 50
        Me.btnVisorActores.GlowColor = System.Drawing.Color.Black
        Me.btnVisorActores.GlowText = "Show details"
        Me.btnVisorActores.GradientColor = System.Drawing.Color.Black
        Me.btnVisorActores.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnVisorActores.GradientEnable = True
        Me.btnVisorActores.GradientStrength = 50
        Me.btnVisorActores.Location = New System.Drawing.Point(10, 50)
        Me.btnVisorActores.Name = "btnVisorActores"
        Me.btnVisorActores.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnVisorActores.RoundRadius = 8
        Me.btnVisorActores.Size = New System.Drawing.Size(133, 40)
        Me.btnVisorActores.TabIndex = 15
        Me.btnVisorActores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnVisorActores.TextGlowColor = System.Drawing.Color.White
        Me.btnVisorActores.TextGlowItensity = 1
        Me.btnVisorActores.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnVisorActores.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.btnVisorActores.ThemeOpacity = 255
        Me.btnVisorActores.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnVisorActores.Toggled = False
        Me.btnVisorActores.UseCompatibleTextRendering = True
        '
        'actor_series
        '
        Me.actor_series.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actor_series.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.actor_series.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actor_series.FormattingEnabled = True
        Me.actor_series.Location = New System.Drawing.Point(18, 344)
        Me.actor_series.Name = "actor_series"
        Me.actor_series.Size = New System.Drawing.Size(214, 26)
        Me.actor_series.TabIndex = 12
        Me.actor_series.TabStop = False
        '
        'actor_roles
        '
        Me.actor_roles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.actor_roles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.actor_roles.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actor_roles.FormattingEnabled = True
        Me.actor_roles.Location = New System.Drawing.Point(18, 380)
        Me.actor_roles.Name = "actor_roles"
        Me.actor_roles.Size = New System.Drawing.Size(214, 26)
        Me.actor_roles.TabIndex = 11
        Me.actor_roles.TabStop = False
        '
        'actor_preview1
        '
        Me.actor_preview1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.actor_preview1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.actor_preview1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actor_preview1.Controls.Add(Me.dROLE1)
        Me.actor_preview1.Controls.Add(Me.dSERIE1)
        Me.actor_preview1.Location = New System.Drawing.Point(18, 11)
        Me.actor_preview1.Name = "actor_preview1"
        Me.actor_preview1.Size = New System.Drawing.Size(214, 320)
        Me.actor_preview1.TabIndex = 10
        '
        'dROLE1
        '
        Me.dROLE1.BackColor = System.Drawing.Color.Transparent
        Me.dROLE1.Border = PhoenixCtrls.ColorLabel.BorderType.Left
        Me.dROLE1.BorderColor = System.Drawing.Color.Black
        Me.dROLE1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dROLE1.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dROLE1.FillOpacity = 150
        Me.dROLE1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic)
        Me.dROLE1.ForeColor = System.Drawing.Color.White
        Me.dROLE1.GlowAnimationSpeed = 100
        Me.dROLE1.GlowColor = System.Drawing.Color.RoyalBlue
        Me.dROLE1.GlowItensity = 5
        Me.dROLE1.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.None
        Me.dROLE1.GradientStrength = 50
        Me.dROLE1.Image = Nothing
        Me.dROLE1.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleMiddle
        Me.dROLE1.Location = New System.Drawing.Point(0, 288)
        Me.dROLE1.Name = "dROLE1"
        Me.dROLE1.RoundRadius = 1
        Me.dROLE1.Size = New System.Drawing.Size(212, 30)
        Me.dROLE1.TabIndex = 8
        Me.dROLE1.TabStop = False
        Me.dROLE1.TextAlign = System.Drawing.StringAlignment.Center
        '
        'dSERIE1
        '
        Me.dSERIE1.BackColor = System.Drawing.Color.Transparent
        Me.dSERIE1.Border = PhoenixCtrls.ColorLabel.BorderType.Left
        Me.dSERIE1.BorderColor = System.Drawing.Color.Black
        Me.dSERIE1.Dock = System.Windows.Forms.DockStyle.Top
        Me.dSERIE1.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dSERIE1.FillOpacity = 150
        Me.dSERIE1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Italic)
        Me.dSERIE1.ForeColor = System.Drawing.Color.White
        Me.dSERIE1.GlowAnimationSpeed = 100
        Me.dSERIE1.GlowColor = System.Drawing.Color.AliceBlue
        Me.dSERIE1.GlowItensity = 5
        Me.dSERIE1.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.None
        Me.dSERIE1.GradientStrength = 50
        Me.dSERIE1.Image = Nothing
        Me.dSERIE1.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleMiddle
        Me.dSERIE1.Location = New System.Drawing.Point(0, 0)
        Me.dSERIE1.Name = "dSERIE1"
        Me.dSERIE1.RoundRadius = 1
        Me.dSERIE1.Size = New System.Drawing.Size(212, 30)
        Me.dSERIE1.TabIndex = 8
        Me.dSERIE1.TabStop = False
        Me.dSERIE1.TextAlign = System.Drawing.StringAlignment.Center
        '
        'pTBC2
        '
        Me.pTBC2.Controls.Add(Me.TBC2)
        Me.pTBC2.Controls.Add(Me.ptitulo)
        Me.pTBC2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pTBC2.Location = New System.Drawing.Point(0, 232)
        Me.pTBC2.MaximumSize = New System.Drawing.Size(0, 400)
        Me.pTBC2.MinimumSize = New System.Drawing.Size(0, 45)
        Me.pTBC2.Name = "pTBC2"
        Me.pTBC2.Size = New System.Drawing.Size(1018, 400)
        Me.pTBC2.TabIndex = 0
        Me.pTBC2.Visible = False
        '
        'TBC2
        '
        Me.TBC2.Controls.Add(Me.tpSYNOPSIS)
        Me.TBC2.Controls.Add(Me.tpCHAPTERS)
        Me.TBC2.Controls.Add(Me.tpACTORS)
        Me.TBC2.Controls.Add(Me.tpACTORSIMG)
        Me.TBC2.Controls.Add(Me.tpBANNERS)
        Me.TBC2.Controls.Add(Me.tpPOSTERS)
        Me.TBC2.Controls.Add(Me.tpFANART)
        Me.TBC2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBC2.Location = New System.Drawing.Point(0, 47)
        Me.TBC2.Name = "TBC2"
        Me.TBC2.SelectedIndex = 0
        Me.TBC2.Size = New System.Drawing.Size(1018, 353)
        Me.TBC2.TabIndex = 2
        '
        'tpSYNOPSIS
        '
        Me.tpSYNOPSIS.BackColor = System.Drawing.Color.Black
        Me.tpSYNOPSIS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tpSYNOPSIS.Controls.Add(Me.panel_estado_main)
        Me.tpSYNOPSIS.Controls.Add(Me.sinopsis)
        Me.tpSYNOPSIS.Location = New System.Drawing.Point(4, 23)
        Me.tpSYNOPSIS.Name = "tpSYNOPSIS"
        Me.tpSYNOPSIS.Size = New System.Drawing.Size(1010, 326)
        Me.tpSYNOPSIS.TabIndex = 6
        Me.tpSYNOPSIS.Text = "Introduction"
        '
        'panel_estado_main
        '
        Me.panel_estado_main.BackColor = System.Drawing.Color.Transparent
        Me.panel_estado_main.Border = True
        Me.panel_estado_main.BorderColor = System.Drawing.Color.Black
        Me.panel_estado_main.BorderSize = 1
        Me.panel_estado_main.Controls.Add(Me.barra_estado_main)
        Me.panel_estado_main.Controls.Add(Me.CARGA1)
        Me.panel_estado_main.Controls.Add(Me.btnLoadDir)
        Me.panel_estado_main.Dock = System.Windows.Forms.DockStyle.Left
        Me.panel_estado_main.DragMainForm = False
        Me.panel_estado_main.DropShadow = False
        Me.panel_estado_main.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_estado_main.DropShadowIntensity = 1
        Me.panel_estado_main.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.panel_estado_main.EmboseColor = System.Drawing.Color.White
        Me.panel_estado_main.EmboseOpacity = CType(100, Byte)
        Me.panel_estado_main.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.panel_estado_main.FillColor = System.Drawing.Color.Gainsboro
        Me.panel_estado_main.FillOpacity = 255
        Me.panel_estado_main.GradientColor = System.Drawing.Color.White
        Me.panel_estado_main.GradientEnable = True
        Me.panel_estado_main.GradientStrength = 50
        Me.panel_estado_main.Location = New System.Drawing.Point(0, 0)
        Me.panel_estado_main.Moveable = False
        Me.panel_estado_main.Name = "panel_estado_main"
        Me.panel_estado_main.RoundRadius = 0
        Me.panel_estado_main.Size = New System.Drawing.Size(470, 326)
        Me.panel_estado_main.SplitterH = 0
        Me.panel_estado_main.SplitterV = 0
        Me.panel_estado_main.TabIndex = 5
        Me.panel_estado_main.Visible = False
        '
        'barra_estado_main
        '
        Me.barra_estado_main.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra_estado_main.Location = New System.Drawing.Point(28, 55)
        Me.barra_estado_main.Name = "barra_estado_main"
        Me.barra_estado_main.Size = New System.Drawing.Size(415, 21)
        Me.barra_estado_main.TabIndex = 4
        '
        'CARGA1
        '
        Me.CARGA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARGA1.AutoSize = True
        Me.CARGA1.Font = New System.Drawing.Font("Verdana", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CARGA1.ForeColor = System.Drawing.Color.Black
        Me.CARGA1.Location = New System.Drawing.Point(24, 21)
        Me.CARGA1.Name = "CARGA1"
        Me.CARGA1.Size = New System.Drawing.Size(438, 20)
        Me.CARGA1.TabIndex = 1
        Me.CARGA1.Text = "Loading content, please wait a few seconds.."
        Me.CARGA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLoadDir
        '
        Me.btnLoadDir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadDir.BackColor = System.Drawing.Color.Transparent
        Me.btnLoadDir.BorderColor = System.Drawing.Color.Black
        Me.btnLoadDir.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnLoadDir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadDir.FillRounded = True
        Me.btnLoadDir.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnLoadDir.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnLoadDir.GlowAnimationSpeed = 50
        Me.btnLoadDir.GlowColor = System.Drawing.Color.Black
        Me.btnLoadDir.GlowText = "Load main directory"
        Me.btnLoadDir.GradientColor = System.Drawing.Color.Black
        Me.btnLoadDir.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnLoadDir.GradientEnable = True
        Me.btnLoadDir.GradientStrength = 50
        Me.btnLoadDir.Location = New System.Drawing.Point(19, 272)
        Me.btnLoadDir.Name = "btnLoadDir"
        Me.btnLoadDir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLoadDir.RoundRadius = 8
        Me.btnLoadDir.Size = New System.Drawing.Size(177, 40)
        Me.btnLoadDir.TabIndex = 1
        Me.btnLoadDir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLoadDir.TextGlowColor = System.Drawing.Color.White
        Me.btnLoadDir.TextGlowItensity = 1
        Me.btnLoadDir.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnLoadDir.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLoadDir.ThemeOpacity = 255
        Me.btnLoadDir.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnLoadDir.Toggled = False
        Me.btnLoadDir.UseCompatibleTextRendering = True
        Me.btnLoadDir.Visible = False
        '
        'sinopsis
        '
        Me.sinopsis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sinopsis.BackColor = System.Drawing.Color.Transparent
        Me.sinopsis.Border = PhoenixCtrls.ColorLabel.BorderType.Left
        Me.sinopsis.BorderColor = System.Drawing.Color.Black
        Me.sinopsis.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sinopsis.FillOpacity = 125
        Me.sinopsis.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sinopsis.ForeColor = System.Drawing.Color.White
        Me.sinopsis.GlowAnimationSpeed = 100
        Me.sinopsis.GlowColor = System.Drawing.Color.White
        Me.sinopsis.GlowItensity = 5
        Me.sinopsis.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.Background
        Me.sinopsis.GradientStrength = 50
        Me.sinopsis.Image = Nothing
        Me.sinopsis.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleMiddle
        Me.sinopsis.Location = New System.Drawing.Point(490, 3)
        Me.sinopsis.Name = "sinopsis"
        Me.sinopsis.RoundRadius = 3
        Me.sinopsis.Size = New System.Drawing.Size(500, 320)
        Me.sinopsis.TabIndex = 6
        Me.sinopsis.TabStop = False
        Me.sinopsis.Text = "Sinopsis"
        Me.sinopsis.TextAlign = System.Drawing.StringAlignment.Center
        '
        'tpCHAPTERS
        '
        Me.tpCHAPTERS.Controls.Add(Me.lista_capitulos)
        Me.tpCHAPTERS.Controls.Add(Me.lista_temporadas)
        Me.tpCHAPTERS.Location = New System.Drawing.Point(4, 22)
        Me.tpCHAPTERS.Name = "tpCHAPTERS"
        Me.tpCHAPTERS.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCHAPTERS.Size = New System.Drawing.Size(1010, 327)
        Me.tpCHAPTERS.TabIndex = 0
        Me.tpCHAPTERS.Text = "Chapters"
        Me.tpCHAPTERS.UseVisualStyleBackColor = True
        '
        'lista_capitulos
        '
        Me.lista_capitulos.AllowUserToAddRows = False
        Me.lista_capitulos.AllowUserToDeleteRows = False
        Me.lista_capitulos.AllowUserToResizeColumns = False
        Me.lista_capitulos.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.lista_capitulos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.lista_capitulos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.lista_capitulos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lista_capitulos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cchapter, Me.cchapterpath, Me.cchapterexists})
        Me.lista_capitulos.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lista_capitulos.DefaultCellStyle = DataGridViewCellStyle6
        Me.lista_capitulos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lista_capitulos.Location = New System.Drawing.Point(231, 3)
        Me.lista_capitulos.MultiSelect = False
        Me.lista_capitulos.Name = "lista_capitulos"
        Me.lista_capitulos.RowHeadersVisible = False
        Me.lista_capitulos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lista_capitulos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lista_capitulos.Size = New System.Drawing.Size(776, 321)
        Me.lista_capitulos.TabIndex = 0
        '
        'cchapter
        '
        Me.cchapter.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cchapter.HeaderText = "Chapter"
        Me.cchapter.Name = "cchapter"
        Me.cchapter.ReadOnly = True
        '
        'cchapterpath
        '
        Me.cchapterpath.HeaderText = "Path"
        Me.cchapterpath.Name = "cchapterpath"
        Me.cchapterpath.ReadOnly = True
        Me.cchapterpath.Visible = False
        '
        'cchapterexists
        '
        Me.cchapterexists.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cchapterexists.HeaderText = "Exists"
        Me.cchapterexists.Name = "cchapterexists"
        Me.cchapterexists.ReadOnly = True
        Me.cchapterexists.Width = 69
        '
        'lista_temporadas
        '
        Me.lista_temporadas.AllowUserToAddRows = False
        Me.lista_temporadas.AllowUserToDeleteRows = False
        Me.lista_temporadas.AllowUserToResizeColumns = False
        Me.lista_temporadas.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.lista_temporadas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.lista_temporadas.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.lista_temporadas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lista_temporadas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cseason})
        Me.lista_temporadas.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lista_temporadas.DefaultCellStyle = DataGridViewCellStyle8
        Me.lista_temporadas.Dock = System.Windows.Forms.DockStyle.Left
        Me.lista_temporadas.Location = New System.Drawing.Point(3, 3)
        Me.lista_temporadas.MultiSelect = False
        Me.lista_temporadas.Name = "lista_temporadas"
        Me.lista_temporadas.RowHeadersVisible = False
        Me.lista_temporadas.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lista_temporadas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lista_temporadas.Size = New System.Drawing.Size(228, 321)
        Me.lista_temporadas.TabIndex = 1
        '
        'cseason
        '
        Me.cseason.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cseason.HeaderText = "Season"
        Me.cseason.Name = "cseason"
        Me.cseason.ReadOnly = True
        '
        'tpACTORS
        '
        Me.tpACTORS.Controls.Add(Me.iActorNotExists)
        Me.tpACTORS.Controls.Add(Me.lista_actores2)
        Me.tpACTORS.Controls.Add(Me.actor_preview2)
        Me.tpACTORS.Location = New System.Drawing.Point(4, 22)
        Me.tpACTORS.Name = "tpACTORS"
        Me.tpACTORS.Padding = New System.Windows.Forms.Padding(3)
        Me.tpACTORS.Size = New System.Drawing.Size(1010, 327)
        Me.tpACTORS.TabIndex = 1
        Me.tpACTORS.Text = "Actors"
        Me.tpACTORS.UseVisualStyleBackColor = True
        '
        'iActorNotExists
        '
        Me.iActorNotExists.Image = CType(resources.GetObject("iActorNotExists.Image"), System.Drawing.Image)
        Me.iActorNotExists.Location = New System.Drawing.Point(232, 90)
        Me.iActorNotExists.Name = "iActorNotExists"
        Me.iActorNotExists.Size = New System.Drawing.Size(107, 160)
        Me.iActorNotExists.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.iActorNotExists.TabIndex = 6
        Me.iActorNotExists.TabStop = False
        Me.iActorNotExists.Visible = False
        '
        'lista_actores2
        '
        Me.lista_actores2.AllowUserToAddRows = False
        Me.lista_actores2.AllowUserToDeleteRows = False
        Me.lista_actores2.AllowUserToResizeColumns = False
        Me.lista_actores2.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.lista_actores2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.lista_actores2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.lista_actores2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lista_actores2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cactors2id, Me.cactors2name, Me.cactors2role, Me.cactors2image})
        Me.lista_actores2.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lista_actores2.DefaultCellStyle = DataGridViewCellStyle10
        Me.lista_actores2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lista_actores2.Location = New System.Drawing.Point(217, 3)
        Me.lista_actores2.MultiSelect = False
        Me.lista_actores2.Name = "lista_actores2"
        Me.lista_actores2.RowHeadersVisible = False
        Me.lista_actores2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lista_actores2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lista_actores2.Size = New System.Drawing.Size(790, 321)
        Me.lista_actores2.TabIndex = 2
        '
        'cactors2id
        '
        Me.cactors2id.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cactors2id.HeaderText = "ID"
        Me.cactors2id.Name = "cactors2id"
        Me.cactors2id.ReadOnly = True
        Me.cactors2id.Width = 46
        '
        'cactors2name
        '
        Me.cactors2name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cactors2name.HeaderText = "Name"
        Me.cactors2name.Name = "cactors2name"
        Me.cactors2name.ReadOnly = True
        Me.cactors2name.Width = 68
        '
        'cactors2role
        '
        Me.cactors2role.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cactors2role.HeaderText = "Roles"
        Me.cactors2role.Name = "cactors2role"
        Me.cactors2role.ReadOnly = True
        '
        'cactors2image
        '
        Me.cactors2image.HeaderText = "Image Path"
        Me.cactors2image.Name = "cactors2image"
        Me.cactors2image.ReadOnly = True
        Me.cactors2image.Visible = False
        '
        'actor_preview2
        '
        Me.actor_preview2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.actor_preview2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.actor_preview2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actor_preview2.Controls.Add(Me.dROLE2)
        Me.actor_preview2.Controls.Add(Me.dACTOR2)
        Me.actor_preview2.Dock = System.Windows.Forms.DockStyle.Left
        Me.actor_preview2.Location = New System.Drawing.Point(3, 3)
        Me.actor_preview2.Name = "actor_preview2"
        Me.actor_preview2.Size = New System.Drawing.Size(214, 321)
        Me.actor_preview2.TabIndex = 10
        '
        'dROLE2
        '
        Me.dROLE2.BackColor = System.Drawing.Color.Transparent
        Me.dROLE2.Border = PhoenixCtrls.ColorLabel.BorderType.Left
        Me.dROLE2.BorderColor = System.Drawing.Color.Black
        Me.dROLE2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dROLE2.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dROLE2.FillOpacity = 150
        Me.dROLE2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic)
        Me.dROLE2.ForeColor = System.Drawing.Color.White
        Me.dROLE2.GlowAnimationSpeed = 100
        Me.dROLE2.GlowColor = System.Drawing.Color.RoyalBlue
        Me.dROLE2.GlowItensity = 5
        Me.dROLE2.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.None
        Me.dROLE2.GradientStrength = 50
        Me.dROLE2.Image = Nothing
        Me.dROLE2.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleMiddle
        Me.dROLE2.Location = New System.Drawing.Point(0, 289)
        Me.dROLE2.Name = "dROLE2"
        Me.dROLE2.RoundRadius = 1
        Me.dROLE2.Size = New System.Drawing.Size(212, 30)
        Me.dROLE2.TabIndex = 8
        Me.dROLE2.TabStop = False
        Me.dROLE2.TextAlign = System.Drawing.StringAlignment.Center
        '
        'dACTOR2
        '
        Me.dACTOR2.BackColor = System.Drawing.Color.Transparent
        Me.dACTOR2.Border = PhoenixCtrls.ColorLabel.BorderType.Left
        Me.dACTOR2.BorderColor = System.Drawing.Color.Black
        Me.dACTOR2.Dock = System.Windows.Forms.DockStyle.Top
        Me.dACTOR2.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dACTOR2.FillOpacity = 150
        Me.dACTOR2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Italic)
        Me.dACTOR2.ForeColor = System.Drawing.Color.White
        Me.dACTOR2.GlowAnimationSpeed = 100
        Me.dACTOR2.GlowColor = System.Drawing.Color.AliceBlue
        Me.dACTOR2.GlowItensity = 5
        Me.dACTOR2.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.None
        Me.dACTOR2.GradientStrength = 50
        Me.dACTOR2.Image = Nothing
        Me.dACTOR2.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleMiddle
        Me.dACTOR2.Location = New System.Drawing.Point(0, 0)
        Me.dACTOR2.Name = "dACTOR2"
        Me.dACTOR2.RoundRadius = 1
        Me.dACTOR2.Size = New System.Drawing.Size(212, 33)
        Me.dACTOR2.TabIndex = 8
        Me.dACTOR2.TabStop = False
        Me.dACTOR2.TextAlign = System.Drawing.StringAlignment.Center
        '
        'tpACTORSIMG
        '
        Me.tpACTORSIMG.Controls.Add(Me.panel_estado_actors)
        Me.tpACTORSIMG.Controls.Add(Me.cACTORS)
        Me.tpACTORSIMG.Location = New System.Drawing.Point(4, 22)
        Me.tpACTORSIMG.Name = "tpACTORSIMG"
        Me.tpACTORSIMG.Size = New System.Drawing.Size(1010, 327)
        Me.tpACTORSIMG.TabIndex = 5
        Me.tpACTORSIMG.Text = "Actors (Gallery)"
        Me.tpACTORSIMG.UseVisualStyleBackColor = True
        '
        'panel_estado_actors
        '
        Me.panel_estado_actors.BackColor = System.Drawing.Color.Transparent
        Me.panel_estado_actors.Border = True
        Me.panel_estado_actors.BorderColor = System.Drawing.Color.Black
        Me.panel_estado_actors.BorderSize = 1
        Me.panel_estado_actors.Controls.Add(Me.barra_estado_actors)
        Me.panel_estado_actors.Controls.Add(Me.CARGA2)
        Me.panel_estado_actors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel_estado_actors.DragMainForm = False
        Me.panel_estado_actors.DropShadow = False
        Me.panel_estado_actors.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_estado_actors.DropShadowIntensity = 1
        Me.panel_estado_actors.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.panel_estado_actors.EmboseColor = System.Drawing.Color.White
        Me.panel_estado_actors.EmboseOpacity = CType(100, Byte)
        Me.panel_estado_actors.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.panel_estado_actors.FillColor = System.Drawing.Color.Gainsboro
        Me.panel_estado_actors.FillOpacity = 255
        Me.panel_estado_actors.GradientColor = System.Drawing.Color.White
        Me.panel_estado_actors.GradientEnable = True
        Me.panel_estado_actors.GradientStrength = 50
        Me.panel_estado_actors.Location = New System.Drawing.Point(0, 0)
        Me.panel_estado_actors.Moveable = False
        Me.panel_estado_actors.Name = "panel_estado_actors"
        Me.panel_estado_actors.RoundRadius = 0
        Me.panel_estado_actors.Size = New System.Drawing.Size(1010, 327)
        Me.panel_estado_actors.SplitterH = 0
        Me.panel_estado_actors.SplitterV = 0
        Me.panel_estado_actors.TabIndex = 23
        Me.panel_estado_actors.Visible = False
        '
        'barra_estado_actors
        '
        Me.barra_estado_actors.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra_estado_actors.Location = New System.Drawing.Point(30, 55)
        Me.barra_estado_actors.Name = "barra_estado_actors"
        Me.barra_estado_actors.Size = New System.Drawing.Size(955, 21)
        Me.barra_estado_actors.TabIndex = 4
        '
        'CARGA2
        '
        Me.CARGA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARGA2.AutoSize = True
        Me.CARGA2.Font = New System.Drawing.Font("Verdana", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CARGA2.ForeColor = System.Drawing.Color.Black
        Me.CARGA2.Location = New System.Drawing.Point(26, 20)
        Me.CARGA2.Name = "CARGA2"
        Me.CARGA2.Size = New System.Drawing.Size(438, 20)
        Me.CARGA2.TabIndex = 1
        Me.CARGA2.Text = "Loading content, please wait a few seconds.."
        Me.CARGA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cACTORS
        '
        Me.cACTORS.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cACTORS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cACTORS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cACTORS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cACTORS.ForeColor = System.Drawing.Color.White
        Me.cACTORS.Location = New System.Drawing.Point(0, 0)
        Me.cACTORS.MultiSelect = False
        Me.cACTORS.Name = "cACTORS"
        Me.cACTORS.Size = New System.Drawing.Size(1010, 327)
        Me.cACTORS.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.cACTORS.TabIndex = 22
        Me.cACTORS.UseCompatibleStateImageBehavior = False
        '
        'tpBANNERS
        '
        Me.tpBANNERS.Controls.Add(Me.panel_estado_banners)
        Me.tpBANNERS.Controls.Add(Me.cBANNERS)
        Me.tpBANNERS.Location = New System.Drawing.Point(4, 22)
        Me.tpBANNERS.Name = "tpBANNERS"
        Me.tpBANNERS.Size = New System.Drawing.Size(1010, 327)
        Me.tpBANNERS.TabIndex = 2
        Me.tpBANNERS.Text = "Banners"
        Me.tpBANNERS.UseVisualStyleBackColor = True
        '
        'panel_estado_banners
        '
        Me.panel_estado_banners.BackColor = System.Drawing.Color.Transparent
        Me.panel_estado_banners.Border = True
        Me.panel_estado_banners.BorderColor = System.Drawing.Color.Black
        Me.panel_estado_banners.BorderSize = 1
        Me.panel_estado_banners.Controls.Add(Me.barra_estado_banners)
        Me.panel_estado_banners.Controls.Add(Me.CARGA3)
        Me.panel_estado_banners.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel_estado_banners.DragMainForm = False
        Me.panel_estado_banners.DropShadow = False
        Me.panel_estado_banners.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_estado_banners.DropShadowIntensity = 1
        Me.panel_estado_banners.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.panel_estado_banners.EmboseColor = System.Drawing.Color.White
        Me.panel_estado_banners.EmboseOpacity = CType(100, Byte)
        Me.panel_estado_banners.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.panel_estado_banners.FillColor = System.Drawing.Color.Gainsboro
        Me.panel_estado_banners.FillOpacity = 255
        Me.panel_estado_banners.GradientColor = System.Drawing.Color.White
        Me.panel_estado_banners.GradientEnable = True
        Me.panel_estado_banners.GradientStrength = 50
        Me.panel_estado_banners.Location = New System.Drawing.Point(0, 0)
        Me.panel_estado_banners.Moveable = False
        Me.panel_estado_banners.Name = "panel_estado_banners"
        Me.panel_estado_banners.RoundRadius = 0
        Me.panel_estado_banners.Size = New System.Drawing.Size(1010, 327)
        Me.panel_estado_banners.SplitterH = 0
        Me.panel_estado_banners.SplitterV = 0
        Me.panel_estado_banners.TabIndex = 24
        Me.panel_estado_banners.Visible = False
        '
        'barra_estado_banners
        '
        Me.barra_estado_banners.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra_estado_banners.Location = New System.Drawing.Point(30, 55)
        Me.barra_estado_banners.Name = "barra_estado_banners"
        Me.barra_estado_banners.Size = New System.Drawing.Size(955, 21)
        Me.barra_estado_banners.TabIndex = 4
        '
        'CARGA3
        '
        Me.CARGA3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARGA3.AutoSize = True
        Me.CARGA3.Font = New System.Drawing.Font("Verdana", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CARGA3.ForeColor = System.Drawing.Color.Black
        Me.CARGA3.Location = New System.Drawing.Point(26, 20)
        Me.CARGA3.Name = "CARGA3"
        Me.CARGA3.Size = New System.Drawing.Size(438, 20)
        Me.CARGA3.TabIndex = 1
        Me.CARGA3.Text = "Loading content, please wait a few seconds.."
        Me.CARGA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cBANNERS
        '
        Me.cBANNERS.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cBANNERS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cBANNERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cBANNERS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cBANNERS.ForeColor = System.Drawing.Color.White
        Me.cBANNERS.Location = New System.Drawing.Point(0, 0)
        Me.cBANNERS.MultiSelect = False
        Me.cBANNERS.Name = "cBANNERS"
        Me.cBANNERS.Size = New System.Drawing.Size(1010, 327)
        Me.cBANNERS.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.cBANNERS.TabIndex = 20
        Me.cBANNERS.UseCompatibleStateImageBehavior = False
        '
        'tpPOSTERS
        '
        Me.tpPOSTERS.Controls.Add(Me.panel_estado_posters)
        Me.tpPOSTERS.Controls.Add(Me.CPOSTERS)
        Me.tpPOSTERS.Location = New System.Drawing.Point(4, 22)
        Me.tpPOSTERS.Name = "tpPOSTERS"
        Me.tpPOSTERS.Size = New System.Drawing.Size(1010, 327)
        Me.tpPOSTERS.TabIndex = 3
        Me.tpPOSTERS.Text = "Posters"
        Me.tpPOSTERS.UseVisualStyleBackColor = True
        '
        'panel_estado_posters
        '
        Me.panel_estado_posters.BackColor = System.Drawing.Color.Transparent
        Me.panel_estado_posters.Border = True
        Me.panel_estado_posters.BorderColor = System.Drawing.Color.Black
        Me.panel_estado_posters.BorderSize = 1
        Me.panel_estado_posters.Controls.Add(Me.barra_estado_posters)
        Me.panel_estado_posters.Controls.Add(Me.CARGA4)
        Me.panel_estado_posters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel_estado_posters.DragMainForm = False
        Me.panel_estado_posters.DropShadow = False
        Me.panel_estado_posters.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_estado_posters.DropShadowIntensity = 1
        Me.panel_estado_posters.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.panel_estado_posters.EmboseColor = System.Drawing.Color.White
        Me.panel_estado_posters.EmboseOpacity = CType(100, Byte)
        Me.panel_estado_posters.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.panel_estado_posters.FillColor = System.Drawing.Color.Gainsboro
        Me.panel_estado_posters.FillOpacity = 255
        Me.panel_estado_posters.GradientColor = System.Drawing.Color.White
        Me.panel_estado_posters.GradientEnable = True
        Me.panel_estado_posters.GradientStrength = 50
        Me.panel_estado_posters.Location = New System.Drawing.Point(0, 0)
        Me.panel_estado_posters.Moveable = False
        Me.panel_estado_posters.Name = "panel_estado_posters"
        Me.panel_estado_posters.RoundRadius = 0
        Me.panel_estado_posters.Size = New System.Drawing.Size(1010, 327)
        Me.panel_estado_posters.SplitterH = 0
        Me.panel_estado_posters.SplitterV = 0
        Me.panel_estado_posters.TabIndex = 24
        Me.panel_estado_posters.Visible = False
        '
        'barra_estado_posters
        '
        Me.barra_estado_posters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra_estado_posters.Location = New System.Drawing.Point(30, 55)
        Me.barra_estado_posters.Name = "barra_estado_posters"
        Me.barra_estado_posters.Size = New System.Drawing.Size(955, 21)
        Me.barra_estado_posters.TabIndex = 4
        '
        'CARGA4
        '
        Me.CARGA4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARGA4.AutoSize = True
        Me.CARGA4.Font = New System.Drawing.Font("Verdana", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CARGA4.ForeColor = System.Drawing.Color.Black
        Me.CARGA4.Location = New System.Drawing.Point(26, 20)
        Me.CARGA4.Name = "CARGA4"
        Me.CARGA4.Size = New System.Drawing.Size(438, 20)
        Me.CARGA4.TabIndex = 1
        Me.CARGA4.Text = "Loading content, please wait a few seconds.."
        Me.CARGA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CPOSTERS
        '
        Me.CPOSTERS.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.CPOSTERS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CPOSTERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPOSTERS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CPOSTERS.ForeColor = System.Drawing.Color.White
        Me.CPOSTERS.Location = New System.Drawing.Point(0, 0)
        Me.CPOSTERS.MultiSelect = False
        Me.CPOSTERS.Name = "CPOSTERS"
        Me.CPOSTERS.Size = New System.Drawing.Size(1010, 327)
        Me.CPOSTERS.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.CPOSTERS.TabIndex = 21
        Me.CPOSTERS.UseCompatibleStateImageBehavior = False
        '
        'tpFANART
        '
        Me.tpFANART.Controls.Add(Me.panel_estado_fanart)
        Me.tpFANART.Controls.Add(Me.cFANART)
        Me.tpFANART.Location = New System.Drawing.Point(4, 22)
        Me.tpFANART.Name = "tpFANART"
        Me.tpFANART.Size = New System.Drawing.Size(1010, 327)
        Me.tpFANART.TabIndex = 4
        Me.tpFANART.Text = "FanArt"
        Me.tpFANART.UseVisualStyleBackColor = True
        '
        'panel_estado_fanart
        '
        Me.panel_estado_fanart.BackColor = System.Drawing.Color.Transparent
        Me.panel_estado_fanart.Border = True
        Me.panel_estado_fanart.BorderColor = System.Drawing.Color.Black
        Me.panel_estado_fanart.BorderSize = 1
        Me.panel_estado_fanart.Controls.Add(Me.barra_estado_fanart)
        Me.panel_estado_fanart.Controls.Add(Me.CARGA5)
        Me.panel_estado_fanart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel_estado_fanart.DragMainForm = False
        Me.panel_estado_fanart.DropShadow = False
        Me.panel_estado_fanart.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_estado_fanart.DropShadowIntensity = 1
        Me.panel_estado_fanart.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.panel_estado_fanart.EmboseColor = System.Drawing.Color.White
        Me.panel_estado_fanart.EmboseOpacity = CType(100, Byte)
        Me.panel_estado_fanart.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.panel_estado_fanart.FillColor = System.Drawing.Color.Gainsboro
        Me.panel_estado_fanart.FillOpacity = 255
        Me.panel_estado_fanart.GradientColor = System.Drawing.Color.White
        Me.panel_estado_fanart.GradientEnable = True
        Me.panel_estado_fanart.GradientStrength = 50
        Me.panel_estado_fanart.Location = New System.Drawing.Point(0, 0)
        Me.panel_estado_fanart.Moveable = False
        Me.panel_estado_fanart.Name = "panel_estado_fanart"
        Me.panel_estado_fanart.RoundRadius = 0
        Me.panel_estado_fanart.Size = New System.Drawing.Size(1010, 327)
        Me.panel_estado_fanart.SplitterH = 0
        Me.panel_estado_fanart.SplitterV = 0
        Me.panel_estado_fanart.TabIndex = 24
        Me.panel_estado_fanart.Visible = False
        '
        'barra_estado_fanart
        '
        Me.barra_estado_fanart.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra_estado_fanart.Location = New System.Drawing.Point(30, 55)
        Me.barra_estado_fanart.Name = "barra_estado_fanart"
        Me.barra_estado_fanart.Size = New System.Drawing.Size(955, 21)
        Me.barra_estado_fanart.TabIndex = 4
        '
        'CARGA5
        '
        Me.CARGA5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARGA5.AutoSize = True
        Me.CARGA5.Font = New System.Drawing.Font("Verdana", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CARGA5.ForeColor = System.Drawing.Color.Black
        Me.CARGA5.Location = New System.Drawing.Point(26, 20)
        Me.CARGA5.Name = "CARGA5"
        Me.CARGA5.Size = New System.Drawing.Size(438, 20)
        Me.CARGA5.TabIndex = 1
        Me.CARGA5.Text = "Loading content, please wait a few seconds.."
        Me.CARGA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cFANART
        '
        Me.cFANART.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cFANART.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cFANART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cFANART.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cFANART.ForeColor = System.Drawing.Color.White
        Me.cFANART.Location = New System.Drawing.Point(0, 0)
        Me.cFANART.MultiSelect = False
        Me.cFANART.Name = "cFANART"
        Me.cFANART.Size = New System.Drawing.Size(1010, 327)
        Me.cFANART.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.cFANART.TabIndex = 21
        Me.cFANART.UseCompatibleStateImageBehavior = False
        '
        'ptitulo
        '
        Me.ptitulo.BackColor = System.Drawing.Color.Transparent
        Me.ptitulo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ptitulo.Border = True
        Me.ptitulo.BorderColor = System.Drawing.Color.Black
        Me.ptitulo.BorderSize = 1
        Me.ptitulo.Controls.Add(Me.HEADER_SHOW)
        Me.ptitulo.Controls.Add(Me.infoIMDB2)
        Me.ptitulo.Controls.Add(Me.cbDetails)
        Me.ptitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.ptitulo.DragMainForm = False
        Me.ptitulo.DropShadow = False
        Me.ptitulo.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptitulo.DropShadowIntensity = 1
        Me.ptitulo.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.ptitulo.EmboseColor = System.Drawing.Color.White
        Me.ptitulo.EmboseOpacity = CType(100, Byte)
        Me.ptitulo.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.ptitulo.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ptitulo.FillOpacity = 255
        Me.ptitulo.GradientColor = System.Drawing.Color.Black
        Me.ptitulo.GradientEnable = True
        Me.ptitulo.GradientStrength = 50
        Me.ptitulo.Location = New System.Drawing.Point(0, 0)
        Me.ptitulo.Moveable = False
        Me.ptitulo.Name = "ptitulo"
        Me.ptitulo.RoundRadius = 0
        Me.ptitulo.Size = New System.Drawing.Size(1018, 47)
        Me.ptitulo.SplitterH = 0
        Me.ptitulo.SplitterV = 0
        Me.ptitulo.TabIndex = 4
        '
        'HEADER_SHOW
        '
        Me.HEADER_SHOW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HEADER_SHOW.BackColor = System.Drawing.Color.Transparent
        Me.HEADER_SHOW.Border = PhoenixCtrls.ColorLabel.BorderType.Bottom
        Me.HEADER_SHOW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HEADER_SHOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HEADER_SHOW.FillColor = System.Drawing.Color.CornflowerBlue
        Me.HEADER_SHOW.FillOpacity = 255
        Me.HEADER_SHOW.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HEADER_SHOW.ForeColor = System.Drawing.Color.White
        Me.HEADER_SHOW.GlowAnimationSpeed = 100
        Me.HEADER_SHOW.GlowColor = System.Drawing.Color.Cyan
        Me.HEADER_SHOW.GlowItensity = 5
        Me.HEADER_SHOW.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.Background
        Me.HEADER_SHOW.GradientStrength = 50
        Me.HEADER_SHOW.Image = Nothing
        Me.HEADER_SHOW.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleMiddle
        Me.HEADER_SHOW.Location = New System.Drawing.Point(12, 6)
        Me.HEADER_SHOW.Name = "HEADER_SHOW"
        Me.HEADER_SHOW.RoundRadius = 3
        Me.HEADER_SHOW.Size = New System.Drawing.Size(729, 34)
        Me.HEADER_SHOW.TabIndex = 7
        Me.HEADER_SHOW.TextAlign = System.Drawing.StringAlignment.Near
        '
        'infoIMDB2
        '
        Me.infoIMDB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoIMDB2.BackColor = System.Drawing.Color.Transparent
        Me.infoIMDB2.BorderColor = System.Drawing.Color.Black
        Me.infoIMDB2.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.infoIMDB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.infoIMDB2.FillRounded = True
        Me.infoIMDB2.Font = New System.Drawing.Font("Verdana", 12.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic))
        Me.infoIMDB2.ForeColor = System.Drawing.Color.Black
        Me.infoIMDB2.GlowAnimationSpeed = 50
        Me.infoIMDB2.GlowColor = System.Drawing.Color.Black
        Me.infoIMDB2.GlowText = "IMDB"
        Me.infoIMDB2.GradientColor = System.Drawing.Color.Black
        Me.infoIMDB2.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.infoIMDB2.GradientEnable = True
        Me.infoIMDB2.GradientStrength = 50
        Me.infoIMDB2.Location = New System.Drawing.Point(789, 3)
        Me.infoIMDB2.Name = "infoIMDB2"
        Me.infoIMDB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.infoIMDB2.RoundRadius = 8
        Me.infoIMDB2.Size = New System.Drawing.Size(89, 40)
        Me.infoIMDB2.TabIndex = 8
        Me.infoIMDB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.infoIMDB2.TextGlowColor = System.Drawing.Color.White
        Me.infoIMDB2.TextGlowItensity = 1
        Me.infoIMDB2.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.infoIMDB2.ThemeColor = System.Drawing.Color.Gold
        Me.infoIMDB2.ThemeOpacity = 255
        Me.infoIMDB2.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.infoIMDB2.Toggled = False
        Me.infoIMDB2.UseCompatibleTextRendering = True
        Me.infoIMDB2.Visible = False
        '
        'cbDetails
        '
        Me.cbDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbDetails.BackColor = System.Drawing.Color.Transparent
        Me.cbDetails.BorderColor = System.Drawing.Color.Black
        Me.cbDetails.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.cbDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbDetails.FillRounded = True
        Me.cbDetails.Font = New System.Drawing.Font("Verdana", 12.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic))
        Me.cbDetails.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbDetails.GlowAnimationSpeed = 50
        Me.cbDetails.GlowColor = System.Drawing.Color.Black
        Me.cbDetails.GlowText = "-----"
        Me.cbDetails.GradientColor = System.Drawing.Color.Black
        Me.cbDetails.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbDetails.GradientEnable = True
        Me.cbDetails.GradientStrength = 50
        Me.cbDetails.Location = New System.Drawing.Point(876, 3)
        Me.cbDetails.Name = "cbDetails"
        Me.cbDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbDetails.RoundRadius = 8
        Me.cbDetails.Size = New System.Drawing.Size(135, 40)
        Me.cbDetails.TabIndex = 6
        Me.cbDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDetails.TextGlowColor = System.Drawing.Color.White
        Me.cbDetails.TextGlowItensity = 1
        Me.cbDetails.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.cbDetails.ThemeColor = System.Drawing.Color.LimeGreen
        Me.cbDetails.ThemeOpacity = 255
        Me.cbDetails.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.cbDetails.Toggled = False
        Me.cbDetails.UseCompatibleTextRendering = True
        Me.cbDetails.Visible = False
        '
        'tcontrol
        '
        '
        'disp_banners
        '
        Me.disp_banners.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.disp_banners.ImageSize = New System.Drawing.Size(50, 50)
        Me.disp_banners.TransparentColor = System.Drawing.Color.Transparent
        '
        'disp_fanart
        '
        Me.disp_fanart.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.disp_fanart.ImageSize = New System.Drawing.Size(50, 50)
        Me.disp_fanart.TransparentColor = System.Drawing.Color.Transparent
        '
        'disp_posters
        '
        Me.disp_posters.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.disp_posters.ImageSize = New System.Drawing.Size(50, 50)
        Me.disp_posters.TransparentColor = System.Drawing.Color.Transparent
        '
        'disp_actors
        '
        Me.disp_actors.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.disp_actors.ImageSize = New System.Drawing.Size(50, 50)
        Me.disp_actors.TransparentColor = System.Drawing.Color.Transparent
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Transparent
        Me.ptop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ptop.Border = True
        Me.ptop.BorderColor = System.Drawing.Color.Black
        Me.ptop.BorderSize = 1
        Me.ptop.Controls.Add(Me.cbFull)
        Me.ptop.Controls.Add(Me.wbhide2)
        Me.ptop.Controls.Add(Me.wbhide1)
        Me.ptop.Controls.Add(Me.logo_programa)
        Me.ptop.Controls.Add(Me.btnUpdateMultimedia)
        Me.ptop.Controls.Add(Me.cbAddSerie)
        Me.ptop.Controls.Add(Me.btnRemove2)
        Me.ptop.Controls.Add(Me.btnRemove1)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Top
        Me.ptop.DragMainForm = False
        Me.ptop.DropShadow = False
        Me.ptop.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.DropShadowIntensity = 1
        Me.ptop.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.ptop.EmboseColor = System.Drawing.Color.White
        Me.ptop.EmboseOpacity = CType(100, Byte)
        Me.ptop.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.ptop.FillColor = System.Drawing.Color.SlateBlue
        Me.ptop.FillOpacity = 255
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = True
        Me.ptop.GradientStrength = 50
        Me.ptop.Location = New System.Drawing.Point(0, 0)
        Me.ptop.Moveable = False
        Me.ptop.Name = "ptop"
        Me.ptop.RoundRadius = 0
        Me.ptop.Size = New System.Drawing.Size(1018, 64)
        Me.ptop.SplitterH = 0
        Me.ptop.SplitterV = 0
        Me.ptop.TabIndex = 3
        '
        'cbFull
        '
        Me.cbFull.BackColor = System.Drawing.Color.Transparent
        Me.cbFull.BorderColor = System.Drawing.Color.Black
        Me.cbFull.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.cbFull.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbFull.FillRounded = True
        Me.cbFull.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFull.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbFull.GlowAnimationSpeed = 50
        Me.cbFull.GlowColor = System.Drawing.Color.Black
        Me.cbFull.GlowText = "Get Full Version"
        Me.cbFull.GradientColor = System.Drawing.Color.Black
        Me.cbFull.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbFull.GradientEnable = True
        Me.cbFull.GradientStrength = 50
        Me.cbFull.Location = New System.Drawing.Point(328, 12)
        Me.cbFull.Name = "cbFull"
        Me.cbFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbFull.RoundRadius = 8
        Me.cbFull.Size = New System.Drawing.Size(163, 40)
        Me.cbFull.TabIndex = 11
        Me.cbFull.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbFull.TextGlowColor = System.Drawing.Color.White
        Me.cbFull.TextGlowItensity = 1
        Me.cbFull.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.cbFull.ThemeColor = System.Drawing.Color.Red
        Me.cbFull.ThemeOpacity = 255
        Me.cbFull.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.cbFull.Toggled = False
        Me.cbFull.UseCompatibleTextRendering = True
        '
        'wbhide2
        '
        Me.wbhide2.AllowWebBrowserDrop = False
        Me.wbhide2.IsWebBrowserContextMenuEnabled = False
        Me.wbhide2.Location = New System.Drawing.Point(15, 32)
        Me.wbhide2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbhide2.Name = "wbhide2"
        Me.wbhide2.ScriptErrorsSuppressed = True
        Me.wbhide2.ScrollBarsEnabled = False
        Me.wbhide2.Size = New System.Drawing.Size(37, 20)
        Me.wbhide2.TabIndex = 10
        Me.wbhide2.TabStop = False
        Me.wbhide2.Visible = False
        '
        'wbhide1
        '
        Me.wbhide1.AllowWebBrowserDrop = False
        Me.wbhide1.IsWebBrowserContextMenuEnabled = False
        Me.wbhide1.Location = New System.Drawing.Point(15, 8)
        Me.wbhide1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbhide1.Name = "wbhide1"
        Me.wbhide1.ScriptErrorsSuppressed = True
        Me.wbhide1.ScrollBarsEnabled = False
        Me.wbhide1.Size = New System.Drawing.Size(37, 20)
        Me.wbhide1.TabIndex = 9
        Me.wbhide1.TabStop = False
        Me.wbhide1.Visible = False
        '
        'logo_programa
        '
        Me.logo_programa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.logo_programa.Dock = System.Windows.Forms.DockStyle.Left
        Me.logo_programa.Image = CType(resources.GetObject("logo_programa.Image"), System.Drawing.Image)
        Me.logo_programa.Location = New System.Drawing.Point(0, 0)
        Me.logo_programa.Name = "logo_programa"
        Me.logo_programa.Size = New System.Drawing.Size(362, 64)
        Me.logo_programa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo_programa.TabIndex = 4
        Me.logo_programa.TabStop = False
        '
        'btnUpdateMultimedia
        '
        Me.btnUpdateMultimedia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateMultimedia.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateMultimedia.BorderColor = System.Drawing.Color.Black
        Me.btnUpdateMultimedia.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnUpdateMultimedia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateMultimedia.FillRounded = True
        Me.btnUpdateMultimedia.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateMultimedia.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnUpdateMultimedia.GlowAnimationSpeed = 50
        Me.btnUpdateMultimedia.GlowColor = System.Drawing.Color.Black
        Me.btnUpdateMultimedia.GlowText = "Update content"
        Me.btnUpdateMultimedia.GradientColor = System.Drawing.Color.Black
        Me.btnUpdateMultimedia.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnUpdateMultimedia.GradientEnable = True
        Me.btnUpdateMultimedia.GradientStrength = 50
        Me.btnUpdateMultimedia.Location = New System.Drawing.Point(708, 12)
        Me.btnUpdateMultimedia.Name = "btnUpdateMultimedia"
        Me.btnUpdateMultimedia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnUpdateMultimedia.RoundRadius = 8
        Me.btnUpdateMultimedia.Size = New System.Drawing.Size(162, 40)
        Me.btnUpdateMultimedia.TabIndex = 3
        Me.btnUpdateMultimedia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnUpdateMultimedia.TextGlowColor = System.Drawing.Color.White
        Me.btnUpdateMultimedia.TextGlowItensity = 1
        Me.btnUpdateMultimedia.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnUpdateMultimedia.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnUpdateMultimedia.ThemeOpacity = 255
        Me.btnUpdateMultimedia.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnUpdateMultimedia.Toggled = False
        Me.btnUpdateMultimedia.UseCompatibleTextRendering = True
        Me.btnUpdateMultimedia.Visible = False
        '
        'cbAddSerie
        '
        Me.cbAddSerie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbAddSerie.BackColor = System.Drawing.Color.Transparent
        Me.cbAddSerie.BorderColor = System.Drawing.Color.Black
        Me.cbAddSerie.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.cbAddSerie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbAddSerie.FillRounded = True
        Me.cbAddSerie.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.cbAddSerie.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbAddSerie.GlowAnimationSpeed = 50
        Me.cbAddSerie.GlowColor = System.Drawing.Color.Black
        Me.cbAddSerie.GlowText = "Add a TV Show"
        Me.cbAddSerie.GradientColor = System.Drawing.Color.Black
        Me.cbAddSerie.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbAddSerie.GradientEnable = True
        Me.cbAddSerie.GradientStrength = 50
        Me.cbAddSerie.Location = New System.Drawing.Point(872, 12)
        Me.cbAddSerie.Name = "cbAddSerie"
        Me.cbAddSerie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbAddSerie.RoundRadius = 8
        Me.cbAddSerie.Size = New System.Drawing.Size(135, 40)
        Me.cbAddSerie.TabIndex = 0
        Me.cbAddSerie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbAddSerie.TextGlowColor = System.Drawing.Color.White
        Me.cbAddSerie.TextGlowItensity = 1
        Me.cbAddSerie.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.cbAddSerie.ThemeColor = System.Drawing.Color.LimeGreen
        Me.cbAddSerie.ThemeOpacity = 255
        Me.cbAddSerie.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.cbAddSerie.Toggled = False
        Me.cbAddSerie.UseCompatibleTextRendering = True
        '
        'btnRemove2
        '
        Me.btnRemove2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove2.BackColor = System.Drawing.Color.Transparent
        Me.btnRemove2.BorderColor = System.Drawing.Color.Black
        Me.btnRemove2.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnRemove2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemove2.FillRounded = True
        Me.btnRemove2.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnRemove2.GlowAnimationSpeed = 50
        Me.btnRemove2.GlowColor = System.Drawing.Color.Black
        Me.btnRemove2.GlowText = "Remove All"
        Me.btnRemove2.GradientColor = System.Drawing.Color.Black
        Me.btnRemove2.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnRemove2.GradientEnable = True
        Me.btnRemove2.GradientStrength = 50
        Me.btnRemove2.Location = New System.Drawing.Point(494, 12)
        Me.btnRemove2.Name = "btnRemove2"
        Me.btnRemove2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRemove2.RoundRadius = 8
        Me.btnRemove2.Size = New System.Drawing.Size(112, 40)
        Me.btnRemove2.TabIndex = 2
        Me.btnRemove2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemove2.TextGlowColor = System.Drawing.Color.White
        Me.btnRemove2.TextGlowItensity = 1
        Me.btnRemove2.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnRemove2.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRemove2.ThemeOpacity = 255
        Me.btnRemove2.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnRemove2.Toggled = False
        Me.btnRemove2.UseCompatibleTextRendering = True
        Me.btnRemove2.Visible = False
        '
        'btnRemove1
        '
        Me.btnRemove1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove1.BackColor = System.Drawing.Color.Transparent
        Me.btnRemove1.BorderColor = System.Drawing.Color.Black
        Me.btnRemove1.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnRemove1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemove1.FillRounded = True
        Me.btnRemove1.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnRemove1.GlowAnimationSpeed = 50
        Me.btnRemove1.GlowColor = System.Drawing.Color.Black
        Me.btnRemove1.GlowText = "Remove"
        Me.btnRemove1.GradientColor = System.Drawing.Color.Black
        Me.btnRemove1.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnRemove1.GradientEnable = True
        Me.btnRemove1.GradientStrength = 50
        Me.btnRemove1.Location = New System.Drawing.Point(608, 12)
        Me.btnRemove1.Name = "btnRemove1"
        Me.btnRemove1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRemove1.RoundRadius = 8
        Me.btnRemove1.Size = New System.Drawing.Size(98, 40)
        Me.btnRemove1.TabIndex = 1
        Me.btnRemove1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemove1.TextGlowColor = System.Drawing.Color.White
        Me.btnRemove1.TextGlowItensity = 1
        Me.btnRemove1.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnRemove1.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRemove1.ThemeOpacity = 255
        Me.btnRemove1.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnRemove1.Toggled = False
        Me.btnRemove1.UseCompatibleTextRendering = True
        Me.btnRemove1.Visible = False
        '
        'ptools2
        '
        Me.ptools2.BackColor = System.Drawing.Color.Transparent
        Me.ptools2.Border = True
        Me.ptools2.BorderColor = System.Drawing.Color.Black
        Me.ptools2.BorderSize = 1
        Me.ptools2.Controls.Add(Me.btn_d_banners)
        Me.ptools2.Controls.Add(Me.btnEditSynopsis)
        Me.ptools2.Controls.Add(Me.btn_d_fanart)
        Me.ptools2.Controls.Add(Me.btnEditMainPict)
        Me.ptools2.Controls.Add(Me.btnChapters)
        Me.ptools2.Controls.Add(Me.btn_d_posters)
        Me.ptools2.Controls.Add(Me.btn_d_actors)
        Me.ptools2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ptools2.DragMainForm = False
        Me.ptools2.DropShadow = False
        Me.ptools2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptools2.DropShadowIntensity = 1
        Me.ptools2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.ptools2.EmboseColor = System.Drawing.Color.White
        Me.ptools2.EmboseOpacity = CType(100, Byte)
        Me.ptools2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.ptools2.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ptools2.FillOpacity = 255
        Me.ptools2.GradientColor = System.Drawing.Color.Black
        Me.ptools2.GradientEnable = True
        Me.ptools2.GradientStrength = 50
        Me.ptools2.Location = New System.Drawing.Point(0, 632)
        Me.ptools2.Moveable = False
        Me.ptools2.Name = "ptools2"
        Me.ptools2.RoundRadius = 0
        Me.ptools2.Size = New System.Drawing.Size(1018, 47)
        Me.ptools2.SplitterH = 0
        Me.ptools2.SplitterV = 0
        Me.ptools2.TabIndex = 4
        Me.ptools2.Visible = False
        '
        'btn_d_banners
        '
        Me.btn_d_banners.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_d_banners.BackColor = System.Drawing.Color.Transparent
        Me.btn_d_banners.BorderColor = System.Drawing.Color.Black
        Me.btn_d_banners.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_banners.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_d_banners.FillRounded = True
        Me.btn_d_banners.Font = New System.Drawing.Font("Verdana", 12.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic))
        Me.btn_d_banners.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btn_d_banners.GlowAnimationSpeed = 50
        Me.btn_d_banners.GlowColor = System.Drawing.Color.Black
        Me.btn_d_banners.GlowText = "Banners"
        Me.btn_d_banners.GradientColor = System.Drawing.Color.Black
        Me.btn_d_banners.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btn_d_banners.GradientEnable = True
        Me.btn_d_banners.GradientStrength = 50
        Me.btn_d_banners.Location = New System.Drawing.Point(606, 3)
        Me.btn_d_banners.Name = "btn_d_banners"
        Me.btn_d_banners.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_d_banners.RoundRadius = 8
        Me.btn_d_banners.Size = New System.Drawing.Size(135, 40)
        Me.btn_d_banners.TabIndex = 5
        Me.btn_d_banners.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_d_banners.TextGlowColor = System.Drawing.Color.White
        Me.btn_d_banners.TextGlowItensity = 1
        Me.btn_d_banners.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_banners.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_d_banners.ThemeOpacity = 255
        Me.btn_d_banners.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btn_d_banners.Toggled = False
        Me.btn_d_banners.UseCompatibleTextRendering = True
        '
        'btnEditSynopsis
        '
        Me.btnEditSynopsis.BackColor = System.Drawing.Color.Transparent
        Me.btnEditSynopsis.BorderColor = System.Drawing.Color.Black
        Me.btnEditSynopsis.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnEditSynopsis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditSynopsis.FillRounded = True
        Me.btnEditSynopsis.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditSynopsis.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEditSynopsis.GlowAnimationSpeed = 50
        Me.btnEditSynopsis.GlowColor = System.Drawing.Color.Black
        Me.btnEditSynopsis.GlowText = "Edit synopsis"
        Me.btnEditSynopsis.GradientColor = System.Drawing.Color.Black
        Me.btnEditSynopsis.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnEditSynopsis.GradientEnable = True
        Me.btnEditSynopsis.GradientStrength = 50
        Me.btnEditSynopsis.Location = New System.Drawing.Point(306, 3)
        Me.btnEditSynopsis.Name = "btnEditSynopsis"
        Me.btnEditSynopsis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEditSynopsis.RoundRadius = 8
        Me.btnEditSynopsis.Size = New System.Drawing.Size(132, 40)
        Me.btnEditSynopsis.TabIndex = 3
        Me.btnEditSynopsis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditSynopsis.TextGlowColor = System.Drawing.Color.White
        Me.btnEditSynopsis.TextGlowItensity = 1
        Me.btnEditSynopsis.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnEditSynopsis.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnEditSynopsis.ThemeOpacity = 255
        Me.btnEditSynopsis.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnEditSynopsis.Toggled = False
        Me.btnEditSynopsis.UseCompatibleTextRendering = True
        '
        'btn_d_fanart
        '
        Me.btn_d_fanart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_d_fanart.BackColor = System.Drawing.Color.Transparent
        Me.btn_d_fanart.BorderColor = System.Drawing.Color.Black
        Me.btn_d_fanart.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_fanart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_d_fanart.FillRounded = True
        Me.btn_d_fanart.Font = New System.Drawing.Font("Verdana", 12.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic))
        Me.btn_d_fanart.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btn_d_fanart.GlowAnimationSpeed = 50
        Me.btn_d_fanart.GlowColor = System.Drawing.Color.Black
        Me.btn_d_fanart.GlowText = "FanArt"
        Me.btn_d_fanart.GradientColor = System.Drawing.Color.Black
        Me.btn_d_fanart.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btn_d_fanart.GradientEnable = True
        Me.btn_d_fanart.GradientStrength = 50
        Me.btn_d_fanart.Location = New System.Drawing.Point(876, 3)
        Me.btn_d_fanart.Name = "btn_d_fanart"
        Me.btn_d_fanart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_d_fanart.RoundRadius = 8
        Me.btn_d_fanart.Size = New System.Drawing.Size(135, 40)
        Me.btn_d_fanart.TabIndex = 4
        Me.btn_d_fanart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_d_fanart.TextGlowColor = System.Drawing.Color.White
        Me.btn_d_fanart.TextGlowItensity = 1
        Me.btn_d_fanart.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_fanart.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_d_fanart.ThemeOpacity = 255
        Me.btn_d_fanart.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btn_d_fanart.Toggled = False
        Me.btn_d_fanart.UseCompatibleTextRendering = True
        '
        'btnEditMainPict
        '
        Me.btnEditMainPict.BackColor = System.Drawing.Color.Transparent
        Me.btnEditMainPict.BorderColor = System.Drawing.Color.Black
        Me.btnEditMainPict.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnEditMainPict.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditMainPict.FillRounded = True
        Me.btnEditMainPict.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditMainPict.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEditMainPict.GlowAnimationSpeed = 50
        Me.btnEditMainPict.GlowColor = System.Drawing.Color.Black
        Me.btnEditMainPict.GlowText = "Edit main picture"
        Me.btnEditMainPict.GradientColor = System.Drawing.Color.Black
        Me.btnEditMainPict.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnEditMainPict.GradientEnable = True
        Me.btnEditMainPict.GradientStrength = 50
        Me.btnEditMainPict.Location = New System.Drawing.Point(155, 3)
        Me.btnEditMainPict.Name = "btnEditMainPict"
        Me.btnEditMainPict.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEditMainPict.RoundRadius = 8
        Me.btnEditMainPict.Size = New System.Drawing.Size(151, 40)
        Me.btnEditMainPict.TabIndex = 2
        Me.btnEditMainPict.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditMainPict.TextGlowColor = System.Drawing.Color.White
        Me.btnEditMainPict.TextGlowItensity = 1
        Me.btnEditMainPict.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnEditMainPict.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnEditMainPict.ThemeOpacity = 255
        Me.btnEditMainPict.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnEditMainPict.Toggled = False
        Me.btnEditMainPict.UseCompatibleTextRendering = True
        '
        'btnChapters
        '
        Me.btnChapters.BackColor = System.Drawing.Color.Transparent
        Me.btnChapters.BorderColor = System.Drawing.Color.Black
        Me.btnChapters.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnChapters.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChapters.FillRounded = True
        Me.btnChapters.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChapters.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnChapters.GlowAnimationSpeed = 50
        Me.btnChapters.GlowColor = System.Drawing.Color.Black
        Me.btnChapters.GlowText = "Edit content"
        Me.btnChapters.GradientColor = System.Drawing.Color.Black
        Me.btnChapters.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnChapters.GradientEnable = True
        Me.btnChapters.GradientStrength = 50
        Me.btnChapters.Location = New System.Drawing.Point(8, 3)
        Me.btnChapters.Name = "btnChapters"
        Me.btnChapters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnChapters.RoundRadius = 8
        Me.btnChapters.Size = New System.Drawing.Size(147, 40)
        Me.btnChapters.TabIndex = 1
        Me.btnChapters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnChapters.TextGlowColor = System.Drawing.Color.White
        Me.btnChapters.TextGlowItensity = 1
        Me.btnChapters.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btnChapters.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnChapters.ThemeOpacity = 255
        Me.btnChapters.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btnChapters.Toggled = False
        Me.btnChapters.UseCompatibleTextRendering = True
        '
        'btn_d_posters
        '
        Me.btn_d_posters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_d_posters.BackColor = System.Drawing.Color.Transparent
        Me.btn_d_posters.BorderColor = System.Drawing.Color.Black
        Me.btn_d_posters.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_posters.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_d_posters.FillRounded = True
        Me.btn_d_posters.Font = New System.Drawing.Font("Verdana", 12.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic))
        Me.btn_d_posters.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btn_d_posters.GlowAnimationSpeed = 50
        Me.btn_d_posters.GlowColor = System.Drawing.Color.Black
        Me.btn_d_posters.GlowText = "Posters"
        Me.btn_d_posters.GradientColor = System.Drawing.Color.Black
        Me.btn_d_posters.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btn_d_posters.GradientEnable = True
        Me.btn_d_posters.GradientStrength = 50
        Me.btn_d_posters.Location = New System.Drawing.Point(741, 3)
        Me.btn_d_posters.Name = "btn_d_posters"
        Me.btn_d_posters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_d_posters.RoundRadius = 8
        Me.btn_d_posters.Size = New System.Drawing.Size(135, 40)
        Me.btn_d_posters.TabIndex = 3
        Me.btn_d_posters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_d_posters.TextGlowColor = System.Drawing.Color.White
        Me.btn_d_posters.TextGlowItensity = 1
        Me.btn_d_posters.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_posters.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_d_posters.ThemeOpacity = 255
        Me.btn_d_posters.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btn_d_posters.Toggled = False
        Me.btn_d_posters.UseCompatibleTextRendering = True
        '
        'btn_d_actors
        '
        Me.btn_d_actors.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_d_actors.BackColor = System.Drawing.Color.Transparent
        Me.btn_d_actors.BorderColor = System.Drawing.Color.Black
        Me.btn_d_actors.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_actors.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_d_actors.FillRounded = True
        Me.btn_d_actors.Font = New System.Drawing.Font("Verdana", 12.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic))
        Me.btn_d_actors.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btn_d_actors.GlowAnimationSpeed = 50
        Me.btn_d_actors.GlowColor = System.Drawing.Color.Black
        Me.btn_d_actors.GlowText = "Actors"
        Me.btn_d_actors.GradientColor = System.Drawing.Color.Black
        Me.btn_d_actors.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btn_d_actors.GradientEnable = True
        Me.btn_d_actors.GradientStrength = 50
        Me.btn_d_actors.Location = New System.Drawing.Point(471, 3)
        Me.btn_d_actors.Name = "btn_d_actors"
        Me.btn_d_actors.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_d_actors.RoundRadius = 8
        Me.btn_d_actors.Size = New System.Drawing.Size(135, 40)
        Me.btn_d_actors.TabIndex = 2
        Me.btn_d_actors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_d_actors.TextGlowColor = System.Drawing.Color.White
        Me.btn_d_actors.TextGlowItensity = 1
        Me.btn_d_actors.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Text
        Me.btn_d_actors.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_d_actors.ThemeOpacity = 255
        Me.btn_d_actors.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.None
        Me.btn_d_actors.Toggled = False
        Me.btn_d_actors.UseCompatibleTextRendering = True
        '
        'mainMenu
        '
        Me.mainMenu.BackColor = System.Drawing.Color.Transparent
        Me.mainMenu.Dock = System.Windows.Forms.DockStyle.None
        Me.mainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m1, Me.m2, Me.m3})
        Me.mainMenu.Location = New System.Drawing.Point(2, 4)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.Size = New System.Drawing.Size(226, 29)
        Me.mainMenu.TabIndex = 5
        '
        'm1
        '
        Me.m1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m1a, Me.ToolStripSeparator2, Me.m1b})
        Me.m1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m1.ForeColor = System.Drawing.Color.White
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(46, 25)
        Me.m1.Text = "File"
        '
        'm1a
        '
        Me.m1a.Name = "m1a"
        Me.m1a.Size = New System.Drawing.Size(160, 26)
        Me.m1a.Text = "Update list.."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(157, 6)
        '
        'm1b
        '
        Me.m1b.Name = "m1b"
        Me.m1b.Size = New System.Drawing.Size(160, 26)
        Me.m1b.Text = "Exit.."
        '
        'm2
        '
        Me.m2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m2.ForeColor = System.Drawing.Color.White
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(118, 25)
        Me.m2.Text = "Configuration"
        '
        'm3
        '
        Me.m3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m3e, Me.ToolStripSeparator1, Me.m3a, Me.ToolStripSeparator4, Me.m3b, Me.ToolStripSeparator5, Me.m3c, Me.ToolStripSeparator3, Me.m3d})
        Me.m3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m3.ForeColor = System.Drawing.Color.White
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(54, 25)
        Me.m3.Text = "Help"
        '
        'm3e
        '
        Me.m3e.Name = "m3e"
        Me.m3e.Size = New System.Drawing.Size(206, 26)
        Me.m3e.Text = "About.."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        '
        'm3a
        '
        Me.m3a.Name = "m3a"
        Me.m3a.Size = New System.Drawing.Size(206, 26)
        Me.m3a.Text = "View change log.."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(203, 6)
        '
        'm3b
        '
        Me.m3b.Name = "m3b"
        Me.m3b.Size = New System.Drawing.Size(206, 26)
        Me.m3b.Text = "Rate program.."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(203, 6)
        '
        'm3c
        '
        Me.m3c.Name = "m3c"
        Me.m3c.Size = New System.Drawing.Size(206, 26)
        Me.m3c.Text = "Activate program.."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(203, 6)
        '
        'm3d
        '
        Me.m3d.Name = "m3d"
        Me.m3d.Size = New System.Drawing.Size(206, 26)
        Me.m3d.Text = "Update program.."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.estado, Me.ToolStripStatusLabel4, Me.lnkFull, Me.version_verde, Me.version_amarillo, Me.version_azul})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 679)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1018, 29)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "Estado"
        '
        'estado
        '
        Me.estado.BackColor = System.Drawing.Color.Transparent
        Me.estado.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.estado.Name = "estado"
        Me.estado.Size = New System.Drawing.Size(48, 24)
        Me.estado.Text = "Ready"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(615, 24)
        Me.ToolStripStatusLabel4.Spring = True
        Me.ToolStripStatusLabel4.Text = " "
        '
        'lnkFull
        '
        Me.lnkFull.BackColor = System.Drawing.Color.Transparent
        Me.lnkFull.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkFull.ForeColor = System.Drawing.Color.Blue
        Me.lnkFull.IsLink = True
        Me.lnkFull.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnkFull.LinkColor = System.Drawing.Color.Blue
        Me.lnkFull.Name = "lnkFull"
        Me.lnkFull.Size = New System.Drawing.Size(185, 24)
        Me.lnkFull.Text = "Get full version for only 5$"
        Me.lnkFull.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'version_verde
        '
        Me.version_verde.BackColor = System.Drawing.Color.Transparent
        Me.version_verde.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.version_verde.Image = CType(resources.GetObject("version_verde.Image"), System.Drawing.Image)
        Me.version_verde.Name = "version_verde"
        Me.version_verde.Size = New System.Drawing.Size(24, 24)
        Me.version_verde.Visible = False
        '
        'version_amarillo
        '
        Me.version_amarillo.BackColor = System.Drawing.Color.Transparent
        Me.version_amarillo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.version_amarillo.Image = CType(resources.GetObject("version_amarillo.Image"), System.Drawing.Image)
        Me.version_amarillo.Name = "version_amarillo"
        Me.version_amarillo.Size = New System.Drawing.Size(24, 24)
        Me.version_amarillo.Visible = False
        '
        'version_azul
        '
        Me.version_azul.BackColor = System.Drawing.Color.Transparent
        Me.version_azul.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.version_azul.Image = CType(resources.GetObject("version_azul.Image"), System.Drawing.Image)
        Me.version_azul.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.version_azul.LinkColor = System.Drawing.Color.Black
        Me.version_azul.Name = "version_azul"
        Me.version_azul.Size = New System.Drawing.Size(155, 24)
        Me.version_azul.Text = "Checking for updates.."
        '
        'menu_principal
        '
        Me.menu_principal.BackColor = System.Drawing.Color.Transparent
        Me.menu_principal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.menu_principal.Border = True
        Me.menu_principal.BorderColor = System.Drawing.Color.Black
        Me.menu_principal.BorderSize = 1
        Me.menu_principal.Controls.Add(Me.mainMenu)
        Me.menu_principal.Dock = System.Windows.Forms.DockStyle.Top
        Me.menu_principal.DragMainForm = False
        Me.menu_principal.DropShadow = False
        Me.menu_principal.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.menu_principal.DropShadowIntensity = 1
        Me.menu_principal.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.menu_principal.EmboseColor = System.Drawing.Color.White
        Me.menu_principal.EmboseOpacity = CType(100, Byte)
        Me.menu_principal.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.None
        Me.menu_principal.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.menu_principal.FillOpacity = 255
        Me.menu_principal.GradientColor = System.Drawing.Color.Black
        Me.menu_principal.GradientEnable = True
        Me.menu_principal.GradientStrength = 50
        Me.menu_principal.Location = New System.Drawing.Point(0, 64)
        Me.menu_principal.Moveable = False
        Me.menu_principal.Name = "menu_principal"
        Me.menu_principal.RoundRadius = 0
        Me.menu_principal.Size = New System.Drawing.Size(1018, 38)
        Me.menu_principal.SplitterH = 0
        Me.menu_principal.SplitterV = 0
        Me.menu_principal.TabIndex = 10
        '
        'main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 708)
        Me.Controls.Add(Me.pTBC1)
        Me.Controls.Add(Me.pTBC2)
        Me.Controls.Add(Me.ptools2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.menu_principal)
        Me.Controls.Add(Me.ptop)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mainMenu
        Me.MinimumSize = New System.Drawing.Size(1024, 736)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer - (Galvaria Interactive) (www.vendor.example)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pTBC1.ResumeLayout(False)
        Me.TBC1.ResumeLayout(False)
        Me.tp11.ResumeLayout(False)
        CType(Me.lista_series, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pseries_preview.ResumeLayout(False)
        Me.serie_preview.ResumeLayout(False)
        Me.tp12.ResumeLayout(False)
        CType(Me.lista_actores1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pactor_preview1.ResumeLayout(False)
        Me.actor_preview1.ResumeLayout(False)
        Me.pTBC2.ResumeLayout(False)
        Me.TBC2.ResumeLayout(False)
        Me.tpSYNOPSIS.ResumeLayout(False)
        Me.panel_estado_main.ResumeLayout(False)
        Me.panel_estado_main.PerformLayout()
        Me.tpCHAPTERS.ResumeLayout(False)
        CType(Me.lista_capitulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lista_temporadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpACTORS.ResumeLayout(False)
        CType(Me.iActorNotExists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lista_actores2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.actor_preview2.ResumeLayout(False)
        Me.tpACTORSIMG.ResumeLayout(False)
        Me.panel_estado_actors.ResumeLayout(False)
        Me.panel_estado_actors.PerformLayout()
        Me.tpBANNERS.ResumeLayout(False)
        Me.panel_estado_banners.ResumeLayout(False)
        Me.panel_estado_banners.PerformLayout()
        Me.tpPOSTERS.ResumeLayout(False)
        Me.panel_estado_posters.ResumeLayout(False)
        Me.panel_estado_posters.PerformLayout()
        Me.tpFANART.ResumeLayout(False)
        Me.panel_estado_fanart.ResumeLayout(False)
        Me.panel_estado_fanart.PerformLayout()
        Me.ptitulo.ResumeLayout(False)
        Me.ptop.ResumeLayout(False)
        Me.ptop.PerformLayout()
        CType(Me.logo_programa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ptools2.ResumeLayout(False)
        Me.mainMenu.ResumeLayout(False)
        Me.mainMenu.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.menu_principal.ResumeLayout(False)
        Me.menu_principal.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
