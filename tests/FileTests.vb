''' <summary>The Fichier menu: Nouveau, Ouvrir, Enregistrer and Enregistrer Sous, through their dialogs.</summary>
Public Class FileTests
    Implements IDisposable

    Private Const OpenTitle As String = "Veuillez choisir le ficher à ouvrir"
    Private Const SaveTitle As String = "Veuillez choisir le nom du fichier à enregistrer"

    ''' <summary>
    ''' Each test gets its own fresh folder under the temp path, because xUnit builds a new instance
    ''' of the class for each test, and Dispose deletes the folder with its contents.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(Folder, True)
    End Sub

    Private Shared Sub SaveAs(ByVal form As ConsolusMessageMaker, ByVal path As String)
        ' The watcher is created before the click because the menu shows a modal dialog and
        ' PerformClick returns only once that dialog closes. Meanwhile the timer types the path
        ' and presses Save.
        Using dialog As New Answer(SaveTitle, "Save", path)
            form.EnregistrerSousToolStripMenuItem.PerformClick()
            ' Without this check, a save that never asked for a file would go unnoticed.
            Assert.True(dialog.Shown)
        End Using
    End Sub

    Private Shared Sub Open(ByVal form As ConsolusMessageMaker, ByVal path As String)
        Using dialog As New Answer(OpenTitle, "Open", path)
            form.OuvrirToolStripMenuItem.PerformClick()
            Assert.True(dialog.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub RtfFileKeepsTextAndColours()
        Dim path = IO.Path.Combine(Folder, "message.rtf")
        Using form = OpenMainForm()
            form.RichTextBox1.Text = "Bonjour"
            form.RichTextBox1.SelectAll()
            form.MenuCouleurTexteRougeClair.PerformClick()
            SaveAs(form, path)
            ' Save As remembers the path and its extension, and the extension chooses the format:
            ' .rtf gives a file that begins with the RTF header.
            Assert.Equal(path, form.FichierEnregistrement)
            Assert.Equal(".rtf", form.FichierEnregistrementExtention)
            Assert.StartsWith("{\rtf", IO.File.ReadAllText(path))

            ' Nouveau clears the text and forgets the file, so Open must bring back both the text
            ' and the path.
            form.NouveauToolStripMenuItem.PerformClick()
            Assert.Equal("", form.RichTextBox1.Text)
            Assert.Equal("", form.FichierEnregistrement)
            Assert.Equal("", form.FichierEnregistrementExtention)

            Open(form, path)

            ' Trailing line feeds are trimmed because the editor can add empty paragraphs when it
            ' reads RTF.
            Assert.Equal("Bonjour", form.RichTextBox1.Text.TrimEnd(ControlChars.Lf))
            ' The first character carries the red set before saving, so its colour shows that
            ' formatting survived the round trip.
            form.RichTextBox1.Select(0, 1)
            ' Colours read back from RTF are unnamed, so they are compared by value.
            Assert.Equal(Color.Red.ToArgb(), form.RichTextBox1.SelectionColor.ToArgb())
            Assert.Equal(path, form.FichierEnregistrement)
        End Using
    End Sub

    <Fact>
    Public Sub TxtFileKeepsPlainText()
        Dim path = IO.Path.Combine(Folder, "message.txt")
        Using form = OpenMainForm()
            form.RichTextBox1.Text = "Bonjour"
            SaveAs(form, path)
            ' A .txt file holds the plain text, with no RTF header.
            Assert.Equal("Bonjour", IO.File.ReadAllText(path).TrimEnd(ControlChars.Lf))
            form.NouveauToolStripMenuItem.PerformClick()

            Open(form, path)

            Assert.Equal("Bonjour", form.RichTextBox1.Text.TrimEnd(ControlChars.Lf))
            Assert.Equal(".txt", form.FichierEnregistrementExtention)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesToTheChosenFileWithoutAsking()
        Dim path = IO.Path.Combine(Folder, "message.txt")
        Using form = OpenMainForm()
            form.RichTextBox1.Text = "Bonjour"
            SaveAs(form, path)
            form.RichTextBox1.Text = "Au revoir"

            ' Cancel is armed only in case a dialog opens. Shown being false proves that
            ' Enregistrer reused the remembered file.
            Using dialog As New Answer(SaveTitle, "Cancel")
                form.EnregistrerToolStripMenuItem.PerformClick()
                Assert.False(dialog.Shown)
            End Using

            ' The file holds the new text, so the write went to the path chosen earlier.
            Assert.Equal("Au revoir", IO.File.ReadAllText(path).TrimEnd(ControlChars.Lf))
        End Using
    End Sub

    <Fact>
    Public Sub SaveWithNoFileAsksAndCancelChangesNothing()
        Using form = OpenMainForm()
            form.RichTextBox1.Text = "Bonjour"

            ' With no file chosen yet, Enregistrer asks for one just as Enregistrer Sous does.
            Using dialog As New Answer(SaveTitle, "Cancel")
                form.EnregistrerToolStripMenuItem.PerformClick()
                Assert.True(dialog.Shown)
            End Using
            Using dialog As New Answer(OpenTitle, "Cancel")
                form.OuvrirToolStripMenuItem.PerformClick()
                Assert.True(dialog.Shown)
            End Using

            ' Cancelling both dialogs leaves no remembered file, the text untouched and the folder
            ' empty.
            Assert.Equal("", form.FichierEnregistrement)
            Assert.Equal("Bonjour", form.RichTextBox1.Text)
            Assert.Empty(IO.Directory.GetFiles(Folder))
        End Using
    End Sub

End Class
