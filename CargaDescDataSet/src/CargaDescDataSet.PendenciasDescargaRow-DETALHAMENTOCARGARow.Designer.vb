Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PendenciasDescargaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablePendenciasDescarga.NOME_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'PendenciasDescarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePendenciasDescarga.NOME_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePendenciasDescarga.HORAINI_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_DE' in table 'PendenciasDescarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePendenciasDescarga.HORAINI_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePendenciasDescarga.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'PendenciasDescarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePendenciasDescarga.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePendenciasDescarga.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'PendenciasDescarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePendenciasDescarga.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePendenciasDescarga.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'PendenciasDescarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePendenciasDescarga.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePendenciasDescarga.COD_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OBRA' in table 'PendenciasDescarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePendenciasDescarga.COD_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tablePendenciasDescarga.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tablePendenciasDescarga.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tablePendenciasDescarga.NOME_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_JAZNull()
            Me(Me.tablePendenciasDescarga.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAINI_DENull() As Boolean
            Return Me.IsNull(Me.tablePendenciasDescarga.HORAINI_DEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAINI_DENull()
            Me(Me.tablePendenciasDescarga.HORAINI_DEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tablePendenciasDescarga.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
            Me(Me.tablePendenciasDescarga.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tablePendenciasDescarga.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tablePendenciasDescarga.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tablePendenciasDescarga.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tablePendenciasDescarga.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OBRANull() As Boolean
            Return Me.IsNull(Me.tablePendenciasDescarga.COD_OBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OBRANull()
            Me(Me.tablePendenciasDescarga.COD_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PLACASRow
        Inherits Global.System.Data.DataRow
        
        Private tablePLACAS As PLACASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePLACAS = CType(Me.Table,PLACASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePLACAS.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'PLACAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLACAS.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tablePLACAS.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tablePLACAS.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PLACAS_PENDENCIASRow
        Inherits Global.System.Data.DataRow
        
        Private tablePLACAS_PENDENCIAS As PLACAS_PENDENCIASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePLACAS_PENDENCIAS = CType(Me.Table,PLACAS_PENDENCIASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePLACAS_PENDENCIAS.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'PLACAS_PENDENCIAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLACAS_PENDENCIAS.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tablePLACAS_PENDENCIAS.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tablePLACAS_PENDENCIAS.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DETALHAMENTOCARGARow
        Inherits Global.System.Data.DataRow
        
        Private tableDETALHAMENTOCARGA As DETALHAMENTOCARGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDETALHAMENTOCARGA = CType(Me.Table,DETALHAMENTOCARGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.SEQ_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQ_ID' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.SEQ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_OBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.NOME_OBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_OBRA' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.NOME_OBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_CA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.HORAINI_CAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_CA' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.HORAINI_CAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_FORN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.COD_FORNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FORN' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.COD_FORNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOME_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.NOME_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.NOME_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_PROP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.COD_PROPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_PROP' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.COD_PROPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.COD_LOCADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTORISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.MOTORISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOTORISTA' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.MOTORISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF_MOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.CPF_MOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF_MOT' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.CPF_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.COD_MOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_MOT' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQUENCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.SEQUENCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQUENCIA' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.SEQUENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALHAMENTOCARGA.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'DETALHAMENTOCARGA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALHAMENTOCARGA.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQ_IDNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.SEQ_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQ_IDNull()
            Me(Me.tableDETALHAMENTOCARGA.SEQ_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_OBRANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.NOME_OBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_OBRANull()
            Me(Me.tableDETALHAMENTOCARGA.NOME_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tableDETALHAMENTOCARGA.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAINI_CANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.HORAINI_CAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAINI_CANull()
            Me(Me.tableDETALHAMENTOCARGA.HORAINI_CAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_FORNNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.COD_FORNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_FORNNull()
            Me(Me.tableDETALHAMENTOCARGA.COD_FORNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.NOME_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_JAZNull()
            Me(Me.tableDETALHAMENTOCARGA.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
            Me(Me.tableDETALHAMENTOCARGA.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.VOLUMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMENull()
            Me(Me.tableDETALHAMENTOCARGA.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tableDETALHAMENTOCARGA.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_PROPNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.COD_PROPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_PROPNull()
            Me(Me.tableDETALHAMENTOCARGA.COD_PROPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_LOCADONull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.COD_LOCADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_LOCADONull()
            Me(Me.tableDETALHAMENTOCARGA.COD_LOCADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTORISTANull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.MOTORISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTORISTANull()
            Me(Me.tableDETALHAMENTOCARGA.MOTORISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPF_MOTNull() As Boolean
            Return Me.IsNull(Me.tableDETALHAMENTOCARGA.CPF_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPF_MOTNull()
            Me(Me.tableDETALHAMENTOCARGA.CPF_MOTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
