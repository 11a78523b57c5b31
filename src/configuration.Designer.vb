<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configuration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(configuration))
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.HEADER_SHOW = New PhoenixCtrls.ColorLabel
        Me.p2 = New PhoenixCtrls.ColorPanel
        Me.idioma_ES = New System.Windows.Forms.RadioButton
        Me.idioma_EN = New System.Windows.Forms.RadioButton
        Me.idioma_AUTO = New System.Windows.Forms.RadioButton
        Me.OPTION_DOWNLOAD_POSTERS = New System.Windows.Forms.CheckBox
        Me.OPTION_DOWNLOAD_BANNERS = New System.Windows.Forms.CheckBox
        Me.OPTION_DOWNLOAD_FANART = New System.Windows.Forms.CheckBox
        Me.OPTION_DOWNLOAD_ACTORS = New System.Windows.Forms.CheckBox
        Me.h4 = New System.Windows.Forms.Label
        Me.h3 = New System.Windows.Forms.Label
        Me.h2 = New System.Windows.Forms.Label
        Me.h1 = New System.Windows.Forms.Label
        Me.OPTION_AUTOUPDATE = New System.Windows.Forms.CheckBox
        Me.OPTION_AUTOLOAD_FIRSTSHOW = New System.Windows.Forms.CheckBox
        Me.p3 = New PhoenixCtrls.ColorPanel
        Me.p1.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.Border = True
        Me.p1.BorderColor = System.Drawing.Color.Black
        Me.p1.BorderSize = 1
        Me.p1.Controls.Add(Me.HEADER_SHOW)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.DragMainForm = False
        Me.p1.DropShadow = False
        Me.p1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.DropShadowIntensity = 1
        Me.p1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p1.EmboseColor = System.Drawing.Color.White
        Me.p1.EmboseOpacity = CType(100, Byte)
        Me.p1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Flat
        Me.p1.FillColor = System.Drawing.Color.DarkRed
        Me.p1.FillOpacity = 255
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = False
        Me.p1.GradientStrength = 50
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Moveable = False
        Me.p1.Name = "p1"
        Me.p1.RoundRadius = 0
        Me.p1.Size = New System.Drawing.Size(369, 40)
        Me.p1.SplitterH = 0
        Me.p1.SplitterV = 0
        Me.p1.TabIndex = 7
        '
        'HEADER_SHOW
        '
        Me.HEADER_SHOW.BackColor = System.Drawing.Color.Transparent
        Me.HEADER_SHOW.Border = PhoenixCtrls.ColorLabel.BorderType.Rectangular
        Me.HEADER_SHOW.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HEADER_SHOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HEADER_SHOW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HEADER_SHOW.FillColor = System.Drawing.Color.CornflowerBlue
        Me.HEADER_SHOW.FillOpacity = 255
        Me.HEADER_SHOW.Font = New System.Drawing.Font("Verdana", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HEADER_SHOW.ForeColor = System.Drawing.Color.White
        Me.HEADER_SHOW.GlowAnimationSpeed = 100
        Me.HEADER_SHOW.GlowColor = System.Drawing.Color.Cyan
        Me.HEADER_SHOW.GlowItensity = 5
        Me.HEADER_SHOW.GlowType = PhoenixCtrls.ColorLabel.GlowTypes.Bundle
        Me.HEADER_SHOW.GradientStrength = 50
        Me.HEADER_SHOW.Image = Nothing
        Me.HEADER_SHOW.ImageAlign = PhoenixCtrls.ColorLabel.ImageAlignments.MiddleCenter
        Me.HEADER_SHOW.Location = New System.Drawing.Point(0, 0)
        Me.HEADER_SHOW.Name = "HEADER_SHOW"
        Me.HEADER_SHOW.RoundRadius = 3
        Me.HEADER_SHOW.Size = New System.Drawing.Size(369, 40)
        Me.HEADER_SHOW.TabIndex = 10
        Me.HEADER_SHOW.Text = "Configuration"
        Me.HEADER_SHOW.TextAlign = System.Drawing.StringAlignment.Center
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Border = True
        Me.p2.BorderColor = System.Drawing.Color.Black
        Me.p2.BorderSize = 1
        Me.p2.Controls.Add(Me.idioma_ES)
        Me.p2.Controls.Add(Me.idioma_EN)
        Me.p2.Controls.Add(Me.idioma_AUTO)
        Me.p2.Controls.Add(Me.OPTION_DOWNLOAD_POSTERS)
        Me.p2.Controls.Add(Me.OPTION_DOWNLOAD_BANNERS)
        Me.p2.Controls.Add(Me.OPTION_DOWNLOAD_FANART)
        Me.p2.Controls.Add(Me.OPTION_DOWNLOAD_ACTORS)
        Me.p2.Controls.Add(Me.h4)
        Me.p2.Controls.Add(Me.h3)
        Me.p2.Controls.Add(Me.h2)
        Me.p2.Controls.Add(Me.h1)
        Me.p2.Controls.Add(Me.OPTION_AUTOUPDATE)
        Me.p2.Controls.Add(Me.OPTION_AUTOLOAD_FIRSTSHOW)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2.DragMainForm = False
        Me.p2.DropShadow = False
        Me.p2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p2.DropShadowIntensity = 1
        Me.p2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p2.EmboseColor = System.Drawing.Color.White
        Me.p2.EmboseOpacity = CType(100, Byte)
        Me.p2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Flat
        Me.p2.FillColor = System.Drawing.Color.Gainsboro
        Me.p2.FillOpacity = 255
        Me.p2.GradientColor = System.Drawing.Color.White
        Me.p2.GradientEnable = True
        Me.p2.GradientStrength = 50
        Me.p2.Location = New System.Drawing.Point(0, 40)
        Me.p2.Moveable = False
        Me.p2.Name = "p2"
        Me.p2.RoundRadius = 0
        Me.p2.Size = New System.Drawing.Size(369, 225)
        Me.p2.SplitterH = 0
        Me.p2.SplitterV = 0
        Me.p2.TabIndex = 8
        '
        'idioma_ES
        '
        Me.idioma_ES.AutoSize = True
        Me.idioma_ES.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic)
        Me.idioma_ES.ForeColor = System.Drawing.Color.Black
        Me.idioma_ES.Location = New System.Drawing.Point(205, 182)
        Me.idioma_ES.Name = "idioma_ES"
        Me.idioma_ES.Size = New System.Drawing.Size(76, 20)
        Me.idioma_ES.TabIndex = 14
        Me.idioma_ES.Text = "Español"
        Me.idioma_ES.UseVisualStyleBackColor = True
        '
        'idioma_EN
        '
        Me.idioma_EN.AutoSize = True
        Me.idioma_EN.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic)
        Me.idioma_EN.ForeColor = System.Drawing.Color.Black
        Me.idioma_EN.Location = New System.Drawing.Point(128, 182)
        Me.idioma_EN.Name = "idioma_EN"
        Me.idioma_EN.Size = New System.Drawing.Size(71, 20)
        Me.idioma_EN.TabIndex = 14
        Me.idioma_EN.Text = "English"
        Me.idioma_EN.UseVisualStyleBackColor = True
        '
        'idioma_AUTO
        '
        Me.idioma_AUTO.AutoSize = True
        Me.idioma_AUTO.Checked = True
        Me.idioma_AUTO.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic)
        Me.idioma_AUTO.ForeColor = System.Drawing.Color.Black
        Me.idioma_AUTO.Location = New System.Drawing.Point(28, 182)
        Me.idioma_AUTO.Name = "idioma_AUTO"
        Me.idioma_AUTO.Size = New System.Drawing.Size(94, 20)
        Me.idioma_AUTO.TabIndex = 14
        Me.idioma_AUTO.TabStop = True
        Me.idioma_AUTO.Text = "Automatic"
        Me.idioma_AUTO.UseVisualStyleBackColor = True
        '
        'OPTION_DOWNLOAD_POSTERS
        '
        Me.OPTION_DOWNLOAD_POSTERS.AutoSize = True
        Me.OPTION_DOWNLOAD_POSTERS.Checked = True
        Me.OPTION_DOWNLOAD_POSTERS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OPTION_DOWNLOAD_POSTERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTION_DOWNLOAD_POSTERS.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION_DOWNLOAD_POSTERS.ForeColor = System.Drawing.Color.Black
        Me.OPTION_DOWNLOAD_POSTERS.Location = New System.Drawing.Point(107, 83)
        Me.OPTION_DOWNLOAD_POSTERS.Name = "OPTION_DOWNLOAD_POSTERS"
        Me.OPTION_DOWNLOAD_POSTERS.Size = New System.Drawing.Size(76, 20)
        Me.OPTION_DOWNLOAD_POSTERS.TabIndex = 11
        Me.OPTION_DOWNLOAD_POSTERS.TabStop = False
        Me.OPTION_DOWNLOAD_POSTERS.Text = "Posters"
        Me.OPTION_DOWNLOAD_POSTERS.UseVisualStyleBackColor = True
        '
        'OPTION_DOWNLOAD_BANNERS
        '
        Me.OPTION_DOWNLOAD_BANNERS.AutoSize = True
        Me.OPTION_DOWNLOAD_BANNERS.Checked = True
        Me.OPTION_DOWNLOAD_BANNERS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OPTION_DOWNLOAD_BANNERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTION_DOWNLOAD_BANNERS.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION_DOWNLOAD_BANNERS.ForeColor = System.Drawing.Color.Black
        Me.OPTION_DOWNLOAD_BANNERS.Location = New System.Drawing.Point(272, 83)
        Me.OPTION_DOWNLOAD_BANNERS.Name = "OPTION_DOWNLOAD_BANNERS"
        Me.OPTION_DOWNLOAD_BANNERS.Size = New System.Drawing.Size(80, 20)
        Me.OPTION_DOWNLOAD_BANNERS.TabIndex = 11
        Me.OPTION_DOWNLOAD_BANNERS.TabStop = False
        Me.OPTION_DOWNLOAD_BANNERS.Text = "Banners"
        Me.OPTION_DOWNLOAD_BANNERS.UseVisualStyleBackColor = True
        '
        'OPTION_DOWNLOAD_FANART
        '
        Me.OPTION_DOWNLOAD_FANART.AutoSize = True
        Me.OPTION_DOWNLOAD_FANART.Checked = True
        Me.OPTION_DOWNLOAD_FANART.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OPTION_DOWNLOAD_FANART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTION_DOWNLOAD_FANART.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION_DOWNLOAD_FANART.ForeColor = System.Drawing.Color.Black
        Me.OPTION_DOWNLOAD_FANART.Location = New System.Drawing.Point(192, 83)
        Me.OPTION_DOWNLOAD_FANART.Name = "OPTION_DOWNLOAD_FANART"
        Me.OPTION_DOWNLOAD_FANART.Size = New System.Drawing.Size(71, 20)
        Me.OPTION_DOWNLOAD_FANART.TabIndex = 11
        Me.OPTION_DOWNLOAD_FANART.TabStop = False
        Me.OPTION_DOWNLOAD_FANART.Text = "FanArt"
        Me.OPTION_DOWNLOAD_FANART.UseVisualStyleBackColor = True
        '
        'OPTION_DOWNLOAD_ACTORS
        '
        Me.OPTION_DOWNLOAD_ACTORS.AutoSize = True
        Me.OPTION_DOWNLOAD_ACTORS.Checked = True
        Me.OPTION_DOWNLOAD_ACTORS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OPTION_DOWNLOAD_ACTORS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTION_DOWNLOAD_ACTORS.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION_DOWNLOAD_ACTORS.ForeColor = System.Drawing.Color.Black
        Me.OPTION_DOWNLOAD_ACTORS.Location = New System.Drawing.Point(28, 83)
        Me.OPTION_DOWNLOAD_ACTORS.Name = "OPTION_DOWNLOAD_ACTORS"
        Me.OPTION_DOWNLOAD_ACTORS.Size = New System.Drawing.Size(70, 20)
        Me.OPTION_DOWNLOAD_ACTORS.TabIndex = 11
        Me.OPTION_DOWNLOAD_ACTORS.TabStop = False
        Me.OPTION_DOWNLOAD_ACTORS.Text = "Actors"
        Me.OPTION_DOWNLOAD_ACTORS.UseVisualStyleBackColor = True
        '
        'h4
        '
        Me.h4.AutoSize = True
        Me.h4.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h4.ForeColor = System.Drawing.Color.Blue
        Me.h4.Location = New System.Drawing.Point(16, 159)
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(79, 16)
        Me.h4.TabIndex = 10
        Me.h4.Text = "Language"
        '
        'h3
        '
        Me.h3.AutoSize = True
        Me.h3.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h3.ForeColor = System.Drawing.Color.Blue
        Me.h3.Location = New System.Drawing.Point(16, 110)
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(68, 16)
        Me.h3.TabIndex = 10
        Me.h3.Text = "Updates"
        '
        'h2
        '
        Me.h2.AutoSize = True
        Me.h2.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2.ForeColor = System.Drawing.Color.Blue
        Me.h2.Location = New System.Drawing.Point(16, 61)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(159, 16)
        Me.h2.TabIndex = 10
        Me.h2.Text = "Content to download"
        '
        'h1
        '
        Me.h1.AutoSize = True
        Me.h1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1.ForeColor = System.Drawing.Color.Blue
        Me.h1.Location = New System.Drawing.Point(16, 13)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(65, 16)
        Me.h1.TabIndex = 10
        Me.h1.Text = "General"
        '
        'OPTION_AUTOUPDATE
        '
        Me.OPTION_AUTOUPDATE.AutoSize = True
        Me.OPTION_AUTOUPDATE.Checked = True
        Me.OPTION_AUTOUPDATE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OPTION_AUTOUPDATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTION_AUTOUPDATE.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION_AUTOUPDATE.ForeColor = System.Drawing.Color.Black
        Me.OPTION_AUTOUPDATE.Location = New System.Drawing.Point(28, 132)
        Me.OPTION_AUTOUPDATE.Name = "OPTION_AUTOUPDATE"
        Me.OPTION_AUTOUPDATE.Size = New System.Drawing.Size(206, 20)
        Me.OPTION_AUTOUPDATE.TabIndex = 9
        Me.OPTION_AUTOUPDATE.TabStop = False
        Me.OPTION_AUTOUPDATE.Text = "Check for updates at start"
        Me.OPTION_AUTOUPDATE.UseVisualStyleBackColor = True
        '
        'OPTION_AUTOLOAD_FIRSTSHOW
        '
        Me.OPTION_AUTOLOAD_FIRSTSHOW.AutoSize = True
        Me.OPTION_AUTOLOAD_FIRSTSHOW.Checked = True
        Me.OPTION_AUTOLOAD_FIRSTSHOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OPTION_AUTOLOAD_FIRSTSHOW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTION_AUTOLOAD_FIRSTSHOW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPTION_AUTOLOAD_FIRSTSHOW.ForeColor = System.Drawing.Color.Black
        Me.OPTION_AUTOLOAD_FIRSTSHOW.Location = New System.Drawing.Point(28, 35)
        Me.OPTION_AUTOLOAD_FIRSTSHOW.Name = "OPTION_AUTOLOAD_FIRSTSHOW"
        Me.OPTION_AUTOLOAD_FIRSTSHOW.Size = New System.Drawing.Size(263, 20)
        Me.OPTION_AUTOLOAD_FIRSTSHOW.TabIndex = 9
        Me.OPTION_AUTOLOAD_FIRSTSHOW.TabStop = False
        Me.OPTION_AUTOLOAD_FIRSTSHOW.Text = "Autoload the first tv show available"
        Me.OPTION_AUTOLOAD_FIRSTSHOW.UseVisualStyleBackColor = True
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.Border = True
        Me.p3.BorderColor = System.Drawing.Color.Black
        Me.p3.BorderSize = 1
        Me.p3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p3.DragMainForm = False
        Me.p3.DropShadow = False
        Me.p3.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.p3.DropShadowIntensity = 1
        Me.p3.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p3.EmboseColor = System.Drawing.Color.White
        Me.p3.EmboseOpacity = CType(100, Byte)
        Me.p3.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Flat
        Me.p3.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.p3.FillOpacity = 255
        Me.p3.GradientColor = System.Drawing.Color.Black
        Me.p3.GradientEnable = True
        Me.p3.GradientStrength = 50
        Me.p3.Location = New System.Drawing.Point(0, 265)
        Me.p3.Moveable = False
        Me.p3.Name = "p3"
        Me.p3.RoundRadius = 0
        Me.p3.Size = New System.Drawing.Size(369, 17)
        Me.p3.SplitterH = 0
        Me.p3.SplitterV = 0
        Me.p3.TabIndex = 9
        '
        'configuration
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(369, 282)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p3)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(375, 310)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(375, 310)
        Me.Name = "configuration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer"
        Me.TopMost = True
        Me.p1.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
    Friend WithEvents OPTION_AUTOLOAD_FIRSTSHOW As System.Windows.Forms.CheckBox
    Friend WithEvents HEADER_SHOW As PhoenixCtrls.ColorLabel
    Friend WithEvents p3 As PhoenixCtrls.ColorPanel
    Friend WithEvents h1 As System.Windows.Forms.Label
    Friend WithEvents h2 As System.Windows.Forms.Label
    Friend WithEvents OPTION_DOWNLOAD_ACTORS As System.Windows.Forms.CheckBox
    Friend WithEvents OPTION_DOWNLOAD_POSTERS As System.Windows.Forms.CheckBox
    Friend WithEvents OPTION_DOWNLOAD_BANNERS As System.Windows.Forms.CheckBox
    Friend WithEvents OPTION_DOWNLOAD_FANART As System.Windows.Forms.CheckBox
    Friend WithEvents h3 As System.Windows.Forms.Label
    Friend WithEvents OPTION_AUTOUPDATE As System.Windows.Forms.CheckBox
    Friend WithEvents h4 As System.Windows.Forms.Label
    Friend WithEvents idioma_ES As System.Windows.Forms.RadioButton
    Friend WithEvents idioma_EN As System.Windows.Forms.RadioButton
    Friend WithEvents idioma_AUTO As System.Windows.Forms.RadioButton
End Class
