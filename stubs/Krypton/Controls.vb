' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry here serves.
' Written from this program's own calls: each control is the plain Windows Forms control that does its work,
' with the Krypton members that the program sets on it.
Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>The text and image of a button, label or check box: its own Text and Image.</summary>
    Public Class ContentValues
        Private ReadOnly owner As Object
        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub
        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
        Public Property Image As Image
            Get
                Return owner.Image
            End Get
            Set(value As Image)
                owner.Image = value
            End Set
        End Property
        ''' <summary>
        ''' ExtraText is only stored here, and nothing draws it; Krypton shows it as a second text
        ''' beside Text.
        ''' </summary>
        Public Property ExtraText As String
        ''' <summary>
        ''' These images are stored but never shown. Krypton swaps the button image by them for
        ''' hover and checked states.
        ''' </summary>
        Public ReadOnly Property ImageStates As New ButtonImageStates
    End Class

    Public Class ButtonImageStates
        Public Property ImageTracking As Image
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedTracking As Image
        Public Property ImageCheckedPressed As Image
    End Class

    Public Class KryptonForm
        Inherits Form
        Public ReadOnly Property StateCommon As New PaletteState
        ''' <summary>Keeps the form within its minimum and maximum size, as Windows does and Mono leaves out.</summary>
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If MinimumSize.Width > 0 Then width = Math.Max(width, MinimumSize.Width)
            If MinimumSize.Height > 0 Then height = Math.Max(height, MinimumSize.Height)
            If MaximumSize.Width > 0 Then width = Math.Min(width, MaximumSize.Width)
            If MaximumSize.Height > 0 Then height = Math.Min(height, MaximumSize.Height)
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Public Sub New()
            Values = New ContentValues(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        Public ReadOnly Property Values As ContentValues
        ''' <summary>
        ''' ButtonStyle is only stored here; Krypton restyles the button to match it.
        ''' </summary>
        Public Property ButtonStyle As ButtonStyle
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateNormal As New PaletteState
        Public ReadOnly Property StateDisabled As New PaletteState
        Public ReadOnly Property StateTracking As New PaletteState
        Public ReadOnly Property StatePressed As New PaletteState
        Public ReadOnly Property StateCheckedNormal As New PaletteState
        Public ReadOnly Property OverrideFocus As New PaletteState
        Public ReadOnly Property OverrideDefault As New PaletteState
    End Class

    ''' <summary>A button that stays down while checked; a click toggles it.</summary>
    Public Class KryptonCheckButton
        Inherits KryptonButton
        Private isChecked As Boolean
        Friend CheckSet As KryptonCheckSet
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return isChecked
            End Get
            Set(value As Boolean)
                If value = isChecked Then Return
                isChecked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = If(CheckSet Is Nothing, Not Checked, True)
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>Keeps one of its check buttons checked.</summary>
    Public Class KryptonCheckSet
        Inherits Component
        Implements ISupportInitialize
        Private current As KryptonCheckButton
        Public ReadOnly Property CheckButtons As New CheckButtonCollection(Me)
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Friend Property CheckedButton As KryptonCheckButton
            Get
                Return current
            End Get
            Set(value As KryptonCheckButton)
                If value Is current Then Return
                current = value
                For Each b In CheckButtons
                    b.Checked = b Is value
                Next
            End Set
        End Property
        Friend Sub ButtonChanged(sender As Object, e As EventArgs)
            Dim b As KryptonCheckButton = sender
            If b.Checked Then CheckedButton = b
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckButtonCollection
        Inherits Collections.ObjectModel.Collection(Of KryptonCheckButton)
        Private ReadOnly owner As KryptonCheckSet
        Friend Sub New(owner As KryptonCheckSet)
            Me.owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As KryptonCheckButton)
            MyBase.InsertItem(index, item)
            item.CheckSet = owner
            AddHandler item.CheckedChanged, AddressOf owner.ButtonChanged
            If item.Checked Then owner.CheckedButton = item
        End Sub
    End Class

    Public Class ColorEventArgs
        Inherits EventArgs
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
        Public ReadOnly Property Color As Color
    End Class

    Public Class ColorButtonStrings
        Public Property MoreColors As String
        Public Property NoColor As String
        Public Property RecentColors As String
        Public Property StandardColors As String
        Public Property ThemeColors As String
    End Class

    ''' <summary>A button that lets the user pick a colour.</summary>
    Public Class KryptonColorButton
        Inherits KryptonButton
        Private color As Color
        Public Event SelectedColorChanged As EventHandler(Of ColorEventArgs)
        Public ReadOnly Property Strings As New ColorButtonStrings
        Public Property VisibleNoColor As Boolean
        Public Property Splitter As Boolean
        Public Property DropDownOrientation As VisualOrientation
        Public Property DropDownPosition As VisualOrientation
        Public Property SelectedColor As Color
            Get
                Return color
            End Get
            Set(value As Color)
                If value = color Then Return
                color = value
                RaiseEvent SelectedColorChanged(Me, New ColorEventArgs(value))
            End Set
        End Property
        ''' <summary>
        ''' A click goes straight to the standard colour dialog. Krypton instead opens a drop-down
        ''' of theme, standard and recent colours with a More Colors item. Strings, VisibleNoColor,
        ''' Splitter and both drop-down settings have no effect here.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using dialog As New ColorDialog With {.Color = SelectedColor}
                If dialog.ShowDialog(Me) = DialogResult.OK Then SelectedColor = dialog.Color
            End Using
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateNormal As New PaletteState
    End Class

    Public Class KryptonWrapLabel
        Inherits Label
        Public Sub New()
            AutoSize = True
        End Sub
        Public Property LabelStyle As LabelStyle
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton
        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
        Private menu As KryptonContextMenu
        Public Property InputControlStyle As InputControlStyle
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateActive As New PaletteState
        ''' <summary>The menu that a right click on the box shows.</summary>
        Public Property KryptonContextMenu As KryptonContextMenu
            Get
                Return menu
            End Get
            Set(value As KryptonContextMenu)
                menu = value
                ContextMenu = Nothing
                ContextMenuStrip = If(value Is Nothing, Nothing, value.CreateStrip())
            End Set
        End Property
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Property InputControlStyle As InputControlStyle
        Public Property DropButtonStyle As ButtonStyle
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateActive As New PaletteState
    End Class

    Public Class KryptonTreeView
        Inherits TreeView
        Public Property ItemStyle As ButtonStyle
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateCheckedNormal As New PaletteState
        Public ReadOnly Property OverrideFocus As New PaletteState
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    Public Class KryptonDateTimePicker
        Inherits DateTimePicker
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property StateCommon As New PaletteState
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonGroupPanel
        Inherits KryptonPanel
    End Class

    ''' <summary>A frame whose inner Panel holds the controls.</summary>
    Public Class KryptonGroup
        Inherits Control
        Implements ISupportInitialize
        Public Sub New()
            Panel = New KryptonGroupPanel With {.Dock = DockStyle.Fill}
            Controls.Add(Panel)
        End Sub
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Panel As KryptonGroupPanel
        Public ReadOnly Property StateCommon As New PaletteState
        ''' <summary>The panel takes the group's size at once, before the designer places its controls.</summary>
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Panel.Size = ClientSize
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class HeaderValuesBase
        Inherits ContentValues
        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Public Property Heading As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        ''' <summary>
        ''' Description is only stored; a Krypton header also draws it beside the heading.
        ''' </summary>
        Public Property Description As String
    End Class

    ''' <summary>A header that shows its heading and image.</summary>
    Public Class KryptonHeader
        Inherits Label
        Public Sub New()
            Values = New HeaderValuesBase(Me)
            ImageAlign = ContentAlignment.MiddleLeft
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
        Public ReadOnly Property Values As HeaderValuesBase
        Public ReadOnly Property StateCommon As New PaletteTripleRedirect
    End Class

    ''' <summary>A thin line.</summary>
    Public Class KryptonBorderEdge
        Inherits Control
        Public Sub New()
            BackColor = SystemColors.ControlDark
        End Sub
        Public ReadOnly Property StateCommon As New PaletteState
    End Class

End Namespace
