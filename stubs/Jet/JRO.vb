' Stand-in for JRO (Jet and Replication Objects, COM) that hands the work to SQLite: CompactDatabase
' writes a compacted copy of the database (SQLite VACUUM INTO) through the OleDb stand-in.
Namespace Global.JRO

    Public Interface JetEngine
        Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
    End Interface

    Public Class JetEngineClass
        Implements JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String) Implements JetEngine.CompactDatabase
            Dim destination As String = Global.System.Data.OleDb.OleDbConnection.JetPath(Destconnection)
            If Global.System.IO.File.Exists(destination) Then Throw New Global.System.Runtime.InteropServices.COMException("Database already exists.")
            Dim connection As New Global.System.Data.OleDb.OleDbConnection(SourceConnection)
            connection.Open()
            Try
                Dim command As Global.System.Data.OleDb.OleDbCommand = connection.CreateCommand()
                command.CommandText = "VACUUM INTO ?"
                command.Parameters.AddWithValue("destination", destination)
                command.ExecuteNonQuery()
            Finally
                connection.Close()
            End Try
        End Sub
    End Class

End Namespace
