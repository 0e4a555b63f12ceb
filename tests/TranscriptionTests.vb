''' <summary>
''' The rules of the transcription that both the preview and Valider rest on. The greys are
''' checked with the other colours in ColourTests.
''' </summary>
Public Class TranscriptionTests

    Private Shared ReadOnly NL As String = Environment.NewLine

    <Fact>
    Public Sub TextIsWrittenAsAVisualBasicLiteral()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Il dit ""oui""" & vbLf & "fin"

            Dim code = Validate(form)

            Assert.EndsWith(vbCrLf & "Console.Write(""Il dit """"oui"""""" & vbLf & ""fin"")" & NL & NL & vbCrLf, code)
            Assert.Equal({"Il dit ""oui""" & vbLf & "fin"}, console.Writes)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyTextGivesOnlyTheClearLine()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = ""

            Assert.Equal("Console.BackgroundColor = ConsoleColor.White" & vbCrLf & "Console.Clear()" & NL & vbCrLf, Validate(form))
            Assert.Empty(console.Writes)
        End Using
    End Sub

    <Fact>
    Public Sub LastCharacterOfAnotherColourIsARunOfItsOwn()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            ' Mono's editor reports a final line break with no colour (written as Black), and the
            ' colour of a last character set on its own as that of the one before it.
            form.RichTextBox1.Text = "Bonjour" & vbLf
            form.RichTextBox1.SelectAll()
            form.MenuCouleurFondTexteBlanc.PerformClick()
            form.RichTextBox1.Select(0, 7)
            form.MenuCouleurTexteRougeClair.PerformClick()

            Dim code = Validate(form)

            Assert.Equal({"Bonjour", vbLf}, console.Writes)
            Assert.Contains("Console.ForegroundColor = ConsoleColor.Red" & vbCrLf & "Console.BackgroundColor = ConsoleColor.White" & vbCrLf & "Console.Write(""Bonjour"")", code)
            Assert.Contains("Console.ForegroundColor = ConsoleColor.Black" & vbCrLf & "Console.BackgroundColor = ConsoleColor.White" & vbCrLf & "Console.Write("""" & vbLf & """")", code)
        End Using
    End Sub

    <Fact>
    Public Sub EachTranscriptionHoldsTheCurrentTextOnly()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Bonjour"
            form.BoutonAperçus.PerformClick()
            Dim preview = form.Code

            Assert.Equal(preview, Validate(form))
            Assert.Equal(preview, Validate(form))
        End Using
    End Sub

End Class
