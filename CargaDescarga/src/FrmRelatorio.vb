''' <summary>
''' Shows a Crystal report of pending unloads for the OBRA value selected in CmbObra. Load fills the
''' OBRA list and the pending-unloads table, then loads the .rpt named by NomeRelatorio from the
''' startup folder and binds it to the whole dataset. CmdPesquisar repeats the fill and bind for the
''' current selection. NomeRelatorio must be set before Load, because that is when the path is first
''' built.
''' </summary>
Public Class FrmRelatorio
    Private PropNomeRelatorio As String = "RelatorioDescargasPendentes.rpt"
    Private NomeArquivo As String
    Private cr As New CrystalDecisions.CrystalReports.Engine.ReportDocument

    Private Sub FrmRelatorio_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The viewer reference is dropped and the document closed before collecting, so the report
        ' engine's resources are released when the form closes.
        CRView = Nothing
        cr.Close()
        cr = Nothing
        GC.Collect()

        MDIMain.ConfiguraMenu(True)
        MDIMain.Supervisor = 1
    End Sub

    Private Sub FrmRelatorio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OBRATableAdapter.Fill(Me.CargaDescDataSet1.OBRA)

        Me.ReldescargaspendentesTableAdapter1.Fill(Me.CargaDescDataSet1.RELDESCARGASPENDENTES, CStr(CmbObra.SelectedValue))


        NomeArquivo = Application.StartupPath & "\" & PropNomeRelatorio
        cr.Load(NomeArquivo)
        cr.SetDataSource(CargaDescDataSet1)
        CRView.ReportSource = cr

    End Sub

    Property NomeRelatorio() As String
        Get
            Return PropNomeRelatorio
        End Get
        Set(ByVal Value As String)
            PropNomeRelatorio = Value
        End Set
    End Property


    Private Sub CmdPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CmdPesquisar.Click

        Me.ReldescargaspendentesTableAdapter1.Fill(Me.CargaDescDataSet1.RELDESCARGASPENDENTES, CStr(CmbObra.SelectedValue))
        MsgBox(Me.CargaDescDataSet1.RELDESCARGASPENDENTES.Rows.Count)
        NomeArquivo = Application.StartupPath & "\" & PropNomeRelatorio
        ' The path is rebuilt and the .rpt reloaded on each search, so a NomeRelatorio changed
        ' after Load takes effect here too.
        cr.Load(NomeArquivo)
        cr.SetDataSource(CargaDescDataSet1)


        CRView.ReportSource = cr

    End Sub
End Class
