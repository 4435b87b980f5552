''' <summary>
''' Holds date step units, ordered from a year down to one day, and a settings flag.
''' </summary>
Public Class AxisLabelForm

    Enum DateStepUnit
        year
        SixMonths
        ThreeMonths
        OneMonth
        TwoWeeks
        OneWeek
        Day
    End Enum

    Dim hasSettings As Boolean

End Class
