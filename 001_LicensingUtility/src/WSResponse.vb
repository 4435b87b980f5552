''' <summary>
''' Collects the outcome of one service call as plain properties: identity fields for the client and
''' product, credit counts, error details, and three result slots of different types (BooleanResult,
''' IntegerResult, StringResult), so one class can return whichever kind a call produces. The
''' Serializable attribute marks it for .NET runtime serialization, and it also inherits
''' clsBaseSerializable typed on itself. Every property is a simple get/set over a private field, so
''' no value is checked or derived in the class. Each field keeps its type default until set.
''' </summary>
<Serializable()> _
Public Class WSResponse
    Inherits clsBaseSerializable(Of WSResponse)

    '///////////////////////////////////////////////////////////////////////////////
    '// Class:      WSResponse
    '// Purpose:    Store the information returned by the Licensing Web Service.
    '///////////////////////////////////////////////////////////////////////////////

    Private _ActivationCode As String
    ''' <summary>
    ''' This remains Nothing unless assigned, so a reader should test for Nothing before using the
    ''' code.
    ''' </summary>
    Public Property ActivationCode() As String
        Get
            Return _ActivationCode
        End Get
        Set(ByVal value As String)
            _ActivationCode = value
        End Set
    End Property

    Private _ClientCreditLicenses As Integer
    ''' <summary>
    ''' This Integer count is held as given; a negative value is stored without complaint.
    ''' </summary>
    Public Property ClientCreditLicenses() As Integer
        Get
            Return _ClientCreditLicenses
        End Get
        Set(ByVal value As Integer)
            _ClientCreditLicenses = value
        End Set
    End Property

    Private _ClientCreditSMS As Integer
    ''' <summary>
    ''' Kept in its own field, separate from ClientCreditLicenses, so setting one never changes the
    ''' other.
    ''' </summary>
    Public Property ClientCreditSMS() As Integer
        Get
            Return _ClientCreditSMS
        End Get
        Set(ByVal value As Integer)
            _ClientCreditSMS = value
        End Set
    End Property

    Private _ClientEmail As String
    Public Property ClientEmail() As String
        Get
            Return _ClientEmail
        End Get
        Set(ByVal value As String)
            _ClientEmail = value
        End Set
    End Property

    Private _ClientName As String
    Public Property ClientName() As String
        Get
            Return _ClientName
        End Get
        Set(ByVal value As String)
            _ClientName = value
        End Set
    End Property

    Private _ClientID As String
    Public Property ClientID() As String
        Get
            Return _ClientID
        End Get
        Set(ByVal value As String)
            _ClientID = value
        End Set
    End Property

    Private _ErrorCode As Integer
    ''' <summary>
    ''' Starts at 0, and the class attaches no meaning to any code. It is kept independent of
    ''' ErrorMessage, so the two can be set or left empty separately.
    ''' </summary>
    Public Property ErrorCode() As Integer
        Get
            Return _ErrorCode
        End Get
        Set(ByVal value As Integer)
            _ErrorCode = value
        End Set
    End Property

    Private _ErrorMessage As String
    Public Property ErrorMessage() As String
        Get
            Return _ErrorMessage
        End Get
        Set(ByVal value As String)
            _ErrorMessage = value
        End Set
    End Property

    Private _BooleanResult As Boolean
    ''' <summary>
    ''' Defaults to False, so within this class an unset result is indistinguishable from a returned
    ''' False.
    ''' </summary>
    Public Property BooleanResult() As Boolean
        Get
            Return _BooleanResult
        End Get
        Set(ByVal value As Boolean)
            _BooleanResult = value
        End Set
    End Property

    Private _IntegerResult As Integer
    ''' <summary>
    ''' Defaults to 0 and has the same ambiguity as BooleanResult: an unset value reads like a real
    ''' zero.
    ''' </summary>
    Public Property IntegerResult() As Integer
        Get
            Return _IntegerResult
        End Get
        Set(ByVal value As Integer)
            _IntegerResult = value
        End Set
    End Property

    Private _StringResult As String
    ''' <summary>
    ''' Defaults to Nothing rather than an empty string.
    ''' </summary>
    Public Property StringResult() As String
        Get
            Return _StringResult
        End Get
        Set(ByVal value As String)
            _StringResult = value
        End Set
    End Property

    Private _PackageType As String
    Public Property PackageType() As String
        Get
            Return _PackageType
        End Get
        Set(ByVal value As String)
            _PackageType = value
        End Set
    End Property

    Private _ProdID As String
    Public Property ProdID() As String
        Get
            Return _ProdID
        End Get
        Set(ByVal value As String)
            _ProdID = value
        End Set
    End Property

    Private _ProdName As String
    Public Property ProdName() As String
        Get
            Return _ProdName
        End Get
        Set(ByVal value As String)
            _ProdName = value
        End Set
    End Property

    Private _ProdCurrVersion As String
    Public Property ProdCurrVersion() As String
        Get
            Return _ProdCurrVersion
        End Get
        Set(ByVal value As String)
            _ProdCurrVersion = value
        End Set
    End Property

    Private _ProdCurrVersionNotes As String
    Public Property ProdCurrVersionNotes() As String
        Get
            Return _ProdCurrVersionNotes
        End Get
        Set(ByVal value As String)
            _ProdCurrVersionNotes = value
        End Set
    End Property

    ''' <summary>
    ''' Held as a String rather than a DateTime, so no parsing happens here and any text is kept as
    ''' received; callers needing a date must convert it themselves.
    ''' </summary>
    Private _ProdCurrVersionDate As String
    Public Property ProdCurrVersionDate() As String
        Get
            Return _ProdCurrVersionDate
        End Get
        Set(ByVal value As String)
            _ProdCurrVersionDate = value
        End Set
    End Property

    Private _TransactionID As Integer
    ''' <summary>
    ''' This is an Integer, the same type as WSParameters.TransactionID, so it can be passed back
    ''' into a later request unchanged.
    ''' </summary>
    Public Property TransactionID() As Integer
        Get
            Return _TransactionID
        End Get
        Set(ByVal value As Integer)
            _TransactionID = value
        End Set
    End Property

    Private _PaymentGatewayBaseURL As String
    ''' <summary>
    ''' Stored as plain text with no URL validation; any string, including an empty one, is
    ''' accepted.
    ''' </summary>
    Public Property PaymentGatewayBaseURL() As String
        Get
            Return _PaymentGatewayBaseURL
        End Get
        Set(ByVal value As String)
            _PaymentGatewayBaseURL = value
        End Set
    End Property
End Class
