' Keeps a show-at-startup checkbox in step with a user setting. The form reads the setting into
' the box when it loads, and writes the box back when it closes, so closing by any route,
' including the close button, stores the choice.
Option Explicit On 

Public Class TipsForm
    Private Sub TipsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShowAtStartupCheckBox.Checked = My.Settings.ShowThisFormAtStartup
    End Sub
	Private Sub TipsForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		My.Settings.ShowThisFormAtStartup = Me.ShowAtStartupCheckBox.Checked
	End Sub
	''' <summary>
	''' Closing here raises FormClosing, which is where the checkbox state is written back to the
	''' setting.
	''' </summary>
	Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
		Me.Close()
	End Sub

	Private Sub TipsForm_Layout(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Layout
		' DoEvents processes pending window messages during each layout pass.
		System.Windows.Forms.Application.DoEvents()
	End Sub

	Private Sub HomePageLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HomePageLink.LinkClicked
		' Starting a process with an address lets the shell open it with its registered handler.
		System.Diagnostics.Process.Start("http://www.graphviz.org/")
	End Sub

	Private Sub TipsForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

	End Sub

	Private Sub TopicTree_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TopicTree.AfterSelect

	End Sub

	Private Sub ActionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton.Click

	End Sub
End Class
