Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Imports System.ComponentModel
Public Class activacion_seguridad

    ''' <summary>
    ''' Shared passphrase for every Ciclo wrapper: it is the AES passphrase, the Triple DES key, and
    ''' the source of the AES salt through CicloEncriptarDES. It is computed once, at class
    ''' initialization, by passing the literal through CicloEncriptarAES.
    ''' </summary>
    Public Shared PASSWORD As String = CicloEncriptarAES("YOUR_PASSPHRASE_HERE") 'contraseña para el cifrado.

#Region "AES functions"

    ''' <summary>
    ''' Encrypts UTF-8 text with Rijndael in CBC mode and returns Base64. The key comes from
    ''' PasswordDeriveBytes over passPhrase and saltValue with the given hash and iteration count,
    ''' so identical inputs always give identical output.
    ''' </summary>
    Private Shared Function EncriptarAES( _
    ByVal plainText As String, _
    ByVal passPhrase As String, _
    ByVal saltValue As String, _
    ByVal hashAlgorithm As String, _
    ByVal passwordIterations As Integer, _
    ByVal initVector As String, _
    ByVal keySize As Integer _
 ) As String
        Dim initVectorBytes As Byte()
        ' The IV is the raw ASCII bytes of initVector, so it must give exactly 16 bytes to match
        ' the default 128-bit block; any non-ASCII character becomes one replacement byte.
        initVectorBytes = Encoding.ASCII.GetBytes(initVector)
        Dim saltValueBytes As Byte()
        saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
        Dim plainTextBytes As Byte()
        plainTextBytes = Encoding.UTF8.GetBytes(plainText)
        Dim password As PasswordDeriveBytes = _
                    New PasswordDeriveBytes(passPhrase, _
                                            saltValueBytes, _
                                            hashAlgorithm, _
                                            passwordIterations)
        Dim keyBytes As Byte()
        ' keySize is in bits, so 256 / 8 requests 32 key bytes.
        keyBytes = password.GetBytes(keySize / 8)
        Dim symmetricKey As RijndaelManaged = _
                    New RijndaelManaged()
        symmetricKey.Mode = CipherMode.CBC
        Dim encryptor As ICryptoTransform = _
                     symmetricKey.CreateEncryptor(keyBytes, _
                                                  initVectorBytes)
        Dim memoryStream As MemoryStream = _
                    New MemoryStream()
        Dim cryptoStream As CryptoStream = _
             New CryptoStream(memoryStream, _
                              encryptor, _
                              CryptoStreamMode.Write)
        cryptoStream.Write(plainTextBytes, _
                           0, _
                           plainTextBytes.Length)
        ' Writes the last block with the default PKCS7 padding, rounding up to 16 bytes; for
        ' example, 20 plaintext bytes give 32 cipher bytes, which Base64 turns into 44 characters.
        cryptoStream.FlushFinalBlock()
        Dim cipherTextBytes As Byte()
        cipherTextBytes = memoryStream.ToArray()
        memoryStream.Close()
        cryptoStream.Close()
        Dim cipherText As String
        cipherText = Convert.ToBase64String(cipherTextBytes)
        Return cipherText
    End Function

    ''' <summary>
    ''' Reverses EncriptarAES and needs the same passphrase, salt, hash, iterations, IV and key
    ''' size. Any error, such as bad Base64, a wrong key or bad padding, returns an empty string
    ''' instead of throwing.
    ''' </summary>
    Private Shared Function DesencriptarAES( _
    ByVal cipherText As String, _
    ByVal passPhrase As String, _
    ByVal saltValue As String, _
    ByVal hashAlgorithm As String, _
    ByVal passwordIterations As Integer, _
    ByVal initVector As String, _
    ByVal keySize As Integer _
) As String
        Try
            Dim initVectorBytes As Byte()
            initVectorBytes = Encoding.ASCII.GetBytes(initVector)
            Dim saltValueBytes As Byte()
            saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
            Dim cipherTextBytes As Byte()
            cipherTextBytes = Convert.FromBase64String(cipherText)
            Dim password As PasswordDeriveBytes
            password = New PasswordDeriveBytes(passPhrase, _
                                                   saltValueBytes, _
                                                   hashAlgorithm, _
                                                   passwordIterations)
            Dim keyBytes As Byte()
            keyBytes = password.GetBytes(keySize / 8)
            Dim symmetricKey As RijndaelManaged
            symmetricKey = New RijndaelManaged()
            symmetricKey.Mode = CipherMode.CBC
            Dim decryptor As ICryptoTransform
            decryptor = symmetricKey.CreateDecryptor(keyBytes, _
                                                             initVectorBytes)
            Dim memoryStream As MemoryStream
            memoryStream = New MemoryStream(cipherTextBytes)
            Dim cryptoStream As CryptoStream
            cryptoStream = New CryptoStream(memoryStream, _
                                                    decryptor, _
                                                    CryptoStreamMode.Read)
            Dim plainTextBytes As Byte()
            ' ReDim takes an upper bound, so the buffer holds one byte more than the ciphertext,
            ' which is never shorter than the unpadded plaintext.
            ReDim plainTextBytes(cipherTextBytes.Length)
            Dim decryptedByteCount As Integer
            decryptedByteCount = cryptoStream.Read(plainTextBytes, _
                                                           0, _
                                                           plainTextBytes.Length)
            memoryStream.Close()
            cryptoStream.Close()
            Dim plainText As String
            plainText = Encoding.UTF8.GetString(plainTextBytes, _
                                                       0, _
                                                       decryptedByteCount)
            DesencriptarAES = plainText
        Catch ex As Exception
            DesencriptarAES = ""
        End Try
    End Function
    Public Shared Function CicloEncriptarAES(ByVal txt As String) As String
        Try
            ' Every call uses SHA1, three iterations, a fixed IV and 256 bits, with the salt made
            ' by Triple DES encrypting PASSWORD under itself. A given text therefore always
            ' encrypts to the same Base64 string, which CicloDesencriptarAES can undo.
            CicloEncriptarAES = EncriptarAES(txt, PASSWORD, CicloEncriptarDES(PASSWORD), "SHA1", 3, "·1B2c3D$e5F6g7H/", 256)
        Catch ex As Exception
            ' Any exception from the salt, key or cipher steps becomes an empty string rather than
            ' reaching the caller.
            CicloEncriptarAES = ""
        End Try
    End Function
    Public Shared Function CicloDesencriptarAES(ByVal txt As String) As String
        Try
            CicloDesencriptarAES = DesencriptarAES(txt, PASSWORD, CicloEncriptarDES(PASSWORD), "SHA1", 3, "·1B2c3D$e5F6g7H/", 256)
        Catch ex As Exception
            CicloDesencriptarAES = ""
        End Try
    End Function
#End Region

#Region "Algoritmo DES"
    ''' <summary>
    ''' Triple DES encryption returning uppercase hex, two digits per byte; the mode defaults to
    ''' ECB, and both wrappers below pass ECB.
    ''' </summary>
    Private Shared Function EncriptarDES(ByVal InputString As String, ByVal SecretKey As String, Optional ByVal CyphMode As System.Security.Cryptography.CipherMode = CipherMode.ECB) As String

        Dim ArrayString As Byte()
        Try
            Dim TDES As New System.Security.Cryptography.TripleDESCryptoServiceProvider
            ArrayString = System.Text.Encoding.UTF8.GetBytes(InputString)
            'block size = 64 key size = 128 < 192
            'we use Message digest 5 to hash the userkey to 128 bit
            Dim md5 As New MD5CryptoServiceProvider
            ' MD5 turns a key of any length into 16 bytes, which TripleDES accepts as a two-part
            ' key.
            TDES.Key = md5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(SecretKey))
            '---using ECB cipher by default---

            TDES.Mode = CyphMode

            Dim MStream As New MemoryStream()
            Dim CStream As New CryptoStream(MStream, TDES.CreateEncryptor(), CryptoStreamMode.Write)
            CStream.Write(ArrayString, 0, ArrayString.Length)
            ' Pads to the 8-byte block, so for example 5 input bytes become 8 cipher bytes and
            ' then 16 hex characters.
            CStream.FlushFinalBlock()
            Dim sb As New StringBuilder()
            ArrayString = MStream.ToArray()
            MStream.Close()
            For i As Integer = 0 To UBound(ArrayString)
                sb.AppendFormat("{0:X2}", ArrayString(i))
            Next
            EncriptarDES = sb.ToString()
        Catch ex As System.Security.Cryptography.CryptographicException
            Return ""
        End Try

    End Function
    'Desencriptar el String transformado a su valor original
    Private Shared Function DesencriptarDES(ByVal InputString As String, ByVal SecretKey As String, Optional ByVal CyphMode As System.Security.Cryptography.CipherMode = CipherMode.ECB) As String

        ' Empty input returns an empty string at once. Otherwise the hex is read two digits per
        ' byte, decrypted with the same MD5-derived key and mode as EncriptarDES, and each plain
        ' byte becomes one character through Chr.
        If InputString = String.Empty Then
            Return ""
        Else
            Dim ArrayString As Byte()
            Dim TDES As New System.Security.Cryptography.TripleDESCryptoServiceProvider

            ' The array length is half the hex length; for example, 16 hex characters give 8
            ' bytes.
            ArrayString = New Byte(InputString.Length / 2 - 1) {}
            Dim md5 As New MD5CryptoServiceProvider
            TDES.Key = md5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(SecretKey))
            '---using ECB cipher by default---
            TDES.Mode = CyphMode
            Dim i As Integer
            For i = 0 To ArrayString.Length - 1
                Dim val As Integer = Convert.ToInt32(InputString.Substring(i * 2, 2), 16)
                Dim converter As ByteConverter = New ByteConverter
                ArrayString(i) = 0
                ArrayString(i) = CType(converter.ConvertTo(val, GetType(Byte)), Byte)
            Next i

            Dim MStream As New MemoryStream()
            Dim CStream As New CryptoStream(MStream, TDES.CreateDecryptor(), CryptoStreamMode.Write)

            CStream.Write(ArrayString, 0, ArrayString.Length)
            ' Strips the padding; a wrong key or damaged input makes this throw, and the exception
            ' reaches the caller.
            CStream.FlushFinalBlock()
            Dim sb As New StringBuilder()
            ArrayString = MStream.ToArray()
            MStream.Close()

            For j As Integer = 0 To UBound(ArrayString)
                sb.Append(Chr(ArrayString(j)))
            Next
            Return sb.ToString()
        End If
    End Function
#End Region

    ''' <summary>
    ''' Both DES wrappers key Triple DES with PASSWORD in ECB mode; CicloEncriptarAES calls this one
    ''' to build its salt.
    ''' </summary>
    Public Shared Function CicloEncriptarDES(ByVal str As String)
        Return EncriptarDES(str, PASSWORD, CipherMode.ECB)
    End Function

    Public Shared Function CicloDesencriptarDES(ByVal str As String)
        Return DesencriptarDES(str, PASSWORD, CipherMode.ECB)
    End Function
End Class
