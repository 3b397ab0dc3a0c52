Imports ComputerBuddy.My.MyProject
Imports ComputerBuddy.Tests.Program

Public Class VerbalCommandsTests
    Inherits ProgramTest

    <Test>
    Public Sub Job09_LabelsExplainAndContinueRestartsTheTimer()
        Dim panel = Forms.frmVerbalCommands
        panel.Show()
        Forms.frmEngine.Mute()
        Raise(panel.lbl1, "OnClick")
        ' Top back at -64 shows the click unmuted, while what it speaks is lbl1's description of
        ' muting.
        Assert.AreEqual(-64, Forms.frmEngine.Top)
        Assert.AreEqual(Color.LightGreen, panel.lbl1.ForeColor)
        Assert.AreEqual(Color.WhiteSmoke, panel.lbl1a.ForeColor)
        Raise(panel.lblContinue, "OnClick")
        Assert.IsFalse(panel.Visible)
        Assert.IsTrue(Forms.frmEngine.Timer3.Enabled)
        panel.Show()
        ' Continue hides itself once clicked, so a reshown panel no longer waits on it.
        Assert.IsFalse(panel.lblContinue.Visible)
        panel.Hide()
        Assert.AreEqual({"speak: mutes the system sound. great for muting commercials on streaming tv or videos",
                         "speak: timer is enabled, you can speak any of the verbal commands, like, computer, buddy, at any time"}, Spoken())
    End Sub
End Class
