<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Préférences
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Préférences))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MagentaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteMagentaClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteMagentaFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCouleurTexteGrisFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteGrisClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteCyanClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteCyanFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.CouleurDuFondDuTexteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteNoir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteBlanc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteJaune = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteJauneVert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteRougeClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteRougeFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteVertClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteVersFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteBleuClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteBleuFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteGrisClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteGrisFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteMagentaClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteMagentaFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteCyanClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteCyanFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.GrisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteBleuFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.RougeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteRougeClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteRougeFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteJauneVert = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteJaune = New System.Windows.Forms.ToolStripMenuItem()
        Me.JauneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteVertClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteVertFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteBleuClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.BleuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCouleurTexteBlanc = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSélectionnerTous = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Couleurs = New System.Windows.Forms.ToolStripMenuItem()
        Me.CouleurDeFondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondNoir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondBlanc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondJaune = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondJauneVert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondRouge = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondRougeFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondVertClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondVersFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondBleuClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondBleuFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondGrisClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondGrisFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondMagentaClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondMagentaFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondCyanClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondCyanFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouleurDuTexteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteNoir = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlancToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuColler = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MenuCopier = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MémoriserTailleFenêtre = New System.Windows.Forms.CheckBox()
        Me.MemoriserPositionFenêtre = New System.Windows.Forms.CheckBox()
        Me.MenuContextuel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Edition = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAnnuler = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRestaurer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCouper = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonComboBox1 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.MenuContextuel.SuspendLayout()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(36, 106)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Couleur de fond de l'éditeur par defaut:"
        '
        'MagentaToolStripMenuItem
        '
        Me.MagentaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteMagentaClair, Me.MenuCouleurTexteMagentaFoncé})
        Me.MagentaToolStripMenuItem.Name = "MagentaToolStripMenuItem"
        Me.MagentaToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.MagentaToolStripMenuItem.Text = "Magenta"
        '
        'MenuCouleurTexteMagentaClair
        '
        Me.MenuCouleurTexteMagentaClair.Image = CType(resources.GetObject("MenuCouleurTexteMagentaClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteMagentaClair.Name = "MenuCouleurTexteMagentaClair"
        Me.MenuCouleurTexteMagentaClair.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurTexteMagentaClair.Text = "Magenta clair"
        '
        'MenuCouleurTexteMagentaFoncé
        '
        Me.MenuCouleurTexteMagentaFoncé.Image = CType(resources.GetObject("MenuCouleurTexteMagentaFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteMagentaFoncé.Name = "MenuCouleurTexteMagentaFoncé"
        Me.MenuCouleurTexteMagentaFoncé.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurTexteMagentaFoncé.Text = "Magenta foncé"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(118, 6)
        '
        'MenuCouleurTexteGrisFoncé
        '
        Me.MenuCouleurTexteGrisFoncé.Image = CType(resources.GetObject("MenuCouleurTexteGrisFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteGrisFoncé.Name = "MenuCouleurTexteGrisFoncé"
        Me.MenuCouleurTexteGrisFoncé.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurTexteGrisFoncé.Text = "Gris foncé"
        '
        'MenuCouleurTexteGrisClair
        '
        Me.MenuCouleurTexteGrisClair.Image = CType(resources.GetObject("MenuCouleurTexteGrisClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteGrisClair.Name = "MenuCouleurTexteGrisClair"
        Me.MenuCouleurTexteGrisClair.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurTexteGrisClair.Text = "Gris clair"
        '
        'CyanToolStripMenuItem
        '
        Me.CyanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteCyanClair, Me.MenuCouleurTexteCyanFoncé})
        Me.CyanToolStripMenuItem.Name = "CyanToolStripMenuItem"
        Me.CyanToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.CyanToolStripMenuItem.Text = "Cyan"
        '
        'MenuCouleurTexteCyanClair
        '
        Me.MenuCouleurTexteCyanClair.Image = CType(resources.GetObject("MenuCouleurTexteCyanClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteCyanClair.Name = "MenuCouleurTexteCyanClair"
        Me.MenuCouleurTexteCyanClair.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurTexteCyanClair.Text = "Cyan clair"
        '
        'MenuCouleurTexteCyanFoncé
        '
        Me.MenuCouleurTexteCyanFoncé.Image = CType(resources.GetObject("MenuCouleurTexteCyanFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteCyanFoncé.Name = "MenuCouleurTexteCyanFoncé"
        Me.MenuCouleurTexteCyanFoncé.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurTexteCyanFoncé.Text = "Cyan foncé"
        '
        'CouleurDuFondDuTexteToolStripMenuItem
        '
        Me.CouleurDuFondDuTexteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem3, Me.ToolStripSeparator7, Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem11, Me.ToolStripMenuItem14, Me.ToolStripMenuItem17, Me.ToolStripSeparator8, Me.ToolStripMenuItem20, Me.ToolStripMenuItem23})
        Me.CouleurDuFondDuTexteToolStripMenuItem.Name = "CouleurDuFondDuTexteToolStripMenuItem"
        Me.CouleurDuFondDuTexteToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CouleurDuFondDuTexteToolStripMenuItem.Text = "Couleur du fond du texte"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteNoir})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem1.Text = "Noir"
        '
        'MenuCouleurFondTexteNoir
        '
        Me.MenuCouleurFondTexteNoir.Image = CType(resources.GetObject("MenuCouleurFondTexteNoir.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteNoir.Name = "MenuCouleurFondTexteNoir"
        Me.MenuCouleurFondTexteNoir.Size = New System.Drawing.Size(97, 22)
        Me.MenuCouleurFondTexteNoir.Text = "Noir"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteBlanc})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem3.Text = "Blanc"
        '
        'MenuCouleurFondTexteBlanc
        '
        Me.MenuCouleurFondTexteBlanc.Image = CType(resources.GetObject("MenuCouleurFondTexteBlanc.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteBlanc.Name = "MenuCouleurFondTexteBlanc"
        Me.MenuCouleurFondTexteBlanc.Size = New System.Drawing.Size(103, 22)
        Me.MenuCouleurFondTexteBlanc.Text = "Blanc"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteJaune, Me.MenuCouleurFondTexteJauneVert})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem5.Text = "Jaune"
        '
        'MenuCouleurFondTexteJaune
        '
        Me.MenuCouleurFondTexteJaune.Image = CType(resources.GetObject("MenuCouleurFondTexteJaune.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteJaune.Name = "MenuCouleurFondTexteJaune"
        Me.MenuCouleurFondTexteJaune.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondTexteJaune.Text = "Jaune"
        '
        'MenuCouleurFondTexteJauneVert
        '
        Me.MenuCouleurFondTexteJauneVert.Image = CType(resources.GetObject("MenuCouleurFondTexteJauneVert.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteJauneVert.Name = "MenuCouleurFondTexteJauneVert"
        Me.MenuCouleurFondTexteJauneVert.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondTexteJauneVert.Text = "Jaune Vert"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteRougeClair, Me.MenuCouleurFondTexteRougeFoncé})
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem8.Text = "Rouge"
        '
        'MenuCouleurFondTexteRougeClair
        '
        Me.MenuCouleurFondTexteRougeClair.Image = CType(resources.GetObject("MenuCouleurFondTexteRougeClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteRougeClair.Name = "MenuCouleurFondTexteRougeClair"
        Me.MenuCouleurFondTexteRougeClair.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondTexteRougeClair.Text = "Rouge clair"
        '
        'MenuCouleurFondTexteRougeFoncé
        '
        Me.MenuCouleurFondTexteRougeFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteRougeFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteRougeFoncé.Name = "MenuCouleurFondTexteRougeFoncé"
        Me.MenuCouleurFondTexteRougeFoncé.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondTexteRougeFoncé.Text = "Rouge foncé"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteVertClair, Me.MenuCouleurFondTexteVersFoncé})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem11.Text = "Vert"
        '
        'MenuCouleurFondTexteVertClair
        '
        Me.MenuCouleurFondTexteVertClair.Image = CType(resources.GetObject("MenuCouleurFondTexteVertClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteVertClair.Name = "MenuCouleurFondTexteVertClair"
        Me.MenuCouleurFondTexteVertClair.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondTexteVertClair.Text = "Vert clair"
        '
        'MenuCouleurFondTexteVersFoncé
        '
        Me.MenuCouleurFondTexteVersFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteVersFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteVersFoncé.Name = "MenuCouleurFondTexteVersFoncé"
        Me.MenuCouleurFondTexteVersFoncé.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondTexteVersFoncé.Text = "Vert foncé"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteBleuClair, Me.MenuCouleurFondTexteBleuFoncé})
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem14.Text = "Bleu"
        '
        'MenuCouleurFondTexteBleuClair
        '
        Me.MenuCouleurFondTexteBleuClair.Image = CType(resources.GetObject("MenuCouleurFondTexteBleuClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteBleuClair.Name = "MenuCouleurFondTexteBleuClair"
        Me.MenuCouleurFondTexteBleuClair.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondTexteBleuClair.Text = "Bleu clair"
        '
        'MenuCouleurFondTexteBleuFoncé
        '
        Me.MenuCouleurFondTexteBleuFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteBleuFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteBleuFoncé.Name = "MenuCouleurFondTexteBleuFoncé"
        Me.MenuCouleurFondTexteBleuFoncé.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondTexteBleuFoncé.Text = "Bleu foncé"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteGrisClair, Me.MenuCouleurFondTexteGrisFoncé})
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem17.Text = "Gris"
        '
        'MenuCouleurFondTexteGrisClair
        '
        Me.MenuCouleurFondTexteGrisClair.Image = CType(resources.GetObject("MenuCouleurFondTexteGrisClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteGrisClair.Name = "MenuCouleurFondTexteGrisClair"
        Me.MenuCouleurFondTexteGrisClair.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondTexteGrisClair.Text = "Gris clair"
        '
        'MenuCouleurFondTexteGrisFoncé
        '
        Me.MenuCouleurFondTexteGrisFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteGrisFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteGrisFoncé.Name = "MenuCouleurFondTexteGrisFoncé"
        Me.MenuCouleurFondTexteGrisFoncé.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondTexteGrisFoncé.Text = "Gris foncé"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteMagentaClair, Me.MenuCouleurFondTexteMagentaFoncé})
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem20.Text = "Magenta"
        '
        'MenuCouleurFondTexteMagentaClair
        '
        Me.MenuCouleurFondTexteMagentaClair.Image = CType(resources.GetObject("MenuCouleurFondTexteMagentaClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteMagentaClair.Name = "MenuCouleurFondTexteMagentaClair"
        Me.MenuCouleurFondTexteMagentaClair.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondTexteMagentaClair.Text = "Magenta clair"
        '
        'MenuCouleurFondTexteMagentaFoncé
        '
        Me.MenuCouleurFondTexteMagentaFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteMagentaFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteMagentaFoncé.Name = "MenuCouleurFondTexteMagentaFoncé"
        Me.MenuCouleurFondTexteMagentaFoncé.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondTexteMagentaFoncé.Text = "Magenta foncé"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteCyanClair, Me.MenuCouleurFondTexteCyanFoncé})
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem23.Text = "Cyan"
        '
        'MenuCouleurFondTexteCyanClair
        '
        Me.MenuCouleurFondTexteCyanClair.Image = CType(resources.GetObject("MenuCouleurFondTexteCyanClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteCyanClair.Name = "MenuCouleurFondTexteCyanClair"
        Me.MenuCouleurFondTexteCyanClair.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondTexteCyanClair.Text = "Cyan clair"
        '
        'MenuCouleurFondTexteCyanFoncé
        '
        Me.MenuCouleurFondTexteCyanFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteCyanFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteCyanFoncé.Name = "MenuCouleurFondTexteCyanFoncé"
        Me.MenuCouleurFondTexteCyanFoncé.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondTexteCyanFoncé.Text = "Cyan foncé"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(118, 6)
        '
        'GrisToolStripMenuItem
        '
        Me.GrisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteGrisClair, Me.MenuCouleurTexteGrisFoncé})
        Me.GrisToolStripMenuItem.Name = "GrisToolStripMenuItem"
        Me.GrisToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.GrisToolStripMenuItem.Text = "Gris"
        '
        'MenuCouleurTexteBleuFoncé
        '
        Me.MenuCouleurTexteBleuFoncé.Image = CType(resources.GetObject("MenuCouleurTexteBleuFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteBleuFoncé.Name = "MenuCouleurTexteBleuFoncé"
        Me.MenuCouleurTexteBleuFoncé.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurTexteBleuFoncé.Text = "Bleu foncé"
        '
        'RougeToolStripMenuItem
        '
        Me.RougeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteRougeClair, Me.MenuCouleurTexteRougeFoncé})
        Me.RougeToolStripMenuItem.Name = "RougeToolStripMenuItem"
        Me.RougeToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.RougeToolStripMenuItem.Text = "Rouge"
        '
        'MenuCouleurTexteRougeClair
        '
        Me.MenuCouleurTexteRougeClair.Image = CType(resources.GetObject("MenuCouleurTexteRougeClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteRougeClair.Name = "MenuCouleurTexteRougeClair"
        Me.MenuCouleurTexteRougeClair.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurTexteRougeClair.Text = "Rouge clair"
        '
        'MenuCouleurTexteRougeFoncé
        '
        Me.MenuCouleurTexteRougeFoncé.Image = CType(resources.GetObject("MenuCouleurTexteRougeFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteRougeFoncé.Name = "MenuCouleurTexteRougeFoncé"
        Me.MenuCouleurTexteRougeFoncé.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurTexteRougeFoncé.Text = "Rouge foncé"
        '
        'MenuCouleurTexteJauneVert
        '
        Me.MenuCouleurTexteJauneVert.Image = CType(resources.GetObject("MenuCouleurTexteJauneVert.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteJauneVert.Name = "MenuCouleurTexteJauneVert"
        Me.MenuCouleurTexteJauneVert.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurTexteJauneVert.Text = "Jaune Vert"
        '
        'MenuCouleurTexteJaune
        '
        Me.MenuCouleurTexteJaune.Image = CType(resources.GetObject("MenuCouleurTexteJaune.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteJaune.Name = "MenuCouleurTexteJaune"
        Me.MenuCouleurTexteJaune.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurTexteJaune.Text = "Jaune"
        '
        'JauneToolStripMenuItem
        '
        Me.JauneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteJaune, Me.MenuCouleurTexteJauneVert})
        Me.JauneToolStripMenuItem.Name = "JauneToolStripMenuItem"
        Me.JauneToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.JauneToolStripMenuItem.Text = "Jaune"
        '
        'VertToolStripMenuItem
        '
        Me.VertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteVertClair, Me.MenuCouleurTexteVertFoncé})
        Me.VertToolStripMenuItem.Name = "VertToolStripMenuItem"
        Me.VertToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.VertToolStripMenuItem.Text = "Vert"
        '
        'MenuCouleurTexteVertClair
        '
        Me.MenuCouleurTexteVertClair.Image = CType(resources.GetObject("MenuCouleurTexteVertClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteVertClair.Name = "MenuCouleurTexteVertClair"
        Me.MenuCouleurTexteVertClair.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurTexteVertClair.Text = "Vert clair"
        '
        'MenuCouleurTexteVertFoncé
        '
        Me.MenuCouleurTexteVertFoncé.Image = CType(resources.GetObject("MenuCouleurTexteVertFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteVertFoncé.Name = "MenuCouleurTexteVertFoncé"
        Me.MenuCouleurTexteVertFoncé.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurTexteVertFoncé.Text = "Vert foncé"
        '
        'MenuCouleurTexteBleuClair
        '
        Me.MenuCouleurTexteBleuClair.Image = CType(resources.GetObject("MenuCouleurTexteBleuClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteBleuClair.Name = "MenuCouleurTexteBleuClair"
        Me.MenuCouleurTexteBleuClair.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurTexteBleuClair.Text = "Bleu clair"
        '
        'BleuToolStripMenuItem
        '
        Me.BleuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteBleuClair, Me.MenuCouleurTexteBleuFoncé})
        Me.BleuToolStripMenuItem.Name = "BleuToolStripMenuItem"
        Me.BleuToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.BleuToolStripMenuItem.Text = "Bleu"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(118, 6)
        '
        'MenuCouleurTexteBlanc
        '
        Me.MenuCouleurTexteBlanc.Image = CType(resources.GetObject("MenuCouleurTexteBlanc.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteBlanc.Name = "MenuCouleurTexteBlanc"
        Me.MenuCouleurTexteBlanc.Size = New System.Drawing.Size(103, 22)
        Me.MenuCouleurTexteBlanc.Text = "Blanc"
        '
        'MenuSélectionnerTous
        '
        Me.MenuSélectionnerTous.Image = CType(resources.GetObject("MenuSélectionnerTous.Image"), System.Drawing.Image)
        Me.MenuSélectionnerTous.Name = "MenuSélectionnerTous"
        Me.MenuSélectionnerTous.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.MenuSélectionnerTous.Size = New System.Drawing.Size(210, 22)
        Me.MenuSélectionnerTous.Text = "Sélectionner Tous"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(207, 6)
        '
        'MenuSupprimer
        '
        Me.MenuSupprimer.Image = CType(resources.GetObject("MenuSupprimer.Image"), System.Drawing.Image)
        Me.MenuSupprimer.Name = "MenuSupprimer"
        Me.MenuSupprimer.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MenuSupprimer.Size = New System.Drawing.Size(210, 22)
        Me.MenuSupprimer.Text = "Supprimer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(207, 6)
        '
        'Couleurs
        '
        Me.Couleurs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CouleurDeFondToolStripMenuItem, Me.ToolStripSeparator11, Me.CouleurDuTexteToolStripMenuItem, Me.CouleurDuFondDuTexteToolStripMenuItem})
        Me.Couleurs.Image = CType(resources.GetObject("Couleurs.Image"), System.Drawing.Image)
        Me.Couleurs.Name = "Couleurs"
        Me.Couleurs.Size = New System.Drawing.Size(121, 22)
        Me.Couleurs.Text = "Couleurs"
        '
        'CouleurDeFondToolStripMenuItem
        '
        Me.CouleurDeFondToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem6, Me.ToolStripSeparator9, Me.ToolStripMenuItem9, Me.ToolStripMenuItem13, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem21, Me.ToolStripSeparator10, Me.ToolStripMenuItem29, Me.ToolStripMenuItem32})
        Me.CouleurDeFondToolStripMenuItem.Name = "CouleurDeFondToolStripMenuItem"
        Me.CouleurDeFondToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CouleurDeFondToolStripMenuItem.Text = "Couleur de fond"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondNoir})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem2.Text = "Noir"
        '
        'MenuCouleurFondNoir
        '
        Me.MenuCouleurFondNoir.Image = CType(resources.GetObject("MenuCouleurFondNoir.Image"), System.Drawing.Image)
        Me.MenuCouleurFondNoir.Name = "MenuCouleurFondNoir"
        Me.MenuCouleurFondNoir.Size = New System.Drawing.Size(97, 22)
        Me.MenuCouleurFondNoir.Text = "Noir"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondBlanc})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem6.Text = "Blanc"
        '
        'MenuCouleurFondBlanc
        '
        Me.MenuCouleurFondBlanc.Image = CType(resources.GetObject("MenuCouleurFondBlanc.Image"), System.Drawing.Image)
        Me.MenuCouleurFondBlanc.Name = "MenuCouleurFondBlanc"
        Me.MenuCouleurFondBlanc.Size = New System.Drawing.Size(103, 22)
        Me.MenuCouleurFondBlanc.Text = "Blanc"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondJaune, Me.MenuCouleurFondJauneVert})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem9.Text = "Jaune"
        '
        'MenuCouleurFondJaune
        '
        Me.MenuCouleurFondJaune.Image = CType(resources.GetObject("MenuCouleurFondJaune.Image"), System.Drawing.Image)
        Me.MenuCouleurFondJaune.Name = "MenuCouleurFondJaune"
        Me.MenuCouleurFondJaune.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondJaune.Text = "Jaune"
        '
        'MenuCouleurFondJauneVert
        '
        Me.MenuCouleurFondJauneVert.Image = CType(resources.GetObject("MenuCouleurFondJauneVert.Image"), System.Drawing.Image)
        Me.MenuCouleurFondJauneVert.Name = "MenuCouleurFondJauneVert"
        Me.MenuCouleurFondJauneVert.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondJauneVert.Text = "Jaune Vert"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondRouge, Me.MenuCouleurFondRougeFoncé})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem13.Text = "Rouge"
        '
        'MenuCouleurFondRouge
        '
        Me.MenuCouleurFondRouge.Image = CType(resources.GetObject("MenuCouleurFondRouge.Image"), System.Drawing.Image)
        Me.MenuCouleurFondRouge.Name = "MenuCouleurFondRouge"
        Me.MenuCouleurFondRouge.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondRouge.Text = "Rouge clair"
        '
        'MenuCouleurFondRougeFoncé
        '
        Me.MenuCouleurFondRougeFoncé.Image = CType(resources.GetObject("MenuCouleurFondRougeFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondRougeFoncé.Name = "MenuCouleurFondRougeFoncé"
        Me.MenuCouleurFondRougeFoncé.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondRougeFoncé.Text = "Rouge foncé"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondVertClair, Me.MenuCouleurFondVersFoncé})
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem18.Text = "Vert"
        '
        'MenuCouleurFondVertClair
        '
        Me.MenuCouleurFondVertClair.Image = CType(resources.GetObject("MenuCouleurFondVertClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondVertClair.Name = "MenuCouleurFondVertClair"
        Me.MenuCouleurFondVertClair.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondVertClair.Text = "Vert clair"
        '
        'MenuCouleurFondVersFoncé
        '
        Me.MenuCouleurFondVersFoncé.Image = CType(resources.GetObject("MenuCouleurFondVersFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondVersFoncé.Name = "MenuCouleurFondVersFoncé"
        Me.MenuCouleurFondVersFoncé.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondVersFoncé.Text = "Vert foncé"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondBleuClair, Me.MenuCouleurFondBleuFoncé})
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem19.Text = "Bleu"
        '
        'MenuCouleurFondBleuClair
        '
        Me.MenuCouleurFondBleuClair.Image = CType(resources.GetObject("MenuCouleurFondBleuClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondBleuClair.Name = "MenuCouleurFondBleuClair"
        Me.MenuCouleurFondBleuClair.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondBleuClair.Text = "Bleu clair"
        '
        'MenuCouleurFondBleuFoncé
        '
        Me.MenuCouleurFondBleuFoncé.Image = CType(resources.GetObject("MenuCouleurFondBleuFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondBleuFoncé.Name = "MenuCouleurFondBleuFoncé"
        Me.MenuCouleurFondBleuFoncé.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondBleuFoncé.Text = "Bleu foncé"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondGrisClair, Me.MenuCouleurFondGrisFoncé})
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem21.Text = "Gris"
        '
        'MenuCouleurFondGrisClair
        '
        Me.MenuCouleurFondGrisClair.Image = CType(resources.GetObject("MenuCouleurFondGrisClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondGrisClair.Name = "MenuCouleurFondGrisClair"
        Me.MenuCouleurFondGrisClair.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondGrisClair.Text = "Gris clair"
        '
        'MenuCouleurFondGrisFoncé
        '
        Me.MenuCouleurFondGrisFoncé.Image = CType(resources.GetObject("MenuCouleurFondGrisFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondGrisFoncé.Name = "MenuCouleurFondGrisFoncé"
        Me.MenuCouleurFondGrisFoncé.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondGrisFoncé.Text = "Gris foncé"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondMagentaClair, Me.MenuCouleurFondMagentaFoncé})
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem29.Text = "Magenta"
        '
        'MenuCouleurFondMagentaClair
        '
        Me.MenuCouleurFondMagentaClair.Image = CType(resources.GetObject("MenuCouleurFondMagentaClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondMagentaClair.Name = "MenuCouleurFondMagentaClair"
        Me.MenuCouleurFondMagentaClair.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondMagentaClair.Text = "Magenta clair"
        '
        'MenuCouleurFondMagentaFoncé
        '
        Me.MenuCouleurFondMagentaFoncé.Image = CType(resources.GetObject("MenuCouleurFondMagentaFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondMagentaFoncé.Name = "MenuCouleurFondMagentaFoncé"
        Me.MenuCouleurFondMagentaFoncé.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondMagentaFoncé.Text = "Magenta foncé"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondCyanClair, Me.MenuCouleurFondCyanFoncé})
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem32.Text = "Cyan"
        '
        'MenuCouleurFondCyanClair
        '
        Me.MenuCouleurFondCyanClair.Image = CType(resources.GetObject("MenuCouleurFondCyanClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondCyanClair.Name = "MenuCouleurFondCyanClair"
        Me.MenuCouleurFondCyanClair.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondCyanClair.Text = "Cyan clair"
        '
        'MenuCouleurFondCyanFoncé
        '
        Me.MenuCouleurFondCyanFoncé.Image = CType(resources.GetObject("MenuCouleurFondCyanFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondCyanFoncé.Name = "MenuCouleurFondCyanFoncé"
        Me.MenuCouleurFondCyanFoncé.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondCyanFoncé.Text = "Cyan foncé"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(203, 6)
        '
        'CouleurDuTexteToolStripMenuItem
        '
        Me.CouleurDuTexteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoirToolStripMenuItem, Me.BlancToolStripMenuItem, Me.ToolStripSeparator6, Me.JauneToolStripMenuItem, Me.RougeToolStripMenuItem, Me.VertToolStripMenuItem, Me.BleuToolStripMenuItem, Me.GrisToolStripMenuItem, Me.ToolStripSeparator4, Me.MagentaToolStripMenuItem, Me.CyanToolStripMenuItem, Me.ToolStripSeparator5})
        Me.CouleurDuTexteToolStripMenuItem.Name = "CouleurDuTexteToolStripMenuItem"
        Me.CouleurDuTexteToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CouleurDuTexteToolStripMenuItem.Text = "Couleur du texte"
        '
        'NoirToolStripMenuItem
        '
        Me.NoirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteNoir})
        Me.NoirToolStripMenuItem.Name = "NoirToolStripMenuItem"
        Me.NoirToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.NoirToolStripMenuItem.Text = "Noir"
        '
        'MenuCouleurTexteNoir
        '
        Me.MenuCouleurTexteNoir.Image = CType(resources.GetObject("MenuCouleurTexteNoir.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteNoir.Name = "MenuCouleurTexteNoir"
        Me.MenuCouleurTexteNoir.Size = New System.Drawing.Size(97, 22)
        Me.MenuCouleurTexteNoir.Text = "Noir"
        '
        'BlancToolStripMenuItem
        '
        Me.BlancToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteBlanc})
        Me.BlancToolStripMenuItem.Name = "BlancToolStripMenuItem"
        Me.BlancToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.BlancToolStripMenuItem.Text = "Blanc"
        '
        'MenuColler
        '
        Me.MenuColler.Image = CType(resources.GetObject("MenuColler.Image"), System.Drawing.Image)
        Me.MenuColler.Name = "MenuColler"
        Me.MenuColler.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.MenuColler.Size = New System.Drawing.Size(210, 22)
        Me.MenuColler.Text = "Coller"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(36, 144)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(231, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Couleur du fond du texte de l'éditeur par defaut:"
        '
        'MenuCopier
        '
        Me.MenuCopier.Image = CType(resources.GetObject("MenuCopier.Image"), System.Drawing.Image)
        Me.MenuCopier.Name = "MenuCopier"
        Me.MenuCopier.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.MenuCopier.Size = New System.Drawing.Size(210, 22)
        Me.MenuCopier.Text = "Copier"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 125)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Couleur du texte de l'éditeur par defaut:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(39, 21)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(292, 17)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Charger la page de démarrage à l'ouverture de la fenêtre"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MémoriserTailleFenêtre
        '
        Me.MémoriserTailleFenêtre.AutoSize = True
        Me.MémoriserTailleFenêtre.Location = New System.Drawing.Point(39, 74)
        Me.MémoriserTailleFenêtre.Margin = New System.Windows.Forms.Padding(0)
        Me.MémoriserTailleFenêtre.Name = "MémoriserTailleFenêtre"
        Me.MémoriserTailleFenêtre.Size = New System.Drawing.Size(241, 17)
        Me.MémoriserTailleFenêtre.TabIndex = 12
        Me.MémoriserTailleFenêtre.Text = "Mémoriser la taille de la fenêtre à sa fermeture"
        Me.MémoriserTailleFenêtre.UseVisualStyleBackColor = True
        '
        'MemoriserPositionFenêtre
        '
        Me.MemoriserPositionFenêtre.AutoSize = True
        Me.MemoriserPositionFenêtre.Location = New System.Drawing.Point(39, 56)
        Me.MemoriserPositionFenêtre.Margin = New System.Windows.Forms.Padding(1)
        Me.MemoriserPositionFenêtre.Name = "MemoriserPositionFenêtre"
        Me.MemoriserPositionFenêtre.Size = New System.Drawing.Size(256, 17)
        Me.MemoriserPositionFenêtre.TabIndex = 11
        Me.MemoriserPositionFenêtre.Text = "Mémoriser la position de la fenêtre à sa fermeture"
        Me.MemoriserPositionFenêtre.UseVisualStyleBackColor = True
        '
        'MenuContextuel
        '
        Me.MenuContextuel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuContextuel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Edition, Me.Couleurs})
        Me.MenuContextuel.Name = "ContextMenuStrip1"
        Me.MenuContextuel.Size = New System.Drawing.Size(122, 48)
        '
        'Edition
        '
        Me.Edition.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAnnuler, Me.MenuRestaurer, Me.ToolStripSeparator1, Me.MenuCouper, Me.MenuCopier, Me.MenuColler, Me.ToolStripSeparator2, Me.MenuSupprimer, Me.ToolStripSeparator3, Me.MenuSélectionnerTous})
        Me.Edition.Image = CType(resources.GetObject("Edition.Image"), System.Drawing.Image)
        Me.Edition.Name = "Edition"
        Me.Edition.Size = New System.Drawing.Size(121, 22)
        Me.Edition.Text = "Edition"
        '
        'MenuAnnuler
        '
        Me.MenuAnnuler.Image = CType(resources.GetObject("MenuAnnuler.Image"), System.Drawing.Image)
        Me.MenuAnnuler.Name = "MenuAnnuler"
        Me.MenuAnnuler.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.MenuAnnuler.Size = New System.Drawing.Size(210, 22)
        Me.MenuAnnuler.Text = "Annuler"
        '
        'MenuRestaurer
        '
        Me.MenuRestaurer.Image = CType(resources.GetObject("MenuRestaurer.Image"), System.Drawing.Image)
        Me.MenuRestaurer.Name = "MenuRestaurer"
        Me.MenuRestaurer.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.MenuRestaurer.Size = New System.Drawing.Size(210, 22)
        Me.MenuRestaurer.Text = "Restaurer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(207, 6)
        '
        'MenuCouper
        '
        Me.MenuCouper.Image = CType(resources.GetObject("MenuCouper.Image"), System.Drawing.Image)
        Me.MenuCouper.Name = "MenuCouper"
        Me.MenuCouper.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.MenuCouper.Size = New System.Drawing.Size(210, 22)
        Me.MenuCouper.Text = "Couper"
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.DropDownWidth = 121
        Me.KryptonComboBox1.Location = New System.Drawing.Point(144, 246)
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.KryptonComboBox1.TabIndex = 17
        '
        'Préférences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(525, 373)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.MémoriserTailleFenêtre)
        Me.Controls.Add(Me.MemoriserPositionFenêtre)
        Me.Controls.Add(Me.KryptonComboBox1)
        Me.Name = "Préférences"
        Me.Text = "Préférences"
        Me.MenuContextuel.ResumeLayout(False)
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MagentaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteMagentaClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteMagentaFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCouleurTexteGrisFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteGrisClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CyanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteCyanClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteCyanFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CouleurDuFondDuTexteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteNoir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteBlanc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteJaune As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteJauneVert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteRougeClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteRougeFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteVertClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteVersFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteBleuClair As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GrisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteBleuFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RougeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteRougeClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteRougeFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteJauneVert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteJaune As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JauneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteVertClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteVertFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteBleuClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BleuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCouleurTexteBlanc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSélectionnerTous As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Couleurs As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents CouleurDuTexteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteNoir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlancToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuColler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MenuCopier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents MémoriserTailleFenêtre As System.Windows.Forms.CheckBox
    Friend WithEvents MemoriserPositionFenêtre As System.Windows.Forms.CheckBox
    Friend WithEvents MenuContextuel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Edition As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAnnuler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRestaurer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCouper As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KryptonComboBox1 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
End Class
