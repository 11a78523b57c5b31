''' <summary>
''' Splash form that animates a loading label and a progress bar on each timer tick, then closes
''' itself with OK after MAXSEGS plus one ticks.
''' </summary>
Public Class logo
    Private MAXSEGS As Integer = 5
    Private kVisible As Integer = MAXSEGS

    Public Sub New()

        '
        'Tenemos que llamar a InitializeComponent().
        '
        InitializeComponent()
        barra.Maximum = MAXSEGS
        tcontrol.Enabled = True
        Me.TopMost = True
        '
        'Tenemos que agregar cualquier constructor adicional debajo.
        '
    End Sub

    Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
        If aviso.Text = "Loading data.." Then
            aviso.Text = "Loading data."
        Else
            aviso.Text = "Loading data.."
        End If

        Try
            ' Once Value would pass Maximum the setter throws, and the catch shows a full bar
            ' instead.
            barra.Value += 1
        Catch ex As Exception
            barra.Maximum = 1
            barra.Value = 1
        End Try


        ' With kVisible at 5, five ticks count it down to 0 and the sixth tick closes the form.
        If kVisible > 0 Then
            kVisible -= 1
        Else
            barra.Maximum = 1
            barra.Value = 1
            kVisible = 0
            tcontrol.Enabled = False
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
