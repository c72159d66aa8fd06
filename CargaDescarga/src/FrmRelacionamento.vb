''' <summary>
''' Shows the loads (CARGAS) and unloads (DESCARGAS) of the plate picked in CmbPlaca in two grids,
''' links their rows through the CARGA_DESCARGA table, and lets the user inspect or remove a link.
''' RecarregaDados clears and refills the dataset tables. It holds ProcuraIndice false while doing
''' so, so the two SelectionChanged handlers skip their database lookups during the refill. Once it
''' is set true, selecting a row in one grid queries CARGA_DESCARGA and selects the linked row in
''' the other grid. The GotFocus handlers record which grid was used last, and the remove button
''' acts on that grid. The totals labels are refreshed when the form loads and after each removal
''' attempt.
''' </summary>
Public Class FrmRelacionamento
    Private FocoCarga As Short = 0
    Private FocoDescarga As Short = 0
    Dim ProcuraIndice As Boolean = False
    Private Sub CmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' A double-click on a load opens DlgInformativo with the load ID and, if one is linked, the
    ''' matching unload ID.
    ''' </summary>
    Private Sub GRIDCARGA_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GRIDCARGA.CellContentDoubleClick
        Dim Informacao As New DlgInformativo
        Dim strIDCarga As String
        Dim strIDDesCarga As String
        ' A RowIndex below zero means the header was clicked, so there is no row to read.
        If e.RowIndex < 0 Then Exit Sub
        strIDCarga = Me.GRIDCARGA.Rows(e.RowIndex).Cells.Item(0).Value
        ' An empty string back from this lookup means no linked unload, so the dialog only gets
        ' IDCarga.
        strIDDesCarga = ClsCargaDescarga.IDDesCargaRelacionamento(strIDCarga)
        Informacao.IDCarga = strIDCarga
        If strIDDesCarga <> "" Then Informacao.IDDescarga = strIDDesCarga
        Informacao.CarregaDados()
        Informacao.ShowDialog()
    End Sub
    Private Sub GRIDDESCARGA_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GRIDDESCARGA.CellContentDoubleClick
        Dim Informacao As New DlgInformativo
        Dim strIDCarga As String
        Dim strIDDesCarga As String
        If e.RowIndex < 0 Then Exit Sub
        strIDDesCarga = Me.GRIDDESCARGA.Rows(e.RowIndex).Cells.Item(0).Value
        ' This mirrors the load grid handler: an empty result leaves IDCarga unset in the dialog.
        strIDCarga = ClsCargaDescarga.IDCargaRelacionamento(strIDDesCarga)
        Informacao.IDDescarga = strIDDesCarga
        If strIDCarga <> "" Then Informacao.IDCarga = strIDCarga
        Informacao.CarregaDados()
        Informacao.ShowDialog()
    End Sub
    'GRID CARGAS
    Private Sub GRIDCARGA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GRIDCARGA.GotFocus
        FocoCarga = 1
        FocoDescarga = 0
    End Sub
    'GRID DESCARGAS
    Private Sub GRIDDESCARGA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GRIDDESCARGA.GotFocus
        FocoCarga = 0
        FocoDescarga = 1
    End Sub
    Private Sub CmdRemoverRelacionamento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRemoverRelacionamento.Click
        Dim strNumeroDeIdentificacao As String = ""
        ' Both flags stay 0 until either grid has received focus, so the user is asked to pick a
        ' grid first.
        If FocoCarga = 0 And FocoDescarga = 0 Then
            MsgBox("Selecione uma carga ou uma descarga!", MsgBoxStyle.Information)
        Else
            Dim bd As New ClsBD
            Dim Relacionamento As New ClsCargaDescarga
            'Remove o relacinamento
            bd.abreBD()
            'Verifica se o foco foi em uma carga
            If FocoCarga = 1 And FocoDescarga = 0 Then
                If Me.GRIDCARGA.SelectedRows.Count > 0 Then
                    strNumeroDeIdentificacao = Me.GRIDCARGA.SelectedRows(0).Cells(0).Value
                    ' Passes the load ID with an empty unload ID, so the relationship is
                    ' identified from the load side.
                    Relacionamento.RemoveRelacionamento(bd, strNumeroDeIdentificacao, "")
                    bd.Finaliza()
                    ' Reloads both grids for the plate still selected in the combo, so they
                    ' reflect the removal.
                    RecarregaDados(CmbPlaca.SelectedValue)
                    Me.LblStatus.Text = "Relacionamento da carga removido"
                Else
                    MsgBox("Selecione uma carga!", MsgBoxStyle.Information)
                End If
            End If
            'Verifica se o foco foi em uma desccarga
            If FocoCarga = 0 And FocoDescarga = 1 Then
                If Me.GRIDDESCARGA.SelectedRows.Count > 0 Then
                    strNumeroDeIdentificacao = Me.GRIDDESCARGA.SelectedRows(0).Cells(0).Value
                    Relacionamento.RemoveRelacionamento(bd, "", strNumeroDeIdentificacao)
                    bd.Finaliza()
                    RecarregaDados(CmbPlaca.SelectedValue)
                    Me.LblStatus.Text = "Relacionamento da descarga removido"
                Else
                    MsgBox("Selecione uma descarga!", MsgBoxStyle.Information)
                End If
            End If
            ' Closes the connection only if neither branch has already called Finaliza.
            If bd.Finalizado = False Then bd.Finaliza()
        End If
        ' Runs on every path, including the message-only ones, so the totals always show the
        ' latest counts.
        MostraTotalPendenciasERelacionamentos()
    End Sub
    Private Sub FrmRelacionamento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MDIMain.ConfiguraMenu(True)
        MDIMain.Supervisor = 1
    End Sub
    Private Sub FrmRelacionamento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MostraTotalPendenciasERelacionamentos()
        ' Only the plate list is filled here; the grids stay empty until CmdPesquisar calls
        ' RecarregaDados.
        Me.PLACASTableAdapter.Fill(Me.CargaDescDataSet.PLACAS)
    End Sub
    Private Sub CmdPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPesquisar.Click
        RecarregaDados(CmbPlaca.SelectedValue)
    End Sub
    Private Sub GRIDCARGA_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GRIDCARGA.SelectionChanged
        ' This check skips the lookup while RecarregaDados is clearing and refilling the tables.
        If ProcuraIndice = True Then
            If Me.GRIDCARGA.SelectedRows.Count > 0 Then
                Dim bd As New ClsBD
                Dim IdCarga As String
                Dim i As Integer
                IdCarga = Me.GRIDCARGA.SelectedRows(0).Cells(0).Value
                bd.abreBD()
                ' Single quotes in the ID are doubled so it stays inside the SQL literal. For
                ' example, A'1 becomes A''1.
                bd.ComandoSql = "SELECT SEQ_ID_DESCARGA FROM CARGA_DESCARGA WHERE (SEQ_ID_CARGA)='" & Replace(IdCarga, "'", "''") & "'"
                If bd.SQL(ClsBD.TipoConsulta.PrimeiroResultado, False) Then
                    ' PrimeiraLinha holding Nothing is treated as the load having no linked
                    ' unload, and then the other grid is left as it is.
                    If Not bd.PrimeiraLinha Is Nothing Then
                        ' Every unload row whose first cell equals the linked ID is selected, and
                        ' the binding source is moved to the row whose SEQ_ID matches that ID.
                        For i = 0 To Me.GRIDDESCARGA.Rows.Count - 1
                            If Me.GRIDDESCARGA.Rows(i).Cells.Item(0).Value = bd.PrimeiraLinha Then
                                Me.GRIDDESCARGA.Rows(i).Selected = True
                                Me.DESCARGASBindingSource.Position = Me.DESCARGASBindingSource.Find("SEQ_ID", bd.PrimeiraLinha)
                            End If
                        Next
                    End If
                End If
                bd.Finaliza()
            End If
        End If
    End Sub
    Private Sub RecarregaDados(ByVal Placa As String)
        ProcuraIndice = False
        ' All three tables are emptied, so a plate that is no longer listed ends with both grids
        ' blank.
        Me.CargaDescDataSet.CARGAS.Clear()
        Me.CargaDescDataSet.DESCARGAS.Clear()
        Me.CargaDescDataSet.PLACAS.Clear()
        Me.PLACASTableAdapter.Fill(Me.CargaDescDataSet.PLACAS)
        ' Grids are filled only if the plate still exists in the refreshed PLACAS table. Quotes
        ' are doubled here too, so the DataTable filter expression stays valid.
        If Me.CargaDescDataSet.PLACAS.Select("Placa = '" & Replace(Placa, "'", "''") & "'").Length > 0 Then
            Me.CmbPlaca.SelectedValue = Placa
            Me.CARGASTableAdapter.FillByPlaca(Me.CargaDescDataSet.CARGAS, CmbPlaca.SelectedValue)
            Me.DESCARGASTableAdapter.FillByPlaca(Me.CargaDescDataSet.DESCARGAS, CmbPlaca.SelectedValue)
        End If
        Me.GRIDCARGA.Refresh()
        Me.GRIDDESCARGA.Refresh()
        ' Turns the cross-grid selection back on only after both grids have been refilled.
        ProcuraIndice = True
    End Sub
    Private Sub GRIDDESCARGA_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GRIDDESCARGA.SelectionChanged
        If ProcuraIndice = True Then
            If Me.GRIDDESCARGA.SelectedRows.Count > 0 Then
                Dim bd As New ClsBD
                Dim IdDesCarga As String
                Dim i As Integer
                IdDesCarga = Me.GRIDDESCARGA.SelectedRows(0).Cells(0).Value
                bd.abreBD()
                ' The reverse lookup finds the load linked to the selected unload, with the same
                ' quote doubling.
                bd.ComandoSql = "SELECT SEQ_ID_CARGA FROM CARGA_DESCARGA WHERE (SEQ_ID_DESCARGA)='" & Replace(IdDesCarga, "'", "''") & "'"
                If bd.SQL(ClsBD.TipoConsulta.PrimeiroResultado, False) Then
                    If Not bd.PrimeiraLinha Is Nothing Then
                        For i = 0 To Me.GRIDCARGA.Rows.Count - 1
                            If Me.GRIDCARGA.Rows(i).Cells.Item(0).Value = bd.PrimeiraLinha Then
                                Me.GRIDCARGA.Rows(i).Selected = True
                                ' Keeps the load binding source's current position on the matched
                                ' row, in step with the grid selection.
                                Me.CARGASBindingSource.Position = Me.CARGASBindingSource.Find("SEQ_ID", bd.PrimeiraLinha)
                            End If
                        Next
                    End If
                End If
                bd.Finaliza()
            End If
        End If
    End Sub
    Private Sub MostraTotalPendenciasERelacionamentos()
        Dim Totais As New ClsCargaDescarga.Totais
        ' The totals come from CalculaTotais and do not depend on the plate selected in the combo.
        Totais = ClsCargaDescarga.CalculaTotais()
        Me.LblTotalPendenciasCarga.Text = "Total de cargas pendentes: " & Totais.TotalPendenciasCarga
        Me.LblTotalPendenciasDescarga.Text = "Total de descargas pendentes: " & Totais.TotalPendenciasDesCarga
        Me.LblTotalRelacionamento.Text = "Total de relacionamentos: " & Totais.TotalRelacionamentos
    End Sub
End Class
