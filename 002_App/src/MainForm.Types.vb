' Declares the nested enums, structures and single class that the rest of the form uses to name
' menu, marker, plot, output and drag choices, and to carry point, rectangle, label and layout
' data; none of them holds logic.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Menu - Markers"
    Enum DisplayOptions2
        rClickLbl
        rClickMrk
        mnuLbl
        mnuMrk
    End Enum
#End Region

    Enum ElementKind
        font
        gridLines
        txtAngle
        anchor
        square
        notch
    End Enum

    Enum AnchorFilter
        all
        anchored
        floating
    End Enum

    Enum PlotOptions
        rectangle
        elipse
        pieSlice
    End Enum

    Structure PolygonPoints
        Dim Points() As PointF

    End Structure

    Structure PlotItem
        Dim Rectangles() As Rectangle

    End Structure

    Structure LabelEntry
        Dim Text As String

        Dim Index As Short

    End Structure

    Enum MarkerMode
        None
        Labels
        ''' <summary>
        ''' Numbering skips 2: None is 0, Labels 1, allMarkers 3 and leftMarkers 4.
        ''' </summary>
        allMarkers = 3
        leftMarkers
    End Enum

    Enum OutputTarget
        RenderToScreen
        CreateMetaFile
        Print
        Png
    End Enum

#Region "Menu"

    Enum DragState
        noFile
        legitFile
        corruptFile
    End Enum
#End Region

    Structure PlotLayout

        Dim Bounds As RectangleF
        ''' <summary>
        ''' GraphicsPath is a reference type, so copies of a PlotLayout share one path object.
        ''' </summary>
        Dim Path As Drawing.Drawing2D.GraphicsPath
    End Structure

    Public Class ViewState
        Public Enabled As Boolean

    End Class

End Class
