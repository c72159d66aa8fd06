Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RES_DESCARGARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OBRANull()
            Me(Me.tableRES_DESCARGA.COD_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_FORNNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.COD_FORNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_FORNNull()
            Me(Me.tableRES_DESCARGA.COD_FORNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQUENCIANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.SEQUENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQUENCIANull()
            Me(Me.tableRES_DESCARGA.SEQUENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.NOME_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_JAZNull()
            Me(Me.tableRES_DESCARGA.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_PROPNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.COD_PROPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_PROPNull()
            Me(Me.tableRES_DESCARGA.COD_PROPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_LOCADONull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.COD_LOCADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_LOCADONull()
            Me(Me.tableRES_DESCARGA.COD_LOCADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_RUANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.COD_RUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_RUANull()
            Me(Me.tableRES_DESCARGA.COD_RUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_REFNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.EST_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_REFNull()
            Me(Me.tableRES_DESCARGA.EST_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_DESCARNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.EST_DESCARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_DESCARNull()
            Me(Me.tableRES_DESCARGA.EST_DESCARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAMADANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.CAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAMADANull()
            Me(Me.tableRES_DESCARGA.CAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
            Me(Me.tableRES_DESCARGA.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.DMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMNull()
            Me(Me.tableRES_DESCARGA.DMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVFRETENull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.VFRETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVFRETENull()
            Me(Me.tableRES_DESCARGA.VFRETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOT_FRETENull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.TOT_FRETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOT_FRETENull()
            Me(Me.tableRES_DESCARGA.TOT_FRETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tableRES_DESCARGA.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_USUNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.COD_USUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_USUNull()
            Me(Me.tableRES_DESCARGA.COD_USUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIST_MINNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.DIST_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIST_MINNull()
            Me(Me.tableRES_DESCARGA.DIST_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAINI_DENull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.HORAINI_DEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAINI_DENull()
            Me(Me.tableRES_DESCARGA.HORAINI_DEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAFIM_DENull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.HORAFIM_DEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAFIM_DENull()
            Me(Me.tableRES_DESCARGA.HORAFIM_DEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.VOLUMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMENull()
            Me(Me.tableRES_DESCARGA.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDM_FIXONull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.DM_FIXOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDM_FIXONull()
            Me(Me.tableRES_DESCARGA.DM_FIXOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_CAMADANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.NUM_CAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_CAMADANull()
            Me(Me.tableRES_DESCARGA.NUM_CAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPF_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.CPF_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPF_MOTNull()
            Me(Me.tableRES_DESCARGA.CPF_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_MOTNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.COD_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_MOTNull()
            Me(Me.tableRES_DESCARGA.COD_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tableRES_DESCARGA.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTORISTANull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.MOTORISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTORISTANull()
            Me(Me.tableRES_DESCARGA.MOTORISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPONull()
            Me(Me.tableRES_DESCARGA.TIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIST_REALNull() As Boolean
            Return Me.IsNull(Me.tableRES_DESCARGA.DIST_REALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIST_REALNull()
            Me(Me.tableRES_DESCARGA.DIST_REALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RES_DESCARGA_TEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableRES_DESCARGA_TEMP As RES_DESCARGA_TEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRES_DESCARGA_TEMP = CType(Me.Table,RES_DESCARGA_TEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.COD_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OBRA' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_FORN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.COD_FORNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FORN' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.COD_FORNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQUENCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.SEQUENCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQUENCIA' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.SEQUENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.NOME_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.NOME_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_PROP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.COD_PROPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_PROP' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.COD_PROPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.COD_LOCADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_RUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.COD_RUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_RUA' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.COD_RUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.EST_REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_REF' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.EST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_DESCAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.EST_DESCARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_DESCAR' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.EST_DESCARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.CAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMADA' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.CAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.DMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.DMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VFRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.VFRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VFRETE' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.VFRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOT_FRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.TOT_FRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOT_FRETE' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.TOT_FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.DIST_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_MIN' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.DIST_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.HORAINI_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_DE' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.HORAINI_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAFIM_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.HORAFIM_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAFIM_DE' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.HORAFIM_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM_FIXO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRES_DESCARGA_TEMP.DM_FIXOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM_FIXO' in table 'RES_DESCARGA_TEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRES_DESCARGA_TEMP.DM_FIXOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
