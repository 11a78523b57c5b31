' Checks a version number published on a server against the running version and shows the result
' on three status labels (blue, green, yellow), of which each branch leaves exactly one visible.
' The blue label's Tag becomes "1" only when a newer version is found, and visitarPerfilUpdate
' reads that flag whether it is called from the check itself or from a click on the label. The
' file also toggles the configuration panel, saves each grid row as a data.ini file in that row's
' local folder, and sends two link controls to the program's website.
Imports PhoenixCtrls
Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Funcion que lanza la actualizacion del programa
    Public Sub actualizar(ByVal avisar As Boolean)
        If My.Computer.Network.IsAvailable Then
            version_azul.Visible = True
            version_verde.Visible = False
            version_amarillo.Visible = False
            version_azul.IsLink = False
            version_azul.Text = idioma.traducir("Checking for updates..")
            version_verde.Text = ""
            version_amarillo.Text = ""
            ' The Tag is cleared at the start of every online check, so only the newer-version
            ' branch below leaves "1" behind for visitarPerfilUpdate.
            version_azul.Tag = "0"
            ' Lets the form repaint the "Checking" text before the web request blocks the UI
            ' thread.
            Application.DoEvents()
            Try
                Dim mi_Request As System.Net.WebRequest
                Dim mi_Response As System.Net.WebResponse
                Dim mi_StreamReader As System.IO.StreamReader
                Dim mi_Dato As Decimal

                mi_Request = System.Net.WebRequest.Create(s_actualizacion)
                mi_Response = mi_Request.GetResponse()
                mi_StreamReader = New System.IO.StreamReader(mi_Response.GetResponseStream())
                ' Only the first line of the reply is read, and parsed with a dot as the decimal
                ' separator whatever the system's. Anything non-numeric throws and ends in the Catch
                ' below.
                Dim linea As String = mi_StreamReader.ReadLine()
                mi_StreamReader.Close()
                mi_Dato = Convert.ToDecimal(linea, Globalization.CultureInfo.InvariantCulture)
                ' If an authorised exit was signalled while the request was blocking, the method
                ' leaves without touching the labels.
                If SALIDA_AUTORIZADA Then Exit Sub
                Application.DoEvents()
                ' For example, a server value of 1.5 against a current 1.4 takes this branch and
                ' turns the blue label into a clickable link.
                If mi_Dato > version_actual Then
                    version_azul.Visible = True
                    version_verde.Visible = False
                    version_amarillo.Visible = False
                    version_azul.IsLink = True
                    version_azul.Text = idioma.traducir("New version available, click here for more information.")
                    version_verde.Text = ""
                    version_amarillo.Text = ""
                    version_azul.Tag = "1"
                    ' With avisar set, the Yes/No prompt appears at once instead of waiting for a
                    ' click on the label.
                    If avisar Then Me.visitarPerfilUpdate()
                ElseIf mi_Dato = version_actual Then
                    version_verde.Visible = True
                    version_azul.Visible = False
                    version_amarillo.Visible = False
                    version_azul.Text = ""
                    version_verde.Text = idioma.traducir("You have the lastest version.")
                    version_amarillo.Text = ""
                    If avisar Then MsgBox(version_verde.Text, vbInformation, idioma.traducir("Notice"))
                ElseIf mi_Dato < version_actual Then
                    version_verde.Visible = False
                    version_azul.Visible = False
                    version_amarillo.Visible = True
                    version_azul.Text = ""
                    version_verde.Text = ""
                    version_amarillo.Text = idioma.traducir("Unable to check current version.")
                    If avisar Then MsgBox(version_amarillo.Text, vbExclamation, idioma.traducir("Notice"))
                End If
            Catch ex As Exception
                ' Any failure in the request, the read or the decimal conversion ends here with
                ' the yellow label.
                version_verde.Visible = False
                version_azul.Visible = False
                version_amarillo.Visible = True
                version_azul.Text = ""
                version_verde.Text = ""
                version_amarillo.Text = idioma.traducir("Unable to contact with the server.")
                If avisar Then MsgBox(version_amarillo.Text, vbExclamation, idioma.traducir("Notice"))
            End Try
        Else
            ' When no network is detected, no request is made and the blue label's Tag keeps its
            ' earlier value.
            version_verde.Visible = False
            version_azul.Visible = False
            version_amarillo.Visible = True
            version_azul.Text = ""
            version_verde.Text = ""
            version_amarillo.Text = idioma.traducir("Not network available.")
            If avisar Then MsgBox(version_amarillo.Text, vbExclamation, idioma.traducir("Notice"))
        End If
    End Sub

    Public Sub visitarPerfilUpdate()
        ' The prompt is shown only after the latest online check found a newer version.
        If version_azul.Tag = "1" Then
            If MsgBox(idioma.traducir("New version available. Do you want to continue?"), vbYesNo, idioma.traducir("Notice")) = vbYes Then
                visitarWebPrograma()
            End If
        End If
    End Sub

    Private Sub version_azul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles version_azul.Click
        Me.visitarPerfilUpdate()
    End Sub

    ''' <summary>
    ''' Switches the configuration panel to the opposite of its current visibility.
    ''' </summary>
    Public Sub panelConfig()
        If Not panelCFG.Visible Then
            Me.panelConfigON()
        Else
            Me.panelConfigOFF()
        End If
    End Sub

    Public Sub panelConfigON()
        panelCFG.Visible = True
    End Sub

    Public Sub panelConfigOFF()
        panelCFG.Visible = False
    End Sub

    Public Sub guardarNotas()
        ' One record is reused for every row, so fields not set inside the loop keep these empty
        ' strings, and _6_ACTORES, _8_DESCRIPCION and the lists are never written.
        Dim c_datos As New t_datos
        With c_datos
            ._0_ENLACE = ""
            ._0_ID = ""
            ._1_TITULO = ""
            ._2_GENERO = ""
            ._3_NOTA = ""
            ._4_TEMPORADAS = ""
            ._5_CAPITULOS = ""
            ._6_ACTORES = ""
            ._7_INICIO = ""
            ._8_DESCRIPCION = ""
            ._ACTORES = New ArrayList
            ._BANNERS = New ArrayList
            ._FANART = New ArrayList
            ._POSTERS = New ArrayList
        End With
        ' A failing row is reported and the rows after it are still saved.
        Dim i As Integer
        For i = 0 To lista_series.RowCount - 1
            Try
                ' Each row is written to a temporary file first, so the existing data.ini is
                ' replaced only after the whole new file has been written.
                Dim file_temp As String = My.Computer.FileSystem.GetTempFileName
                ' The folder value is joined without a separator, so it must already end with one:
                ' "C:\Series\Show\" gives "C:\Series\Show\data.ini".
                Dim pathlocal As String = lista_series.Item(cpathlocal.Index, i).Value & "data.ini"
                c_datos._0_ID = lista_series.Item(cid.Index, i).Value
                c_datos._1_TITULO = lista_series.Item(ctitulo.Index, i).Value
                c_datos._2_GENERO = lista_series.Item(cgenero.Index, i).Value
                c_datos._3_NOTA = lista_series.Item(cnota.Index, i).Value
                c_datos._4_TEMPORADAS = lista_series.Item(ctemporadas.Index, i).Value
                ' The chapter count is always saved empty, whatever the grid holds.
                c_datos._5_CAPITULOS = ""
                c_datos._7_INICIO = lista_series.Item(cinicio.Index, i).Value

                ' False means the temporary file is overwritten, and Encoding.Default writes it in
                ' the system's ANSI code page.
                Dim sw As New StreamWriter(file_temp, False, System.Text.Encoding.Default)
                sw.WriteLine("---------------------------------------------------------------------")
                sw.WriteLine("ID=" & c_datos._0_ID)
                sw.WriteLine("---------------------------------------------------------------------")
                sw.WriteLine("TITULO=" & c_datos._1_TITULO)
                sw.WriteLine("GENERO=" & c_datos._2_GENERO)
                sw.WriteLine("NOTA=" & c_datos._3_NOTA)
                sw.WriteLine("TEMPORADAS=" & c_datos._4_TEMPORADAS)
                sw.WriteLine("CAPITULOS=" & c_datos._5_CAPITULOS)
                sw.WriteLine("INICIO=" & c_datos._7_INICIO)
                sw.WriteLine("---------------------------------------------------------------------")
                sw.Close()

                ' True lets the copy overwrite an existing data.ini, and a missing target folder
                ' makes it throw into the Catch for this row.
                My.Computer.FileSystem.CopyFile(file_temp, pathlocal, True)
                My.Computer.FileSystem.DeleteFile(file_temp)
            Catch ex As Exception
                MsgBox(idioma.traducir("There was an error while performing the operation."), MsgBoxStyle.Exclamation, idioma.traducir("Warning"))
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Both this link and the check box below open the same program website as the update prompt's
    ''' Yes answer.
    ''' </summary>
    Private Sub lnkFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkFull.Click
        visitarWebPrograma()
    End Sub

    Private Sub cbFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFull.Click
        visitarWebPrograma()
    End Sub

End Class
