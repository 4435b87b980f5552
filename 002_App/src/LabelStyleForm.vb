''' <summary>
''' Holds label style settings in public fields that other code can read and set directly: a notch
''' size, two colours, a font family name and fifteen text values, along with two private flags and
''' a private enum of scopes.
''' </summary>
Public Class LabelStyleForm

#Region "variables"
    Public _markerNotchSize As Short
    Public _primaryColour As Color
    Public _secondaryColour As Color
    Public _fontFamilyName As String
    Public _labelCaption As String
    Public _labelFormatText As String
    Public _topMarkerText As String
    Public _bottomMarkerText As String
    Public _leftSideText As String
    Public _rightSideText As String
    Public _anchorText As String
    Public _legendText As String
    Public _gridFillText As String
    Public _crossLineText As String
    Public _pieSliceText As String
    Public _borderText As String
    Public _offsetText As String
    Public _angleText As String
    Public _opacityText As String
    Private _suppressEvents As Boolean
    Private _formLoaded As Boolean
#End Region

    ''' <summary>
    ''' Values run from 0 to 7 with no gaps: current is 0, Bottom, Left, Right and Top take 1 to 4,
    ''' and the three combined scopes take 5 to 7.
    ''' </summary>
    Private Enum LabelScope As Integer
        current = 0
        Bottom = 1
        Left = 2
        Right = 3
        Top = 4
        allLbl = 5
        allMrk = 6
        allLblAndAllMrk = 7
    End Enum

End Class
