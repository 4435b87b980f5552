Namespace LicensingWS

    ''' <summary>
    ''' The completion data of an Async call of Application: the reply in Result, or the fault in
    ''' Error, or Cancelled after CancelAsync. Reading Result of a failed or cancelled call throws
    ''' the error.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class ApplicationCompletedEventArgs(Of TResult)
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply values of the finished call, in reply order; only element 0 is ever read, by
        ''' Result. The constructor keeps the caller's array itself, so later changes to that array
        ''' show through Result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly creates these args; outside code, such as the
        ''' example, only receives them in completion handlers. The base keeps exception, cancelled
        ''' and userState for Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing is checked here: a Nothing or empty array is accepted and only fails when
            ' Result is read.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Each subclass below fixes TResult, so a handler gets a String or an Integer without a
        ''' cast of its own.
        ''' </summary>
        Public ReadOnly Property Result() As TResult
            Get
                ' Must run before the read. When Error is set it throws a
                ' TargetInvocationException with Error as the inner exception, and after a cancel
                ' it throws InvalidOperationException. A handler should therefore test Error and
                ' Cancelled first, as the example's handler tests Error.
                Me.RaiseExceptionIfNecessary
                ' A Nothing results array throws NullReferenceException here and an empty one
                ' throws IndexOutOfRangeException, even when the call succeeded.
                Return CType(Me.results(0),TResult)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The example adds a lambda of this shape to the service's IsRegistered2Completed event and
    ''' reads e.Result only when e.Error is Nothing.
    ''' </summary>
    Public Delegate Sub IsRegistered2CompletedEventHandler(ByVal sender As Object, ByVal e As IsRegistered2CompletedEventArgs)

    ''' <summary>
    ''' Like every String-typed class here, it derives from ApplicationCompletedEventArgs(Of
    ''' String), so a helper that takes that base can read Result for any of them, though the
    ''' classes do not convert to one another.
    ''' </summary>
    Public Class IsRegistered2CompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        ''' <summary>
        ''' Only forwards to the base; no subclass adds state, so all behaviour lives in
        ''' ApplicationCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Its args match IsRegistered2's in type and rules, yet they are a distinct class; a method
    ''' whose e is ApplicationCompletedEventArgs(Of String) can serve both delegates through VB's
    ''' relaxed delegate conversion.
    ''' </summary>
    Public Delegate Sub IsRegisteredCompletedEventHandler(ByVal sender As Object, ByVal e As IsRegisteredCompletedEventArgs)

    Public Class IsRegisteredCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' ActivateSimple is one of five operations here without an Enc args class; its Result is a
    ''' String and throws on a failed or cancelled call.
    ''' </summary>
    Public Delegate Sub ActivateSimpleCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateSimpleCompletedEventArgs)

    Public Class ActivateSimpleCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Activate2EncCompletedEventArgs further down is a separate type, so a handler written for
    ''' this delegate cannot take Enc completions unless it is written against the shared base.
    ''' </summary>
    Public Delegate Sub Activate2CompletedEventHandler(ByVal sender As Object, ByVal e As Activate2CompletedEventArgs)

    Public Class Activate2CompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; Activate's Enc counterpart is ActivateEncCompletedEventArgs, which has
    ''' the same Result type.
    ''' </summary>
    Public Delegate Sub ActivateCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateCompletedEventArgs)

    Public Class ActivateCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' The only delegate here whose args carry an Integer Result.
    ''' </summary>
    Public Delegate Sub GetNumberOfActivationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfActivationsCompletedEventArgs)

    ''' <summary>
    ''' Fixes TResult to Integer, while GetNumberOfActivationsEncCompletedEventArgs fixes it to
    ''' String, so code that moves between the two must convert the count itself.
    ''' </summary>
    Public Class GetNumberOfActivationsCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of Integer)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; when Error is set, reading Result throws rather than returning Nothing.
    ''' </summary>
    Public Delegate Sub LicenseSpendCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseSpendCompletedEventArgs)

    Public Class LicenseSpendCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Cancelled True here comes from stopping the call itself, not from the operation's own
    ''' result, and Result then throws.
    ''' </summary>
    Public Delegate Sub CancelActivationCompletedEventHandler(ByVal sender As Object, ByVal e As CancelActivationCompletedEventArgs)

    Public Class CancelActivationCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; GetLatestVersionInfoEnc has its own args class of the same Result type.
    ''' </summary>
    Public Delegate Sub GetLatestVersionInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetLatestVersionInfoCompletedEventArgs)

    Public Class GetLatestVersionInfoCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' The same String Result and throw-on-failure rule as the other String-typed args.
    ''' </summary>
    Public Delegate Sub SendSMSCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSCompletedEventArgs)

    Public Class SendSMSCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; SendFeedbackEnc completions arrive in a separate class.
    ''' </summary>
    Public Delegate Sub SendFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As SendFeedbackCompletedEventArgs)

    Public Class SendFeedbackCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; AddUpdateEventEnc has a matching args class further down.
    ''' </summary>
    Public Delegate Sub AddUpdateEventCompletedEventHandler(ByVal sender As Object, ByVal e As AddUpdateEventCompletedEventArgs)

    Public Class AddUpdateEventCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' No Enc counterpart exists for this operation; Result is a String.
    ''' </summary>
    Public Delegate Sub UpdateLastUsedTimestampCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLastUsedTimestampCompletedEventArgs)

    Public Class UpdateLastUsedTimestampCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; GetClientDetailsEnc completions use their own class of the same Result
    ''' type.
    ''' </summary>
    Public Delegate Sub GetClientDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetClientDetailsCompletedEventArgs)

    Public Class GetClientDetailsCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String and is only safe to read once Error is Nothing and Cancelled is False.
    ''' </summary>
    Public Delegate Sub IncrementUsageCompletedEventHandler(ByVal sender As Object, ByVal e As IncrementUsageCompletedEventArgs)

    Public Class IncrementUsageCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; GetTransactionResultsEnc has a matching args class.
    ''' </summary>
    Public Delegate Sub GetTransactionResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionResultsCompletedEventArgs)

    Public Class GetTransactionResultsCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; CreateNewTransactionEnc has a matching args class.
    ''' </summary>
    Public Delegate Sub CreateNewTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As CreateNewTransactionCompletedEventArgs)

    Public Class CreateNewTransactionCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; GenerateSerialNumbersEnc has a matching args class.
    ''' </summary>
    Public Delegate Sub GenerateSerialNumbersCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateSerialNumbersCompletedEventArgs)

    Public Class GenerateSerialNumbersCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Result is a String; ChangeClientDetailsEnc has a matching args class.
    ''' </summary>
    Public Delegate Sub ChangeClientDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeClientDetailsCompletedEventArgs)

    Public Class ChangeClientDetailsCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' No Enc counterpart; Result is a String read from the first reply value.
    ''' </summary>
    Public Delegate Sub GetWSVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetWSVersionCompletedEventArgs)

    Public Class GetWSVersionCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' No Enc counterpart; Result is a String, and a failed call throws on reading it.
    ''' </summary>
    Public Delegate Sub GetMyIPAddressCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyIPAddressCompletedEventArgs)

    Public Class GetMyIPAddressCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' No Enc counterpart; Result is a String.
    ''' </summary>
    Public Delegate Sub GetDatabaseVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatabaseVersionCompletedEventArgs)

    Public Class GetDatabaseVersionCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of IsRegistered; its args have the same String Result but are a different class.
    ''' </summary>
    Public Delegate Sub IsRegisteredEncCompletedEventHandler(ByVal sender As Object, ByVal e As IsRegisteredEncCompletedEventArgs)

    Public Class IsRegisteredEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of IsRegistered2; the example calls this operation synchronously with serialized
    ''' parameters, so these args only appear for an async call.
    ''' </summary>
    Public Delegate Sub IsRegistered2EncCompletedEventHandler(ByVal sender As Object, ByVal e As IsRegistered2EncCompletedEventArgs)

    Public Class IsRegistered2EncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of Activate; the same String Result and failure rules.
    ''' </summary>
    Public Delegate Sub ActivateEncCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateEncCompletedEventArgs)

    Public Class ActivateEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of Activate2; String Result.
    ''' </summary>
    Public Delegate Sub Activate2EncCompletedEventHandler(ByVal sender As Object, ByVal e As Activate2EncCompletedEventArgs)

    Public Class Activate2EncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of CancelActivation; String Result.
    ''' </summary>
    Public Delegate Sub CancelActivationEncCompletedEventHandler(ByVal sender As Object, ByVal e As CancelActivationEncCompletedEventArgs)

    Public Class CancelActivationEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Unlike its plain form, whose Result is an Integer, this delegate's args carry the count as a
    ''' String.
    ''' </summary>
    Public Delegate Sub GetNumberOfActivationsEncCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfActivationsEncCompletedEventArgs)

    Public Class GetNumberOfActivationsEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of GetLatestVersionInfo; String Result.
    ''' </summary>
    Public Delegate Sub GetLatestVersionInfoEncCompletedEventHandler(ByVal sender As Object, ByVal e As GetLatestVersionInfoEncCompletedEventArgs)

    Public Class GetLatestVersionInfoEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of GetClientDetails; String Result.
    ''' </summary>
    Public Delegate Sub GetClientDetailsEncCompletedEventHandler(ByVal sender As Object, ByVal e As GetClientDetailsEncCompletedEventArgs)

    Public Class GetClientDetailsEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of AddUpdateEvent; String Result.
    ''' </summary>
    Public Delegate Sub AddUpdateEventEncCompletedEventHandler(ByVal sender As Object, ByVal e As AddUpdateEventEncCompletedEventArgs)

    Public Class AddUpdateEventEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of SendSMS; String Result.
    ''' </summary>
    Public Delegate Sub SendSMSEncCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSEncCompletedEventArgs)

    Public Class SendSMSEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of SendFeedback; String Result.
    ''' </summary>
    Public Delegate Sub SendFeedbackEncCompletedEventHandler(ByVal sender As Object, ByVal e As SendFeedbackEncCompletedEventArgs)

    Public Class SendFeedbackEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of LicenseSpend; String Result.
    ''' </summary>
    Public Delegate Sub LicenseSpendEncCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseSpendEncCompletedEventArgs)

    Public Class LicenseSpendEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of IncrementUsage; String Result.
    ''' </summary>
    Public Delegate Sub IncrementUsageEncCompletedEventHandler(ByVal sender As Object, ByVal e As IncrementUsageEncCompletedEventArgs)

    Public Class IncrementUsageEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of GetTransactionResults; String Result.
    ''' </summary>
    Public Delegate Sub GetTransactionResultsEncCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionResultsEncCompletedEventArgs)

    Public Class GetTransactionResultsEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of CreateNewTransaction; String Result.
    ''' </summary>
    Public Delegate Sub CreateNewTransactionEncCompletedEventHandler(ByVal sender As Object, ByVal e As CreateNewTransactionEncCompletedEventArgs)

    Public Class CreateNewTransactionEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of GenerateSerialNumbers; String Result.
    ''' </summary>
    Public Delegate Sub GenerateSerialNumbersEncCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateSerialNumbersEncCompletedEventArgs)

    Public Class GenerateSerialNumbersEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

    ''' <summary>
    ''' Enc form of ChangeClientDetails; String Result, which throws if the call failed or was
    ''' cancelled.
    ''' </summary>
    Public Delegate Sub ChangeClientDetailsEncCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeClientDetailsEncCompletedEventArgs)

    Public Class ChangeClientDetailsEncCompletedEventArgs
        Inherits ApplicationCompletedEventArgs(Of String)

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class

End Namespace
