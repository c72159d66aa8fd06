Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RES_CARGA_VazioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OBRANull()
                Me(Me.tableRES_CARGA_Vazio.COD_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_FORNNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.COD_FORNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_FORNNull()
                Me(Me.tableRES_CARGA_Vazio.COD_FORNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQUENCIANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.SEQUENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQUENCIANull()
                Me(Me.tableRES_CARGA_Vazio.SEQUENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.NOME_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_JAZNull()
                Me(Me.tableRES_CARGA_Vazio.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_PROPNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.COD_PROPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_PROPNull()
                Me(Me.tableRES_CARGA_Vazio.COD_PROPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_LOCADONull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.COD_LOCADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_LOCADONull()
                Me(Me.tableRES_CARGA_Vazio.COD_LOCADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAINI_CANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.HORAINI_CAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAINI_CANull()
                Me(Me.tableRES_CARGA_Vazio.HORAINI_CAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
                Me(Me.tableRES_CARGA_Vazio.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
                Me(Me.tableRES_CARGA_Vazio.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_USUNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.COD_USUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_USUNull()
                Me(Me.tableRES_CARGA_Vazio.COD_USUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.VOLUMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMENull()
                Me(Me.tableRES_CARGA_Vazio.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPF_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.CPF_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPF_MOTNull()
                Me(Me.tableRES_CARGA_Vazio.CPF_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.COD_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_MOTNull()
                Me(Me.tableRES_CARGA_Vazio.COD_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
                Me(Me.tableRES_CARGA_Vazio.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTORISTANull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.MOTORISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTORISTANull()
                Me(Me.tableRES_CARGA_Vazio.MOTORISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPONull()
                Me(Me.tableRES_CARGA_Vazio.TIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQ_IDNull() As Boolean
            Return Me.IsNull(Me.tableRES_CARGA_Vazio.SEQ_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQ_IDNull()
                Me(Me.tableRES_CARGA_Vazio.SEQ_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RES_DESCARGARow
        Inherits Global.System.Data.DataRow
        
        Private tableRES_DESCARGA As RES_DESCARGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRES_DESCARGA = CType(Me.Table,RES_DESCARGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.COD_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OBRA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_FORN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.COD_FORNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FORN' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.COD_FORNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQUENCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.SEQUENCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQUENCIA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.SEQUENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.NOME_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.NOME_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_PROP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.COD_PROPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_PROP' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.COD_PROPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.COD_LOCADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_RUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.COD_RUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_RUA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.COD_RUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.EST_REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_REF' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.EST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_DESCAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.EST_DESCARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_DESCAR' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.EST_DESCARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.CAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMADA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.CAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.DMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.DMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VFRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.VFRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VFRETE' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.VFRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOT_FRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.TOT_FRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOT_FRETE' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.TOT_FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.DIST_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_MIN' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.DIST_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.HORAINI_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_DE' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.HORAINI_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAFIM_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.HORAFIM_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAFIM_DE' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.HORAFIM_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM_FIXO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.DM_FIXOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM_FIXO' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.DM_FIXOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_CAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.NUM_CAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_CAMADA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.NUM_CAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF_MOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.CPF_MOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF_MOT' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.CPF_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.COD_MOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_MOT' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTORISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.MOTORISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOTORISTA' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.MOTORISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_REAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA.DIST_REALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_REAL' in table 'RES_DESCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA.DIST_REALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ_ID() As String
            Get
                Return CType(Me(Me.tableRES_DESCARGA.SEQ_IDColumn),String)
            End Get
            Set
                Me(Me.tableRES_DESCARGA.SEQ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
                Me(Me.tableRES_DESCARGA.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OBRANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.COD_OBRAColumn)
        End Function
        
    End Class
    
End Class
