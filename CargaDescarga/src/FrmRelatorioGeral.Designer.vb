<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelatorioGeral
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edDataInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents edDataFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbObras As System.Windows.Forms.ComboBox

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.edDataInicial = New System.Windows.Forms.DateTimePicker
        Me.edDataFinal = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbObras = New System.Windows.Forms.ComboBox
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.btnFechar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data Inicial"
        '
        'edDataInicial
        '
        Me.edDataInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.edDataInicial.Location = New System.Drawing.Point(12, 70)
        Me.edDataInicial.Name = "edDataInicial"
        Me.edDataInicial.Size = New System.Drawing.Size(93, 20)
        Me.edDataInicial.TabIndex = 1
        '
        'edDataFinal
        '
        Me.edDataFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.edDataFinal.Location = New System.Drawing.Point(111, 70)
        Me.edDataFinal.Name = "edDataFinal"
        Me.edDataFinal.Size = New System.Drawing.Size(93, 20)
        Me.edDataFinal.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(108, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Data Final"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Obra"
        '
        'cbObras
        '
        Me.cbObras.FormattingEnabled = True
        Me.cbObras.Location = New System.Drawing.Point(12, 30)
        Me.cbObras.Name = "cbObras"
        Me.cbObras.Size = New System.Drawing.Size(250, 21)
        Me.cbObras.TabIndex = 0
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.Location = New System.Drawing.Point(3, 111)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(117, 48)
        Me.btnImprimir.TabIndex = 7
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(126, 111)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(117, 48)
        Me.btnFechar.TabIndex = 8
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'FrmRelatorioGeral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 171)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.cbObras)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edDataFinal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.edDataInicial)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRelatorioGeral"
        Me.Text = "Relatório Geral por Veículo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnFechar As System.Windows.Forms.Button
End Class
