Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VEICULODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_MOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_MOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As VEICULORow
            Get
                Return CType(Me.Rows(index),VEICULORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVEICULORow(ByVal row As VEICULORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVEICULORow(ByVal PLACA As String, ByVal APELIDO As String, ByVal VOLUME As String, ByVal CPF As String, ByVal COD_PROP As String, ByVal COD_LOCADO As String, ByVal COD_MOT As String) As VEICULORow
            Dim rowVEICULORow As VEICULORow = CType(Me.NewRow,VEICULORow)
            Dim columnValuesArray() As Object = New Object() {PLACA, APELIDO, VOLUME, CPF, COD_PROP, COD_LOCADO, COD_MOT}
            rowVEICULORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVEICULORow)
            Return rowVEICULORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPLACA(ByVal PLACA As String) As VEICULORow
            Return CType(Me.Rows.Find(New Object() {PLACA}),VEICULORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VEICULODataTable = CType(MyBase.Clone,VEICULODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VEICULODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPLACA = MyBase.Columns("PLACA")
            Me.columnAPELIDO = MyBase.Columns("APELIDO")
            Me.columnVOLUME = MyBase.Columns("VOLUME")
            Me.columnCPF = MyBase.Columns("CPF")
            Me.columnCOD_PROP = MyBase.Columns("COD_PROP")
            Me.columnCOD_LOCADO = MyBase.Columns("COD_LOCADO")
            Me.columnCOD_MOT = MyBase.Columns("COD_MOT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPLACA = New Global.System.Data.DataColumn("PLACA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACA)
            Me.columnAPELIDO = New Global.System.Data.DataColumn("APELIDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPELIDO)
            Me.columnVOLUME = New Global.System.Data.DataColumn("VOLUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUME)
            Me.columnCPF = New Global.System.Data.DataColumn("CPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPF)
            Me.columnCOD_PROP = New Global.System.Data.DataColumn("COD_PROP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_PROP)
            Me.columnCOD_LOCADO = New Global.System.Data.DataColumn("COD_LOCADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_LOCADO)
            Me.columnCOD_MOT = New Global.System.Data.DataColumn("COD_MOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_MOT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPLACA}, true))
            Me.columnPLACA.AllowDBNull = false
            Me.columnPLACA.Unique = true
            Me.columnPLACA.MaxLength = 10
            Me.columnAPELIDO.MaxLength = 40
            Me.columnVOLUME.MaxLength = 10
            Me.columnCPF.MaxLength = 15
            Me.columnCOD_PROP.Caption = "CÓD. PROPRIETÁRIO"
            Me.columnCOD_PROP.MaxLength = 10
            Me.columnCOD_LOCADO.Caption = "CÓD. LOCADORA"
            Me.columnCOD_LOCADO.MaxLength = 10
            Me.columnCOD_MOT.Caption = "CÓD. MOTORISTA"
            Me.columnCOD_MOT.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVEICULORow() As VEICULORow
            Return CType(Me.NewRow,VEICULORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VEICULORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VEICULORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VEICULORowChangedEvent) Is Nothing) Then
                RaiseEvent VEICULORowChanged(Me, New VEICULORowChangeEvent(CType(e.Row,VEICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VEICULORowChangingEvent) Is Nothing) Then
                RaiseEvent VEICULORowChanging(Me, New VEICULORowChangeEvent(CType(e.Row,VEICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VEICULORowDeletedEvent) Is Nothing) Then
                RaiseEvent VEICULORowDeleted(Me, New VEICULORowChangeEvent(CType(e.Row,VEICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VEICULORowDeletingEvent) Is Nothing) Then
                RaiseEvent VEICULORowDeleting(Me, New VEICULORowChangeEvent(CType(e.Row,VEICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVEICULORow(ByVal row As VEICULORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CargaDescDataSet = New CargaDescDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VEICULODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RELDESCARGASPENDENTESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSEQ_ID As Global.System.Data.DataColumn
        
        Private columnNOME_OBRA As Global.System.Data.DataColumn
        
        Private columnDATA As Global.System.Data.DataColumn
        
        Private columnHORAINI_DE As Global.System.Data.DataColumn
        
        Private columnHORAFIM_DE As Global.System.Data.DataColumn
        
        Private columnNOME_JAZ As Global.System.Data.DataColumn
        
        Private columnCOD_FORN As Global.System.Data.DataColumn
        
        Private columnPLACA As Global.System.Data.DataColumn
        
        Private columnCOD_PROP As Global.System.Data.DataColumn
        
        Private columnCOD_LOCADO As Global.System.Data.DataColumn
        
        Private columnMOTORISTA As Global.System.Data.DataColumn
        
        Private columnCPF_MOT As Global.System.Data.DataColumn
        
        Private columnCOD_MOT As Global.System.Data.DataColumn
        
        Private columnCOD_RUA As Global.System.Data.DataColumn
        
        Private columnEST_REF As Global.System.Data.DataColumn
        
        Private columnEST_DESCAR As Global.System.Data.DataColumn
        
        Private columnCAMADA As Global.System.Data.DataColumn
        
        Private columnNUM_CAMADA As Global.System.Data.DataColumn
        
        Private columnMATERIAL As Global.System.Data.DataColumn
        
        Private columnVOLUME As Global.System.Data.DataColumn
        
        Private columnDM_FIXO As Global.System.Data.DataColumn
        
        Private columnDM As Global.System.Data.DataColumn
        
        Private columnDIST_MIN As Global.System.Data.DataColumn
        
        Private columnDIST_REAL As Global.System.Data.DataColumn
        
        Private columnVFRETE As Global.System.Data.DataColumn
        
        Private columnTOT_FRETE As Global.System.Data.DataColumn
        
        Private columnOBS As Global.System.Data.DataColumn
        
        Private columnSEQUENCIA As Global.System.Data.DataColumn
        
        Private columnCOD_USU As Global.System.Data.DataColumn
        
        Private columnCOD_OBRA As Global.System.Data.DataColumn
        
        Private columnNOME_RUA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RELDESCARGASPENDENTES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_OBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_OBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HORAINI_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHORAINI_DE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HORAFIM_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHORAFIM_DE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_JAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_JAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_FORNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_FORN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLACAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_PROPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_PROP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_LOCADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_LOCADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOTORISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTORISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPF_MOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPF_MOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_MOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_MOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_RUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_RUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EST_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EST_DESCARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_DESCAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAMADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_CAMADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_CAMADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOLUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DM_FIXOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDM_FIXO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIST_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIST_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIST_REALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIST_REAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VFRETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVFRETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOT_FRETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOT_FRETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQUENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQUENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_USUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_USU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_OBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_OBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_RUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_RUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RELDESCARGASPENDENTESRow
            Get
                Return CType(Me.Rows(index),RELDESCARGASPENDENTESRow)
            End Get
        End Property
        
        Public Event RELDESCARGASPENDENTESRowChanging As RELDESCARGASPENDENTESRowChangeEventHandler
        
        Public Event RELDESCARGASPENDENTESRowChanged As RELDESCARGASPENDENTESRowChangeEventHandler
        
        Public Event RELDESCARGASPENDENTESRowDeleting As RELDESCARGASPENDENTESRowChangeEventHandler
        
        Public Event RELDESCARGASPENDENTESRowDeleted As RELDESCARGASPENDENTESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRELDESCARGASPENDENTESRow(ByVal row As RELDESCARGASPENDENTESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRELDESCARGASPENDENTESRow( _
                    ByVal SEQ_ID As String,  _
                    ByVal NOME_OBRA As String,  _
                    ByVal DATA As Date,  _
                    ByVal HORAINI_DE As Date,  _
                    ByVal HORAFIM_DE As Date,  _
                    ByVal NOME_JAZ As String,  _
                    ByVal COD_FORN As String,  _
                    ByVal PLACA As String,  _
                    ByVal COD_PROP As String,  _
                    ByVal COD_LOCADO As String,  _
                    ByVal MOTORISTA As String,  _
                    ByVal CPF_MOT As String,  _
                    ByVal COD_MOT As Integer,  _
                    ByVal COD_RUA As String,  _
                    ByVal EST_REF As String,  _
                    ByVal EST_DESCAR As String,  _
                    ByVal CAMADA As String,  _
                    ByVal NUM_CAMADA As String,  _
                    ByVal MATERIAL As String,  _
                    ByVal VOLUME As String,  _
                    ByVal DM_FIXO As String,  _
                    ByVal DM As String,  _
                    ByVal DIST_MIN As String,  _
                    ByVal DIST_REAL As String,  _
                    ByVal VFRETE As Double,  _
                    ByVal TOT_FRETE As Double,  _
                    ByVal OBS As String,  _
                    ByVal SEQUENCIA As Integer,  _
                    ByVal COD_USU As String,  _
                    ByVal COD_OBRA As String,  _
                    ByVal NOME_RUA As String) As RELDESCARGASPENDENTESRow
            Dim rowRELDESCARGASPENDENTESRow As RELDESCARGASPENDENTESRow = CType(Me.NewRow,RELDESCARGASPENDENTESRow)
            Dim columnValuesArray() As Object = New Object() {SEQ_ID, NOME_OBRA, DATA, HORAINI_DE, HORAFIM_DE, NOME_JAZ, COD_FORN, PLACA, COD_PROP, COD_LOCADO, MOTORISTA, CPF_MOT, COD_MOT, COD_RUA, EST_REF, EST_DESCAR, CAMADA, NUM_CAMADA, MATERIAL, VOLUME, DM_FIXO, DM, DIST_MIN, DIST_REAL, VFRETE, TOT_FRETE, OBS, SEQUENCIA, COD_USU, COD_OBRA, NOME_RUA}
            rowRELDESCARGASPENDENTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRELDESCARGASPENDENTESRow)
            Return rowRELDESCARGASPENDENTESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RELDESCARGASPENDENTESDataTable = CType(MyBase.Clone,RELDESCARGASPENDENTESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RELDESCARGASPENDENTESDataTable()
        End Function
        
    End Class
    
End Class
