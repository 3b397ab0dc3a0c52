' A side panel that slides in from the right screen edge, holding a notes box (TextBox6) and two
' paste boxes that can be masked. Selecting text in any box copies it to the clipboard and speaks
' a confirmation through frmEngine.speak. A selection in the notes box also fills the one-line
' TextBoxCopy, whose icon and Enter key either search Google or launch the text as an address. The
' form can be dragged, switched between two heights, or parked so that only lblLeftSide shows at
' the right edge. SaveChanges writes all three texts through frmIntroduction.WriteMe.
Imports System.Speech.Synthesis
Imports System.Text.RegularExpressions

Public Class frmTexts
    ''' <summary>
    ''' cnt99, cnt98 and cnt97 work as first-time flags: the first call sets them to 99, 98 or 97,
    ''' so the long spoken message plays only once per form instance and later calls say less or
    ''' nothing.
    ''' </summary>
    Dim cnt99 = 0 'memory keep counting
    Dim cnt88 = 0
    Dim cnt97 = 0
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Set in frmTexts_Load to 594 and 417; toggleSize compares the current height with meHeightBig
    ''' to decide which one to apply.
    ''' </summary>
    Dim meHeightBig = 0
    Dim meHeightSmall = 0
    Dim cnt98 = 0
    Private Sub dragDown()
        On Error Resume Next
        drag = True ' Set drag mode on
        ' Stores the cursor's offset from the form's top-left corner, so dragMove keeps the same
        ' grab point under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left  ' Set the x-axis mouse position
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top ' Set the y-axis mouse position
    End Sub

    Private Sub dragMove()
        On Error Resume Next
        If drag = True Then ' Is it OK to drag?
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey ' Drag on y-axis
            Me.Left = Windows.Forms.Cursor.Position.X - mousex ' Drag on x-axis
        End If
    End Sub

    Private Sub dragUp()
        drag = False ' Set drag mode off
        ' On release the left edge is clamped at 0, and the form is parked when more than a third
        ' of it lies past the right edge; with Width 532 and screenWidth 1920 the limit is about
        ' 1565, so dropping at Left 1600 parks it.
        If Me.Left < 0 Then Me.Left = 0
        If Me.Left > frmEngine.screenWidth - (Me.Width * 2 / 3) Then
            textHide()
        End If
    End Sub

    Private Sub frmTexts_Click(sender As System.Object, e As System.EventArgs) Handles Me.Click
        frmEngine.speak("")
    End Sub

    Private Sub frmTexts_MouseDown(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.MouseEventArgs) _
                    Handles Me.MouseDown
        dragDown()
    End Sub

    Private Sub frmTexts_MouseMove(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles Me.MouseMove
        dragMove()
    End Sub

    Private Sub frmTexts_MouseUp(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.MouseEventArgs) _
                    Handles Me.MouseUp
        dragUp()
    End Sub

    Sub SaveChanges()
        ' Resume Next lets every trim and write run even if one fails; any error left in Err
        ' afterwards triggers the single spoken failure message.
        On Error Resume Next
        TextBox6.Text = Trim(TextBox6.Text)
        Application.DoEvents()
        frmIntroduction.WriteMe("text6.txt", TextBox6.Text)
        'paste
        TextBoxP1.Text = Trim(TextBoxP1.Text)
        TextBoxP2.Text = Trim(TextBoxP2.Text)
        Application.DoEvents()
        frmIntroduction.WriteMe("paste1.txt", TextBoxP1.Text)
        frmIntroduction.WriteMe("paste2.txt", TextBoxP2.Text)
        If Err.Number <> 0 Then frmEngine.speak("your notes and paste texts could not be saved")

    End Sub

    Private Sub lblHide_Click(sender As System.Object, e As System.EventArgs) Handles lblMin.Click        ' save changes
        lbl3.Visible = False
        ' The form is parked first, then the texts are saved.
        textHide()
        SaveChanges()
    End Sub

    Private Sub lblStartP1_Click_1(sender As System.Object, e As System.EventArgs) Handles lblStartP1.Click
        ' paste 1
        ' show and hide
        If TextBoxP1.PasswordChar = "*" Then
            ' A PasswordChar of Nothing (char 0) shows the text plainly, while "*" masks it.
            TextBoxP1.PasswordChar = Nothing ' chr(0)
        Else
            TextBoxP1.PasswordChar = "*"
        End If
    End Sub

    ' SendKeys treats + ^ % ~ ( ) { } [ ] as commands; wrap them so they are typed as text
    Shared Function escapeKeys(ByVal text As String) As String
        ' Each special character is wrapped in braces, so "a+(b)" becomes "a{+}{(}b{)}".
        Return Regex.Replace(text, "[+^%~(){}\[\]]", "{$0}")
    End Function

    Sub paste1()
        If Trim(TextBoxP1.Text) = "" Then Exit Sub ' return
        ' SendKeys types into whichever window has focus, and blank or whitespace-only text sends
        ' nothing.
        System.Windows.Forms.SendKeys.Send(escapeKeys(Trim(TextBoxP1.Text)))
        Application.DoEvents()
    End Sub

    Sub paste2()
        If Trim(TextBoxP2.Text) = "" Then Exit Sub ' return
        System.Windows.Forms.SendKeys.Send(escapeKeys(Trim(TextBoxP2.Text)))
        Application.DoEvents()
    End Sub

    Private Sub lblStartP2_Click(sender As System.Object, e As System.EventArgs) Handles lblStartP2.Click
        ' paste 2
        ' show and hide
        If TextBoxP2.PasswordChar = "*" Then
            TextBoxP2.PasswordChar = Nothing ' chr(0)
        Else
            TextBoxP2.PasswordChar = "*"
        End If
    End Sub

    Sub speakCopied()
        If cnt99 <> 99 Then
            frmEngine.speak("copied to the windows clipboard")
            cnt99 = 99
        Else
            frmEngine.speak("copied")
        End If
    End Sub

    Private Sub TextBox6_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseUp
        ' display in the TextBoxCopy (1 line textBox)
        ' copy to clipboard
        ' speak
        On Error Resume Next
        If TextBox6.SelectionLength > 0 Then
            TextBoxCopy.Text = Trim(TextBox6.SelectedText)
            Application.DoEvents()
            TextBoxCopy.Text = Trim(TextBoxCopy.Text)
            Application.DoEvents()
            ' copy
            Clipboard.SetText(TextBoxCopy.Text)
            ' checkLaunch runs after the copy, so the icon matches the text that was just placed
            ' in TextBoxCopy.
            speakCopied()
            checkLaunch()
        Else
        End If

    End Sub

    Private Sub checkLaunch()
        picEarth.Visible = False
        picGoogle.Visible = True
        If TextBoxCopy.Text.StartsWith("www.") Or _
            TextBoxCopy.Text.StartsWith("http://") Or _
            TextBoxCopy.Text.StartsWith("https://") _
            Then
            picEarth.Visible = True
            picGoogle.Visible = False
        Else
            ' nothing
        End If
    End Sub

    Private Sub TextBoxP1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxP1.MouseUp
        ' copy to clipboard

        On Error Resume Next
        If TextBoxP1.SelectionLength > 0 Then
            ' Unlike the notes box, this box speaks before copying and does not fill TextBoxCopy.
            speakCopied()
            Clipboard.SetText(Trim(TextBoxP1.SelectedText))
        End If
    End Sub

    Private Sub TextBoxP2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxP2.MouseUp
        ' copy to clipboard

        On Error Resume Next
        If TextBoxP2.SelectionLength > 0 Then
            speakCopied()
            Clipboard.SetText(Trim(TextBoxP2.SelectedText))
        End If
    End Sub

    Private Sub lblInfoTextBuddy_Click(sender As System.Object, e As System.EventArgs) Handles lblInfoTextBuddy.Click
        ' make smaller
        Me.Height = meHeightSmall
    End Sub

   
    Private Sub lblDots_Click(sender As System.Object, e As System.EventArgs) Handles lblDots.Click
        toggleSize()
    End Sub

    Private Sub toggleSize()
        '        make smaller
        If Me.Height = meHeightBig Then
            Me.Height = meHeightSmall
        Else
            Me.Height = meHeightBig
        End If
    End Sub

    Private Sub sayWWW()
        If cnt98 <> 98 Then
            ' The first launch reads out the address itself; later launches only say "launched".
            frmEngine.speak(TextBoxCopy.Text + " , launched")
            cnt98 = 98
        Else
            frmEngine.speak("launched")
        End If
    End Sub

    Private Sub Google()
        On Error Resume Next
        If Trim(TextBoxCopy.Text) = "" Then
            ' Blank text opens an empty search page.
            System.Diagnostics.Process.Start("http://google.com/search?q=")
            frmEngine.speak("google")
        Else
            ' EscapeDataString percent-encodes the query, so "a b&c" becomes "a%20b%26c" and
            ' cannot break the URL's parameters.
            System.Diagnostics.Process.Start("http://www.google.com/search?hl=en&q=" + Uri.EscapeDataString(TextBoxCopy.Text) + _
                                                         "&aq=f&oq=")
            frmEngine.speak("searching, " + TextBoxCopy.Text)
        End If
    End Sub

    Private Sub Launch()
        On Error Resume Next
        sayWWW()
        ' Process.Start hands the trimmed text to the system's default handler; Resume Next
        ' swallows any failure, so the spoken "launched" is heard even when nothing opens.
        System.Diagnostics.Process.Start(Trim(TextBoxCopy.Text))
    End Sub

    Private Sub TextBoxCopy_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxCopy.MouseUp
        On Error Resume Next
        If TextBoxCopy.SelectionLength > 0 Then
            Application.DoEvents()
            Clipboard.SetText(TextBoxCopy.SelectedText)
            Application.DoEvents()
            speakCopied()
        End If
    End Sub

    Private Sub frmTexts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Application.DoEvents()
        ' The form starts at the smaller height; toggleSize and lblInfoTextBuddy switch between
        ' these two values.
        Me.meHeightBig = 594
        Me.meHeightSmall = 417
        Me.Width = 532
        Me.Height = Me.meHeightSmall
        Me.Top = 32
        Me.TextBox6.Select(0, 0)
        ' Both icons share one position, and checkLaunch shows exactly one of them.
        picGoogle.Left = picEarth.Left
        Application.DoEvents()
        ' Starts fully off-screen past the right edge until textShow slides it in.
        Me.Left = frmEngine.screenWidth
    End Sub

    Public Sub textShow()
        Me.Left = frmEngine.screenWidth
        showFromRight()
        TextBox6.Select(0, 0)
        TextBox6.Focus()
    End Sub

    Public Sub textHide()
        ' Parking leaves a strip as wide as lblLeftSide on screen, so that label can be clicked to
        ' bring the form back.
        Me.Left = frmEngine.screenWidth - lblLeftSide.Width
    End Sub

    Private Sub showFromRight() ' just row 4 to move window
        Application.DoEvents()
        ' Slides one pixel per step until Left is no more than screenWidth - Width + 4, with a
        ' 1111-step cap; with screenWidth 1920 and Width 532 it stops at 1392 after 528 steps.
        For cnt = 1 To 1111
            Me.Left = Me.Left - 1
            If Not (Me.Left > frmEngine.screenWidth - Me.Width + 4) Then Exit For
        Next
    End Sub

    Public Sub toggleRight()
        ' Any position left of the parked one counts as shown, including a spot the user dragged
        ' it to.
        If Me.Left < frmEngine.screenWidth - lblLeftSide.Width Then
            textHide()
        Else
            textShow()
        End If
    End Sub

    Private Sub lblLeftSide_Click(sender As System.Object, e As System.EventArgs) Handles lblLeftSide.Click
        toggleRight()
    End Sub

    Private Sub lbl3_Click(sender As System.Object, e As System.EventArgs) Handles lbl3.Click
        frmEngine.speak("important, there are 3 really quick ways to" _
                   + " show/hide this window . one. verbally, say, computer, or tablet, right . two. tap the microphone icon in the notification area. three. tap the upper half of the right side of your screen. give all 3 a try.word " _
                   + " first, hide this window by tapping the word hide.")
    End Sub

    Private Sub toggleComputerBuddy()
        ' The hint about the microphone icon is spoken only the first time, but the context menu
        ' opens on every click.
        If cnt97 <> 97 Then
            frmEngine.speak("you can also show the computer buddy window by pressing, and holding, the microphone icon, in the notification area")
            cnt97 = 97
        End If
        frmIntroduction.showContextMenu()
    End Sub

    Private Sub picGoogle_Click(sender As System.Object, e As System.EventArgs) Handles picGoogle.Click
        Google()
    End Sub

    Private Sub picEarth_Click(sender As System.Object, e As System.EventArgs) Handles picEarth.Click
        Launch()
    End Sub

    Private Sub TextBoxCopy_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxCopy.KeyPress
        On Error Resume Next
        ' Enter runs the same action as clicking whichever icon checkLaunch left visible.
        If e.KeyChar = ControlChars.Cr Then
            If picGoogle.Visible = True Then
                Google()
            Else
                Launch()
            End If
        End If
    End Sub

    Private Sub TextBoxCopy_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxCopy.TextChanged
        ' The icon is updated as the text is typed or pasted, not only after a selection in the
        ' notes box.
        checkLaunch()
    End Sub

    Private Sub lblTop_Click(sender As System.Object, e As System.EventArgs) Handles lblTop.Click
        toggleComputerBuddy()
    End Sub
End Class
