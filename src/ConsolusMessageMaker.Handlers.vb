' Runs a Windows Forms editor in which a colored message is typed into RichTextBox1 and turned
' into Visual Basic console code. Menu handlers take the editor background, the text color and the
' text highlight from one fixed palette of sixteen drawing colors. The If chains of
' CouleurTexteConsole and CouleurFondConsole map each of those colors to a ConsoleColor.
' RetrenscriptionConsole walks the text in runs of equal color, writes them to a console opened
' with AllocConsole, and builds the matching statements in the shared field Code, which
' BoutonValider copies to the clipboard. EtasConsole records whether that console is open, so the
' open, refresh and close handlers act only in the right state, and closing the console during a
' preview stops the loop. The file handlers load and save the editor as RTF or plain text, using
' FichierEnregistrement and its lower-cased extension.
Partial Public Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the editor with the start page when the form loads; LoadFile given only a path reads
    ''' the file as RTF.
    ''' </summary>
    Public Sub ChargerPageDémarrage()

        ' The file is looked up next to the executable, whatever the working directory.
        RichTextBox1.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Page de démarrage.rtf"))

    End Sub

    ''' <summary>
    ''' Gives the process a console window through AllocConsole, which every preview writes to.
    ''' EtasConsole guards the call, so a repeated call does nothing while a console is already
    ''' open.
    ''' </summary>
    Public Sub OuvrirConsole()

        If EtasConsole = False Then

            AllocConsole()

            EtasConsole = True

        End If

    End Sub

    ''' <summary>
    ''' Detaches the process from its console with FreeConsole and clears EtasConsole, which ends a
    ''' preview loop that is still running.
    ''' </summary>
    Public Sub FermerConsole()

        If EtasConsole = True Then

            FreeConsole()

            ' Clearing the flag lets a later OuvrirConsole allocate a new console.
            EtasConsole = False

        End If

    End Sub

    Private Sub ConsolusMessageMaker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ChargerPageDémarrage()

    End Sub

    Private Sub ConsolusMessageMaker_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Reponse As DialogResult

        ' Button2 makes No the default answer, so pressing Enter keeps the program open.
        Reponse = MessageBox.Show("      Vous êtes sur de vouloir quitter le programme ?", "Avertissement", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        ' End stops the process at once and no further form events run.
        ' Setting Cancel on any other answer keeps the form open, and that includes a close
        ' started by BoutonQuitter.
        If Reponse = DialogResult.Yes Then

            End

        Else

            e.Cancel = True

        End If

    End Sub

    ''' <summary>
    ''' Reads the fore and back color of the current selection, sets the live console to the
    ''' matching ConsoleColor, and appends the same two statements to Code. The caller must first
    ''' select a character of the run about to be written, because only the selection is inspected.
    ''' For example, red text on a yellow highlight gives ConsoleColor.Red and ConsoleColor.Yellow,
    ''' and the lines "Console.ForegroundColor = ConsoleColor.Red" and "Console.BackgroundColor =
    ''' ConsoleColor.Yellow" in Code.
    ''' </summary>
    Private Sub CouleurTexteConsole()

        '''Code de gestion de la couleur du texte d'avant plan de la console identique qu'à l'aperçus

        If RichTextBox1.SelectionColor = Color.Black Then
            ' Each branch sets the console color and appends the identical statement, so the
            ' preview and the copied code show the same colors.
            Console.ForegroundColor = ConsoleColor.Black : Code &= "Console.ForegroundColor = ConsoleColor.Black" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.White Then
            Console.ForegroundColor = ConsoleColor.White : Code &= "Console.ForegroundColor = ConsoleColor.White" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Yellow Then
            Console.ForegroundColor = ConsoleColor.Yellow : Code &= "Console.ForegroundColor = ConsoleColor.Yellow" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Olive Then
            ' Color.Olive is the drawing color that stands for the console's dark yellow.
            Console.ForegroundColor = ConsoleColor.DarkYellow : Code &= "Console.ForegroundColor = ConsoleColor.DarkYellow" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Red Then
            Console.ForegroundColor = ConsoleColor.Red : Code &= "Console.ForegroundColor = ConsoleColor.Red" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkRed Then
            Console.ForegroundColor = ConsoleColor.DarkRed : Code &= "Console.ForegroundColor = ConsoleColor.DarkRed" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Lime Then
            Console.ForegroundColor = ConsoleColor.Green : Code &= "Console.ForegroundColor = ConsoleColor.Green" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Green Then
            Console.ForegroundColor = ConsoleColor.DarkGreen : Code &= "Console.ForegroundColor = ConsoleColor.DarkGreen" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Blue Then
            Console.ForegroundColor = ConsoleColor.Blue : Code &= "Console.ForegroundColor = ConsoleColor.Blue" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkBlue Then
            Console.ForegroundColor = ConsoleColor.DarkBlue : Code &= "Console.ForegroundColor = ConsoleColor.DarkBlue" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkGray Then
            ' Color.DarkGray is the lighter of the two drawing grays, so it maps to
            ' ConsoleColor.Gray, and Color.Gray maps to ConsoleColor.DarkGray.
            Console.ForegroundColor = ConsoleColor.Gray : Code &= "Console.ForegroundColor = ConsoleColor.Gray" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Gray Then
            Console.ForegroundColor = ConsoleColor.DarkGray : Code &= "Console.ForegroundColor = ConsoleColor.DarkGray" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Fuchsia Then
            Console.ForegroundColor = ConsoleColor.Magenta : Code &= "Console.ForegroundColor = ConsoleColor.Magenta" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkMagenta Then
            Console.ForegroundColor = ConsoleColor.DarkMagenta : Code &= "Console.ForegroundColor = ConsoleColor.DarkMagenta" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Aqua Then
            Console.ForegroundColor = ConsoleColor.Cyan : Code &= "Console.ForegroundColor = ConsoleColor.Cyan" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkCyan Then
            Console.ForegroundColor = ConsoleColor.DarkCyan : Code &= "Console.ForegroundColor = ConsoleColor.DarkCyan" & vbCrLf
        Else
            ' A color outside the sixteen menu colors, for example one kept from a loaded RTF
            ' file, is written in black.
            Console.ForegroundColor = ConsoleColor.Black : Code &= "Console.ForegroundColor = ConsoleColor.Black" & vbCrLf
        End If


        ' The highlight of the selected text decides the console background behind this run, with
        ' the same sixteen mappings as the text color.
        If RichTextBox1.SelectionBackColor = Color.Black Then
            Console.BackgroundColor = ConsoleColor.Black : Code &= "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.White Then
            Console.BackgroundColor = ConsoleColor.White : Code &= "Console.BackgroundColor = ConsoleColor.White" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Yellow Then
            Console.BackgroundColor = ConsoleColor.Yellow : Code &= "Console.BackgroundColor = ConsoleColor.Yellow" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Olive Then
            Console.BackgroundColor = ConsoleColor.DarkYellow : Code &= "Console.BackgroundColor = ConsoleColor.DarkYellow" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Red Then
            Console.BackgroundColor = ConsoleColor.Red : Code &= "Console.BackgroundColor = ConsoleColor.Red" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkRed Then
            Console.BackgroundColor = ConsoleColor.DarkRed : Code &= "Console.BackgroundColor = ConsoleColor.DarkRed" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Lime Then
            Console.BackgroundColor = ConsoleColor.Green : Code &= "Console.BackgroundColor = ConsoleColor.Green" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Green Then
            Console.BackgroundColor = ConsoleColor.DarkGreen : Code &= "Console.BackgroundColor = ConsoleColor.DarkGreen" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Blue Then
            Console.BackgroundColor = ConsoleColor.Blue : Code &= "Console.BackgroundColor = ConsoleColor.Blue" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkBlue Then
            Console.BackgroundColor = ConsoleColor.DarkBlue : Code &= "Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkGray Then
            Console.BackgroundColor = ConsoleColor.Gray : Code &= "Console.BackgroundColor = ConsoleColor.Gray" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Gray Then
            Console.BackgroundColor = ConsoleColor.DarkGray : Code &= "Console.BackgroundColor = ConsoleColor.DarkGray" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Fuchsia Then
            Console.BackgroundColor = ConsoleColor.Magenta : Code &= "Console.BackgroundColor = ConsoleColor.Magenta" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkMagenta Then
            Console.BackgroundColor = ConsoleColor.DarkMagenta : Code &= "Console.BackgroundColor = ConsoleColor.DarkMagenta" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Aqua Then
            Console.BackgroundColor = ConsoleColor.Cyan : Code &= "Console.BackgroundColor = ConsoleColor.Cyan" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkCyan Then
            Console.BackgroundColor = ConsoleColor.DarkCyan : Code &= "Console.BackgroundColor = ConsoleColor.DarkCyan" & vbCrLf
        Else
            ' A highlight outside the palette gives a black background.
            Console.BackgroundColor = ConsoleColor.Black : Code &= "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Maps the background of the whole editor, not of the selection, to the console background and
    ''' appends the statement to Code. RetrenscriptionConsole calls it before Console.Clear, so the
    ''' cleared console is filled with this color, as the editor is.
    ''' </summary>
    Private Sub CouleurFondConsole()

        '''Code de gestion de la couleur du texte d'arrière plan de la console identique pour l'aperçus

        If RichTextBox1.BackColor = Color.Black Then
            Console.BackgroundColor = ConsoleColor.Black : Code &= "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.White Then
            Console.BackgroundColor = ConsoleColor.White : Code &= "Console.BackgroundColor = ConsoleColor.White" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Yellow Then
            Console.BackgroundColor = ConsoleColor.Yellow : Code &= "Console.BackgroundColor = ConsoleColor.Yellow" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Olive Then
            Console.BackgroundColor = ConsoleColor.DarkYellow : Code &= "Console.BackgroundColor = ConsoleColor.DarkYellow" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Red Then
            Console.BackgroundColor = ConsoleColor.Red : Code &= "Console.BackgroundColor = ConsoleColor.Red" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkRed Then
            Console.BackgroundColor = ConsoleColor.DarkRed : Code &= "Console.BackgroundColor = ConsoleColor.DarkRed" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Lime Then
            Console.BackgroundColor = ConsoleColor.Green : Code &= "Console.BackgroundColor = ConsoleColor.Green" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Green Then
            Console.BackgroundColor = ConsoleColor.DarkGreen : Code &= "Console.BackgroundColor = ConsoleColor.DarkGreen" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Blue Then
            Console.BackgroundColor = ConsoleColor.Blue : Code &= "Console.BackgroundColor = ConsoleColor.Blue" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkBlue Then
            Console.BackgroundColor = ConsoleColor.DarkBlue : Code &= "Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkGray Then
            ' As for text, Color.DarkGray becomes ConsoleColor.Gray and Color.Gray becomes
            ' ConsoleColor.DarkGray.
            Console.BackgroundColor = ConsoleColor.Gray : Code &= "Console.BackgroundColor = ConsoleColor.Gray" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Gray Then
            Console.BackgroundColor = ConsoleColor.DarkGray : Code &= "Console.BackgroundColor = ConsoleColor.DarkGray" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Fuchsia Then
            Console.BackgroundColor = ConsoleColor.Magenta : Code &= "Console.BackgroundColor = ConsoleColor.Magenta" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkMagenta Then
            Console.BackgroundColor = ConsoleColor.DarkMagenta : Code &= "Console.BackgroundColor = ConsoleColor.DarkMagenta" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Aqua Then
            Console.BackgroundColor = ConsoleColor.Cyan : Code &= "Console.BackgroundColor = ConsoleColor.Cyan" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkCyan Then
            Console.BackgroundColor = ConsoleColor.DarkCyan : Code &= "Console.BackgroundColor = ConsoleColor.DarkCyan" & vbCrLf
        Else
            ' An editor background outside the palette gives a black console.
            Console.BackgroundColor = ConsoleColor.Black : Code &= "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Walks the text one character at a time and groups runs of identical fore and back color.
    ''' Each run is written to the console and also appended to Code as one Console.Write statement.
    ''' Code is emptied first, so it holds the statements of the current text only.
    ''' </summary>
    Private Sub RetrenscriptionConsole()

        Dim Texte As String
        Dim SégmentTexte As String
        Dim i As Integer = 0
        SégmentTexte = ""
        Texte = ""

        ' Colors of the run being collected. They start as Color.Empty and take their first value
        ' from the first character.
        Dim CouleurCaractère As Color
        Dim CouleurFondCaractère As Color

        Code = ""

        OuvrirConsole()

        ' Code is emptied just before, so its first statement is this background line and then
        ' Console.Clear.
        CouleurFondConsole()

        Console.Clear()

        ' Environment.NewLine followed by vbCrLf leaves an empty line after each statement in the
        ' copied code.
        Code &= "Console.Clear()" & Environment.NewLine & vbCrLf

        ' With empty text the loop does not run, and Code holds only the background and Clear
        ' statements.
        For i = 0 To RichTextBox1.Text.Length - 1

            ' Lets menu clicks run during a long text. MenuFermerAperçus can close the console
            ' here, and the next check then stops the loop.
            Application.DoEvents()

            If EtasConsole = False Then Exit For

            ' Moves the editor selection onto character i. The callers save the caret beforehand
            ' and restore it afterwards.
            RichTextBox1.Select(i, 1)

            Texte = RichTextBox1.SelectedText

            ' The run is empty only at the first character, so the else branch starts the first
            ' run.
            If SégmentTexte > "" Then

                ' A change in either the text color or the highlight ends the current run. For
                ' example, with "a" red and "b" blue, "a" is written when i reaches 1 and "b"
                ' starts the next run.
                If RichTextBox1.SelectionColor <> CouleurCaractère Or RichTextBox1.SelectionBackColor <> CouleurFondCaractère Then

                    ' These colors belong to character i, which becomes the first character of the
                    ' next run.
                    CouleurCaractère = RichTextBox1.SelectionColor

                    CouleurFondCaractère = RichTextBox1.SelectionBackColor

                    ' Steps the selection back to the last character of the finished run, so
                    ' CouleurTexteConsole reads that run's colors. Here i is at least 1, because
                    ' the run is not empty.
                    RichTextBox1.Select(i - 1, 1)

                    CouleurTexteConsole()

                    Console.Write(SégmentTexte)

                    ' Doubles each quote so that the run becomes a valid VB string literal. For
                    ' example, the run "x" in quotes becomes Console.Write("""x""").
                    SégmentTexte = SégmentTexte.Replace("""", """""")
                    ' Line breaks in the editor text are vbLf characters. Breaking the literal
                    ' around them keeps each generated Write statement on one line, so "a", a line
                    ' break and "b" become Console.Write("a" & vbLf & "b").
                    SégmentTexte = SégmentTexte.Replace(vbLf, """ & vbLf & """)
                    Code &= "Console.Write(""" & SégmentTexte & """)"

                    Code &= Environment.NewLine & vbCrLf

                    SégmentTexte = ""

                    ' The character at i starts the new run.
                    SégmentTexte &= Texte

                    ' Returns the selection to i, so that a flush on the last character reads the
                    ' new run's colors.
                    RichTextBox1.Select(i, 1)

                Else

                    SégmentTexte &= Texte

                End If

            Else


                ' Takes the colors of the run from its first character.
                CouleurCaractère = RichTextBox1.SelectionColor
                CouleurFondCaractère = RichTextBox1.SelectionBackColor

                SégmentTexte &= Texte

            End If

            ' The last character, which has just joined or started the final run, flushes that run.
            ' The console colors for it come from the selection at i, which lies in that run.
            If i = RichTextBox1.Text.Length - 1 Then

                CouleurTexteConsole()

                Console.Write(SégmentTexte)

                SégmentTexte = SégmentTexte.Replace("""", """""")
                SégmentTexte = SégmentTexte.Replace(vbLf, """ & vbLf & """)
                ' This last statement gets one more Environment.NewLine than the others.
                Code &= "Console.Write(""" & SégmentTexte & """)" & Environment.NewLine

                Code &= Environment.NewLine & vbCrLf

                SégmentTexte = ""

            End If


        Next

    End Sub

    ''' <summary>
    ''' Acts only while no console is open. With a console already open, Actualiser redraws the
    ''' preview instead.
    ''' </summary>
    Private Sub MenuOuvrirAperçus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOuvrirAperçus.Click

        If EtasConsole = False Then

            ' RetrenscriptionConsole calls OuvrirConsole again, and that call does nothing because
            ' EtasConsole is now True.
            OuvrirConsole()

            ' The caret is saved because the transcription loop moves the selection one character
            ' at a time.
            PositionCurseurEditeur = RichTextBox1.SelectionStart

            RetrenscriptionConsole()

            If PositionCurseurEditeur > -1 Then

                ' Puts back the caret only, so any text that was selected before the preview is no
                ' longer selected.
                RichTextBox1.Select(PositionCurseurEditeur, 0)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Redraws the open console from the current text and rebuilds Code. Nothing happens while no
    ''' console is open.
    ''' </summary>
    Private Sub MenuActualiserAperçus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuActualiserAperçus.Click

        If EtasConsole = True Then

            PositionCurseurEditeur = RichTextBox1.SelectionStart

            RetrenscriptionConsole()

            If PositionCurseurEditeur > -1 Then

                RichTextBox1.Select(PositionCurseurEditeur, 0)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Closing the console during a preview also stops RetrenscriptionConsole at its next
    ''' character.
    ''' </summary>
    Private Sub MenuFermerAperçus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFermerAperçus.Click

        If EtasConsole = True Then

            FermerConsole()

        End If

    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which asks for confirmation and ends the process on Yes.
    ''' </summary>
    Private Sub BoutonQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonQuitter.Click

        Me.Close()

    End Sub

    Private Sub BoutonValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonValider.Click

        ' RetrenscriptionConsole opens a console itself if none is open, so this always shows the
        ' preview as well. The caret is saved and restored as in the Aperçus handlers.
        PositionCurseurEditeur = RichTextBox1.SelectionStart

        RetrenscriptionConsole()

        If PositionCurseurEditeur > -1 Then

            RichTextBox1.Select(PositionCurseurEditeur, 0)

        End If

        ' After RetrenscriptionConsole, Code holds at least the background and Clear statements,
        ' so a non-empty string always reaches the clipboard, even for empty text.
        Clipboard.SetText(Code)

        MessageBox.Show("Le code à été copier dans le presse papier.", "Information...", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Does the same as MenuOuvrirAperçus: it opens and fills the preview only when no console is
    ''' open.
    ''' </summary>
    Private Sub BoutonAperçus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonAperçus.Click

        If EtasConsole = False Then

            OuvrirConsole()

            PositionCurseurEditeur = RichTextBox1.SelectionStart

            RetrenscriptionConsole()

            If PositionCurseurEditeur > -1 Then

                RichTextBox1.Select(PositionCurseurEditeur, 0)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Each edit handler serves both the menu item and its context-menu item, and works on the
    ''' editor's own undo stack, selection and clipboard.
    ''' </summary>
    Private Sub MenuAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAnnuler.Click, AnnulerToolStripMenuItem.Click

        RichTextBox1.Undo()

    End Sub

    Private Sub MenuRestaurer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRestaurer.Click, RestaurerToolStripMenuItem.Click

        RichTextBox1.Redo()

    End Sub

    Private Sub MenuCouper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouper.Click, CouperToolStripMenuItem.Click

        RichTextBox1.Cut()

    End Sub

    Private Sub MenuCopier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCopier.Click, CopierToolStripMenuItem.Click

        RichTextBox1.Copy()

    End Sub

    ''' <summary>
    ''' The pasted text keeps its own RTF formatting, including colors outside the palette, which
    ''' the preview shows in black.
    ''' </summary>
    Private Sub MenuColler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuColler.Click, CollerToolStripMenuItem.Click

        RichTextBox1.Paste()

        ' Each Replace rewrites the whole document through the Rtf property. Only exact
        ' occurrences of these control-word sequences are removed: empty paragraphs carrying that
        ' formatting, as a paste can leave them.
        RichTextBox1.Rtf = RichTextBox1.Rtf.Replace("\pard\cf0\b0\f1\fs17\par", "")

        RichTextBox1.Rtf = RichTextBox1.Rtf.Replace("\pard\f1\fs17\par", "")

    End Sub

    Private Sub MenuSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSupprimer.Click, SupprimerToolStripMenuItem.Click

        ' Deletes the selection. With nothing selected, it changes nothing.
        RichTextBox1.SelectedText = ""

    End Sub

    Private Sub MenuSélectionnerTous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSélectionnerTous.Click, SélectionnerTousToolStripMenuItem.Click

        RichTextBox1.SelectAll()

    End Sub

    ''' <summary>
    ''' The editor's BackColor is what CouleurFondConsole turns into the console background.
    ''' KryptonGroup1's back color is set to the same value, so the area around the editor matches.
    ''' </summary>
    Private Sub MenuCouleurFondNoir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondNoir.Click

        RichTextBox1.BackColor = Color.Black

        KryptonGroup1.StateNormal.Back.Color1 = Color.Black

    End Sub

    Private Sub MenuCouleurFondBlanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondBlanc.Click

        RichTextBox1.BackColor = Color.White

        KryptonGroup1.StateNormal.Back.Color1 = Color.White

    End Sub

    Private Sub MenuCouleurFondJaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondJaune.Click

        RichTextBox1.BackColor = Color.Yellow

        KryptonGroup1.StateNormal.Back.Color1 = Color.Yellow

    End Sub

    Private Sub MenuCouleurFondJauneVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondJauneVert.Click

        ' Olive is the drawing color that CouleurFondConsole maps to ConsoleColor.DarkYellow.
        RichTextBox1.BackColor = Color.Olive

        KryptonGroup1.StateNormal.Back.Color1 = Color.Olive

    End Sub

    Private Sub MenuCouleurFondRouge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondRouge.Click

        RichTextBox1.BackColor = Color.Red

        KryptonGroup1.StateNormal.Back.Color1 = Color.Red

    End Sub

    Private Sub MenuCouleurFondRougeFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondRougeFoncé.Click

        RichTextBox1.BackColor = Color.DarkRed

        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkRed

    End Sub

    Private Sub MenuCouleurFondVertClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondVertClair.Click

        RichTextBox1.BackColor = Color.Lime

        KryptonGroup1.StateNormal.Back.Color1 = Color.Lime

    End Sub

    Private Sub MenuCouleurFondVersFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondVersFoncé.Click

        RichTextBox1.BackColor = Color.Green

        KryptonGroup1.StateNormal.Back.Color1 = Color.Green

    End Sub

    Private Sub MenuCouleurFondBleuClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondBleuClair.Click

        RichTextBox1.BackColor = Color.Blue

        KryptonGroup1.StateNormal.Back.Color1 = Color.Blue

    End Sub

    Private Sub MenuCouleurFondBleuFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondBleuFoncé.Click

        RichTextBox1.BackColor = Color.DarkBlue

        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkBlue

    End Sub

    Private Sub MenuCouleurFondGrisClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondGrisClair.Click

        ' Color.DarkGray is the lighter gray, and it maps to ConsoleColor.Gray.
        RichTextBox1.BackColor = Color.DarkGray

        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkGray

    End Sub

    Private Sub MenuCouleurFondGrisFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondGrisFoncé.Click

        ' Color.Gray is the darker gray, and it maps to ConsoleColor.DarkGray.
        RichTextBox1.BackColor = Color.Gray

        KryptonGroup1.StateNormal.Back.Color1 = Color.Gray

    End Sub

    Private Sub MenuCouleurFondMagentaClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondMagentaClair.Click

        RichTextBox1.BackColor = Color.Fuchsia

        KryptonGroup1.StateNormal.Back.Color1 = Color.Fuchsia

    End Sub

    Private Sub MenuCouleurFondMagentaFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondMagentaFoncé.Click

        RichTextBox1.BackColor = Color.DarkMagenta

        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkMagenta

    End Sub

    Private Sub MenuCouleurFondCyanClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondCyanClair.Click

        RichTextBox1.BackColor = Color.Aqua

        KryptonGroup1.StateNormal.Back.Color1 = Color.Aqua

    End Sub

    Private Sub MenuCouleurFondCyanFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondCyanFoncé.Click

        RichTextBox1.BackColor = Color.DarkCyan

        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkCyan

    End Sub

    Private Sub MenuCouleurTexteNoir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteNoir.Click

        ' SelectionColor colors the selected text, or with no selection the text typed next at the
        ' caret. Each of these sixteen colors has its own branch in CouleurTexteConsole.
        RichTextBox1.SelectionColor = Color.Black

    End Sub

    Private Sub MenuCouleurTexteBlanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteBlanc.Click

        RichTextBox1.SelectionColor = Color.White

    End Sub

    Private Sub MenuCouleurTexteJaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteJaune.Click

        RichTextBox1.SelectionColor = Color.Yellow

    End Sub

    Private Sub MenuCouleurTexteJauneVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteJauneVert.Click

        RichTextBox1.SelectionColor = Color.Olive

    End Sub

    Private Sub MenuCouleurTexteRougeClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteRougeClair.Click

        RichTextBox1.SelectionColor = Color.Red

    End Sub

    Private Sub MenuCouleurTexteRougeFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteRougeFoncé.Click

        RichTextBox1.SelectionColor = Color.DarkRed

    End Sub

    Private Sub MenuCouleurTexteVertClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteVertClair.Click

        RichTextBox1.SelectionColor = Color.Lime

    End Sub

    Private Sub MenuCouleurTexteVertFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteVertFoncé.Click

        RichTextBox1.SelectionColor = Color.Green

    End Sub

    Private Sub MenuCouleurTexteBleuClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteBleuClair.Click

        RichTextBox1.SelectionColor = Color.Blue

    End Sub

    Private Sub MenuCouleurTexteBleuFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteBleuFoncé.Click

        RichTextBox1.SelectionColor = Color.DarkBlue

    End Sub

    Private Sub MenuCouleurTexteGrisClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteGrisClair.Click

        RichTextBox1.SelectionColor = Color.DarkGray

    End Sub

    Private Sub MenuCouleurTexteGrisFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteGrisFoncé.Click

        RichTextBox1.SelectionColor = Color.Gray

    End Sub

    Private Sub MenuCouleurTexteMagentaClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteMagentaClair.Click

        RichTextBox1.SelectionColor = Color.Fuchsia

    End Sub

    Private Sub MenuCouleurTexteMagentaFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteMagentaFoncé.Click

        RichTextBox1.SelectionColor = Color.DarkMagenta

    End Sub

    Private Sub MenuCouleurTexteCyanClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteCyanClair.Click

        RichTextBox1.SelectionColor = Color.Aqua

    End Sub

    Private Sub MenuCouleurTexteCyanFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteCyanFoncé.Click

        RichTextBox1.SelectionColor = Color.DarkCyan

    End Sub

    Private Sub MenuCouleurFondTexteNoir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteNoir.Click

        ' SelectionBackColor sets the highlight that CouleurTexteConsole reads as the console
        ' background for this text.
        RichTextBox1.SelectionBackColor = Color.Black

    End Sub

    Private Sub MenuCouleurFondTexteBlanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteBlanc.Click

        RichTextBox1.SelectionBackColor = Color.White

    End Sub

    Private Sub MenuCouleurFondTexteJaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteJaune.Click

        RichTextBox1.SelectionBackColor = Color.Yellow

    End Sub

    Private Sub MenuCouleurFondTexteJauneVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteJauneVert.Click

        RichTextBox1.SelectionBackColor = Color.Olive

    End Sub

    Private Sub MenuCouleurFondTexteRougeClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteRougeClair.Click

        RichTextBox1.SelectionBackColor = Color.Red

    End Sub

    Private Sub MenuCouleurFondTexteRougeFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteRougeFoncé.Click

        RichTextBox1.SelectionBackColor = Color.DarkRed

    End Sub

    Private Sub MenuCouleurFondTexteVertClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteVertClair.Click

        RichTextBox1.SelectionBackColor = Color.Lime

    End Sub

    Private Sub MenuCouleurFondTexteVersFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteVersFoncé.Click

        RichTextBox1.SelectionBackColor = Color.Green

    End Sub

    Private Sub MenuCouleurFondTexteBleuClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteBleuClair.Click

        RichTextBox1.SelectionBackColor = Color.Blue

    End Sub

    Private Sub MenuCouleurFondTexteBleuFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteBleuFoncé.Click

        RichTextBox1.SelectionBackColor = Color.DarkBlue

    End Sub

    Private Sub MenuCouleurFondTexteGrisClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteGrisClair.Click

        RichTextBox1.SelectionBackColor = Color.DarkGray

    End Sub

    Private Sub MenuCouleurFondTexteGrisFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteGrisFoncé.Click

        RichTextBox1.SelectionBackColor = Color.Gray

    End Sub

    Private Sub MenuCouleurFondTexteMagentaClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteMagentaClair.Click

        RichTextBox1.SelectionBackColor = Color.Fuchsia

    End Sub

    Private Sub MenuCouleurFondTexteMagentaFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteMagentaFoncé.Click

        RichTextBox1.SelectionBackColor = Color.DarkMagenta

    End Sub

    Private Sub MenuCouleurFondTexteCyanClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteCyanClair.Click

        RichTextBox1.SelectionBackColor = Color.Aqua

    End Sub

    Private Sub MenuCouleurFondTexteCyanFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteCyanFoncé.Click

        RichTextBox1.SelectionBackColor = Color.DarkCyan

    End Sub

    Private Sub NouveauToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauToolStripMenuItem.Click

        ' Forgetting the file name makes the next Enregistrer ask for a path, as Enregistrer Sous
        ' does.
        RichTextBox1.Clear()

        FichierEnregistrement = ""

        FichierEnregistrementExtention = ""

    End Sub

    Private Sub OuvrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirToolStripMenuItem.Click

        If OpenFileDialog.ShowDialog() = DialogResult.OK Then

            FichierEnregistrement = OpenFileDialog.FileName

            ' Lower-casing makes ".RTF" count as ".rtf", both here and when saving.
            FichierEnregistrementExtention = IO.Path.GetExtension(FichierEnregistrement).ToLower()

            ' Only an .rtf file is read as rich text; any other file is read as plain text.
            If FichierEnregistrementExtention = ".rtf" Then

                RichTextBox1.LoadFile(FichierEnregistrement, RichTextBoxStreamType.RichText)

            Else

                RichTextBox1.LoadFile(FichierEnregistrement, RichTextBoxStreamType.PlainText)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Writes the editor to FichierEnregistrement: plain text for a .txt file, RTF otherwise.
    ''' </summary>
    Private Sub EnregistrerFichier()

        ' Only a .txt path is saved without formatting. For example, "notes.TXT" gives ".txt" and
        ' plain text, while a path with no extension gives "" and is saved as RTF.
        If FichierEnregistrementExtention = ".txt" Then

            RichTextBox1.SaveFile(FichierEnregistrement, RichTextBoxStreamType.PlainText)

        Else

            RichTextBox1.SaveFile(FichierEnregistrement, RichTextBoxStreamType.RichText)

        End If

    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click

        ' While no file is chosen, Enregistrer asks for one as Enregistrer Sous does.
        If FichierEnregistrement = "" Then

            EnregistrerSousToolStripMenuItem_Click(sender, e)

        Else

            EnregistrerFichier()

        End If

    End Sub

    ''' <summary>
    ''' Saving writes the file only on OK, and the path chosen then becomes the one used by
    ''' Enregistrer.
    ''' </summary>
    Private Sub EnregistrerSousToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerSousToolStripMenuItem.Click

        If SaveFileDialog.ShowDialog() = DialogResult.OK Then

            FichierEnregistrement = SaveFileDialog.FileName

            ' The new extension decides the format that EnregistrerFichier writes.
            FichierEnregistrementExtention = IO.Path.GetExtension(FichierEnregistrement).ToLower()

            EnregistrerFichier()

        End If

    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click

        ' FormClosing asks for confirmation, as it does for BoutonQuitter.
        Me.Close()

    End Sub

    Private Sub PréfférencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PréfférencesToolStripMenuItem.Click

        ' Shows the Préférences form modally, so the editor waits until that form is closed.
        Préférences.ShowDialog()

    End Sub

    Private Sub AideToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem1.Click

        ' Each line of the help ends with vbCrLf, so every step shows on its own line.
        MessageBox.Show("Tapez votre message dans l'éditeur." & vbCrLf & _
                        "Colorez-le avec le clic droit, menu Couleurs." & vbCrLf & _
                        "Aperçus l'affiche dans la console." & vbCrLf & _
                        "Valider copie dans le presse papier le code Visual Basic qui l'écrit.", "Aide", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub AProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click

        ' The window title holds the program's name and version.
        MessageBox.Show(Me.Text, "A propos...", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

End Class
