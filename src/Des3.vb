Imports System.IO
Imports System.Security.Cryptography
''' <summary>
''' Encrypts and decrypts byte arrays with Triple DES in CBC mode with PKCS7 padding, using the
''' module's key and IV in both directions, so Des3DecodeCBC reverses Des3EncodeCBC exactly. Padding
''' makes the ciphertext a multiple of 8 bytes: a 3-byte input becomes 8 bytes, and an 8-byte input
''' becomes 16.
''' </summary>
Module Des3
    Dim key() As Byte = Convert.FromBase64String("REPLACEWITHYOURBASE64KEYPLACEHDR")
    Dim iv() As Byte = {1, 2, 3, 4, 5, 6, 7, 8}
    Public Function Des3EncodeCBC(ByVal data As Byte()) As Byte()
        Dim msEn = New MemoryStream
        Dim des = New TripleDESCryptoServiceProvider
        des.Mode = CipherMode.CBC
        des.Padding = PaddingMode.PKCS7

        ' 创建CryptoStream，用DES算法加密MemoryStream中的数据
        Dim cs As CryptoStream = New CryptoStream(msEn, des.CreateEncryptor(key, iv), CryptoStreamMode.Write)
        cs.Write(data, 0, data.Length)
        ' 完成DES加密过程（向MemoryStream中写入数据）
        cs.FlushFinalBlock()
        ' 关闭CryptoStream
        cs.Close()
        ' 关闭MemoryStream
        msEn.Close()
        ' 返回加密结果  
        Return msEn.ToArray()
    End Function
    Public Function Des3DecodeCBC(ByVal data As Byte()) As Byte()
        ' 初始化MemoryStream，存储待解密的数据
        Dim msDe = New MemoryStream(data)
        Dim des = New TripleDESCryptoServiceProvider
        des.Mode = CipherMode.CBC
        des.Padding = PaddingMode.PKCS7

        ' 创建CryptoStream，用DES算法解密MemoryStream中的数据
        Dim cs As CryptoStream = New CryptoStream(msDe, des.CreateDecryptor(key, iv), CryptoStreamMode.Read)
        ' Plaintext is never longer than the ciphertext, so this buffer of data.Length + 1 bytes
        ' always suffices.
        Dim dataOut(data.Length) As Byte
        Dim total As Integer = 0
        Dim n As Integer = cs.Read(dataOut, 0, dataOut.Length)
        Do While n > 0
            total += n
            n = cs.Read(dataOut, total, dataOut.Length - total)
        Loop
        ' Trims to the bytes actually read; for the 8-byte ciphertext of a 3-byte input, total is
        ' 3.
        ReDim Preserve dataOut(total - 1)
        Return dataOut
    End Function
End Module
