<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class visor_imagenes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(visor_imagenes))
        Me.ptop = New PhoenixCtrls.ColorPanel()
        Me.main_imagen = New System.Windows.Forms.PictureBox()
        Me.ColorPanel1 = New PhoenixCtrls.ColorPanel()
        Me.images = New System.Windows.Forms.ComboBox()
        Me.findInfo = New PhoenixCtrls.ColorButton()
        Me.btnLoadDir = New PhoenixCtrls.ColorButton()
        Me.header2 = New System.Windows.Forms.Label()
        Me.header1 = New System.Windows.Forms.Label()
        Me.btnNext = New PhoenixCtrls.ColorButton()
        Me.btnPrev = New PhoenixCtrls.ColorButton()
        Me.ptop.SuspendLayout()
        CType(Me.main_imagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ColorPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Transparent
        Me.ptop.Border = True
        Me.ptop.BorderColor = System.Drawing.Color.Black
        Me.ptop.BorderSize = 1
        Me.ptop.Controls.Add(Me.btnPrev)
        Me.ptop.Controls.Add(Me.btnNext)
        Me.ptop.Controls.Add(Me.images)
        Me.ptop.Controls.Add(Me.main_imagen)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ptop.DragMainForm = False
        Me.ptop.DropShadow = False
        Me.ptop.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.DropShadowIntensity = 1
        Me.ptop.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.ptop.EmboseColor = System.Drawing.Color.White
        Me.ptop.EmboseOpacity = CType(100, Byte)
        Me.ptop.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Embossed
        Me.ptop.FillColor = System.Drawing.Color.Gray
        Me.ptop.FillOpacity = 255
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = True
        Me.ptop.GradientStrength = 50
        Me.ptop.Location = New System.Drawing.Point(0, 60)
        Me.ptop.Moveable = False
        Me.ptop.Name = "ptop"
        Me.ptop.RoundRadius = 0
        Me.ptop.Size = New System.Drawing.Size(994, 562)
        Me.ptop.SplitterH = 0
        Me.ptop.SplitterV = 0
        Me.ptop.TabIndex = 6
        '
        'main_imagen
        '
        Me.main_imagen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.main_imagen.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.main_imagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.main_imagen.Location = New System.Drawing.Point(12, 37)
        Me.main_imagen.Name = "main_imagen"
        Me.main_imagen.Size = New System.Drawing.Size(970, 513)
        Me.main_imagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.main_imagen.TabIndex = 0
        Me.main_imagen.TabStop = False
        '
        'ColorPanel1
        '
        Me.ColorPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ColorPanel1.Border = True
        Me.ColorPanel1.BorderColor = System.Drawing.Color.Black
        Me.ColorPanel1.BorderSize = 1
        Me.ColorPanel1.Controls.Add(Me.findInfo)
        Me.ColorPanel1.Controls.Add(Me.btnLoadDir)
        Me.ColorPanel1.Controls.Add(Me.header2)
        Me.ColorPanel1.Controls.Add(Me.header1)
        Me.ColorPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ColorPanel1.DragMainForm = False
        Me.ColorPanel1.DropShadow = False
        Me.ColorPanel1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColorPanel1.DropShadowIntensity = 1
        Me.ColorPanel1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.ColorPanel1.EmboseColor = System.Drawing.Color.White
        Me.ColorPanel1.EmboseOpacity = CType(100, Byte)
        Me.ColorPanel1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Embossed
        Me.ColorPanel1.FillColor = System.Drawing.Color.Gray
        Me.ColorPanel1.FillOpacity = 255
        Me.ColorPanel1.GradientColor = System.Drawing.Color.Black
        Me.ColorPanel1.GradientEnable = False
        Me.ColorPanel1.GradientStrength = 50
        Me.ColorPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ColorPanel1.Moveable = False
        Me.ColorPanel1.Name = "ColorPanel1"
        Me.ColorPanel1.RoundRadius = 0
        Me.ColorPanel1.Size = New System.Drawing.Size(994, 60)
        Me.ColorPanel1.SplitterH = 0
        Me.ColorPanel1.SplitterV = 0
        Me.ColorPanel1.TabIndex = 7
        '
        'images
        '
        Me.images.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.images.BackColor = System.Drawing.Color.White
        Me.images.Cursor = System.Windows.Forms.Cursors.Hand
        Me.images.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.images.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.images.ForeColor = System.Drawing.Color.Black
        Me.images.FormattingEnabled = True
        Me.images.Location = New System.Drawing.Point(12, 7)
        Me.images.Name = "images"
        Me.images.Size = New System.Drawing.Size(829, 26)
        Me.images.TabIndex = 6
        Me.images.TabStop = False
        '
        'findInfo
        '
        Me.findInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.findInfo.BackColor = System.Drawing.Color.Transparent
        Me.findInfo.BorderColor = System.Drawing.Color.Black
        Me.findInfo.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.findInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.findInfo.FillRounded = True
        Me.findInfo.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.findInfo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.findInfo.GlowAnimationSpeed = 50
        Me.findInfo.GlowColor = System.Drawing.Color.Black
        Me.findInfo.GlowText = "More info.."
        Me.findInfo.GradientColor = System.Drawing.Color.Black
        Me.findInfo.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.findInfo.GradientEnable = True
        Me.findInfo.GradientStrength = 50
        Me.findInfo.Location = New System.Drawing.Point(735, 11)
        Me.findInfo.Name = "findInfo"
        Me.findInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.findInfo.RoundRadius = 8
        Me.findInfo.Size = New System.Drawing.Size(111, 40)
        Me.findInfo.TabIndex = 4
        Me.findInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.findInfo.TextGlowColor = System.Drawing.Color.White
        Me.findInfo.TextGlowItensity = 1
        Me.findInfo.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.findInfo.ThemeColor = System.Drawing.Color.LimeGreen
        Me.findInfo.ThemeOpacity = 255
        Me.findInfo.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Off
        Me.findInfo.Toggled = False
        Me.findInfo.UseCompatibleTextRendering = True
        '
        'btnLoadDir
        '
        Me.btnLoadDir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadDir.BackColor = System.Drawing.Color.Transparent
        Me.btnLoadDir.BorderColor = System.Drawing.Color.Black
        Me.btnLoadDir.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnLoadDir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadDir.FillRounded = True
        Me.btnLoadDir.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnLoadDir.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnLoadDir.GlowAnimationSpeed = 50
        Me.btnLoadDir.GlowColor = System.Drawing.Color.Black
        Me.btnLoadDir.GlowText = "Load directory"
        Me.btnLoadDir.GradientColor = System.Drawing.Color.Black
        Me.btnLoadDir.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnLoadDir.GradientEnable = True
        Me.btnLoadDir.GradientStrength = 50
        Me.btnLoadDir.Location = New System.Drawing.Point(844, 11)
        Me.btnLoadDir.Name = "btnLoadDir"
        Me.btnLoadDir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLoadDir.RoundRadius = 8
        Me.btnLoadDir.Size = New System.Drawing.Size(138, 40)
        Me.btnLoadDir.TabIndex = 3
        Me.btnLoadDir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLoadDir.TextGlowColor = System.Drawing.Color.White
        Me.btnLoadDir.TextGlowItensity = 1
        Me.btnLoadDir.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnLoadDir.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLoadDir.ThemeOpacity = 255
        Me.btnLoadDir.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Off
        Me.btnLoadDir.Toggled = False
        Me.btnLoadDir.UseCompatibleTextRendering = True
        '
        'header2
        '
        Me.header2.AutoSize = True
        Me.header2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.header2.ForeColor = System.Drawing.Color.White
        Me.header2.Location = New System.Drawing.Point(10, 33)
        Me.header2.Name = "header2"
        Me.header2.Size = New System.Drawing.Size(75, 16)
        Me.header2.TabIndex = 2
        Me.header2.Text = "TV SHOW"
        Me.header2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'header1
        '
        Me.header1.AutoSize = True
        Me.header1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.header1.ForeColor = System.Drawing.Color.Lavender
        Me.header1.Location = New System.Drawing.Point(8, 8)
        Me.header1.Name = "header1"
        Me.header1.Size = New System.Drawing.Size(165, 25)
        Me.header1.TabIndex = 2
        Me.header1.Text = "NAME IMAGE"
        Me.header1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.BorderColor = System.Drawing.Color.Black
        Me.btnNext.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.FillRounded = True
        Me.btnNext.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnNext.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnNext.GlowAnimationSpeed = 50
        Me.btnNext.GlowColor = System.Drawing.Color.Black
        Me.btnNext.GlowText = ">>"
        Me.btnNext.GradientColor = System.Drawing.Color.Black
        Me.btnNext.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnNext.GradientEnable = True
        Me.btnNext.GradientStrength = 50
        Me.btnNext.Location = New System.Drawing.Point(913, 2)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNext.RoundRadius = 8
        Me.btnNext.Size = New System.Drawing.Size(70, 34)
        Me.btnNext.TabIndex = 7
        Me.btnNext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNext.TextGlowColor = System.Drawing.Color.White
        Me.btnNext.TextGlowItensity = 1
        Me.btnNext.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnNext.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNext.ThemeOpacity = 255
        Me.btnNext.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Off
        Me.btnNext.Toggled = False
        Me.btnNext.UseCompatibleTextRendering = True
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.BackColor = System.Drawing.Color.Transparent
        Me.btnPrev.BorderColor = System.Drawing.Color.Black
        Me.btnPrev.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnPrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrev.FillRounded = True
        Me.btnPrev.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnPrev.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrev.GlowAnimationSpeed = 50
        Me.btnPrev.GlowColor = System.Drawing.Color.Black
        Me.btnPrev.GlowText = "<<"
        Me.btnPrev.GradientColor = System.Drawing.Color.Black
        Me.btnPrev.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnPrev.GradientEnable = True
        Me.btnPrev.GradientStrength = 50
        Me.btnPrev.Location = New System.Drawing.Point(844, 2)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPrev.RoundRadius = 8
        Me.btnPrev.Size = New System.Drawing.Size(70, 34)
        Me.btnPrev.TabIndex = 7
        Me.btnPrev.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPrev.TextGlowColor = System.Drawing.Color.White
        Me.btnPrev.TextGlowItensity = 1
        Me.btnPrev.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.btnPrev.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPrev.ThemeOpacity = 255
        Me.btnPrev.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Off
        Me.btnPrev.Toggled = False
        Me.btnPrev.UseCompatibleTextRendering = True
        '
        'visor_imagenes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 622)
        Me.Controls.Add(Me.ptop)
        Me.Controls.Add(Me.ColorPanel1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 650)
        Me.Name = "visor_imagenes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer"
        Me.ptop.ResumeLayout(False)
        CType(Me.main_imagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ColorPanel1.ResumeLayout(False)
        Me.ColorPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents main_imagen As System.Windows.Forms.PictureBox
    Friend WithEvents ColorPanel1 As PhoenixCtrls.ColorPanel
    Friend WithEvents header2 As System.Windows.Forms.Label
    Friend WithEvents header1 As System.Windows.Forms.Label
    Friend WithEvents btnLoadDir As PhoenixCtrls.ColorButton
    Friend WithEvents findInfo As PhoenixCtrls.ColorButton
    Friend WithEvents images As System.Windows.Forms.ComboBox
    Friend WithEvents btnPrev As PhoenixCtrls.ColorButton
    Friend WithEvents btnNext As PhoenixCtrls.ColorButton
End Class
