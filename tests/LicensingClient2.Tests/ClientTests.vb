Imports System.Net
Imports System.Web.Services.Protocols
Imports LicensingClient2.LicensingWS
Imports LicensingUtility
Imports Xunit

''' <summary>
''' The proxy as a caller uses it, against the stand-in licence server on a free port.
''' </summary>
Public Class ClientTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own listener on its own port, plus a fresh proxy pointed at it.
    ''' </summary>
    Private ReadOnly _server As HttpListener
    Private ReadOnly _service As New Application

    Public Sub New()
        ' Binding to port 0 lets the system choose an unused port. It is read and then released,
        ' so the server can bind to it.
        Dim port As Integer = FreePort()
        _server = LicenceServer.LicenceServer.Start(port)
        _service.Url = "http://localhost:" & port & "/Application.asmx"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Close()
    End Sub

    Private Shared Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' The call must throw SoapException. The helper wraps it so that the number and message can be
    ''' read from the fault detail.
    ''' </summary>
    Private Shared Function Refusal(ByVal webCall As Action) As SoapExceptionHelper
        Return New SoapExceptionHelper(Assert.Throws(Of SoapException)(webCall))
    End Function

    <Fact>
    Public Sub CallWithSerial_IsRefusedNamingTheSerial()
        ' The server is expected to know no serials, so every call that carries one is refused
        ' with SerialNotFound, and the serial is quoted in the message.
        Dim refused As SoapExceptionHelper = Refusal(Sub() _service.IsRegistered2("SER-42", "HDD-1", "P1"))
        Assert.Equal(Errors.SerialNotFoundNo, refused.Number)
        Assert.Equal("Serial number SER-42 was not found in the database", refused.Message)
        Assert.Equal(Errors.SerialNotFoundNo, Refusal(Sub() _service.GetNumberOfActivations("SER-43")).Number)
        Assert.Contains("SER-44", Refusal(Sub() _service.CreateNewTransaction("SER-44", "P", "H", "I", "M", "L")).Message)
    End Sub

    <Fact>
    Public Sub EncryptedCall_CarriesSerializedParameters()
        Dim parameters As New WSParameters
        parameters.SerialNumber = "ENC-7"
        ' Serialize(True) produces the encrypted text that the Enc methods take. The server
        ' decrypts it and still reaches the serial lookup.
        Dim refused As SoapExceptionHelper = Refusal(Sub() _service.IsRegistered2Enc(parameters.Serialize(True)))
        Assert.Equal(Errors.SerialNotFoundNo, refused.Number)
        Assert.Contains("ENC-7", refused.Message)

        ' Plain text sent to an Enc method cannot be decrypted, so the failure is WSCallError
        ' rather than SerialNotFound.
        Dim garbled As SoapExceptionHelper = Refusal(Sub() _service.ActivateEnc(parameters.Serialize(False)))
        Assert.Equal(Errors.WSCallErrorNo, garbled.Number)
    End Sub

    <Fact>
    Public Sub CallWithoutSerial_IsNotAllowed()
        ' A call without any serial is refused before any lookup, with the fixed
        ' RemoteCallNotAllowed text.
        Dim refused As SoapExceptionHelper = Refusal(Sub() _service.GetWSVersion())
        Assert.Equal(Errors.RemoteCallNotAllowedNo, refused.Number)
        Assert.Equal(Errors.RemoteCallNotAllowedMsg, refused.Message)
    End Sub

    <Fact>
    Public Sub AsyncCall_RaisesCompletedWithTheFault()
        ' The completion event may be raised on another thread. The reset event lets the test wait
        ' for it, for up to 20 seconds.
        Dim done As New Threading.ManualResetEvent(False)
        Dim args As GetNumberOfActivationsCompletedEventArgs = Nothing
        AddHandler _service.GetNumberOfActivationsCompleted,
            Sub(sender As Object, e As GetNumberOfActivationsCompletedEventArgs)
                args = e
                done.Set()
            End Sub
        ' This object identifies the call and is expected back as UserState.
        Dim state As New Object
        _service.GetNumberOfActivationsAsync("ASYNC-1", state)
        Assert.True(done.WaitOne(20000))
        Assert.Same(state, args.UserState)
        Assert.False(args.Cancelled)
        Dim refused As New SoapExceptionHelper(Assert.IsType(Of SoapException)(args.Error))
        Assert.Contains("ASYNC-1", refused.Message)
        ' Reading Result from a faulted call throws TargetInvocationException, with Error as its
        ' inner exception.
        Dim reading As Reflection.TargetInvocationException = Assert.Throws(Of Reflection.TargetInvocationException)(Function() args.Result)
        Assert.Same(args.Error, reading.InnerException)
    End Sub

    <Fact>
    Public Sub CancelAsync_EndsAPendingCallAsCancelled()
        ' A listener that accepts and never answers keeps the call pending.
        Dim silent As New Sockets.TcpListener(IPAddress.Loopback, 0)
        ' The listener accepts connections but never responds, so the request stays pending until
        ' it is cancelled.
        silent.Start()
        Try
            _service.Url = "http://localhost:" & CType(silent.LocalEndpoint, IPEndPoint).Port & "/Application.asmx"
            Dim done As New Threading.ManualResetEvent(False)
            Dim args As IsRegistered2CompletedEventArgs = Nothing
            AddHandler _service.IsRegistered2Completed,
                Sub(sender As Object, e As IsRegistered2CompletedEventArgs)
                    args = e
                    done.Set()
                End Sub
            Dim state As New Object
            _service.IsRegistered2Async("SER-9", "HDD", "P", state)
            ' The pause gives the request time to start before it is cancelled.
            Threading.Thread.Sleep(300)
            ' CancelAsync identifies the call by the same state object that was passed to
            ' IsRegistered2Async.
            _service.CancelAsync(state)
            Assert.True(done.WaitOne(20000))
            Assert.True(args.Cancelled)
            Assert.Same(state, args.UserState)
        Finally
            ' The listener is stopped even when an assertion fails.
            silent.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Url_And_UseDefaultCredentials_FollowTheRules()
        Dim fromSetting As New Application
        Assert.Equal("http://localhost:1201/Application.asmx", fromSetting.Url)
        Assert.True(fromSetting.UseDefaultCredentials)
        ' While UseDefaultCredentials has not been set explicitly, the URL decides it: localhost
        ' with an explicit port keeps True, and another host gives False.
        fromSetting.Url = "http://localhost:9090/Application.asmx"
        Assert.True(fromSetting.UseDefaultCredentials)
        fromSetting.Url = "http://licensing.example/Application.asmx"
        Assert.False(fromSetting.UseDefaultCredentials)

        Dim pinned As New Application
        ' Setting the property explicitly pins it, so a later URL change leaves it True.
        pinned.UseDefaultCredentials = True
        pinned.Url = "http://licensing.example/Application.asmx"
        Assert.True(pinned.UseDefaultCredentials)

        Dim lowPort As New Application
        lowPort.Url = "http://localhost/Application.asmx"
        ' localhost without an explicit port also gives False.
        Assert.False(lowPort.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub LicensingException_CarriesDetailsThroughItsInterface()
        ' This is a three-level chain, so GetInnerExceptionMessage has two messages below the
        ' outer one.
        Dim cause As New InvalidOperationException("outer", New ArgumentException("middle", New Exception("inner")))
        Dim carried As ILicensingException = New LicensingException
        carried.FunctionName = "IsRegistered2"
        carried.Message = cause.Message
        carried.Source = "LicensingClient2"
        carried.StackTrace = "at IsRegistered2"
        ' The expected result joins the messages of every exception below the outer one with CRLF,
        ' leaving out the outer message. An exception with no inner exception gives an empty
        ' string.
        carried.InnerExceptionMessage = LicensingException.GetInnerExceptionMessage(cause)

        Assert.Equal("IsRegistered2", carried.FunctionName)
        Assert.Equal("outer", carried.Message)
        Assert.Equal("LicensingClient2", carried.Source)
        Assert.Equal("at IsRegistered2", carried.StackTrace)
        Assert.Equal("middle" & vbCrLf & "inner", carried.InnerExceptionMessage)
        Assert.Equal("", LicensingException.GetInnerExceptionMessage(New Exception("alone")))
    End Sub
End Class
