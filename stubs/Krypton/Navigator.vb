' Stand-in for the Krypton Navigator (ComponentFactory.Krypton.Navigator), which no package registry here serves.
' Written from this program's own calls: the navigator shows only its selected page.
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Navigator

    Public Enum NavigatorMode
        BarTabGroup
        Panel
    End Enum

    Public Enum ButtonDisplay
        Hide
    End Enum

    Public Enum ButtonDisplayLogic
        None
    End Enum

    Public Enum CloseButtonAction
        None
    End Enum

    Public Class NavigatorBar
        Public Property BarOrientation As VisualOrientation
        Public Property TabBorderStyle As TabBorderStyle
        Public Property TabStyle As TabStyle
    End Class

    Public Class NavigatorButton
        Public Property ButtonDisplayLogic As ButtonDisplayLogic
        Public Property CloseButtonAction As CloseButtonAction
        Public Property CloseButtonDisplay As ButtonDisplay
    End Class

    Public Class NavigatorStack
        Public Property BorderEdgeStyle As PaletteBorderStyle
    End Class

    Public Class KryptonPage
        Inherits KryptonPanel
        Public Property UniqueName As String
        Public Property Flags As Integer
        Public Property LastVisibleSet As Boolean
        Public Property AutoHiddenSlideSize As Size
        Public Property ToolTipTitle As String
    End Class

    Public Class KryptonPageCollection
        Inherits Collections.ObjectModel.Collection(Of KryptonPage)
        Private ReadOnly owner As KryptonNavigator
        Friend Sub New(owner As KryptonNavigator)
            Me.owner = owner
        End Sub
        Public Sub AddRange(pages As KryptonPage())
            For Each page In pages
                Add(page)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As KryptonPage)
            MyBase.InsertItem(index, item)
            item.Dock = DockStyle.Fill
            item.Visible = False
            owner.Controls.Add(item)
            If owner.SelectedPage Is Nothing Then owner.SelectedPage = item
        End Sub
    End Class

    ''' <summary>Shows only the selected one of its pages.</summary>
    Public Class KryptonNavigator
        Inherits Control
        Implements ISupportInitialize
        Private selected As KryptonPage
        Public Event SelectedPageChanged As EventHandler
        Public Sub New()
            Pages = New KryptonPageCollection(Me)
        End Sub
        Public ReadOnly Property Pages As KryptonPageCollection
        ''' <summary>
        ''' NavigatorMode, Bar, Button and Stack are only stored here, and the stub always shows
        ''' just the selected page with no tabs. Krypton's navigator draws a tab bar in BarTabGroup
        ''' mode.
        ''' </summary>
        Public Property NavigatorMode As NavigatorMode
        Public Property AllowTabFocus As Boolean
        Public Property PageBackStyle As PaletteBackStyle
        Public ReadOnly Property Bar As New NavigatorBar
        Public ReadOnly Property Button As New NavigatorButton
        Public ReadOnly Property Stack As New NavigatorStack
        Public ReadOnly Property StateCommon As New PaletteState
        Public Property SelectedPage As KryptonPage
            Get
                Return selected
            End Get
            Set(value As KryptonPage)
                If value Is selected Then Return
                ' The page that was shown is still visible while the change is raised.
                selected = value
                If value IsNot Nothing Then value.Visible = True
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
                For Each page In Pages
                    page.Visible = page Is selected
                Next
            End Set
        End Property
        Public Property SelectedIndex As Integer
            Get
                Return Pages.IndexOf(selected)
            End Get
            Set(value As Integer)
                SelectedPage = Pages(value)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
