<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPendencias
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPendencias))
        Me.GRIDCARGA = New System.Windows.Forms.DataGridView()
        Me.SEQIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COD_OBRA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HORAINI_CA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOMEJAZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATERIALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLACADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendenciasCargaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDescDataSet = New CargaDescarga.CargaDescDataSet()
        Me.GRIDDESCARGA = New System.Windows.Forms.DataGridView()
        Me.SEQIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HORAINIDEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOMEJAZDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATERIALDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLACADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendenciasDescargaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblCarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LblStatus = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PendenciasCargaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PendenciasCargaTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.PendenciasCargaTableAdapter()
        Me.PendenciasDescargaTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.PendenciasDescargaTableAdapter()
        Me.CmdPesquisar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CmbPlaca = New System.Windows.Forms.ComboBox()
        Me.PLACASPENDENCIASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblPlaca = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PLACAS_PENDENCIASTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.PLACAS_PENDENCIASTableAdapter()
        Me.CmdCriarRelacionamento = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LblTotalRelacionamento = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LblTotalPendenciasCarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LblTotalPendenciasDescarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.GRIDCARGA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PendenciasCargaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRIDDESCARGA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PendenciasDescargaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PendenciasCargaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLACASPENDENCIASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdCriarRelacionamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotalRelacionamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotalPendenciasCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotalPendenciasDescarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GRIDCARGA
        '
        Me.GRIDCARGA.AllowUserToAddRows = False
        Me.GRIDCARGA.AllowUserToDeleteRows = False
        Me.GRIDCARGA.AllowUserToOrderColumns = True
        Me.GRIDCARGA.AutoGenerateColumns = False
        Me.GRIDCARGA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GRIDCARGA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SEQIDDataGridViewTextBoxColumn, Me.COD_OBRA, Me.DATADataGridViewTextBoxColumn, Me.HORAINI_CA, Me.NOMEJAZDataGridViewTextBoxColumn, Me.MATERIALDataGridViewTextBoxColumn, Me.PLACADataGridViewTextBoxColumn, Me.OBSDataGridViewTextBoxColumn})
        Me.GRIDCARGA.DataSource = Me.PendenciasCargaBindingSource1
        Me.GRIDCARGA.Location = New System.Drawing.Point(3, 90)
        Me.GRIDCARGA.Name = "GRIDCARGA"
        Me.GRIDCARGA.ReadOnly = True
        Me.GRIDCARGA.Size = New System.Drawing.Size(487, 474)
        Me.GRIDCARGA.TabIndex = 0
        Me.GRIDCARGA.VirtualMode = True
        '
        'SEQIDDataGridViewTextBoxColumn
        '
        Me.SEQIDDataGridViewTextBoxColumn.DataPropertyName = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn.HeaderText = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn.Name = "SEQIDDataGridViewTextBoxColumn"
        Me.SEQIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SEQIDDataGridViewTextBoxColumn.Visible = False
        '
        'COD_OBRA
        '
        Me.COD_OBRA.DataPropertyName = "COD_OBRA"
        Me.COD_OBRA.HeaderText = "COD_OBRA"
        Me.COD_OBRA.Name = "COD_OBRA"
        Me.COD_OBRA.ReadOnly = True
        Me.COD_OBRA.Visible = False
        '
        'DATADataGridViewTextBoxColumn
        '
        Me.DATADataGridViewTextBoxColumn.DataPropertyName = "DATA"
        Me.DATADataGridViewTextBoxColumn.HeaderText = "DATA"
        Me.DATADataGridViewTextBoxColumn.Name = "DATADataGridViewTextBoxColumn"
        Me.DATADataGridViewTextBoxColumn.ReadOnly = True
        Me.DATADataGridViewTextBoxColumn.Width = 64
        '
        'HORAINI_CA
        '
        Me.HORAINI_CA.DataPropertyName = "HORAINI_CA"
        DataGridViewCellStyle1.Format = "t"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.HORAINI_CA.DefaultCellStyle = DataGridViewCellStyle1
        Me.HORAINI_CA.HeaderText = "HORA"
        Me.HORAINI_CA.Name = "HORAINI_CA"
        Me.HORAINI_CA.ReadOnly = True
        Me.HORAINI_CA.Width = 62
        '
        'NOMEJAZDataGridViewTextBoxColumn
        '
        Me.NOMEJAZDataGridViewTextBoxColumn.DataPropertyName = "NOME_JAZ"
        Me.NOMEJAZDataGridViewTextBoxColumn.HeaderText = "JAZIDA"
        Me.NOMEJAZDataGridViewTextBoxColumn.Name = "NOMEJAZDataGridViewTextBoxColumn"
        Me.NOMEJAZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MATERIALDataGridViewTextBoxColumn
        '
        Me.MATERIALDataGridViewTextBoxColumn.DataPropertyName = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn.HeaderText = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn.Name = "MATERIALDataGridViewTextBoxColumn"
        Me.MATERIALDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLACADataGridViewTextBoxColumn
        '
        Me.PLACADataGridViewTextBoxColumn.DataPropertyName = "PLACA"
        Me.PLACADataGridViewTextBoxColumn.HeaderText = "PLACA"
        Me.PLACADataGridViewTextBoxColumn.Name = "PLACADataGridViewTextBoxColumn"
        Me.PLACADataGridViewTextBoxColumn.ReadOnly = True
        Me.PLACADataGridViewTextBoxColumn.Visible = False
        '
        'OBSDataGridViewTextBoxColumn
        '
        Me.OBSDataGridViewTextBoxColumn.DataPropertyName = "OBS"
        Me.OBSDataGridViewTextBoxColumn.HeaderText = "OBS"
        Me.OBSDataGridViewTextBoxColumn.Name = "OBSDataGridViewTextBoxColumn"
        Me.OBSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PendenciasCargaBindingSource1
        '
        Me.PendenciasCargaBindingSource1.DataMember = "PendenciasCarga"
        Me.PendenciasCargaBindingSource1.DataSource = Me.CargaDescDataSet
        '
        'CargaDescDataSet
        '
        Me.CargaDescDataSet.DataSetName = "CargaDescDataSet"
        Me.CargaDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GRIDDESCARGA
        '
        Me.GRIDDESCARGA.AllowUserToAddRows = False
        Me.GRIDDESCARGA.AllowUserToDeleteRows = False
        Me.GRIDDESCARGA.AllowUserToOrderColumns = True
        Me.GRIDDESCARGA.AutoGenerateColumns = False
        Me.GRIDDESCARGA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GRIDDESCARGA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SEQIDDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DATADataGridViewTextBoxColumn1, Me.HORAINIDEDataGridViewTextBoxColumn, Me.NOMEJAZDataGridViewTextBoxColumn1, Me.MATERIALDataGridViewTextBoxColumn1, Me.PLACADataGridViewTextBoxColumn1, Me.OBSDataGridViewTextBoxColumn1})
        Me.GRIDDESCARGA.DataSource = Me.PendenciasDescargaBindingSource
        Me.GRIDDESCARGA.Location = New System.Drawing.Point(528, 90)
        Me.GRIDDESCARGA.Name = "GRIDDESCARGA"
        Me.GRIDDESCARGA.ReadOnly = True
        Me.GRIDDESCARGA.Size = New System.Drawing.Size(487, 474)
        Me.GRIDDESCARGA.TabIndex = 3
        '
        'SEQIDDataGridViewTextBoxColumn1
        '
        Me.SEQIDDataGridViewTextBoxColumn1.DataPropertyName = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn1.HeaderText = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn1.Name = "SEQIDDataGridViewTextBoxColumn1"
        Me.SEQIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SEQIDDataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "COD_OBRA"
        Me.DataGridViewTextBoxColumn1.HeaderText = "COD_OBRA"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DATADataGridViewTextBoxColumn1
        '
        Me.DATADataGridViewTextBoxColumn1.DataPropertyName = "DATA"
        Me.DATADataGridViewTextBoxColumn1.HeaderText = "DATA"
        Me.DATADataGridViewTextBoxColumn1.Name = "DATADataGridViewTextBoxColumn1"
        Me.DATADataGridViewTextBoxColumn1.ReadOnly = True
        Me.DATADataGridViewTextBoxColumn1.Width = 64
        '
        'HORAINIDEDataGridViewTextBoxColumn
        '
        Me.HORAINIDEDataGridViewTextBoxColumn.DataPropertyName = "HORAINI_DE"
        DataGridViewCellStyle2.Format = "t"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.HORAINIDEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.HORAINIDEDataGridViewTextBoxColumn.HeaderText = "HORA"
        Me.HORAINIDEDataGridViewTextBoxColumn.Name = "HORAINIDEDataGridViewTextBoxColumn"
        Me.HORAINIDEDataGridViewTextBoxColumn.ReadOnly = True
        Me.HORAINIDEDataGridViewTextBoxColumn.Width = 64
        '
        'NOMEJAZDataGridViewTextBoxColumn1
        '
        Me.NOMEJAZDataGridViewTextBoxColumn1.DataPropertyName = "NOME_JAZ"
        Me.NOMEJAZDataGridViewTextBoxColumn1.HeaderText = "JAZIDA"
        Me.NOMEJAZDataGridViewTextBoxColumn1.Name = "NOMEJAZDataGridViewTextBoxColumn1"
        Me.NOMEJAZDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MATERIALDataGridViewTextBoxColumn1
        '
        Me.MATERIALDataGridViewTextBoxColumn1.DataPropertyName = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn1.HeaderText = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn1.Name = "MATERIALDataGridViewTextBoxColumn1"
        Me.MATERIALDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PLACADataGridViewTextBoxColumn1
        '
        Me.PLACADataGridViewTextBoxColumn1.DataPropertyName = "PLACA"
        Me.PLACADataGridViewTextBoxColumn1.HeaderText = "PLACA"
        Me.PLACADataGridViewTextBoxColumn1.Name = "PLACADataGridViewTextBoxColumn1"
        Me.PLACADataGridViewTextBoxColumn1.ReadOnly = True
        Me.PLACADataGridViewTextBoxColumn1.Visible = False
        Me.PLACADataGridViewTextBoxColumn1.Width = 77
        '
        'OBSDataGridViewTextBoxColumn1
        '
        Me.OBSDataGridViewTextBoxColumn1.DataPropertyName = "OBS"
        Me.OBSDataGridViewTextBoxColumn1.HeaderText = "OBS"
        Me.OBSDataGridViewTextBoxColumn1.Name = "OBSDataGridViewTextBoxColumn1"
        Me.OBSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PendenciasDescargaBindingSource
        '
        Me.PendenciasDescargaBindingSource.DataMember = "PendenciasDescarga"
        Me.PendenciasDescargaBindingSource.DataSource = Me.CargaDescDataSet
        '
        'LblCarga
        '
        Me.LblCarga.AutoSize = False
        Me.LblCarga.DirtyPaletteCounter = 56
        Me.LblCarga.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.LblCarga.Location = New System.Drawing.Point(12, 59)
        Me.LblCarga.Name = "LblCarga"
        Me.LblCarga.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.LblCarga.Size = New System.Drawing.Size(490, 24)
        Me.LblCarga.TabIndex = 5
        Me.LblCarga.Text = "CARGAS COM PENDÊNCIA"
        Me.LblCarga.Values.ExtraText = ""
        Me.LblCarga.Values.Image = Nothing
        Me.LblCarga.Values.Text = "CARGAS COM PENDÊNCIA"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.AutoSize = False
        Me.KryptonLabel1.DirtyPaletteCounter = 58
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(528, 59)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonLabel1.Size = New System.Drawing.Size(487, 24)
        Me.KryptonLabel1.TabIndex = 6
        Me.KryptonLabel1.Text = "DESCARGAS COM PENDÊNCIA"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "DESCARGAS COM PENDÊNCIA"
        '
        'LblStatus
        '
        Me.LblStatus.AutoSize = False
        Me.LblStatus.DirtyPaletteCounter = 22
        Me.LblStatus.Location = New System.Drawing.Point(354, 570)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(297, 36)
        Me.LblStatus.TabIndex = 15
        Me.LblStatus.Values.ExtraText = ""
        Me.LblStatus.Values.Image = Nothing
        Me.LblStatus.Values.Text = ""
        '
        'PendenciasCargaBindingSource
        '
        Me.PendenciasCargaBindingSource.DataMember = "PendenciasCarga"
        Me.PendenciasCargaBindingSource.DataSource = Me.CargaDescDataSet
        '
        'PendenciasCargaTableAdapter
        '
        Me.PendenciasCargaTableAdapter.ClearBeforeFill = True
        '
        'PendenciasDescargaTableAdapter
        '
        Me.PendenciasDescargaTableAdapter.ClearBeforeFill = True
        '
        'CmdPesquisar
        '
        Me.CmdPesquisar.DirtyPaletteCounter = 21
        Me.CmdPesquisar.Location = New System.Drawing.Point(226, 10)
        Me.CmdPesquisar.Name = "CmdPesquisar"
        Me.CmdPesquisar.Size = New System.Drawing.Size(60, 26)
        Me.CmdPesquisar.TabIndex = 19
        Me.CmdPesquisar.Text = "Buscar"
        Me.CmdPesquisar.Values.ExtraText = ""
        Me.CmdPesquisar.Values.Image = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPesquisar.Values.Text = "Buscar"
        '
        'CmbPlaca
        '
        Me.CmbPlaca.DataSource = Me.PLACASPENDENCIASBindingSource
        Me.CmbPlaca.DisplayMember = "PLACA"
        Me.CmbPlaca.FormattingEnabled = True
        Me.CmbPlaca.Location = New System.Drawing.Point(99, 12)
        Me.CmbPlaca.Name = "CmbPlaca"
        Me.CmbPlaca.Size = New System.Drawing.Size(121, 21)
        Me.CmbPlaca.TabIndex = 18
        Me.CmbPlaca.ValueMember = "PLACA"
        '
        'PLACASPENDENCIASBindingSource
        '
        Me.PLACASPENDENCIASBindingSource.DataMember = "PLACAS_PENDENCIAS"
        Me.PLACASPENDENCIASBindingSource.DataSource = Me.CargaDescDataSet
        '
        'LblPlaca
        '
        Me.LblPlaca.AutoSize = False
        Me.LblPlaca.DirtyPaletteCounter = 73
        Me.LblPlaca.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.LblPlaca.Location = New System.Drawing.Point(12, 12)
        Me.LblPlaca.Name = "LblPlaca"
        Me.LblPlaca.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.LblPlaca.Size = New System.Drawing.Size(82, 24)
        Me.LblPlaca.TabIndex = 17
        Me.LblPlaca.Text = "PLACA:"
        Me.LblPlaca.Values.ExtraText = ""
        Me.LblPlaca.Values.Image = Nothing
        Me.LblPlaca.Values.Text = "PLACA:"
        '
        'PLACAS_PENDENCIASTableAdapter
        '
        Me.PLACAS_PENDENCIASTableAdapter.ClearBeforeFill = True
        '
        'CmdCriarRelacionamento
        '
        Me.CmdCriarRelacionamento.DirtyPaletteCounter = 39
        Me.CmdCriarRelacionamento.Location = New System.Drawing.Point(493, 288)
        Me.CmdCriarRelacionamento.Name = "CmdCriarRelacionamento"
        Me.CmdCriarRelacionamento.Size = New System.Drawing.Size(30, 30)
        Me.CmdCriarRelacionamento.TabIndex = 20
        Me.CmdCriarRelacionamento.Values.ExtraText = ""
        Me.CmdCriarRelacionamento.Values.Image = CType(resources.GetObject("CmdCriarRelacionamento.Values.Image"), System.Drawing.Image)
        Me.CmdCriarRelacionamento.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdCriarRelacionamento.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdCriarRelacionamento.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdCriarRelacionamento.Values.Text = ""
        '
        'LblTotalRelacionamento
        '
        Me.LblTotalRelacionamento.AutoSize = False
        Me.LblTotalRelacionamento.DirtyPaletteCounter = 4
        Me.LblTotalRelacionamento.Location = New System.Drawing.Point(826, 12)
        Me.LblTotalRelacionamento.Name = "LblTotalRelacionamento"
        Me.LblTotalRelacionamento.Size = New System.Drawing.Size(178, 25)
        Me.LblTotalRelacionamento.TabIndex = 21
        Me.LblTotalRelacionamento.Values.ExtraText = ""
        Me.LblTotalRelacionamento.Values.Image = Nothing
        Me.LblTotalRelacionamento.Values.Text = ""
        '
        'LblTotalPendenciasCarga
        '
        Me.LblTotalPendenciasCarga.DirtyPaletteCounter = 5
        Me.LblTotalPendenciasCarga.Location = New System.Drawing.Point(3, 570)
        Me.LblTotalPendenciasCarga.Name = "LblTotalPendenciasCarga"
        Me.LblTotalPendenciasCarga.Size = New System.Drawing.Size(6, 2)
        Me.LblTotalPendenciasCarga.TabIndex = 22
        Me.LblTotalPendenciasCarga.Values.ExtraText = ""
        Me.LblTotalPendenciasCarga.Values.Image = Nothing
        Me.LblTotalPendenciasCarga.Values.Text = ""
        '
        'LblTotalPendenciasDescarga
        '
        Me.LblTotalPendenciasDescarga.DirtyPaletteCounter = 6
        Me.LblTotalPendenciasDescarga.Location = New System.Drawing.Point(840, 570)
        Me.LblTotalPendenciasDescarga.Name = "LblTotalPendenciasDescarga"
        Me.LblTotalPendenciasDescarga.Size = New System.Drawing.Size(6, 2)
        Me.LblTotalPendenciasDescarga.TabIndex = 23
        Me.LblTotalPendenciasDescarga.Values.ExtraText = ""
        Me.LblTotalPendenciasDescarga.Values.Image = Nothing
        Me.LblTotalPendenciasDescarga.Values.Text = ""
        '
        'FrmPendencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 606)
        Me.Controls.Add(Me.LblTotalPendenciasDescarga)
        Me.Controls.Add(Me.LblTotalPendenciasCarga)
        Me.Controls.Add(Me.LblTotalRelacionamento)
        Me.Controls.Add(Me.CmdCriarRelacionamento)
        Me.Controls.Add(Me.CmdPesquisar)
        Me.Controls.Add(Me.CmbPlaca)
        Me.Controls.Add(Me.LblPlaca)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.LblCarga)
        Me.Controls.Add(Me.GRIDDESCARGA)
        Me.Controls.Add(Me.GRIDCARGA)
        Me.Name = "FrmPendencias"
        Me.Text = "Pendências"
        CType(Me.GRIDCARGA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PendenciasCargaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRIDDESCARGA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PendenciasDescargaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PendenciasCargaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLACASPENDENCIASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdCriarRelacionamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotalRelacionamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotalPendenciasCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotalPendenciasDescarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GRIDCARGA As System.Windows.Forms.DataGridView
    Friend WithEvents GRIDDESCARGA As System.Windows.Forms.DataGridView
    Friend WithEvents CargaDescDataSet As CargaDescarga.CargaDescDataSet
    Friend WithEvents PendenciasCargaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PendenciasCargaTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.PendenciasCargaTableAdapter
    Friend WithEvents PendenciasDescargaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PendenciasDescargaTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.PendenciasDescargaTableAdapter
    Friend WithEvents HORAFIMCADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMEOBRADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VOLUMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOTORISTADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblStatus As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NOMEOBRADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VOLUMEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOTORISTADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PendenciasCargaBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CmdPesquisar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmbPlaca As System.Windows.Forms.ComboBox
    Friend WithEvents LblPlaca As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PLACASPENDENCIASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PLACAS_PENDENCIASTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.PLACAS_PENDENCIASTableAdapter
    Friend WithEvents SEQIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COD_OBRA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HORAINI_CA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMEJAZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MATERIALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLACADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEQIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HORAINIDEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMEJAZDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MATERIALDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLACADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdCriarRelacionamento As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LblTotalRelacionamento As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblTotalPendenciasCarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblTotalPendenciasDescarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
