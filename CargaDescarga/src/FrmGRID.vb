''' <summary>
''' A maintenance screen that lets the user pick one of ten tables by name in CmbTabelas, load its
''' rows into the shared GRID, edit them there and write the changes back. CmdPesquisar_Click binds
''' GRID to that table's BindingSource, fills the table from the database and shows a row count in
''' LblTotal. btSalvar_Click binds the same way and pushes the edits through that table's adapter.
''' On closing, the form calls MDIMain.ConfiguraMenu(True) and sets MDIMain.Supervisor to 1.
''' </summary>
Public Class FrmGRID

    ''' <summary>
    ''' Runs on every close, whether the user or code closes the form, so MDIMain is always reset
    ''' when this form goes away.
    ''' </summary>
    Private Sub FrmGRID_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIMain.ConfiguraMenu(True)
        MDIMain.Supervisor = 1
    End Sub

    Private Sub CmdPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPesquisar.Click
        ' Matching is on the exact combo text, accents included. Text that matches no case leaves
        ' GRID bound as before, and the count below then describes whatever GRID already shows.
        Select Case CmbTabelas.Text
            Case "CAMADA"
                GRID.DataSource = CAMADABindingSource
                Me.CAMADATableAdapter.Fill(Me.CargaDescDataSet.CAMADA)
            Case "MOTORISTA"
                GRID.DataSource = MOTORISTABindingSource
                Me.MOTORISTATableAdapter.Fill(Me.CargaDescDataSet.MOTORISTA)
            Case "JAZIDA"
                GRID.DataSource = JAZIDABindingSource
                Me.JAZIDATableAdapter.Fill(Me.CargaDescDataSet.JAZIDA)
            Case "MATERIAL"
                GRID.DataSource = MATERIALBindingSource
                Me.MATERIALTableAdapter.Fill(Me.CargaDescDataSet.MATERIAL)
            Case "OBRA"
                GRID.DataSource = OBRABindingSource
                Me.OBRATableAdapter.Fill(Me.CargaDescDataSet.OBRA)
            Case "RUA"
                GRID.DataSource = RUABindingSource
                Me.RUATableAdapter.Fill(Me.CargaDescDataSet.RUA)
            Case "VEÍCULO"
                GRID.DataSource = VEICULOBindingSource
                Me.VEICULOTableAdapter.Fill(Me.CargaDescDataSet.VEICULO)
            Case "USUÁRIO"
                GRID.DataSource = USUARIOBindingSource
                Me.USUARIOTableAdapter.Fill(Me.CargaDescDataSet.USUARIO)
            Case "JAZIDA/OBRA"
                GRID.DataSource = JAZOBRABindingSource
                Me.JAZ_OBRATableAdapter.Fill(Me.CargaDescDataSet.JAZ_OBRA)
            Case "SERVIÇO"
                GRID.DataSource = SERVICOBindingSource
                ' SERVICO is the only table read from CargaDescDataSet1 instead of
                ' CargaDescDataSet, and btSalvar_Click must update that same dataset.
                Me.SERVICOTableAdapter.Fill(Me.CargaDescDataSet1.SERVICO)
        End Select

        ' RowCount includes the blank new-row line when GRID allows adding. For example, 4 rows
        ' including the new-row line give 3, so the label shows "TOTAL: 3 registros."
        Dim total As Integer = GRID.RowCount
        If GRID.NewRowIndex >= 0 Then total -= 1

        ' This picks the plural, the "nenhum" text for zero, or the singular for exactly one.
        If total > 1 Then
            LblTotal.Text = "TOTAL: " & total & " registros."
        ElseIf total < 1 Then
            LblTotal.Text = "TOTAL: nenhum registro."
        Else
            LblTotal.Text = "TOTAL: " & total & " registro."
        End If

    End Sub

    Private Sub FrmGRID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only the table named in the combo at the moment of the click is saved. Edits to a table
    ''' loaded earlier are saved only if that same table is still selected.
    ''' </summary>
    Private Sub btSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalvar.Click
        Select Case CmbTabelas.Text
            Case "CAMADA"
                GRID.DataSource = CAMADABindingSource
                CAMADATableAdapter.Update(Me.CargaDescDataSet.CAMADA)
            Case "MOTORISTA"
                GRID.DataSource = MOTORISTABindingSource
                MOTORISTATableAdapter.Update(Me.CargaDescDataSet.MOTORISTA)
            Case "JAZIDA"
                GRID.DataSource = JAZIDABindingSource
                JAZIDATableAdapter.Update(Me.CargaDescDataSet.JAZIDA)
            Case "MATERIAL"
                GRID.DataSource = MATERIALBindingSource
                MATERIALTableAdapter.Update(Me.CargaDescDataSet.MATERIAL)
            Case "OBRA"
                GRID.DataSource = OBRABindingSource
                OBRATableAdapter.Update(Me.CargaDescDataSet.OBRA)
            Case "RUA"
                GRID.DataSource = RUABindingSource
                RUATableAdapter.Update(Me.CargaDescDataSet.RUA)
            Case "VEÍCULO"
                GRID.DataSource = VEICULOBindingSource
                VEICULOTableAdapter.Update(Me.CargaDescDataSet.VEICULO)
            Case "USUÁRIO"
                GRID.DataSource = USUARIOBindingSource
                USUARIOTableAdapter.Update(Me.CargaDescDataSet.USUARIO)
            Case "JAZIDA/OBRA"
                GRID.DataSource = JAZOBRABindingSource
                JAZ_OBRATableAdapter.Update(Me.CargaDescDataSet.JAZ_OBRA)
            Case "SERVIÇO"
                GRID.DataSource = SERVICOBindingSource
                SERVICOTableAdapter.Update(Me.CargaDescDataSet1.SERVICO)
        End Select
    End Sub

End Class
