Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MATERIALRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Return CType(Me(Me.tableMATERIAL.COD_OBRAColumn),String)
            End Get
            Set
                Me(Me.tableMATERIAL.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VALOR_KM() As String
            Get
                Try 
                    Return CType(Me(Me.tableMATERIAL.VALOR_KMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR_KM' in table 'MATERIAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMATERIAL.VALOR_KMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VALOR_FIXO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMATERIAL.VALOR_FIXOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR_FIXO' in table 'MATERIAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMATERIAL.VALOR_FIXOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALC_ESTAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMATERIAL.CALC_ESTACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_ESTAC' in table 'MATERIAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMATERIAL.CALC_ESTACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVALOR_KMNull() As Boolean
            Return Me.IsNull(Me.tableMATERIAL.VALOR_KMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVALOR_KMNull()
            Me(Me.tableMATERIAL.VALOR_KMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVALOR_FIXONull() As Boolean
            Return Me.IsNull(Me.tableMATERIAL.VALOR_FIXOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVALOR_FIXONull()
            Me(Me.tableMATERIAL.VALOR_FIXOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALC_ESTACNull() As Boolean
            Return Me.IsNull(Me.tableMATERIAL.CALC_ESTACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALC_ESTACNull()
            Me(Me.tableMATERIAL.CALC_ESTACColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MOTORISTARow
        Inherits Global.System.Data.DataRow
        
        Private tableMOTORISTA As MOTORISTADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOTORISTA = CType(Me.Table,MOTORISTADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Return CType(Me(Me.tableMOTORISTA.COD_MOTColumn),Integer)
            End Get
            Set
                Me(Me.tableMOTORISTA.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOTORISTA.NOMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME' in table 'MOTORISTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOTORISTA.NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOTORISTA.CPFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF' in table 'MOTORISTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOTORISTA.CPFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMENull() As Boolean
            Return Me.IsNull(Me.tableMOTORISTA.NOMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMENull()
            Me(Me.tableMOTORISTA.NOMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPFNull() As Boolean
            Return Me.IsNull(Me.tableMOTORISTA.CPFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPFNull()
            Me(Me.tableMOTORISTA.CPFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OBRARow
        Inherits Global.System.Data.DataRow
        
        Private tableOBRA As OBRADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOBRA = CType(Me.Table,OBRADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Return CType(Me(Me.tableOBRA.COD_OBRAColumn),String)
            End Get
            Set
                Me(Me.tableOBRA.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableOBRA.NOME_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_OBRA' in table 'OBRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOBRA.NOME_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAGTEMRUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableOBRA.FLAGTEMRUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLAGTEMRUA' in table 'OBRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOBRA.FLAGTEMRUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableOBRA.DIST_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_MIN' in table 'OBRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOBRA.DIST_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_OBRANull() As Boolean
            Return Me.IsNull(Me.tableOBRA.NOME_OBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_OBRANull()
            Me(Me.tableOBRA.NOME_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLAGTEMRUANull() As Boolean
            Return Me.IsNull(Me.tableOBRA.FLAGTEMRUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLAGTEMRUANull()
            Me(Me.tableOBRA.FLAGTEMRUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIST_MINNull() As Boolean
            Return Me.IsNull(Me.tableOBRA.DIST_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIST_MINNull()
            Me(Me.tableOBRA.DIST_MINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RUARow
        Inherits Global.System.Data.DataRow
        
        Private tableRUA As RUADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRUA = CType(Me.Table,RUADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_RUA() As Integer
            Get
                Return CType(Me(Me.tableRUA.COD_RUAColumn),Integer)
            End Get
            Set
                Me(Me.tableRUA.COD_RUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Return CType(Me(Me.tableRUA.COD_OBRAColumn),String)
            End Get
            Set
                Me(Me.tableRUA.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_RUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRUA.NOME_RUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_RUA' in table 'RUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRUA.NOME_RUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_RUA1() As String
            Get
                Return CType(Me(Me.tableRUA.COD_RUA1Column),String)
            End Get
            Set
                Me(Me.tableRUA.COD_RUA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_RUANull() As Boolean
            Return Me.IsNull(Me.tableRUA.NOME_RUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_RUANull()
            Me(Me.tableRUA.NOME_RUAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class USUARIORow
        Inherits Global.System.Data.DataRow
        
        Private tableUSUARIO As USUARIODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUSUARIO = CType(Me.Table,USUARIODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVEND() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.CODVENDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVEND' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.CODVENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USUARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.USUARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USUARIO' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BLOQUEAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.BLOQUEARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLOQUEAR' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.BLOQUEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACESSO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.ACESSOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACESSO' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.ACESSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE01' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE02' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE03' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE04' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE05' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE06' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE07' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE08' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE09' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SE10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUSUARIO.SE10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE10' in table 'USUARIO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSUARIO.SE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVENDNull() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.CODVENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVENDNull()
            Me(Me.tableUSUARIO.CODVENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSUARIONull() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.USUARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSUARIONull()
            Me(Me.tableUSUARIO.USUARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBLOQUEARNull() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.BLOQUEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBLOQUEARNull()
            Me(Me.tableUSUARIO.BLOQUEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACESSONull() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.ACESSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACESSONull()
            Me(Me.tableUSUARIO.ACESSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE01Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE01Null()
            Me(Me.tableUSUARIO.SE01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE02Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE02Null()
            Me(Me.tableUSUARIO.SE02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE03Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE03Null()
            Me(Me.tableUSUARIO.SE03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE04Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE04Null()
            Me(Me.tableUSUARIO.SE04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE05Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE05Null()
            Me(Me.tableUSUARIO.SE05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE06Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE06Null()
            Me(Me.tableUSUARIO.SE06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE07Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE07Null()
            Me(Me.tableUSUARIO.SE07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE08Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE08Null()
            Me(Me.tableUSUARIO.SE08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE09Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE09Null()
            Me(Me.tableUSUARIO.SE09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSE10Null() As Boolean
            Return Me.IsNull(Me.tableUSUARIO.SE10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSE10Null()
            Me(Me.tableUSUARIO.SE10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VEICULORow
        Inherits Global.System.Data.DataRow
        
        Private tableVEICULO As VEICULODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVEICULO = CType(Me.Table,VEICULODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Return CType(Me(Me.tableVEICULO.PLACAColumn),String)
            End Get
            Set
                Me(Me.tableVEICULO.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APELIDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEICULO.APELIDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APELIDO' in table 'VEICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEICULO.APELIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEICULO.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'VEICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEICULO.VOLUMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
