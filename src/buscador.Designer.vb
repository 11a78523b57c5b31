<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class buscador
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(buscador))
        Me.titulo = New System.Windows.Forms.TextBox()
        Me.codigo = New System.Windows.Forms.RichTextBox()
        Me.titulos = New System.Windows.Forms.ListBox()
        Me.idiomas = New System.Windows.Forms.ComboBox()
        Me.enlaces = New System.Windows.Forms.ListBox()
        Me.generos = New System.Windows.Forms.ListBox()
        Me.ptop = New PhoenixCtrls.ColorPanel()
        Me.h1 = New System.Windows.Forms.Label()
        Me.cbBuscar = New PhoenixCtrls.ColorButton()
        Me.pmain = New PhoenixCtrls.ColorPanel()
        Me.h2 = New System.Windows.Forms.Label()
        Me.paviso = New PhoenixCtrls.ColorPanel()
        Me.maviso = New System.Windows.Forms.Label()
        Me.taviso = New System.Windows.Forms.Timer(Me.components)
        Me.ptop.SuspendLayout()
        Me.pmain.SuspendLayout()
        Me.paviso.SuspendLayout()
        Me.SuspendLayout()
        '
        'titulo
        '
        Me.titulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titulo.BackColor = System.Drawing.Color.White
        Me.titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titulo.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.Black
        Me.titulo.Location = New System.Drawing.Point(22, 31)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(415, 37)
        Me.titulo.TabIndex = 0
        '
        'codigo
        '
        Me.codigo.BackColor = System.Drawing.Color.Navy
        Me.codigo.ForeColor = System.Drawing.Color.White
        Me.codigo.Location = New System.Drawing.Point(34, 203)
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.Size = New System.Drawing.Size(292, 31)
        Me.codigo.TabIndex = 2
        Me.codigo.Text = ""
        Me.codigo.Visible = False
        '
        'titulos
        '
        Me.titulos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titulos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.titulos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.titulos.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulos.ForeColor = System.Drawing.Color.Black
        Me.titulos.FormattingEnabled = True
        Me.titulos.IntegralHeight = False
        Me.titulos.ItemHeight = 18
        Me.titulos.Location = New System.Drawing.Point(22, 50)
        Me.titulos.Name = "titulos"
        Me.titulos.Size = New System.Drawing.Size(616, 318)
        Me.titulos.TabIndex = 3
        Me.titulos.TabStop = False
        '
        'idiomas
        '
        Me.idiomas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.idiomas.BackColor = System.Drawing.Color.White
        Me.idiomas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.idiomas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.idiomas.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idiomas.ForeColor = System.Drawing.Color.Black
        Me.idiomas.FormattingEnabled = True
        Me.idiomas.Items.AddRange(New Object() {"EN", "ES"})
        Me.idiomas.Location = New System.Drawing.Point(443, 31)
        Me.idiomas.Name = "idiomas"
        Me.idiomas.Size = New System.Drawing.Size(100, 37)
        Me.idiomas.TabIndex = 4
        Me.idiomas.TabStop = False
        '
        'enlaces
        '
        Me.enlaces.BackColor = System.Drawing.Color.Maroon
        Me.enlaces.ForeColor = System.Drawing.Color.White
        Me.enlaces.FormattingEnabled = True
        Me.enlaces.Location = New System.Drawing.Point(34, 240)
        Me.enlaces.Name = "enlaces"
        Me.enlaces.Size = New System.Drawing.Size(140, 17)
        Me.enlaces.TabIndex = 5
        Me.enlaces.Visible = False
        '
        'generos
        '
        Me.generos.BackColor = System.Drawing.Color.Maroon
        Me.generos.ForeColor = System.Drawing.Color.White
        Me.generos.FormattingEnabled = True
        Me.generos.Location = New System.Drawing.Point(186, 240)
        Me.generos.Name = "generos"
        Me.generos.Size = New System.Drawing.Size(140, 17)
        Me.generos.TabIndex = 5
        Me.generos.Visible = False
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Transparent
        Me.ptop.BackgroundImage = CType(resources.GetObject("ptop.BackgroundImage"), System.Drawing.Image)
        Me.ptop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ptop.Border = True
        Me.ptop.BorderColor = System.Drawing.Color.Black
        Me.ptop.BorderSize = 1
        Me.ptop.Controls.Add(Me.h1)
        Me.ptop.Controls.Add(Me.cbBuscar)
        Me.ptop.Controls.Add(Me.idiomas)
        Me.ptop.Controls.Add(Me.titulo)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Top
        Me.ptop.DragMainForm = False
        Me.ptop.DropShadow = False
        Me.ptop.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.DropShadowIntensity = 1
        Me.ptop.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.ptop.EmboseColor = System.Drawing.Color.White
        Me.ptop.EmboseOpacity = CType(100, Byte)
        Me.ptop.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.DiagonalDown
        Me.ptop.FillColor = System.Drawing.Color.DimGray
        Me.ptop.FillOpacity = 0
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = False
        Me.ptop.GradientStrength = 50
        Me.ptop.Location = New System.Drawing.Point(0, 0)
        Me.ptop.Moveable = False
        Me.ptop.Name = "ptop"
        Me.ptop.RoundRadius = 0
        Me.ptop.Size = New System.Drawing.Size(657, 76)
        Me.ptop.SplitterH = 0
        Me.ptop.SplitterV = 0
        Me.ptop.TabIndex = 6
        '
        'h1
        '
        Me.h1.AutoSize = True
        Me.h1.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.h1.ForeColor = System.Drawing.Color.White
        Me.h1.Location = New System.Drawing.Point(19, 10)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(146, 18)
        Me.h1.TabIndex = 5
        Me.h1.Text = "Find a TV Show.."
        '
        'cbBuscar
        '
        Me.cbBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbBuscar.BackColor = System.Drawing.Color.Transparent
        Me.cbBuscar.BorderColor = System.Drawing.Color.Black
        Me.cbBuscar.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.cbBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbBuscar.FillRounded = True
        Me.cbBuscar.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.cbBuscar.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbBuscar.GlowAnimationSpeed = 50
        Me.cbBuscar.GlowColor = System.Drawing.Color.Black
        Me.cbBuscar.GlowText = "Search"
        Me.cbBuscar.GradientColor = System.Drawing.Color.Black
        Me.cbBuscar.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbBuscar.GradientEnable = True
        Me.cbBuscar.GradientStrength = 50
        Me.cbBuscar.Location = New System.Drawing.Point(545, 28)
        Me.cbBuscar.Name = "cbBuscar"
        Me.cbBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbBuscar.RoundRadius = 8
        Me.cbBuscar.Size = New System.Drawing.Size(100, 40)
        Me.cbBuscar.TabIndex = 0
        Me.cbBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbBuscar.TextGlowColor = System.Drawing.Color.White
        Me.cbBuscar.TextGlowItensity = 1
        Me.cbBuscar.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Outer
        Me.cbBuscar.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.cbBuscar.ThemeOpacity = 255
        Me.cbBuscar.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Hover
        Me.cbBuscar.Toggled = False
        Me.cbBuscar.UseCompatibleTextRendering = True
        '
        'pmain
        '
        Me.pmain.BackColor = System.Drawing.Color.Transparent
        Me.pmain.BackgroundImage = CType(resources.GetObject("pmain.BackgroundImage"), System.Drawing.Image)
        Me.pmain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pmain.Border = True
        Me.pmain.BorderColor = System.Drawing.Color.Black
        Me.pmain.BorderSize = 1
        Me.pmain.Controls.Add(Me.h2)
        Me.pmain.Controls.Add(Me.generos)
        Me.pmain.Controls.Add(Me.codigo)
        Me.pmain.Controls.Add(Me.enlaces)
        Me.pmain.Controls.Add(Me.titulos)
        Me.pmain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmain.DragMainForm = False
        Me.pmain.DropShadow = False
        Me.pmain.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pmain.DropShadowIntensity = 1
        Me.pmain.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.pmain.EmboseColor = System.Drawing.Color.White
        Me.pmain.EmboseOpacity = CType(100, Byte)
        Me.pmain.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.DiagonalDown
        Me.pmain.FillColor = System.Drawing.Color.DimGray
        Me.pmain.FillOpacity = 0
        Me.pmain.GradientColor = System.Drawing.Color.Black
        Me.pmain.GradientEnable = True
        Me.pmain.GradientStrength = 50
        Me.pmain.Location = New System.Drawing.Point(0, 117)
        Me.pmain.Moveable = False
        Me.pmain.Name = "pmain"
        Me.pmain.RoundRadius = 0
        Me.pmain.Size = New System.Drawing.Size(657, 390)
        Me.pmain.SplitterH = 0
        Me.pmain.SplitterV = 0
        Me.pmain.TabIndex = 7
        '
        'h2
        '
        Me.h2.AutoSize = True
        Me.h2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2.ForeColor = System.Drawing.Color.White
        Me.h2.Location = New System.Drawing.Point(19, 25)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(176, 18)
        Me.h2.TabIndex = 5
        Me.h2.Text = "TV Shows availables"
        '
        'paviso
        '
        Me.paviso.BackColor = System.Drawing.Color.Transparent
        Me.paviso.Border = True
        Me.paviso.BorderColor = System.Drawing.Color.Black
        Me.paviso.BorderSize = 1
        Me.paviso.Controls.Add(Me.maviso)
        Me.paviso.Dock = System.Windows.Forms.DockStyle.Top
        Me.paviso.DragMainForm = False
        Me.paviso.DropShadow = False
        Me.paviso.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.paviso.DropShadowIntensity = 1
        Me.paviso.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.paviso.EmboseColor = System.Drawing.Color.White
        Me.paviso.EmboseOpacity = CType(100, Byte)
        Me.paviso.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.DiagonalDown
        Me.paviso.FillColor = System.Drawing.Color.DarkRed
        Me.paviso.FillOpacity = 255
        Me.paviso.GradientColor = System.Drawing.Color.Red
        Me.paviso.GradientEnable = True
        Me.paviso.GradientStrength = 50
        Me.paviso.Location = New System.Drawing.Point(0, 76)
        Me.paviso.Moveable = False
        Me.paviso.Name = "paviso"
        Me.paviso.RoundRadius = 0
        Me.paviso.Size = New System.Drawing.Size(657, 41)
        Me.paviso.SplitterH = 0
        Me.paviso.SplitterV = 0
        Me.paviso.TabIndex = 9
        Me.paviso.Visible = False
        '
        'maviso
        '
        Me.maviso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maviso.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maviso.ForeColor = System.Drawing.Color.White
        Me.maviso.Location = New System.Drawing.Point(0, 0)
        Me.maviso.Name = "maviso"
        Me.maviso.Size = New System.Drawing.Size(657, 41)
        Me.maviso.TabIndex = 6
        Me.maviso.Text = "------------"
        Me.maviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'taviso
        '
        Me.taviso.Interval = 1000
        '
        'buscador
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(657, 507)
        Me.Controls.Add(Me.pmain)
        Me.Controls.Add(Me.paviso)
        Me.Controls.Add(Me.ptop)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "buscador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer"
        Me.ptop.ResumeLayout(False)
        Me.ptop.PerformLayout()
        Me.pmain.ResumeLayout(False)
        Me.pmain.PerformLayout()
        Me.paviso.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titulo As System.Windows.Forms.TextBox
    Friend WithEvents codigo As System.Windows.Forms.RichTextBox
    Friend WithEvents titulos As System.Windows.Forms.ListBox
    Friend WithEvents idiomas As System.Windows.Forms.ComboBox
    Friend WithEvents enlaces As System.Windows.Forms.ListBox
    Friend WithEvents generos As System.Windows.Forms.ListBox
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents cbBuscar As PhoenixCtrls.ColorButton
    Friend WithEvents pmain As PhoenixCtrls.ColorPanel
    Friend WithEvents h1 As System.Windows.Forms.Label
    Friend WithEvents h2 As System.Windows.Forms.Label
    Friend WithEvents paviso As PhoenixCtrls.ColorPanel
    Friend WithEvents maviso As System.Windows.Forms.Label
    Friend WithEvents taviso As System.Windows.Forms.Timer
End Class
