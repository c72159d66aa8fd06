''' <summary>
''' Mono's DataGridView, bound to an empty list while its new row is shown, takes the first rows that
''' come into the list (a Fill) for the user entering that new row: it adds a blank row to the table and
''' shows none of the rows loaded. So while the grid's table is empty its new row is hidden, and it
''' comes back once the rows are in.
''' </summary>
Partial Class FrmGRID
    Private Sub Tabela_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CAMADABindingSource.ListChanged, MOTORISTABindingSource.ListChanged, JAZIDABindingSource.ListChanged, MATERIALBindingSource.ListChanged, OBRABindingSource.ListChanged, RUABindingSource.ListChanged, VEICULOBindingSource.ListChanged, USUARIOBindingSource.ListChanged, JAZOBRABindingSource.ListChanged, SERVICOBindingSource.ListChanged
        If GRID.DataSource Is sender AndAlso CType(sender, BindingSource).Count = 0 AndAlso GRID.AllowUserToAddRows Then
            GRID.AllowUserToAddRows = False
            BeginInvoke(New MethodInvoker(Sub() GRID.AllowUserToAddRows = True))
        End If
    End Sub

    ''' <summary>The row the user is adding, while it is open.</summary>
    Private Novo As DataRowView

    ''' <summary>
    ''' Mono's DataGridView fails on its own new row: entering it commits a blank row to the table, and
    ''' committing a cell typed there makes the list cancel the row just typed and ends the program
    ''' (ArgumentOutOfRangeException in OnCellEnter). So that code never runs: on entering the new row the
    ''' list stops allowing new rows, which the grid checks before its own code, and then the row is added
    ''' through the BindingSource and edited as an ordinary row. While it is open the DataSet's
    ''' constraints are off: the list commits the row by itself when the current row changes, inside the
    ''' grid's code.
    ''' </summary>
    Private Sub GRID_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GRID.RowEnter
        If e.RowIndex <> GRID.NewRowIndex Then Return
        Dim Lista As BindingSource = CType(GRID.DataSource, BindingSource)
        Lista.RaiseListChangedEvents = False
        Lista.AllowNew = False
        Lista.RaiseListChangedEvents = True
        BeginInvoke(New MethodInvoker(Sub()
                                          GRID.AllowUserToAddRows = False
                                          Lista.AllowNew = True
                                          CType(Lista.DataSource, DataSet).EnforceConstraints = False
                                          Novo = CType(Lista.AddNew(), DataRowView)
                                          GRID.CurrentCell = GRID.Rows(Lista.IndexOf(Novo)).Cells(e.ColumnIndex)
                                      End Sub))
    End Sub

    ''' <summary>
    ''' Leaving the added row (after the grid's code is done), or the grid (before Salvar's Click),
    ''' commits it: dropped if nothing was typed, or dropped with the constraint's message (shown after the
    ''' Click, which would otherwise be lost); then the grid's new row comes back, and its rows are rebuilt,
    ''' since the list reports the committed row as added twice.
    ''' </summary>
    Private Sub GRID_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GRID.CurrentCellChanged
        If Novo IsNot Nothing AndAlso GRID.CurrentRow IsNot Nothing AndAlso GRID.CurrentRow.DataBoundItem IsNot Novo Then BeginInvoke(New EventHandler(AddressOf GRID_Leave), sender, e)
    End Sub

    Private Sub GRID_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles GRID.Leave
        If Novo Is Nothing Then Return
        Dim Linha As DataRowView = Novo
        Novo = Nothing
        Linha.EndEdit()
        If Array.TrueForAll(Linha.Row.ItemArray, Function(v) v Is DBNull.Value) Then Linha.Row.Delete()
        Try
            Linha.DataView.Table.DataSet.EnforceConstraints = True
        Catch ex As ConstraintException
            Linha.Row.Delete()
            Linha.DataView.Table.DataSet.EnforceConstraints = True
            BeginInvoke(New MethodInvoker(Sub() MsgBox(ex.Message)))
        End Try
        GRID.AllowUserToAddRows = True
        CType(GRID.DataSource, BindingSource).ResetBindings(False)
    End Sub
End Class
