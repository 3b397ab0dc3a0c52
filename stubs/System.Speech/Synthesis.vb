' Stand-in for Windows' speech synthesizer and speakers: each text is written at once to standard
' output as one line "speak: <text>". Only the members that ComputerBuddy uses.
Namespace Synthesis

    Public Class SpeechSynthesizer

        Public Sub SpeakAsync(ByVal textToSpeak As String)
            Console.Out.WriteLine("speak: " & textToSpeak)
        End Sub

        ' Each text is written as soon as it is given, so nothing is ever queued to cancel.
        Public Sub SpeakAsyncCancelAll()
        End Sub

    End Class

End Namespace
