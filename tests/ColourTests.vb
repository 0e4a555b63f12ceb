''' <summary>
''' The three Couleurs menus: each of the sixteen items sets its colour in the editor, and Valider's
''' code names the console colour that the preview uses for it.
''' </summary>
Public Class ColourTests

    ''' <summary>Each menu name, its colour and the nearest console colour.</summary>
    Private Shared ReadOnly Colours As (Name As String, Colour As Color, Console As String)() = {
        ("Noir", Color.Black, "Black"),
        ("Blanc", Color.White, "White"),
        ("Jaune", Color.Yellow, "Yellow"),
        ("JauneVert", Color.Olive, "DarkYellow"),
        ("RougeClair", Color.Red, "Red"),
        ("RougeFoncé", Color.DarkRed, "DarkRed"),
        ("VertClair", Color.Lime, "Green"),
        ("VertFoncé", Color.Green, "DarkGreen"),
        ("BleuClair", Color.Blue, "Blue"),
        ("BleuFoncé", Color.DarkBlue, "DarkBlue"),
        ("GrisClair", Color.DarkGray, "Gray"),
        ("GrisFoncé", Color.Gray, "DarkGray"),
        ("MagentaClair", Color.Fuchsia, "Magenta"),
        ("MagentaFoncé", Color.DarkMagenta, "DarkMagenta"),
        ("CyanClair", Color.Aqua, "Cyan"),
        ("CyanFoncé", Color.DarkCyan, "DarkCyan")}

    ''' <summary>The right-click menu's item named prefix and the colour's name, as the designer spells it.</summary>
    Private Shared Function Item(ByVal form As ConsolusMessageMaker, ByVal prefix As String, ByVal name As String) As ToolStripMenuItem
        ' For every prefix but MenuCouleurTexte, the dark green item is looked up as VersFoncé, so
        ' MenuCouleurFond with VertFoncé becomes MenuCouleurFondVersFoncé.
        If prefix <> "MenuCouleurTexte" AndAlso name = "VertFoncé" Then name = "VersFoncé"
        ' The background menu alone names its bright red item Rouge, so RougeClair becomes
        ' MenuCouleurFondRouge.
        If prefix = "MenuCouleurFond" AndAlso name = "RougeClair" Then name = "Rouge"
        ' If no item matches, Nothing comes back and the caller's PerformClick throws, which fails
        ' that test at the colour concerned.
        Return Find(form.MenuContextuel.Items, prefix & name)
    End Function

    ''' <summary>
    ''' Depth-first search over the menu tree: each item is compared by name, then its own drop-down
    ''' is searched before the next sibling, so the first match in that order is returned.
    ''' Separators and other non-menu items are skipped by OfType.
    ''' </summary>
    Private Shared Function Find(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripMenuItem
        For Each child In items.OfType(Of ToolStripMenuItem)()
            ' A leaf's DropDownItems is empty, so the recursion ends there with Nothing.
            Dim found = If(child.Name = name, child, Find(child.DropDownItems, name))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub BackgroundColourSetsTheEditorAndTheConsole()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            For Each c In Colours
                Item(form, "MenuCouleurFond", c.Name).PerformClick()

                Assert.Equal(c.Colour, form.RichTextBox1.BackColor)
                Assert.Equal(c.Colour, form.KryptonGroup1.StateNormal.Back.Color1)
                ' Validate presses Valider and returns the clipboard. The page background lines
                ' must open the generated code, ahead of any text run.
                Assert.StartsWith("Console.BackgroundColor = ConsoleColor." & c.Console & vbCrLf & "Console.Clear()", Validate(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TextColourSetsTheSelectionAndTheConsole()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Bonjour"
            For Each c In Colours
                ' The colour is applied to the whole text each time, so SelectionColor reads back
                ' a single colour for the selection.
                form.RichTextBox1.SelectAll()
                Item(form, "MenuCouleurTexte", c.Name).PerformClick()

                Assert.Equal(c.Colour, form.RichTextBox1.SelectionColor)
                ' Contains rather than StartsWith, since the generated code begins with the page
                ' background lines.
                Assert.Contains("Console.ForegroundColor = ConsoleColor." & c.Console & vbCrLf, Validate(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HighlightColourSetsTheSelectionAndTheConsole()
        Using form = OpenMainForm(), console As New ConsoleRecorder()
            form.RichTextBox1.Text = "Bonjour"
            For Each c In Colours
                form.RichTextBox1.SelectAll()
                Item(form, "MenuCouleurFondTexte", c.Name).PerformClick()

                Assert.Equal(c.Colour, form.RichTextBox1.SelectionBackColor)
                ' A BackgroundColor line followed directly by Console.Write belongs to a text run,
                ' which tells the highlight apart from the page background line that is followed
                ' by Console.Clear.
                Assert.Contains("Console.BackgroundColor = ConsoleColor." & c.Console & vbCrLf & "Console.Write(", Validate(form))
            Next
        End Using
    End Sub

End Class
