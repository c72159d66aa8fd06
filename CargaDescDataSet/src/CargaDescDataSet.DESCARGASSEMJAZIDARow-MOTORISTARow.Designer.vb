Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class DESCARGASSEMJAZIDARow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOME_JAZ() As String
            Get
                Try
                    Return CType(Me(Me.tableDESCARGASSEMJAZIDA.NOME_JAZColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'DESCARGASSEMJAZIDA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDESCARGASSEMJAZIDA.NOME_JAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.DATAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDATANull()
            Me(Me.tableDESCARGASSEMJAZIDA.DATAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOME_OBRANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.NOME_OBRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOME_OBRANull()
            Me(Me.tableDESCARGASSEMJAZIDA.NOME_OBRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSEQUENCIANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.SEQUENCIAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSEQUENCIANull()
            Me(Me.tableDESCARGASSEMJAZIDA.SEQUENCIAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_PROPNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.COD_PROPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_PROPNull()
            Me(Me.tableDESCARGASSEMJAZIDA.COD_PROPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_LOCADONull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.COD_LOCADOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_LOCADONull()
            Me(Me.tableDESCARGASSEMJAZIDA.COD_LOCADOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_RUANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.COD_RUAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_RUANull()
            Me(Me.tableDESCARGASSEMJAZIDA.COD_RUAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEST_REFNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.EST_REFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEST_REFNull()
            Me(Me.tableDESCARGASSEMJAZIDA.EST_REFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEST_DESCARNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.EST_DESCARColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEST_DESCARNull()
            Me(Me.tableDESCARGASSEMJAZIDA.EST_DESCARColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAMADANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.CAMADAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAMADANull()
            Me(Me.tableDESCARGASSEMJAZIDA.CAMADAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.MATERIALColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMATERIALNull()
            Me(Me.tableDESCARGASSEMJAZIDA.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDMNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.DMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDMNull()
            Me(Me.tableDESCARGASSEMJAZIDA.DMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVFRETENull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.VFRETEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVFRETENull()
            Me(Me.tableDESCARGASSEMJAZIDA.VFRETEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTOT_FRETENull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.TOT_FRETEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTOT_FRETENull()
            Me(Me.tableDESCARGASSEMJAZIDA.TOT_FRETEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.OBSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOBSNull()
            Me(Me.tableDESCARGASSEMJAZIDA.OBSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_USUNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.COD_USUColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_USUNull()
            Me(Me.tableDESCARGASSEMJAZIDA.COD_USUColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDIST_MINNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.DIST_MINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDIST_MINNull()
            Me(Me.tableDESCARGASSEMJAZIDA.DIST_MINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHORAINI_DENull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.HORAINI_DEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHORAINI_DENull()
            Me(Me.tableDESCARGASSEMJAZIDA.HORAINI_DEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHORAFIM_DENull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.HORAFIM_DEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHORAFIM_DENull()
            Me(Me.tableDESCARGASSEMJAZIDA.HORAFIM_DEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.VOLUMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVOLUMENull()
            Me(Me.tableDESCARGASSEMJAZIDA.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDM_FIXONull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.DM_FIXOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDM_FIXONull()
            Me(Me.tableDESCARGASSEMJAZIDA.DM_FIXOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNUM_CAMADANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.NUM_CAMADAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNUM_CAMADANull()
            Me(Me.tableDESCARGASSEMJAZIDA.NUM_CAMADAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCPF_MOTNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.CPF_MOTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCPF_MOTNull()
            Me(Me.tableDESCARGASSEMJAZIDA.CPF_MOTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_MOTNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.COD_MOTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_MOTNull()
            Me(Me.tableDESCARGASSEMJAZIDA.COD_MOTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.PLACAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPLACANull()
            Me(Me.tableDESCARGASSEMJAZIDA.PLACAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMOTORISTANull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.MOTORISTAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMOTORISTANull()
            Me(Me.tableDESCARGASSEMJAZIDA.MOTORISTAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.TIPOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTIPONull()
            Me(Me.tableDESCARGASSEMJAZIDA.TIPOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDIST_REALNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.DIST_REALColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDIST_REALNull()
            Me(Me.tableDESCARGASSEMJAZIDA.DIST_REALColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSEQ_IDNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.SEQ_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSEQ_IDNull()
            Me(Me.tableDESCARGASSEMJAZIDA.SEQ_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableDESCARGASSEMJAZIDA.NOME_JAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOME_JAZNull()
            Me(Me.tableDESCARGASSEMJAZIDA.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CAMADARow
        Inherits Global.System.Data.DataRow

        Private tableCAMADA As CAMADADataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCAMADA = CType(Me.Table, CAMADADataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAMADA() As String
            Get
                Return CType(Me(Me.tableCAMADA.CAMADAColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableCAMADA.CAMADAColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class JAZ_OBRARow
        Inherits Global.System.Data.DataRow

        Private tableJAZ_OBRA As JAZ_OBRADataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJAZ_OBRA = CType(Me.Table, JAZ_OBRADataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COD_OBRA() As String
            Get
                Return CType(Me(Me.tableJAZ_OBRA.COD_OBRAColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableJAZ_OBRA.COD_OBRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOME_JAZ() As String
            Get
                Return CType(Me(Me.tableJAZ_OBRA.NOME_JAZColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableJAZ_OBRA.NOME_JAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DM() As Double
            Get
                Try
                    Return CType(Me(Me.tableJAZ_OBRA.DMColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM' in table 'JAZ_OBRA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableJAZ_OBRA.DMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EST_REF() As String
            Get
                Try
                    Return CType(Me(Me.tableJAZ_OBRA.EST_REFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_REF' in table 'JAZ_OBRA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJAZ_OBRA.EST_REFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SEMCARGA() As String
            Get
                Try
                    Return CType(Me(Me.tableJAZ_OBRA.SEMCARGAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEMCARGA' in table 'JAZ_OBRA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJAZ_OBRA.SEMCARGAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDMNull() As Boolean
            Return Me.IsNull(Me.tableJAZ_OBRA.DMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDMNull()
            Me(Me.tableJAZ_OBRA.DMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEST_REFNull() As Boolean
            Return Me.IsNull(Me.tableJAZ_OBRA.EST_REFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEST_REFNull()
            Me(Me.tableJAZ_OBRA.EST_REFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSEMCARGANull() As Boolean
            Return Me.IsNull(Me.tableJAZ_OBRA.SEMCARGAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSEMCARGANull()
            Me(Me.tableJAZ_OBRA.SEMCARGAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class JAZIDARow
        Inherits Global.System.Data.DataRow

        Private tableJAZIDA As JAZIDADataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJAZIDA = CType(Me.Table, JAZIDADataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOME_JAZ() As String
            Get
                Try
                    Return CType(Me(Me.tableJAZIDA.NOME_JAZColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_JAZ' in table 'JAZIDA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJAZIDA.NOME_JAZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COD_FORN() As String
            Get
                Try
                    Return CType(Me(Me.tableJAZIDA.COD_FORNColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FORN' in table 'JAZIDA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJAZIDA.COD_FORNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableJAZIDA.NOME_JAZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOME_JAZNull()
            Me(Me.tableJAZIDA.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOD_FORNNull() As Boolean
            Return Me.IsNull(Me.tableJAZIDA.COD_FORNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOD_FORNNull()
            Me(Me.tableJAZIDA.COD_FORNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MATERIALRow
        Inherits Global.System.Data.DataRow

        Private tableMATERIAL As MATERIALDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMATERIAL = CType(Me.Table, MATERIALDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MATERIAL() As String
            Get
                Return CType(Me(Me.tableMATERIAL.MATERIALColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableMATERIAL.MATERIALColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COD_OBRA() As String
            Get
                Return CType(Me(Me.tableMATERIAL.COD_OBRAColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableMATERIAL.COD_OBRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VALOR_KM() As String
            Get
                Try
                    Return CType(Me(Me.tableMATERIAL.VALOR_KMColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR_KM' in table 'MATERIAL' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMATERIAL.VALOR_KMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VALOR_FIXO() As String
            Get
                Try
                    Return CType(Me(Me.tableMATERIAL.VALOR_FIXOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR_FIXO' in table 'MATERIAL' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMATERIAL.VALOR_FIXOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CALC_ESTAC() As String
            Get
                Try
                    Return CType(Me(Me.tableMATERIAL.CALC_ESTACColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_ESTAC' in table 'MATERIAL' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMATERIAL.CALC_ESTACColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVALOR_KMNull() As Boolean
            Return Me.IsNull(Me.tableMATERIAL.VALOR_KMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVALOR_KMNull()
            Me(Me.tableMATERIAL.VALOR_KMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVALOR_FIXONull() As Boolean
            Return Me.IsNull(Me.tableMATERIAL.VALOR_FIXOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVALOR_FIXONull()
            Me(Me.tableMATERIAL.VALOR_FIXOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCALC_ESTACNull() As Boolean
            Return Me.IsNull(Me.tableMATERIAL.CALC_ESTACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCALC_ESTACNull()
            Me(Me.tableMATERIAL.CALC_ESTACColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class MOTORISTARow
        Inherits Global.System.Data.DataRow

        Private tableMOTORISTA As MOTORISTADataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOTORISTA = CType(Me.Table, MOTORISTADataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COD_MOT() As Integer
            Get
                Return CType(Me(Me.tableMOTORISTA.COD_MOTColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMOTORISTA.COD_MOTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOME() As String
            Get
                Try
                    Return CType(Me(Me.tableMOTORISTA.NOMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME' in table 'MOTORISTA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMOTORISTA.NOMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CPF() As String
            Get
                Try
                    Return CType(Me(Me.tableMOTORISTA.CPFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF' in table 'MOTORISTA' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMOTORISTA.CPFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOMENull() As Boolean
            Return Me.IsNull(Me.tableMOTORISTA.NOMEColumn)
        End Function

    End Class

End Class
