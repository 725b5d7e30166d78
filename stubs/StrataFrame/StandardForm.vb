' Stand-in for the outside framework's standard form: a Form that holds its primary business object
' and shows combo-box grid cells by their DisplayMember.
Namespace MicroFour.StrataFrame.UI.Windows.Forms
Public Class StandardForm
    Inherits Form

    Public Property PrimaryBusinessObject As MicroFour.StrataFrame.Business.BusinessLayer

    Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        Dim grid = TryCast(e.Control, DataGridView)
        If grid Is Nothing Then Return
        AddHandler grid.CellFormatting, AddressOf GridCellFormatting
        AddHandler grid.EditingControlShowing, AddressOf GridEditingControlShowing
        AddHandler grid.DataError, AddressOf GridDataError
    End Sub

    ' Mono's combo-box cell paints its raw value: show the DisplayMember of the item in the
    ' column's DataSource whose ValueMember matches it.
    Private Sub GridCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Dim column = TryCast(DirectCast(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        Dim source = TryCast(column?.DataSource, BindingSource)
        If source Is Nothing OrElse e.Value Is Nothing Then Return
        Dim index = source.Find(column.ValueMember, e.Value)
        If index < 0 Then Return
        e.Value = source.GetItemProperties(Nothing)(column.DisplayMember).GetValue(source(index))
        e.FormattingApplied = True
    End Sub

    ' Mono's combo-box editor starts on its first item, and commits its display text, which fails
    ' to parse as the cell's value: start it on the cell's value, and on that failure store the
    ' ValueMember of the item picked and leave the edit.
    Private Sub GridEditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        Dim combo = TryCast(e.Control, ComboBox)
        If combo IsNot Nothing Then combo.SelectedValue = DirectCast(sender, DataGridView).CurrentCell.Value
    End Sub

    Private Sub GridDataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        Dim grid = DirectCast(sender, DataGridView)
        Dim combo = TryCast(grid.EditingControl, ComboBox)
        If combo Is Nothing OrElse (e.Context And DataGridViewDataErrorContexts.Commit) = 0 Then Return
        grid.CurrentCell.Value = combo.SelectedValue
        grid.CancelEdit()
    End Sub
End Class
End Namespace
