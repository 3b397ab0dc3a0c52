Imports ComputerBuddy.My.MyProject
Imports ComputerBuddy.Tests.Program

' Screens of another version, which the program builds but does not open.
Public Class OtherVersionTests
    Inherits ProgramTest

    <Test>
    Public Sub Job15_TextsResizesHelpsShowsTheMenuAndSavesOnHide()
        Dim texts = Forms.frmTexts
        texts.Show()
        ' The form opens 417 high, and lblDots switches it to the 594-high layout.
        Assert.AreEqual(417, texts.Height)
        Raise(texts.lblDots, "OnClick")
        Assert.AreEqual(594, texts.Height)
        Raise(texts.lbl3, "OnClick")
        StringAssert.StartsWith("speak: important, there are 3", Spoken()(0))
        Raise(texts.lblTop, "OnClick")
        Assert.IsTrue(Forms.frmIntroduction.ContextMenuStrip.Visible)
        Forms.frmIntroduction.ContextMenuStrip.Hide()
        texts.TextBox6.Text = " old notes "
        Raise(texts.lblMin, "OnClick")
        ' Minimising leaves only lblLeftSide on screen, the hidden position the right-side panel
        ' also uses.
        Assert.AreEqual(Forms.frmEngine.screenWidth - texts.lblLeftSide.Width, texts.Left)
        ' Hiding saves the notes trimmed to text6.txt under frmEngine.MyPath, as the right-side
        ' panel does (Job13).
        Assert.AreEqual("old notes", Saved("text6.txt"))
        texts.Hide()
    End Sub

    <Test>
    Public Sub TextsPastesKeyCharactersAsText()
        Dim box = FocusedTextBox()
        Forms.frmTexts.TextBoxP2.Text = " plain words "
        ' Pump lets the typed keys reach the focused box before the check, and the text arrives
        ' trimmed.
        Forms.frmTexts.paste2()
        Pump()
        Assert.AreEqual("plain words", box.Text)
        box.FindForm().Dispose()
        ' Mono's SendKeys cannot type these characters even escaped, so the escaping is read directly.
        Assert.AreEqual("1{+}1=2 {(}a{^}b{)} 5{%} {~}{[}x{]} {{}y{}}", ComputerBuddy.frmTexts.escapeKeys("1+1=2 (a^b) 5% ~[x] {y}"))
    End Sub

    <Test>
    Public Sub Job16_AccuracyUnmutesAndRestartsTheTimer()
        Forms.frmAccuracy.Show()
        Assert.AreEqual(New Point(128, 64), Forms.frmAccuracy.Location)
        Forms.frmEngine.Mute()
        Raise(Forms.frmAccuracy.lblLastResult, "OnClick")
        Assert.AreEqual(-64, Forms.frmEngine.Top)
        ' Clicking lblLastResult turns Timer3 back on, which ProgramTest's setup had turned off.
        Assert.IsTrue(Forms.frmEngine.Timer3.Enabled)
        Forms.frmAccuracy.Hide()
    End Sub
End Class
