''' <summary>
''' Shows a report that FrmRelatorioGeral hands to CrystalReportViewer1.
''' </summary>
Public Class FrmVisualizador

End Class
