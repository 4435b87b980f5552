Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows in the tests: starts the main window, lets it handle its
''' messages, and answers modal dialogs.
''' </summary>
Friend Module Forms

    ''' <summary>
    ''' Runs the program in a process of its own, from the folder of App.exe and its samples:
    ''' "mono App.Tests.exe Lnk0" clicks that link of Getting Started and prints what the main
    ''' window then shows; "mono App.Tests.exe tips True" runs Sub Main, prints whether the tips
    ''' came up at the start, then sets their "show at startup" choice from the Help menu, closes
    ''' them with their Close button, prints whether they are still shown and ends the program.
    ''' </summary>
    Sub Main(ByVal args() As String)
        If args(0) = "tips" Then
            ' A user of its own drives the program through its message loop.
            Dim user As New Threading.Thread(
                Sub()
                    Dim main As MainForm = Nothing
                    Do
                        Threading.Thread.Sleep(200)
                        If MainForm._openWindows IsNot Nothing Then main = grapherui.AllWindows(0)
                    Loop Until main IsNot Nothing AndAlso main.IsHandleCreated
                    main.Invoke(New MethodInvoker(
                        Sub()
                            Console.Write(main.OwnedForms.OfType(Of TipsForm).Any)
                            main._tipsMenuItem.PerformClick()
                            Dim tips As TipsForm = main.OwnedForms.OfType(Of TipsForm).Last
                            tips.ShowAtStartupCheckBox.Checked = CBool(args(1))
                            tips.CloseButton.PerformClick()
                            Console.Write(";" & tips.Visible)
                        End Sub))
                    main.Invoke(New MethodInvoker(AddressOf main._exitMenuItem.PerformClick))
                End Sub)
            user.IsBackground = True
            user.Start()
            grapherui.Main()
            Exit Sub
        End If
        Dim shown As MainForm = StartMainWindow()
        ClickLink(CType(GettingStarted(shown).Controls.Find(args(0), True)(0), LinkLabel))
        Dim records() As Graph_King.mMain.graphKingRecordType = Graph_King.mMain.Records
        Console.Write(String.Join(";", shown.FileTitle, Graph_King.mMain.gStyleVal, records.Length, records(0).gE.Length,
                                  Not GettingStarted(shown).Visible AndAlso CountPixels(DrawnGraph(shown), records(0).colourARGB) > 50))
    End Sub

    Function RunProgram(ByVal ParamArray args() As String) As String
        Dim run As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.Tests.exe") & """ " & String.Join(" ", args))
        run.UseShellExecute = False
        run.RedirectStandardOutput = True
        Using program As Process = Process.Start(run)
            Dim ended As Boolean = program.WaitForExit(60000)
            If Not ended Then program.Kill()
            Xunit.Assert.True(ended)
            RunProgram = program.StandardOutput.ReadToEnd
        End Using
    End Function

    Function Sample(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    Function GettingStarted(ByVal main As MainForm) As GraphMenuForm
        Return main.OwnedForms.OfType(Of GraphMenuForm).Single
    End Function

    Function StartMainWindow() As MainForm
        Dim main As New MainForm
        main.Show()
        Pump()
        Return main
    End Function

    Sub Pump()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Next
    End Sub

    ''' <summary>
    ''' Hands the next modal dialog to answer as soon as it shows; answer has to close it. Returns
    ''' a list that then holds the dialog.
    ''' </summary>
    Function WhenDialogShows(ByVal answer As Action(Of Form)) As List(Of Form)
        Dim shown As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing OrElse shown.Count > 0 Then Exit Sub
                timer.Dispose()
                shown.Add(dialog)
                answer(dialog)
            End Sub
        timer.Start()
        Return shown
    End Function

    ''' <summary>
    ''' Answers a file dialog with the path, as a user types it and presses Open.
    ''' </summary>
    Sub ChooseFile(ByVal dialog As Form, ByVal path As String)
        AllControls(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        DialogButton(dialog, "Open").PerformClick()
    End Sub

    Function DialogButton(ByVal dialog As Form, ByVal text As String) As Button
        Return AllControls(dialog).OfType(Of Button).First(Function(b) b.Text = text)
    End Function

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Calls a protected member of a control, as the window system's messages do.
    ''' </summary>
    Sub CallProtected(ByVal target As Control, ByVal name As String, ByVal argument As Object)
        Dim method As Reflection.MethodInfo = Nothing
        Dim type As Type = target.GetType
        While method Is Nothing
            method = type.GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
            type = type.BaseType
        End While
        method.Invoke(target, New Object() {argument})
        Pump()
    End Sub

    Sub ClickLink(ByVal link As LinkLabel)
        CallProtected(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    Sub PressKey(ByVal target As Control, ByVal key As Keys)
        Const WM_KEYDOWN As Integer = &H100
        CallProtected(target, "WndProc", Message.Create(target.Handle, WM_KEYDOWN, New IntPtr(key), IntPtr.Zero))
    End Sub

    ''' <summary>
    ''' The graph as the main window paints it.
    ''' </summary>
    Function DrawnGraph(ByVal main As MainForm) As Drawing.Bitmap
        Dim box As PictureBox = main._graphPictureBox
        Dim picture As New Drawing.Bitmap(box.Width, box.Height)
        box.DrawToBitmap(picture, New Drawing.Rectangle(0, 0, box.Width, box.Height))
        Return picture
    End Function

    Function CountPixels(ByVal picture As Drawing.Bitmap, ByVal colour As Drawing.Color) As Integer
        Return CountPixels(picture, Function(pixel) pixel.ToArgb = colour.ToArgb)
    End Function

    Function CountPixels(ByVal picture As Drawing.Bitmap, ByVal match As Func(Of Drawing.Color, Boolean)) As Integer
        CountPixels = 0
        For x As Integer = 0 To picture.Width - 1
            For y As Integer = 0 To picture.Height - 1
                If match(picture.GetPixel(x, y)) Then CountPixels += 1
            Next
        Next
    End Function

    Sub CloseAll()
        For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToList
            openForm.Dispose()
        Next
        Pump()
    End Sub

End Module
