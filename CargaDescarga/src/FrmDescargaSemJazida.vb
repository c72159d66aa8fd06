''' <summary>
''' Loads the DESCARGASSEMJAZIDA table into the dataset when the form opens and shows its row count
''' in LblTotal; on close, it calls ConfiguraMenu(True) on the main MDI form and sets its Supervisor
''' to 1.
''' </summary>
Public Class FrmDescargaSemJazida
    Private Sub FrmDescargaSemJazida_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MDIMain.ConfiguraMenu(True)
        My.Forms.MDIMain.Supervisor = 1
    End Sub

    Private Sub FrmDescargaSemJazida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DESCARGASSEMJAZIDATableAdapter.Fill(Me.CargaDescDataSet.DESCARGASSEMJAZIDA)

        ' The wording depends on the count: 3 rows gives "TOTAL: 3 Descargas sem Carga.", 0 rows
        ' gives the "Nenhuma" text, and exactly 1 row falls through to the singular Else branch.
        If Me.CargaDescDataSet.DESCARGASSEMJAZIDA.Rows.Count > 1 Then
            LblTotal.Text = "TOTAL: " & Me.CargaDescDataSet.DESCARGASSEMJAZIDA.Rows.Count & " Descargas sem Carga."
        ElseIf Me.CargaDescDataSet.DESCARGASSEMJAZIDA.Rows.Count = 0 Then
            LblTotal.Text = "Nenhuma Descarga sem Carga."
        Else
            LblTotal.Text = "TOTAL: " & Me.CargaDescDataSet.DESCARGASSEMJAZIDA.Rows.Count & " Descarga sem Carga."
        End If
    End Sub

End Class
