' Mono's DataGridView, where it differs from Windows in what these grids rest on.
Partial Class FrmRelacionamento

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
    ''' Mono keeps the rows selected before when code selects another row of a grid whose
    ''' MultiSelect is False; Windows drops them. With two rows selected, the grids'
    ''' SelectionChanged handlers, each selecting the linked row of the other grid, go from one link
    ''' to the other until the stack overflows. As on Windows, a row that becomes selected drops the
    ''' others.
    ''' </summary>
    Private Sub GRID_RowStateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles GRIDCARGA.RowStateChanged, GRIDDESCARGA.RowStateChanged
        If (e.StateChanged And DataGridViewElementStates.Selected) <> 0 AndAlso e.Row.Selected Then
            Dim Linhas(e.Row.DataGridView.SelectedRows.Count - 1) As DataGridViewRow
            e.Row.DataGridView.SelectedRows.CopyTo(Linhas, 0)
            For Each Linha As DataGridViewRow In Linhas
                If Linha IsNot e.Row Then Linha.Selected = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mono's ComboBox, bound to a list that Load fills after the binding, shows the first plate but
    ''' keeps none selected (SelectedValue Nothing), where Windows selects the list's current row; so
    ''' the combo takes that row once Load is done, and Buscar searches the plate shown.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        CmbPlaca.SelectedIndex = PLACASBindingSource.Position
    End Sub
End Class
