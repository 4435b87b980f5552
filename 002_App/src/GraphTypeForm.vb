Partial Public Class GraphTypeForm
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private useDatesValue As Boolean
    Private Sub NumberValuesRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberValuesRadio.CheckedChanged

        Me.useDatesValue = Not NumberValuesRadio.Checked

    End Sub

    Private Sub CalendarRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarRadio.CheckedChanged

        Me.useDatesValue = CalendarRadio.Checked

    End Sub

    ''' <summary>
    ''' Setting UseDates changes only the stored flag. The radio buttons are not updated; the next
    ''' one checked sets the flag again.
    ''' </summary>
    Public Property UseDates() As Boolean

        Get

            Return Me.useDatesValue

        End Get

        Set(ByVal value As Boolean)

            Me.useDatesValue = value
        End Set

    End Property

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

        ' Close the form.
        Me.Close()

    End Sub

End Class
