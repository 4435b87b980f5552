' Example of the two libraries: an unlock code, then calls to the licence service at the URL of
' LicensingClient2's setting. Usage: LicensingExample.exe <serial> <HDD serial>
Imports System.Web.Services.Protocols
Imports LicensingUtility

Module LicensingExample

    Sub Main(ByVal args() As String)
        ' args(0) and args(1) are read without a length check, so fewer than two arguments end the
        ' program with IndexOutOfRangeException.
        Dim serial As String = args(0)
        Dim hddSerial As String = args(1)
        Console.WriteLine("Unlock code: " & Activation.ULCode(serial, hddSerial))

        Dim service As New LicensingClient2.LicensingWS.Application
        Console.WriteLine("Service: " & service.Url)
        Try
            Console.WriteLine("IsRegistered2: " & service.IsRegistered2(serial, hddSerial, "1"))
        Catch ex As SoapException
            ' A refusal arrives as a SoapException; it is printed and the example goes on to the
            ' next call.
            PrintRefusal("IsRegistered2", ex)
        End Try

        Dim parameters As New WSParameters
        parameters.SerialNumber = serial
        parameters.HDDSerial = hddSerial
        Try
            Console.WriteLine("IsRegistered2Enc: " & service.IsRegistered2Enc(parameters.Serialize(True)))
        Catch ex As SoapException
            PrintRefusal("IsRegistered2Enc", ex)
        End Try

        ' Keeps Main from returning before the async reply, because the completion handler may run
        ' on another thread after Main would otherwise end.
        Dim done As New Threading.ManualResetEvent(False)
        AddHandler service.IsRegistered2Completed,
            Sub(sender As Object, e As LicensingClient2.LicensingWS.IsRegistered2CompletedEventArgs)
                If e.Error Is Nothing Then
                    Console.WriteLine("IsRegistered2Async: " & e.Result)
                Else
                    PrintRefusal("IsRegistered2Async", CType(e.Error, SoapException))
                End If
                ' Set after either branch so that WaitOne below returns.
                done.Set()
            End Sub
        service.IsRegistered2Async(serial, hddSerial, "1")
        done.WaitOne()
    End Sub

    Private Sub PrintRefusal(ByVal method As String, ByVal ex As SoapException)
        ' Number and Message come from SoapExceptionHelper, which the licence server module also
        ' uses to build its faults.
        Dim refusal As New SoapExceptionHelper(ex)
        Console.WriteLine("{0} refused: {1} {2}", method, refusal.Number, refusal.Message)
    End Sub

End Module
