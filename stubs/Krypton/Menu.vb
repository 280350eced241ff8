' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry here serves.
' Written from this program's own calls: the context menu shows its headings and items on a Windows Forms
' context menu strip, and each item raises Click.
Namespace ComponentFactory.Krypton.Toolkit

    Public MustInherit Class KryptonContextMenuItemBase
        Inherits Component
        Friend MustOverride Sub AddTo(items As ToolStripItemCollection)
    End Class

    Public Class KryptonContextMenuItemCollection
        Inherits List(Of KryptonContextMenuItemBase)
    End Class

    Public Class KryptonContextMenuHeading
        Inherits KryptonContextMenuItemBase
        Public Property Text As String
        Public Property ExtraText As String
        Friend Overrides Sub AddTo(items As ToolStripItemCollection)
            Dim heading As New ToolStripLabel(Text)
            heading.Font = New Font(heading.Font, FontStyle.Bold)
            items.Add(heading)
        End Sub
    End Class

    Public Class KryptonContextMenuItem
        Inherits KryptonContextMenuItemBase
        Public Property Text As String
        Public Property ExtraText As String
        Public Property Image As Image
        Public Event Click As EventHandler
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
        Friend Overrides Sub AddTo(items As ToolStripItemCollection)
            items.Add(New ToolStripMenuItem(Text, Image, Sub() PerformClick()))
        End Sub
    End Class

    ''' <summary>A group of items, set apart from the rest.</summary>
    Public Class KryptonContextMenuItems
        Inherits KryptonContextMenuItemBase
        Public ReadOnly Property Items As New KryptonContextMenuItemCollection
        Friend Overrides Sub AddTo(items As ToolStripItemCollection)
            If items.Count > 0 Then items.Add(New ToolStripSeparator())
            For Each item In Me.Items
                item.AddTo(items)
            Next
        End Sub
    End Class

    Public Class KryptonContextMenu
        Inherits Component
        Public ReadOnly Property Items As New KryptonContextMenuItemCollection
        ''' <summary>A strip that shows the menu's items, for the control that the menu belongs to.</summary>
        Friend Function CreateStrip() As ContextMenuStrip
            Dim strip As New ContextMenuStrip()
            AddHandler strip.Opening, Sub()
                                          strip.Items.Clear()
                                          For Each item In Items
                                              item.AddTo(strip.Items)
                                          Next
                                      End Sub
            Return strip
        End Function
    End Class

End Namespace
