''' <summary>One test for each job of the main window, through its own controls and menus.</summary>
Public Class JobTests

    ''' <summary>
    ''' The expected code mixes Environment.NewLine with vbCrLf, so the two line endings are spelled
    ''' apart.
    ''' </summary>
    Private Shared ReadOnly NL As String = Environment.NewLine

    <Fact>
    Public Sub StartShowsTheStartPage()
        Using form = OpenMainForm()
            ' The window title and the start page text are set when the form opens.
            Assert.Equal("Message Consolus Maker 2.00", form.Text)
            Assert.StartsWith("Bienvenue dans Message Consolus Maker !", form.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewWritesEachColouredRunInItsColours()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Bonjour le monde"
            ' Mono's editor reports the last highlight set for all the text, so the runs differ by text colour.
            form.RichTextBox1.SelectAll()
            ' The highlight is set on all the text first, so the three runs below share DarkBlue
            ' and differ only by text colour.
            form.MenuCouleurFondTexteBleuFoncé.PerformClick()
            ' The selections 0–7, 7–11 and 11–16 cover "Bonjour", " le " and "monde", which are
            ' coloured red, white and yellow.
            form.RichTextBox1.Select(0, 7)
            form.MenuCouleurTexteRougeClair.PerformClick()
            form.RichTextBox1.Select(7, 4)
            form.MenuCouleurTexteBlanc.PerformClick()
            form.RichTextBox1.Select(11, 5)
            form.MenuCouleurTexteJaune.PerformClick()
            ' The caret is left at 3 with nothing selected, so the test can check afterwards that
            ' Aperçus restores it.
            form.RichTextBox1.Select(3, 0)

            form.BoutonAperçus.PerformClick()

            ' EtasConsole turns true once Aperçus has opened the console.
            Assert.True(form.EtasConsole)
            ' Each run reaches the console as its own Write, in text order.
            Assert.Equal({"Bonjour", " le ", "monde"}, console.Writes)
            ' The page background comes first, White because it was never changed, then Clear.
            ' After that, each run gives its ForegroundColor, BackgroundColor and Write, and the
            ' last run ends with an extra NL.
            Assert.Equal("Console.BackgroundColor = ConsoleColor.White" & vbCrLf &
                         "Console.Clear()" & NL & vbCrLf &
                         "Console.ForegroundColor = ConsoleColor.Red" & vbCrLf &
                         "Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf &
                         "Console.Write(""Bonjour"")" & NL & vbCrLf &
                         "Console.ForegroundColor = ConsoleColor.White" & vbCrLf &
                         "Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf &
                         "Console.Write("" le "")" & NL & vbCrLf &
                         "Console.ForegroundColor = ConsoleColor.Yellow" & vbCrLf &
                         "Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf &
                         "Console.Write(""monde"")" & NL & NL & vbCrLf, form.Code)
            ' The caret is put back where it was.
            Assert.Equal(3, form.RichTextBox1.SelectionStart)
            Assert.Equal(0, form.RichTextBox1.SelectionLength)

            ' While the console is open, the button and the Ouvir menu write nothing more.
            form.BoutonAperçus.PerformClick()
            ' Both ways of opening are checked while the console is already open.
            form.MenuOuvrirAperçus.PerformClick()
            ' The count is still three, so neither click wrote the text again.
            Assert.Equal(3, console.Writes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshRewritesTheOpenConsole()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Bonjour"
            ' Ouvrir opens the console and writes "Bonjour".
            form.MenuOuvrirAperçus.PerformClick()
            form.RichTextBox1.Text = "Au revoir"

            ' Actualiser writes the current text into the console that is already open, so the
            ' recorder ends with both texts.
            form.MenuActualiserAperçus.PerformClick()

            Assert.Equal({"Bonjour", "Au revoir"}, console.Writes)
        End Using
    End Sub

    <Fact>
    Public Sub CloseFreesTheConsole()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Bonjour"
            form.BoutonAperçus.PerformClick()

            ' Fermer marks the console as closed by setting EtasConsole false.
            form.MenuFermerAperçus.PerformClick()

            Assert.False(form.EtasConsole)
            ' A closed console is not refreshed; Aperçus opens it again.
            form.MenuActualiserAperçus.PerformClick()
            ' Single: only the first Aperçus wrote anything.
            Assert.Single(console.Writes)
            form.BoutonAperçus.PerformClick()
            Assert.True(form.EtasConsole)
            ' Reopening writes the text once more, which makes two writes in all.
            Assert.Equal(2, console.Writes.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ValidateCopiesTheCodeAndSaysSo()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Salut"
            form.RichTextBox1.SelectAll()
            ' Green text on a DarkRed highlight, matching the code expected below.
            form.MenuCouleurTexteVertClair.PerformClick()
            form.MenuCouleurFondTexteRougeFoncé.PerformClick()
            form.RichTextBox1.Select(2, 0)
            Using box As New Answer("Information...", "OK")
                form.BoutonValider.PerformClick()

                Assert.True(box.Shown)
                ' Message is read from the message box before OK is pressed.
                Assert.Equal("Le code à été copier dans le presse papier.", box.Message)
            End Using
            Assert.Equal("Console.BackgroundColor = ConsoleColor.White" & vbCrLf &
                         "Console.Clear()" & NL & vbCrLf &
                         "Console.ForegroundColor = ConsoleColor.Green" & vbCrLf &
                         "Console.BackgroundColor = ConsoleColor.DarkRed" & vbCrLf &
                         "Console.Write(""Salut"")" & NL & NL & vbCrLf, Clipboard.GetText())
            ' Valider also writes the text to the console, once.
            Assert.Equal({"Salut"}, console.Writes)
            ' The caret is put back where it was.
            Assert.Equal(2, form.RichTextBox1.SelectionStart)
            Assert.Equal(0, form.RichTextBox1.SelectionLength)
        End Using
    End Sub

    <Fact>
    Public Sub QuitAsksAndNoKeepsTheWindowOpen()
        Using form = OpenMainForm()
            ' All three ways of closing, the button, the menu and Close itself, must ask before
            ' quitting.
            Dim closes As New List(Of Action) From {
                Sub() form.BoutonQuitter.PerformClick(),
                Sub() form.QuitterToolStripMenuItem.PerformClick(),
                Sub() form.Close()}
            For Each close In closes
                ' Answering No must cancel the close.
                Using box As New Answer("Avertissement", "No")
                    close()

                    Assert.True(box.Shown)
                    ' Trim removes the whitespace around the box's text before comparing.
                    Assert.Equal("Vous êtes sur de vouloir quitter le programme ?", box.Message.Trim())
                End Using
                ' The form is still shown and not disposed after each No.
                Assert.True(form.Visible)
                Assert.False(form.IsDisposed)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EditionMenuEditsTheEditor()
        Using form = OpenMainForm()
            form.RichTextBox1.Text = "Bonjour"

            form.SélectionnerTousToolStripMenuItem.PerformClick()
            Assert.Equal("Bonjour", form.RichTextBox1.SelectedText)
            ' Couper empties the editor and leaves "Bonjour" on the clipboard for Coller.
            form.CouperToolStripMenuItem.PerformClick()
            Assert.Equal("", form.RichTextBox1.Text)
            form.CollerToolStripMenuItem.PerformClick()
            ' Coller rewrites the RTF, and Mono's editor reads its RTF back with empty paragraphs added.
            Assert.Equal("Bonjour", form.RichTextBox1.Text.TrimEnd(ControlChars.Lf))

            form.RichTextBox1.Text = "Bonjour"
            form.SélectionnerTousToolStripMenuItem.PerformClick()
            form.CopierToolStripMenuItem.PerformClick()
            ' Supprimer deletes the selection without touching the clipboard, which still holds
            ' Copier's text.
            form.SupprimerToolStripMenuItem.PerformClick()
            Assert.Equal("", form.RichTextBox1.Text)
            ' Annuler undoes the deletion.
            form.AnnulerToolStripMenuItem.PerformClick()
            Assert.Equal("Bonjour", form.RichTextBox1.Text)
            ' Restaurer is not checked: Mono's editor reports a step to redo, but its Redo changes nothing.
            form.RichTextBox1.Text = ""
            ' The clipboard still holds "Bonjour" from Copier, so Coller fills the empty editor
            ' with it.
            form.CollerToolStripMenuItem.PerformClick()
            Assert.Equal("Bonjour", form.RichTextBox1.Text.TrimEnd(ControlChars.Lf))
        End Using
    End Sub

    <Fact>
    Public Sub PreferencesShowsItsWindow()
        ' No button is given, so Answer closes the Préférences window once it has seen it.
        Using form = OpenMainForm(), window As New Answer("Préférences")
            form.PréfférencesToolStripMenuItem.PerformClick()

            Assert.True(window.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub HelpAndAboutShowTheirMessages()
        Using form = OpenMainForm()
            Using box As New Answer("Aide", "OK")
                form.AideToolStripMenuItem1.PerformClick()

                Assert.True(box.Shown)
                ' Help is only checked to mention the Couleurs menu and the Valider button.
                Assert.Contains("Couleurs", box.Message)
                Assert.Contains("Valider", box.Message)
            End Using
            Using box As New Answer("A propos...", "OK")
                form.AProposToolStripMenuItem.PerformClick()

                ' The About box shows the same name and number as the window title.
                Assert.Equal("Message Consolus Maker 2.00", box.Message)
            End Using
        End Using
    End Sub

End Class
