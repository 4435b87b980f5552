Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows in the tests: starts the main window, lets it handle its
''' messages, and answers modal dialogs.
''' </summary>
Friend Module Forms

    ''' <summary>
    ''' Run as "mono App.Tests.exe Lnk0" in the folder of App.exe: starts the main window, clicks
    ''' that link of Getting Started, and prints what the main window then shows.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim main As MainForm = StartMainWindow()
        ClickLink(CType(GettingStarted(main).Controls.Find(args(0), True)(0), LinkLabel))
        Dim records() As Graph_King.mMain.graphKingRecordType = Graph_King.mMain.Records
        Console.Write(String.Join(";", main.FileTitle, Graph_King.mMain.gStyleVal, records.Length, records(0).gE.Length,
                                  Not GettingStarted(main).Visible AndAlso CountPixels(DrawnGraph(main), records(0).colourARGB) > 50))
    End Sub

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
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Exit Sub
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
        AllControls(dialog).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
    End Sub

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Pump()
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
        CountPixels = 0
        For x As Integer = 0 To picture.Width - 1
            For y As Integer = 0 To picture.Height - 1
                If picture.GetPixel(x, y).ToArgb = colour.ToArgb Then CountPixels += 1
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
