Partial Public Class InfoForm

    '
    '   ---- EVENT PROCEURES  ----

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        ' Close form.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Matches the PaintEventHandler signature but has no Handles clause, so it runs only if
    ''' attached with AddHandler; its empty body draws nothing.
    ''' </summary>
    Private Sub _Not_Avail_For_Chart_Type_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
