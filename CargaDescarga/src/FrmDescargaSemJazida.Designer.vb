<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDescargaSemJazida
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
        Me.GRID = New System.Windows.Forms.DataGridView()
        Me.LblTotal = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DESCARGASSEMJAZIDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDescDataSet = New CargaDescarga.CargaDescDataSet()
        Me.DESCARGASSEMJAZIDATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.DESCARGASSEMJAZIDATableAdapter()
        Me.SEQIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOME_JAZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOMEOBRADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEQUENCIADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLACADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATERIALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VOLUMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAMADADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUMCAMADADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ESTDESCARDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ESTREFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOTORISTADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPFMOTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODMOTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODPROPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODLOCADODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODRUADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VFRETEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTFRETEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DISTREALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DISTMINDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HORAINIDEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HORAFIMDEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DMFIXODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIPODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODUSUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DESCARGASSEMJAZIDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GRID
        '
        Me.GRID.AllowUserToAddRows = False
        Me.GRID.AllowUserToDeleteRows = False
        Me.GRID.AllowUserToOrderColumns = True
        Me.GRID.AutoGenerateColumns = False
        Me.GRID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GRID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SEQIDDataGridViewTextBoxColumn, Me.NOME_JAZ, Me.DATADataGridViewTextBoxColumn, Me.NOMEOBRADataGridViewTextBoxColumn, Me.SEQUENCIADataGridViewTextBoxColumn, Me.PLACADataGridViewTextBoxColumn, Me.MATERIALDataGridViewTextBoxColumn, Me.VOLUMEDataGridViewTextBoxColumn, Me.CAMADADataGridViewTextBoxColumn, Me.NUMCAMADADataGridViewTextBoxColumn, Me.DMDataGridViewTextBoxColumn, Me.ESTDESCARDataGridViewTextBoxColumn, Me.ESTREFDataGridViewTextBoxColumn, Me.MOTORISTADataGridViewTextBoxColumn, Me.CPFMOTDataGridViewTextBoxColumn, Me.CODMOTDataGridViewTextBoxColumn, Me.CODPROPDataGridViewTextBoxColumn, Me.CODLOCADODataGridViewTextBoxColumn, Me.CODRUADataGridViewTextBoxColumn, Me.VFRETEDataGridViewTextBoxColumn, Me.TOTFRETEDataGridViewTextBoxColumn, Me.DISTREALDataGridViewTextBoxColumn, Me.DISTMINDataGridViewTextBoxColumn, Me.HORAINIDEDataGridViewTextBoxColumn, Me.HORAFIMDEDataGridViewTextBoxColumn, Me.DMFIXODataGridViewTextBoxColumn, Me.TIPODataGridViewTextBoxColumn, Me.OBSDataGridViewTextBoxColumn, Me.CODUSUDataGridViewTextBoxColumn})
        Me.GRID.DataSource = Me.DESCARGASSEMJAZIDABindingSource
        Me.GRID.Location = New System.Drawing.Point(12, 12)
        Me.GRID.Name = "GRID"
        Me.GRID.ReadOnly = True
        Me.GRID.Size = New System.Drawing.Size(992, 542)
        Me.GRID.TabIndex = 0
        '
        'LblTotal
        '
        Me.LblTotal.DirtyPaletteCounter = 12
        Me.LblTotal.Location = New System.Drawing.Point(12, 560)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(6, 2)
        Me.LblTotal.TabIndex = 22
        Me.LblTotal.Values.ExtraText = ""
        Me.LblTotal.Values.Image = Nothing
        Me.LblTotal.Values.Text = ""
        '
        'DESCARGASSEMJAZIDABindingSource
        '
        Me.DESCARGASSEMJAZIDABindingSource.DataMember = "DESCARGASSEMJAZIDA"
        Me.DESCARGASSEMJAZIDABindingSource.DataSource = Me.CargaDescDataSet
        '
        'CargaDescDataSet
        '
        Me.CargaDescDataSet.DataSetName = "CargaDescDataSet"
        Me.CargaDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DESCARGASSEMJAZIDATableAdapter
        '
        Me.DESCARGASSEMJAZIDATableAdapter.ClearBeforeFill = True
        '
        'SEQIDDataGridViewTextBoxColumn
        '
        Me.SEQIDDataGridViewTextBoxColumn.DataPropertyName = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.SEQIDDataGridViewTextBoxColumn.Name = "SEQIDDataGridViewTextBoxColumn"
        Me.SEQIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SEQIDDataGridViewTextBoxColumn.Width = 110
        '
        'NOME_JAZ
        '
        Me.NOME_JAZ.DataPropertyName = "NOME_JAZ"
        Me.NOME_JAZ.HeaderText = "NOME_JAZ"
        Me.NOME_JAZ.Name = "NOME_JAZ"
        Me.NOME_JAZ.ReadOnly = True
        '
        'DATADataGridViewTextBoxColumn
        '
        Me.DATADataGridViewTextBoxColumn.DataPropertyName = "DATA"
        Me.DATADataGridViewTextBoxColumn.HeaderText = "DATA"
        Me.DATADataGridViewTextBoxColumn.Name = "DATADataGridViewTextBoxColumn"
        Me.DATADataGridViewTextBoxColumn.ReadOnly = True
        Me.DATADataGridViewTextBoxColumn.Width = 70
        '
        'NOMEOBRADataGridViewTextBoxColumn
        '
        Me.NOMEOBRADataGridViewTextBoxColumn.DataPropertyName = "NOME_OBRA"
        Me.NOMEOBRADataGridViewTextBoxColumn.HeaderText = "OBRA"
        Me.NOMEOBRADataGridViewTextBoxColumn.Name = "NOMEOBRADataGridViewTextBoxColumn"
        Me.NOMEOBRADataGridViewTextBoxColumn.ReadOnly = True
        '
        'SEQUENCIADataGridViewTextBoxColumn
        '
        Me.SEQUENCIADataGridViewTextBoxColumn.DataPropertyName = "SEQUENCIA"
        Me.SEQUENCIADataGridViewTextBoxColumn.HeaderText = "SEQÜÊNCIA"
        Me.SEQUENCIADataGridViewTextBoxColumn.Name = "SEQUENCIADataGridViewTextBoxColumn"
        Me.SEQUENCIADataGridViewTextBoxColumn.ReadOnly = True
        Me.SEQUENCIADataGridViewTextBoxColumn.Width = 80
        '
        'PLACADataGridViewTextBoxColumn
        '
        Me.PLACADataGridViewTextBoxColumn.DataPropertyName = "PLACA"
        Me.PLACADataGridViewTextBoxColumn.HeaderText = "PLACA"
        Me.PLACADataGridViewTextBoxColumn.Name = "PLACADataGridViewTextBoxColumn"
        Me.PLACADataGridViewTextBoxColumn.ReadOnly = True
        Me.PLACADataGridViewTextBoxColumn.Width = 70
        '
        'MATERIALDataGridViewTextBoxColumn
        '
        Me.MATERIALDataGridViewTextBoxColumn.DataPropertyName = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn.HeaderText = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn.Name = "MATERIALDataGridViewTextBoxColumn"
        Me.MATERIALDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VOLUMEDataGridViewTextBoxColumn
        '
        Me.VOLUMEDataGridViewTextBoxColumn.DataPropertyName = "VOLUME"
        Me.VOLUMEDataGridViewTextBoxColumn.HeaderText = "VOLUME"
        Me.VOLUMEDataGridViewTextBoxColumn.Name = "VOLUMEDataGridViewTextBoxColumn"
        Me.VOLUMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.VOLUMEDataGridViewTextBoxColumn.Width = 70
        '
        'CAMADADataGridViewTextBoxColumn
        '
        Me.CAMADADataGridViewTextBoxColumn.DataPropertyName = "CAMADA"
        Me.CAMADADataGridViewTextBoxColumn.HeaderText = "CAMADA"
        Me.CAMADADataGridViewTextBoxColumn.Name = "CAMADADataGridViewTextBoxColumn"
        Me.CAMADADataGridViewTextBoxColumn.ReadOnly = True
        Me.CAMADADataGridViewTextBoxColumn.Width = 80
        '
        'NUMCAMADADataGridViewTextBoxColumn
        '
        Me.NUMCAMADADataGridViewTextBoxColumn.DataPropertyName = "NUM_CAMADA"
        Me.NUMCAMADADataGridViewTextBoxColumn.HeaderText = "NUM CAMADA"
        Me.NUMCAMADADataGridViewTextBoxColumn.Name = "NUMCAMADADataGridViewTextBoxColumn"
        Me.NUMCAMADADataGridViewTextBoxColumn.ReadOnly = True
        Me.NUMCAMADADataGridViewTextBoxColumn.Width = 80
        '
        'DMDataGridViewTextBoxColumn
        '
        Me.DMDataGridViewTextBoxColumn.DataPropertyName = "DM"
        Me.DMDataGridViewTextBoxColumn.HeaderText = "D. MORTA"
        Me.DMDataGridViewTextBoxColumn.Name = "DMDataGridViewTextBoxColumn"
        Me.DMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ESTDESCARDataGridViewTextBoxColumn
        '
        Me.ESTDESCARDataGridViewTextBoxColumn.DataPropertyName = "EST_DESCAR"
        Me.ESTDESCARDataGridViewTextBoxColumn.HeaderText = "ESTACA DESC"
        Me.ESTDESCARDataGridViewTextBoxColumn.Name = "ESTDESCARDataGridViewTextBoxColumn"
        Me.ESTDESCARDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ESTREFDataGridViewTextBoxColumn
        '
        Me.ESTREFDataGridViewTextBoxColumn.DataPropertyName = "EST_REF"
        Me.ESTREFDataGridViewTextBoxColumn.HeaderText = "ESTACA REF"
        Me.ESTREFDataGridViewTextBoxColumn.Name = "ESTREFDataGridViewTextBoxColumn"
        Me.ESTREFDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MOTORISTADataGridViewTextBoxColumn
        '
        Me.MOTORISTADataGridViewTextBoxColumn.DataPropertyName = "MOTORISTA"
        Me.MOTORISTADataGridViewTextBoxColumn.HeaderText = "MOTORISTA"
        Me.MOTORISTADataGridViewTextBoxColumn.Name = "MOTORISTADataGridViewTextBoxColumn"
        Me.MOTORISTADataGridViewTextBoxColumn.ReadOnly = True
        '
        'CPFMOTDataGridViewTextBoxColumn
        '
        Me.CPFMOTDataGridViewTextBoxColumn.DataPropertyName = "CPF_MOT"
        Me.CPFMOTDataGridViewTextBoxColumn.HeaderText = "CPF"
        Me.CPFMOTDataGridViewTextBoxColumn.Name = "CPFMOTDataGridViewTextBoxColumn"
        Me.CPFMOTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CODMOTDataGridViewTextBoxColumn
        '
        Me.CODMOTDataGridViewTextBoxColumn.DataPropertyName = "COD_MOT"
        Me.CODMOTDataGridViewTextBoxColumn.HeaderText = "COD"
        Me.CODMOTDataGridViewTextBoxColumn.Name = "CODMOTDataGridViewTextBoxColumn"
        Me.CODMOTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CODPROPDataGridViewTextBoxColumn
        '
        Me.CODPROPDataGridViewTextBoxColumn.DataPropertyName = "COD_PROP"
        Me.CODPROPDataGridViewTextBoxColumn.HeaderText = "PROPRIETARIO"
        Me.CODPROPDataGridViewTextBoxColumn.Name = "CODPROPDataGridViewTextBoxColumn"
        Me.CODPROPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CODLOCADODataGridViewTextBoxColumn
        '
        Me.CODLOCADODataGridViewTextBoxColumn.DataPropertyName = "COD_LOCADO"
        Me.CODLOCADODataGridViewTextBoxColumn.HeaderText = "LOCADORA"
        Me.CODLOCADODataGridViewTextBoxColumn.Name = "CODLOCADODataGridViewTextBoxColumn"
        Me.CODLOCADODataGridViewTextBoxColumn.ReadOnly = True
        '
        'CODRUADataGridViewTextBoxColumn
        '
        Me.CODRUADataGridViewTextBoxColumn.DataPropertyName = "COD_RUA"
        Me.CODRUADataGridViewTextBoxColumn.HeaderText = "RUA"
        Me.CODRUADataGridViewTextBoxColumn.Name = "CODRUADataGridViewTextBoxColumn"
        Me.CODRUADataGridViewTextBoxColumn.ReadOnly = True
        Me.CODRUADataGridViewTextBoxColumn.Width = 60
        '
        'VFRETEDataGridViewTextBoxColumn
        '
        Me.VFRETEDataGridViewTextBoxColumn.DataPropertyName = "VFRETE"
        Me.VFRETEDataGridViewTextBoxColumn.HeaderText = "VALOR FRETE"
        Me.VFRETEDataGridViewTextBoxColumn.Name = "VFRETEDataGridViewTextBoxColumn"
        Me.VFRETEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TOTFRETEDataGridViewTextBoxColumn
        '
        Me.TOTFRETEDataGridViewTextBoxColumn.DataPropertyName = "TOT_FRETE"
        Me.TOTFRETEDataGridViewTextBoxColumn.HeaderText = "TOTAL FRETE"
        Me.TOTFRETEDataGridViewTextBoxColumn.Name = "TOTFRETEDataGridViewTextBoxColumn"
        Me.TOTFRETEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DISTREALDataGridViewTextBoxColumn
        '
        Me.DISTREALDataGridViewTextBoxColumn.DataPropertyName = "DIST_REAL"
        Me.DISTREALDataGridViewTextBoxColumn.HeaderText = "DIST. REAL"
        Me.DISTREALDataGridViewTextBoxColumn.Name = "DISTREALDataGridViewTextBoxColumn"
        Me.DISTREALDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DISTMINDataGridViewTextBoxColumn
        '
        Me.DISTMINDataGridViewTextBoxColumn.DataPropertyName = "DIST_MIN"
        Me.DISTMINDataGridViewTextBoxColumn.HeaderText = "DIST. MIN."
        Me.DISTMINDataGridViewTextBoxColumn.Name = "DISTMINDataGridViewTextBoxColumn"
        Me.DISTMINDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HORAINIDEDataGridViewTextBoxColumn
        '
        Me.HORAINIDEDataGridViewTextBoxColumn.DataPropertyName = "HORAINI_DE"
        DataGridViewCellStyle1.Format = "t"
        Me.HORAINIDEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.HORAINIDEDataGridViewTextBoxColumn.HeaderText = "INÍCIO"
        Me.HORAINIDEDataGridViewTextBoxColumn.Name = "HORAINIDEDataGridViewTextBoxColumn"
        Me.HORAINIDEDataGridViewTextBoxColumn.ReadOnly = True
        Me.HORAINIDEDataGridViewTextBoxColumn.Width = 70
        '
        'HORAFIMDEDataGridViewTextBoxColumn
        '
        Me.HORAFIMDEDataGridViewTextBoxColumn.DataPropertyName = "HORAFIM_DE"
        DataGridViewCellStyle2.Format = "t"
        Me.HORAFIMDEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.HORAFIMDEDataGridViewTextBoxColumn.HeaderText = "FIM"
        Me.HORAFIMDEDataGridViewTextBoxColumn.Name = "HORAFIMDEDataGridViewTextBoxColumn"
        Me.HORAFIMDEDataGridViewTextBoxColumn.ReadOnly = True
        Me.HORAFIMDEDataGridViewTextBoxColumn.Width = 70
        '
        'DMFIXODataGridViewTextBoxColumn
        '
        Me.DMFIXODataGridViewTextBoxColumn.DataPropertyName = "DM_FIXO"
        Me.DMFIXODataGridViewTextBoxColumn.HeaderText = "DMT/FIXO"
        Me.DMFIXODataGridViewTextBoxColumn.Name = "DMFIXODataGridViewTextBoxColumn"
        Me.DMFIXODataGridViewTextBoxColumn.ReadOnly = True
        '
        'TIPODataGridViewTextBoxColumn
        '
        Me.TIPODataGridViewTextBoxColumn.DataPropertyName = "TIPO"
        Me.TIPODataGridViewTextBoxColumn.HeaderText = "TIPO"
        Me.TIPODataGridViewTextBoxColumn.Name = "TIPODataGridViewTextBoxColumn"
        Me.TIPODataGridViewTextBoxColumn.ReadOnly = True
        Me.TIPODataGridViewTextBoxColumn.Visible = False
        '
        'OBSDataGridViewTextBoxColumn
        '
        Me.OBSDataGridViewTextBoxColumn.DataPropertyName = "OBS"
        Me.OBSDataGridViewTextBoxColumn.HeaderText = "OBS"
        Me.OBSDataGridViewTextBoxColumn.Name = "OBSDataGridViewTextBoxColumn"
        Me.OBSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CODUSUDataGridViewTextBoxColumn
        '
        Me.CODUSUDataGridViewTextBoxColumn.DataPropertyName = "COD_USU"
        Me.CODUSUDataGridViewTextBoxColumn.HeaderText = "USUARIO"
        Me.CODUSUDataGridViewTextBoxColumn.Name = "CODUSUDataGridViewTextBoxColumn"
        Me.CODUSUDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FrmDescargaSemJazida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 592)
        Me.Controls.Add(Me.LblTotal)
        Me.Controls.Add(Me.GRID)
        Me.Name = "FrmDescargaSemJazida"
        Me.Text = "Descargas sem Carga"
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DESCARGASSEMJAZIDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GRID As System.Windows.Forms.DataGridView
    Friend WithEvents CargaDescDataSet As CargaDescarga.CargaDescDataSet
    Friend WithEvents DESCARGASSEMJAZIDABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DESCARGASSEMJAZIDATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.DESCARGASSEMJAZIDATableAdapter
    Friend WithEvents LblTotal As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SEQIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOME_JAZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMEOBRADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEQUENCIADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLACADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MATERIALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VOLUMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAMADADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUMCAMADADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTDESCARDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTREFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOTORISTADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPFMOTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODMOTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODPROPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODLOCADODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODRUADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VFRETEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTFRETEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISTREALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISTMINDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HORAINIDEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HORAFIMDEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DMFIXODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIPODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODUSUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
