' Holds the designer-side part of a Windows Forms window: menus, a context menu, file dialogs,
' Krypton buttons and group, and a rich text box, all held as WithEvents fields. It also holds a
' few public state fields with starting values and two kernel32 console imports. The control
' fields start as Nothing, so the constructor runs InitializeComponent before anything else.
' Dispose releases the components container, when there is one, and then always passes on to the
' base Form disposal. Because the class is Partial, its other declarations merge with these into
' one type.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses on these fields receive their events, and
    ''' assigning a new object to such a field moves those handlers to it. Friend access exposes the
    ''' controls to any code in the same assembly.
    ''' </summary>
    Friend WithEvents MenuCouleurFondTexteBleuFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteGrisClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteGrisFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteMagentaClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteMagentaFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteCyanClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteCyanFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CouleurDeFondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondNoir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondBlanc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondJaune As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondJauneVert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondRouge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondRougeFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondVertClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondVersFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondBleuClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondBleuFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondGrisClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondGrisFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondMagentaClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondMagentaFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondCyanClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondCyanFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerSousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnulerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestaurerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CouperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SélectionnerTousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PréfférencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrincipale As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuOptionAperçus As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuOuvrirAperçus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuActualiserAperçus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuFermerAperçus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OuvrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These controls come from the ComponentFactory.Krypton.Toolkit library, so the project must
    ''' reference that library to compile.
    ''' </summary>
    Friend WithEvents BoutonAperçus As ComponentFactory.Krypton.Toolkit.KryptonDropButton
    Friend WithEvents BoutonQuitter As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BoutonValider As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    'Variables
    Public EtasConsole As Boolean = False
    ''' <summary>
    ''' Field initializers run before the constructor body, so EtasConsole starts False,
    ''' PositionCurseurEditeur starts at 0, and the three strings start non-Nothing, which lets
    ''' string members be called on them without a Nothing check.
    ''' </summary>
    Public PositionCurseurEditeur As Integer = 0
    Public Code As String = ""
    Public FichierEnregistrement As String = ""
    Public FichierEnregistrementExtention As String = ""

    ''' <summary>
    ''' This is a P/Invoke declaration whose empty body never runs: calls go to kernel32's
    ''' AllocConsole, which gives the process a new console and returns False if one is already
    ''' attached. ExactSpelling stops the runtime from searching for A or W suffixed names, and
    ''' SetLastError keeps the Win32 error code for Marshal.GetLastWin32Error after a False return.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="AllocConsole", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function AllocConsole() As Boolean
    End Function

    ''' <summary>
    ''' FreeConsole detaches the process from its console and returns False on failure, for example
    ''' when no console is attached, so it pairs with an earlier successful AllocConsole.
    ''' SetLastError again keeps the error code for Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="FreeConsole", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function FreeConsole() As Boolean
    End Function

    ''' <summary>
    ''' InitializeComponent must come first here, because until it runs, every control field above
    ''' is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The attribute makes the debugger treat this method as non-user code, so stepping skips over
    ''' it by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form disposal runs even when disposing the
        ' components throws.
        Try
            ' A False disposing value means the call came from finalization, where other managed
            ' objects must not be touched, so components is disposed only on an explicit Dispose.
            ' It may also be Nothing when no component needed a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs for both True and False disposing and releases the form's own
            ' window handle and controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
