Imports System.Security.Cryptography
Imports System.IO
Imports System.Text
Friend Class ManageEncryption

    ''' <summary>
    ''' Replaced on each call with the UTF-8 bytes of the first 8 characters of the key text.
    ''' </summary>
    Dim key() As Byte = {}
    ''' <summary>
    ''' Fixed IV shared by both methods, so text decrypts only with the same IV and the same key
    ''' text.
    ''' </summary>
    Dim IV() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}

    ''' <summary>
    ''' Reverses EncryptData. The Base64 text is decoded, passed through a DES decryptor into memory
    ''' and read back as UTF-8. On any failure the exception message is returned in place of plain
    ''' text, so callers must tell the two apart.
    ''' </summary>
    Public Function DeCryptData(ByVal stringToDecrypt As String, ByVal sEncryptionKey As String) As String
        Dim inputByteArray(stringToDecrypt.Length) As Byte
        Try
            key = System.Text.Encoding.UTF8.GetBytes(Left(sEncryptionKey, 8))
            Dim cs As CryptoStream
            Dim des As New DESCryptoServiceProvider
            inputByteArray = Convert.FromBase64String(stringToDecrypt)
            Dim encoding As System.Text.Encoding
            Dim ms As New MemoryStream()
            cs = New CryptoStream(ms, des.CreateDecryptor(key, IV), CryptoStreamMode.Write)
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            ' Flushes the final block; without this call the last bytes of the output would be
            ' missing.
            cs.FlushFinalBlock()
            encoding = System.Text.Encoding.UTF8
            Return encoding.GetString(ms.ToArray())
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Mirrors DeCryptData. The output is Base64 so it can be stored as text, and an error also
    ''' comes back as the message string.
    ''' </summary>
    Public Function EncryptData(ByVal stringToEncrypt As String, ByVal SEncryptionKey As String) As String
        Try
            key = System.Text.Encoding.UTF8.GetBytes(Left(SEncryptionKey, 8))
            Dim cs As CryptoStream
            Dim des As New DESCryptoServiceProvider()
            Dim inputByteArray() As Byte = Encoding.UTF8.GetBytes(stringToEncrypt)
            Dim ms As New MemoryStream
            cs = New CryptoStream(ms, des.CreateEncryptor(key, IV), CryptoStreamMode.Write)
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            cs.FlushFinalBlock()
            Return Convert.ToBase64String(ms.ToArray())
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

End Class
