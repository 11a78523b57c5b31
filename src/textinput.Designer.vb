<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textinput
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(textinput))
        Me.valor = New System.Windows.Forms.TextBox
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.info3 = New System.Windows.Forms.Label
        Me.info2 = New System.Windows.Forms.Label
        Me.info1 = New System.Windows.Forms.Label
        Me.titulo = New System.Windows.Forms.Label
        Me.p2 = New PhoenixCtrls.ColorPanel
        Me.btnCancel = New PhoenixCtrls.ColorButton
        Me.btnOk = New PhoenixCtrls.ColorButton
        Me.p1.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
        '
        'valor
        '
        Me.valor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.valor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.valor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.valor.BackColor = System.Drawing.Color.Lavender
        Me.valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.valor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.valor.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valor.ForeColor = System.Drawing.Color.Black
        Me.valor.Location = New System.Drawing.Point(12, 32)
        Me.valor.Name = "valor"
        Me.valor.Size = New System.Drawing.Size(538, 37)
        Me.valor.TabIndex = 0
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.Border = True
        Me.p1.BorderColor = System.Drawing.Color.Black
        Me.p1.BorderSize = 1
        Me.p1.Controls.Add(Me.info3)
        Me.p1.Controls.Add(Me.info2)
        Me.p1.Controls.Add(Me.info1)
        Me.p1.Controls.Add(Me.titulo)
        Me.p1.Controls.Add(Me.valor)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p1.DragMainForm = False
        Me.p1.DropShadow = False
        Me.p1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.DropShadowIntensity = 1
        Me.p1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p1.EmboseColor = System.Drawing.Color.White
        Me.p1.EmboseOpacity = CType(100, Byte)
        Me.p1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Insetted
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.FillOpacity = 255
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = True
        Me.p1.GradientStrength = 50
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Moveable = False
        Me.p1.Name = "p1"
        Me.p1.RoundRadius = 0
        Me.p1.Size = New System.Drawing.Size(562, 127)
        Me.p1.SplitterH = 0
        Me.p1.SplitterV = 0
        Me.p1.TabIndex = 3
        '
        'info3
        '
        Me.info3.AutoSize = True
        Me.info3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info3.ForeColor = System.Drawing.Color.White
        Me.info3.Location = New System.Drawing.Point(9, 104)
        Me.info3.Name = "info3"
        Me.info3.Size = New System.Drawing.Size(291, 14)
        Me.info3.TabIndex = 3
        Me.info3.Text = "For example: 1-9 to add the first nine seasons."
        '
        'info2
        '
        Me.info2.AutoSize = True
        Me.info2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2.ForeColor = System.Drawing.Color.White
        Me.info2.Location = New System.Drawing.Point(9, 88)
        Me.info2.Name = "info2"
        Me.info2.Size = New System.Drawing.Size(462, 14)
        Me.info2.TabIndex = 3
        Me.info2.Text = "You can use the syntax:  [ i-X ] for add a great quantity of seasons at once."
        '
        'info1
        '
        Me.info1.AutoSize = True
        Me.info1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.White
        Me.info1.Location = New System.Drawing.Point(9, 72)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(432, 14)
        Me.info1.TabIndex = 3
        Me.info1.Text = "You can use comma ( , ) as separator to add various seasons at once.."
        '
        'titulo
        '
        Me.titulo.AutoSize = True
        Me.titulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.Color.White
        Me.titulo.Location = New System.Drawing.Point(8, 6)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(127, 23)
        Me.titulo.TabIndex = 3
        Me.titulo.Text = "-------------"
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
        Me.p2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p2.EmboseColor = System.Drawing.Color.White
        Me.p2.EmboseOpacity = CType(100, Byte)
        Me.p2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Insetted
        Me.p2.FillColor = System.Drawing.Color.Gray
        Me.p2.FillOpacity = 255
        Me.p2.GradientColor = System.Drawing.Color.Black
        Me.p2.GradientEnable = True
        Me.p2.GradientStrength = 50
        Me.p2.Location = New System.Drawing.Point(0, 127)
        Me.p2.Moveable = False
        Me.p2.Name = "p2"
        Me.p2.RoundRadius = 0
        Me.p2.Size = New System.Drawing.Size(562, 49)
        Me.p2.SplitterH = 0
        Me.p2.SplitterV = 0
        Me.p2.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.BorderColor = System.Drawing.Color.Black
        Me.btnCancel.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.External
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
        Me.btnCancel.Size = New System.Drawing.Size(116, 36)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextGlowColor = System.Drawing.Color.White
        Me.btnCancel.TextGlowItensity = 1
        Me.btnCancel.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.External
        Me.btnCancel.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.btnCancel.ThemeOpacity = 255
        Me.btnCancel.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Hot
        Me.btnCancel.Toggled = False
        Me.btnCancel.UseCompatibleTextRendering = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.BorderColor = System.Drawing.Color.Black
        Me.btnOk.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.External
        Me.btnOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOk.Enabled = False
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
        Me.btnOk.Location = New System.Drawing.Point(438, 6)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOk.RoundRadius = 8
        Me.btnOk.Size = New System.Drawing.Size(116, 36)
        Me.btnOk.TabIndex = 11
        Me.btnOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOk.TextGlowColor = System.Drawing.Color.White
        Me.btnOk.TextGlowItensity = 1
        Me.btnOk.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.External
        Me.btnOk.ThemeColor = System.Drawing.Color.DodgerBlue
        Me.btnOk.ThemeOpacity = 255
        Me.btnOk.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Hot
        Me.btnOk.Toggled = False
        Me.btnOk.UseCompatibleTextRendering = True
        '
        'textinput
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(562, 176)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p2)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "textinput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria TV Show Organizer"
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        Me.p2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents valor As System.Windows.Forms.TextBox
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents btnCancel As PhoenixCtrls.ColorButton
    Friend WithEvents btnOk As PhoenixCtrls.ColorButton
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents info3 As System.Windows.Forms.Label
    Friend WithEvents info2 As System.Windows.Forms.Label
End Class
