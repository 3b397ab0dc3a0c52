' A hidden form that listens continuously for six fixed spoken phrases and turns each into an
' action: muting or restoring system volume, copying the current selection and reading it aloud,
' stopping speech, or running paste routines on another form. On load it builds an SRGS grammar
' from the phrase list, binds the recognizer to the default microphone and starts async
' recognition in multiple mode. Each result passes a confidence gate: below lowerThresHold nothing
' runs, and the copy, stop and paste phrases also need upperThresHold. Timer3 hides the command
' overlay a few seconds after the last accepted phrase, and label colours show which command ran.
Imports System.speech
Imports System.Speech.Synthesis
Imports System.Speech.AudioFormat
Imports System.Speech.Recognition
Imports System.Speech.Recognition.SrgsGrammar

Imports System.Threading


Public Class frmEngine

    Public ApplicationData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Public MyPath = ApplicationData & "\ComputerBuddy\"
    Public UserName = Environment.UserName

    ''' <summary>
    ''' The app-command code sits in the high word of the WM_APPCOMMAND lParam, so these are the
    ''' code shifted left 16 bits, e.g. &amp;HA0000 is 10 &lt;&lt; 16.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Private Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    Private Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000
    Private Const WM_APPCOMMAND As Integer = &H319

    ''' <summary>
    ''' Each call sends the message to this form's own window handle, and Windows' default handling
    ''' acts on the volume command.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Unicode)> _
    Public Shared Function SendMessageW(ByVal hWnd As IntPtr, ByVal Msg As Int32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function
    Public screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
    Public screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
    Public taskbarHeight = My.Computer.Screen.Bounds.Height - My.Computer.Screen.WorkingArea.Height


    Public synth As New SpeechSynthesizer

    Dim replier As New SpeechSynthesizer

    Private WithEvents sr As New SpeechRecognitionEngine
    Dim gram As New SrgsDocument
    Dim gramRule As New SrgsRule("Rules")
    ''' <summary>
    ''' Used as a one-shot flag: once set to 99, the notification-area hint is not spoken again.
    ''' </summary>
    Dim cnt99 = 0

    ''' <summary>
    ''' Interval in milliseconds before Timer3 hides the overlay.
    ''' </summary>
    Public timer3Value = 3000
    ''' <summary>
    ''' Set to 1 while async recognition runs, so ListenOn and ListenOff never start or cancel
    ''' twice.
    ''' </summary>
    Public swListen = 0
    ''' <summary>
    ''' Both are compared with Result.Confidence, which runs from 0 to 1. For example, 0.85 passes
    ''' 0.8, so kill and buddy run, but copy-and-read is ignored because 0.85 is below 0.9.
    ''' </summary>
    Public upperThresHold = 0.9
    Public lowerThresHold = 0.8
    Public lastResult = ""

    ''' <summary>
    ''' Select Case compares the recognized text with these fields, but the grammar below repeats
    ''' the same literals, so changing a field alone changes neither what is heard nor what matches.
    ''' </summary>
    Public commandComputerkill = "computer, kill"
    Public commandComputerBuddy = "computer, buddy"
    Public commandCopyAndRead = "computer, copy and read"
    Public commandStopReading = "computer, stop reading"
    Public commandPaste1 = "computer, paste 1"
    Public commandPaste2 = "computer, paste 2"
    Dim gramSingleE As New SrgsOneOf(New String() {"computer, kill", "computer, buddy", "computer, copy and read", "computer, stop reading", "computer, paste 1", "computer, paste 2"})


    Private Sub reco_SpeechRecognized(ByVal sender As Object, ByVal e As System.Speech.Recognition.RecognitionEventArgs) Handles sr.SpeechRecognized
        On Error Resume Next
        Application.DoEvents()
        playclick()
        lastResult = e.Result.Text

        frmVerbalCommands.lblAccuracy.Visible = True
        frmVerbalCommands.lblAccuracy2.Visible = True

        ' The percentage is shown even for rejected results, e.g. 0.756 appears as "76%".
        frmVerbalCommands.lblAccuracy.Text = FormatPercent(e.Result.Confidence, 0)

        ' Leaving here skips the colour reset and the timer restart, so a weak utterance leaves
        ' the overlay as it was.
        If e.Result.Confidence < lowerThresHold Then
            Exit Sub
        End If

        allWhiteSmoke()

        ' While lblContinue is visible the overlay is not put back on the auto-hide countdown.
        If frmVerbalCommands.lblContinue.Visible = True Then
            'do nothing.
        Else
            resetTimer3()
        End If


        Select Case e.Result.Text

            Case commandComputerkill
                Mute()
                frmVerbalCommands.lbl1.ForeColor = Color.LightGreen

            Case commandComputerBuddy

                computerBuddy()
                frmVerbalCommands.lbl1a.ForeColor = Color.LightGreen

            Case commandCopyAndRead

                ' An early Exit Sub also skips the final Show, though the labels were already
                ' reset to WhiteSmoke.
                If e.Result.Confidence < upperThresHold Then
                    Exit Sub
                Else
                    ' speak cancels earlier speech, so the second pass's reading is the one heard.
                    CopyAndRead()
                    Application.DoEvents()
                    CopyAndRead()
                    frmRightSide.lbl2.ForeColor = Color.LightGreen
                End If

            Case commandStopReading
                If e.Result.Confidence < upperThresHold Then
                    Exit Sub
                Else
                    stopReading()
                    frmRightSide.lbl2a.ForeColor = Color.LightGreen
                End If

            Case commandPaste1
                If e.Result.Confidence < upperThresHold Then
                    Exit Sub
                Else
                    frmRightSide.paste1()
                End If

            Case commandPaste2
                If e.Result.Confidence < upperThresHold Then
                    Exit Sub
                Else
                    frmRightSide.paste2()
                End If

            Case Else
                speak("case else")

        End Select

        Application.DoEvents()

        frmVerbalCommands.Show()

    End Sub

    ''' <summary>
    ''' Resets every command label on both forms so that only the latest command ends up green.
    ''' </summary>
    Sub allWhiteSmoke()

        frmVerbalCommands.lbl1.ForeColor = Color.WhiteSmoke
        frmVerbalCommands.lbl1a.ForeColor = Color.WhiteSmoke

        frmRightSide.lbl2.ForeColor = Color.WhiteSmoke
        frmRightSide.lbl2a.ForeColor = Color.WhiteSmoke

        frmRightSide.lblPaste1Command.ForeColor = Color.WhiteSmoke
        frmRightSide.lblPaste2Command.ForeColor = Color.WhiteSmoke

    End Sub

    Sub computerBuddy()

        unMute()

        frmVerbalCommands.Show()
    End Sub

    Sub computerBuddyClick()
        unMute()

        frmVerbalCommands.Show()
    End Sub

    Sub Mute()
        Application.DoEvents()
        KillSound()
        ' Moving Top to 64 brings the form on screen; meHide moves it back to -64.
        lblMain.Width = 23
        Me.Top = 64
        Application.DoEvents()
    End Sub

    Sub CopyAndRead()

        unMute()
        Application.DoEvents()
        CopySelected()
        Application.DoEvents()

        ' The clipboard is checked after the copy keystrokes, so an empty clipboard is announced
        ' instead of read.
        If Clipboard.GetText = "" Then
            speak("there is nothing on the windows clipboard to reed.")
        Else
            Application.DoEvents()
            speak("")
            Application.DoEvents()
            Clipboard.GetText()
            Application.DoEvents()


            speak(Clipboard.GetText())

        End If
    End Sub
    Sub CopySelected()
        ' SendKeys goes to the foreground window, so the copy applies to whatever application has
        ' focus.
        SendKeys.SendWait("^(c)") 'first
        Application.DoEvents()
        SendKeys.SendWait("^(c)") 'occasionally it doesn't work
    End Sub

    Sub stopReading()
        speak(" ")
    End Sub

    Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        ' addGrammarE already ends by calling ListenOn, so the call below returns at once through
        ' the swListen guard.
        addGrammarE()

        meHide()
        Me.Left = 0
        ListenOn()
    End Sub


    Sub meHide()
        Me.Top = -64
    End Sub


    Sub addGrammarE()
        On Error Resume Next

        ' Recognition is stopped before grammars are unloaded and reloaded, and the rule is
        ' removed before it is re-added so a repeat call does not add it twice.
        ListenOff()
        sr.UnloadAllGrammars()
        Application.DoEvents()

        gram.Rules.Remove(gramRule)

        gram.Rules.Add(gramRule)

        gramRule.Add(gramSingleE)

        ' Set the Root property of the SrgsDocument object to gramRule.
        gram.Root = gramRule

        ' Create a standard Grammar object using the SrgsDocument object.
        sr.LoadGrammar(New Grammar(gram))

        ' Input must be bound before RecognizeAsync in ListenOn, or recognition cannot start.
        sr.SetInputToDefaultAudioDevice()

        Timer3.Interval = timer3Value
        ListenOn()
    End Sub

    Private Sub reco_SpeechDetected(ByVal sender As Object, ByVal e As SpeechDetectedEventArgs) Handles sr.SpeechDetected

        On Error Resume Next

        Application.DoEvents()
    End Sub

    Sub ListenOn()
        On Error Resume Next
        If swListen = 1 Then Exit Sub
        ' Multiple mode keeps recognizing after each result instead of stopping after the first.
        sr.RecognizeAsync(RecognizeMode.Multiple)
        swListen = 1
    End Sub
    Sub ListenOff()
        If swListen = 0 Then Exit Sub
        On Error Resume Next
        sr.RecognizeAsyncCancel()
        swListen = 0
    End Sub

    Sub Sleep(ByRef milliseconds)
        Thread.Sleep(milliseconds)
    End Sub

    Sub speak(ByVal text)
        On Error Resume Next
        Application.DoEvents()
        ' Cancelling first means speak("") or speak(" ") works as a stop command.
        synth.SpeakAsyncCancelAll()
        synth.SpeakAsync(LCase(text))

    End Sub


    Sub higher()
        ' Fifteen single-step messages make one large volume change.
        For i = 1 To 15
            SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        Next
    End Sub
    Sub lower()
        For i = 1 To 15
            SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        Next
    End Sub
    Sub volUp()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub
    Sub volDown()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub
    Sub KillSound()
        Application.DoEvents()
        ' The up and down pair leaves the level unchanged and clears mute, so the mute toggle that
        ' follows always ends muted.
        volUp()
        Application.DoEvents()
        volDown()
        Application.DoEvents()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        Application.DoEvents()
    End Sub

    Sub unMute()
        ' A volume step clears any mute, and the down step restores the original level.
        meHide()
        Application.DoEvents()
        volUp()
        Application.DoEvents()
        volDown()
        Application.DoEvents()
    End Sub

    Sub ToggleComputerBuddy()
        ' Shows or hides the introduction form; the hint about the tray icon is spoken only on the
        ' first hide.
        If frmIntroduction.Visible = True Then
            frmIntroduction.Hide()
            If cnt99 <> 99 Then
                speak("i am now hiding as a microphone icon in the notification area located at the bottom, right, of your screen. you may have to click the up arrow to see the microphone icon")
                cnt99 = 99
            Else
            End If
        Else
            frmIntroduction.Show()
        End If
    End Sub

    Sub playclick()

        On Error Resume Next

        ' The file name is relative to the working directory; a missing file is silently ignored.
        My.Computer.Audio.Play("clickpcm.wav", AudioPlayMode.Background)
    End Sub

    Sub playswish()

        On Error Resume Next

        My.Computer.Audio.Play("swish.wav", AudioPlayMode.Background)
    End Sub

    Sub resetTimer3()
        ' Disabling and re-enabling restarts the countdown from the full interval rather than from
        ' where it was.
        Timer3.Interval = timer3Value
        Timer3.Enabled = False
        Application.DoEvents()
        Timer3.Enabled = True
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The timer is one-shot: it stops itself, and resetTimer3 re-arms it.
        Timer3.Enabled = False
        frmVerbalCommands.Hide()
        frmVerbalCommands.lblAccuracy.Visible = False
        frmVerbalCommands.lblAccuracy2.Visible = False

    End Sub


    Private Sub NotifyIcon2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon2.MouseUp
        ' A left click closes the introduction form's context menu, and a right click opens it,
        ' with the call repeated after pending events are processed.
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                frmIntroduction.ContextMenuStrip.Hide()

            Case Windows.Forms.MouseButtons.Right
                frmIntroduction.showContextMenu()
                Application.DoEvents()
                frmIntroduction.showContextMenu()

            Case Else


        End Select


    End Sub


End Class
