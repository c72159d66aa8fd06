Option Strict Off
Option Explicit On


Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RES_CARGA_TEMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_CA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.HORAINI_CAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_CA' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.HORAINI_CAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF_MOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.CPF_MOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF_MOT' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.CPF_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.COD_MOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_MOT' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTORISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.MOTORISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOTORISTA' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.MOTORISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_TEMP.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO' in table 'RES_CARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ_ID() As String
            Get
                Return CType(Me(Me.tableRES_CARGA_TEMP.SEQ_IDColumn),String)
            End Get
            Set
                Me(Me.tableRES_CARGA_TEMP.SEQ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tableRES_CARGA_TEMP.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OBRANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.COD_OBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OBRANull()
            Me(Me.tableRES_CARGA_TEMP.COD_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_FORNNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.COD_FORNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_FORNNull()
            Me(Me.tableRES_CARGA_TEMP.COD_FORNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQUENCIANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.SEQUENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQUENCIANull()
            Me(Me.tableRES_CARGA_TEMP.SEQUENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.NOME_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_JAZNull()
            Me(Me.tableRES_CARGA_TEMP.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_PROPNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.COD_PROPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_PROPNull()
            Me(Me.tableRES_CARGA_TEMP.COD_PROPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_LOCADONull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.COD_LOCADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_LOCADONull()
            Me(Me.tableRES_CARGA_TEMP.COD_LOCADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAINI_CANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.HORAINI_CAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAINI_CANull()
            Me(Me.tableRES_CARGA_TEMP.HORAINI_CAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
            Me(Me.tableRES_CARGA_TEMP.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tableRES_CARGA_TEMP.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_USUNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.COD_USUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_USUNull()
            Me(Me.tableRES_CARGA_TEMP.COD_USUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.VOLUMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMENull()
            Me(Me.tableRES_CARGA_TEMP.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPF_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.CPF_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPF_MOTNull()
            Me(Me.tableRES_CARGA_TEMP.CPF_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.COD_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_MOTNull()
            Me(Me.tableRES_CARGA_TEMP.COD_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tableRES_CARGA_TEMP.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTORISTANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.MOTORISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTORISTANull()
            Me(Me.tableRES_CARGA_TEMP.MOTORISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_TEMP.TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPONull()
            Me(Me.tableRES_CARGA_TEMP.TIPOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RES_CARGA_VazioRow
        Inherits Global.System.Data.DataRow
        
        Private tableRES_CARGA_Vazio As RES_CARGA_VazioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRES_CARGA_Vazio = CType(Me.Table,RES_CARGA_VazioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.COD_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OBRA' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_FORN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.COD_FORNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FORN' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.COD_FORNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQUENCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.SEQUENCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQUENCIA' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.SEQUENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.NOME_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.NOME_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_PROP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.COD_PROPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_PROP' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.COD_PROPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.COD_LOCADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_CA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.HORAINI_CAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_CA' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.HORAINI_CAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF_MOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.CPF_MOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF_MOT' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.CPF_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.COD_MOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_MOT' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTORISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.MOTORISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOTORISTA' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.MOTORISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_CARGA_Vazio.SEQ_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQ_ID' in table 'RES_CARGA_Vazio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_CARGA_Vazio.SEQ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tableRES_CARGA_Vazio.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OBRANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.COD_OBRAColumn)
        End Function
        
    End Class
    
End Class
