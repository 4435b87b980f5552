Imports System.Drawing
Imports System.Windows.Forms
Imports Graph_King.mMain
Imports Xunit

''' <summary>
''' The dialogs as the main window opens them: help, tips, shadow, graph settings, legend options, graph type.
''' </summary>
Public Class DialogTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts with a main
    ''' window of its own. Dispose then disposes every open form, including hidden owned dialogs, so
    ''' no window carries over into the next test.
    ''' </summary>
    Private ReadOnly _main As MainForm = StartMainWindow()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub Help_ReachesTheHelpViewer()
        ' The help viewer is a host that is absent here; the call into it must not fail.
        GettingStarted(_main).Button2.PerformClick()
        ' The test passes if Button2's click returns without throwing and Getting Started is still
        ' shown afterwards.
        Assert.True(GettingStarted(_main).Visible)
    End Sub

    <Fact>
    Public Sub Tips_ShowAtStartupChoiceIsKeptToTheNextRun()
        ' Each run prints "tips shown at start;tips visible after Close". The first run stores
        ' False, so the second run starts without tips and prints "False;False". That run stores
        ' True, so the third run starts with tips and prints "True;False". Close always hides
        ' them.
        RunProgram("tips", "False")
        Assert.Equal("False;False", RunProgram("tips", "True"))
        Assert.Equal("True;False", RunProgram("tips", "True"))
    End Sub

    <Fact>
    Public Sub Shadow_ShowsTheLineGraphsShadow_AndAPresetReachesTheGraph()
        _main.OpenFile(Sample("traffic.xml"))
        ' Shadow pixels count as neutral greys with each channel below 200. The count before the
        ' dialog opens is the baseline that the chosen preset must raise.
        Dim isShadowGrey As Func(Of Color, Boolean) = Function(pixel) pixel.R = pixel.G AndAlso pixel.G = pixel.B AndAlso pixel.R < 200
        Dim greyBefore As Integer = CountPixels(DrawnGraph(_main), isShadowGrey)
        Dim shown As New List(Of Decimal)
        ' WhenDialogShows polls on a timer, so this handler runs inside the modal loop of the
        ' shadow dialog that the button click below opens. It reads the shown values, answers the
        ' presets dialog, then presses OK.
        WhenDialogShows(
            Sub(dialog)
                Dim shadowForm As ShadowSettingsForm = CType(dialog, ShadowSettingsForm)
                shown.AddRange({shadowForm.XOffsetNumeric.Value, shadowForm.YOffsetNumeric.Value, shadowForm.ShadowFocusNumeric.Value,
                                shadowForm.BlacknessNumeric.Value, If(shadowForm.ShadowCheckBox.Checked, 1, 0)})
                ' The handler has to be registered before the menu click, because the presets
                ' dialog is modal and PerformClick does not return until it closes.
                WhenDialogShows(Sub(presets) CType(presets, ShadowPresets).PresetList.SelectedIndex = 3)
                shadowForm.PresetsMenuItem.PerformClick()
                shadowForm.OkButton.PerformClick()
            End Sub)
        _main._shadowToolButton.PerformClick()

        ' The order is X offset, Y offset, focus, blackness, then the shadow check box as 1 or 0.
        ' These are the values traffic.xml's line shadow shows before any preset is applied.
        Assert.Equal({4D, 4D, 2D, 3D, 1D}, shown)
        Dim glow As shadowType = CurDetails.lineShadow
        ' Preset index 3 is expected to switch the shadow on with zero offsets, focus 8 and
        ' blackness 2.
        Assert.Equal({True, 0, 0, 8.0F, 2S}, {glow.showShadow, glow.offSet.Width, glow.offSet.Height, glow.focus, glow.blackness})
        ' DrawnGraph paints the picture box afresh into a bitmap, so the count reflects the graph
        ' after OK.
        Assert.True(CountPixels(DrawnGraph(_main), isShadowGrey) > greyBefore)
    End Sub

    <Fact>
    Public Sub Shadow_ForABarGraph_IsNotAvailable()
        _main.OpenFile(Sample("vietnam.line"))
        Dim shown As List(Of Form) = WhenDialogShows(
            Sub(dialog)
                ' Any other dialog is also closed, so an unexpected window fails the IsType check
                ' instead of leaving the test blocked in a modal loop.
                If TypeOf dialog Is InfoForm Then CType(dialog, InfoForm).CloseButton.PerformClick() Else dialog.Close()
            End Sub)
        _main._shadowToolButton.PerformClick()
        Dim note As InfoForm = Assert.IsType(Of InfoForm)(shown.Single)
        Assert.Equal("Not available for these chart types.", note.MessageLabel.Text)
        ' The note's Close button hides it; IsType has already confirmed that the one dialog shown
        ' was this note.
        Assert.False(note.Visible)
    End Sub

    <Fact>
    Public Sub GraphSettings_EscapeHideAndCloseOnlyHideIt()
        _main._graphOptionsMenuItem.PerformClick()
        Dim settings As GraphSettingsForm2 = _main.OwnedForms.OfType(Of GraphSettingsForm2).Single
        Assert.True(settings.Visible)
        ' PressKey delivers WM_KEYDOWN through the button's WndProc, so Escape reaches the form
        ' the same way a real key press would.
        PressKey(settings.BtnStarColour, Keys.Escape)
        Assert.False(settings.Visible)
        For Each hider As Button In {settings.BtnHide, settings.BtnClose}
            _main._graphOptionsMenuItem.PerformClick()
            Assert.True(settings.Visible)
            hider.PerformClick()
            ' Pump lets the hide run through the message queue before visibility is checked.
            Pump()
            Assert.False(settings.Visible)
        Next
        _main._graphOptionsMenuItem.PerformClick()
        ' Reopening reuses the same owned form, so hiding never disposes it.
        Assert.Same(settings, _main.OwnedForms.OfType(Of GraphSettingsForm2).Single)
        Assert.True(settings.Visible)
    End Sub

    <Fact>
    Public Sub GraphSettings_ColourButtonsShareTheCustomColours()
        _main._graphOptionsMenuItem.PerformClick()
        Dim settings As GraphSettingsForm2 = _main.OwnedForms.OfType(Of GraphSettingsForm2).Single
        WhenDialogShows(
            Sub(dialog)
                ' The swatch at (0, 38) in the colour dialog's grid is found by type name and
                ' position. OnClick is called by reflection, because the swatch offers no public
                ' click.
                Dim red As Control = AllControls(dialog).First(Function(c) c.GetType.Name = "SmallColorControl" AndAlso c.Location = New Point(0, 38))
                CallProtected(red, "OnClick", EventArgs.Empty)
                DialogButton(dialog, "Add To Custom Colors").PerformClick()
                DialogButton(dialog, "OK").PerformClick()
            End Sub)
        settings.BtnStarColour.PerformClick()
        Assert.Equal(Color.Red.ToArgb, settings.BtnStarColour.BackColor.ToArgb)
        ' ArrCustColours is shared storage, which the next colour button is expected to pass to
        ' its own dialog.
        Assert.Contains(Color.Red.ToArgb, BGSettingStore.ArrCustColours)

        Dim offered() As Integer = Nothing
        WhenDialogShows(
            Sub(dialog)
                ' This is read while the second dialog is open, so it captures the custom colours
                ' that dialog was given.
                offered = settings.ColourDialog.CustomColors
                DialogButton(dialog, "Cancel").PerformClick()
            End Sub)
        settings.BtnStarCircleColour.PerformClick()
        Assert.Contains(Color.Red.ToArgb, offered)
        ' Cancel leaves this button's colour unchanged and keeps red in the shared store.
        Assert.NotEqual(Color.Red.ToArgb, settings.BtnStarCircleColour.BackColor.ToArgb)
        Assert.Contains(Color.Red.ToArgb, BGSettingStore.ArrCustColours)
    End Sub

    <Fact>
    Public Sub GraphSettings_ShowCricketGraphSetsAndReadsItsBox()
        _main._graphOptionsMenuItem.PerformClick()
        Dim settings As GraphSettingsForm2 = _main.OwnedForms.OfType(Of GraphSettingsForm2).Single
        ' The property and the check box are expected to mirror each other in both directions.
        settings.ShowCricketGraph = True
        Assert.True(settings.ChkIsCricketGraph.Checked)
        settings.ChkIsCricketGraph.Checked = False
        Assert.False(settings.ShowCricketGraph)
    End Sub

    <Fact>
    Public Sub LegendOptions_HideHidesIt_AndOnClosePruneWindowsThatAreGone()
        _main.OpenFile(Sample("demo.xml"))
        ' Disposing a second main window at once leaves a dead entry in _openWindows. Entries are
        ' compared through Target.
        Dim gone As MainForm = StartMainWindow()
        gone.Dispose()
        _main._showLegendDialogMenuItem.PerformClick()
        Dim legend As LegendOptionsForm = _main.OwnedForms.OfType(Of LegendOptionsForm).Single
        Assert.True(legend.Visible)
        Assert.Contains(MainForm._openWindows, Function(window) window.Target Is gone)
        legend.BtnHide.PerformClick()
        Assert.False(legend.Visible)

        ' Unlike BtnHide, closing the form is expected to prune entries whose window is gone while
        ' keeping the live ones.
        legend.Close()
        Pump()
        Assert.DoesNotContain(MainForm._openWindows, Function(window) window.Target Is gone)
        Assert.Contains(MainForm._openWindows, Function(window) window.Target Is _main)
    End Sub

    <Fact>
    Public Sub GraphType_SetsDatesOrNumbersAsTheCheckedButtonSays()
        _main.OpenFile(Sample("WebGraphCookbook.xml"))
        Dim offered As New List(Of Boolean)
        Dim allShown As Boolean = False
        WhenDialogShows(
            Sub(dialog)
                Dim typeForm As GraphTypeForm = CType(dialog, GraphTypeForm)
                offered.Add(typeForm.UseDates)
                ' This checks the layout: the series radio sits inside its group box, and OK sits
                ' inside the form's client area.
                allShown = typeForm.GraphTypeGroupBox.ClientRectangle.Contains(typeForm.SeriesRadio.Bounds) AndAlso
                    typeForm.ClientRectangle.Contains(typeForm.OkButton.Bounds)
                typeForm.NumberValuesRadio.Checked = True
                typeForm.OkButton.PerformClick()
            End Sub)
        _main._graphStyleDropDownButton.PerformClick()
        Assert.True(allShown)
        Assert.False(CurDetails.dateGraph)

        WhenDialogShows(
            Sub(dialog)
                Dim typeForm As GraphTypeForm = CType(dialog, GraphTypeForm)
                offered.Add(typeForm.UseDates)
                ' Both radios are set one after the other, and the last one checked (Calendar)
                ' decides, so dateGraph becomes True.
                typeForm.NumberValuesRadio.Checked = True
                typeForm.CalendarRadio.Checked = True
                typeForm.OkButton.PerformClick()
            End Sub)
        _main._graphStyleDropDownButton.PerformClick()
        Assert.True(CurDetails.dateGraph)
        ' UseDates read False each time the dialog opened, because the first pass had chosen
        ' numbers.
        Assert.Equal({False, False}, offered)
    End Sub
End Class
