Imports System.Drawing
Imports System.Windows.Forms
Imports Graph_King.mMain
Imports Xunit

''' <summary>
''' The main window with Getting Started, as Sub Main starts them: start, new graph, samples, open, recent files.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' The Start test turns the tips setting off, so it is switched back on here; later tests in
    ''' this process then start with tips shown.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Global.App.My.MySettings.Default.ShowThisFormAtStartup = True
    End Sub

    <Fact>
    Public Sub Start_ShowsMainWindowGettingStartedAndTips()
        Dim main As MainForm = StartMainWindow()
        Assert.True(main.Visible)
        ' AllWindows is expected to list main windows in creation order: this window at index 0
        ' and the next one at index 1.
        Assert.Same(main, grapherui.AllWindows(0))
        Assert.True(GettingStarted(main).Visible)
        Assert.True(main.OwnedForms.OfType(Of TipsForm).Single.Visible)
        Assert.Equal(strNoDataEntered, main.NoDataText)

        Global.App.My.MySettings.Default.ShowThisFormAtStartup = False
        Dim second As MainForm = StartMainWindow()
        Assert.Empty(second.OwnedForms.OfType(Of TipsForm))
        Assert.Same(second, grapherui.AllWindows(1))
    End Sub

    <Theory>
    <InlineData(True, False, False, "RdoSeriesGraph", True, "TotalsLine", "Series")>
    <InlineData(False, True, False, "RdoStackGraph", False, "Bar", "Stack")>
    <InlineData(False, False, True, "RdoAreaGraph", True, "Pie", "Series")>
    Public Sub NewGraph_MakesAnEmptyGraphOfTheKindChosen(ByVal line As Boolean, ByVal bar As Boolean, ByVal pie As Boolean, ByVal style As String,
                                                        ByVal calendar As Boolean, ByVal kindName As String, ByVal barStyleName As String)
        ' The enum is parsed from its name so that InlineData can hold it. Choose is 1-based, so
        ' kind + 1 maps TotalsLine, Bar and Pie in that order to the line, bar and pie texts.
        Dim kind As GraphKind = [Enum].Parse(GetType(GraphKind), kindName)
        Dim main As MainForm = StartMainWindow()
        Dim menu As GraphMenuForm = GettingStarted(main)
        ' Every row starts from the same state, with bar checked, before the row's own kind is
        ' selected.
        menu.RdoBarGraph.Checked = True
        menu.RdoLineGraph.Checked = line
        menu.RdoBarGraph.Checked = bar
        menu.RdoPieGraph.Checked = pie
        CType(menu.Controls.Find(style, True)(0), RadioButton).Checked = True
        If calendar Then menu.RdoCalender.Checked = True Else menu.RdoNumsGraph.Checked = True
        ' For pie, the stack option and the dates-or-numbers group are expected to be disabled.
        ' For line and bar, both stay enabled.
        Assert.Equal(Not pie, menu.RdoStackGraph.Enabled AndAlso menu.GrpBoxDatesOrNums.Enabled)

        menu.BtnCreateNewGraph.PerformClick()
        Pump()
        Assert.False(menu.Visible)
        Assert.Equal(kind, gStyleVal)
        Assert.Equal(barStyleName, gBarStyleVal.ToString)
        ' dateGraph is True for the calendar rows and for the pie row.
        Assert.Equal(calendar OrElse pie, CurDetails.dateGraph)
        Assert.Empty(Records)
        ' The title uses the lower-cased kind, with "line" standing for TotalsLine, for example
        ' "Graphs - New bar graph".
        Assert.StartsWith("Graphs - New " & kind.ToString.Replace("TotalsLine", "line").ToLower & " graph", main.Text)
        Assert.Equal(Choose(kind + 1, strNoLineData, strNoBarData, strNoPieData), main.NoDataText)
    End Sub

    <Fact>
    Public Sub NewGraph_WithoutAStyle_ChangesNothing()
        Dim main As MainForm = StartMainWindow()
        main.OpenFile(Sample("demo.xml"))
        Dim menu As GraphMenuForm = GettingStarted(main)
        menu.RdoBarGraph.Checked = True
        ' With none of the style radios checked, Create is expected to leave the opened demo.xml
        ' graph untouched.
        For Each choice As RadioButton In {menu.RdoSeriesGraph, menu.RdoAreaGraph, menu.RdoStackGraph}
            choice.Checked = False
        Next
        menu.BtnCreateNewGraph.PerformClick()
        Assert.Equal(GraphKind.TotalsLine, gStyleVal)
        Assert.Equal("demo.xml", main.FileTitle)
        Assert.Equal(2, Records.Length)
    End Sub

    ''' <summary>
    ''' Each expected string has the form title;kind;record count;points in the first record;whether
    ''' the first record's colour covers more than 50 pixels with Getting Started hidden. This is
    ''' what Forms.Main prints for each link.
    ''' </summary>
    <Theory>
    <InlineData("Lnk0", "vietnam.line;Bar;1;21;True")>
    <InlineData("Lnk1", "demo.xml;TotalsLine;2;12;True")>
    <InlineData("Lnk2", "WebGraphCookbook.xml;TotalsLine;3;8;True")>
    <InlineData("Lnk3", "traffic.xml;TotalsLine;1;14;True")>
    Public Sub SampleLink_OpensAndDrawsTheSampleBesideTheProgram(ByVal link As String, ByVal shown As String)
        ' The links look for the samples beside the running program, so the program runs as a
        ' process of its own from the folder that holds App.exe and the samples.
        Assert.Equal(shown, RunProgram(link))
    End Sub

    <Fact>
    Public Sub Open_ThroughTheFileDialog_FromMenuAndGettingStarted()
        Dim main As MainForm = StartMainWindow()
        ' Mono's dialog would start in the folder it last showed, which a run before may have deleted.
        main._openFileDialog.InitialDirectory = Sample("")
        ' ChooseFile types the full path into the dialog's editable combo box and presses Open.
        WhenDialogShows(Sub(dialog) ChooseFile(dialog, Sample("traffic.xml")))
        main._openMenuItem.PerformClick()
        Assert.Equal("traffic.xml", main.FileTitle)
        ' traffic.xml is saved with its line shadow switched on.
        Assert.True(CurDetails.lineShadow.showShadow)

        WhenDialogShows(Sub(dialog) ChooseFile(dialog, Sample("vietnam.line")))
        ' Import on Getting Started goes through the same file dialog as the Open menu.
        GettingStarted(main).BtnImport.PerformClick()
        Assert.Equal("vietnam.line", main.FileTitle)
        Assert.Equal(GraphKind.Bar, gStyleVal)
    End Sub

    <Fact>
    Public Sub Open_AFileThatIsNotAGraph_IsRefusedAndTheGraphStays()
        Dim main As MainForm = StartMainWindow()
        main.OpenFile(Sample("demo.xml"))
        Dim shownRecords() As graphKingRecordType = Records
        ' GetTempFileName creates an empty file. It is then given XML that is not a saved graph.
        Dim notAGraph As String = IO.Path.GetTempFileName
        IO.File.WriteAllText(notAGraph, "<graph>not a saved graph</graph>")

        ' The refusal message box is modal. Closing it lets OpenFile return.
        Dim refusal As List(Of Form) = WhenDialogShows(Sub(dialog) dialog.Close())
        main.OpenFile(notAGraph)
        Assert.Single(refusal)
        ' The same array instance means the records were neither reloaded nor replaced.
        Assert.Same(shownRecords, Records)
        Assert.Equal("demo.xml", main.FileTitle)
        Assert.DoesNotContain(notAGraph, main.RecentFiles)
        IO.File.Delete(notAGraph)
    End Sub

    <Fact>
    Public Sub GettingStarted_ListsTheFilesOpenedInThisRun()
        Dim main As MainForm = StartMainWindow()
        main.OpenFile(Sample("demo.xml"))
        main.OpenFile(Sample("traffic.xml"))
        ' demo.xml is opened twice but is expected to be listed once, most recent first, so
        ' traffic.xml comes second.
        main.OpenFile(Sample("demo.xml"))

        Dim menu As New GraphMenuForm
        ' A modal dialog is expected when this menu shows with AutoCreateGraph set. It is closed
        ' so that the label can be read.
        WhenDialogShows(Sub(dialog) dialog.Close())
        menu.AutoCreateGraph = True
        menu.Show()
        Pump()
        ' The label holds a heading, then one path per line, separated by CRLF.
        Dim listed() As String = menu.LblRecentFiles.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal({"Recently used Files", Sample("demo.xml"), Sample("traffic.xml")}, listed)
    End Sub
End Class
