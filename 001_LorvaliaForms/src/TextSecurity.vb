Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts and decrypts text with Triple DES, turning UTF-16 bytes into Base64 and back. The
''' constructor derives the key from an SHA-1 hash of the passphrase. The IV comes from a fixed
''' input and is the same for every instance, so equal passphrases and inputs always give equal
''' ciphertext.
''' </summary>
Public Class TextSecurity

    Private TripleDes As New Security.Cryptography.TripleDESCryptoServiceProvider
    Private Function TruncateHash(ByVal key As String,
                                  ByVal length As Integer) As Byte()        ' 加密私钥，字符串截断
        Dim CreateHash As New SHA1CryptoServiceProvider
        ' Convert the secret key to a byte array.
        Dim desKey() As Byte = System.Text.Encoding.Unicode.GetBytes(key)

        ' Use the hash value to generate the key.
        Dim Hash() As Byte = CreateHash.ComputeHash(desKey)

        ' SHA-1 gives 20 bytes, so ReDim Preserve pads the 24-byte key with zero bytes and cuts
        ' the IV down to 8 bytes.
        ReDim Preserve Hash(length - 1)
        Return Hash
    End Function

    Sub New(key As String)
        ' Initialize the crypto provider.
        TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
    End Sub

    Public Function EncryptText(ByVal TextInput As String) As String       ' 加密函数
        ' Empty input returns a fixed message instead of ciphertext, which callers cannot tell
        ' apart from real output by type.
        If TextInput = "" Then Return "字符串不能为空"
        Dim plaintextBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(TextInput)  '由字符串转换为字节数组


        Dim ms As New System.IO.MemoryStream          ' 初始化内存流对象
        Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(),
                                          CryptoStreamMode.Write)             ' 初始化加密流
        encStream.Write(plaintextBytes, 0, plaintextBytes.Length)       ' 写密文
        encStream.FlushFinalBlock()                                           ' 清空缓冲区
        Return Convert.ToBase64String(ms.ToArray)       ' 将加密后的 ms 重新转换为字符串
    End Function

    Public Function DecryptText(ByVal PwdInput As String) As String     ' 解密函数

        If PwdInput = "" Then Return "字符串不能为空"
        ' This conversion runs outside the Try, so text that is not Base64 throws to the caller,
        ' while a wrong key or bad padding returns the message below.
        Dim encryptedBytes As Byte() = Convert.FromBase64String(PwdInput)  ' Super Important
        Dim ms As New System.IO.MemoryStream
        Try
            Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(),
                                              CryptoStreamMode.Write)
            decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
            decStream.FlushFinalBlock()
            ' Decoding must use Unicode to match the encoding used in EncryptText.
            Return System.Text.Encoding.Unicode.GetString(ms.ToArray())         ' Super Important
        Catch ex As Exception
            Return "解密的字符串格式不正确"
        End Try

    End Function


End Class
