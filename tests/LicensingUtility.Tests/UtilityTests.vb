Imports System.Web.Services.Protocols
Imports LicensingUtility
Imports Xunit

Public Class UtilityTests

    <Fact>
    Public Sub ULCode_GivesHexCode_AndEmptyForMissingSerials()
        ' The code is expected to be 32 lower-case hex characters, and the same inputs must always
        ' give the same code.
        Dim code As String = Activation.ULCode("ABCD-1234-EFGH", "HDD-9876")
        Assert.Equal(32, code.Length)
        Assert.Matches("^[0-9a-f]+$", code)
        Assert.Equal(code, Activation.ULCode("ABCD-1234-EFGH", "HDD-9876"))
        ' The optional third argument changes the code.
        Assert.NotEqual(code, Activation.ULCode("ABCD-1234-EFGH", "HDD-9876", "secret"))
        ' An empty serial on either side gives an empty string instead of a code.
        Assert.Equal("", Activation.ULCode("", "HDD-9876"))
        Assert.Equal("", Activation.ULCode("ABCD-1234-EFGH", ""))
    End Sub

    <Fact>
    Public Sub Encryption_RoundTrips_AndWrongKeyGivesErrorText()
        ' The non-ASCII character checks that the text encoding survives encryption and
        ' decryption.
        Dim plain As String = "Serial ABCD-1234 on HDD 9876 ü"
        ' The constructor without arguments uses a built-in key, so two separate instances can
        ' decrypt each other's output.
        Dim defaultKey As New clsEncryption
        Dim cipher As String = defaultKey.Encrypt(plain)
        Assert.NotEqual(plain, cipher)
        Assert.Equal(plain, New clsEncryption().Decrypt(cipher))

        Dim ownKey As New clsEncryption("K3y!")
        Dim ownCipher As String = ownKey.Encrypt(plain)
        Assert.NotEqual(cipher, ownCipher)
        Assert.Equal(plain, New clsEncryption("K3y!").Decrypt(ownCipher))

        ' A wrong key is expected not to throw. It returns non-empty text that differs from the
        ' plain text.
        Dim wrong As String = New clsEncryption("Other#1").Decrypt(ownCipher)
        Assert.NotEqual(plain, wrong)
        Assert.False(String.IsNullOrEmpty(wrong))
    End Sub

    ''' <summary>
    ''' Every property gets a non-default value, including XML special characters, a negative number
    ''' and a time with seconds, so serialization has to escape and keep all of them.
    ''' </summary>
    Private Shared Function FilledParameters() As WSParameters
        Dim p As New WSParameters
        p.AccountIdentifier = "acc" : p.AuthID = "auth" : p.ClientEmail = "a@b.example"
        p.ClientName = "Client & <Name>" : p.ClientID = "C1" : p.Destination = "dest"
        p.ForceNewClient = True : p.HDDSerial = "HDD-1" : p.Message = "msg" : p.NSpend = -3
        p.NUsages = 7 : p.Password = "pw" : p.ProgramSource = "src" : p.ReturnEmail = "r@b.example"
        p.SerialNumber = "SER-1" : p.Subject = "subj" : p.TransactionID = 42 : p.SerialCount = 5
        p.ProductID = "P1" : p.PackageType = "std" : p.ExpiryDate = New DateTime(2027, 3, 4, 5, 6, 7)
        p.Featuers = 9 : p.Reseller = "res" : p.MaxActivations = 2 : p.AllocatedTo = "alloc"
        p.IPAddress = "ip" : p.MachineName = "machine" : p.LogonName = "logon"
        Return p
    End Function

    Private Shared Function FilledResponse() As WSResponse
        Dim r As New WSResponse
        r.ActivationCode = "act" : r.ClientCreditLicenses = 3 : r.ClientCreditSMS = 4
        r.ClientEmail = "a@b.example" : r.ClientName = "name" : r.ClientID = "C2" : r.ErrorCode = 5000
        r.ErrorMessage = "err" : r.BooleanResult = True : r.IntegerResult = -8 : r.StringResult = "str"
        r.PackageType = "pt" : r.ProdID = "pid" : r.ProdName = "pname" : r.ProdCurrVersion = "10.0"
        r.ProdCurrVersionNotes = "notes" : r.ProdCurrVersionDate = "2026-01-01" : r.TransactionID = 77
        r.PaymentGatewayBaseURL = "http://pay.example/"
        Return r
    End Function

    ''' <summary>
    ''' Each public property is compared through reflection, so a property that serialization drops
    ''' fails here.
    ''' </summary>
    Private Shared Sub AssertSameProperties(ByVal expected As Object, ByVal actual As Object)
        For Each prop As System.Reflection.PropertyInfo In expected.GetType.GetProperties
            Assert.Equal(prop.GetValue(expected, Nothing), prop.GetValue(actual, Nothing))
        Next
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Records_RoundTripEveryProperty(ByVal asEncrypted As Boolean)
        Dim p As WSParameters = FilledParameters()
        Dim pText As String = p.Serialize(asEncrypted)
        ' Encrypted output must not expose element names, while plain output must contain them.
        Assert.Equal(asEncrypted, Not pText.Contains("<SerialNumber>"))
        AssertSameProperties(p, WSParameters.Deserialize(pText, asEncrypted))

        Dim r As WSResponse = FilledResponse()
        AssertSameProperties(r, WSResponse.Deserialize(r.Serialize(asEncrypted), asEncrypted))
    End Sub

    <Fact>
    Public Sub Compress_ThenDecompress_GivesOriginalText()
        ' The 5000 repeated characters make sure the packed form is shorter than the input. The
        ' non-ASCII tail checks the text encoding.
        Dim text As String = New String("a"c, 5000) & FilledParameters().Serialize() & " äöü €"
        Dim packed As String = WSParameters.Compress(text)
        Assert.True(packed.Length < text.Length)
        Assert.Equal(text, WSParameters.Decompress(packed))
        ' Input that does not decompress returns an error text instead of throwing.
        Assert.StartsWith("Error while decompressing data:", WSParameters.Decompress("bm90IGd6aXA="))
    End Sub

    <Fact>
    Public Sub ToString_ListsMembersAsNameValue()
        Dim p As New WSParameters
        p.SerialNumber = "SER-1" : p.NUsages = 7
        Dim parts As New List(Of String)(p.ToString().Split(";"c))
        ' ToString gives one name=value part per public property, joined by semicolons, and lists
        ' default values too.
        Assert.Equal(GetType(WSParameters).GetProperties.Length, parts.Count)
        Assert.Contains("SerialNumber=SER-1", parts)
        Assert.Contains("NUsages=7", parts)
        Assert.Contains("ForceNewClient=False", parts)

        Dim r As New WSResponse
        r.ErrorCode = 5000
        Assert.Contains("ErrorCode=5000", r.ToString().Split(";"c))
    End Sub

    <Fact>
    Public Sub SoapFaults_EveryOverloadReadsBack()
        Dim inner As New Exception("inner")
        ' With this overload, the fault code is expected to be Server, and the actor and inner
        ' exception are kept.
        Dim full As SoapException = SoapExceptionHelper.GetCustomSoapException("m1", 5000, inner, "actor")
        Assert.Equal("actor", full.Actor)
        Assert.Same(inner, full.InnerException)
        Assert.Equal(SoapException.ServerFaultCode, full.Code)
        Dim h As New SoapExceptionHelper(full)
        Assert.Equal("m1", h.Message)
        Assert.Equal(5000, h.Number)
        Assert.Same(full, h.Exception)

        Dim withInner As SoapException = SoapExceptionHelper.GetCustomSoapException("m2", 5001, inner)
        Assert.Same(inner, withInner.InnerException)
        Assert.Equal(5001, New SoapExceptionHelper(withInner).Number)
        Assert.Equal("m3", New SoapExceptionHelper(SoapExceptionHelper.GetCustomSoapException("m3", 5002)).Message)
        Dim noNumber As New SoapExceptionHelper(SoapExceptionHelper.GetCustomSoapException("m4", inner))
        Assert.Equal("m4", noNumber.Message)
        ' The overloads that take no number read back as 0.
        Assert.Equal(0, noNumber.Number)
        Assert.Equal(0, New SoapExceptionHelper(SoapExceptionHelper.GetCustomSoapException("m5")).Number)

        ' A SoapException without a detail element reads back as an empty message and 0 instead of
        ' failing.
        Dim plain As New SoapExceptionHelper(New SoapException("no detail", SoapException.ClientFaultCode))
        Assert.Equal("", plain.Message)
        Assert.Equal(0, plain.Number)

        ' A detail element that is present but empty gives the same result.
        Dim emptyDetail As New SoapExceptionHelper(New SoapException("generic", SoapException.ServerFaultCode, "", New Xml.XmlDocument().CreateElement("detail")))
        Assert.Equal("", emptyDetail.Message)
        Assert.Equal(0, emptyDetail.Number)
    End Sub

    <Fact>
    Public Sub ErrorTexts_FormatAndAppend()
        ' ErrStr fills the template's placeholders in order. With no arguments, it returns the
        ' template unchanged.
        Assert.Equal("Serial number S-1 was revoked on today", Errors.ErrStr(Errors.SerialRevokedMsg, "S-1", "today"))
        Assert.Equal(Errors.ActNoActivationsLeftMsg, Errors.ErrStr(Errors.ActNoActivationsLeftMsg))
        ' AppendErrorString formats the template and appends it, followed by CRLF, to the existing
        ' text.
        Dim log As String = Errors.AppendErrorString("first" & vbCrLf, Errors.SerialNotFoundMsg, "S-2")
        Assert.Equal("first" & vbCrLf & "Serial number S-2 was not found in the database" & vbCrLf, log)
    End Sub
End Class
