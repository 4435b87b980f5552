' Declares chart styling state for the form: a value-type settings record, eight private copies of
' it, a two-value point display mode and four boolean flags.
Partial Public Class ChartDetailsForm
    ''' <summary>
    ''' As a Structure, assigning one StyleSettings to another copies every field instead of sharing
    ''' one instance.
    ''' </summary>
    Public Structure StyleSettings
        Public Order As Integer
        Public Alpha As Short
        Public HorizMargin As Short
        Public VertMargin As Short
        Public Opacity As Short
        Public KeepTopSame As Boolean
        Public Contrast As Short
        Public IsLocked As Boolean
        Public TopInset As Short
        Public Name As String
        Public Angle As Short
        Public Top As Short
        Public Scale As Single
        Public Left As Short
        Public Right As Short
    End Structure

    ''' <summary>
    ''' markers is 0, so a PointDisplay variable left unset reads as markers.
    ''' </summary>
    Public Enum PointDisplay
        markers = 0
        crossLines = 1
    End Enum

    ''' <summary>
    ''' Until assigned, each copy starts with zero numbers, False booleans and Name set to Nothing.
    ''' </summary>
    Private styleSettings1 As StyleSettings
    Private styleSettings2 As StyleSettings
    Private styleSettings3 As StyleSettings
    Private styleSettings4 As StyleSettings
    Private styleSettings5 As StyleSettings
    Private styleSettings6 As StyleSettings
    Private styleSettings7 As StyleSettings
    Private styleSettings8 As StyleSettings
    Private stateFlag1 As Boolean
    Private stateFlag2 As Boolean
    Private stateFlag3 As Boolean
    Private stateFlag4 As Boolean

End Class
