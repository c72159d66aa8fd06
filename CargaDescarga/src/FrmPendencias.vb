' Shows the pending loads and unloads for a chosen plate in two grids, and lets the user pair one
' selected load with one selected unload into a relationship. On open, the form fills the plate
' list and the totals labels, and the search button fills both grids for the selected plate.
' Creating a pair checks that the work code, jazida and material match and that the load time
' comes before the unload time. It then inserts the pair through ClsCargaDescarga on a ClsBD
' connection, and RecarregaDados refreshes the plates, grids and totals. ProcuraIndice is held
' False while the grids are refilled and set True afterwards.
Imports CrystalDecisions.Windows.Forms
Imports System.Data.OleDb

Public Class FrmPendencias

    ''' <summary>
    ''' FocoCarga and FocoDescarga are set as a pair by the grids' GotFocus handlers, so exactly one
    ''' is 1 after either grid has had focus, marking the grid that took focus last.
    ''' </summary>
    Dim FocoCarga As Int16 = 0 'Controle de foco nos Grids
    Dim FocoDescarga As Int16 = 0 'Controle de foco nos Grids
    ''' <summary>
    ''' Starts False and stays so until RecarregaDados or CmdPesquisar_Click finishes a refill.
    ''' </summary>
    Dim ProcuraIndice As Boolean = False


    ''' <summary>
    ''' Closing the form re-enables the main window's menu and sets its Supervisor value to 1.
    ''' </summary>
    Private Sub FrmPendencias_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MDIMain.ConfiguraMenu(True)
        MDIMain.Supervisor = 1
    End Sub

    Private Sub FrmPendencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        PLACAS_PENDENCIASTableAdapter.Fill(Me.CargaDescDataSet.PLACAS_PENDENCIAS)
        MostraTotalPendenciasERelacionamentos()
    End Sub

    Private Sub GRIDCARGA_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GRIDCARGA.CellContentDoubleClick
        Dim Informacao As New DlgInformativo

        ' A double-click on the header row gives a negative RowIndex and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 holds the load ID, which DlgInformativo must have before CarregaDados runs.
        Informacao.IDCarga = CStr(GRIDCARGA.Rows(e.RowIndex).Cells(0).Value)
        Informacao.CarregaDados()
        Informacao.ShowDialog()

    End Sub

    Private Sub GRIDCARGA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GRIDCARGA.GotFocus
        FocoCarga = 1
        FocoDescarga = 0
    End Sub


    Private Sub GRIDDESCARGA_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GRIDDESCARGA.CellContentDoubleClick
        Dim Informacao As New DlgInformativo

        If e.RowIndex < 0 Then Exit Sub
        ' Same as the load grid, but the unload ID goes into IDDescarga.
        Informacao.IDDescarga = CStr(GRIDDESCARGA.Rows(e.RowIndex).Cells(0).Value)
        Informacao.CarregaDados()
        Informacao.ShowDialog()

    End Sub

    Private Sub GRIDDESCARGA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GRIDDESCARGA.GotFocus
        FocoCarga = 0
        FocoDescarga = 1
    End Sub

    ''' <summary>
    ''' The plate list is refilled and both detail tables are cleared. The grids are filled again
    ''' only if the plate still has pending items, so a plate whose last pendency was just paired is
    ''' left with both grids empty.
    ''' </summary>
    Private Sub RecarregaDados(ByVal Placa As String)
        ProcuraIndice = False

        CargaDescDataSet.PLACAS_PENDENCIAS.Clear()
        PLACAS_PENDENCIASTableAdapter.Fill(CargaDescDataSet.PLACAS_PENDENCIAS)

        CargaDescDataSet.PendenciasDescarga.Clear()
        CargaDescDataSet.PendenciasCarga.Clear()
        If CargaDescDataSet.PLACAS_PENDENCIAS.Select("Placa = '" & Placa & "'").Length > 0 Then
            CmbPlaca.SelectedValue = Placa
            PendenciasDescargaTableAdapter.Fill(CargaDescDataSet.PendenciasDescarga, Placa)
            PendenciasCargaTableAdapter.Fill(CargaDescDataSet.PendenciasCarga, Placa)
        End If

        GRIDCARGA.Refresh()
        GRIDDESCARGA.Refresh()

        MostraTotalPendenciasERelacionamentos()

        ProcuraIndice = True
    End Sub

    Private Sub DesabilitaBotoes(ByVal SimOuNao As Boolean)
        CmdCriarRelacionamento.Enabled = SimOuNao

    End Sub

    Private Sub CmdPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPesquisar.Click
        ProcuraIndice = False
        PendenciasDescargaTableAdapter.Fill(CargaDescDataSet.PendenciasDescarga, CmbPlaca.SelectedValue)
        PendenciasCargaTableAdapter.Fill(CargaDescDataSet.PendenciasCarga, CmbPlaca.SelectedValue)
        ProcuraIndice = True
    End Sub

    Private Sub MostraTotalPendenciasERelacionamentos()
        Dim TotaisCargaDesc As New ClsCargaDescarga.Totais
        TotaisCargaDesc = ClsCargaDescarga.CalculaTotais()

        LblTotalPendenciasCarga.Text = "Total de cargas pendentes: " & CStr(TotaisCargaDesc.TotalPendenciasCarga)
        LblTotalPendenciasDescarga.Text = "Total de descargas pendentes: " & CStr(TotaisCargaDesc.TotalPendenciasDesCarga)
        LblTotalRelacionamento.Text = "Total de relacionamentos: " & CStr(TotaisCargaDesc.TotalRelacionamentos)
    End Sub

    Private Sub CmdCriarRelacionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCriarRelacionamento.Click
        ' The button stays disabled for the whole attempt and is re-enabled in the outer Finally,
        ' even when validation fails or an exception is thrown.
        DesabilitaBotoes(False)
        Try
            If GRIDCARGA.SelectedRows.Count > 0 And GRIDDESCARGA.SelectedRows.Count > 0 Then
                Dim objBD As New ClsBD()
                Dim objCarregaDesc As New ClsCargaDescarga()

                objBD.abreBD()

                Try
                    Dim dtCarga, dtDescarga As DateTime
                    Dim IDCarga, IDDescarga As String
                    Dim MaterialCarga, MaterialDesc As String
                    Dim JazidaCarga, JazidaDesc As String
                    Dim CodObraCarga, CodObraDesc As String

                    ' Only the first selected row of each grid is used; cells 0, 1, 4, 5 and 3
                    ' feed the ID, CodObra, Jazida, Material and date variables.
                    IDCarga = GRIDCARGA.SelectedRows(0).Cells(0).Value
                    IDDescarga = GRIDDESCARGA.SelectedRows(0).Cells(0).Value

                    CodObraCarga = GRIDCARGA.SelectedRows(0).Cells(1).Value
                    CodObraDesc = GRIDDESCARGA.SelectedRows(0).Cells(1).Value

                    JazidaCarga = GRIDCARGA.SelectedRows(0).Cells(4).Value
                    JazidaDesc = GRIDDESCARGA.SelectedRows(0).Cells(4).Value

                    MaterialCarga = GRIDCARGA.SelectedRows(0).Cells(5).Value
                    MaterialDesc = GRIDDESCARGA.SelectedRows(0).Cells(5).Value

                    dtCarga = CDate(GRIDCARGA.SelectedRows(0).Cells(3).Value)
                    dtDescarga = CDate(GRIDDESCARGA.SelectedRows(0).Cells(3).Value)

                    ' All three fields must be equal, and then the load must be strictly earlier:
                    ' a load at 08:00 and an unload at 09:30 pass, while equal times go to the
                    ' time message.
                    If CodObraCarga = CodObraDesc And JazidaCarga = JazidaDesc And MaterialCarga = MaterialDesc Then
                        If dtCarga < dtDescarga Then
                            objCarregaDesc.InsereRelacionamento(IDCarga, IDDescarga, objBD)
                            ' The connection is closed before RecarregaDados runs; Finaliza in the
                            ' Finally runs on every path, including mismatches.
                            objBD.FechaBD()
                            LblStatus.Text = "Relacionamento criado"
                            RecarregaDados(CmbPlaca.SelectedValue)
                        Else
                            MsgBox("O horário da Carga/Descarga não conferem", MsgBoxStyle.Information)
                        End If
                    Else
                        MsgBox("Os dados não conferem", MsgBoxStyle.Information)
                    End If
                Finally
                    objBD.Finaliza()
                End Try

            Else
                MsgBox("Selecione uma carga e uma descarga!", MsgBoxStyle.Information)
            End If
        Finally
            DesabilitaBotoes(True)
        End Try
    End Sub

End Class
