' Stand-in for the web sites the program reads (TV database, movie database, web search, vendor,
' licence server). It listens on 127.0.0.1 and answers requests in proxy form
' ("GET http://thetvdb.com/... HTTP/1.1"), so the program reaches it through http_proxy.
' Usage: mono WebStandIn.exe [port] [data file]   (defaults: 8642, shows.txt beside the exe)
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Module Servidor
    Private archivo As String

    Public Sub Main(ByVal args As String())
        Dim puerto As Integer = If(args.Length > 0, CInt(args(0)), 8642)
        archivo = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "shows.txt"))
        Dim escucha As New TcpListener(IPAddress.Loopback, puerto)
        escucha.Start()
        Console.WriteLine("Web stand-in listening on 127.0.0.1:" & puerto)
        Do
            Dim cliente As TcpClient = escucha.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() Atender(cliente))
        Loop
    End Sub

    Private Sub Atender(ByVal cliente As TcpClient)
        Try
            Using flujo As NetworkStream = cliente.GetStream()
                Dim lector As New StreamReader(flujo, Encoding.ASCII)
                Dim peticion As String = lector.ReadLine()
                Dim host As String = "localhost"
                Dim linea As String = lector.ReadLine()
                Do While Not String.IsNullOrEmpty(linea)
                    If linea.ToLower.StartsWith("host:") Then host = linea.Substring(5).Trim
                    linea = lector.ReadLine()
                Loop
                Dim destino As String = peticion.Split(" "c)(1)
                If destino.StartsWith("/") Then destino = "http://" & host & destino
                Dim tipo As String = ""
                ' The data file is read again for every request, so a change to it shows at once.
                Dim cuerpo As Byte() = New Paginas(Datos.Leer(archivo)).Responder(New Uri(destino), tipo)
                Dim estado As String = "200 OK"
                If cuerpo Is Nothing Then
                    estado = "404 Not Found"
                    tipo = "text/plain"
                    cuerpo = Encoding.ASCII.GetBytes("Not found")
                End If
                Console.WriteLine(estado.Substring(0, 3) & " " & destino)
                Dim cabecera As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & estado & vbCrLf & "Content-Type: " & tipo & vbCrLf &
                    "Content-Length: " & cuerpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                flujo.Write(cabecera, 0, cabecera.Length)
                flujo.Write(cuerpo, 0, cuerpo.Length)
            End Using
            cliente.Close()
        Catch ex As Exception
            Console.WriteLine("error: " & ex.Message)
        End Try
    End Sub
End Module
