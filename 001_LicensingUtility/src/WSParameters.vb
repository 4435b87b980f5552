''' <summary>
''' Bundles every value a licensing request may carry into one object, so a caller fills in only the
''' fields a given call needs and passes the whole instance along. Each property is a plain get/set
''' over its own private field, with no validation, conversion or side effect, so whatever is
''' assigned is read back unchanged. Unset strings stay Nothing, numeric fields stay 0,
''' ForceNewClient stays False and ExpiryDate stays DateTime.MinValue, so a reader cannot tell an
''' unset field from one deliberately set to that default. It inherits clsBaseSerializable typed on
''' itself, so any behaviour beyond holding these fields comes from that base.
''' </summary>
Public Class WSParameters
    Inherits clsBaseSerializable(Of WSParameters)

    '///////////////////////////////////////////////////////////////////////////////
    '// Class:      WSParameters
    '// Purpose:    Store parameters that will be passed to the Licensing Web Service.
    '///////////////////////////////////////////////////////////////////////////////

    Private _AccountIdentifier As String
    ''' <summary>
    ''' The setter does not normalise its input, so an empty string and Nothing are kept as distinct
    ''' values.
    ''' </summary>
    Public Property AccountIdentifier() As String
        Get
            Return _AccountIdentifier
        End Get
        Set(ByVal value As String)
            _AccountIdentifier = value
        End Set
    End Property

    Private _AuthID As String
    Public Property AuthID() As String
        Get
            Return _AuthID
        End Get

        Set(ByVal value As String)
            _AuthID = value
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

    Private _Destination As String
    Public Property Destination() As String
        Get
            Return _Destination
        End Get
        Set(ByVal value As String)
            _Destination = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False when never set, so a request built without touching it carries False.
    ''' </summary>
    Private _ForceNewClient As Boolean
    Public Property ForceNewClient() As Boolean
        Get
            Return _ForceNewClient
        End Get
        Set(ByVal value As Boolean)
            _ForceNewClient = value
        End Set
    End Property

    Private _HDDSerial As String
    Public Property HDDSerial() As String
        Get
            Return _HDDSerial
        End Get
        Set(ByVal value As String)
            _HDDSerial = value
        End Set
    End Property

    Private _Message As String
    Public Property Message() As String
        Get
            Return _Message
        End Get
        Set(ByVal value As String)
            _Message = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any Integer, zero and negatives included, so no range is enforced here.
    ''' </summary>
    Private _NSpend As Integer
    Public Property NSpend() As Integer
        Get
            Return _NSpend
        End Get
        Set(ByVal value As Integer)
            _NSpend = value
        End Set
    End Property

    ''' <summary>
    ''' Like NSpend, it starts at 0 and takes any Integer unchecked.
    ''' </summary>
    Private _NUsages As Integer
    Public Property NUsages() As Integer
        Get
            Return _NUsages
        End Get
        Set(ByVal value As Integer)
            _NUsages = value
        End Set
    End Property

    Private _Password As String
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            _Password = value
        End Set
    End Property

    Private _ProgramSource As String
    Public Property ProgramSource() As String
        Get
            Return _ProgramSource
        End Get
        Set(ByVal value As String)
            _ProgramSource = value
        End Set
    End Property

    Private _ReturnEmail As String
    Public Property ReturnEmail() As String
        Get
            Return _ReturnEmail
        End Get
        Set(ByVal value As String)
            _ReturnEmail = value
        End Set
    End Property

    Private _SerialNumber As String
    Public Property SerialNumber() As String
        Get
            Return _SerialNumber
        End Get
        Set(ByVal value As String)
            _SerialNumber = value
        End Set
    End Property

    Private _Subject As String
    Public Property Subject() As String
        Get
            Return _Subject
        End Get
        Set(ByVal value As String)
            _Subject = value
        End Set
    End Property

    ''' <summary>
    ''' This is an Integer, the same type as WSResponse.TransactionID, so a value read from a
    ''' response can be assigned straight into a follow-up request without conversion.
    ''' </summary>
    Private _TransactionID As Integer
    Public Property TransactionID() As Integer
        Get
            Return _TransactionID
        End Get
        Set(ByVal value As Integer)
            _TransactionID = value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 0, and nothing in the class ties it to SerialNumber, so the two can disagree if
    ''' callers set them independently.
    ''' </summary>
    Private _SerialCount As Integer
    Public Property SerialCount() As Integer
        Get
            Return _SerialCount
        End Get
        Set(ByVal value As Integer)
            _SerialCount = value
        End Set
    End Property

    Private _ProductID As String
    Public Property ProductID() As String
        Get
            Return _ProductID
        End Get

        Set(ByVal value As String)
            _ProductID = value
        End Set
    End Property

    ''' <summary>
    ''' This has the same name and String type as WSResponse.PackageType, so a value can be copied
    ''' across directly.
    ''' </summary>
    Private _PackageType As String
    Public Property PackageType() As String
        Get
            Return _PackageType
        End Get
        Set(ByVal value As String)
            _PackageType = value
        End Set
    End Property

    ''' <summary>
    ''' DateTime is a value type, so this is never Nothing; an unset expiry reads as
    ''' DateTime.MinValue and has to be compared against that to detect absence.
    ''' </summary>
    Private _ExpiryDate As DateTime
    Public Property ExpiryDate() As DateTime
        Get
            Return _ExpiryDate
        End Get
        Set(ByVal value As DateTime)
            _ExpiryDate = value
        End Set
    End Property

    Private _Features As Integer
    ''' <summary>
    ''' Exposes the _Features field under the property name Featuers, which is the spelling callers
    ''' must use to reach it.
    ''' </summary>
    Public Property Featuers() As Integer
        Get
            Return _Features
        End Get
        Set(ByVal value As Integer)
            _Features = value
        End Set
    End Property

    Private _Reseller As String
    Public Property Reseller() As String
        Get
            Return _Reseller
        End Get
        Set(ByVal value As String)
            _Reseller = value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 0 when unset, and that is stored the same way as an explicit zero.
    ''' </summary>
    Private _MaxActivations As Integer
    Public Property MaxActivations() As Integer
        Get
            Return _MaxActivations
        End Get
        Set(ByVal value As Integer)
            _MaxActivations = value
        End Set
    End Property

    Private _AllocatedTo As String
    Public Property AllocatedTo() As String
        Get
            Return _AllocatedTo
        End Get
        Set(ByVal value As String)
            _AllocatedTo = value
        End Set
    End Property

    ''' <summary>
    ''' Taken as free text with no format check, so any string, including an empty one, is stored.
    ''' </summary>
    Private _IPAddress As String
    Public Property IPAddress() As String
        Get
            Return _IPAddress
        End Get
        Set(ByVal value As String)
            _IPAddress = value
        End Set
    End Property

    Private _MachineName As String
    Public Property MachineName() As String
        Get
            Return _MachineName
        End Get
        Set(ByVal value As String)
            _MachineName = value
        End Set
    End Property

    ''' <summary>
    ''' Like every other property here, it raises no change notification, so code holding the object
    ''' sees a new value only by reading the property again.
    ''' </summary>
    Private _LogonName As String
    Public Property LogonName() As String
        Get
            Return _LogonName
        End Get
        Set(ByVal value As String)
            _LogonName = value
        End Set
    End Property
End Class
