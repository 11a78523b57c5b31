<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class visor_actores
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(visor_actores))
        Me.pmain = New PhoenixCtrls.ColorPanel
        Me.pKnown = New System.Windows.Forms.Panel
        Me.panel_estado_posters = New PhoenixCtrls.ColorPanel
        Me.barra_estado_posters = New System.Windows.Forms.ProgressBar
        Me.CARGA = New System.Windows.Forms.Label
        Me.cActorKnown = New System.Windows.Forms.ListView
        Me.h2 = New System.Windows.Forms.Label
        Me.h1 = New System.Windows.Forms.Label
        Me.imagen = New System.Windows.Forms.Panel
        Me.dROLE = New PhoenixCtrls.ColorLabel
        Me.dSERIE = New PhoenixCtrls.ColorLabel
        Me.dACTOR = New PhoenixCtrls.ColorLabel
        Me.series = New System.Windows.Forms.ComboBox
        Me.roles = New System.Windows.Forms.ComboBox
        Me.paths = New System.Windows.Forms.ComboBox
        Me.infoInternet = New PhoenixCtrls.ColorButton
        Me.ptools = New PhoenixCtrls.ColorPanel
        Me.infoMOVIEDB = New PhoenixCtrls.ColorButton
        Me.btnUpdateData = New PhoenixCtrls.ColorButton
        Me.infoIMDB = New PhoenixCtrls.ColorButton
        Me.ptop = New PhoenixCtrls.ColorPanel
        Me.actor_name = New PhoenixCtrls.ColorLabel
        Me.ColorPanel2 = New PhoenixCtrls.ColorPanel
        Me.estado = New System.Windows.Forms.Label
        Me.disp_knownfor = New System.Windows.Forms.ImageList(Me.components)
        Me.tdatos = New System.Windows.Forms.Timer(Me.components)
        Me.pmain.SuspendLayout()
        Me.pKnown.SuspendLayout()
        Me.panel_estado_posters.SuspendLayout()
        Me.imagen.SuspendLayout()
        Me.ptools.SuspendLayout()
        Me.ptop.SuspendLayout()
        Me.ColorPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pmain
        '
        Me.pmain.BackColor = System.Drawing.Color.Transparent
        Me.pmain.Border = True
        Me.pmain.BorderColor = System.Drawing.Color.Black
        Me.pmain.BorderSize = 1
        Me.pmain.Controls.Add(Me.pKnown)
        Me.pmain.Controls.Add(Me.h2)
        Me.pmain.Controls.Add(Me.h1)
        Me.pmain.Controls.Add(Me.imagen)
        Me.pmain.Controls.Add(Me.series)
        Me.pmain.Controls.Add(Me.roles)
        Me.pmain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmain.DragMainForm = False
        Me.pmain.DropShadow = False
        Me.pmain.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pmain.DropShadowIntensity = 1
        Me.pmain.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.MiddleCenter
        Me.pmain.EmboseColor = System.Drawing.Color.White
        Me.pmain.EmboseOpacity = CType(100, Byte)
        Me.pmain.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Inset
        Me.pmain.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.pmain.FillOpacity = 255
        Me.pmain.GradientColor = System.Drawing.Color.Black
        Me.pmain.GradientEnable = True
        Me.pmain.GradientStrength = 50
        Me.pmain.Location = New System.Drawing.Point(0, 97)
        Me.pmain.Moveable = False
        Me.pmain.Name = "pmain"
        Me.pmain.RoundRadius = 0
        Me.pmain.Size = New System.Drawing.Size(1089, 537)
        Me.pmain.SplitterH = 0
        Me.pmain.SplitterV = 0
        Me.pmain.TabIndex = 4
        '
        'pKnown
        '
        Me.pKnown.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pKnown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pKnown.Controls.Add(Me.panel_estado_posters)
        Me.pKnown.Controls.Add(Me.cActorKnown)
        Me.pKnown.Location = New System.Drawing.Point(280, 37)
        Me.pKnown.Name = "pKnown"
        Me.pKnown.Size = New System.Drawing.Size(796, 482)
        Me.pKnown.TabIndex = 24
        '
        'panel_estado_posters
        '
        Me.panel_estado_posters.BackColor = System.Drawing.Color.Transparent
        Me.panel_estado_posters.Border = True
        Me.panel_estado_posters.BorderColor = System.Drawing.Color.Black
        Me.panel_estado_posters.BorderSize = 1
        Me.panel_estado_posters.Controls.Add(Me.barra_estado_posters)
        Me.panel_estado_posters.Controls.Add(Me.CARGA)
        Me.panel_estado_posters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel_estado_posters.DragMainForm = False
        Me.panel_estado_posters.DropShadow = False
        Me.panel_estado_posters.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_estado_posters.DropShadowIntensity = 1
        Me.panel_estado_posters.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.MiddleCenter
        Me.panel_estado_posters.EmboseColor = System.Drawing.Color.White
        Me.panel_estado_posters.EmboseOpacity = CType(100, Byte)
        Me.panel_estado_posters.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Inset
        Me.panel_estado_posters.FillColor = System.Drawing.Color.Gainsboro
        Me.panel_estado_posters.FillOpacity = 255
        Me.panel_estado_posters.GradientColor = System.Drawing.Color.White
        Me.panel_estado_posters.GradientEnable = True
        Me.panel_estado_posters.GradientStrength = 50
        Me.panel_estado_posters.Location = New System.Drawing.Point(0, 0)
        Me.panel_estado_posters.Moveable = False
        Me.panel_estado_posters.Name = "panel_estado_posters"
        Me.panel_estado_posters.RoundRadius = 0
        Me.panel_estado_posters.Size = New System.Drawing.Size(794, 480)
        Me.panel_estado_posters.SplitterH = 0
        Me.panel_estado_posters.SplitterV = 0
        Me.panel_estado_posters.TabIndex = 25
        '
        'barra_estado_posters
        '
        Me.barra_estado_posters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra_estado_posters.Location = New System.Drawing.Point(30, 55)
        Me.barra_estado_posters.Name = "barra_estado_posters"
        Me.barra_estado_posters.Size = New System.Drawing.Size(739, 21)
        Me.barra_estado_posters.TabIndex = 4
        '
        'CARGA
        '
        Me.CARGA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARGA.AutoSize = True
        Me.CARGA.Font = New System.Drawing.Font("Verdana", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CARGA.ForeColor = System.Drawing.Color.Black
        Me.CARGA.Location = New System.Drawing.Point(26, 20)
        Me.CARGA.Name = "CARGA"
        Me.CARGA.Size = New System.Drawing.Size(438, 20)
        Me.CARGA.TabIndex = 1
        Me.CARGA.Text = "Loading content, please wait a few seconds.."
        Me.CARGA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cActorKnown
        '
        Me.cActorKnown.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cActorKnown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cActorKnown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cActorKnown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cActorKnown.ForeColor = System.Drawing.Color.White
        Me.cActorKnown.Location = New System.Drawing.Point(0, 0)
        Me.cActorKnown.MultiSelect = False
        Me.cActorKnown.Name = "cActorKnown"
        Me.cActorKnown.Size = New System.Drawing.Size(794, 480)
        Me.cActorKnown.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.cActorKnown.TabIndex = 21
        Me.cActorKnown.UseCompatibleStateImageBehavior = False
        '
        'h2
        '
        Me.h2.AutoSize = True
        Me.h2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2.ForeColor = System.Drawing.Color.White
        Me.h2.Location = New System.Drawing.Point(278, 15)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(91, 18)
        Me.h2.TabIndex = 22
        Me.h2.Text = "Known for"
        '
        'h1
        '
        Me.h1.AutoSize = True
        Me.h1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1.ForeColor = System.Drawing.Color.White
        Me.h1.Location = New System.Drawing.Point(13, 15)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(61, 18)
        Me.h1.TabIndex = 22
        Me.h1.Text = "Image"
        '
        'imagen
        '
        Me.imagen.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.imagen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imagen.Controls.Add(Me.dROLE)
        Me.imagen.Controls.Add(Me.dSERIE)
        Me.imagen.Controls.Add(Me.dACTOR)
        Me.imagen.Location = New System.Drawing.Point(16, 36)
        Me.imagen.Name = "imagen"
        Me.imagen.Size = New System.Drawing.Size(250, 400)
        Me.imagen.TabIndex = 9
        '
        'dROLE
        '
        Me.dROLE.BackColor = System.Drawing.Color.Transparent
        Me.dROLE.Border = PhoenixCtrls.ColorLabel.BorderType.BOXED
        Me.dROLE.BorderColor = System.Drawing.Color.Black
        Me.dROLE.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dROLE.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dROLE.FillOpacity = 150
        Me.dROLE.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dROLE.ForeColor = System.Drawing.Color.White
        Me.dROLE.GlowAnimationSpeed = 100
        Me.dROLE.GlowColor = System.Drawing.Color.RoyalBlue
        Me.dROLE.GlowItensity = 5
        Me.dROLE.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.TEXT
        Me.dROLE.GradientStrength = 50
        Me.dROLE.Image = Nothing
        Me.dROLE.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleCenter
        Me.dROLE.Location = New System.Drawing.Point(0, 369)
        Me.dROLE.Name = "dROLE"
        Me.dROLE.RoundRadius = 1
        Me.dROLE.Size = New System.Drawing.Size(248, 29)
        Me.dROLE.TabIndex = 8
        Me.dROLE.TabStop = False
        Me.dROLE.TextAlign = System.Drawing.StringAlignment.Center
        '
        'dSERIE
        '
        Me.dSERIE.BackColor = System.Drawing.Color.Transparent
        Me.dSERIE.Border = PhoenixCtrls.ColorLabel.BorderType.BOXED
        Me.dSERIE.BorderColor = System.Drawing.Color.Black
        Me.dSERIE.Dock = System.Windows.Forms.DockStyle.Top
        Me.dSERIE.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dSERIE.FillOpacity = 150
        Me.dSERIE.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dSERIE.ForeColor = System.Drawing.Color.White
        Me.dSERIE.GlowAnimationSpeed = 100
        Me.dSERIE.GlowColor = System.Drawing.Color.AliceBlue
        Me.dSERIE.GlowItensity = 5
        Me.dSERIE.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.TEXT
        Me.dSERIE.GradientStrength = 50
        Me.dSERIE.Image = Nothing
        Me.dSERIE.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleCenter
        Me.dSERIE.Location = New System.Drawing.Point(0, 38)
        Me.dSERIE.Name = "dSERIE"
        Me.dSERIE.RoundRadius = 1
        Me.dSERIE.Size = New System.Drawing.Size(248, 29)
        Me.dSERIE.TabIndex = 8
        Me.dSERIE.TabStop = False
        Me.dSERIE.TextAlign = System.Drawing.StringAlignment.Center
        '
        'dACTOR
        '
        Me.dACTOR.BackColor = System.Drawing.Color.Transparent
        Me.dACTOR.Border = PhoenixCtrls.ColorLabel.BorderType.BOXED
        Me.dACTOR.BorderColor = System.Drawing.Color.Black
        Me.dACTOR.Dock = System.Windows.Forms.DockStyle.Top
        Me.dACTOR.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dACTOR.FillOpacity = 150
        Me.dACTOR.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dACTOR.ForeColor = System.Drawing.Color.White
        Me.dACTOR.GlowAnimationSpeed = 100
        Me.dACTOR.GlowColor = System.Drawing.Color.RoyalBlue
        Me.dACTOR.GlowItensity = 5
        Me.dACTOR.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.TYPE_2
        Me.dACTOR.GradientStrength = 50
        Me.dACTOR.Image = Nothing
        Me.dACTOR.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleCenter
        Me.dACTOR.Location = New System.Drawing.Point(0, 0)
        Me.dACTOR.Name = "dACTOR"
        Me.dACTOR.RoundRadius = 1
        Me.dACTOR.Size = New System.Drawing.Size(248, 38)
        Me.dACTOR.TabIndex = 8
        Me.dACTOR.TabStop = False
        Me.dACTOR.TextAlign = System.Drawing.StringAlignment.Center
        Me.dACTOR.Visible = False
        '
        'series
        '
        Me.series.Cursor = System.Windows.Forms.Cursors.Hand
        Me.series.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.series.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.series.FormattingEnabled = True
        Me.series.Location = New System.Drawing.Point(16, 451)
        Me.series.Name = "series"
        Me.series.Size = New System.Drawing.Size(250, 26)
        Me.series.TabIndex = 5
        Me.series.TabStop = False
        '
        'roles
        '
        Me.roles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.roles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.roles.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.roles.FormattingEnabled = True
        Me.roles.Location = New System.Drawing.Point(16, 487)
        Me.roles.Name = "roles"
        Me.roles.Size = New System.Drawing.Size(250, 26)
        Me.roles.TabIndex = 5
        Me.roles.TabStop = False
        '
        'paths
        '
        Me.paths.Cursor = System.Windows.Forms.Cursors.Hand
        Me.paths.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.paths.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paths.FormattingEnabled = True
        Me.paths.Location = New System.Drawing.Point(12, 10)
        Me.paths.Name = "paths"
        Me.paths.Size = New System.Drawing.Size(55, 26)
        Me.paths.TabIndex = 6
        Me.paths.TabStop = False
        Me.paths.Visible = False
        '
        'infoInternet
        '
        Me.infoInternet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoInternet.BackColor = System.Drawing.Color.Transparent
        Me.infoInternet.BorderColor = System.Drawing.Color.Black
        Me.infoInternet.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.infoInternet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.infoInternet.FillRounded = True
        Me.infoInternet.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.infoInternet.ForeColor = System.Drawing.Color.White
        Me.infoInternet.GlowAnimationSpeed = 50
        Me.infoInternet.GlowColor = System.Drawing.Color.Black
        Me.infoInternet.GlowText = "More info.."
        Me.infoInternet.GradientColor = System.Drawing.Color.Black
        Me.infoInternet.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.infoInternet.GradientEnable = True
        Me.infoInternet.GradientStrength = 50
        Me.infoInternet.Location = New System.Drawing.Point(933, 8)
        Me.infoInternet.Name = "infoInternet"
        Me.infoInternet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.infoInternet.RoundRadius = 8
        Me.infoInternet.Size = New System.Drawing.Size(147, 36)
        Me.infoInternet.TabIndex = 7
        Me.infoInternet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.infoInternet.TextGlowColor = System.Drawing.Color.White
        Me.infoInternet.TextGlowItensity = 1
        Me.infoInternet.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.infoInternet.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.infoInternet.ThemeOpacity = 255
        Me.infoInternet.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.RELEASED
        Me.infoInternet.Toggled = False
        Me.infoInternet.UseCompatibleTextRendering = True
        '
        'ptools
        '
        Me.ptools.BackColor = System.Drawing.Color.Transparent
        Me.ptools.Border = True
        Me.ptools.BorderColor = System.Drawing.Color.Black
        Me.ptools.BorderSize = 1
        Me.ptools.Controls.Add(Me.infoMOVIEDB)
        Me.ptools.Controls.Add(Me.btnUpdateData)
        Me.ptools.Controls.Add(Me.infoIMDB)
        Me.ptools.Controls.Add(Me.infoInternet)
        Me.ptools.Dock = System.Windows.Forms.DockStyle.Top
        Me.ptools.DragMainForm = False
        Me.ptools.DropShadow = False
        Me.ptools.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptools.DropShadowIntensity = 1
        Me.ptools.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.MiddleCenter
        Me.ptools.EmboseColor = System.Drawing.Color.White
        Me.ptools.EmboseOpacity = CType(100, Byte)
        Me.ptools.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Inset
        Me.ptools.FillColor = System.Drawing.Color.MediumSeaGreen
        Me.ptools.FillOpacity = 255
        Me.ptools.GradientColor = System.Drawing.Color.Black
        Me.ptools.GradientEnable = True
        Me.ptools.GradientStrength = 50
        Me.ptools.Location = New System.Drawing.Point(0, 45)
        Me.ptools.Moveable = False
        Me.ptools.Name = "ptools"
        Me.ptools.RoundRadius = 0
        Me.ptools.Size = New System.Drawing.Size(1089, 52)
        Me.ptools.SplitterH = 0
        Me.ptools.SplitterV = 0
        Me.ptools.TabIndex = 6
        '
        'infoMOVIEDB
        '
        Me.infoMOVIEDB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoMOVIEDB.BackColor = System.Drawing.Color.Transparent
        Me.infoMOVIEDB.BorderColor = System.Drawing.Color.Black
        Me.infoMOVIEDB.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.infoMOVIEDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.infoMOVIEDB.FillRounded = True
        Me.infoMOVIEDB.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.infoMOVIEDB.ForeColor = System.Drawing.Color.White
        Me.infoMOVIEDB.GlowAnimationSpeed = 50
        Me.infoMOVIEDB.GlowColor = System.Drawing.Color.Black
        Me.infoMOVIEDB.GlowText = "THEMOVIEDB"
        Me.infoMOVIEDB.GradientColor = System.Drawing.Color.Black
        Me.infoMOVIEDB.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.infoMOVIEDB.GradientEnable = True
        Me.infoMOVIEDB.GradientStrength = 50
        Me.infoMOVIEDB.Location = New System.Drawing.Point(716, 8)
        Me.infoMOVIEDB.Name = "infoMOVIEDB"
        Me.infoMOVIEDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.infoMOVIEDB.RoundRadius = 8
        Me.infoMOVIEDB.Size = New System.Drawing.Size(128, 36)
        Me.infoMOVIEDB.TabIndex = 12
        Me.infoMOVIEDB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.infoMOVIEDB.TextGlowColor = System.Drawing.Color.White
        Me.infoMOVIEDB.TextGlowItensity = 1
        Me.infoMOVIEDB.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.infoMOVIEDB.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.infoMOVIEDB.ThemeOpacity = 255
        Me.infoMOVIEDB.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.RELEASED
        Me.infoMOVIEDB.Toggled = False
        Me.infoMOVIEDB.UseCompatibleTextRendering = True
        '
        'btnUpdateData
        '
        Me.btnUpdateData.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateData.BorderColor = System.Drawing.Color.Black
        Me.btnUpdateData.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.btnUpdateData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateData.FillRounded = True
        Me.btnUpdateData.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateData.ForeColor = System.Drawing.Color.White
        Me.btnUpdateData.GlowAnimationSpeed = 50
        Me.btnUpdateData.GlowColor = System.Drawing.Color.Black
        Me.btnUpdateData.GlowText = "Update content"
        Me.btnUpdateData.GradientColor = System.Drawing.Color.Black
        Me.btnUpdateData.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnUpdateData.GradientEnable = True
        Me.btnUpdateData.GradientStrength = 50
        Me.btnUpdateData.Location = New System.Drawing.Point(7, 8)
        Me.btnUpdateData.Name = "btnUpdateData"
        Me.btnUpdateData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnUpdateData.RoundRadius = 8
        Me.btnUpdateData.Size = New System.Drawing.Size(168, 36)
        Me.btnUpdateData.TabIndex = 11
        Me.btnUpdateData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnUpdateData.TextGlowColor = System.Drawing.Color.White
        Me.btnUpdateData.TextGlowItensity = 1
        Me.btnUpdateData.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.btnUpdateData.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnUpdateData.ThemeOpacity = 255
        Me.btnUpdateData.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.RELEASED
        Me.btnUpdateData.Toggled = False
        Me.btnUpdateData.UseCompatibleTextRendering = True
        '
        'infoIMDB
        '
        Me.infoIMDB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoIMDB.BackColor = System.Drawing.Color.Transparent
        Me.infoIMDB.BorderColor = System.Drawing.Color.Black
        Me.infoIMDB.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.infoIMDB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.infoIMDB.FillRounded = True
        Me.infoIMDB.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.infoIMDB.ForeColor = System.Drawing.Color.White
        Me.infoIMDB.GlowAnimationSpeed = 50
        Me.infoIMDB.GlowColor = System.Drawing.Color.Black
        Me.infoIMDB.GlowText = "IMDB"
        Me.infoIMDB.GradientColor = System.Drawing.Color.Black
        Me.infoIMDB.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.infoIMDB.GradientEnable = True
        Me.infoIMDB.GradientStrength = 50
        Me.infoIMDB.Location = New System.Drawing.Point(844, 8)
        Me.infoIMDB.Name = "infoIMDB"
        Me.infoIMDB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.infoIMDB.RoundRadius = 8
        Me.infoIMDB.Size = New System.Drawing.Size(89, 36)
        Me.infoIMDB.TabIndex = 7
        Me.infoIMDB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.infoIMDB.TextGlowColor = System.Drawing.Color.White
        Me.infoIMDB.TextGlowItensity = 1
        Me.infoIMDB.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.NONE
        Me.infoIMDB.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.infoIMDB.ThemeOpacity = 255
        Me.infoIMDB.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.RELEASED
        Me.infoIMDB.Toggled = False
        Me.infoIMDB.UseCompatibleTextRendering = True
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Transparent
        Me.ptop.BackgroundImage = CType(resources.GetObject("ptop.BackgroundImage"), System.Drawing.Image)
        Me.ptop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ptop.Border = True
        Me.ptop.BorderColor = System.Drawing.Color.Black
        Me.ptop.BorderSize = 1
        Me.ptop.Controls.Add(Me.paths)
        Me.ptop.Controls.Add(Me.actor_name)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Top
        Me.ptop.DragMainForm = False
        Me.ptop.DropShadow = False
        Me.ptop.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.DropShadowIntensity = 1
        Me.ptop.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.MiddleCenter
        Me.ptop.EmboseColor = System.Drawing.Color.White
        Me.ptop.EmboseOpacity = CType(100, Byte)
        Me.ptop.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Inset
        Me.ptop.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ptop.FillOpacity = 0
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = False
        Me.ptop.GradientStrength = 50
        Me.ptop.Location = New System.Drawing.Point(0, 0)
        Me.ptop.Moveable = False
        Me.ptop.Name = "ptop"
        Me.ptop.RoundRadius = 0
        Me.ptop.Size = New System.Drawing.Size(1089, 45)
        Me.ptop.SplitterH = 0
        Me.ptop.SplitterV = 0
        Me.ptop.TabIndex = 5
        '
        'actor_name
        '
        Me.actor_name.BackColor = System.Drawing.Color.Transparent
        Me.actor_name.Border = PhoenixCtrls.ColorLabel.BorderType.Rounded_Corners
        Me.actor_name.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.actor_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.actor_name.FillColor = System.Drawing.Color.CornflowerBlue
        Me.actor_name.FillOpacity = 255
        Me.actor_name.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actor_name.ForeColor = System.Drawing.Color.White
        Me.actor_name.GlowAnimationSpeed = 100
        Me.actor_name.GlowColor = System.Drawing.Color.DeepSkyBlue
        Me.actor_name.GlowItensity = 5
        Me.actor_name.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.TYPE_2
        Me.actor_name.GradientStrength = 50
        Me.actor_name.Image = Nothing
        Me.actor_name.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleCenter
        Me.actor_name.Location = New System.Drawing.Point(0, 0)
        Me.actor_name.Name = "actor_name"
        Me.actor_name.RoundRadius = 3
        Me.actor_name.Size = New System.Drawing.Size(1089, 45)
        Me.actor_name.TabIndex = 8
        Me.actor_name.Text = "-----"
        Me.actor_name.TextAlign = System.Drawing.StringAlignment.Center
        '
        'ColorPanel2
        '
        Me.ColorPanel2.BackColor = System.Drawing.Color.Transparent
        Me.ColorPanel2.Border = True
        Me.ColorPanel2.BorderColor = System.Drawing.Color.Black
        Me.ColorPanel2.BorderSize = 1
        Me.ColorPanel2.Controls.Add(Me.estado)
        Me.ColorPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ColorPanel2.DragMainForm = False
        Me.ColorPanel2.DropShadow = False
        Me.ColorPanel2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColorPanel2.DropShadowIntensity = 1
        Me.ColorPanel2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.MiddleCenter
        Me.ColorPanel2.EmboseColor = System.Drawing.Color.White
        Me.ColorPanel2.EmboseOpacity = CType(100, Byte)
        Me.ColorPanel2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Inset
        Me.ColorPanel2.FillColor = System.Drawing.Color.DimGray
        Me.ColorPanel2.FillOpacity = 255
        Me.ColorPanel2.GradientColor = System.Drawing.Color.Black
        Me.ColorPanel2.GradientEnable = True
        Me.ColorPanel2.GradientStrength = 50
        Me.ColorPanel2.Location = New System.Drawing.Point(0, 634)
        Me.ColorPanel2.Moveable = False
        Me.ColorPanel2.Name = "ColorPanel2"
        Me.ColorPanel2.RoundRadius = 0
        Me.ColorPanel2.Size = New System.Drawing.Size(1089, 38)
        Me.ColorPanel2.SplitterH = 0
        Me.ColorPanel2.SplitterV = 0
        Me.ColorPanel2.TabIndex = 10
        '
        'estado
        '
        Me.estado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.estado.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.estado.ForeColor = System.Drawing.Color.White
        Me.estado.Location = New System.Drawing.Point(0, 0)
        Me.estado.Name = "estado"
        Me.estado.Size = New System.Drawing.Size(1089, 38)
        Me.estado.TabIndex = 23
        Me.estado.Text = "  Ready"
        Me.estado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'disp_knownfor
        '
        Me.disp_knownfor.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.disp_knownfor.ImageSize = New System.Drawing.Size(50, 50)
        Me.disp_knownfor.TransparentColor = System.Drawing.Color.Transparent
        '
        'tdatos
        '
        Me.tdatos.Interval = 500
        '
        'visor_actores
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1089, 672)
        Me.Controls.Add(Me.pmain)
        Me.Controls.Add(Me.ptools)
        Me.Controls.Add(Me.ptop)
        Me.Controls.Add(Me.ColorPanel2)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1095, 700)
        Me.Name = "visor_actores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer"
        Me.pmain.ResumeLayout(False)
        Me.pmain.PerformLayout()
        Me.pKnown.ResumeLayout(False)
        Me.panel_estado_posters.ResumeLayout(False)
        Me.panel_estado_posters.PerformLayout()
        Me.imagen.ResumeLayout(False)
        Me.ptools.ResumeLayout(False)
        Me.ptop.ResumeLayout(False)
        Me.ColorPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pmain As PhoenixCtrls.ColorPanel
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents series As System.Windows.Forms.ComboBox
    Friend WithEvents paths As System.Windows.Forms.ComboBox
    Friend WithEvents roles As System.Windows.Forms.ComboBox
    Friend WithEvents infoInternet As PhoenixCtrls.ColorButton
    Friend WithEvents actor_name As PhoenixCtrls.ColorLabel
    Friend WithEvents ptools As PhoenixCtrls.ColorPanel
    Friend WithEvents ColorPanel2 As PhoenixCtrls.ColorPanel
    Friend WithEvents imagen As System.Windows.Forms.Panel
    Friend WithEvents dSERIE As PhoenixCtrls.ColorLabel
    Friend WithEvents dROLE As PhoenixCtrls.ColorLabel
    Friend WithEvents dACTOR As PhoenixCtrls.ColorLabel
    Friend WithEvents infoIMDB As PhoenixCtrls.ColorButton
    Friend WithEvents disp_knownfor As System.Windows.Forms.ImageList
    Friend WithEvents cActorKnown As System.Windows.Forms.ListView
    Friend WithEvents h2 As System.Windows.Forms.Label
    Friend WithEvents h1 As System.Windows.Forms.Label
    Friend WithEvents pKnown As System.Windows.Forms.Panel
    Friend WithEvents panel_estado_posters As PhoenixCtrls.ColorPanel
    Friend WithEvents barra_estado_posters As System.Windows.Forms.ProgressBar
    Friend WithEvents CARGA As System.Windows.Forms.Label
    Friend WithEvents estado As System.Windows.Forms.Label
    Friend WithEvents btnUpdateData As PhoenixCtrls.ColorButton
    Friend WithEvents infoMOVIEDB As PhoenixCtrls.ColorButton
    Friend WithEvents tdatos As System.Windows.Forms.Timer
End Class
