<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(logo))
        Me.tcontrol = New System.Windows.Forms.Timer(Me.components)
        Me.barra = New System.Windows.Forms.ProgressBar()
        Me.aviso = New System.Windows.Forms.Label()
        Me.pbottom = New PhoenixCtrls.ColorPanel()
        Me.pbottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcontrol
        '
        Me.tcontrol.Interval = 500
        '
        'barra
        '
        Me.barra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra.Location = New System.Drawing.Point(20, 25)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(539, 10)
        Me.barra.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.barra.TabIndex = 0
        '
        'aviso
        '
        Me.aviso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aviso.AutoSize = True
        Me.aviso.BackColor = System.Drawing.Color.Transparent
        Me.aviso.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aviso.ForeColor = System.Drawing.Color.White
        Me.aviso.Location = New System.Drawing.Point(459, 8)
        Me.aviso.Name = "aviso"
        Me.aviso.Size = New System.Drawing.Size(100, 14)
        Me.aviso.TabIndex = 1
        Me.aviso.Text = "Loading data.."
        '
        'pbottom
        '
        Me.pbottom.BackColor = System.Drawing.Color.Transparent
        Me.pbottom.Border = True
        Me.pbottom.BorderColor = System.Drawing.Color.Black
        Me.pbottom.BorderSize = 1
        Me.pbottom.Controls.Add(Me.aviso)
        Me.pbottom.Controls.Add(Me.barra)
        Me.pbottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pbottom.DragMainForm = False
        Me.pbottom.DropShadow = False
        Me.pbottom.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pbottom.DropShadowIntensity = 1
        Me.pbottom.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.Bottom_Right
        Me.pbottom.EmboseColor = System.Drawing.Color.White
        Me.pbottom.EmboseOpacity = CType(100, Byte)
        Me.pbottom.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Superior
        Me.pbottom.FillColor = System.Drawing.Color.SlateBlue
        Me.pbottom.FillOpacity = 255
        Me.pbottom.GradientColor = System.Drawing.Color.Black
        Me.pbottom.GradientEnable = True
        Me.pbottom.GradientStrength = 50
        Me.pbottom.Location = New System.Drawing.Point(0, 179)
        Me.pbottom.Moveable = False
        Me.pbottom.Name = "pbottom"
        Me.pbottom.RoundRadius = 0
        Me.pbottom.Size = New System.Drawing.Size(578, 47)
        Me.pbottom.SplitterH = 0
        Me.pbottom.SplitterV = 0
        Me.pbottom.TabIndex = 5
        '
        'logo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(578, 226)
        Me.Controls.Add(Me.pbottom)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(578, 226)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(578, 226)
        Me.Name = "logo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "logo"
        Me.TopMost = True
        Me.pbottom.ResumeLayout(False)
        Me.pbottom.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tcontrol As System.Windows.Forms.Timer
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents aviso As System.Windows.Forms.Label
    Friend WithEvents pbottom As PhoenixCtrls.ColorPanel
End Class
