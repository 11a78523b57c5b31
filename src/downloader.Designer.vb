<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class downloader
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(downloader))
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.panel = New PhoenixCtrls.ColorPanel()
        Me.header = New PhoenixCtrls.ColorLabel()
        Me.getPosters = New System.Windows.Forms.CheckBox()
        Me.getFanArt = New System.Windows.Forms.CheckBox()
        Me.getBanners = New System.Windows.Forms.CheckBox()
        Me.getActors = New System.Windows.Forms.CheckBox()
        Me.preview = New System.Windows.Forms.PictureBox()
        Me.barra2 = New System.Windows.Forms.ProgressBar()
        Me.barra1 = New System.Windows.Forms.ProgressBar()
        Me.info3 = New System.Windows.Forms.Label()
        Me.h1 = New System.Windows.Forms.Label()
        Me.info2 = New System.Windows.Forms.Label()
        Me.info1 = New System.Windows.Forms.Label()
        Me.btnStart = New PhoenixCtrls.ColorButton()
        Me.btnCancel = New PhoenixCtrls.ColorButton()
        Me.panel.SuspendLayout()
        CType(Me.preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcontrol
        '
        Me.tcontrol.Interval = 1000
        '
        'panel
        '
        Me.panel.BackColor = System.Drawing.Color.Transparent
        Me.panel.Border = True
        Me.panel.BorderColor = System.Drawing.Color.Black
        Me.panel.BorderSize = 1
        Me.panel.Controls.Add(Me.header)
        Me.panel.Controls.Add(Me.getPosters)
        Me.panel.Controls.Add(Me.getFanArt)
        Me.panel.Controls.Add(Me.getBanners)
        Me.panel.Controls.Add(Me.getActors)
        Me.panel.Controls.Add(Me.preview)
        Me.panel.Controls.Add(Me.barra2)
        Me.panel.Controls.Add(Me.barra1)
        Me.panel.Controls.Add(Me.info3)
        Me.panel.Controls.Add(Me.h1)
        Me.panel.Controls.Add(Me.info2)
        Me.panel.Controls.Add(Me.info1)
        Me.panel.Controls.Add(Me.btnStart)
        Me.panel.Controls.Add(Me.btnCancel)
        Me.panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel.DragMainForm = True
        Me.panel.DropShadow = False
        Me.panel.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel.DropShadowIntensity = 1
        Me.panel.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.panel.EmboseColor = System.Drawing.Color.White
        Me.panel.EmboseOpacity = CType(100, Byte)
        Me.panel.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.BottomLeft
        Me.panel.FillColor = System.Drawing.Color.DimGray
        Me.panel.FillOpacity = 255
        Me.panel.GradientColor = System.Drawing.Color.Black
        Me.panel.GradientEnable = True
        Me.panel.GradientStrength = 50
        Me.panel.Location = New System.Drawing.Point(0, 0)
        Me.panel.Moveable = False
        Me.panel.Name = "panel"
        Me.panel.RoundRadius = 5
        Me.panel.Size = New System.Drawing.Size(800, 600)
        Me.panel.SplitterH = 0
        Me.panel.SplitterV = 40
        Me.panel.TabIndex = 0
        '
        'header
        '
        Me.header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.header.BackColor = System.Drawing.Color.Transparent
        Me.header.Border = PhoenixCtrls.ColorLabel.BorderType.BottomLeft
        Me.header.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.header.Cursor = System.Windows.Forms.Cursors.Hand
        Me.header.FillColor = System.Drawing.Color.CornflowerBlue
        Me.header.FillOpacity = 255
        Me.header.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.header.ForeColor = System.Drawing.Color.White
        Me.header.GlowAnimationSpeed = 100
        Me.header.GlowColor = System.Drawing.Color.Cyan
        Me.header.GlowItensity = 5
        Me.header.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.BottomLeft
        Me.header.GradientStrength = 50
        Me.header.Image = Nothing
        Me.header.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleLeft
        Me.header.Location = New System.Drawing.Point(10, 4)
        Me.header.Name = "header"
        Me.header.RoundRadius = 3
        Me.header.Size = New System.Drawing.Size(451, 34)
        Me.header.TabIndex = 8
        Me.header.TextAlign = System.Drawing.StringAlignment.Near
        '
        'getPosters
        '
        Me.getPosters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.getPosters.AutoSize = True
        Me.getPosters.Checked = True
        Me.getPosters.CheckState = System.Windows.Forms.CheckState.Checked
        Me.getPosters.Cursor = System.Windows.Forms.Cursors.Hand
        Me.getPosters.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getPosters.ForeColor = System.Drawing.Color.GreenYellow
        Me.getPosters.Location = New System.Drawing.Point(716, 15)
        Me.getPosters.Name = "getPosters"
        Me.getPosters.Size = New System.Drawing.Size(76, 18)
        Me.getPosters.TabIndex = 7
        Me.getPosters.Text = "Posters"
        Me.getPosters.UseVisualStyleBackColor = True
        Me.getPosters.Visible = False
        '
        'getFanArt
        '
        Me.getFanArt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.getFanArt.AutoSize = True
        Me.getFanArt.Checked = True
        Me.getFanArt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.getFanArt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.getFanArt.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getFanArt.ForeColor = System.Drawing.Color.GreenYellow
        Me.getFanArt.Location = New System.Drawing.Point(640, 15)
        Me.getFanArt.Name = "getFanArt"
        Me.getFanArt.Size = New System.Drawing.Size(71, 18)
        Me.getFanArt.TabIndex = 7
        Me.getFanArt.Text = "FanArt"
        Me.getFanArt.UseVisualStyleBackColor = True
        Me.getFanArt.Visible = False
        '
        'getBanners
        '
        Me.getBanners.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.getBanners.AutoSize = True
        Me.getBanners.Checked = True
        Me.getBanners.CheckState = System.Windows.Forms.CheckState.Checked
        Me.getBanners.Cursor = System.Windows.Forms.Cursors.Hand
        Me.getBanners.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getBanners.ForeColor = System.Drawing.Color.GreenYellow
        Me.getBanners.Location = New System.Drawing.Point(553, 15)
        Me.getBanners.Name = "getBanners"
        Me.getBanners.Size = New System.Drawing.Size(82, 18)
        Me.getBanners.TabIndex = 7
        Me.getBanners.Text = "Banners"
        Me.getBanners.UseVisualStyleBackColor = True
        Me.getBanners.Visible = False
        '
        'getActors
        '
        Me.getActors.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.getActors.AutoSize = True
        Me.getActors.Checked = True
        Me.getActors.CheckState = System.Windows.Forms.CheckState.Checked
        Me.getActors.Cursor = System.Windows.Forms.Cursors.Hand
        Me.getActors.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getActors.ForeColor = System.Drawing.Color.GreenYellow
        Me.getActors.Location = New System.Drawing.Point(480, 15)
        Me.getActors.Name = "getActors"
        Me.getActors.Size = New System.Drawing.Size(68, 18)
        Me.getActors.TabIndex = 7
        Me.getActors.Text = "Actors"
        Me.getActors.UseVisualStyleBackColor = True
        Me.getActors.Visible = False
        '
        'preview
        '
        Me.preview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.preview.Location = New System.Drawing.Point(16, 162)
        Me.preview.Name = "preview"
        Me.preview.Size = New System.Drawing.Size(771, 385)
        Me.preview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.preview.TabIndex = 6
        Me.preview.TabStop = False
        '
        'barra2
        '
        Me.barra2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra2.Location = New System.Drawing.Point(15, 114)
        Me.barra2.Name = "barra2"
        Me.barra2.Size = New System.Drawing.Size(772, 18)
        Me.barra2.TabIndex = 1
        '
        'barra1
        '
        Me.barra1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra1.Location = New System.Drawing.Point(15, 72)
        Me.barra1.Name = "barra1"
        Me.barra1.Size = New System.Drawing.Size(772, 18)
        Me.barra1.TabIndex = 1
        '
        'info3
        '
        Me.info3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info3.ForeColor = System.Drawing.Color.White
        Me.info3.Location = New System.Drawing.Point(388, 143)
        Me.info3.Name = "info3"
        Me.info3.Size = New System.Drawing.Size(400, 16)
        Me.info3.TabIndex = 0
        Me.info3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h1
        '
        Me.h1.AutoSize = True
        Me.h1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1.ForeColor = System.Drawing.Color.White
        Me.h1.Location = New System.Drawing.Point(13, 143)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(59, 16)
        Me.h1.TabIndex = 0
        Me.h1.Text = "Preview"
        '
        'info2
        '
        Me.info2.AutoSize = True
        Me.info2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2.ForeColor = System.Drawing.Color.White
        Me.info2.Location = New System.Drawing.Point(13, 95)
        Me.info2.Name = "info2"
        Me.info2.Size = New System.Drawing.Size(57, 16)
        Me.info2.TabIndex = 0
        Me.info2.Text = "-------"
        '
        'info1
        '
        Me.info1.AutoSize = True
        Me.info1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.White
        Me.info1.Location = New System.Drawing.Point(13, 53)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(57, 16)
        Me.info1.TabIndex = 0
        Me.info1.Text = "-------"
        '
        'btnStart
        '
        Me.btnStart.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStart.BackColor = System.Drawing.Color.Transparent
        Me.btnStart.BorderColor = System.Drawing.Color.Black
        Me.btnStart.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStart.FillRounded = True
        Me.btnStart.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnStart.GlowAnimationSpeed = 50
        Me.btnStart.GlowColor = System.Drawing.Color.Black
        Me.btnStart.GlowText = "Start"
        Me.btnStart.GradientColor = System.Drawing.Color.Black
        Me.btnStart.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnStart.GradientEnable = True
        Me.btnStart.GradientStrength = 50
        Me.btnStart.Location = New System.Drawing.Point(10, 553)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnStart.RoundRadius = 8
        Me.btnStart.Size = New System.Drawing.Size(780, 40)
        Me.btnStart.TabIndex = 5
        Me.btnStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStart.TextGlowColor = System.Drawing.Color.White
        Me.btnStart.TextGlowItensity = 1
        Me.btnStart.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.btnStart.ThemeColor = System.Drawing.Color.LimeGreen
        Me.btnStart.ThemeOpacity = 255
        Me.btnStart.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnStart.Toggled = False
        Me.btnStart.UseCompatibleTextRendering = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.BorderColor = System.Drawing.Color.Black
        Me.btnCancel.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.FillRounded = True
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancel.GlowAnimationSpeed = 50
        Me.btnCancel.GlowColor = System.Drawing.Color.Black
        Me.btnCancel.GlowText = "Cancel"
        Me.btnCancel.GradientColor = System.Drawing.Color.Black
        Me.btnCancel.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnCancel.GradientEnable = True
        Me.btnCancel.GradientStrength = 50
        Me.btnCancel.Location = New System.Drawing.Point(10, 553)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCancel.RoundRadius = 8
        Me.btnCancel.Size = New System.Drawing.Size(780, 40)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextGlowColor = System.Drawing.Color.White
        Me.btnCancel.TextGlowItensity = 1
        Me.btnCancel.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.btnCancel.ThemeColor = System.Drawing.Color.Red
        Me.btnCancel.ThemeOpacity = 255
        Me.btnCancel.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnCancel.Toggled = False
        Me.btnCancel.UseCompatibleTextRendering = True
        Me.btnCancel.Visible = False
        '
        'downloader
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.panel)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "downloader"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Galvaria TV Show Organizer"
        Me.panel.ResumeLayout(False)
        Me.panel.PerformLayout()
        CType(Me.preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel As PhoenixCtrls.ColorPanel
    Friend WithEvents barra2 As System.Windows.Forms.ProgressBar
    Friend WithEvents barra1 As System.Windows.Forms.ProgressBar
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As PhoenixCtrls.ColorButton
    Friend WithEvents btnStart As PhoenixCtrls.ColorButton
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents info2 As System.Windows.Forms.Label
    Friend WithEvents preview As System.Windows.Forms.PictureBox
    Friend WithEvents h1 As System.Windows.Forms.Label
    Friend WithEvents info3 As System.Windows.Forms.Label
    Friend WithEvents getPosters As System.Windows.Forms.CheckBox
    Friend WithEvents getFanArt As System.Windows.Forms.CheckBox
    Friend WithEvents getBanners As System.Windows.Forms.CheckBox
    Friend WithEvents getActors As System.Windows.Forms.CheckBox
    Friend WithEvents header As PhoenixCtrls.ColorLabel
End Class
