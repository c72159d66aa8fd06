' Mono's DataGridView, where it differs from Windows in what these grids rest on.
Partial Class FrmPendencias

    ''' <summary>
    ''' Mono raises no CellContentDoubleClick for text cells: a double-click on a cell opens the
    ''' details as a double-click on its text does on Windows.
    ''' </summary>
    Private Sub GRIDCARGA_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GRIDCARGA.CellDoubleClick
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then GRIDCARGA_CellContentDoubleClick(sender, e)
    End Sub

    Private Sub GRIDDESCARGA_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GRIDDESCARGA.CellDoubleClick
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then GRIDDESCARGA_CellContentDoubleClick(sender, e)
    End Sub

    ''' <summary>
    ''' Mono's ComboBox, bound to a list that is filled after the binding (on Load, and again after
    ''' each link), shows the first plate but keeps none selected (SelectedValue Nothing), where
    ''' Windows selects the list's current row; so the combo takes that row after each fill, and
    ''' Buscar searches the plate shown.
    ''' </summary>
    Private Sub PLACASPENDENCIASBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PLACASPENDENCIASBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then CmbPlaca.SelectedIndex = PLACASPENDENCIASBindingSource.Position
    End Sub
End Class
