Imports ComputerBuddy.My.MyProject
Imports ComputerBuddy.Tests.Program

''' <summary>
''' Say queues one line on the microphone and pumps the forms for 300 ms, so each assertion sees the
''' engine after the command that line was matched to has been handled; ProgramTest's setup clears
''' what was spoken and stops Timer3.
''' </summary>
Public Class EngineTests
    Inherits ProgramTest

    <Test>
    Public Sub Job01_StartListensAboveTheScreenWithThePanelSlidIn()
        ' A Top of -64 is the listening position and 64 the position after the kill command
        ' (Job02), so Top tells whether the engine is muted throughout these tests.
        Assert.AreEqual(-64, Forms.frmEngine.Top)
        Assert.AreEqual(0, Forms.frmEngine.Left)
        Assert.IsTrue(Forms.frmEngine.NotifyIcon2.Visible)
        Assert.IsTrue(Forms.frmRightSide.Visible)
        Assert.AreEqual(Forms.frmEngine.screenWidth - Forms.frmRightSide.Width + 4, Forms.frmRightSide.Left)
        ' Heard too unclearly to act on, each phrase is still matched to the grammar.
        For Each phrase In {"computer, kill", "computer, buddy", "computer, copy and read", "computer, stop reading", "computer, paste 1", "computer, paste 2"}
            ' Replacing the first five characters with '#####' leaves a line of the same length
            ' five edits from its phrase, e.g. 'computer, kill' at 1 - 5/14 ≈ 0.64, and lastResult
            ' still holds the full phrase it was matched to.
            Say("#####" & phrase.Substring(5))
            Assert.AreEqual(phrase, Forms.frmEngine.lastResult)
        Next
    End Sub

    <Test>
    Public Sub Job02_KillMutesAndShowsTheMarker()
        ' meHide alone leaves Top at -64, as Job07 shows, so the 64 asserted next can only come
        ' from the kill command.
        Forms.frmEngine.meHide()
        Say("computer, kill")
        Assert.AreEqual(64, Forms.frmEngine.Top)
        Assert.AreEqual(23, Forms.frmEngine.lblMain.Width)
        ' The heard command's label on the commands panel turns LightGreen, which marks which
        ' command acted.
        Assert.AreEqual(Color.LightGreen, Forms.frmVerbalCommands.lbl1.ForeColor)
    End Sub

    <Test>
    Public Sub Job03_BuddyUnmutesAndShowsTheCommandsForThreeSeconds()
        Forms.frmEngine.Mute()
        Forms.frmVerbalCommands.Hide()
        Say("computer, buddy")
        Assert.AreEqual(-64, Forms.frmEngine.Top)
        Assert.IsTrue(Forms.frmVerbalCommands.Visible)
        ' Accuracy is the confidence as a percentage; the exact phrase has similarity 1, shown as
        ' 100%.
        Assert.AreEqual("100%", Forms.frmVerbalCommands.lblAccuracy.Text)
        Assert.AreEqual(Color.LightGreen, Forms.frmVerbalCommands.lbl1a.ForeColor)
        ' Waits past three seconds so Timer3, which the command started, has hidden the panel.
        Pump(3300)
        Assert.IsFalse(Forms.frmVerbalCommands.Visible)
        Forms.frmVerbalCommands.Show()
        ' The accuracy labels stay hidden when the panel comes back, so a reshown panel shows no
        ' stale accuracy.
        Assert.IsFalse(Forms.frmVerbalCommands.lblAccuracy.Visible)
        Assert.IsFalse(Forms.frmVerbalCommands.lblAccuracy2.Visible)
        Forms.frmVerbalCommands.Hide()
    End Sub

    <Test>
    Public Sub Job04_CopyAndReadSpeaksTheClipboard()
        Clipboard.SetText("Hello There")
        Say("computer, copy and read")
        ' The clipboard is spoken in lowercase: 'Hello There' becomes 'hello there'.
        Assert.Contains("speak: hello there", Spoken())
        Assert.AreEqual(Color.LightGreen, Forms.frmRightSide.lbl2.ForeColor)
        Clipboard.Clear()
        Say("computer, copy and read")
        ' With the clipboard empty a fixed message is spoken instead, matched here word for word.
        Assert.Contains("speak: there is nothing on the windows clipboard to reed.", Spoken())
    End Sub

    <Test>
    Public Sub Job05_StopReadingCancelsSpeech()
        Say("computer, stop reading")
        ' Stopping speaks a single space ('speak: ' plus ' '), which Spoken keeps because it drops
        ' only empty lines.
        Assert.AreEqual({"speak:  "}, Spoken())
        Assert.AreEqual(Color.LightGreen, Forms.frmRightSide.lbl2a.ForeColor)
    End Sub

    <Test>
    Public Sub Job06_PasteTypesIntoTheFocusedWindow()
        Forms.frmRightSide.TextBoxP1.Text = "hello world"
        Forms.frmRightSide.TextBoxP2.Text = " and more "
        Dim box = FocusedTextBox()
        Say("computer, paste 1")
        ' The text is typed into the window FocusedTextBox marked active, not into any of the
        ' program's own boxes.
        Assert.AreEqual("hello world", box.Text)
        Assert.AreEqual(Color.LightGreen, Forms.frmRightSide.lblPaste1Command.ForeColor)
        box.FindForm().Dispose()
        ' The commands panel shown after a command takes the keyboard, as the user's click gives it back.
        box = FocusedTextBox()
        Say("computer, paste 2")
        ' TextBoxP2 holds ' and more ', so the pasted text is trimmed before it is typed.
        Assert.AreEqual("and more", box.Text)
        Assert.AreEqual(Color.LightGreen, Forms.frmRightSide.lblPaste2Command.ForeColor)
        box.FindForm().Dispose()
    End Sub

    <Test>
    Public Sub Job07_UnclearCommandsOnlyShowTheirAccuracy()
        Forms.frmEngine.meHide()
        Forms.frmVerbalCommands.lbl1.ForeColor = Color.WhiteSmoke
        Say("computer, k###")
        ' 'computer, k###' is three edits from 'computer, kill' over 14 characters: 1 - 3/14 ≈
        ' 0.786, shown as 79%, too low to act, so Top stays at -64 and lbl1 keeps its color.
        Assert.AreEqual("79%", Forms.frmVerbalCommands.lblAccuracy.Text)
        Assert.AreEqual(-64, Forms.frmEngine.Top)
        Assert.AreEqual(Color.WhiteSmoke, Forms.frmVerbalCommands.lbl1.ForeColor)
        Say("computer, ki##")
        ' 'ki##' is two edits off, 1 - 2/14 ≈ 0.857, enough to act, so kill's threshold lies
        ' between 0.79 and 0.86.
        Assert.AreEqual(64, Forms.frmEngine.Top)
        ' Reading, stopping and pasting need 0.9.
        Clipboard.Clear()
        Say("computer, copy and r###")
        ' 'computer, copy and read' has 23 characters and this line three edits: 1 - 3/23 ≈ 0.870,
        ' shown as 87%, under the 0.9 that reading needs.
        Assert.AreEqual("87%", Forms.frmVerbalCommands.lblAccuracy.Text)
        ' With the clipboard cleared, a read that did run would still speak its empty-clipboard
        ' message, so an empty Spoken shows it did not run.
        Assert.IsEmpty(Spoken())
        Assert.AreEqual(Color.WhiteSmoke, Forms.frmRightSide.lbl2.ForeColor)
    End Sub

    <Test>
    Public Sub PanelWaitingForContinueKeepsItsTimerStopped()
        Forms.frmVerbalCommands.Show()
        Forms.frmVerbalCommands.lblContinue.Visible = True
        Say("computer, buddy")
        ' While lblContinue shows, the buddy command leaves Timer3 stopped, so the panel stays
        ' until Continue is clicked (Job09).
        Assert.IsFalse(Forms.frmEngine.Timer3.Enabled)
        Forms.frmVerbalCommands.Hide()
    End Sub

    <Test>
    Public Sub EmptyPasteTextTypesNothing()
        Dim box = FocusedTextBox()
        Forms.frmRightSide.TextBoxP1.Text = "   "
        Say("computer, paste 1")
        Assert.AreEqual("", box.Text)
        ' Whitespace-only paste text types nothing and does not light the label.
        Assert.AreEqual(Color.WhiteSmoke, Forms.frmRightSide.lblPaste1Command.ForeColor)
        box.FindForm().Dispose()
    End Sub

    <Test>
    Public Sub Job08_TrayIconShowsTheMenuThatUnmutesAndExits()
        Dim menu = Forms.frmIntroduction.ContextMenuStrip
        ' Tray calls NotifyIcon2_MouseUp directly: the right button opens frmIntroduction's menu
        ' and the left one closes it.
        Tray(MouseButtons.Right)
        Assert.IsTrue(menu.Visible)
        Tray(MouseButtons.Left)
        Assert.IsFalse(menu.Visible)

        Forms.frmEngine.Mute()
        Forms.frmVerbalCommands.Hide()
        ' The menu item unmutes and shows the commands panel just as the spoken 'computer, buddy'
        ' does.
        Forms.frmIntroduction.ComputerBuddyToolStripMenuItem.PerformClick()
        Assert.AreEqual(-64, Forms.frmEngine.Top)
        Assert.IsTrue(Forms.frmVerbalCommands.Visible)
        Forms.frmVerbalCommands.Hide()

        ' Exit takes the tray icon away and asks the forms to close; here they refuse, so the run
        ' goes on.
        Dim reasons As New List(Of CloseReason)
        Dim keepOpen As FormClosingEventHandler = Sub(sender, e)
                                                      reasons.Add(e.CloseReason)
                                                      e.Cancel = True
                                                  End Sub
        Dim open = Application.OpenForms.Cast(Of Form)().ToList()
        open.ForEach(Sub(f) AddHandler f.FormClosing, keepOpen)
        Dim iconGone = False
        AddHandler Forms.frmEngine.NotifyIcon2.Disposed, Sub() iconGone = True
        Forms.frmIntroduction.ExitToolStripMenuItem.PerformClick()
        open.ForEach(Sub(f) RemoveHandler f.FormClosing, keepOpen)
        ' The handlers are removed before asserting so the forms can close again after this test.
        Assert.Contains(CloseReason.ApplicationExitCall, reasons)
        Assert.IsTrue(iconGone)
    End Sub
End Class
