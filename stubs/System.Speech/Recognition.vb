' Stand-in for Windows' speech recognition engine and microphone: standard input is the
' microphone, one line one utterance. Each line is matched to the closest phrase of the loaded
' grammars, with its similarity as the confidence. Only the members that ComputerBuddy uses.
Imports System.Collections.ObjectModel
Imports System.Speech.Recognition.SrgsGrammar
Imports System.Threading

Namespace Recognition

    Public Enum RecognizeMode
        Multiple = 1
    End Enum

    Public Class RecognitionResult
        Public ReadOnly Property Text As String
        Public ReadOnly Property Confidence As Single

        Friend Sub New(ByVal text As String, ByVal confidence As Single)
            Me.Text = text
            Me.Confidence = confidence
        End Sub
    End Class

    Public Class RecognitionEventArgs
        Inherits EventArgs

        Public ReadOnly Property Result As RecognitionResult

        Friend Sub New(ByVal result As RecognitionResult)
            Me.Result = result
        End Sub
    End Class

    Public Class SpeechRecognizedEventArgs
        Inherits RecognitionEventArgs

        Friend Sub New(ByVal result As RecognitionResult)
            MyBase.New(result)
        End Sub
    End Class

    Public Class SpeechDetectedEventArgs
        Inherits EventArgs
    End Class

    Public Class Grammar
        Friend ReadOnly Phrases As New List(Of String)

        ' The phrases are those of the document's root rule.
        Public Sub New(ByVal srgsDocument As SrgsDocument)
            ' Only the one-of lists added directly to the root rule become phrases, each matched
            ' as a whole; the real Grammar compiles the whole SRGS document, other rules and
            ' nesting included.
            For Each oneOf In srgsDocument.Root.Elements
                Phrases.AddRange(oneOf.Phrases)
            Next
        End Sub
    End Class

    Public Class SpeechRecognitionEngine
        ' Events are raised on the thread that made the engine, as the real engine does for a form.
        Private ReadOnly context As SynchronizationContext = If(SynchronizationContext.Current, New SynchronizationContext())
        Private ReadOnly grammars As New List(Of Grammar)
        Private microphone As IO.TextReader
        Private listener As Thread
        Private listening As Boolean

        Public Event SpeechDetected As EventHandler(Of SpeechDetectedEventArgs)
        Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)

        Public Sub LoadGrammar(ByVal grammar As Grammar)
            grammars.Add(grammar)
        End Sub

        Public Sub UnloadAllGrammars()
            grammars.Clear()
        End Sub

        Public Sub SetInputToDefaultAudioDevice()
            ' Standard input is read here; the real engine listens to the system's default
            ' recording device.
            microphone = Console.In
        End Sub

        Public Sub RecognizeAsync(ByVal mode As RecognizeMode)
            If microphone Is Nothing Then Throw New InvalidOperationException("No audio input is set.")
            listening = True
            If listener Is Nothing Then
                listener = New Thread(AddressOf Listen) With {.IsBackground = True}
                listener.Start()
            End If
        End Sub

        Public Sub RecognizeAsyncCancel()
            listening = False
        End Sub

        ' Reads utterances until the input ends; those heard while not listening are dropped.
        Private Sub Listen()
            Dim line = microphone.ReadLine()
            Do Until line Is Nothing
                If listening Then context.Post(AddressOf Hear, line)
                line = microphone.ReadLine()
            Loop
        End Sub

        Private Sub Hear(ByVal utterance As Object)
            RaiseEvent SpeechDetected(Me, New SpeechDetectedEventArgs())
            Dim heard = CStr(utterance).Trim().ToLowerInvariant()
            Dim best As String = Nothing
            Dim bestConfidence As Single = -1
            For Each loaded In grammars
                For Each phrase In loaded.Phrases
                    Dim confidence = Similarity(heard, phrase.ToLowerInvariant())
                    If confidence > bestConfidence Then best = phrase : bestConfidence = confidence
                Next
            Next
            ' Any line, however unlike the phrases, is recognized as the closest one; the real
            ' engine raises SpeechRecognitionRejected for input it cannot match.
            If best IsNot Nothing Then RaiseEvent SpeechRecognized(Me, New SpeechRecognizedEventArgs(New RecognitionResult(best, bestConfidence)))
        End Sub

        ' 1 for the same text, falling by the edit distance over the longer length.
        Private Shared Function Similarity(ByVal a As String, ByVal b As String) As Single
            Dim previous(b.Length) As Integer
            Dim current(b.Length) As Integer
            For j = 0 To b.Length
                previous(j) = j
            Next
            For i = 1 To a.Length
                current(0) = i
                For j = 1 To b.Length
                    Dim substitution = previous(j - 1) + If(a(i - 1) = b(j - 1), 0, 1)
                    current(j) = Math.Min(substitution, Math.Min(previous(j), current(j - 1)) + 1)
                Next
                Dim swap = previous : previous = current : current = swap
            Next
            Return 1 - CSng(previous(b.Length)) / Math.Max(a.Length, b.Length)
        End Function
    End Class

End Namespace

Namespace Recognition.SrgsGrammar

    Public Class SrgsOneOf
        Friend ReadOnly Phrases As String()

        Public Sub New(ByVal ParamArray alternateText As String())
            Phrases = alternateText
        End Sub
    End Class

    Public Class SrgsRule
        Friend ReadOnly Elements As New List(Of SrgsOneOf)

        ''' <summary>
        ''' The id is ignored here; the real SrgsRule keeps it as its Id.
        ''' </summary>
        Public Sub New(ByVal id As String)
        End Sub

        Public Sub Add(ByVal element As SrgsOneOf)
            Elements.Add(element)
        End Sub
    End Class

    Public Class SrgsDocument
        Public ReadOnly Property Rules As New Collection(Of SrgsRule)
        Public Property Root As SrgsRule
    End Class

End Namespace
