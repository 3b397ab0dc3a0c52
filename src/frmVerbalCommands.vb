''' <summary>
''' A help panel that positions itself on load, then explains each verbal command aloud: tapping a
''' label calls frmEngine.unMute before speaking its description, and marks that label green. The
''' continue label hides the panel, calls frmEngine.resetTimer3 and announces that commands can be
''' spoken.
''' </summary>
Public Class frmVerbalCommands

    Private Sub frmVerbalCommands_Click(sender As Object, e As EventArgs) Handles Me.Click

    End Sub

    Private Sub frmVerbalCommands_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Width = 407
        Me.Height = 138
        Me.Left = 128
        Me.Top = 62
        Application.DoEvents()
        Me.Show()
    End Sub

    Private Sub meHide()
        Me.Height = 165
        Me.Show()
        Me.Hide()
        frmEngine.playclick()
    End Sub

    Private Sub lbl1_Click(sender As Object, e As EventArgs) Handles lbl1.Click
        frmEngine.unMute()
        frmEngine.speak("mutes the system sound. great for muting commercials on streaming TV or videos")
        ' Mute and un-mute labels swap colours, so only the last tapped of the pair shows green.
        lbl1.ForeColor = Color.LightGreen
        lbl1a.ForeColor = Color.WhiteSmoke
    End Sub

    Private Sub lbl1a_Click(sender As Object, e As EventArgs) Handles lbl1a.Click
        frmEngine.unMute()
        frmEngine.speak("un-mutes the system sound")
        lbl1.ForeColor = Color.WhiteSmoke
        lbl1a.ForeColor = Color.LightGreen
    End Sub

    Private Sub picInfo_Click(sender As Object, e As EventArgs) Handles picInfo.Click
        frmEngine.unMute()
        frmEngine.speak("tap each verbal command below to learn what they do")
    End Sub

    Private Sub lblEnableTimer_Click(sender As Object, e As EventArgs) Handles lblContinue.Click
        Me.Height = 100
        Me.Show()
        Me.Hide()
        frmEngine.playclick()
        frmEngine.resetTimer3()
        ' Hiding the label means resetTimer3 can be triggered from here only once while this form
        ' instance exists.
        lblContinue.Visible = False
        frmEngine.speak("timer is enabled, you can speak any of the verbal commands, like, computer, buddy, at any time")
    End Sub
End Class
