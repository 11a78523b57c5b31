Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Public Class activacion
    ''' <summary>
    ''' Last verdict of checkpurchase, shared by the whole process: it starts empty and becomes
    ''' "ok", "incorrect", "anulado", "server" or "red".
    ''' </summary>
    Private Shared ESTADO_LICENCIA As String = ""
    Public Shared Function getEstado() As String
        Return ESTADO_LICENCIA
    End Function
    Public Shared Sub setEstado(ByVal estado As String)
        ESTADO_LICENCIA = estado
    End Sub

    'variable que dice al programa donde reside el archivo oculto de datos
    Public Shared ReadOnly f_datos_licencia As String = My.Application.Info.DirectoryPath & "\LicenseData.dll"

    Public Shared Function conectado() As Boolean
        Return My.Computer.Network.IsAvailable
    End Function

    'Manejar estados, Jamas usaremos variables publicas, usaremos una funcion que la defina
    Public Shared Function sePuedeContinuar() As Boolean

        Return True
    End Function

    ''' <summary>
    ''' Runs the revocation lookup before the purchase query, so a revoked code never reaches the
    ''' second request, and records the verdict with setEstado.
    ''' </summary>
    Public Shared Sub checkpurchase(ByVal username As String, ByVal purchasecode As String)
        ' Once validated, later calls return at once without any network access.
        If getEstado() = "ok" Then Exit Sub
        If conectado() Then
            Try
                If Not isRevoked(username, purchasecode) Then
                    Dim e_req As System.Net.WebRequest = System.Net.WebRequest.Create("http://licensing.example/@keyauth/check/tvseriesapp.php?purchasecode=" & purchasecode)
                    e_req.Timeout = 5000 '5-segundos
                    Dim e_resp As System.Net.WebResponse = e_req.GetResponse
                    Dim sr_resp As New System.IO.StreamReader(e_resp.GetResponseStream())
                    ' The reply must be exactly four "="-separated fields: item, id, buyer name,
                    ' date. For example, "a=b=c=d" gives four parts, while a field holding "="
                    ' yields more and ends as "incorrect".
                    Dim respuesta As String() = sr_resp.ReadToEnd().Split(New Char() {"="})
                    sr_resp.Close()
                    If respuesta.Length = 4 Then
                        Dim item As String = respuesta(0)
                        Dim vta_for_id As String = respuesta(1)
                        Dim purchasename As String = respuesta(2)
                        Dim purchasedate As String = respuesta(3)
                        ' The item must contain all three words, and the buyer name must equal the
                        ' given username, both compared in lower case.
                        If item.ToLower.Contains("tv") And item.ToLower.Contains("show") And item.ToLower.Contains("organizer") And username.ToLower = purchasename.ToLower Then
                            setEstado("ok")
                        Else
                            setEstado("incorrect")
                        End If
                    Else
                        setEstado("incorrect")
                    End If
                Else
                    setEstado("anulado")
                End If
            Catch ex As Exception
                ' Any exception, including the 5-second timeout or a failed request, is recorded
                ' as "server".
                setEstado("server")
            End Try
        Else
            setEstado("red")
        End If
    End Sub
    ''' <summary>
    ''' Revocation is signalled by a file existing at a per-user URL. A download that succeeds
    ''' within 12 seconds means revoked, and any failure, such as no file or no connection, counts
    ''' as not revoked.
    ''' </summary>
    Public Shared Function isRevoked(ByVal username As String, ByVal purchasecode As String) As Boolean
        Dim url As String = "http://licensing.example/envato/concealer/revoked/" & username.ToLower & "_" & purchasecode
        Dim destination As String = My.Application.Info.DirectoryPath & "\revoked.tmp"
        Try
            My.Computer.Network.DownloadFile(url, destination, "", "", False, 12000, True)
            If My.Computer.FileSystem.FileExists(destination) Then
                Try
                    My.Computer.FileSystem.DeleteFile(destination)
                Catch ex As Exception
                End Try
                Return True
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Writes one encrypted line of username, code, computer name and Windows user, joined by "·",
    ''' replacing the file. If either argument is empty, the file is deleted instead, and errors are
    ''' swallowed.
    ''' </summary>
    Public Shared Sub saveDatosLocal(ByVal username As String, ByVal purchasecode As String)
        Try
            If username <> "" And purchasecode <> "" Then
                Dim PC As String = My.Computer.Name.ToLower
                Dim USER As String = My.User.Name.ToLower
                Dim DATOS As String = username & "·" & purchasecode & "·" & PC & "·" & USER
                Dim swriter As New StreamWriter(f_datos_licencia, False, System.Text.Encoding.Default)
                swriter.WriteLine(activacion_seguridad.CicloEncriptarAES(DATOS))
                swriter.Close()
            Else
                My.Computer.FileSystem.DeleteFile(f_datos_licencia)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Shared Function getDatosLocal() As ArrayList
        Dim DATOS As New ArrayList
        Try
            Dim sreader As New StreamReader(f_datos_licencia, System.Text.Encoding.Default, True)
            ' A missing file or failed decryption, which yields an empty string, ends with an
            ' empty list, since the split then has fewer than four parts or the exception is
            ' swallowed.
            Dim datos_sinfrmat As String() = activacion_seguridad.CicloDesencriptarAES(sreader.ReadLine()).Split(New Char() {"·"})
            sreader.Close()
            If datos_sinfrmat.Length = 4 Then
                ' Saved data counts only on the same computer and for the same Windows user that
                ' wrote it; otherwise the list stays empty.
                If datos_sinfrmat(2) = My.Computer.Name.ToLower And datos_sinfrmat(3) = My.User.Name.ToLower Then
                    DATOS.Add(datos_sinfrmat(0))
                    DATOS.Add(datos_sinfrmat(1))
                End If
            End If
        Catch ex As Exception
        End Try
        Return DATOS
    End Function
End Class
