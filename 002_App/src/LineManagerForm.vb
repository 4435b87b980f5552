' Holds a Windows Forms class built around a DataGridView named Dgv2, with grid, button and
' menu-item handlers. CommitEdits ends any pending cell edit, and InvalidateGrid forces a repaint.
' GetLineIndex folds a Short row index into an Integer: non-negative values pass through, and
' negative ones all become Short.MinValue. The menu-item handlers are bound with Handles clauses,
' so they attach only once InitializeComponent assigns the designer's menu items.
Option Strict On
Option Explicit On

''' <summary>
''' Lines-to-show form.
''' </summary>
Public Class LineManagerForm

    Private Sub CommitEdits(ByVal sender As Object, ByVal e As System.EventArgs)
        ' EndEdit asks Dgv2 to commit the current cell's pending value and leave edit mode, and
        ' the second call repeats that request.
        Dgv2.EndEdit()
        Dgv2.EndEdit()
    End Sub


    Private Sub GridLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub RefreshRows()
    End Sub

    Private Sub FormKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub


    Private Sub GridKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub


    Private Sub FormShown(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub GridMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub


    Private Sub GridMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub


    Private Sub GridCellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
    End Sub


    Private Sub FormatCell(ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
    End Sub

    Private Sub GridCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub


    Private Sub GridCellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub


    Private Sub InvalidateGrid(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This only marks the whole grid for repainting, so its Paint and CellPainting events are
        ' raised later, not during this call.
        Dgv2.Invalidate()
    End Sub

    ''' <summary>
    ''' This is auto-implemented, so it starts as False, and nothing in this class sets it.
    ''' </summary>
    Public Property IsModified() As Boolean

    Private Sub AllLinesClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub NoneLinesClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub GridCellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs)
    End Sub


    Private Sub GridSelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' check rowIndex
    ''' </summary>
    ''' <param name="rowIndex"></param>
    Friend Function GetLineIndex(ByVal rowIndex As Short) As Integer
        Dim index As Integer = rowIndex

        Dim result As Integer = 0

        ' For rowIndex 5 the base is 32767 and the modulus is 65536, so the result is 32767 + (5 -
        ' 32767) Mod 65536 = 5. Because VB's Mod keeps the dividend's sign, every non-negative
        ' Short comes back unchanged.
        If rowIndex < 0 Then
            result += CInt(Short.MinValue)
        ElseIf rowIndex >= 0 Then
            result += CInt(Short.MaxValue)
        End If

        ' For a negative rowIndex the base is -32768 and the modulus is 1, so the Mod term is 0
        ' and -1 returns -32768. All the arithmetic is done in Integer, so it cannot overflow.
        result = result + (index + (-result)) Mod (result - Short.MinValue + 1)

        Return result

    End Function


    Private Sub GridPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' CType throws InvalidCastException if this handler is raised by a sender that is not a
        ' DataGridView.
        Dim grid As DataGridView = CType(sender, DataGridView)
    End Sub


    Private Sub GroupBoxPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub


    ' <summary>
    ' Switch places
    ' </summary>
    ' <param name="first">line index of the first line
    ' <param name="second">line index of the second line

    Private Sub SwapLines(ByVal first As Short, ByVal second As Short)


    End Sub

    Private Sub BtnUpClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub BtnDownClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub MoveDownClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveDownToolStripMenuItem.Click
    End Sub


    Private Sub MoveUpClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveUpToolStripMenuItem.Click
    End Sub


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub




    Private Sub AllLinesMenuClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem.Click

    End Sub

End Class
