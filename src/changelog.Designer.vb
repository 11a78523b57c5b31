<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class changelog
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.registro = New System.Windows.Forms.WebBrowser
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.lnkSupport = New System.Windows.Forms.LinkLabel
        Me.btnRefresh = New PhoenixCtrls.ColorButton
        Me.btnClose = New PhoenixCtrls.ColorButton
        Me.p1.SuspendLayout()
        Me.SuspendLayout()
        '
        'registro
        '
        Me.registro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.registro.Name = "registro"
        Me.registro.TabIndex = 0
        '
        'p1
        '
        Me.p1.Controls.Add(Me.lnkSupport)
        Me.p1.Controls.Add(Me.btnRefresh)
        Me.p1.Controls.Add(Me.btnClose)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = True
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(684, 56)
        Me.p1.TabIndex = 1
        '
        'lnkSupport
        '
        Me.lnkSupport.BackColor = System.Drawing.Color.Transparent
        Me.lnkSupport.LinkColor = System.Drawing.Color.White
        Me.lnkSupport.Location = New System.Drawing.Point(10, 20)
        Me.lnkSupport.Name = "lnkSupport"
        Me.lnkSupport.Size = New System.Drawing.Size(400, 20)
        Me.lnkSupport.TabIndex = 0
        Me.lnkSupport.TabStop = True
        Me.lnkSupport.Text = "If you have any suggestion or request, just click here."
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.Transparent
        Me.btnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefresh.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnRefresh.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.GlowText = "Refresh"
        Me.btnRefresh.GradientEnable = True
        Me.btnRefresh.Location = New System.Drawing.Point(436, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(115, 40)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.ThemeColor = System.Drawing.Color.DodgerBlue
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.GlowText = "Close"
        Me.btnClose.GradientEnable = True
        Me.btnClose.Location = New System.Drawing.Point(559, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(115, 40)
        Me.btnClose.TabIndex = 2
        Me.btnClose.ThemeColor = System.Drawing.Color.White
        '
        'changelog
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(684, 462)
        Me.Controls.Add(Me.registro)
        Me.Controls.Add(Me.p1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "changelog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View change log.."
        Me.p1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents registro As System.Windows.Forms.WebBrowser
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents lnkSupport As System.Windows.Forms.LinkLabel
    Friend WithEvents btnRefresh As PhoenixCtrls.ColorButton
    Friend WithEvents btnClose As PhoenixCtrls.ColorButton
End Class
