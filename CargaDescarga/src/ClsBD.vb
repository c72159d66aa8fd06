Imports System.Data.OleDb

''' <summary>
''' Each instance owns its own connection, so the shared helpers below open and close a separate
''' connection on every call.
''' </summary>
Public Class ClsBD
    ''' <summary>
    ''' This is the reader from the last DataReader query. It stays open until the next such query
    ''' or until Finaliza runs.
    ''' </summary>
    Dim propDR As OleDbDataReader = Nothing
    ''' <summary>
    ''' This holds the value from the last PrimeiroResultado query. It is Nothing when that query
    ''' returned no rows, and it keeps its previous value if a later scalar query fails.
    ''' </summary>
    Dim propPrimeiraLinha As Object = Nothing
    Dim propComandoSql As String
    Dim propFinalizado As Boolean = False

    Dim connStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\CargaDesc.mdb;Persist Security Info=True;Jet OLEDB:Database Password=SENHA_DO_BANCO"

    Public Conn As New OleDbConnection(connStr)
    ''' <summary>
    ''' Comm starts without a connection, and abreBD replaces it with one created from Conn, so SQL
    ''' must only run after abreBD.
    ''' </summary>
    Public Comm As New OleDbCommand

    Public Sub abreBD()
        ' If the connection is already open, the method returns early and keeps the current Comm
        ' with its settings.
        If Conn.State = ConnectionState.Open Then Exit Sub

        Conn.Open()
        Comm = Conn.CreateCommand()
        Comm.CommandType = CommandType.Text
    End Sub

    Public Sub FechaBD()
        If Conn.State = ConnectionState.Closed Then Exit Sub
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Any open reader is closed before the connection, then Comm and Conn are dropped. After this
    ''' the instance cannot be opened again, because abreBD would dereference the cleared Conn.
    ''' </summary>
    Public Sub Finaliza()

        If Not (propDR Is Nothing) AndAlso Not (propDR.IsClosed) Then propDR.Close()
        Comm = Nothing
        FechaBD()
        Conn = Nothing
        propDR = Nothing
        propFinalizado = True
    End Sub

    ''' <summary>
    ''' This reopens the same connection object, and Comm stays bound to Conn, so later SQL calls
    ''' keep working.
    ''' </summary>
    Public Sub AtualizaBD()
        Conn.Close()
        Conn.Open()
    End Sub

    ''' <summary>
    ''' Vazia discards the result, PrimeiroResultado keeps the first column of the first row in
    ''' PrimeiraLinha, and DataReader leaves a reader in DataReader.
    ''' </summary>
    Public Enum TipoConsulta
        Vazia
        PrimeiroResultado
        DataReader
    End Enum

    ''' <summary>
    ''' Runs propComandoSql, which is set through ComandoSql, as text or as a stored query name.
    ''' CommandType is set again from ComStoredProcedure on every call. On failure it shows a
    ''' message box instead of throwing and returns False; otherwise it returns True.
    ''' </summary>
    Public Function SQL(ByVal TipoDeConsulta As TipoConsulta, ByVal ComStoredProcedure As Boolean) As Boolean

        Try
            If ComStoredProcedure Then
                Comm.CommandType = CommandType.StoredProcedure
            Else
                Comm.CommandType = CommandType.Text
            End If

            Comm.CommandText = propComandoSql

            Select Case TipoDeConsulta
                Case TipoConsulta.Vazia : Comm.ExecuteNonQuery()
                Case TipoConsulta.PrimeiroResultado : propPrimeiraLinha = Comm.ExecuteScalar()
                Case TipoConsulta.DataReader
                    ' The previous reader of this instance is closed first, so the new
                    ' ExecuteReader on the same connection does not meet an open reader.
                    If Not (propDR Is Nothing) AndAlso Not (propDR.IsClosed) Then propDR.Close()
                    propDR = Comm.ExecuteReader
            End Select


        Catch ex As OleDbException
            ' A text-file query that fails with this error code is reported as an empty file. It
            ' then falls through to Return True, so it counts as success.
            If ex.ErrorCode = -2147467259 AndAlso propComandoSql.Contains("SELECT * FROM [Text;") Then
                Dim IndiceSublinhado As Integer = propComandoSql.IndexOf("_")
                ' The file name shown is the command text from index 12 up to the first
                ' underscore.
                Dim NomeArquivo As String = propComandoSql.Substring(12, IndiceSublinhado - 12)
                MsgBox("O arquivo " & NomeArquivo & ".txt está vazio.")
            Else
                MsgBox(ex.ErrorCode & " - " & ex.Message & vbCrLf & vbCrLf & "Comando Executado: " & propComandoSql)
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & vbCrLf & "Comando Executado: " & propComandoSql)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Creates a throwaway instance, runs one scalar query and finalizes it. It returns Nothing
    ''' when the query has no rows or fails, because PrimeiraLinha is never set in those cases; for
    ''' example, a lookup for codigo = 1 in an empty table gives Nothing.
    ''' </summary>
    Public Shared Function RetornaPrimeira(ByVal ComandoSql As String, Optional ByVal ComStoredProcedure As Boolean = False) As Object
        Dim BD As New ClsBD
        BD.abreBD()
        If ComStoredProcedure Then BD.Comm.CommandType = CommandType.StoredProcedure
        BD.ComandoSql = ComandoSql
        If ComStoredProcedure Then BD.SQL(ClsBD.TipoConsulta.PrimeiroResultado, True) Else BD.SQL(ClsBD.TipoConsulta.PrimeiroResultado, False)
        RetornaPrimeira = BD.PrimeiraLinha
        BD.Finaliza()
        BD = Nothing
    End Function

    ''' <summary>
    ''' Same pattern for commands without results: it returns True only when SQL reported success,
    ''' and otherwise the error has already been shown to the user.
    ''' </summary>
    Public Shared Function SemRetorno(ByVal ComandoSql As String, Optional ByVal ComStoredProcedure As Boolean = False) As Boolean
        Dim BD As New ClsBD
        SemRetorno = False
        BD.abreBD()
        If ComStoredProcedure Then BD.Comm.CommandType = CommandType.StoredProcedure
        BD.ComandoSql = ComandoSql
        If ComStoredProcedure Then
            If BD.SQL(ClsBD.TipoConsulta.Vazia, True) Then SemRetorno = True
        Else
            If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then SemRetorno = True
        End If
        BD.Finaliza()
        BD = Nothing
    End Function

    Public Shared Function AtualizaEnderecos() As Boolean
        ' Both address values go into the row codigo = 1, with single quotes doubled so they stay
        ' inside the literal; for example, C:\a'b is written as 'C:\a''b'.
        Return SemRetorno("UPDATE Enderecos SET TxtEntrada = '" & Replace(EnderecoEntrada, "'", "''") & "', TxtSaida = '" & Replace(EnderecoSaida, "'", "''") & "' WHERE(Enderecos.codigo = 1)")
    End Function

    ''' <summary>
    ''' Each value is read over its own connection. Database errors are shown inside SQL and give
    ''' Nothing rather than an exception, so True does not prove the row was read.
    ''' </summary>
    Public Shared Function PegaEnderecos() As Boolean
        Try
            EnderecoEntrada = RetornaPrimeira("select TxtEntrada from enderecos where codigo = 1")
            EnderecoSaida = RetornaPrimeira("select TxtSaida from enderecos where codigo = 1")

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Compacts into CargaDesc2.mdb first, then rotates the files: an old CargaDescBKP.mdb is
    ''' deleted, the live file becomes the backup, and the compacted copy takes the live name.
    ''' Rename fails if the target exists, which is why the delete comes first. If compaction
    ''' throws, no file has been renamed.
    ''' </summary>
    Public Shared Function CompactaBD() As Boolean
        Dim dbEngine As JRO.JetEngine = New JRO.JetEngineClass
        Dim dbSourceMDB As String = Application.StartupPath & "\CargaDesc.mdb"
        Dim dbDestinationMDB As String = Application.StartupPath & "\CargaDesc2.mdb"
        Dim strSourceConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbSourceMDB & ";User Id=admin;Password='';Jet OLEDB:Database Password=SENHA_DO_BANCO;Jet OLEDB:Engine Type=5;"
        Dim strDestinationConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbDestinationMDB & ";User Id=admin;Password='';Jet OLEDB:Database Password=SENHA_DO_BANCO;Jet OLEDB:Engine Type=5;"

        Try
            dbEngine.CompactDatabase(strSourceConnection, strDestinationConnection)
            If IO.File.Exists(Application.StartupPath & "\CargaDescBKP.mdb") Then Kill(Application.StartupPath & "\CargaDescBKP.mdb")
            Rename(Application.StartupPath & "\CargaDesc.mdb", Application.StartupPath & "\CargaDescBKP.mdb")
            Rename(Application.StartupPath & "\CargaDesc2.mdb", Application.StartupPath & "\CargaDesc.mdb")
            dbEngine = Nothing
            GC.Collect()
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ReadOnly Property DataReader() As OleDbDataReader
        Get
            Return propDR
        End Get
    End Property

    ReadOnly Property PrimeiraLinha() As Object
        Get
            Return propPrimeiraLinha
        End Get
    End Property

    ReadOnly Property Finalizado() As Boolean
        Get
            Return propFinalizado
        End Get
    End Property

    WriteOnly Property ComandoSql() As String
        Set(ByVal value As String)
            propComandoSql = value
        End Set
    End Property

    ''' <summary>
    ''' Runs sql directly on Comm, bypassing ComandoSql and keeping the last CommandType. It returns
    ''' the affected row count, or 0 after an OleDbException, since the function then ends without a
    ''' Return. Other exceptions propagate to the caller.
    ''' </summary>
    Function SQLNRetorno(ByVal sql As String, Optional ByVal CadastroSenha As Boolean = False) As Integer
        Comm.CommandText = sql

        Try
            Return Comm.ExecuteNonQuery()
        Catch ex As OleDbException
            If CadastroSenha = True Then
                MsgBox("Informe o erro: " & ex.ErrorCode)
            End If
        End Try

    End Function

End Class
