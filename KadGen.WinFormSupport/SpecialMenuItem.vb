''' <summary>
''' A menu item whose drop-down shows its standard items, and its other items
''' only when Shift is held as it opens. An AlwaysHidden item is never shown.
''' </summary>
Public Class SpecialMenuItem
    Inherits ToolStripMenuItem

    Public Property AlwaysHidden As Boolean
    Public Property IsStandardItem As Boolean

    Protected Overrides Sub OnDropDownShow(ByVal e As EventArgs)
        Dim showAll = (Control.ModifierKeys And Keys.Shift) = Keys.Shift
        For Each item In DropDownItems.OfType(Of SpecialMenuItem)()
            item.Visible = Not item.AlwaysHidden AndAlso (item.IsStandardItem OrElse showAll)
        Next
        MyBase.OnDropDownShow(e)
    End Sub
End Class
