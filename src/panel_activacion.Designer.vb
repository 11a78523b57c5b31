<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panel_activacion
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
        Me.lblIntro = New System.Windows.Forms.Label
        Me.lblUsuario = New System.Windows.Forms.Label
        Me.txtUsuario = New System.Windows.Forms.TextBox
        Me.lblCodigo = New System.Windows.Forms.Label
        Me.txtCodigo = New System.Windows.Forms.TextBox
        Me.lnkCodigo = New System.Windows.Forms.LinkLabel
        Me.lblEstado = New System.Windows.Forms.Label
        Me.btnActivar = New PhoenixCtrls.ColorButton
        Me.SuspendLayout()
        '
        'lblIntro
        '
        Me.lblIntro.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblIntro.Location = New System.Drawing.Point(10, 10)
        Me.lblIntro.Name = "lblIntro"
        Me.lblIntro.Size = New System.Drawing.Size(464, 20)
        Me.lblIntro.Text = "To activate this program, you'll need to enter the following data:"
        '
        'lblUsuario
        '
        Me.lblUsuario.Location = New System.Drawing.Point(10, 40)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(464, 18)
        Me.lblUsuario.Text = "Please type here your Envato's Username:"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(10, 60)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(464, 22)
        Me.txtUsuario.TabIndex = 0
        '
        'lblCodigo
        '
        Me.lblCodigo.Location = New System.Drawing.Point(10, 92)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(464, 18)
        Me.lblCodigo.Text = "Please type here your application purchase code:"
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(10, 112)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(464, 22)
        Me.txtCodigo.TabIndex = 1
        '
        'lnkCodigo
        '
        Me.lnkCodigo.Location = New System.Drawing.Point(10, 140)
        Me.lnkCodigo.Name = "lnkCodigo"
        Me.lnkCodigo.Size = New System.Drawing.Size(464, 18)
        Me.lnkCodigo.TabIndex = 2
        Me.lnkCodigo.TabStop = True
        Me.lnkCodigo.Text = "Where is my purchase code ?"
        '
        'lblEstado
        '
        Me.lblEstado.ForeColor = System.Drawing.Color.DarkRed
        Me.lblEstado.Location = New System.Drawing.Point(10, 172)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(330, 40)
        Me.lblEstado.Text = "Galvaria TV Show Organizer is not activated."
        '
        'btnActivar
        '
        Me.btnActivar.BackColor = System.Drawing.Color.Transparent
        Me.btnActivar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnActivar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnActivar.ForeColor = System.Drawing.Color.White
        Me.btnActivar.GlowText = "Activate"
        Me.btnActivar.GradientEnable = True
        Me.btnActivar.Location = New System.Drawing.Point(359, 172)
        Me.btnActivar.Name = "btnActivar"
        Me.btnActivar.Size = New System.Drawing.Size(115, 40)
        Me.btnActivar.TabIndex = 3
        Me.btnActivar.ThemeColor = System.Drawing.Color.LimeGreen
        '
        'panel_activacion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 222)
        Me.Controls.Add(Me.lblIntro)
        Me.Controls.Add(Me.lblUsuario)
        Me.Controls.Add(Me.txtUsuario)
        Me.Controls.Add(Me.lblCodigo)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.lnkCodigo)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.btnActivar)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "panel_activacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblIntro As System.Windows.Forms.Label
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents txtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents lnkCodigo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents btnActivar As PhoenixCtrls.ColorButton
End Class
