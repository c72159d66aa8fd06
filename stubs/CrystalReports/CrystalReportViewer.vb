' Stand-in for Crystal Reports' CrystalReportViewer: shows the report's title, its parameter values
' and its rows in a read-only grid.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Cabecalho As New Label
        Private ReadOnly Grade As New DataGridView
        Private PropReportSource As Object

        Public Sub New()
            Cabecalho.Dock = DockStyle.Top
            Cabecalho.AutoSize = True
            Grade.Dock = DockStyle.Fill
            Grade.ReadOnly = True
            Grade.AllowUserToAddRows = False
            Controls.Add(Grade)
            Controls.Add(Cabecalho)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return PropReportSource
            End Get
            Set(ByVal value As Object)
                PropReportSource = value
                Dim relatorio As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If relatorio Is Nothing Then Exit Property
                Dim texto As String = relatorio.Title
                For Each parametro As KeyValuePair(Of String, Object) In relatorio.ParameterValues
                    texto &= Environment.NewLine & parametro.Key & ": " & Convert.ToString(parametro.Value)
                Next
                Cabecalho.Text = texto
                Grade.DataSource = relatorio.Rows
            End Set
        End Property

        Public Property ActiveViewIndex() As Integer
        ''' <summary>
        ''' SelectionFormula is only stored in this stub and filters no rows, unlike Crystal
        ''' Reports, where it limits the records the viewer shows.
        ''' </summary>
        Public Property SelectionFormula() As String
        Public Property ViewTimeSelectionFormula() As String
    End Class
End Namespace
