''' <summary>
''' A settings dialog that is hidden rather than destroyed, so one instance keeps its control values
''' between showings. Escape, the hide button and a user close all just hide it. The colour buttons
''' use their own BackColor to hold the chosen colour. They share one colour dialog whose custom
''' palette is kept in BGSettingStore.ArrCustColours. Changes to the cricket-graph check box, the
''' colours or the bar-position radio buttons call Invalidate(True) to repaint the form and its
''' child controls.
''' </summary>
Public Class GraphSettingsForm2
    Inherits System.Windows.Forms.Form

#Region "Cricket Variables"
    Dim cstrField As String
    Dim [csng] As Short
    ''' <summary>
    ''' True only while the ShowCricketGraph setter runs, so that code-driven check changes skip the
    ''' repaint.
    ''' </summary>
    Dim cblnChanging As Boolean
    Dim cblnOrig As Boolean
#End Region

#Region "Methods"

    Private Sub GraphSettingsForm2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Hides the form if escape is pressed
        If e.KeyCode = Keys.Escape Then
            Me.Hide()
        End If
    End Sub

    Private Sub GraphSettingsForm2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding keeps the form and its settings alive for the next time
        ' it is shown; closes for other reasons go ahead.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub BtnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHide.Click
        Me.Hide()
    End Sub

    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnStarColour_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStarColour.Click

        With Me.ColourDialog
            ' Loading the shared palette before showing the dialog lets custom colours made from
            ' either colour button appear in the other.
            .CustomColors = BGSettingStore.ArrCustColours
            .Color = Me.BtnStarColour.BackColor
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Me.BtnStarColour.BackColor = .Color
                Me.Invalidate(True)
            End If
            ' This runs whether the dialog was confirmed or cancelled, so custom colours defined
            ' during a cancelled pick are still kept.
            BGSettingStore.ArrCustColours = .CustomColors
        End With

    End Sub

    Private Sub BtnStarCircleColour_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStarCircleColour.Click

        With Me.ColourDialog
            .CustomColors = BGSettingStore.ArrCustColours
            .Color = Me.BtnStarCircleColour.BackColor
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Me.BtnStarCircleColour.BackColor = .Color
                Me.Invalidate(True)
            End If
            BGSettingStore.ArrCustColours = .CustomColors
        End With

    End Sub

#Region "Cricket Graph Methods"
    ''' <summary>
    ''' Reading returns the live check state; writing sets the flag around the change so it causes
    ''' no repaint.
    ''' </summary>
    Public Property ShowCricketGraph() As Boolean
        Get
            Return Me.ChkIsCricketGraph.Checked
        End Get
        Set(ByVal value As Boolean)
            Me.cblnChanging = True
            Me.ChkIsCricketGraph.Checked = value
            Me.cblnChanging = False
        End Set
    End Property

    Private Sub ChkIsCricketGraph_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkIsCricketGraph.CheckedChanged
        ' While ShowCricketGraph sets the box, its check change skips the repaint.
        If Me.cblnChanging Then
            Return
        End If

        Me.Invalidate(True)
    End Sub

    Private Sub GraphSettingsForm2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
    End Sub

    Private Sub btnOutStarColour_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        With Me.ColourDialog
            .CustomColors = BGSettingStore.ArrCustColours
            .Color = Me.BtnStarColour.BackColor
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Me.BtnStarColour.BackColor = .Color
                Me.Invalidate(True)
            End If
            BGSettingStore.ArrCustColours = .CustomColors
        End With

    End Sub

    Private Sub nudMarginX_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Invalidate(True)
    End Sub

    Private Sub nudMarginY_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.Invalidate(True)
    End Sub

    ''' <summary>
    ''' One handler serves both radio buttons, so switching from top to base raises it twice, once
    ''' for each button, and repaints twice.
    ''' </summary>
    Private Sub RdoBaseOfBar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoBaseOfBar.CheckedChanged, RdoTopOfBar.CheckedChanged
        Me.Invalidate(True)
    End Sub

#End Region 'Cricket Graph Methods

#End Region 'Methods

End Class
