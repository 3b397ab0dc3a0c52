Public Class frmAccuracy

    ' used to do initial form setup/placement/visibility
    Private Sub frmAccuracy_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load

        ' This fixed placement is set on every load.
        Left = 128
        Top = 64
        ' Height 25 matches the label's designer height; AutoSize with GrowAndShrink can still
        ' resize the form to fit the label text.
        Height = 25
        Width = 320

        Application.DoEvents()
        Me.Show()

    End Sub

    ' explains the confidence level of the last verbal command.
    Private Sub lblLastAccuracy_Click(sender As Object, e As EventArgs)

        frmEngine.speak("this number indicates the level of confidence that the last verbal " & _
                   "command was understood.")
    End Sub

    ' used to unmute and reset the timer after reviewing results.
    Private Sub lblLastResult_Click(sender As Object, e As EventArgs) _
        Handles lblLastResult.Click

        Call frmEngine.unMute()
        Call frmEngine.resetTimer3()

    End Sub
End Class
