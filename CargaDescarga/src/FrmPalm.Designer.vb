<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPalm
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
        Me.CmdPalmPC = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CmdPcPalm = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LblStatus = New System.Windows.Forms.Label
        Me.CmdImportar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CmdFechar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.CmdPalmPC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdPcPalm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdFechar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdPalmPC
        '
        Me.CmdPalmPC.DirtyPaletteCounter = 41
        Me.CmdPalmPC.Location = New System.Drawing.Point(12, 12)
        Me.CmdPalmPC.Name = "CmdPalmPC"
        Me.CmdPalmPC.Size = New System.Drawing.Size(111, 26)
        Me.CmdPalmPC.TabIndex = 0
        Me.CmdPalmPC.Text = "PALM -->> P&C"
        Me.CmdPalmPC.Values.ExtraText = ""
        Me.CmdPalmPC.Values.Image = Nothing
        Me.CmdPalmPC.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPalmPC.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPalmPC.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPalmPC.Values.Text = "PALM -->> P&C"
        '
        'CmdPcPalm
        '
        Me.CmdPcPalm.DirtyPaletteCounter = 42
        Me.CmdPcPalm.Location = New System.Drawing.Point(129, 12)
        Me.CmdPcPalm.Name = "CmdPcPalm"
        Me.CmdPcPalm.Size = New System.Drawing.Size(111, 26)
        Me.CmdPcPalm.TabIndex = 1
        Me.CmdPcPalm.Text = "PC -->> PAL&M"
        Me.CmdPcPalm.Values.ExtraText = ""
        Me.CmdPcPalm.Values.Image = Nothing
        Me.CmdPcPalm.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPcPalm.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPcPalm.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPcPalm.Values.Text = "PC -->> PAL&M"
        '
        'LblStatus
        '
        Me.LblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.Color.Red
        Me.LblStatus.Location = New System.Drawing.Point(12, 41)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(992, 199)
        Me.LblStatus.TabIndex = 4
        '
        'CmdImportar
        '
        Me.CmdImportar.DirtyPaletteCounter = 43
        Me.CmdImportar.Location = New System.Drawing.Point(246, 12)
        Me.CmdImportar.Name = "CmdImportar"
        Me.CmdImportar.Size = New System.Drawing.Size(111, 26)
        Me.CmdImportar.TabIndex = 2
        Me.CmdImportar.Text = "&IMPORTAR TXT"
        Me.CmdImportar.Values.ExtraText = ""
        Me.CmdImportar.Values.Image = Nothing
        Me.CmdImportar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdImportar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdImportar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdImportar.Values.Text = "&IMPORTAR TXT"
        '
        'CmdFechar
        '
        Me.CmdFechar.DirtyPaletteCounter = 44
        Me.CmdFechar.Location = New System.Drawing.Point(363, 12)
        Me.CmdFechar.Name = "CmdFechar"
        Me.CmdFechar.Size = New System.Drawing.Size(111, 26)
        Me.CmdFechar.TabIndex = 3
        Me.CmdFechar.Text = "&FECHAR"
        Me.CmdFechar.Values.ExtraText = ""
        Me.CmdFechar.Values.Image = Nothing
        Me.CmdFechar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdFechar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdFechar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdFechar.Values.Text = "&FECHAR"
        '
        'FrmPalm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 336)
        Me.Controls.Add(Me.CmdFechar)
        Me.Controls.Add(Me.CmdImportar)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.CmdPcPalm)
        Me.Controls.Add(Me.CmdPalmPC)
        Me.Name = "FrmPalm"
        Me.Text = "Palm"
        CType(Me.CmdPalmPC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdPcPalm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdImportar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdFechar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdPalmPC As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmdPcPalm As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents CmdImportar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmdFechar As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
