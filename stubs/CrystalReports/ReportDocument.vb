' Stand-in for Crystal Reports' ReportDocument: Load reads the report file (a plain placeholder of
' "Key=Value" lines: Title, and Table for the table of a DataSet source), and the document keeps the
' rows and parameter values that the viewer stand-in lists.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class LoadSaveReportException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private PropTitulo As String = ""
        Private NomeTabela As String = ""
        Private PropDados As DataTable
        Private ReadOnly PropParametros As New Dictionary(Of String, Object)

        Public Sub Load(ByVal filename As String)
            If Not IO.File.Exists(filename) Then Throw New LoadSaveReportException("Invalid report file path.")
            For Each linha As String In IO.File.ReadAllLines(filename)
                Dim partes() As String = linha.Split(New Char() {"="c}, 2)
                If partes.Length = 2 AndAlso partes(0).Trim() = "Title" Then PropTitulo = partes(1).Trim()
                If partes.Length = 2 AndAlso partes(0).Trim() = "Table" Then NomeTabela = partes(1).Trim()
            Next
        End Sub

        ''' <summary>
        ''' Any source other than a DataTable or DataSet is ignored here, unlike Crystal Reports,
        ''' which also takes a data reader or a collection, and only the DataSet table named by
        ''' Table is kept.
        ''' </summary>
        Public Sub SetDataSource(ByVal dataSet As Object)
            If TypeOf dataSet Is DataTable Then
                PropDados = CType(dataSet, DataTable)
            ElseIf TypeOf dataSet Is DataSet Then
                PropDados = CType(dataSet, DataSet).Tables(NomeTabela)
            End If
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            PropParametros(name) = val
        End Sub

        Public Sub Close()
            PropDados = Nothing
            PropParametros.Clear()
        End Sub

        Public ReadOnly Property Title() As String
            Get
                Return PropTitulo
            End Get
        End Property

        Public ReadOnly Property Rows() As DataTable
            Get
                Return PropDados
            End Get
        End Property

        Public ReadOnly Property ParameterValues() As Dictionary(Of String, Object)
            Get
                Return PropParametros
            End Get
        End Property
    End Class
End Namespace
