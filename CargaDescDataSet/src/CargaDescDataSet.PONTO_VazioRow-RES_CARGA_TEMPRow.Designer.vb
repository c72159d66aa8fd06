Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PONTO_VazioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePONTO_Vazio.HORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORA' in table 'PONTO_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePONTO_Vazio.HORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePONTO_Vazio.DATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'PONTO_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePONTO_Vazio.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.tablePONTO_Vazio.FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLAG' in table 'PONTO_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePONTO_Vazio.FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_FUNCNull() As Boolean
            Return Me.IsNull(Me.tablePONTO_Vazio.COD_FUNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_FUNCNull()
            Me(Me.tablePONTO_Vazio.COD_FUNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORANull() As Boolean
            Return Me.IsNull(Me.tablePONTO_Vazio.HORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORANull()
            Me(Me.tablePONTO_Vazio.HORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tablePONTO_Vazio.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tablePONTO_Vazio.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLAGNull() As Boolean
            Return Me.IsNull(Me.tablePONTO_Vazio.FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLAGNull()
            Me(Me.tablePONTO_Vazio.FLAGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_CARGARow
        Inherits Global.System.Data.DataRow
        
        Private tableRES_CARGA As RES_CARGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRES_CARGA = CType(Me.Table,RES_CARGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.COD_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OBRA' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_FORN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.COD_FORNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FORN' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.COD_FORNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQUENCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.SEQUENCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQUENCIA' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.SEQUENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.NOME_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.NOME_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_PROP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.COD_PROPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_PROP' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.COD_PROPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.COD_LOCADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_CA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.HORAINI_CAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_CA' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.HORAINI_CAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF_MOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.CPF_MOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF_MOT' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.CPF_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.COD_MOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_MOT' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTORISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.MOTORISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOTORISTA' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.MOTORISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO' in table 'RES_CARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ_ID() As String
            Get
                Return CType(Me(Me.tableRES_CARGA.SEQ_IDColumn),String)
            End Get
            Set
                Me(Me.tableRES_CARGA.SEQ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tableRES_CARGA.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OBRANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.COD_OBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OBRANull()
            Me(Me.tableRES_CARGA.COD_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_FORNNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.COD_FORNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_FORNNull()
            Me(Me.tableRES_CARGA.COD_FORNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQUENCIANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.SEQUENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQUENCIANull()
            Me(Me.tableRES_CARGA.SEQUENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.NOME_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_JAZNull()
            Me(Me.tableRES_CARGA.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_PROPNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.COD_PROPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_PROPNull()
            Me(Me.tableRES_CARGA.COD_PROPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_LOCADONull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.COD_LOCADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_LOCADONull()
            Me(Me.tableRES_CARGA.COD_LOCADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAINI_CANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.HORAINI_CAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAINI_CANull()
            Me(Me.tableRES_CARGA.HORAINI_CAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
            Me(Me.tableRES_CARGA.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tableRES_CARGA.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_USUNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.COD_USUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_USUNull()
            Me(Me.tableRES_CARGA.COD_USUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.VOLUMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMENull()
            Me(Me.tableRES_CARGA.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPF_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.CPF_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPF_MOTNull()
            Me(Me.tableRES_CARGA.CPF_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.COD_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_MOTNull()
            Me(Me.tableRES_CARGA.COD_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tableRES_CARGA.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTORISTANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.MOTORISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTORISTANull()
            Me(Me.tableRES_CARGA.MOTORISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA.TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPONull()
            Me(Me.tableRES_CARGA.TIPOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RES_CARGA_TEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableRES_CARGA_TEMP As RES_CARGA_TEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRES_CARGA_TEMP = CType(Me.Table,RES_CARGA_TEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.COD_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OBRA' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_FORN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.COD_FORNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FORN' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.COD_FORNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQUENCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.SEQUENCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQUENCIA' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.SEQUENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.NOME_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.NOME_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_PROP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.COD_PROPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_PROP' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.COD_PROPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.COD_LOCADOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
