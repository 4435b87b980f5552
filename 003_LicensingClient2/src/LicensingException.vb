' Holds exception details as plain settable strings so they can be handed to callers through the
' ILicensingException interface instead of as a .NET Exception. GetInnerExceptionMessage fills
' InnerExceptionMessage by flattening the whole InnerException chain into one multi-line string.
Option Strict On
Option Explicit On 

''' <summary>
''' ClassInterfaceType.None stops a class interface being generated, so COM clients reach these
''' members only through ILicensingException.
''' </summary>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
Public Class LicensingException
    Implements ILicensingException

    ''' <summary>
    ''' Backing fields are plain storage with no validation and stay Nothing until their property is
    ''' set.
    ''' </summary>
    Private _Message As String
    Private _Source As String
    Private _StackTrace As String
    Private _InnerExceptionMessage As String
    Private _FunctionName As String


    Public Property FunctionName() As String Implements ILicensingException.FunctionName
        Set(ByVal Value As String)
            _FunctionName = Value
        End Set
        Get
            Return _FunctionName
        End Get
    End Property

    Public Property InnerExceptionMessage() As String Implements ILicensingException.InnerExceptionMessage
        Set(ByVal Value As String)
            _InnerExceptionMessage = Value
        End Set
        Get
            Return _InnerExceptionMessage
        End Get
    End Property

    Public Property Message() As String Implements ILicensingException.Message
        Set(ByVal Value As String)
            _Message = Value
        End Set
        Get
            Return _Message
        End Get
    End Property

    Public Property Source() As String Implements ILicensingException.Source
        Set(ByVal Value As String)
            _Source = Value
        End Set
        Get
            Return _Source
        End Get
    End Property
    Public Property StackTrace() As String Implements ILicensingException.StackTrace
        Set(ByVal Value As String)
            _StackTrace = Value
        End Set
        Get
            Return _StackTrace
        End Get
    End Property

    ''' <summary>
    ''' Collects only the messages below SourceEx, not its own, top to bottom. For example, A
    ''' wrapping B wrapping C gives B's message, a CRLF, then C's message, and no inner exception
    ''' gives "". SourceEx must not be Nothing, because its InnerException is read at once.
    ''' </summary>
    Friend Shared Function GetInnerExceptionMessage(ByVal SourceEx As Exception) As String
        Dim sInnerExcMsg As String = ""
        Dim ex As Exception = SourceEx
        Dim exInner As Exception
        While True
            exInner = ex.InnerException
            If exInner Is Nothing Then Exit While
            ' The separator goes only between messages, so the result never starts with a line
            ' break.
            If sInnerExcMsg <> "" Then sInnerExcMsg += vbCrLf
            sInnerExcMsg += exInner.Message
            ex = exInner
        End While
        Return sInnerExcMsg
    End Function

End Class
