''' <summary>
''' Checks whether a format name is accepted: it uppercases the name and removes every dot, so
''' ".mkv" matches, then compares it against a fixed list.
''' </summary>
Public Class formatos
    Public Shared Function valido(ByVal formato As String) As Boolean
        formato = formato.ToUpper
        formato = formato.Replace(".", "")
        Select Case formato
            Case "AVI", "MPEG", "DIVX", "XVID", "3IVX", "D4", "H264", "CINEPAK", "THEORA", "DIRAC", "VC-2", "MJPEG", "WMV", "MOV", "VP", "RV", "MKV"
                Return True
            Case Else
                Return False
        End Select
    End Function
End Class
