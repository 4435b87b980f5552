' Offers a start-up menu in front of the main grapher window: links open sample files, buttons
' import a file or close the menu, and three radio-button groups pick a graph kind that becomes a
' menu-item name. Each handler that forwards work goes to the first entry of grapherui.AllWindows
' and hides this form, so that window must exist before any of them run. AutoCreateGraph must be
' set before the form loads, because Load reads it once to decide whether to fill the recent-files
' label.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Resources

''' <summary>
''' Presents the Welcome form or Getting Started
''' for this application
''' </summary>
Public Class GraphMenuForm
	Inherits System.Windows.Forms.Form

    Private MyHelpFileNames() As String

#Region " Window Code "
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub
#End Region
    ''' <summary>
    ''' Setting True shows a message box each time, even if the value was already True.
    ''' </summary>
    Public Property AutoCreateGraph() As Boolean
        Get
            Return mAutoCreateGraph
        End Get
        Set(ByVal value As Boolean)
            mAutoCreateGraph = value

            If value Then
                MsgBox("BEYOND THE SCOPE OF THIS BOOK:  Includes an extra line in the ini file for determining other page settings.")
            End If
        End Set
    End Property
	
	''' <summary>
	''' Defaults to False, so the recent-files label stays as designed unless the property is set
	''' before Load.
	''' </summary>
	Private mAutoCreateGraph As Boolean
    ''' <summary>
    ''' Only hides the form rather than closing it, so the instance can be shown again; other
    ''' handlers call it directly to leave the menu.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub Lnk0_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lnk0.LinkClicked
        ' Each link opens a sample file from the folder the application started in, then hides the
        ' menu.
        grapherui.AllWindows(0).OpenFile(Application.StartupPath & "\vietnam.line")
        Me.Hide()
    End Sub
    Private Sub Lnk1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lnk1.LinkClicked
        grapherui.AllWindows(0).OpenFile(Application.StartupPath & "\demo.xml")
        Me.Hide()
    End Sub

    Private Sub Lnk2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lnk2.LinkClicked
        grapherui.AllWindows(0).OpenFile(Application.StartupPath & "\WebGraphCookbook.xml")
        Me.Hide()
    End Sub

    Private Sub Lnk3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lnk3.LinkClicked
        grapherui.AllWindows(0).OpenFile(Application.StartupPath & "\traffic.xml")
        Me.Hide()
    End Sub

    Private Sub RdoLineGraph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoLineGraph.CheckedChanged
        GrpBoxLineBarOrPie.Enabled = True
        GrpBoxDatesOrNums.Enabled = True
        RdoStackGraph.Enabled = True
    End Sub
    Private Sub RdoBarGraph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoBarGraph.CheckedChanged
        GrpBoxLineBarOrPie.Enabled = True
        GrpBoxDatesOrNums.Enabled = True
        RdoStackGraph.Enabled = True

    End Sub
    ''' <summary>
    ''' Pie graphs take no stacking, date-or-number or line-bar-pie sub-choices; the Line and Bar
    ''' handlers re-enable these groups.
    ''' </summary>
    Private Sub RdoPieGraph_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoPieGraph.CheckedChanged
        RdoStackGraph.Enabled = False
        GrpBoxDatesOrNums.Enabled = False
        GrpBoxLineBarOrPie.Enabled = False

    End Sub
    Private Sub BtnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImport.Click
        ' The form is hidden before the main window's open-file handler runs, and this button is
        ' passed on as the sender.
        Button1_Click(Button1, e)
        grapherui.AllWindows(0).mnuFileOpen_Click(sender, e)
    End Sub
    Private Sub BtnCreateNewGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCreateNewGraph.Click

        ' Stays empty if no graph type is checked, or if Line or Bar is checked with none of
        ' Series, Area or Stack; the empty name is still forwarded.
        Dim mnuName As String = ""

        If RdoLineGraph.Checked = True Then
            If RdoSeriesGraph.Checked = True Then
                ' RdoCalender decides Times; RdoNumsGraph, beside it in the same group box, gives
                ' Numerals.
                If RdoCalender.Checked = True Then
                    mnuName = "mnuFileLineSeriesTimes"
                Else
                    mnuName = "mnuFileLineSeriesNumerals"

                End If
            End If
            ' These checks are independent Ifs, so if more than one were checked the later one
            ' would win, Stack last. Example: Bar, Area and RdoCalender checked gives
            ' "mnuFileBarAreaTimes".
            If RdoAreaGraph.Checked = True Then
                If RdoCalender.Checked = True Then
                    mnuName = "mnuFileLineAreaTimes"

                Else
                    mnuName = "mnuFileLineAreaNumerals"

                End If
            End If
            If RdoStackGraph.Checked = True Then
                If RdoCalender.Checked = True Then
                    mnuName = "mnuFileLineStackTimes"
                Else
                    mnuName = "mnuFileLineStackNumerals"

                End If
            End If
        ElseIf RdoBarGraph.Checked = True Then
            If RdoSeriesGraph.Checked = True Then
                If RdoCalender.Checked = True Then
                    mnuName = "mnuFileBarSeriesTimes"
                Else
                    mnuName = "mnuFileBarSeriesNumerals"

                End If
            End If
            If RdoAreaGraph.Checked = True Then
                If RdoCalender.Checked = True Then
                    mnuName = "mnuFileBarAreaTimes"
                Else
                    mnuName = "mnuFileBarAreaNumerals"

                End If
            End If
            If RdoStackGraph.Checked = True Then
                If RdoCalender.Checked = True Then
                    mnuName = "mnuFileBarStackTimes"
                Else
                    mnuName = "mnuFileBarStackNumerals"

                End If
            End If

        ElseIf RdoPieGraph.Checked = True Then
            ' Pie ignores the other groups, matching their disabling in
            ' RdoPieGraph_CheckedChanged.
            mnuName = "mnuFilePieSeries"
        End If

        ' Hides the menu before the main window builds the graph, passing the menu name where a
        ' sender is expected.
        Button1_Click(Me, e)
        grapherui.AllWindows(0).frmMain_CreateNewGraph(mnuName, e)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The help file is named after the running process plus ".chm" and opens at its table of
        ' contents.
        System.Windows.Forms.Help.ShowHelp(Me, Process.GetCurrentProcess().ProcessName & ".chm", HelpNavigator.TableOfContents)
    End Sub

    Private Sub GrpBoxDatesOrNums_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrpBoxDatesOrNums.Enter

    End Sub

    Private Sub GraphMenuForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.AutoCreateGraph = True Then
            PopulateRecentFilesList()
        End If
    End Sub

    ''' <summary>
    ''' Lists under the label the files the main window opened in this run.
    ''' </summary>
    Private Sub PopulateRecentFilesList()
        Dim recentFiles() As String = grapherui.AllWindows(0).RecentFiles
        ' With no list the label keeps its designed text; an empty array still replaces it with
        ' the heading alone.
        If recentFiles Is Nothing Then Exit Sub
        ' AutoSize lets the label grow to fit one line per file under the heading.
        LblRecentFiles.AutoSize = True
        LblRecentFiles.Text = "Recently used Files" & vbCrLf & String.Join(vbCrLf, recentFiles)
    End Sub

End Class
