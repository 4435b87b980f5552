''' <summary>
''' Holds the numeric codes and String.Format message templates for licensing, activation, SMS,
''' email, transaction and web-service failures, with most codes paired by name with a message
''' constant. Codes start at 5000 and mostly rise by one per constant. Messages carry placeholders
''' such as {0} and {1}. ErrStr fills these placeholders from a parameter array. AppendErrorString
''' does the same and adds the result, plus a trailing CRLF, to an accumulating text.
''' </summary>
Public Class Errors
    'error numbers
    Public Const SerialNotFoundNo As Int32 = 5000
    Public Const SerialRevokedNo As Int32 = 5001
    Public Const SerialNoActivationEventsNo As Int32 = 5002
    Public Const SerialNotUnlockedNo As Int32 = 5003

    Public Const AuthIDNotFoundNo As Int32 = 5004
    Public Const SMSCannotQueueNo As Int32 = 5005
    Public Const SMSNotEnoughCreditNo As Int32 = 5005
    Public Const SMSCreditUpdateErrNo As Int32 = 5006

    Public Const SerialAlreadyActivatedForThisHDDNo As Int32 = 5007
    Public Const ActCannotCreateNewClientIDNo As Int32 = 5008
    Public Const ActCannotSaveNewClientNo As Int32 = 5009
    Public Const ActCannotSavePackageClientIDNo As Int32 = 5010
    Public Const ActCannotSaveNo As Int32 = 5011
    Public Const ActNoActivationsLeftNo As Int32 = 5012

    Public Const SerialNoClientAttachedNo As Int32 = 5013


    Public Const LicNotEnoughCreditNo As Int32 = 5014
    Public Const LicUsagesUpdateErrorNo As Int32 = 5015

    Public Const EventCannotSaveNo As Int32 = 5016

    Public Const EmailErrDisabledNo As Int32 = 5017
    Public Const EmailErrNoSMTPNo As Int32 = 5018
    Public Const EmailErrToAdrEmptyNo As Int32 = 5019
    Public Const EmailErrFromAdrEmptyNo As Int32 = 5020
    Public Const EmailErrNoMsgTextNo As Int32 = 5021
    Public Const EmailErrorNo As Int32 = 5022

    Public Const WSCallErrorNo As Int32 = 5023

    Public Const ActCannotSavePackageClientDetailsNo As Int32 = 5024

    Public Const SMSNotAllMessagesSentNo As Int32 = 5025
    Public Const SMSMultipleSendInconsistentNumbersNo As Int32 = 5026
    Public Const SMSMultipleSendTooManyNo As Int32 = 5027

    Public Const GetTransactionResultsErrorNo As Int32 = 5028

    Public Const RemoteCallNotAllowedNo As Int32 = 5029

    Public Const SerialGenerationErrorNo As Int32 = 5030

    Public Const CreateTransactionErrorNo As Int32 = 5031

    Public Const TransactionNotFoundNo As Int32 = 5032

    Public Const LastActiveUpdateErrorNo As Int32 = 5033

    Public Const ActivationNotAllowedForThisProductNo As Int32 = 5034

    Public Const SerialProductIDMismatchNo As Int32 = 5035

    Public Const CannotCheckIsRegisteredForThisProductNo As Int32 = 5036

    'error messages
    Public Const SerialNotFoundMsg As String = "Serial number {0} was not found in the database"
    ''' <summary>
    ''' {0} gets the serial and {1} the revocation value, formatted by String.Format's default rules
    ''' for whatever type the caller passes.
    ''' </summary>
    Public Const SerialRevokedMsg As String = "Serial number {0} was revoked on {1}"
    Public Const SerialNoActivationEventsMsg As String = "Serial number {0} has no Activation Events"
    Public Const SerialNotUnlockedMsg As String = "Package not unlocked."


    Public Const AuthIDNotFoundMsg As String = "There is no 'Latest Version' record for this product. Cannot send SMS without AuthID"
    Public Const SMSCannotQueueMsg As String = "Cannot queue SMS for sending to {0}. Error was {1}"
    Public Const SMSNotEnoughCreditMsg As String = "Not enough SMS credit to send this message. Required {0}, current {1}."
    Public Const SMSCreditUpdateErrMsg As String = "Error while updating SMS credit for client {0}: {1}"

    ''' <summary>
    ''' Takes three arguments in order: serial, the HDD or client value, then the existing
    ''' activation code.
    ''' </summary>
    Public Const SerialAlreadyActivatedForThisHDDMsg As String = "Serial {0} already activated for {1}. The activation code: {2}"
    Public Const ActCannotCreateNewClientIDMsg As String = "Cannot allocate new client ID for {0}, {1}"
    Public Const ActCannotSaveNewClientMsg As String = "Cannot save new client {0}, {1} to database: {2}"
    Public Const ActCannotSavePackageClientIDMsg As String = "Cannot attach package {0} to client {1}: {2}"
    Public Const ActCannotSaveMsg As String = "Cannot save activation record for {0}, {1}: {2}"
    Public Const ActNoActivationsLeftMsg As String = "No activations left for this package."

    Public Const SerialNoClientAttachedMsg As String = "No client record is attached to this package {0}."


    Public Const LicNotEnoughCreditMsg As String = "Not enough Licenses for serial {0}. Please buy more credit."
    Public Const LicUsagesUpdateErrorMsg As String = "Error while updating usage for serial {0}: {1}"

    ''' <summary>
    ''' {0} appears twice; String.Format reuses the same first argument for both places, so the call
    ''' needs only three arguments.
    ''' </summary>
    Public Const EventCannotSaveMsg As String = "Cannot save event of type {0} for serial {1}: {2}. The {0} operation completed successfully."

    Public Const EmailErrDisabledMsg As String = "Email sending disabled."
    Public Const EmailErrNoSMTPMsg As String = "Cannot send email. SMTP Server not set."
    Public Const EmailErrToAdrEmptyMsg As String = "Cannot send email. To Address not supplied."
    Public Const EmailErrFromAdrEmptyMsg As String = "Cannot send email. From Address not supplied."
    Public Const EmailErrNoMsgTextMsg As String = "Cannot send email. Email text was not supplied."
    Public Const EmailErrorMsg As String = "Error while sending email: {0}"

    Public Const WSCallErrorMsg As String = "Error in the web service: {0}"


    Public Const ActCannotSavePackageClientDetailsMsg As String = "Cannot save client details for client {0}: {1}"


    ''' <summary>
    ''' Arguments are queued count, total count, then last error, e.g. (2, 5, "timeout") gives "2
    ''' messages were queued for sending out of 5".
    ''' </summary>
    Public Const SMSNotAllMessagesSentMsg As String = "Not all messages were sent. {0} messages were queued for sending out of {1}. Last error was {2}"
    Public Const SMSMultipleSendInconsistentNumbersMsg As String = "The number of messages and destination numbers must match for multiple SMS send. Passed were {0} messages to be sent to {1} destinations."
    ''' <summary>
    ''' {0} is the allowed maximum and {1} the attempted count.
    ''' </summary>
    Public Const SMSMultipleSendTooManyMsg As String = "Cannot send more than {0} SMS messages in one go. You tried to send {1}."

    Public Const GetTransactionResultsErrorMsg As String = "Error while getting transaction results for {0}: {1}"

    Public Const RemoteCallNotAllowedMsg As String = "This method cannot be called from remote machines."

    Public Const SerialGenerationErrorMsg As String = "Error while generating serial numbers: {0}"

    Public Const CreateTransactionErrorMsg As String = "Error while creating new transaction: {0}"
    Public Const TransactionNotFoundMsg As String = "Transaction was not found in the database."

    Public Const LastActiveUpdateErrorNoMsg As String = "Error while updating last active timestamp for serial {0}: {1}"

    Public Const ActivationNotAllowedForThisProductMsg As String = "Activation not allowed via this method."

    Public Const SerialProductIDMismatchMsg As String = "Serial number {0} does not belongs to this product. Please check the serial number you have entered."

    Public Const CannotCheckIsRegisteredForThisProductMsg As String = "Cannot check IsRegistered flag via this method."

    ''' <summary>
    ''' Placeholders are used out of order, e.g. ErrStr(SMSSendEventNoteMsg, 1, 3, "Sent") gives
    ''' "Sent - Msg 1 of 3.".
    ''' </summary>
    Public Const SMSSendEventNoteMsg As String = "{2} - Msg {0} of {1}."
    ''' <summary>
    ''' Like the event note but summarises a whole batch, e.g. (4, 5) gives "SMSSend: 4 out of 5
    ''' messages queued for delivery".
    ''' </summary>
    Public Const SMSSendFinalNoteMsg As String = "SMSSend: {0} out of {1} messages queued for delivery"
    'util functions
    Public Shared Function ErrStr(ByVal s As String, ByVal ParamArray Params() As Object) As String
        If Not IsNothing(Params) Then
            Return String.Format(s, Params)
        Else
            Return s
        End If
    End Function

    ''' <summary>
    ''' Builds a multi-line error log by repeated calls, e.g. AppendErrorString("",
    ''' SerialNotFoundMsg, "ABC") returns the filled sentence for ABC followed by CRLF, and the next
    ''' call appends its line after it.
    ''' </summary>
    Public Shared Function AppendErrorString(ByVal sInputStringToAppendTo As String, ByVal s As String, ByVal ParamArray Params() As Object) As String
        If Not IsNothing(Params) Then
            Return sInputStringToAppendTo & ErrStr(s, Params) & vbCrLf
        Else
            Return sInputStringToAppendTo & s & vbCrLf
        End If

    End Function


End Class
