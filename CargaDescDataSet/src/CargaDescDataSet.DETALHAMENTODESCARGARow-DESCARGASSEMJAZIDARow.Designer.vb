Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DETALHAMENTODESCARGARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_MOTNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.COD_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_MOTNull()
            Me(Me.tableDETALHAMENTODESCARGA.COD_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_RUANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.COD_RUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_RUANull()
            Me(Me.tableDETALHAMENTODESCARGA.COD_RUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_REFNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.EST_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_REFNull()
            Me(Me.tableDETALHAMENTODESCARGA.EST_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_DESCARNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.EST_DESCARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_DESCARNull()
            Me(Me.tableDETALHAMENTODESCARGA.EST_DESCARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAMADANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.CAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAMADANull()
            Me(Me.tableDETALHAMENTODESCARGA.CAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_CAMADANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.NUM_CAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_CAMADANull()
            Me(Me.tableDETALHAMENTODESCARGA.NUM_CAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
            Me(Me.tableDETALHAMENTODESCARGA.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.VOLUMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMENull()
            Me(Me.tableDETALHAMENTODESCARGA.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDM_FIXONull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.DM_FIXOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDM_FIXONull()
            Me(Me.tableDETALHAMENTODESCARGA.DM_FIXOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.DMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMNull()
            Me(Me.tableDETALHAMENTODESCARGA.DMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIST_MINNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.DIST_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIST_MINNull()
            Me(Me.tableDETALHAMENTODESCARGA.DIST_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIST_REALNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.DIST_REALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIST_REALNull()
            Me(Me.tableDETALHAMENTODESCARGA.DIST_REALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVFRETENull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.VFRETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVFRETENull()
            Me(Me.tableDETALHAMENTODESCARGA.VFRETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOT_FRETENull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.TOT_FRETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOT_FRETENull()
            Me(Me.tableDETALHAMENTODESCARGA.TOT_FRETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tableDETALHAMENTODESCARGA.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQUENCIANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.SEQUENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQUENCIANull()
            Me(Me.tableDETALHAMENTODESCARGA.SEQUENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_USUNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTODESCARGA.COD_USUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_USUNull()
            Me(Me.tableDETALHAMENTODESCARGA.COD_USUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DESCARGASSEMJAZIDARow
        Inherits Global.System.Data.DataRow
        
        Private tableDESCARGASSEMJAZIDA As DESCARGASSEMJAZIDADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDESCARGASSEMJAZIDA = CType(Me.Table,DESCARGASSEMJAZIDADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.NOME_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_OBRA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.NOME_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQUENCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.SEQUENCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQUENCIA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.SEQUENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_PROP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.COD_PROPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_PROP' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.COD_PROPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.COD_LOCADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_RUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.COD_RUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_RUA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.COD_RUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.EST_REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_REF' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.EST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_DESCAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.EST_DESCARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_DESCAR' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.EST_DESCARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.CAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMADA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.CAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.DMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.DMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VFRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.VFRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VFRETE' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.VFRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOT_FRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.TOT_FRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOT_FRETE' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.TOT_FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.DIST_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_MIN' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.DIST_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.HORAINI_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_DE' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.HORAINI_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAFIM_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.HORAFIM_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAFIM_DE' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.HORAFIM_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM_FIXO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.DM_FIXOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM_FIXO' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.DM_FIXOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_CAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.NUM_CAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_CAMADA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.NUM_CAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF_MOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.CPF_MOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF_MOT' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.CPF_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.COD_MOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_MOT' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTORISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.MOTORISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOTORISTA' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.MOTORISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_REAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.DIST_REALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_REAL' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.DIST_REALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.SEQ_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQ_ID' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCARGASSEMJAZIDA.SEQ_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
