Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RES_CARGA_TEMPDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnCOD_OBRA = New Global.System.Data.DataColumn("COD_OBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_OBRA)
            Me.columnCOD_FORN = New Global.System.Data.DataColumn("COD_FORN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_FORN)
            Me.columnSEQUENCIA = New Global.System.Data.DataColumn("SEQUENCIA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQUENCIA)
            Me.columnNOME_JAZ = New Global.System.Data.DataColumn("NOME_JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_JAZ)
            Me.columnCOD_PROP = New Global.System.Data.DataColumn("COD_PROP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_PROP)
            Me.columnCOD_LOCADO = New Global.System.Data.DataColumn("COD_LOCADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_LOCADO)
            Me.columnHORAINI_CA = New Global.System.Data.DataColumn("HORAINI_CA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORAINI_CA)
            Me.columnMATERIAL = New Global.System.Data.DataColumn("MATERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATERIAL)
            Me.columnOBS = New Global.System.Data.DataColumn("OBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS)
            Me.columnCOD_USU = New Global.System.Data.DataColumn("COD_USU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_USU)
            Me.columnVOLUME = New Global.System.Data.DataColumn("VOLUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUME)
            Me.columnCPF_MOT = New Global.System.Data.DataColumn("CPF_MOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPF_MOT)
            Me.columnCOD_MOT = New Global.System.Data.DataColumn("COD_MOT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_MOT)
            Me.columnPLACA = New Global.System.Data.DataColumn("PLACA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACA)
            Me.columnMOTORISTA = New Global.System.Data.DataColumn("MOTORISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTORISTA)
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnSEQ_ID = New Global.System.Data.DataColumn("SEQ_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSEQ_ID}, true))
            Me.columnCOD_OBRA.MaxLength = 10
            Me.columnCOD_FORN.MaxLength = 10
            Me.columnNOME_JAZ.MaxLength = 50
            Me.columnCOD_PROP.MaxLength = 10
            Me.columnCOD_LOCADO.MaxLength = 10
            Me.columnMATERIAL.MaxLength = 40
            Me.columnOBS.MaxLength = 50
            Me.columnCOD_USU.MaxLength = 10
            Me.columnVOLUME.MaxLength = 5
            Me.columnCPF_MOT.MaxLength = 15
            Me.columnPLACA.MaxLength = 10
            Me.columnMOTORISTA.MaxLength = 50
            Me.columnTIPO.MaxLength = 1
            Me.columnSEQ_ID.AllowDBNull = false
            Me.columnSEQ_ID.Unique = true
            Me.columnSEQ_ID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRES_CARGA_TEMPRow() As RES_CARGA_TEMPRow
            Return CType(Me.NewRow,RES_CARGA_TEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RES_CARGA_TEMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RES_CARGA_TEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RES_CARGA_TEMPRowChangedEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_TEMPRowChanged(Me, New RES_CARGA_TEMPRowChangeEvent(CType(e.Row,RES_CARGA_TEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RES_CARGA_TEMPRowChangingEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_TEMPRowChanging(Me, New RES_CARGA_TEMPRowChangeEvent(CType(e.Row,RES_CARGA_TEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RES_CARGA_TEMPRowDeletedEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_TEMPRowDeleted(Me, New RES_CARGA_TEMPRowChangeEvent(CType(e.Row,RES_CARGA_TEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RES_CARGA_TEMPRowDeletingEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_TEMPRowDeleting(Me, New RES_CARGA_TEMPRowChangeEvent(CType(e.Row,RES_CARGA_TEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRES_CARGA_TEMPRow(ByVal row As RES_CARGA_TEMPRow)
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
            attribute2.FixedValue = "RES_CARGA_TEMPDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RES_CARGA_VazioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDATA As Global.System.Data.DataColumn
        
        Private columnCOD_OBRA As Global.System.Data.DataColumn
        
        Private columnCOD_FORN As Global.System.Data.DataColumn
        
        Private columnSEQUENCIA As Global.System.Data.DataColumn
        
        Private columnNOME_JAZ As Global.System.Data.DataColumn
        
        Private columnCOD_PROP As Global.System.Data.DataColumn
        
        Private columnCOD_LOCADO As Global.System.Data.DataColumn
        
        Private columnHORAINI_CA As Global.System.Data.DataColumn
        
        Private columnMATERIAL As Global.System.Data.DataColumn
        
        Private columnOBS As Global.System.Data.DataColumn
        
        Private columnCOD_USU As Global.System.Data.DataColumn
        
        Private columnVOLUME As Global.System.Data.DataColumn
        
        Private columnCPF_MOT As Global.System.Data.DataColumn
        
        Private columnCOD_MOT As Global.System.Data.DataColumn
        
        Private columnPLACA As Global.System.Data.DataColumn
        
        Private columnMOTORISTA As Global.System.Data.DataColumn
        
        Private columnTIPO As Global.System.Data.DataColumn
        
        Private columnSEQ_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RES_CARGA_Vazio"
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
        Public ReadOnly Property DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_OBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_OBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_FORNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_FORN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQUENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQUENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_JAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_JAZ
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
        Public ReadOnly Property HORAINI_CAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHORAINI_CA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_USUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_USU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOLUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUME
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
        Public ReadOnly Property PLACAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOTORISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTORISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RES_CARGA_VazioRow
            Get
                Return CType(Me.Rows(index),RES_CARGA_VazioRow)
            End Get
        End Property
        
        Public Event RES_CARGA_VazioRowChanging As RES_CARGA_VazioRowChangeEventHandler
        
        Public Event RES_CARGA_VazioRowChanged As RES_CARGA_VazioRowChangeEventHandler
        
        Public Event RES_CARGA_VazioRowDeleting As RES_CARGA_VazioRowChangeEventHandler
        
        Public Event RES_CARGA_VazioRowDeleted As RES_CARGA_VazioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRES_CARGA_VazioRow(ByVal row As RES_CARGA_VazioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRES_CARGA_VazioRow( _
                    ByVal DATA As Date,  _
                    ByVal COD_OBRA As String,  _
                    ByVal COD_FORN As String,  _
                    ByVal SEQUENCIA As Integer,  _
                    ByVal NOME_JAZ As String,  _
                    ByVal COD_PROP As String,  _
                    ByVal COD_LOCADO As String,  _
                    ByVal HORAINI_CA As Date,  _
                    ByVal MATERIAL As String,  _
                    ByVal OBS As String,  _
                    ByVal COD_USU As String,  _
                    ByVal VOLUME As String,  _
                    ByVal CPF_MOT As String,  _
                    ByVal COD_MOT As Integer,  _
                    ByVal PLACA As String,  _
                    ByVal MOTORISTA As String,  _
                    ByVal TIPO As String,  _
                    ByVal SEQ_ID As String) As RES_CARGA_VazioRow
            Dim rowRES_CARGA_VazioRow As RES_CARGA_VazioRow = CType(Me.NewRow,RES_CARGA_VazioRow)
            rowRES_CARGA_VazioRow.ItemArray = New Object() {DATA, COD_OBRA, COD_FORN, SEQUENCIA, NOME_JAZ, COD_PROP, COD_LOCADO, HORAINI_CA, MATERIAL, OBS, COD_USU, VOLUME, CPF_MOT, COD_MOT, PLACA, MOTORISTA, TIPO, SEQ_ID}
            Me.Rows.Add(rowRES_CARGA_VazioRow)
            Return rowRES_CARGA_VazioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RES_CARGA_VazioDataTable = CType(MyBase.Clone,RES_CARGA_VazioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RES_CARGA_VazioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDATA = MyBase.Columns("DATA")
            Me.columnCOD_OBRA = MyBase.Columns("COD_OBRA")
            Me.columnCOD_FORN = MyBase.Columns("COD_FORN")
            Me.columnSEQUENCIA = MyBase.Columns("SEQUENCIA")
            Me.columnNOME_JAZ = MyBase.Columns("NOME_JAZ")
            Me.columnCOD_PROP = MyBase.Columns("COD_PROP")
            Me.columnCOD_LOCADO = MyBase.Columns("COD_LOCADO")
            Me.columnHORAINI_CA = MyBase.Columns("HORAINI_CA")
            Me.columnMATERIAL = MyBase.Columns("MATERIAL")
            Me.columnOBS = MyBase.Columns("OBS")
            Me.columnCOD_USU = MyBase.Columns("COD_USU")
            Me.columnVOLUME = MyBase.Columns("VOLUME")
            Me.columnCPF_MOT = MyBase.Columns("CPF_MOT")
            Me.columnCOD_MOT = MyBase.Columns("COD_MOT")
            Me.columnPLACA = MyBase.Columns("PLACA")
            Me.columnMOTORISTA = MyBase.Columns("MOTORISTA")
            Me.columnTIPO = MyBase.Columns("TIPO")
            Me.columnSEQ_ID = MyBase.Columns("SEQ_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnCOD_OBRA = New Global.System.Data.DataColumn("COD_OBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_OBRA)
            Me.columnCOD_FORN = New Global.System.Data.DataColumn("COD_FORN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_FORN)
            Me.columnSEQUENCIA = New Global.System.Data.DataColumn("SEQUENCIA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQUENCIA)
            Me.columnNOME_JAZ = New Global.System.Data.DataColumn("NOME_JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_JAZ)
            Me.columnCOD_PROP = New Global.System.Data.DataColumn("COD_PROP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_PROP)
            Me.columnCOD_LOCADO = New Global.System.Data.DataColumn("COD_LOCADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_LOCADO)
            Me.columnHORAINI_CA = New Global.System.Data.DataColumn("HORAINI_CA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORAINI_CA)
            Me.columnMATERIAL = New Global.System.Data.DataColumn("MATERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATERIAL)
            Me.columnOBS = New Global.System.Data.DataColumn("OBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS)
            Me.columnCOD_USU = New Global.System.Data.DataColumn("COD_USU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_USU)
            Me.columnVOLUME = New Global.System.Data.DataColumn("VOLUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUME)
            Me.columnCPF_MOT = New Global.System.Data.DataColumn("CPF_MOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPF_MOT)
            Me.columnCOD_MOT = New Global.System.Data.DataColumn("COD_MOT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_MOT)
            Me.columnPLACA = New Global.System.Data.DataColumn("PLACA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACA)
            Me.columnMOTORISTA = New Global.System.Data.DataColumn("MOTORISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTORISTA)
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnSEQ_ID = New Global.System.Data.DataColumn("SEQ_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ_ID)
            Me.columnCOD_OBRA.MaxLength = 10
            Me.columnCOD_FORN.MaxLength = 10
            Me.columnNOME_JAZ.MaxLength = 50
            Me.columnCOD_PROP.MaxLength = 10
            Me.columnCOD_LOCADO.MaxLength = 10
            Me.columnMATERIAL.MaxLength = 40
            Me.columnOBS.MaxLength = 50
            Me.columnCOD_USU.MaxLength = 10
            Me.columnVOLUME.MaxLength = 5
            Me.columnCPF_MOT.MaxLength = 15
            Me.columnPLACA.MaxLength = 10
            Me.columnMOTORISTA.MaxLength = 50
            Me.columnTIPO.MaxLength = 1
            Me.columnSEQ_ID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRES_CARGA_VazioRow() As RES_CARGA_VazioRow
            Return CType(Me.NewRow,RES_CARGA_VazioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RES_CARGA_VazioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RES_CARGA_VazioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RES_CARGA_VazioRowChangedEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_VazioRowChanged(Me, New RES_CARGA_VazioRowChangeEvent(CType(e.Row,RES_CARGA_VazioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RES_CARGA_VazioRowChangingEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_VazioRowChanging(Me, New RES_CARGA_VazioRowChangeEvent(CType(e.Row,RES_CARGA_VazioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RES_CARGA_VazioRowDeletedEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_VazioRowDeleted(Me, New RES_CARGA_VazioRowChangeEvent(CType(e.Row,RES_CARGA_VazioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RES_CARGA_VazioRowDeletingEvent) Is Nothing) Then
                RaiseEvent RES_CARGA_VazioRowDeleting(Me, New RES_CARGA_VazioRowChangeEvent(CType(e.Row,RES_CARGA_VazioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRES_CARGA_VazioRow(ByVal row As RES_CARGA_VazioRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
