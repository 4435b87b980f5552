' STAND-IN LICENCE SERVER. The real licensing web service cannot be had, so this small console
' program stands in for it: it listens where the proxy's setting points
' (http://localhost:1201/Application.asmx; the first argument may give another port) and, as a
' licence server stand-in must, refuses every SOAP call with a fault that SoapExceptionHelper reads.
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.Xml
Imports LicensingUtility

Public Module LicenceServer

    Private Const ServiceNamespace As String = "http://licensing.example/"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Public Sub Main(ByVal args() As String)
        Dim port As Integer = 1201
        If args.Length > 0 Then port = CInt(args(0))
        Start(port)
        Console.WriteLine("Stand-in licence server at http://localhost:{0}/Application.asmx refuses every call; Ctrl+C stops it.", port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Listens on localhost at the port and answers each request on a background thread until the
    ''' returned listener is stopped.
    ''' </summary>
    Public Function Start(ByVal port As Integer) As HttpListener
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Dim worker As New Threading.Thread(Sub() Serve(listener))
        worker.IsBackground = True
        worker.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal listener As HttpListener)
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Exit While
            End Try
            Refuse(context)
        End While
    End Sub

    Private Sub Refuse(ByVal context As HttpListenerContext)
        Dim fault As SoapException
        Try
            Dim requestText As String = New IO.StreamReader(context.Request.InputStream).ReadToEnd()
            fault = FaultFor(context.Request.Headers("SOAPAction"), requestText)
        Catch ex As Exception
            fault = SoapExceptionHelper.GetCustomSoapException(Errors.ErrStr(Errors.WSCallErrorMsg, ex.Message), Errors.WSCallErrorNo)
        End Try
        Console.WriteLine("{0} {1}", New SoapExceptionHelper(fault).Number, fault.Message)

        Dim reply As New XmlDocument
        Dim envelope As XmlNode = reply.AppendChild(reply.CreateElement("soap", "Envelope", SoapNamespace))
        Dim replyBody As XmlNode = envelope.AppendChild(reply.CreateElement("soap", "Body", SoapNamespace))
        Dim faultNode As XmlNode = replyBody.AppendChild(reply.CreateElement("soap", "Fault", SoapNamespace))
        faultNode.AppendChild(reply.CreateElement("faultcode")).InnerText = "soap:" & fault.Code.Name
        faultNode.AppendChild(reply.CreateElement("faultstring")).InnerText = fault.Message
        faultNode.AppendChild(reply.ImportNode(fault.Detail, True))

        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(reply.OuterXml)
        context.Response.StatusCode = HttpStatusCode.InternalServerError
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' The refusal of one call: the serial it carries is not found, the parameters of an ...Enc
    ''' call are decrypted to find it, and a call without a serial is not allowed from here.
    ''' </summary>
    Public Function FaultFor(ByVal soapAction As String, ByVal body As String) As SoapException
        Dim method As String = soapAction.Trim(""""c).Substring(ServiceNamespace.Length)
        Dim request As New XmlDocument
        request.LoadXml(body)
        Dim names As New XmlNamespaceManager(request.NameTable)
        names.AddNamespace("ws", ServiceNamespace)
        Dim operation As XmlNode = request.SelectSingleNode("//ws:" & method, names)

        If method.EndsWith("Enc") Then
            Dim parameters As WSParameters
            Try
                parameters = WSParameters.Deserialize(operation("sParameters", ServiceNamespace).InnerText, True)
            Catch ex As Exception
                Return SoapExceptionHelper.GetCustomSoapException(Errors.ErrStr(Errors.WSCallErrorMsg, ex.Message), Errors.WSCallErrorNo)
            End Try
            Return SerialNotFound(parameters.SerialNumber)
        End If
        For Each parameter As XmlNode In operation.ChildNodes
            ' ActivateSimple names its parameters P1 to P6, in the order of Activate's.
            If parameter.LocalName.EndsWith("SerialNumber") OrElse (method = "ActivateSimple" AndAlso parameter.LocalName = "P1") Then
                Return SerialNotFound(parameter.InnerText)
            End If
        Next
        Return SoapExceptionHelper.GetCustomSoapException(Errors.RemoteCallNotAllowedMsg, Errors.RemoteCallNotAllowedNo)
    End Function

    Private Function SerialNotFound(ByVal serial As String) As SoapException
        Return SoapExceptionHelper.GetCustomSoapException(Errors.ErrStr(Errors.SerialNotFoundMsg, serial), Errors.SerialNotFoundNo)
    End Function

End Module
