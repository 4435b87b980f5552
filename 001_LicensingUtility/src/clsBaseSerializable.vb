''' <summary>
''' Gives a derived type XML serialization plus string compression helpers. Serialize writes the
''' instance through an XmlSerializer built for T and can then encrypt the XML with a default
''' clsEncryption. The shared Deserialize decrypts first when asked, then parses the text back into
''' a T. The asEncrypted flag must therefore match on both sides. T must be the deriving type
''' itself, or serializing Me fails. Compress and Decompress convert text to and from Base64-encoded
''' GZip data and return an error text instead of throwing.
''' </summary>
Public Class clsBaseSerializable(Of T)


    Public Function Serialize(Optional ByVal asEncrypted As Boolean = False) As String
        'serializes this as Xml
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(T))
        Dim mStrm As New System.IO.MemoryStream
        serializer.Serialize(mStrm, Me)
        ' Rewinds the stream before reading it back; without this, ReadToEnd would start at the
        ' end and return an empty string.
        mStrm.Seek(0, IO.SeekOrigin.Begin)
        Dim mReader As New IO.StreamReader(mStrm)
        Serialize = mReader.ReadToEnd
        mReader.Close()
        If asEncrypted Then
            Dim myEncry As New clsEncryption
            Serialize = myEncry.Encrypt(Serialize)
        End If
    End Function

    Public Shared Function Deserialize(ByVal strSerialized As String, Optional ByVal asEncrypted As Boolean = False) As T
        'decrypts first if needed, then deserializes.
        Dim serializer As System.Xml.Serialization.XmlSerializer
        Dim mStrm As System.IO.MemoryStream
        Dim mWriter As System.IO.StreamWriter
        Dim sUnencrypted As String
        sUnencrypted = strSerialized
        If asEncrypted Then
            Dim myEncry As New clsEncryption
            sUnencrypted = myEncry.Decrypt(strSerialized)
        End If
        serializer = New System.Xml.Serialization.XmlSerializer(GetType(T))
        mStrm = New System.IO.MemoryStream
        mWriter = New System.IO.StreamWriter(mStrm)
        ' Flush pushes the buffered text into the memory stream before the rewind, otherwise the
        ' serializer would see no data. WriteLine also appends a line break after the XML.
        mWriter.WriteLine(sUnencrypted)
        mWriter.Flush()
        mStrm.Seek(0, IO.SeekOrigin.Begin)
        Dim myReturn As T
        myReturn = serializer.Deserialize(mStrm)

        mWriter.Close()

        Return myReturn
    End Function

    Public Shared Function Compress(ByVal inData As String) As String
        Dim encoding As New System.Text.UTF8Encoding()
        Dim bytes() As Byte = encoding.GetBytes(inData)

        Dim outBytes() As Byte
        Dim outMemoryStream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Dim outData As String
        Try
            ' leaveOpen True keeps outMemoryStream readable after the GZip stream is closed.
            ' Closing it first is what writes the final compressed block.
            Dim compressedzipStream As System.IO.Compression.GZipStream = New System.IO.Compression.GZipStream(outMemoryStream, System.IO.Compression.CompressionMode.Compress, True)
            compressedzipStream.Write(bytes, 0, bytes.Length)
            compressedzipStream.Close()
            outMemoryStream.Position = 0
            ' The upper bound is length minus one, so a 40-byte stream gives indexes 0 to 39.
            ReDim outBytes(CInt(outMemoryStream.Length - 1))
            outMemoryStream.Read(outBytes, 0, CInt(outMemoryStream.Length))
            outData = Convert.ToBase64String(outBytes)
        Catch ex As Exception
            outData = "Error: " & ex.Message
        End Try

        Compress = outData
    End Function

    Public Shared Function Decompress(ByVal inData As String) As String
        Dim encoding As New System.Text.UTF8Encoding()
        Dim inMemoryStream As System.IO.MemoryStream
        Dim sDecompress As String
        Dim uncompressedBytes() As Byte
        sDecompress = ""
        Try
            inMemoryStream = New System.IO.MemoryStream(Convert.FromBase64String(inData))
            ' Starts from a guess of five times the compressed size, e.g. 200 bytes gives upper
            ' bound 1000. _ReadStreamToByteArray grows the array if the data is larger.
            ReDim uncompressedBytes(CType(inMemoryStream.Length * 5, Int32))

            Dim compressedzipStream As System.IO.Compression.GZipStream = New System.IO.Compression.GZipStream(inMemoryStream, System.IO.Compression.CompressionMode.Decompress, True)
            Dim totalCount As Integer = _ReadStreamToByteArray(compressedzipStream, uncompressedBytes)
            compressedzipStream.Close()
            ' Only the first totalCount bytes are decoded, so the unused tail of the array is
            ' ignored.
            sDecompress = encoding.GetString(uncompressedBytes, 0, totalCount)
        Catch ex As Exception
            sDecompress = "Error while decompressing data: " & ex.Message
        End Try
        Decompress = sDecompress
    End Function

    Private Shared Function _ReadStreamToByteArray(ByVal inStream As IO.Stream, ByRef outArray() As Byte) As Integer
        Dim totalCount As Integer = 0
        While True
            ' Grows the array before each read so 100 more bytes always fit. For example, a length
            ' of 1001 with totalCount 950 becomes a length of 2103.
            If totalCount + 100 > outArray.Length Then ReDim Preserve outArray(outArray.Length * 2 + 100)
            Dim bytesRead As Integer = inStream.Read(outArray, totalCount, 100)
            ' A read returning 0 marks the end of the decompressed stream.
            If bytesRead = 0 Then
                Exit While
            Else
                totalCount += bytesRead
            End If
        End While
        Return totalCount
    End Function

    ''' <summary>
    ''' Overloads hides Object.ToString by signature instead of overriding it, so this version runs
    ''' only when the call goes through this class or a derived type.
    ''' </summary>
    Public Overloads Function ToString() As String
        Dim properties() As System.Reflection.PropertyInfo = Me.GetType.GetProperties
        Dim i As Int32
        Dim sReturn As String = ""

        For i = 0 To properties.Length - 1
            sReturn += ";" & properties(i).Name & "=" & properties(i).GetValue(Me, Nothing)

        Next
        ' Drops the leading separator, e.g. ";A=1;B=x" becomes "A=1;B=x".
        If sReturn <> "" Then sReturn = sReturn.Substring(1)
        ToString = sReturn
    End Function
End Class
