Public Class clsEncryption
    Private mSEncryptionKey As String = "&%$Tg)[s"
    Private mIV As Byte()

    Public WriteOnly Property SEncryptionKey() As String
        'Access the W.O. is you want to 
        'override the default value of the private variable
        Set(ByVal value As String)
            mSEncryptionKey = value
        End Set

    End Property

    Public WriteOnly Property IV() As Byte()
        'Access the W.O. is you want to 
        'override the default value of the private variable
        Set(ByVal value As Byte())
            'Initialization vector
            mIV = value
        End Set
    End Property

    Public Sub New()
        'Initialization vector -- add whatever you want 
        mIV = New Byte() {35, &HFF, &H81, 9, &HAA, 61, &HCA, 193}
    End Sub

    Public Sub New(ByVal nEncryptionKey As String, ByVal nIV As Byte())
        'Initialize with custom values
        'Initialization vector -- add whatever you want 
        mIV = New Byte() {35, &HFF, &H81, 9, &HAA, 61, &HCA, 193}

        SEncryptionKey = nEncryptionKey
        IV = nIV
    End Sub

    Public Sub New(ByVal nEncryptionKey As String)
        'Initialize with custom encryption key
        'Initialization vector -- add whatever you want 
        mIV = New Byte() {35, &HFF, &H81, 9, &HAA, 61, &HCA, 193}

        SEncryptionKey = Left(Trim(nEncryptionKey) & mSEncryptionKey, 8)

    End Sub

    Public Function Decrypt(ByVal stringToDecrypt As String) As String
        Dim inputByteArray(stringToDecrypt.Length) As Byte
        Dim bKey() As Byte = New Byte() {}
        inputByteArray = Convert.FromBase64String(stringToDecrypt)
        Try
            bKey = System.Text.Encoding.UTF8.GetBytes(Left(mSEncryptionKey, 8))

            Dim myDESprovider As New System.Security.Cryptography.DESCryptoServiceProvider

            Dim myMemStream As New System.IO.MemoryStream

            Dim myDEScrypt As New System.Security.Cryptography.CryptoStream(myMemStream, myDESprovider.CreateDecryptor(bKey, mIV), System.Security.Cryptography.CryptoStreamMode.Write)

            myDEScrypt.Write(inputByteArray, 0, inputByteArray.Length)
            myDEScrypt.FlushFinalBlock()
            Decrypt = System.Text.Encoding.UTF8.GetString(myMemStream.ToArray())
        Catch ex As Exception
            Decrypt = ex.Message
        End Try
    End Function

    Public Function Encrypt(ByVal stringToEncrypt As String) As String
        Dim bKey() As Byte = New Byte() {}
        Try
            bKey = System.Text.Encoding.UTF8.GetBytes(Left(mSEncryptionKey, 8))

            Dim myDESprovider As New System.Security.Cryptography.DESCryptoServiceProvider
            Dim inputByteArray() As Byte = System.Text.Encoding.UTF8.GetBytes(stringToEncrypt)
            Dim myMemStream As New System.IO.MemoryStream
            Dim myDEScrypt As New System.Security.Cryptography.CryptoStream(myMemStream, myDESprovider.CreateEncryptor(bKey, mIV), System.Security.Cryptography.CryptoStreamMode.Write)

            myDEScrypt.Write(inputByteArray, 0, inputByteArray.Length)

            myDEScrypt.FlushFinalBlock()

            Encrypt = Convert.ToBase64String(myMemStream.ToArray())

        Catch ex As Exception
            Encrypt = ex.Message
        End Try
    End Function
End Class
