''' <summary>
''' The program's start: runs the main window and saves the settings when the program ends. It
''' also finds the main windows that are open.
''' </summary>
Module grapherui

    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New MainForm)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The i-th main window that is still open, counted in the order they were created.
    ''' </summary>
    Public Function AllWindows(ByVal i As Integer) As MainForm
        For Each window As WeakReference In MainForm._openWindows
            Dim openWindow As MainForm = CType(window.Target, MainForm)
            If openWindow IsNot Nothing AndAlso Not openWindow.IsDisposed Then
                If i = 0 Then Return openWindow
                i -= 1
            End If
        Next
        Return Nothing
    End Function

End Module

''' <summary>
''' The program's housekeeping of the windows it keeps track of.
''' </summary>
Module ac

    ''' <summary>
    ''' Drops from the list of open main windows those that are gone, collected or disposed.
    ''' </summary>
    Public Sub fmCleanUpDangelingComponents()
        MainForm._openWindows.RemoveAll(Function(window) window.Target Is Nothing OrElse CType(window.Target, Form).IsDisposed)
    End Sub

End Module
