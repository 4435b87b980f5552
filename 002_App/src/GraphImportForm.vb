' Holds three Boolean option properties, each False by default, plus the DateLayout enumeration.
Partial Public Class GraphImportForm

    Public Property ShowHeaders As Boolean
    Public Property SkipEmptyRows As Boolean
    Public Property ShowLabels As Boolean

    ''' <summary>
    ''' Explicit values 0 through 3 fix each member's integer for casts.
    ''' </summary>
    Public Enum DateLayout As Integer
        XYXY = 0
        XYYY = 1
        YYYY = 2
        YYYYFlip = 3
    End Enum

End Class
