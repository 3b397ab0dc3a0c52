Imports ComputerBuddy.My.MyProject
Imports ComputerBuddy.Tests.Program

Public Class RightSideTests
    Inherits ProgramTest

    Shared ReadOnly Property Panel As ComputerBuddy.frmRightSide
        Get
            Return Forms.frmRightSide
        End Get
    End Property

    ''' <summary>
    ''' Sets the text, selects all of it and raises MouseUp with no button, the release the panel's
    ''' boxes act on.
    ''' </summary>
    Shared Sub SelectAll(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        box.SelectAll()
        Raise(box, "OnMouseUp", Mouse())
    End Sub

    Shared Sub PressEnter()
        ' Character 13 is Enter, on which the copy box searches or launches (Job11).
        Raise(Panel.TextBoxCopy, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ' Drags the panel by the given distance and drops it.
    Shared Sub Drag(ByVal right As Integer)
        ' Mouse gives the events coordinates 0,0, so the cursor is placed before each event and
        ' the move can only be read from where the cursor is.
        Cursor.Position = New Point(Panel.Left + 100, Panel.Top + 100)
        Raise(Panel, "OnMouseDown", Mouse(MouseButtons.Left))
        Cursor.Position = New Point(Panel.Left + 100 + right, Panel.Top + 100)
        Raise(Panel, "OnMouseMove", Mouse(MouseButtons.Left))
        Raise(Panel, "OnMouseUp", Mouse(MouseButtons.Left))
    End Sub

    Shared ReadOnly Property Shown As Integer
        Get
            ' Screen width less panel width plus 4, so the panel's last 4 pixels lie off screen:
            ' e.g. 1920 - 300 + 4 = 1624.
            Return Forms.frmEngine.screenWidth - Panel.Width + 4
        End Get
    End Property

    Shared ReadOnly Property Hidden As Integer
        Get
            ' Only lblLeftSide stays on screen when the panel is hidden.
            Return Forms.frmEngine.screenWidth - Panel.lblLeftSide.Width
        End Get
    End Property

    <Test>
    Public Sub Job10_SelectedNotesGoToTheCopyBoxAndClipboard()
        Panel.TextBox6.Text = "see" & vbCrLf & "www.example.com" & vbCrLf
        ' Twenty characters cover 'see', the line break and the 15-character address but not the
        ' last break, and the copy box gets them without the line break.
        Panel.TextBox6.Select(0, 20)
        Raise(Panel.TextBox6, "OnMouseUp", Mouse())
        Assert.AreEqual("seewww.example.com", Panel.TextBoxCopy.Text)
        Assert.AreEqual("seewww.example.com", Clipboard.GetText())
        StringAssert.StartsWith("speak: copied", Spoken().Single())
        ' The copied text does not start like an address, so the search icon shows.
        Assert.IsTrue(Panel.picGoogle.Visible)
    End Sub

    <Test>
    Public Sub Job11_CopyBoxSearchesOrLaunches()
        SelectAll(Panel.TextBoxCopy, "cats")
        PressEnter()
        Raise(Panel.picGoogle, "OnClick")
        SelectAll(Panel.TextBoxCopy, "www.example.com")
        PressEnter()
        Raise(Panel.picEarth, "OnClick")
        ' Words typed over the address are searched for.
        Panel.TextBoxCopy.Text = "dogs"
        PressEnter()
        ' 'cats' is searched twice, on Enter and on the icon click; the address says ', launched'
        ' after itself on Enter but only 'launched' from picEarth; 'dogs', typed with no
        ' selection, is still searched.
        Assert.AreEqual({"speak: searching, cats", "speak: searching, cats", "speak: www.example.com , launched", "speak: launched", "speak: searching, dogs"}, Spoken())
    End Sub

    <Test>
    Public Sub Job12_PasteBoxesMaskAndCopyTrimmed()
        Panel.TextBoxP1.PasswordChar = Nothing
        Raise(Panel.lblStartP1, "OnClick")
        Assert.AreEqual("*"c, Panel.TextBoxP1.PasswordChar)
        Raise(Panel.lblStartP1, "OnClick")
        ' lblStartP1 flips the mask between '*' and none, ChrW(0) being no mask.
        Assert.AreEqual(ChrW(0), Panel.TextBoxP1.PasswordChar)
        SelectAll(Panel.TextBoxP2, "  secret  ")
        ' Selecting a paste box copies its text trimmed: '  secret  ' gives 'secret'.
        Assert.AreEqual("secret", Clipboard.GetText())
    End Sub

    <Test>
    Public Sub Job13_DroppedAtTheRightEdgeHidesAndSaves()
        Panel.RightSideShow()
        Panel.TextBox6.Text = " my notes "
        Panel.TextBoxP1.Text = "first"
        Panel.TextBoxP2.Text = "second"
        ' Two thirds of the panel's width to the right is far enough to count as dropped at the
        ' right edge.
        Drag(right:=Panel.Width * 2 \ 3)
        Assert.AreEqual(Hidden, Panel.Left)
        Assert.AreEqual("my notes", Saved("text6.txt"))
        Assert.AreEqual("first", Saved("paste1.txt"))
        Assert.AreEqual("second", Saved("paste2.txt"))
    End Sub

    <Test>
    Public Sub Job14_LabelsExplainThemselvesUntilTheFormIsClicked()
        Raise(Panel.lblHelp, "OnClick")
        Raise(Panel.lbl2, "OnClick")
        Assert.AreEqual(Color.LightGreen, Panel.lbl2.ForeColor)
        Raise(Panel.lblPaste1Command, "OnClick")
        Assert.AreEqual(Color.WhiteSmoke, Panel.lbl2.ForeColor)
        Assert.AreEqual(Color.LightGreen, Panel.lblPaste1Command.ForeColor)
        Raise(Panel, "OnClick")
        Assert.AreEqual(Color.WhiteSmoke, Panel.lblPaste1Command.ForeColor)
        ' One line per click: the help, lbl2's description, lblPaste1Command's, and an empty line
        ' as the form click resets the lit label.
        Assert.AreEqual(4, Spoken().Length)
        StringAssert.StartsWith("speak: to hide this window", Spoken()(0))
        StringAssert.StartsWith("speak: when you speak this phrase, selected text", Spoken()(1))
        Assert.AreEqual("speak: ", Spoken()(3))
    End Sub

    <Test>
    Public Sub IconFollowsWhetherTheCopyBoxHoldsAnAddress()
        For Each address In {"www.a.com", "http://a.com", "https://a.com"}
            SelectAll(Panel.TextBoxCopy, address)
            Assert.IsTrue(Panel.picEarth.Visible, address)
            Assert.IsFalse(Panel.picGoogle.Visible, address)
        Next
        SelectAll(Panel.TextBoxCopy, "a www.a.com")
        Assert.IsFalse(Panel.picEarth.Visible)
        Assert.IsTrue(Panel.picGoogle.Visible)
    End Sub

    <Test>
    Public Sub FirstCopySaysWhereItWent()
        ' A new panel, so its first copy is still its first: that one says where the text went and
        ' later ones only 'copied'.
        Using fresh As New ComputerBuddy.frmRightSide()
            fresh.Show()
            SelectAll(fresh.TextBox6, "one")
            SelectAll(fresh.TextBox6, "two")
            Assert.AreEqual({"speak: copied to the windows clipboard", "speak: copied"}, Spoken())
        End Using
    End Sub

    <Test>
    Public Sub EmptyCopyBoxOpensGoogle()
        SelectAll(Panel.TextBoxCopy, " ")
        PressEnter()
        ' A blank copy box on Enter speaks only 'google' rather than a search.
        Assert.AreEqual({"speak: google"}, Spoken())
    End Sub

    <Test>
    Public Sub DroppedPastTheLeftEdgeSnapsBack()
        Panel.RightSideShow()
        ' From Shown, moving by -Shown - 50 would put Left at -50; the panel is put back at 0.
        Drag(right:=-Panel.Left - 50)
        Assert.AreEqual(0, Panel.Left)
        Drag(right:=Shown)
        ' From 0, a move of Shown lands exactly on Shown, so a drop inside the screen keeps its
        ' position.
        Assert.AreEqual(Shown, Panel.Left)
    End Sub

    <Test>
    Public Sub StripTogglesThePanel()
        Panel.RightSideShow()
        Raise(Panel.lblLeftSide, "OnClick")
        Assert.AreEqual(Hidden, Panel.Left)
        Raise(Panel.lblLeftSide, "OnClick")
        Assert.AreEqual(Shown, Panel.Left)
    End Sub

    <Test>
    Public Sub HoveringMinimiseSlidesRightWithAOneTimeHint()
        Panel.RightSideShow()
        Raise(Panel.picMin, "OnMouseEnter")
        ' Hovering picMin parks the panel 8 pixels from the right edge.
        Assert.AreEqual(Forms.frmEngine.screenWidth - 8, Panel.Left)
        Panel.RightSideShow()
        Raise(Panel.picMin, "OnMouseEnter")
        ' The hint about getting the window back is spoken once across both hovers.
        Assert.AreEqual(1, Spoken().Count(Function(line) line.StartsWith("speak: to get this window back")))
    End Sub
End Class
