<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class capitulos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(capitulos))
        Me.pmain = New PhoenixCtrls.ColorPanel
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.p2 = New PhoenixCtrls.ColorPanel
        Me.btnCancel = New PhoenixCtrls.ColorButton
        Me.btnOk = New PhoenixCtrls.ColorButton
        Me.btnDelete2 = New PhoenixCtrls.ColorButton
        Me.h2 = New System.Windows.Forms.Label
        Me.btnAdd2 = New PhoenixCtrls.ColorButton
        Me.h1 = New System.Windows.Forms.Label
        Me.btnDelete1 = New PhoenixCtrls.ColorButton
        Me.btnEdit1 = New PhoenixCtrls.ColorButton
        Me.TEMPORADAS_v = New System.Windows.Forms.ListBox
        Me.CAPITULOS_v = New System.Windows.Forms.ListBox
        Me.btnAdd1 = New PhoenixCtrls.ColorButton
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pmain.SuspendLayout()
        Me.p1.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pmain
        '
        Me.pmain.BackColor = System.Drawing.Color.Transparent
        Me.pmain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pmain.Border = True
        Me.pmain.BorderColor = System.Drawing.Color.Black
        Me.pmain.BorderSize = 1
        Me.pmain.Controls.Add(Me.p1)
        Me.pmain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmain.DragMainForm = False
        Me.pmain.DropShadow = False
        Me.pmain.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pmain.DropShadowIntensity = 1
        Me.pmain.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.pmain.EmboseColor = System.Drawing.Color.White
        Me.pmain.EmboseOpacity = CType(100, Byte)
        Me.pmain.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.External_Lower
        Me.pmain.FillColor = System.Drawing.Color.DimGray
        Me.pmain.FillOpacity = 0
        Me.pmain.GradientColor = System.Drawing.Color.Black
        Me.pmain.GradientEnable = True
        Me.pmain.GradientStrength = 50
        Me.pmain.Location = New System.Drawing.Point(0, 0)
        Me.pmain.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pmain.Moveable = False
        Me.pmain.Name = "pmain"
        Me.pmain.RoundRadius = 0
        Me.pmain.Size = New System.Drawing.Size(594, 455)
        Me.pmain.SplitterH = 0
        Me.pmain.SplitterV = 0
        Me.pmain.TabIndex = 8
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.Border = True
        Me.p1.BorderColor = System.Drawing.Color.Black
        Me.p1.BorderSize = 1
        Me.p1.Controls.Add(Me.p2)
        Me.p1.Controls.Add(Me.btnDelete2)
        Me.p1.Controls.Add(Me.h2)
        Me.p1.Controls.Add(Me.btnAdd2)
        Me.p1.Controls.Add(Me.h1)
        Me.p1.Controls.Add(Me.btnDelete1)
        Me.p1.Controls.Add(Me.btnEdit1)
        Me.p1.Controls.Add(Me.TEMPORADAS_v)
        Me.p1.Controls.Add(Me.CAPITULOS_v)
        Me.p1.Controls.Add(Me.btnAdd1)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p1.DragMainForm = False
        Me.p1.DropShadow = False
        Me.p1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.DropShadowIntensity = 1
        Me.p1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.p1.EmboseColor = System.Drawing.Color.White
        Me.p1.EmboseOpacity = CType(100, Byte)
        Me.p1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.External_Lower
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.p1.FillOpacity = 255
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = False
        Me.p1.GradientStrength = 50
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Moveable = False
        Me.p1.Name = "p1"
        Me.p1.RoundRadius = 0
        Me.p1.Size = New System.Drawing.Size(594, 455)
        Me.p1.SplitterH = 0
        Me.p1.SplitterV = 0
        Me.p1.TabIndex = 12
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Border = True
        Me.p2.BorderColor = System.Drawing.Color.Black
        Me.p2.BorderSize = 1
        Me.p2.Controls.Add(Me.btnCancel)
        Me.p2.Controls.Add(Me.btnOk)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p2.DragMainForm = False
        Me.p2.DropShadow = False
        Me.p2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p2.DropShadowIntensity = 1
        Me.p2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.p2.EmboseColor = System.Drawing.Color.White
        Me.p2.EmboseOpacity = CType(100, Byte)
        Me.p2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.External_Lower
        Me.p2.FillColor = System.Drawing.Color.Gray
        Me.p2.FillOpacity = 255
        Me.p2.GradientColor = System.Drawing.Color.Black
        Me.p2.GradientEnable = True
        Me.p2.GradientStrength = 50
        Me.p2.Location = New System.Drawing.Point(0, 406)
        Me.p2.Moveable = False
        Me.p2.Name = "p2"
        Me.p2.RoundRadius = 0
        Me.p2.Size = New System.Drawing.Size(594, 49)
        Me.p2.SplitterH = 0
        Me.p2.SplitterV = 0
        Me.p2.TabIndex = 12
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.BorderColor = System.Drawing.Color.Black
        Me.btnCancel.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.FillRounded = True
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnCancel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancel.GlowAnimationSpeed = 50
        Me.btnCancel.GlowColor = System.Drawing.Color.Black
        Me.btnCancel.GlowText = "Cancel"
        Me.btnCancel.GradientColor = System.Drawing.Color.Black
        Me.btnCancel.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnCancel.GradientEnable = True
        Me.btnCancel.GradientStrength = 50
        Me.btnCancel.Location = New System.Drawing.Point(8, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCancel.RoundRadius = 8
        Me.btnCancel.Size = New System.Drawing.Size(153, 36)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextGlowColor = System.Drawing.Color.White
        Me.btnCancel.TextGlowItensity = 1
        Me.btnCancel.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnCancel.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.btnCancel.ThemeOpacity = 255
        Me.btnCancel.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnCancel.Toggled = False
        Me.btnCancel.UseCompatibleTextRendering = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.BorderColor = System.Drawing.Color.Black
        Me.btnOk.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOk.FillRounded = True
        Me.btnOk.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnOk.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnOk.GlowAnimationSpeed = 50
        Me.btnOk.GlowColor = System.Drawing.Color.Black
        Me.btnOk.GlowText = "Save changes"
        Me.btnOk.GradientColor = System.Drawing.Color.Black
        Me.btnOk.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnOk.GradientEnable = True
        Me.btnOk.GradientStrength = 50
        Me.btnOk.Location = New System.Drawing.Point(433, 6)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOk.RoundRadius = 8
        Me.btnOk.Size = New System.Drawing.Size(153, 36)
        Me.btnOk.TabIndex = 11
        Me.btnOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOk.TextGlowColor = System.Drawing.Color.White
        Me.btnOk.TextGlowItensity = 1
        Me.btnOk.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnOk.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.btnOk.ThemeOpacity = 255
        Me.btnOk.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnOk.Toggled = False
        Me.btnOk.UseCompatibleTextRendering = True
        '
        'btnDelete2
        '
        Me.btnDelete2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete2.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete2.BorderColor = System.Drawing.Color.Black
        Me.btnDelete2.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnDelete2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete2.FillRounded = True
        Me.btnDelete2.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnDelete2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDelete2.GlowAnimationSpeed = 50
        Me.btnDelete2.GlowColor = System.Drawing.Color.Black
        Me.btnDelete2.GlowText = "Delete chapters"
        Me.btnDelete2.GradientColor = System.Drawing.Color.Black
        Me.btnDelete2.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnDelete2.GradientEnable = True
        Me.btnDelete2.GradientStrength = 50
        Me.btnDelete2.Location = New System.Drawing.Point(373, 360)
        Me.btnDelete2.Name = "btnDelete2"
        Me.btnDelete2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDelete2.RoundRadius = 8
        Me.btnDelete2.Size = New System.Drawing.Size(212, 36)
        Me.btnDelete2.TabIndex = 10
        Me.btnDelete2.Tag = "0"
        Me.btnDelete2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDelete2.TextGlowColor = System.Drawing.Color.White
        Me.btnDelete2.TextGlowItensity = 1
        Me.btnDelete2.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnDelete2.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btnDelete2.ThemeOpacity = 255
        Me.btnDelete2.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnDelete2.Toggled = False
        Me.btnDelete2.UseCompatibleTextRendering = True
        '
        'h2
        '
        Me.h2.AutoSize = True
        Me.h2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2.Location = New System.Drawing.Point(234, 13)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(94, 23)
        Me.h2.TabIndex = 2
        Me.h2.Text = "Chapters"
        '
        'btnAdd2
        '
        Me.btnAdd2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd2.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd2.BorderColor = System.Drawing.Color.Black
        Me.btnAdd2.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnAdd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd2.FillRounded = True
        Me.btnAdd2.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnAdd2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdd2.GlowAnimationSpeed = 50
        Me.btnAdd2.GlowColor = System.Drawing.Color.Black
        Me.btnAdd2.GlowText = "Add chapter/s"
        Me.btnAdd2.GradientColor = System.Drawing.Color.Black
        Me.btnAdd2.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnAdd2.GradientEnable = True
        Me.btnAdd2.GradientStrength = 50
        Me.btnAdd2.Location = New System.Drawing.Point(9, 325)
        Me.btnAdd2.Name = "btnAdd2"
        Me.btnAdd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAdd2.RoundRadius = 8
        Me.btnAdd2.Size = New System.Drawing.Size(577, 36)
        Me.btnAdd2.TabIndex = 9
        Me.btnAdd2.Tag = "0"
        Me.btnAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdd2.TextGlowColor = System.Drawing.Color.White
        Me.btnAdd2.TextGlowItensity = 1
        Me.btnAdd2.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnAdd2.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btnAdd2.ThemeOpacity = 255
        Me.btnAdd2.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnAdd2.Toggled = False
        Me.btnAdd2.UseCompatibleTextRendering = True
        '
        'h1
        '
        Me.h1.AutoSize = True
        Me.h1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1.Location = New System.Drawing.Point(8, 13)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(89, 23)
        Me.h1.TabIndex = 2
        Me.h1.Text = "Seasons"
        '
        'btnDelete1
        '
        Me.btnDelete1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete1.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete1.BorderColor = System.Drawing.Color.Black
        Me.btnDelete1.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnDelete1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete1.FillRounded = True
        Me.btnDelete1.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnDelete1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDelete1.GlowAnimationSpeed = 50
        Me.btnDelete1.GlowColor = System.Drawing.Color.Black
        Me.btnDelete1.GlowText = "Delete season/s"
        Me.btnDelete1.GradientColor = System.Drawing.Color.Black
        Me.btnDelete1.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnDelete1.GradientEnable = True
        Me.btnDelete1.GradientStrength = 50
        Me.btnDelete1.Location = New System.Drawing.Point(191, 360)
        Me.btnDelete1.Name = "btnDelete1"
        Me.btnDelete1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDelete1.RoundRadius = 8
        Me.btnDelete1.Size = New System.Drawing.Size(176, 36)
        Me.btnDelete1.TabIndex = 8
        Me.btnDelete1.Tag = "0"
        Me.btnDelete1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDelete1.TextGlowColor = System.Drawing.Color.White
        Me.btnDelete1.TextGlowItensity = 1
        Me.btnDelete1.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnDelete1.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btnDelete1.ThemeOpacity = 255
        Me.btnDelete1.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnDelete1.Toggled = False
        Me.tip.SetToolTip(Me.btnDelete1, "[Click] Delete season selected." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl+Click] Delete all.")
        Me.btnDelete1.UseCompatibleTextRendering = True
        '
        'btnEdit1
        '
        Me.btnEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit1.BackColor = System.Drawing.Color.Transparent
        Me.btnEdit1.BorderColor = System.Drawing.Color.Black
        Me.btnEdit1.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEdit1.FillRounded = True
        Me.btnEdit1.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnEdit1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEdit1.GlowAnimationSpeed = 50
        Me.btnEdit1.GlowColor = System.Drawing.Color.Black
        Me.btnEdit1.GlowText = "Edit season name"
        Me.btnEdit1.GradientColor = System.Drawing.Color.Black
        Me.btnEdit1.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnEdit1.GradientEnable = True
        Me.btnEdit1.GradientStrength = 50
        Me.btnEdit1.Location = New System.Drawing.Point(9, 360)
        Me.btnEdit1.Name = "btnEdit1"
        Me.btnEdit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEdit1.RoundRadius = 8
        Me.btnEdit1.Size = New System.Drawing.Size(176, 36)
        Me.btnEdit1.TabIndex = 8
        Me.btnEdit1.Tag = "0"
        Me.btnEdit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEdit1.TextGlowColor = System.Drawing.Color.White
        Me.btnEdit1.TextGlowItensity = 1
        Me.btnEdit1.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnEdit1.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btnEdit1.ThemeOpacity = 255
        Me.btnEdit1.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnEdit1.Toggled = False
        Me.btnEdit1.UseCompatibleTextRendering = True
        '
        'TEMPORADAS_v
        '
        Me.TEMPORADAS_v.BackColor = System.Drawing.Color.White
        Me.TEMPORADAS_v.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TEMPORADAS_v.ForeColor = System.Drawing.Color.Black
        Me.TEMPORADAS_v.FormattingEnabled = True
        Me.TEMPORADAS_v.IntegralHeight = False
        Me.TEMPORADAS_v.ItemHeight = 14
        Me.TEMPORADAS_v.Location = New System.Drawing.Point(12, 39)
        Me.TEMPORADAS_v.Name = "TEMPORADAS_v"
        Me.TEMPORADAS_v.Size = New System.Drawing.Size(218, 247)
        Me.TEMPORADAS_v.TabIndex = 0
        Me.TEMPORADAS_v.TabStop = False
        '
        'CAPITULOS_v
        '
        Me.CAPITULOS_v.BackColor = System.Drawing.Color.White
        Me.CAPITULOS_v.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAPITULOS_v.ForeColor = System.Drawing.Color.Black
        Me.CAPITULOS_v.FormattingEnabled = True
        Me.CAPITULOS_v.IntegralHeight = False
        Me.CAPITULOS_v.ItemHeight = 14
        Me.CAPITULOS_v.Location = New System.Drawing.Point(238, 39)
        Me.CAPITULOS_v.Name = "CAPITULOS_v"
        Me.CAPITULOS_v.Size = New System.Drawing.Size(346, 247)
        Me.CAPITULOS_v.TabIndex = 0
        Me.CAPITULOS_v.TabStop = False
        '
        'btnAdd1
        '
        Me.btnAdd1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd1.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd1.BorderColor = System.Drawing.Color.Black
        Me.btnAdd1.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnAdd1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd1.FillRounded = True
        Me.btnAdd1.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnAdd1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdd1.GlowAnimationSpeed = 50
        Me.btnAdd1.GlowColor = System.Drawing.Color.Black
        Me.btnAdd1.GlowText = "Add season/s"
        Me.btnAdd1.GradientColor = System.Drawing.Color.Black
        Me.btnAdd1.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnAdd1.GradientEnable = True
        Me.btnAdd1.GradientStrength = 50
        Me.btnAdd1.Location = New System.Drawing.Point(9, 291)
        Me.btnAdd1.Name = "btnAdd1"
        Me.btnAdd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAdd1.RoundRadius = 8
        Me.btnAdd1.Size = New System.Drawing.Size(577, 36)
        Me.btnAdd1.TabIndex = 7
        Me.btnAdd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdd1.TextGlowColor = System.Drawing.Color.White
        Me.btnAdd1.TextGlowItensity = 1
        Me.btnAdd1.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnAdd1.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd1.ThemeOpacity = 255
        Me.btnAdd1.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnAdd1.Toggled = False
        Me.btnAdd1.UseCompatibleTextRendering = True
        '
        'tcontrol
        '
        '
        'tip
        '
        Me.tip.BackColor = System.Drawing.Color.White
        Me.tip.ForeColor = System.Drawing.Color.Black
        Me.tip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tip.ToolTipTitle = "Information"
        '
        'capitulos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(594, 455)
        Me.Controls.Add(Me.pmain)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "capitulos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer"
        Me.pmain.ResumeLayout(False)
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        Me.p2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pmain As PhoenixCtrls.ColorPanel
    Friend WithEvents btnAdd1 As PhoenixCtrls.ColorButton
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents CAPITULOS_v As System.Windows.Forms.ListBox
    Friend WithEvents TEMPORADAS_v As System.Windows.Forms.ListBox
    Friend WithEvents h1 As System.Windows.Forms.Label
    Friend WithEvents h2 As System.Windows.Forms.Label
    Friend WithEvents btnEdit1 As PhoenixCtrls.ColorButton
    Friend WithEvents btnAdd2 As PhoenixCtrls.ColorButton
    Friend WithEvents btnDelete2 As PhoenixCtrls.ColorButton
    Friend WithEvents btnDelete1 As PhoenixCtrls.ColorButton
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents tip As System.Windows.Forms.ToolTip
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
    Friend WithEvents btnCancel As PhoenixCtrls.ColorButton
    Friend WithEvents btnOk As PhoenixCtrls.ColorButton
End Class
