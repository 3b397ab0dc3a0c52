''' <summary>
''' Holds the tray icon's menu and a file helper: WriteMe creates frmEngine.MyPath before
''' overwriting the named file there, the menu's Computer Buddy item hands off to
''' frmEngine.computerBuddyClick, and Exit disposes frmEngine's tray icon before calling
''' Application.Exit.
''' </summary>
Public Class frmIntroduction

    ' The tray icon's menu; this form itself is never shown.
    Sub showContextMenu()
        ContextMenuStrip.Show(Cursor.Position)
    End Sub

    Sub WriteMe(ByVal fileName, ByVal text)
        My.Computer.FileSystem.CreateDirectory(frmEngine.MyPath)
        My.Computer.FileSystem.WriteAllText(frmEngine.MyPath & fileName, text, False)
    End Sub

    Private Sub ComputerBuddyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComputerBuddyToolStripMenuItem.Click
        frmEngine.computerBuddyClick()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        frmEngine.NotifyIcon2.Dispose()
        Application.Exit()
    End Sub
End Class
