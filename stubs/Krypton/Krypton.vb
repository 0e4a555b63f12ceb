' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' here serves. It holds only the controls and members that the program's designer files use, built
' on the standard Windows Forms controls.

Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>The text and image that a button shows.</summary>
    Public Class ButtonValues

        Private ReadOnly Owner As ButtonBase

        Public Sub New(ByVal owner As ButtonBase)
            Me.Owner = owner
        End Sub

        Public Property Text As String
            Get
                Return Owner.Text
            End Get
            Set(ByVal value As String)
                Owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return Owner.Image
            End Get
            Set(ByVal value As Image)
                Owner.Image = value
            End Set
        End Property

    End Class

    ''' <summary>The content settings of one button state.</summary>
    Public Class ContentState
        Public Property Padding As Padding
    End Class

    ''' <summary>The settings of one button state.</summary>
    Public Class ButtonState
        Public ReadOnly Property Content As New ContentState()
    End Class

    Public Class KryptonButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
            Values = New ButtonValues(Me)
        End Sub

        Public ReadOnly Property Values As ButtonValues

        Public ReadOnly Property StatePressed As New ButtonState()

    End Class

    ''' <summary>
    ''' A button with a drop arrow on its right: a click on the arrow shows the button's
    ''' ContextMenuStrip under it, a click on the rest raises Click.
    ''' </summary>
    Public Class KryptonDropButton
        Inherits KryptonButton

        Private Const ArrowWidth As Integer = 16
        Private ArrowPressed As Boolean

        Public Sub New()
            Padding = New Padding(0, 0, ArrowWidth, 0)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            ArrowPressed = e.X >= Width - ArrowWidth
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If ArrowPressed Then
                ArrowPressed = False
                If ContextMenuStrip IsNot Nothing Then ContextMenuStrip.Show(Me, New Point(0, Height))
            Else
                MyBase.OnClick(e)
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x As Integer = Width - ArrowWidth
            Dim y As Integer = Height \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, x, 6, x, Height - 7)
            e.Graphics.FillPolygon(SystemBrushes.ControlText, New Point() {New Point(x + 4, y - 2), New Point(x + 12, y - 2), New Point(x + 8, y + 2)})
        End Sub

    End Class

    ''' <summary>The background settings of a group state; Color1 is the colour shown.</summary>
    Public Class BackState

        Private ReadOnly Owner As KryptonGroup

        Public Sub New(ByVal owner As KryptonGroup)
            Me.Owner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return Owner.Panel.BackColor
            End Get
            Set(ByVal value As Color)
                Owner.Panel.BackColor = value
            End Set
        End Property

    End Class

    Public Class GroupState

        Public Sub New(ByVal owner As KryptonGroup)
            Back = New BackState(owner)
        End Sub

        Public ReadOnly Property Back As BackState

    End Class

    ''' <summary>The inner panel of a KryptonGroup, which holds the group's controls.</summary>
    Public Class KryptonGroupPanel
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>A bordered container whose Panel fills it.</summary>
    Public Class KryptonGroup
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Panel = New KryptonGroupPanel() With {.Dock = DockStyle.Fill}
            Controls.Add(Panel)
            StateNormal = New GroupState(Me)
        End Sub

        Public ReadOnly Property Panel As KryptonGroupPanel

        Public ReadOnly Property StateNormal As GroupState

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
