' Lets the user pick an OBRA row and a date range, then prints total volume per plate and
' material. Load reads every OBRA row into cbObras, showing NOME_OBRA and keeping COD_OBRA as the
' value. btnImprimir runs a parameterized query on res_saida with that code and the dates. It
' binds the result to rptGeral.rpt, passes the period and site name as report parameters, and
' shows it modally in FrmVisualizador. Each handler opens its own connection, fills a DataSet and
' closes the connection right away.
Imports System.Data.OleDb

Public Class FrmRelatorioGeral
    Private Sub FrmRelatorioGeral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MyConn As OleDbConnection
        Dim Da As OleDbDataAdapter
        Dim Ds As DataSet

        MyConn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\CargaDesc.mdb;" & _
                                          "Persist Security Info=True;Jet OLEDB:Database Password=DATABASE_PASSWORD")

        Da = New OleDbDataAdapter("select * from obra order by cod_obra", MyConn)

        Ds = New DataSet()

        MyConn.Open()
        Da.Fill(Ds)
        MyConn.Close()

        cbObras.DataSource = Ds.Tables(0).DefaultView
        cbObras.DisplayMember = "NOME_OBRA"
        cbObras.ValueMember = "COD_OBRA"

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        Dim MyConn As OleDbConnection
        Dim Da As OleDbDataAdapter
        Dim Ds As DataSet
        Dim ComandoSql As String
        Dim fVisualizador As FrmVisualizador
        Dim mCrys As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim AppPath As String
        Dim RptFileName As String

        ComandoSql = "select s.cod_obra, s.placa, s.material, sum(s.volume) as total, 'TON' as unidade from res_saida as s " & _
                 "left outer join obra o on o.cod_obra = s.cod_obra " & _
                 "where s.cod_obra = ? and data between ? and ? " & _
                 "group by s.cod_obra, s.placa, s.material " & _
                 "order by s.placa"

        MyConn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\CargaDesc.mdb;" & _
     "Persist Security Info=True;Jet OLEDB:Database Password=DATABASE_PASSWORD")

        Da = New OleDbDataAdapter(ComandoSql, MyConn)
        ' Jet OLE DB binds parameters by position, so they must be added in the order of the
        ' question marks: code, start, end. The names are not used for matching. An empty string
        ' replaces Nothing when no site is selected.
        Da.SelectCommand.Parameters.AddWithValue("@obra", If(CStr(cbObras.SelectedValue), ""))
        Da.SelectCommand.Parameters.Add("@inicio", OleDbType.Date).Value = edDataInicial.Value.Date
        ' The end is moved to 23:59:59 of the final day, so rows stamped at any time on that day
        ' still fall inside BETWEEN.
        Da.SelectCommand.Parameters.Add("@fim", OleDbType.Date).Value = edDataFinal.Value.Date.AddHours(23).AddMinutes(59).AddSeconds(59)

        Ds = New DataSet()

        MyConn.Open()
        Da.Fill(Ds)
        MyConn.Close()

        fVisualizador = New FrmVisualizador

        mCrys = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        AppPath = Application.StartupPath
        RptFileName = AppPath + "\rptGeral.rpt"
        mCrys.Load(RptFileName)
        mCrys.SetDataSource(Ds.Tables(0))

        mCrys.SetParameterValue("periodo", edDataInicial.Value.ToString("dd/MM/yyyy") + " á " + edDataFinal.Value.ToString("dd/MM/yyyy"))
        mCrys.SetParameterValue("obra", cbObras.Text)

        fVisualizador.CrystalReportViewer1.ReportSource = mCrys
        ' ShowDialog blocks until the viewer closes, so the form is disposed and the report closed
        ' only after the user has finished with it.
        fVisualizador.ShowDialog()
        fVisualizador.Dispose()
        mCrys.Close()
        mCrys.Dispose()


    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub


End Class
