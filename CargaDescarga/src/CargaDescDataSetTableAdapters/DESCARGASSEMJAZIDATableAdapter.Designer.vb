Namespace CargaDescDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DESCARGASSEMJAZIDATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DESCARGASSEMJAZIDA"
            tableMapping.ColumnMappings.Add("DATA", "DATA")
            tableMapping.ColumnMappings.Add("NOME_OBRA", "NOME_OBRA")
            tableMapping.ColumnMappings.Add("SEQUENCIA", "SEQUENCIA")
            tableMapping.ColumnMappings.Add("COD_PROP", "COD_PROP")
            tableMapping.ColumnMappings.Add("COD_LOCADO", "COD_LOCADO")
            tableMapping.ColumnMappings.Add("COD_RUA", "COD_RUA")
            tableMapping.ColumnMappings.Add("EST_REF", "EST_REF")
            tableMapping.ColumnMappings.Add("EST_DESCAR", "EST_DESCAR")
            tableMapping.ColumnMappings.Add("CAMADA", "CAMADA")
            tableMapping.ColumnMappings.Add("MATERIAL", "MATERIAL")
            tableMapping.ColumnMappings.Add("DM", "DM")
            tableMapping.ColumnMappings.Add("VFRETE", "VFRETE")
            tableMapping.ColumnMappings.Add("TOT_FRETE", "TOT_FRETE")
            tableMapping.ColumnMappings.Add("OBS", "OBS")
            tableMapping.ColumnMappings.Add("COD_USU", "COD_USU")
            tableMapping.ColumnMappings.Add("DIST_MIN", "DIST_MIN")
            tableMapping.ColumnMappings.Add("HORAINI_DE", "HORAINI_DE")
            tableMapping.ColumnMappings.Add("HORAFIM_DE", "HORAFIM_DE")
            tableMapping.ColumnMappings.Add("VOLUME", "VOLUME")
            tableMapping.ColumnMappings.Add("DM_FIXO", "DM_FIXO")
            tableMapping.ColumnMappings.Add("NUM_CAMADA", "NUM_CAMADA")
            tableMapping.ColumnMappings.Add("CPF_MOT", "CPF_MOT")
            tableMapping.ColumnMappings.Add("COD_MOT", "COD_MOT")
            tableMapping.ColumnMappings.Add("PLACA", "PLACA")
            tableMapping.ColumnMappings.Add("MOTORISTA", "MOTORISTA")
            tableMapping.ColumnMappings.Add("TIPO", "TIPO")
            tableMapping.ColumnMappings.Add("DIST_REAL", "DIST_REAL")
            tableMapping.ColumnMappings.Add("SEQ_ID", "SEQ_ID")
            tableMapping.ColumnMappings.Add("NOME_JAZ", "NOME_JAZ")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.CargaDescarga.My.MySettings.Default.CargaDescConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT DATA, NOME_OBRA, SEQUENCIA, COD_PROP, COD_LOCADO, COD_RUA, EST_REF, EST_D"& _ 
                "ESCAR, CAMADA, MATERIAL, DM, VFRETE, TOT_FRETE, OBS, COD_USU, DIST_MIN, HORAINI_"& _ 
                "DE, HORAFIM_DE, VOLUME, DM_FIXO, NUM_CAMADA, CPF_MOT, COD_MOT, PLACA, MOTORISTA,"& _ 
                " TIPO, DIST_REAL, SEQ_ID, NOME_JAZ FROM DESCARGASSEMJAZIDA ORDER BY DATA, HORAIN"& _ 
                "I_DE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CargaDescDataSet.DESCARGASSEMJAZIDADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
