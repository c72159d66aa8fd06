' Stand-in for Jet OLE DB (System.Data.OleDb) that hands the work to SQLite (Mono.Data.Sqlite): the .mdb
' files are SQLite databases, and the Jet SQL of each command is translated to SQLite's.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        BigInt = 20
        WChar = 130
        DBDate = 133
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    ''' <summary>
    ''' In this stub it holds only a message and an error code; OleDbException's Errors collection
    ''' of provider errors is absent, so nothing can be read from it.
    ''' </summary>
    Public Class OleDbException
        Inherits Runtime.InteropServices.ExternalException

        Friend Sub New(ByVal message As String, ByVal errorCode As Integer)
            MyBase.New(message, errorCode)
        End Sub

        Friend Shared Function NotFound(ByVal name As String) As OleDbException
            Return New OleDbException("The Microsoft Jet database engine cannot find the input table or query '" & name & "'. Make sure it exists and that its name is spelled correctly.", -2147217865)
        End Function
    End Class

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Friend Db As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' This stub lets it be set while open, and the open SQLite connection keeps its old file
        ''' until Close; OleDbConnection throws InvalidOperationException when the string is changed
        ''' on an open connection.
        ''' </summary>
        Public Overrides Property ConnectionString As String = ""

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return JetPath(ConnectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives SQLite's version even while closed; OleDbConnection gives the provider's
                ' version and throws InvalidOperationException on a closed connection.
                Return Global.Mono.Data.Sqlite.SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            ' A second Open is ignored here, while OleDbConnection throws
            ' InvalidOperationException when the connection is already open.
            If Db IsNot Nothing Then Return
            Dim file As String = JetPath(ConnectionString)
            If Not IO.File.Exists(file) Then Throw New OleDbException("Could not find file '" & file & "'.", -2147467259)
            Db = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            Db.Open()
        End Sub

        Public Overrides Sub Close()
            If Db Is Nothing Then Return
            Db.Dispose()
            Db = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            ' isolationLevel is ignored and SQLite's default transaction is begun, where
            ' OleDbConnection passes the level on; on a closed connection this fails with a
            ' NullReferenceException instead of OleDb's InvalidOperationException.
            Return New OleDbTransaction(Me, Db.BeginTransaction())
        End Function

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ' The file named by Data Source; |DataDirectory| as ADO.NET expands it.
        Friend Shared Function JetPath(ByVal connectionString As String) As String
            Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
            Dim source As String = Text.RegularExpressions.Regex.Match(connectionString, "Data Source\s*=\s*([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value
            Return FindPath(Replace(source.Trim().Trim(""""c), "|DataDirectory|", dir, 1, -1, CompareMethod.Text))
        End Function

        ' Windows paths: backslashes, and names whose case differs from the names on disk.
        Friend Shared Function FindPath(ByVal path As String) As String
            path = path.Replace("\", "/")
            Dim dir As String = IO.Path.GetDirectoryName(path)
            If IO.File.Exists(path) OrElse IO.Directory.Exists(path) OrElse String.IsNullOrEmpty(dir) Then Return path
            dir = FindPath(dir)
            Dim name As String = IO.Path.GetFileName(path)
            Dim found As String = Nothing
            If IO.Directory.Exists(dir) Then found = Array.Find(IO.Directory.GetFileSystemEntries(dir), Function(f) String.Equals(IO.Path.GetFileName(f), name, StringComparison.OrdinalIgnoreCase))
            Return If(found, IO.Path.Combine(dir, name))
        End Function
    End Class

    ' SQLite's transaction of the connection; closing the connection rolls back what was not committed.
    Public Class OleDbTransaction
        Inherits Common.DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _transaction As Global.Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As Global.Mono.Data.Sqlite.SqliteTransaction)
            _connection = connection
            _transaction = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _transaction.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            _transaction.Commit()
        End Sub

        Public Overrides Sub Rollback()
            _transaction.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        ''' <summary>
        ''' Stored only: Run never reads it, so a command joins its connection's open transaction
        ''' without it being set, where OleDbCommand throws InvalidOperationException if the
        ''' connection has a pending transaction and the command's Transaction is not set.
        ''' </summary>
        Protected Overrides Property DbTransaction As Common.DbTransaction

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Does nothing here; OleDbCommand.Cancel asks the provider to stop a running command,
        ''' which in this stub has always finished before control returns.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim affected As Integer
            Run(affected)
            Return affected
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim affected As Integer
            Dim result As DataTable = Run(affected)
            If result.Rows.Count = 0 OrElse result.Columns.Count = 0 Then Return Nothing
            Return result.Rows(0)(0)
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        ''' <summary>
        ''' behavior is ignored, so CloseConnection does not close the connection when the reader
        ''' closes, and every row is read into memory before the reader is returned, where
        ''' OleDbDataReader streams rows from the provider.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Dim affected As Integer
            Dim result As DataTable = Run(affected)
            Return New OleDbDataReader(result, affected)
        End Function

        ' Runs the command and reads all of its rows, so that no SQLite statement stays open afterwards
        ' (Jet lets one connection write while another one is still reading).
        Private Function Run(ByRef affected As Integer) As DataTable
            If _connection Is Nothing OrElse _connection.Db Is Nothing Then Throw New InvalidOperationException("The command needs an open connection.")
            Dim db As Global.Mono.Data.Sqlite.SqliteConnection = _connection.Db
            Dim attached As Boolean = False
            Try
                Dim sql As String = CommandText.Trim()
                If CommandType = CommandType.StoredProcedure Then sql = SavedQuery(db, sql.Trim("["c, "]"c))

                ' Only whole statements of exactly this form reach the text file; with a column
                ' list or a WHERE clause the [Text;...] source goes on to SQLite, which fails on
                ' it, where Jet's text driver accepts them.
                Dim m As Text.RegularExpressions.Match = Match(sql, "^INSERT\s+INTO\s+(\S+)\s+SELECT\s+\*\s+FROM\s+\[Text;([^\]]*)\]\.\[([^\]]*)\]$")
                If m.Success Then
                    affected = ImportText(db, m.Groups(1).Value, TextFile(m.Groups(2).Value, m.Groups(3).Value), m.Groups(3).Value)
                    Return New DataTable
                End If
                m = Match(sql, "^SELECT\s+\*\s+INTO\s+\[Text;([^\]]*)\]\.\[([^\]]*)\]\s+FROM\s+(.+)$")
                If m.Success Then
                    affected = ExportText(db, m.Groups(3).Value, TextFile(m.Groups(1).Value, m.Groups(2).Value), m.Groups(2).Value)
                    Return New DataTable
                End If

                Dim otherFile As String = Nothing
                sql = Translate(sql, otherFile)
                If otherFile IsNot Nothing Then
                    If Not IO.File.Exists(otherFile) Then Throw New OleDbException("Could not find file '" & otherFile & "'.", -2147467259)
                    Query(db, "ATTACH DATABASE @p1 AS ext", New Object() {otherFile}, affected)
                    attached = True
                End If

                m = Match(sql, "^SELECT\s+\*\s+INTO\s+(\S+)\s+FROM\s+(\S+)$")
                If m.Success Then
                    affected = SelectInto(db, m.Groups(1).Value, m.Groups(2).Value)
                    Return New DataTable
                End If

                Dim values As New List(Of Object)
                For Each p As OleDbParameter In _parameters
                    If TypeOf p.Value Is Date Then
                        values.Add(JetDate(CDate(p.Value)))
                    ElseIf TypeOf p.Value Is Boolean Then
                        values.Add(If(CBool(p.Value), 1, 0))
                    Else
                        values.Add(If(p.Value, DBNull.Value))
                    End If
                Next
                Return Query(db, sql, values, affected)

            Catch ex As Global.Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, If(ex.Message.Contains("no such table"), -2147217865, -2147217900))
            Finally
                If attached Then Query(db, "DETACH DATABASE ext", New Object() {}, 0)
            End Try
        End Function

        Private Shared Function Match(ByVal sql As String, ByVal pattern As String) As Text.RegularExpressions.Match
            Return Text.RegularExpressions.Regex.Match(sql, pattern, Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
        End Function

        ' Jet SQL to SQLite, outside the quoted literals: ? -> @pN, #date# literals, Date(), Now(),
        ' DELETE * / DELETE T.*, and "name IN 'file'" (the other file is attached as ext).
        Private Shared Function Translate(ByVal sql As String, ByRef otherFile As String) As String
            Dim parts() As String = Text.RegularExpressions.Regex.Split(sql, "('(?:[^']|'')*')")
            Dim count As Integer = 0
            For i As Integer = 0 To parts.Length - 1 Step 2
                Dim part As String = parts(i)
                part = Text.RegularExpressions.Regex.Replace(part, "\?", Function(x)
                                                                            count += 1
                                                                            Return "@p" & count
                                                                        End Function)
                part = Text.RegularExpressions.Regex.Replace(part, "#([^#]*)#", Function(x) "'" & JetDate(JetLiteral(x.Groups(1).Value)) & "'")
                ' Only Date() and Now() are translated; other Jet functions such as UCase or Mid
                ' reach SQLite unchanged and fail there with no such function, unlike Jet.
                part = Text.RegularExpressions.Regex.Replace(part, "\bDate\s*\(\s*\)", "date('now','localtime')", Text.RegularExpressions.RegexOptions.IgnoreCase)
                part = Text.RegularExpressions.Regex.Replace(part, "\bNow\s*\(\s*\)", "datetime('now','localtime')", Text.RegularExpressions.RegexOptions.IgnoreCase)
                If i = 0 Then part = Text.RegularExpressions.Regex.Replace(part, "^DELETE\s+\S*\*\s+FROM\b", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
                Dim m As Text.RegularExpressions.Match = Match(part, "(\S+)\s+IN\s*$")
                If m.Success AndAlso i + 1 < parts.Length Then
                    otherFile = OleDbConnection.FindPath(parts(i + 1).Substring(1, parts(i + 1).Length - 2).Replace("''", "'"))
                    parts(i + 1) = ""
                    part = part.Substring(0, m.Index) & "ext." & m.Groups(1).Value & " "
                End If
                parts(i) = part
            Next
            Return String.Concat(parts).Trim()
        End Function

        ' A Jet #...# literal: US order (m/d/yyyy); a time alone is a time on 1899-12-30, as in Jet.
        Private Shared Function JetLiteral(ByVal text As String) As Date
            Dim value As Date = Date.Parse(text, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.NoCurrentDateDefault)
            If value.Date = Date.MinValue Then value = New Date(1899, 12, 30).Add(value.TimeOfDay)
            Return value
        End Function

        ' Dates are kept as text: 'yyyy-MM-dd HH:mm:ss', or 'yyyy-MM-dd' at midnight.
        Friend Shared Function JetDate(ByVal value As Date) As String
            Return value.ToString(If(value.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), Globalization.CultureInfo.InvariantCulture)
        End Function

        ' A saved query is a row of MSysQueries; a select query of the Access file is a view.
        Private Shared Function SavedQuery(ByVal db As Global.Mono.Data.Sqlite.SqliteConnection, ByVal name As String) As String
            Dim affected As Integer
            Dim found As DataTable = Query(db, "SELECT SQL FROM MSysQueries WHERE Name = @p1", New Object() {name}, affected)
            If found.Rows.Count > 0 Then Return CStr(found.Rows(0)(0))
            found = Query(db, "SELECT name FROM sqlite_master WHERE type IN ('table', 'view') AND name = @p1 COLLATE NOCASE", New Object() {name}, affected)
            If found.Rows.Count = 0 Then Throw OleDbException.NotFound(name)
            Return "SELECT * FROM [" & name & "]"
        End Function

        ' SELECT * INTO target FROM source: a new table with the source's columns and rows.
        Private Shared Function SelectInto(ByVal db As Global.Mono.Data.Sqlite.SqliteConnection, ByVal target As String, ByVal source As String) As Integer
            Dim columns As DataTable = TableColumns(db, source)
            Dim list As New List(Of String)
            For Each c As DataRow In columns.Rows
                list.Add("[" & CStr(c("name")) & "] " & CStr(c("type")))
            Next
            Dim affected As Integer
            Query(db, "CREATE TABLE " & target & " (" & String.Join(", ", list) & ")", New Object() {}, affected)
            Query(db, "INSERT INTO " & target & " SELECT * FROM " & source, New Object() {}, affected)
            Return affected
        End Function

        Private Shared Function TableColumns(ByVal db As Global.Mono.Data.Sqlite.SqliteConnection, ByVal table As String) As DataTable
            Dim affected As Integer
            Dim columns As DataTable = Query(db, "PRAGMA table_info(" & table & ")", New Object() {}, affected)
            If columns.Rows.Count = 0 Then Throw OleDbException.NotFound(table)
            Return columns
        End Function

        ' The Jet text driver: [Text;...;DATABASE=folder;].[name#txt] is the file folder/name.txt.
        Private Shared Function TextFile(ByVal spec As String, ByVal name As String) As String
            Dim folder As String = Text.RegularExpressions.Regex.Match(spec, "DATABASE=([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value
            Return OleDbConnection.FindPath(folder & "/" & name.Replace("#", "."))
        End Function

        ' Reads a comma separated file (text may be in double quotes, no header line) into the table's
        ' columns by position; empty fields are Null.
        Private Shared Function ImportText(ByVal db As Global.Mono.Data.Sqlite.SqliteConnection, ByVal table As String, ByVal file As String, ByVal name As String) As Integer
            If Not IO.File.Exists(file) Then Throw New OleDbException("The Microsoft Jet database engine could not find the object '" & name & "'. Make sure the object exists and that you spell its name and the path name correctly.", -2147217865)
            ' HDR and any schema.ini are ignored: every non-blank line is taken as data, whereas
            ' Jet's text driver reads the first line as column names unless the spec says HDR=NO.
            Dim lines() As String = Array.FindAll(IO.File.ReadAllLines(file, Text.Encoding.Default), Function(l) l.Trim() <> "")
            If lines.Length = 0 Then Throw New OleDbException("The text file '" & name & "' is empty.", -2147467259)
            Dim count As Integer = TableColumns(db, table).Rows.Count
            Dim marks As New List(Of String)
            For i As Integer = 1 To count
                marks.Add("@p" & i)
            Next
            Dim affected As Integer
            Using transaction As Global.Mono.Data.Sqlite.SqliteTransaction = db.BeginTransaction()
                For Each line As String In lines
                    Dim fields As Text.RegularExpressions.MatchCollection = Text.RegularExpressions.Regex.Matches(line & ",", "\s*(?:""((?:[^""]|"""")*)""|([^,]*?))\s*,")
                    Dim values As New List(Of Object)
                    For i As Integer = 0 To count - 1
                        Dim value As String = ""
                        If i < fields.Count Then value = If(fields(i).Groups(1).Success, fields(i).Groups(1).Value.Replace("""""", """"), fields(i).Groups(2).Value)
                        values.Add(If(value = "", DBNull.Value, CObj(value)))
                    Next
                    Query(db, "INSERT INTO [" & table & "] VALUES (" & String.Join(", ", marks) & ")", values, affected)
                Next
                transaction.Commit()
            End Using
            Return lines.Length
        End Function

        ' Writes the rows of the source as comma separated lines, text in double quotes, as Jet does.
        Private Shared Function ExportText(ByVal db As Global.Mono.Data.Sqlite.SqliteConnection, ByVal source As String, ByVal file As String, ByVal name As String) As Integer
            If IO.File.Exists(file) Then Throw New OleDbException("Table '" & name & "' already exists.", -2147217900)
            Dim affected As Integer
            Dim rows As DataTable = Query(db, "SELECT * FROM " & source, New Object() {}, affected)
            Dim output As New Text.StringBuilder
            ' No line of column names is written, and no schema.ini, where Jet's text driver
            ' writes the field names as the first line unless HDR=NO.
            For Each row As DataRow In rows.Rows
                Dim fields As New List(Of String)
                For Each value As Object In row.ItemArray
                    If TypeOf value Is String Then
                        fields.Add("""" & CStr(value).Replace("""", """""") & """")
                    ElseIf TypeOf value Is Date Then
                        fields.Add(CDate(value).ToString("G", Globalization.CultureInfo.CurrentCulture))
                    ElseIf TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Decimal Then
                        fields.Add(CDbl(value).ToString("F2", Globalization.CultureInfo.CurrentCulture))
                    Else
                        fields.Add(Convert.ToString(value, Globalization.CultureInfo.CurrentCulture))
                    End If
                Next
                output.Append(String.Join(",", fields)).Append(vbCrLf)
            Next
            ' Without a byte order mark, as Jet writes (Mono's Encoding.Default would put one first).
            IO.File.WriteAllText(file, output.ToString(), New Text.UTF8Encoding(False))
            Return rows.Rows.Count
        End Function

        ' Runs SQLite SQL with @p1.. bound to values, and reads all rows into a table.
        Private Shared Function Query(ByVal db As Global.Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal values As IList(Of Object), ByRef affected As Integer) As DataTable
            Dim result As New DataTable
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = db.CreateCommand()
                command.CommandText = sql
                For i As Integer = 0 To values.Count - 1
                    command.Parameters.AddWithValue("@p" & (i + 1), values(i))
                Next
                Using reader As Global.Mono.Data.Sqlite.SqliteDataReader = command.ExecuteReader()
                    Dim rows As New List(Of Object())
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        rows.Add(row)
                    End While
                    ' Column types follow the values read (mixed values give Object, no values
                    ' give SQLite's field type), so a column's type can change from one run to the
                    ' next, where Jet gives each its declared type.
                    For i As Integer = 0 To reader.FieldCount - 1
                        ' The type the values share, else the declared one (SQLite columns may mix types).
                        Dim type As Type = Nothing
                        For Each row As Object() In rows
                            If row(i) Is DBNull.Value Then Continue For
                            If type Is Nothing Then type = row(i).GetType() Else If type IsNot row(i).GetType() Then type = GetType(Object)
                        Next
                        Dim name As String = reader.GetName(i)
                        If result.Columns.Contains(name) Then name &= i
                        result.Columns.Add(name, If(type, reader.GetFieldType(i)))
                    Next
                    For Each row As Object() In rows
                        result.Rows.Add(row)
                    Next
                    reader.Close()
                    affected = reader.RecordsAffected
                End Using
            End Using
            Return result
        End Function
    End Class

    ' Reads the rows the command has already read (see OleDbCommand.Run).
    Public Class OleDbDataReader
        Inherits Common.DbDataReader

        Private ReadOnly _rows As DataTableReader
        Private ReadOnly _recordsAffected As Integer

        Friend Sub New(ByVal rows As DataTable, ByVal recordsAffected As Integer)
            _rows = rows.CreateDataReader()
            _recordsAffected = recordsAffected
        End Sub

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _recordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return _rows(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _rows(name)
            End Get
        End Property
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _rows.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _rows.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _rows.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _rows.IsClosed
            End Get
        End Property
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return _rows.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return _rows.GetByte(ordinal)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return _rows.GetChar(ordinal)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return _rows.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return _rows.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return _rows.GetDouble(ordinal)
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return _rows.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _rows.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return _rows.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return _rows.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return _rows.GetInt64(ordinal)
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return _rows.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return _rows.GetValue(ordinal)
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _rows.GetName(ordinal)
        End Function
        ''' <summary>
        ''' Gives the .NET type name of the column, where OleDbDataReader gives the OLE DB type
        ''' name, such as DBTYPE_I4.
        ''' </summary>
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _rows.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _rows.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _rows.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _rows.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _rows.GetOrdinal(name)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return _rows.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _rows.IsDBNull(ordinal)
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return _rows.GetSchemaTable()
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return _rows.GetEnumerator()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return _rows.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return _rows.Read()
        End Function
        Public Overrides Sub Close()
            _rows.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Sub New()
        End Sub
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub
        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property
        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    Public Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        ''' <summary>
        ''' precision and scale are accepted and dropped in this stub; OleDbParameter keeps them.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = parameterName
            OleDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are independent here and Value sets neither, where OleDbParameter
        ''' keeps the two in step and infers them from Value; Run binds by value, so neither type
        ''' reaches SQLite.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>
        ''' Does nothing here; OleDbParameter.ResetDbType lets the type be inferred from Value
        ''' again.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly _list As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _list.Add(value)
            Return value
        End Function
        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function
        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _list(index)
            End Get
        End Property
        Default Public Shadows ReadOnly Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                ' A name not in the list gives an ArgumentOutOfRangeException here, where
                ' OleDbParameterCollection throws IndexOutOfRangeException.
                Return _list(IndexOf(parameterName))
            End Get
        End Property
        Public Overrides Function Add(ByVal value As Object) As Integer
            _list.Add(CType(value, OleDbParameter))
            Return _list.Count - 1
        End Function
        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub
        Public Overrides Sub Clear()
            _list.Clear()
        End Sub
        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_list, ICollection).CopyTo(array, index)
        End Sub
        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(_list, ICollection).SyncRoot
            End Get
        End Property
        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function
        Protected Overrides Function GetParameter(ByVal index As Integer) As Common.DbParameter
            Return _list(index)
        End Function
        Protected Overrides Function GetParameter(ByVal parameterName As String) As Common.DbParameter
            Return _list(IndexOf(parameterName))
        End Function
        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _list.IndexOf(TryCast(value, OleDbParameter))
        End Function
        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _list.Insert(index, CType(value, OleDbParameter))
        End Sub
        Public Overrides Sub Remove(ByVal value As Object)
            _list.Remove(CType(value, OleDbParameter))
        End Sub
        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index)
        End Sub
        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub
        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Common.DbParameter)
            _list(index) = CType(value, OleDbParameter)
        End Sub
        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Common.DbParameter)
            _list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
