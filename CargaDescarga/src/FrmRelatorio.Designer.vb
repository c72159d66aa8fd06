<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorio
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents CRView As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents ReldescargaspendentesTableAdapter1 As CargaDescarga.CargaDescDataSetTableAdapters.RELDESCARGASPENDENTESTableAdapter

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.CRView = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.ReldescargaspendentesTableAdapter1 = New CargaDescarga.CargaDescDataSetTableAdapters.RELDESCARGASPENDENTESTableAdapter
        Me.CargaDescDataSet1 = New CargaDescarga.CargaDescDataSet
        Me.CmdPesquisar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CmbObra = New System.Windows.Forms.ComboBox
        Me.LblPlaca = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.OBRABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OBRATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.OBRATableAdapter
        CType(Me.CargaDescDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OBRABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CRView
        '
        Me.CRView.ActiveViewIndex = -1
        Me.CRView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CRView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CRView.Location = New System.Drawing.Point(0, 43)
        Me.CRView.Name = "CRView"
        Me.CRView.SelectionFormula = ""
        Me.CRView.Size = New System.Drawing.Size(1016, 623)
        Me.CRView.TabIndex = 0
        Me.CRView.ViewTimeSelectionFormula = ""
        '
        'ReldescargaspendentesTableAdapter1
        '
        Me.ReldescargaspendentesTableAdapter1.ClearBeforeFill = True
        '
        'CargaDescDataSet1
        '
        Me.CargaDescDataSet1.DataSetName = "CargaDescDataSet"
        Me.CargaDescDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CmdPesquisar
        '
        Me.CmdPesquisar.DirtyPaletteCounter = 25
        Me.CmdPesquisar.Location = New System.Drawing.Point(315, 11)
        Me.CmdPesquisar.Name = "CmdPesquisar"
        Me.CmdPesquisar.Size = New System.Drawing.Size(65, 26)
        Me.CmdPesquisar.TabIndex = 22
        Me.CmdPesquisar.Text = "&BUSCAR"
        Me.CmdPesquisar.Values.ExtraText = ""
        Me.CmdPesquisar.Values.Image = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPesquisar.Values.Text = "&BUSCAR"
        '
        'CmbObra
        '
        Me.CmbObra.DataSource = Me.OBRABindingSource
        Me.CmbObra.DisplayMember = "NOME_OBRA"
        Me.CmbObra.FormattingEnabled = True
        Me.CmbObra.Location = New System.Drawing.Point(99, 14)
        Me.CmbObra.Name = "CmbObra"
        Me.CmbObra.Size = New System.Drawing.Size(210, 21)
        Me.CmbObra.TabIndex = 21
        Me.CmbObra.ValueMember = "COD_OBRA"
        '
        'LblPlaca
        '
        Me.LblPlaca.AutoSize = False
        Me.LblPlaca.DirtyPaletteCounter = 81
        Me.LblPlaca.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.LblPlaca.Location = New System.Drawing.Point(12, 12)
        Me.LblPlaca.Name = "LblPlaca"
        Me.LblPlaca.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.LblPlaca.Size = New System.Drawing.Size(82, 24)
        Me.LblPlaca.TabIndex = 20
        Me.LblPlaca.Text = "OBRA:"
        Me.LblPlaca.Values.ExtraText = ""
        Me.LblPlaca.Values.Image = Nothing
        Me.LblPlaca.Values.Text = "OBRA:"
        '
        'OBRABindingSource
        '
        Me.OBRABindingSource.DataMember = "OBRA"
        Me.OBRABindingSource.DataSource = Me.CargaDescDataSet1
        '
        'OBRATableAdapter
        '
        Me.OBRATableAdapter.ClearBeforeFill = True
        '
        'FrmRelatorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 666)
        Me.Controls.Add(Me.CmdPesquisar)
        Me.Controls.Add(Me.CmbObra)
        Me.Controls.Add(Me.LblPlaca)
        Me.Controls.Add(Me.CRView)
        Me.Name = "FrmRelatorio"
        Me.Text = "Relatório de pendências"
        CType(Me.CargaDescDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OBRABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CargaDescDataSet1 As CargaDescarga.CargaDescDataSet
    Friend WithEvents CmdPesquisar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmbObra As System.Windows.Forms.ComboBox
    Friend WithEvents LblPlaca As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OBRABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OBRATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.OBRATableAdapter
End Class
