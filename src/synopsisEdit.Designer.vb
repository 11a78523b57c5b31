<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class synopsisEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(synopsisEdit))
        Me.ColorPanel2 = New PhoenixCtrls.ColorPanel
        Me.synopsis = New System.Windows.Forms.RichTextBox
        Me.ColorPanel3 = New PhoenixCtrls.ColorPanel
        Me.btnOk = New PhoenixCtrls.ColorButton
        Me.btnCancel = New PhoenixCtrls.ColorButton
        Me.ColorPanel1 = New PhoenixCtrls.ColorPanel
        Me.HEADER_SHOW = New PhoenixCtrls.ColorLabel
        Me.ColorPanel2.SuspendLayout()
        Me.ColorPanel3.SuspendLayout()
        Me.ColorPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColorPanel2
        '
        Me.ColorPanel2.BackColor = System.Drawing.Color.Transparent
        Me.ColorPanel2.Border = True
        Me.ColorPanel2.BorderColor = System.Drawing.Color.Black
        Me.ColorPanel2.BorderSize = 1
        Me.ColorPanel2.Controls.Add(Me.synopsis)
        Me.ColorPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ColorPanel2.DragMainForm = False
        Me.ColorPanel2.DropShadow = False
        Me.ColorPanel2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColorPanel2.DropShadowIntensity = 1
        Me.ColorPanel2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.ColorPanel2.EmboseColor = System.Drawing.Color.White
        Me.ColorPanel2.EmboseOpacity = CType(100, Byte)
        Me.ColorPanel2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Classic
        Me.ColorPanel2.FillColor = System.Drawing.Color.Gray
        Me.ColorPanel2.FillOpacity = CType(255, Byte)
        Me.ColorPanel2.GradientColor = System.Drawing.Color.Black
        Me.ColorPanel2.GradientEnable = True
        Me.ColorPanel2.GradientStrength = 50
        Me.ColorPanel2.Location = New System.Drawing.Point(0, 40)
        Me.ColorPanel2.Moveable = False
        Me.ColorPanel2.Name = "ColorPanel2"
        Me.ColorPanel2.RoundRadius = 0
        Me.ColorPanel2.Size = New System.Drawing.Size(458, 364)
        Me.ColorPanel2.SplitterH = 0
        Me.ColorPanel2.SplitterV = 0
        Me.ColorPanel2.TabIndex = 10
        '
        'synopsis
        '
        Me.synopsis.BackColor = System.Drawing.Color.White
        Me.synopsis.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.synopsis.ForeColor = System.Drawing.Color.Black
        Me.synopsis.Location = New System.Drawing.Point(13, 11)
        Me.synopsis.Name = "synopsis"
        Me.synopsis.Size = New System.Drawing.Size(433, 340)
        Me.synopsis.TabIndex = 0
        Me.synopsis.Text = ""
        '
        'ColorPanel3
        '
        Me.ColorPanel3.BackColor = System.Drawing.Color.Transparent
        Me.ColorPanel3.Border = True
        Me.ColorPanel3.BorderColor = System.Drawing.Color.Black
        Me.ColorPanel3.BorderSize = 1
        Me.ColorPanel3.Controls.Add(Me.btnOk)
        Me.ColorPanel3.Controls.Add(Me.btnCancel)
        Me.ColorPanel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ColorPanel3.DragMainForm = False
        Me.ColorPanel3.DropShadow = False
        Me.ColorPanel3.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColorPanel3.DropShadowIntensity = 1
        Me.ColorPanel3.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.ColorPanel3.EmboseColor = System.Drawing.Color.White
        Me.ColorPanel3.EmboseOpacity = CType(100, Byte)
        Me.ColorPanel3.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Classic
        Me.ColorPanel3.FillColor = System.Drawing.Color.DimGray
        Me.ColorPanel3.FillOpacity = CType(255, Byte)
        Me.ColorPanel3.GradientColor = System.Drawing.Color.Black
        Me.ColorPanel3.GradientEnable = True
        Me.ColorPanel3.GradientStrength = 50
        Me.ColorPanel3.Location = New System.Drawing.Point(0, 404)
        Me.ColorPanel3.Moveable = False
        Me.ColorPanel3.Name = "ColorPanel3"
        Me.ColorPanel3.RoundRadius = 0
        Me.ColorPanel3.Size = New System.Drawing.Size(458, 47)
        Me.ColorPanel3.SplitterH = 0
        Me.ColorPanel3.SplitterV = 0
        Me.ColorPanel3.TabIndex = 11
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.BorderColor = System.Drawing.Color.Black
        Me.btnOk.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Aqua
        Me.btnOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOk.FillRounded = True
        Me.btnOk.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnOk.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnOk.GlowAnimationSpeed = 50
        Me.btnOk.GlowColor = System.Drawing.Color.Black
        Me.btnOk.GlowText = "Accept"
        Me.btnOk.GradientColor = System.Drawing.Color.Black
        Me.btnOk.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnOk.GradientEnable = True
        Me.btnOk.GradientStrength = 50
        Me.btnOk.Location = New System.Drawing.Point(338, 5)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOk.RoundRadius = 8
        Me.btnOk.Size = New System.Drawing.Size(116, 36)
        Me.btnOk.TabIndex = 13
        Me.btnOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOk.TextGlowColor = System.Drawing.Color.White
        Me.btnOk.TextGlowItensity = 1
        Me.btnOk.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Aqua
        Me.btnOk.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.btnOk.ThemeOpacity = CType(255, Byte)
        Me.btnOk.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnOk.Toggled = False
        Me.btnOk.UseCompatibleTextRendering = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.BorderColor = System.Drawing.Color.Black
        Me.btnCancel.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Aqua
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
        Me.btnCancel.Location = New System.Drawing.Point(5, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCancel.RoundRadius = 8
        Me.btnCancel.Size = New System.Drawing.Size(116, 36)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextGlowColor = System.Drawing.Color.White
        Me.btnCancel.TextGlowItensity = 1
        Me.btnCancel.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Aqua
        Me.btnCancel.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.btnCancel.ThemeOpacity = CType(255, Byte)
        Me.btnCancel.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Normal
        Me.btnCancel.Toggled = False
        Me.btnCancel.UseCompatibleTextRendering = True
        '
        'ColorPanel1
        '
        Me.ColorPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ColorPanel1.Border = True
        Me.ColorPanel1.BorderColor = System.Drawing.Color.Black
        Me.ColorPanel1.BorderSize = 1
        Me.ColorPanel1.Controls.Add(Me.HEADER_SHOW)
        Me.ColorPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ColorPanel1.DragMainForm = False
        Me.ColorPanel1.DropShadow = False
        Me.ColorPanel1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColorPanel1.DropShadowIntensity = 1
        Me.ColorPanel1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.ColorPanel1.EmboseColor = System.Drawing.Color.White
        Me.ColorPanel1.EmboseOpacity = CType(100, Byte)
        Me.ColorPanel1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Classic
        Me.ColorPanel1.FillColor = System.Drawing.Color.Gray
        Me.ColorPanel1.FillOpacity = CType(255, Byte)
        Me.ColorPanel1.GradientColor = System.Drawing.Color.Black
        Me.ColorPanel1.GradientEnable = False
        Me.ColorPanel1.GradientStrength = 50
        Me.ColorPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ColorPanel1.Moveable = False
        Me.ColorPanel1.Name = "ColorPanel1"
        Me.ColorPanel1.RoundRadius = 0
        Me.ColorPanel1.Size = New System.Drawing.Size(458, 40)
        Me.ColorPanel1.SplitterH = 0
        Me.ColorPanel1.SplitterV = 0
        Me.ColorPanel1.TabIndex = 12
        '
        'HEADER_SHOW
        '
        Me.HEADER_SHOW.BackColor = System.Drawing.Color.Transparent
        Me.HEADER_SHOW.Border = PhoenixCtrls.ColorLabel.BorderType.Custom
        Me.HEADER_SHOW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HEADER_SHOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HEADER_SHOW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HEADER_SHOW.FillColor = System.Drawing.Color.CornflowerBlue
        Me.HEADER_SHOW.FillOpacity = CType(255, Byte)
        Me.HEADER_SHOW.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HEADER_SHOW.ForeColor = System.Drawing.Color.White
        Me.HEADER_SHOW.GlowAnimationSpeed = 100
        Me.HEADER_SHOW.GlowColor = System.Drawing.Color.Cyan
        Me.HEADER_SHOW.GlowItensity = 5
        Me.HEADER_SHOW.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.BottomLeftGlow
        Me.HEADER_SHOW.GradientStrength = 50
        Me.HEADER_SHOW.Image = Nothing
        Me.HEADER_SHOW.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.Center
        Me.HEADER_SHOW.Location = New System.Drawing.Point(0, 0)
        Me.HEADER_SHOW.Name = "HEADER_SHOW"
        Me.HEADER_SHOW.RoundRadius = 3
        Me.HEADER_SHOW.Size = New System.Drawing.Size(458, 40)
        Me.HEADER_SHOW.TabIndex = 10
        Me.HEADER_SHOW.Text = "Edit synopsis"
        Me.HEADER_SHOW.TextAlign = System.Drawing.StringAlignment.Center
        '
        'synopsisEdit
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(458, 451)
        Me.Controls.Add(Me.ColorPanel2)
        Me.Controls.Add(Me.ColorPanel1)
        Me.Controls.Add(Me.ColorPanel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "synopsisEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer"
        Me.ColorPanel2.ResumeLayout(False)
        Me.ColorPanel3.ResumeLayout(False)
        Me.ColorPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColorPanel2 As PhoenixCtrls.ColorPanel
    Friend WithEvents ColorPanel3 As PhoenixCtrls.ColorPanel
    Friend WithEvents ColorPanel1 As PhoenixCtrls.ColorPanel
    Friend WithEvents HEADER_SHOW As PhoenixCtrls.ColorLabel
    Friend WithEvents synopsis As System.Windows.Forms.RichTextBox
    Friend WithEvents btnOk As PhoenixCtrls.ColorButton
    Friend WithEvents btnCancel As PhoenixCtrls.ColorButton
End Class
