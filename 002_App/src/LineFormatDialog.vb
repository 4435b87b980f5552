' Adds one public and one private Boolean field to a partial dialog class.
Imports VB = Microsoft.VisualBasic
Imports Graph_King.mMain
Imports Graph_King.g
Imports Graph_King.ShapeMethods
Partial Public Class LineFormatDialog
    ''' <summary>
    ''' Both fields start as False, the default for Visual Basic Booleans.
    ''' </summary>
    Public IsModified As Boolean
    Private internalFlag As Boolean

End Class
