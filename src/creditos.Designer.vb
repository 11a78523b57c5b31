<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creditos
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
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.lblPrograma = New System.Windows.Forms.Label
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lnkEnvato = New System.Windows.Forms.LinkLabel
        Me.btnWeb = New PhoenixCtrls.ColorButton
        Me.btnPerfil = New PhoenixCtrls.ColorButton
        Me.btnProgramas = New PhoenixCtrls.ColorButton
        Me.btnClose = New PhoenixCtrls.ColorButton
        Me.p1.SuspendLayout()
        Me.SuspendLayout()
        '
        'p1
        '
        Me.p1.Controls.Add(Me.lblPrograma)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = True
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(504, 64)
        Me.p1.TabIndex = 0
        '
        'lblPrograma
        '
        Me.lblPrograma.BackColor = System.Drawing.Color.Transparent
        Me.lblPrograma.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrograma.ForeColor = System.Drawing.Color.White
        Me.lblPrograma.Location = New System.Drawing.Point(10, 10)
        Me.lblPrograma.Name = "lblPrograma"
        Me.lblPrograma.Size = New System.Drawing.Size(484, 44)
        Me.lblPrograma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(10, 74)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(484, 50)
        Me.lblInfo.Text = "Thanks to this software developed by Galvaria Interactive you will can classify and organize all your tv shows collection easily."
        '
        'lnkEnvato
        '
        Me.lnkEnvato.Location = New System.Drawing.Point(10, 128)
        Me.lnkEnvato.Name = "lnkEnvato"
        Me.lnkEnvato.Size = New System.Drawing.Size(484, 20)
        Me.lnkEnvato.TabIndex = 1
        Me.lnkEnvato.TabStop = True
        Me.lnkEnvato.Text = "This software is sold in only through the Envato Marketplaces."
        '
        'btnWeb
        '
        Me.btnWeb.BackColor = System.Drawing.Color.Transparent
        Me.btnWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWeb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnWeb.ForeColor = System.Drawing.Color.White
        Me.btnWeb.GlowText = "Official WebSite"
        Me.btnWeb.GradientEnable = True
        Me.btnWeb.Location = New System.Drawing.Point(10, 160)
        Me.btnWeb.Name = "btnWeb"
        Me.btnWeb.Size = New System.Drawing.Size(155, 40)
        Me.btnWeb.TabIndex = 2
        Me.btnWeb.ThemeColor = System.Drawing.Color.DodgerBlue
        '
        'btnPerfil
        '
        Me.btnPerfil.BackColor = System.Drawing.Color.Transparent
        Me.btnPerfil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPerfil.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPerfil.ForeColor = System.Drawing.Color.White
        Me.btnPerfil.GlowText = "CodeCanyon Profile"
        Me.btnPerfil.GradientEnable = True
        Me.btnPerfil.Location = New System.Drawing.Point(174, 160)
        Me.btnPerfil.Name = "btnPerfil"
        Me.btnPerfil.Size = New System.Drawing.Size(155, 40)
        Me.btnPerfil.TabIndex = 3
        Me.btnPerfil.ThemeColor = System.Drawing.Color.DodgerBlue
        '
        'btnProgramas
        '
        Me.btnProgramas.BackColor = System.Drawing.Color.Transparent
        Me.btnProgramas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProgramas.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnProgramas.ForeColor = System.Drawing.Color.White
        Me.btnProgramas.GlowText = "Other Programs"
        Me.btnProgramas.GradientEnable = True
        Me.btnProgramas.Location = New System.Drawing.Point(338, 160)
        Me.btnProgramas.Name = "btnProgramas"
        Me.btnProgramas.Size = New System.Drawing.Size(155, 40)
        Me.btnProgramas.TabIndex = 4
        Me.btnProgramas.ThemeColor = System.Drawing.Color.DodgerBlue
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.GlowText = "Close"
        Me.btnClose.GradientEnable = True
        Me.btnClose.Location = New System.Drawing.Point(378, 212)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(115, 40)
        Me.btnClose.TabIndex = 5
        Me.btnClose.ThemeColor = System.Drawing.Color.White
        '
        'creditos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(504, 262)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lnkEnvato)
        Me.Controls.Add(Me.btnWeb)
        Me.Controls.Add(Me.btnPerfil)
        Me.Controls.Add(Me.btnProgramas)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "creditos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About.."
        Me.p1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents lblPrograma As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lnkEnvato As System.Windows.Forms.LinkLabel
    Friend WithEvents btnWeb As PhoenixCtrls.ColorButton
    Friend WithEvents btnPerfil As PhoenixCtrls.ColorButton
    Friend WithEvents btnProgramas As PhoenixCtrls.ColorButton
    Friend WithEvents btnClose As PhoenixCtrls.ColorButton
End Class
