' Holds legend colour and order settings and lets a caller hand in legend manager records through
' ShowLegendManagers, which stores them for the key handler before refreshing the grid. Loading
' hides two controls for one form name, then runs ApplyChanges, which clears the font error label.
' Closing keeps an owned form alive but detaches it from its owner, disposes an unowned one, and
' runs the app's component cleanup either way.
Option Explicit On

Public Class LegendOptionsForm

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public FontColour As System.Drawing.Color
    Public LegendColour As Color, BorderColour As Color
    Public LegendOrder As Short
    Private stateFlag As Boolean
    ''' <summary>
    ''' Null until ShowLegendManagers runs, so HandleKeyDown falls back to an empty array.
    ''' </summary>
    Private legendManagersValue() As Graph_King.mMain.graphKingLegendManagerType

#Region "Events"
    ''' <summary>
    ''' Loading and exit events for the form 
    ''' </summary>
    ''' <remarks>
    ''' best to leave here. 
    ''' </remarks>
    Public Sub HandleLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' In a single-line If, both statements after the colon are conditional, so the label is
        ' hidden only for that name too.
        If Me.Name = "aeTitOFXPane" Then Me.NudWidOfLinExampSq.Visible = False : Me.Label16.Visible = False
        Me.ApplyChanges()

    End Sub
 Public Sub ApplyChanges()
 LblFontError.Text = ""

End Sub
    Public Function ValidateInput() As Boolean

    End Function

    ''' <summary>
    ''' When an owner is set, the form is shown again and detached rather than disposed. Without an
    ''' owner it is disposed. The cleanup call runs on both paths.
    ''' </summary>
    Private Sub LegendOptionsForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(Me.Owner) Then
            Me.Show()
            Me.Owner = Nothing
        Else
            Me.Dispose()
        End If
        App.ac.fmCleanUpDangelingComponents()
    End Sub

    Private Sub BtnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHide.Click
        Me.Hide()
    End Sub

#Region "Special Key Events"
    ''' <summary>
    ''' special key events stradling all tab pages
    ''' </summary>
    Private Sub HandleKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        ' Static locals keep their value between calls on the same form instance. While it is
        ' True, every key is skipped by the outer If.
        Static ignoreKeys As Boolean
        If Not ignoreKeys Then
            ' With no managers stored, the loops below run zero times and the arrow keys always
            ' pass through.
            Dim managers() As Graph_King.mMain.graphKingLegendManagerType = If(Me.legendManagersValue, New Graph_King.mMain.graphKingLegendManagerType() {})
            Select Case e.KeyCode

                ' F1 is forwarded as a Home key, then the flag is cleared.
                Case System.Windows.Forms.Keys.F1

                    HandleKeyUp(sender, New System.Windows.Forms.KeyEventArgs(Keys.Home))
                    ignoreKeys = False

                Case System.Windows.Forms.Keys.Up
                    If TypeOf Me.ActiveControl Is DataGridView Then
                        For Each r As Graph_King.mMain.graphKingLegendManagerType In managers
                            ' Bold + Italic is 1 + 2 = 3, so only exactly bold or bold-italic
                            ' styles block navigation. Bold-underline (5), for example, does not.
                            If r.fntStyle = FontStyle.Bold OrElse r.fntStyle = FontStyle.Bold + FontStyle.Italic Then ignoreKeys = True : Exit For
                        Next
                        If Not ignoreKeys Then HandleKeyUp(sender, e) : ignoreKeys = False
                    End If

                Case System.Windows.Forms.Keys.Down
                    If TypeOf Me.ActiveControl Is DataGridView Then
                        For Each r As Graph_King.mMain.graphKingLegendManagerType In managers
                            If r.fntStyle = FontStyle.Bold OrElse r.fntStyle = FontStyle.Bold + FontStyle.Italic Then ignoreKeys = True : Exit For
                        Next
                        If Not ignoreKeys Then HandleKeyUp(sender, e) : ignoreKeys = False
                    End If

            End Select
        End If
    End Sub

    Private Sub HandleKeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)

    End Sub


#End Region
#End Region
#Region "Custom Routines"
#Region "Show Control Data Routines"
    Private Sub ShowControlData()
    End Sub
    Private Sub OptionControl_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        
    End Sub
    Private Sub OptionControl_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

    Private Sub ShowCurrentSettings(ByVal sender As Object)

    End Sub


    ''' <summary>
    ''' Selects, Highlights  Some or All legend data grid view checkboxed items 
    ''' </summary>
    Friend Sub ShowLegendManagers(ByVal sender As Object, ByVal managers() As Graph_King.mMain.graphKingLegendManagerType)

        ' Re-entrancy guard. A nested call made while ShowCurrentSettings runs returns at once
        ' instead of recursing.
        Static isShowing As Boolean
        If isShowing Then Exit Sub
        isShowing = True
        Me.legendManagersValue = managers

        ' Hiding BtnSelectNone switches the grid to a light gray selection colour. That colour
        ' then stays for later calls.
        If BtnSelectNone.Visible = False Then LegendGrid.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightGray
        LegendGrid.ClearSelection() : ShowCurrentSettings(sender)

        isShowing = False


    End Sub

#End Region
#Region "dates order settings"
    Public Enum LegendColumn
        rankNum
        lineName
        legendText
        isVisible
        byDateOfEnt
    End Enum
    Public Enum SeriesMode
        none
        avgeOnly
        notOutOnly
        both
    End Enum
    Private Enum LegendAnchor
        ''' <summary>
        ''' The members start at 2 and 3 rather than 0 and 1, so stored or compared values must use
        ''' these numbers.
        ''' </summary>
        Top = 2
        Bottom = 3
    End Enum
    Dim updateFlag As Boolean
    Private seriesModeValue As SeriesMode
    ''' <summary>
    ''' Reads and writes the private seriesModeValue field, which holds its default of none until it
    ''' is set.
    ''' </summary>
    Public Property CurrentSeriesMode() As LegendOptionsForm.SeriesMode
        Get
            Return Me.seriesModeValue
        End Get
        Set(ByVal value As LegendOptionsForm.SeriesMode)
            Me.seriesModeValue = value
        End Set
    End Property


#End Region


    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabPage4.Enter

    End Sub
   
 
    Private Sub LegendOptionsForm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

End Class
