''' <summary>
''' A side panel form that slides in from the right screen edge and holds a notes box, two saved
''' paste texts and a copy box that either searches Google or launches an address. The form is moved
''' by dragging its body or the info label, and releasing it far enough right parks it so only the
''' left strip shows; clicking that strip toggles it back in. RightSideHide saves the notes and
''' paste texts through frmIntroduction.WriteMe. Selecting text in the notes or paste boxes copies
''' it to the clipboard. checkLaunch decides from the copy box's prefix whether the search icon or
''' the launch icon is shown, and Enter in that box runs whichever one is visible.
''' </summary>
Public Class frmRightSide

    ''' <summary>
    ''' These three counters are one-shot flags: once a counter holds its marker value (99, 98 or
    ''' 97), the long spoken message is replaced by a short one, or dropped for cnt97.
    ''' </summary>
    Dim cnt99 As Object = 0 'saytips
    Dim cnt98 As Object = 0 'saywww
    Dim cnt97 As Object = 0 'to get back message


    ''' <summary>
    ''' Set by dragDown and cleared by dragUp; mousex and mousey hold the cursor's offset from the
    ''' form's top-left corner.
    ''' </summary>
    Dim drag As Boolean 'drag window code
    Dim mousex As Integer, mousey As Integer
    Dim SelectedText As Object = ""

    ''' <summary>
    ''' Stores the grab offset so dragMove keeps the same point under the pointer, e.g. cursor X 900
    ''' with Left 700 gives mousex 200, so moving the cursor to 950 puts Left at 750.
    ''' </summary>
    Private Sub dragDown()
        On Error Resume Next

        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub
    Private Sub dragMove()
        On Error Resume Next

        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub dragUp()
        drag = False
        'if past the left edge of the screen, snap to the left edge
        If (Left < 0) Then Left = 0
        ' Parks the form once less than two thirds of its width would stay visible, e.g. a 1920
        ' screen and width 585 give a threshold of 1530.
        If Left > (frmEngine.screenWidth - Width * 2 / 3) Then RightSideHide()
    End Sub

    Private Sub frmRightSide_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        dragDown()
    End Sub

    Private Sub frmRightSide_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        dragMove()
    End Sub
    Private Sub frmRightSide_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        dragUp()
    End Sub

    Private Sub lblInfoTextBuddy_MouseDown(sender As Object, e As MouseEventArgs) Handles lblInfoTextBuddy.MouseDown
        dragDown()
    End Sub
    Private Sub lblInfoTextBuddy_MouseMove(sender As Object, e As MouseEventArgs) Handles lblInfoTextBuddy.MouseMove
        dragMove()
    End Sub
    Private Sub lblInfoTextBuddy_MouseUp(sender As Object, e As MouseEventArgs) Handles lblInfoTextBuddy.MouseUp
        dragUp()
    End Sub

    Private Sub frmRightSide_Click(sender As Object, e As EventArgs) Handles Me.Click
        frmEngine.speak("")
        frmEngine.allWhiteSmoke()

    End Sub

    ''' <summary>
    ''' On Error Resume Next lets each write be attempted even if an earlier one fails; the Err
    ''' check afterwards speaks a failure message if an error was recorded.
    ''' </summary>
    Public Sub SaveChanges()
        On Error Resume Next

        ' The trimmed text is written back to the box so the box shows exactly what is saved.
        TextBox6.Text = Trim(TextBox6.Text)
        Application.DoEvents()
        frmIntroduction.WriteMe("text6.txt", TextBox6.Text) 'save the notes

        TextBoxP1.Text = Trim(TextBoxP1.Text)
        TextBoxP2.Text = Trim(TextBoxP2.Text)
        Application.DoEvents()
        frmIntroduction.WriteMe("paste1.txt", TextBoxP1.Text) 'save the paste 1 text
        frmIntroduction.WriteMe("paste2.txt", TextBoxP2.Text) 'save the paste 2 text
        If Err.Number <> 0 Then frmEngine.speak("your notes and paste texts could not be saved")

    End Sub

    Private Sub minimize()
        RightSideHide()
        SaveChanges()
    End Sub

    Private Sub lblStartP1_Click_1(sender As Object, e As EventArgs) Handles lblStartP1.Click
        ' Each click switches the box between masked and visible text.
        If TextBoxP1.PasswordChar = "*" Then
            TextBoxP1.PasswordChar = ""
        Else
            TextBoxP1.PasswordChar = "*"

        End If
    End Sub

    Private Sub lblStartP2_Click(sender As Object, e As EventArgs) Handles lblStartP2.Click
        If TextBoxP2.PasswordChar = "*" Then
            TextBoxP2.PasswordChar = ""
        Else
            TextBoxP2.PasswordChar = "*"
        End If

    End Sub

    ''' <summary>
    ''' Only the first copy speaks the full phrase; every later copy says just "copied".
    ''' </summary>
    Sub speakCopied()
        If cnt99 <> 99 Then frmEngine.speak("copied to the windows clipboard") : cnt99 = 99 Else frmEngine.speak("copied")
    End Sub
    Private Sub TextBoxP1_MouseUp(sender As Object, e As MouseEventArgs) Handles TextBoxP1.MouseUp
        On Error Resume Next
        frmEngine.allWhiteSmoke()
        ' Copies the trimmed selection when the mouse is released, with no spoken feedback.
        If TextBoxP1.SelectionLength > 0 Then
            Clipboard.SetText(Trim(TextBoxP1.SelectedText))
        End If
    End Sub
    Private Sub TextBoxP2_MouseUp(sender As Object, e As MouseEventArgs) Handles TextBoxP2.MouseUp
        On Error Resume Next
        frmEngine.allWhiteSmoke()
        If TextBoxP2.SelectionLength > 0 Then
            Clipboard.SetText(Trim(TextBoxP2.SelectedText))
        End If
    End Sub


    Private Sub sayWWW()
        If cnt98 <> 98 Then frmEngine.speak(TextBoxCopy.Text & " , launched") : cnt98 = 98 Else frmEngine.speak("launched")
    End Sub
    Private Sub Google()
        'performs a google search using the TextBoxCopy text
        On Error Resume Next
        ' Blank text opens an empty search page; otherwise the query is escaped so spaces and
        ' ampersands survive, e.g. "a b&c" becomes "a%20b%26c".
        If Trim(TextBoxCopy.Text) = "" Then
            Process.Start("http://google.com/search?q=")
            frmEngine.speak("google")
        Else
            Process.Start("http://www.google.com/search?hl=en&q=" & Uri.EscapeDataString(TextBoxCopy.Text) & "&aq=f&oq=")
            frmEngine.speak("searching, " & TextBoxCopy.Text)
        End If
    End Sub
    Private Sub Launch()
        On Error Resume Next      'don't delete
        frmEngine.playclick()
        Application.DoEvents()
        sayWWW()
        ' The shell opens the text with its associated handler, normally the default browser for
        ' an address; any failure is swallowed by Resume Next.
        Process.Start(TextBoxCopy.Text) 'Launch. don't change this
    End Sub

    Private Sub TextBoxCopy_MouseUp(sender As Object, e As MouseEventArgs) Handles TextBoxCopy.MouseUp
        On Error Resume Next

        frmEngine.allWhiteSmoke()
        ' checkLaunch runs first so the icon matches the text even when nothing is selected; the
        ' selection here is copied untrimmed, unlike the paste boxes.
        checkLaunch()
        If TextBoxCopy.SelectionLength > 0 Then
            Application.DoEvents()
            Clipboard.SetText(TextBoxCopy.SelectedText)
            Application.DoEvents()
        End If
    End Sub
    Private Sub frmRight_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Application.DoEvents()

        ' The form starts with a fixed size and is then placed fully past the right screen edge,
        ' so it stays hidden until RightSideShow slides it in.
        Width = 585
        Height = 646

        Top = 32



        lblLeftSide.Height = Height
        TextBox6.Select(0, 0)


        ' Both icons share one position, and checkLaunch shows only one of them at a time.
        picGoogle.Left = picEarth.Left
        Application.DoEvents()

        Left = frmEngine.screenWidth            'set desktop far right

    End Sub

    Sub RightSideShow()
        ' Resetting Left to the screen edge makes the slide start from the edge wherever the form
        ' was.
        Left = frmEngine.screenWidth
        showFromRight()

        TextBox6.Select(0, 0)
        TextBox6.Focus()

    End Sub
    Sub RightSideHide()
        ' Leaves only the lblLeftSide strip on screen, and that strip is the click target that
        ' brings the form back.
        Left = frmEngine.screenWidth - lblLeftSide.Width
        frmEngine.playclick()
        SaveChanges()
    End Sub
    Private Sub showFromRight()
        Application.DoEvents()
        ' Moves one pixel per step until Left reaches screenWidth - Width + 4, e.g. 1920 and 585
        ' stop at 1339 after 581 steps; 1111 caps the loop.
        For i = 1 To 1111
            Left = Left - 1
            If Left <= frmEngine.screenWidth - Width + 4 Then Exit For

        Next
    End Sub
    Private Sub HideToRight()
        'right scroll
        frmEngine.playclick()
        Application.DoEvents()
        ' Slides right one pixel per step until only 8 pixels remain on screen, capped at 3333
        ' steps; unlike RightSideHide it does not save.
        For i = 1 To 3333
            Left = Left + 1

            If Left >= frmEngine.screenWidth - 8 Then Exit For
        Next
    End Sub

    Sub toggleRight()
        ' Any position left of the parked spot counts as shown and is parked; a parked or
        ' off-screen form is slid back in.
        If Left < frmEngine.screenWidth - lblLeftSide.Width Then
            RightSideHide()
        Else
            RightSideShow()
        End If
    End Sub

    Private Sub lblLeftSide_Click(sender As Object, e As EventArgs) Handles lblLeftSide.Click
        toggleRight()

    End Sub

    Private Sub lblHelp_Click(sender As Object, e As EventArgs) Handles lblHelp.Click
        frmEngine.speak("to hide this window, drag the window to the right edge of the screen. to get this window back, tap the very right edge of the screen, at the same level that the window exited.")
    End Sub

    Private Sub picGoogle_Click(sender As Object, e As EventArgs) Handles picGoogle.Click
        Google()
    End Sub

    Private Sub picEarth_Click(sender As Object, e As EventArgs) Handles picEarth.Click


        Launch()

    End Sub

    Private Sub TextBoxCopy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxCopy.KeyPress
        On Error Resume Next
        'if enter is pressed, search or launch depending on which icon is shown
        If e.KeyChar = ControlChars.Cr Then
            If picGoogle.Visible Then
                Google()
            Else
                Launch()
            End If
        End If
    End Sub

    Private Sub TextBoxCopy_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCopy.TextChanged
        frmEngine.allWhiteSmoke()
        checkLaunch()
    End Sub

    Private Sub picMin_Click(sender As Object, e As EventArgs) Handles picMin.Click
    End Sub
    Private Sub picMinClick()
        ' Runs on mouse enter rather than click; the return hint is spoken only the first time.
        If cnt97 <> 97 Then frmEngine.speak("to get this window back, tap the very right edge of the screen, at the same level that the window exited.") : cnt97 = 97
        'hide the window
        HideToRight()
        lblPaste1Command.ForeColor = Color.WhiteSmoke
        lblPaste2Command.ForeColor = Color.WhiteSmoke
    End Sub
    Private Sub picMin_MouseEnter(sender As Object, e As EventArgs) Handles picMin.MouseEnter
        picMinClick()
    End Sub

    Sub paste1()
        If Trim(TextBoxP1.Text) <> "" Then
            ' SendKeys types into the window that has focus; escapeKeys wraps + ^ % ~ braces and
            ' parentheses so they are typed as plain text, not key codes.
            SendKeys.Send(frmTexts.escapeKeys(Trim(TextBoxP1.Text)))
            Application.DoEvents()
            ' Highlights the paste 1 label and resets the paste 2 label to show which text was
            ' sent last.
            lblPaste1Command.ForeColor = Color.LightGreen
            lblPaste2Command.ForeColor = Color.WhiteSmoke
        End If
    End Sub

    Sub paste2()
        ' Same as paste1, but only the paste 2 label is highlighted and the paste 1 label keeps
        ' its color.
        If Trim(TextBoxP2.Text) <> "" Then
            SendKeys.Send(frmTexts.escapeKeys(Trim(TextBoxP2.Text)))
            Application.DoEvents()
            lblPaste2Command.ForeColor = Color.LightGreen

        End If
    End Sub


    Private Sub lblPaste1Command_Click(sender As Object, e As EventArgs) Handles lblPaste1Command.Click
        frmEngine.speak("anytime you speak this phrase, the custom paste 1 text above will be pasted the the text area that your mouse is pointing to")
        frmEngine.allWhiteSmoke()
        lblPaste1Command.ForeColor = Color.LightGreen

    End Sub

    Private Sub lblPaste2Command_Click(sender As Object, e As EventArgs) Handles lblPaste2Command.Click
        frmEngine.speak("when you speak this phrase, the custom paste 2 text above will be pasted the the text area that your mouse is pointing to")
        frmEngine.allWhiteSmoke()
        lblPaste2Command.ForeColor = Color.LightGreen

    End Sub

    Private Sub lbl2_Click(sender As Object, e As EventArgs) Handles lbl2.Click
        ' Unmuting first means the explanation is heard even while speech is muted.
        frmEngine.unMute()  'unmute and turn on speaking
        frmEngine.speak("when you speak this phrase, selected text is copied to the windows clipboard, and that selected text is then red to you. great for checking the accuracy of emails")
        frmEngine.allWhiteSmoke()
        lbl2.ForeColor = Color.LightGreen
    End Sub
    Private Sub lbl2a_Click(sender As Object, e As EventArgs) Handles lbl2a.Click
        frmEngine.unMute()
        frmEngine.speak("when you say this phrase, all speaking will stop")
        frmEngine.allWhiteSmoke()
        lbl2a.ForeColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' Appends each character's code as uppercase hex without padding, so "Hi" gives "4869" but
    ''' codes below 16 give one digit; empty input leaves hexvalue as Nothing.
    ''' </summary>
    Function StringToHex(text As String) As String
        Dim i As Integer
        Dim hexvalue As String
        For i = 0 To text.Length - 1
            hexvalue = hexvalue + Asc(text.Substring(i, 1)).ToString("x").ToUpper()
        Next i
        StringToHex = hexvalue

    End Function

    Private Sub TextBox6_MouseUp(sender As Object, e As MouseEventArgs) Handles TextBox6.MouseUp
        On Error Resume Next

        frmEngine.allWhiteSmoke()

        ' Line breaks are stripped so a multi-line selection becomes one line; CR and LF are
        ' removed first, so the CRLF replace finds nothing left.
        SelectedText = Trim(TextBox6.SelectedText.Replace(vbCr, "").Replace(vbLf, "").Replace(vbCrLf, ""))
        If SelectedText.ToString.Length > 0 Then

            ' Setting the text raises TextChanged, which already runs checkLaunch before the
            ' explicit call below.
            TextBoxCopy.Text = SelectedText

            Application.DoEvents() 'stabilize the clipboard
            Clipboard.SetText(TextBoxCopy.Text) 'copy the selected text into the TextBoxCopy box

            speakCopied() 'speaks "copied to the clipboard"
            checkLaunch()
        End If
    End Sub

    Private Sub checkLaunch()

        picEarth.Visible = False
        picGoogle.Visible = True
        If TextBoxCopy.Text.StartsWith("www.") Or TextBoxCopy.Text.StartsWith("http://") Or TextBoxCopy.Text.StartsWith("https://") Then
            picEarth.Visible = True
            picGoogle.Visible = False
        End If

    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick

    End Sub
End Class
