Imports System.Web.Services.Protocols
Imports System
Imports Microsoft.VisualBasic

''' <summary>
''' Wraps a SoapException so that callers can read back a message text and a number stored in its
''' Detail element. Its shared builders create exceptions whose detail node has that same shape.
''' </summary>
Public Class SoapExceptionHelper

    Private Const _msgNodeName As String = "message"
    Private Const _numberAttrName As String = "number"
    Private MyException As System.Web.Services.Protocols.SoapException

    Public Sub New(ByVal ex As SoapException)
        MyException = ex
    End Sub

    Public ReadOnly Property Message() As String
        Get
            Dim myMessage As String = ""
            ' Yields an empty string when Detail is absent or has no direct child element named
            ' message.
            If MyException.Detail IsNot Nothing AndAlso MyException.Detail.SelectSingleNode(_msgNodeName) IsNot Nothing Then
                myMessage = MyException.Detail.SelectSingleNode(_msgNodeName).InnerText
            End If
            Return myMessage
        End Get
    End Property

    Public ReadOnly Property Number() As Int32
        Get
            Dim myNumber As Int32 = 0
            If MyException.Detail IsNot Nothing AndAlso MyException.Detail.SelectSingleNode(_msgNodeName) IsNot Nothing Then
                ' Val reads the leading numeric part of the attribute text, so "5001" yields 5001
                ' and non-numeric text yields 0.
                myNumber = CInt(Val(MyException.Detail. _
                  SelectSingleNode(_msgNodeName). _
                  Attributes.GetNamedItem(_numberAttrName).InnerText))
            End If
            Return myNumber
        End Get
    End Property
    Public ReadOnly Property Exception() As SoapException
        Get
            Return MyException
        End Get
    End Property

    Public Shared Function GetCustomSoapException( _
      ByVal message As String, _
      ByVal number As Int32, _
      ByVal innerException As Exception, _
      ByVal actor As String) As SoapException

        Dim errDoc As New Xml.XmlDocument
        Dim xmlNode As Xml.XmlNode


        xmlNode = _GetDetailNode(errDoc, message, number)

        Dim myException As SoapException
        ' ServerFaultCode marks the fault as a server-side error, and the detail node built above
        ' travels with it so that the Message and Number properties can parse it on the receiving
        ' side.
        myException = New System.Web.Services.Protocols.SoapException( _
          message, _
          SoapException.ServerFaultCode, _
          actor, _
          xmlNode, _
          innerException)

        Return myException

    End Function

    Private Shared Function _GetDetailNode( _
      ByVal doc As Xml.XmlDocument, _
    ByVal message As String, _
      ByVal number As Int32) As Xml.XmlNode

        Dim detailNode As Xml.XmlNode
        Dim customNode As Xml.XmlNode
        Dim customAttribute As Xml.XmlAttribute

        ' Uses SoapException.DetailElementName so that the SOAP layer recognises the node as the
        ' fault detail.
        detailNode = doc.CreateNode( _
          Xml.XmlNodeType.Element, _
          SoapException.DetailElementName.Name, _
          SoapException.DetailElementName.Namespace)

        customNode = doc.CreateNode( _
          Xml.XmlNodeType.Element, _
          _msgNodeName, Nothing)
        customNode.InnerText = message

        customAttribute = doc.CreateAttribute(_numberAttrName)
        ' The number is stored as text; the Number property parses it back with Val.
        customAttribute.Value = number.ToString
        customNode.Attributes.Append(customAttribute)

        detailNode.AppendChild(customNode)

        Return detailNode

    End Function
    Public Shared Function GetCustomSoapException( _
      ByVal message As String, _
      ByVal number As Int32, _
      ByVal innerException As Exception) As SoapException

        ' Each shorter overload fills in defaults and chains down to this one: an empty actor,
        ' then no inner exception, then number 0.
        Return GetCustomSoapException( _
          message, number, innerException, String.Empty)

    End Function
    Public Shared Function GetCustomSoapException( _
      ByVal message As String, _
      ByVal number As Int32) As SoapException

        Return GetCustomSoapException( _
          message, number, Nothing, String.Empty)

    End Function
    Public Shared Function GetCustomSoapException( _
      ByVal message As String, _
      ByVal innerException As Exception) As SoapException

        ' With number 0, a reader's Number property returns 0, the same as for a fault that has no
        ' detail.
        Return GetCustomSoapException(message, 0, innerException)

    End Function
    Public Shared Function GetCustomSoapException( _
      ByVal message As String) As SoapException

        Return GetCustomSoapException(message, 0)

    End Function
End Class
