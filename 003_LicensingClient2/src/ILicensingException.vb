''' <summary>
''' What a caller, COM clients included, reads of a licensing error.
''' </summary>
Public Interface ILicensingException
    Property FunctionName() As String
    Property InnerExceptionMessage() As String
    Property Message() As String
    Property Source() As String
    Property StackTrace() As String
End Interface
