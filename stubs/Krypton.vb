' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which no registry serves here.
' Each control is the matching Windows Forms control: it shows its Values.Text, Heading and Image and
' raises the usual events. Palette and style settings are kept but draw nothing of their own.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum LabelStyle
        NormalControl = 0
        BoldControl = 1
        ItalicControl = 2
    End Enum

    Public Enum ButtonStyle
        Custom1 = 24
    End Enum

    Public Enum PaletteButtonStyle
        Inherit = 0
    End Enum

    Public Enum PaletteBackStyle
        Inherit = 0
    End Enum

    Public Enum PaletteTrackBarSize
        Small = 0
    End Enum

    Public Enum PaletteRelativeAlign
        Center = 1
    End Enum

    <Flags()>
    Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Class PaletteBack
        Public Property Color2 As Color
    End Class

    Public Class PaletteBorder
        Public Property DrawBorders As PaletteDrawBorders
    End Class

    Public Class PaletteContentText
        Public Property TextH As PaletteRelativeAlign
        Public Property MultiLineH As PaletteRelativeAlign
    End Class

    Public Class PaletteContent
        Public Property Font As Font
        Public ReadOnly Property ShortText As New PaletteContentText()
    End Class

    Public Class PaletteState
        Public ReadOnly Property Back As New PaletteBack()
        Public ReadOnly Property Border As New PaletteBorder()
        Public ReadOnly Property Content As New PaletteContent()
        Public ReadOnly Property ShortText As New PaletteContentText()
    End Class

    ''' <summary>Text and image of a control, shown by the control itself.</summary>
    Public Class LabelValues
        Private ReadOnly owner As Control
        Private ReadOnly showImage As Action(Of Image)
        Private shownImage As Image

        Friend Sub New(ByVal owner As Control, ByVal showImage As Action(Of Image))
            Me.owner = owner
            Me.showImage = showImage
        End Sub

        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return shownImage
            End Get
            Set(ByVal value As Image)
                shownImage = value
                showImage(value)
            End Set
        End Property
    End Class

    Public Class KryptonForm
        Inherits Form

        Private loaded As Boolean

        ''' <summary>
        ''' Mono raises Load again each time it makes the window anew (a change of ShowInTaskbar does);
        ''' Windows Forms raises it once, as the forms built on this one expect.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If loaded Then Return
            loaded = True
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class KryptonManager
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonPalette
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
    End Class

    ''' <summary>A framed group whose Panel holds the content; a click on the Panel is the group's click.</summary>
    Public Class KryptonGroup
        Inherits Panel

        Public ReadOnly Property Panel As New Panel() With {.Dock = DockStyle.Fill}

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
            AddHandler Panel.Click, Sub(sender, e) OnClick(e)
        End Sub
    End Class

    ''' <summary>A heading bar: the heading and description on the left, a button for each ButtonSpec on the right.</summary>
    Public Class KryptonHeader
        Inherits Panel

        Private ReadOnly heading As New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}

        Public ReadOnly Property Values As HeaderValues
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection
        Public ReadOnly Property StateCommon As New PaletteState()

        Public Sub New()
            Values = New HeaderValues(heading)
            ButtonSpecs = New ButtonSpecCollection(Me)
            Height = 30
            Controls.Add(heading)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Values.Heading
            End Get
            Set(ByVal value As String)
                Values.Heading = value
            End Set
        End Property
    End Class

    Public Class HeaderValues
        Private ReadOnly label As Label
        Private shownHeading As String = ""
        Private shownDescription As String = ""

        Friend Sub New(ByVal label As Label)
            Me.label = label
        End Sub

        Public Property Heading As String
            Get
                Return shownHeading
            End Get
            Set(ByVal value As String)
                shownHeading = value
                ShowText()
            End Set
        End Property

        Public Property Description As String
            Get
                Return shownDescription
            End Get
            Set(ByVal value As String)
                shownDescription = value
                ShowText()
            End Set
        End Property

        ''' <summary>
        ''' Heading and description share one label here, joined by a space and trimmed, so an empty
        ''' description leaves just the heading. Krypton's header draws the description as text of
        ''' its own beside the heading.
        ''' </summary>
        Private Sub ShowText()
            label.Text = (shownHeading & " " & shownDescription).Trim()
        End Sub

        Public Property Image As Image
            Get
                Return label.Image
            End Get
            Set(ByVal value As Image)
                label.Image = value
            End Set
        End Property
    End Class

    Public Class ButtonSpecCollection
        Private ReadOnly header As KryptonHeader

        Friend Sub New(ByVal header As KryptonHeader)
            Me.header = header
        End Sub

        Public Sub AddRange(ByVal specs() As ButtonSpecAny)
            For Each spec As ButtonSpecAny In specs
                header.Controls.Add(spec.Button)
            Next
        End Sub
    End Class

    ''' <summary>A header button; pressing it raises Click.</summary>
    Public Class ButtonSpecAny
        Inherits Component

        Friend ReadOnly Button As New Button() With {.Dock = DockStyle.Right, .AutoSize = True}

        Public Event Click As EventHandler

        Public Property UniqueName As String
        Public Property Style As PaletteButtonStyle

        Public Sub New()
            AddHandler Button.Click, Sub(sender, e) RaiseEvent Click(Me, e)
        End Sub

        Public Property Text As String
            Get
                Return Button.Text
            End Get
            Set(ByVal value As String)
                Button.Text = value
            End Set
        End Property
    End Class

    Public Class KryptonLabel
        Inherits Label

        Public ReadOnly Property Values As LabelValues
        Public ReadOnly Property StateCommon As New PaletteState()
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            AutoSize = True
            ImageAlign = ContentAlignment.MiddleLeft
            Values = New LabelValues(Me, Sub(image) Me.Image = image)
        End Sub
    End Class

    Public Class KryptonLinkLabel
        Inherits KryptonLabel
    End Class

    Public Class KryptonBorderEdge
        Inherits Control

        Public Sub New()
            BackColor = Color.Silver
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values As LabelValues
        Public ReadOnly Property StateCommon As New PaletteState()
        Public Property ButtonStyle As ButtonStyle

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
            Values = New LabelValues(Me, Sub(image) Me.Image = image)
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public ReadOnly Property Values As LabelValues
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            Values = New LabelValues(Me, Sub(image) Me.Image = image)
        End Sub
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public ReadOnly Property Values As LabelValues

        Public Sub New()
            Values = New LabelValues(Me, Sub(image) Me.Image = image)
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox

        Public ReadOnly Property StateCommon As New PaletteState()
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar

        Public Sub New()
            ' The small track bar keeps the height the designer gives it.
            AutoSize = False
        End Sub

        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property TrackBarSize As PaletteTrackBarSize
    End Class

    ''' <summary>A modal message with an OK button.</summary>
    Public Class KryptonMessageBox
        Inherits KryptonForm

        Private Sub New(ByVal text As String, ByVal caption As String)
            Dim message As New Label() With {.Text = text, .Dock = DockStyle.Fill, .Padding = New Padding(12)}
            Dim ok As New Button() With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
            Controls.Add(message)
            Controls.Add(ok)
            AcceptButton = ok
            Me.Text = caption
            Size = New Size(420, 170)
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
        End Sub

        ''' <summary>
        ''' This stub ignores buttons and icon: it always shows only an OK button and no icon, and
        ''' returns what ShowDialog gives (OK when pressed). Krypton's KryptonMessageBox shows the
        ''' buttons and icon asked for.
        ''' </summary>
        Public Overloads Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Using box As New KryptonMessageBox(text, caption)
                Return box.ShowDialog()
            End Using
        End Function
    End Class

End Namespace
