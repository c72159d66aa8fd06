<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgInformativo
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
        Me.components = New System.ComponentModel.Container
        Dim SEQ_IDLabel As System.Windows.Forms.Label
        Dim NOME_OBRALabel As System.Windows.Forms.Label
        Dim DATALabel As System.Windows.Forms.Label
        Dim HORAINI_CALabel As System.Windows.Forms.Label
        Dim COD_FORNLabel As System.Windows.Forms.Label
        Dim NOME_JAZLabel As System.Windows.Forms.Label
        Dim MATERIALLabel As System.Windows.Forms.Label
        Dim VOLUMELabel As System.Windows.Forms.Label
        Dim PLACALabel As System.Windows.Forms.Label
        Dim COD_PROPLabel As System.Windows.Forms.Label
        Dim COD_LOCADOLabel As System.Windows.Forms.Label
        Dim MOTORISTALabel As System.Windows.Forms.Label
        Dim CPF_MOTLabel As System.Windows.Forms.Label
        Dim COD_MOTLabel As System.Windows.Forms.Label
        Dim SEQUENCIALabel As System.Windows.Forms.Label
        Dim COD_USULabel As System.Windows.Forms.Label
        Dim OBSLabel As System.Windows.Forms.Label
        Dim SEQ_IDLabel1 As System.Windows.Forms.Label
        Dim NOME_OBRALabel1 As System.Windows.Forms.Label
        Dim DATALabel1 As System.Windows.Forms.Label
        Dim HORAINI_DELabel As System.Windows.Forms.Label
        Dim HORAFIM_DELabel As System.Windows.Forms.Label
        Dim NOME_JAZLabel1 As System.Windows.Forms.Label
        Dim COD_FORNLabel1 As System.Windows.Forms.Label
        Dim PLACALabel1 As System.Windows.Forms.Label
        Dim COD_PROPLabel1 As System.Windows.Forms.Label
        Dim COD_LOCADOLabel1 As System.Windows.Forms.Label
        Dim MOTORISTALabel1 As System.Windows.Forms.Label
        Dim CPF_MOTLabel1 As System.Windows.Forms.Label
        Dim COD_MOTLabel1 As System.Windows.Forms.Label
        Dim COD_RUALabel As System.Windows.Forms.Label
        Dim EST_REFLabel As System.Windows.Forms.Label
        Dim EST_DESCARLabel As System.Windows.Forms.Label
        Dim CAMADALabel As System.Windows.Forms.Label
        Dim NUM_CAMADALabel As System.Windows.Forms.Label
        Dim MATERIALLabel1 As System.Windows.Forms.Label
        Dim VOLUMELabel1 As System.Windows.Forms.Label
        Dim DM_FIXOLabel As System.Windows.Forms.Label
        Dim DMLabel As System.Windows.Forms.Label
        Dim DIST_MINLabel As System.Windows.Forms.Label
        Dim DIST_REALLabel As System.Windows.Forms.Label
        Dim VFRETELabel As System.Windows.Forms.Label
        Dim TOT_FRETELabel As System.Windows.Forms.Label
        Dim OBSLabel1 As System.Windows.Forms.Label
        Dim SEQUENCIALabel1 As System.Windows.Forms.Label
        Dim COD_USULabel1 As System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.PnlDivisao = New System.Windows.Forms.Panel
        Me.LblCarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LblDescarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.DETALHAMENTOCARGABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDescDataSet = New CargaDescarga.CargaDescDataSet
        Me.DETALHAMENTOCARGATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.DETALHAMENTOCARGATableAdapter
        Me.DETALHAMENTODESCARGABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DETALHAMENTODESCARGATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.DETALHAMENTODESCARGATableAdapter
        Me.SEQ_IDTextBox = New System.Windows.Forms.TextBox
        Me.NOME_OBRATextBox = New System.Windows.Forms.TextBox
        Me.DATATextBox = New System.Windows.Forms.TextBox
        Me.COD_FORNTextBox = New System.Windows.Forms.TextBox
        Me.NOME_JAZTextBox = New System.Windows.Forms.TextBox
        Me.MATERIALTextBox = New System.Windows.Forms.TextBox
        Me.VOLUMETextBox = New System.Windows.Forms.TextBox
        Me.PLACATextBox = New System.Windows.Forms.TextBox
        Me.COD_PROPTextBox = New System.Windows.Forms.TextBox
        Me.COD_LOCADOTextBox = New System.Windows.Forms.TextBox
        Me.MOTORISTATextBox = New System.Windows.Forms.TextBox
        Me.CPF_MOTTextBox = New System.Windows.Forms.TextBox
        Me.COD_MOTTextBox = New System.Windows.Forms.TextBox
        Me.SEQUENCIATextBox = New System.Windows.Forms.TextBox
        Me.COD_USUTextBox = New System.Windows.Forms.TextBox
        Me.OBSTextBox = New System.Windows.Forms.TextBox
        Me.TxtHoraCarga = New System.Windows.Forms.TextBox
        Me.SEQ_IDTextBox1 = New System.Windows.Forms.TextBox
        Me.NOME_OBRATextBox1 = New System.Windows.Forms.TextBox
        Me.DATATextBox1 = New System.Windows.Forms.TextBox
        Me.NOME_JAZTextBox1 = New System.Windows.Forms.TextBox
        Me.COD_FORNTextBox1 = New System.Windows.Forms.TextBox
        Me.PLACATextBox1 = New System.Windows.Forms.TextBox
        Me.COD_PROPTextBox1 = New System.Windows.Forms.TextBox
        Me.COD_LOCADOTextBox1 = New System.Windows.Forms.TextBox
        Me.MOTORISTATextBox1 = New System.Windows.Forms.TextBox
        Me.CPF_MOTTextBox1 = New System.Windows.Forms.TextBox
        Me.COD_MOTTextBox1 = New System.Windows.Forms.TextBox
        Me.COD_RUATextBox = New System.Windows.Forms.TextBox
        Me.EST_REFTextBox = New System.Windows.Forms.TextBox
        Me.EST_DESCARTextBox = New System.Windows.Forms.TextBox
        Me.CAMADATextBox = New System.Windows.Forms.TextBox
        Me.NUM_CAMADATextBox = New System.Windows.Forms.TextBox
        Me.MATERIALTextBox1 = New System.Windows.Forms.TextBox
        Me.VOLUMETextBox1 = New System.Windows.Forms.TextBox
        Me.DM_FIXOTextBox = New System.Windows.Forms.TextBox
        Me.DMTextBox = New System.Windows.Forms.TextBox
        Me.DIST_MINTextBox = New System.Windows.Forms.TextBox
        Me.DIST_REALTextBox = New System.Windows.Forms.TextBox
        Me.VFRETETextBox = New System.Windows.Forms.TextBox
        Me.TOT_FRETETextBox = New System.Windows.Forms.TextBox
        Me.OBSTextBox1 = New System.Windows.Forms.TextBox
        Me.SEQUENCIATextBox1 = New System.Windows.Forms.TextBox
        Me.COD_USUTextBox1 = New System.Windows.Forms.TextBox
        Me.TxtInicio = New System.Windows.Forms.TextBox
        Me.TxtFim = New System.Windows.Forms.TextBox
        SEQ_IDLabel = New System.Windows.Forms.Label
        NOME_OBRALabel = New System.Windows.Forms.Label
        DATALabel = New System.Windows.Forms.Label
        HORAINI_CALabel = New System.Windows.Forms.Label
        COD_FORNLabel = New System.Windows.Forms.Label
        NOME_JAZLabel = New System.Windows.Forms.Label
        MATERIALLabel = New System.Windows.Forms.Label
        VOLUMELabel = New System.Windows.Forms.Label
        PLACALabel = New System.Windows.Forms.Label
        COD_PROPLabel = New System.Windows.Forms.Label
        COD_LOCADOLabel = New System.Windows.Forms.Label
        MOTORISTALabel = New System.Windows.Forms.Label
        CPF_MOTLabel = New System.Windows.Forms.Label
        COD_MOTLabel = New System.Windows.Forms.Label
        SEQUENCIALabel = New System.Windows.Forms.Label
        COD_USULabel = New System.Windows.Forms.Label
        OBSLabel = New System.Windows.Forms.Label
        SEQ_IDLabel1 = New System.Windows.Forms.Label
        NOME_OBRALabel1 = New System.Windows.Forms.Label
        DATALabel1 = New System.Windows.Forms.Label
        HORAINI_DELabel = New System.Windows.Forms.Label
        HORAFIM_DELabel = New System.Windows.Forms.Label
        NOME_JAZLabel1 = New System.Windows.Forms.Label
        COD_FORNLabel1 = New System.Windows.Forms.Label
        PLACALabel1 = New System.Windows.Forms.Label
        COD_PROPLabel1 = New System.Windows.Forms.Label
        COD_LOCADOLabel1 = New System.Windows.Forms.Label
        MOTORISTALabel1 = New System.Windows.Forms.Label
        CPF_MOTLabel1 = New System.Windows.Forms.Label
        COD_MOTLabel1 = New System.Windows.Forms.Label
        COD_RUALabel = New System.Windows.Forms.Label
        EST_REFLabel = New System.Windows.Forms.Label
        EST_DESCARLabel = New System.Windows.Forms.Label
        CAMADALabel = New System.Windows.Forms.Label
        NUM_CAMADALabel = New System.Windows.Forms.Label
        MATERIALLabel1 = New System.Windows.Forms.Label
        VOLUMELabel1 = New System.Windows.Forms.Label
        DM_FIXOLabel = New System.Windows.Forms.Label
        DMLabel = New System.Windows.Forms.Label
        DIST_MINLabel = New System.Windows.Forms.Label
        DIST_REALLabel = New System.Windows.Forms.Label
        VFRETELabel = New System.Windows.Forms.Label
        TOT_FRETELabel = New System.Windows.Forms.Label
        OBSLabel1 = New System.Windows.Forms.Label
        SEQUENCIALabel1 = New System.Windows.Forms.Label
        COD_USULabel1 = New System.Windows.Forms.Label
        CType(Me.LblCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblDescarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DETALHAMENTOCARGABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DETALHAMENTODESCARGABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SEQ_IDLabel
        '
        SEQ_IDLabel.AutoSize = True
        SEQ_IDLabel.Location = New System.Drawing.Point(104, 31)
        SEQ_IDLabel.Name = "SEQ_IDLabel"
        SEQ_IDLabel.Size = New System.Drawing.Size(21, 13)
        SEQ_IDLabel.TabIndex = 92
        SEQ_IDLabel.Text = "ID:"
        '
        'NOME_OBRALabel
        '
        NOME_OBRALabel.AutoSize = True
        NOME_OBRALabel.Location = New System.Drawing.Point(85, 57)
        NOME_OBRALabel.Name = "NOME_OBRALabel"
        NOME_OBRALabel.Size = New System.Drawing.Size(40, 13)
        NOME_OBRALabel.TabIndex = 94
        NOME_OBRALabel.Text = "OBRA:"
        '
        'DATALabel
        '
        DATALabel.AutoSize = True
        DATALabel.Location = New System.Drawing.Point(86, 83)
        DATALabel.Name = "DATALabel"
        DATALabel.Size = New System.Drawing.Size(39, 13)
        DATALabel.TabIndex = 96
        DATALabel.Text = "DATA:"
        '
        'HORAINI_CALabel
        '
        HORAINI_CALabel.AutoSize = True
        HORAINI_CALabel.Location = New System.Drawing.Point(84, 109)
        HORAINI_CALabel.Name = "HORAINI_CALabel"
        HORAINI_CALabel.Size = New System.Drawing.Size(41, 13)
        HORAINI_CALabel.TabIndex = 98
        HORAINI_CALabel.Text = "HORA:"
        '
        'COD_FORNLabel
        '
        COD_FORNLabel.AutoSize = True
        COD_FORNLabel.Location = New System.Drawing.Point(11, 135)
        COD_FORNLabel.Name = "COD_FORNLabel"
        COD_FORNLabel.Size = New System.Drawing.Size(114, 13)
        COD_FORNLabel.TabIndex = 100
        COD_FORNLabel.Text = "CÓD. FORNECEDOR:"
        '
        'NOME_JAZLabel
        '
        NOME_JAZLabel.AutoSize = True
        NOME_JAZLabel.Location = New System.Drawing.Point(78, 161)
        NOME_JAZLabel.Name = "NOME_JAZLabel"
        NOME_JAZLabel.Size = New System.Drawing.Size(47, 13)
        NOME_JAZLabel.TabIndex = 102
        NOME_JAZLabel.Text = "JAZIDA:"
        '
        'MATERIALLabel
        '
        MATERIALLabel.AutoSize = True
        MATERIALLabel.Location = New System.Drawing.Point(61, 187)
        MATERIALLabel.Name = "MATERIALLabel"
        MATERIALLabel.Size = New System.Drawing.Size(64, 13)
        MATERIALLabel.TabIndex = 104
        MATERIALLabel.Text = "MATERIAL:"
        '
        'VOLUMELabel
        '
        VOLUMELabel.AutoSize = True
        VOLUMELabel.Location = New System.Drawing.Point(70, 213)
        VOLUMELabel.Name = "VOLUMELabel"
        VOLUMELabel.Size = New System.Drawing.Size(55, 13)
        VOLUMELabel.TabIndex = 106
        VOLUMELabel.Text = "VOLUME:"
        '
        'PLACALabel
        '
        PLACALabel.AutoSize = True
        PLACALabel.Location = New System.Drawing.Point(81, 239)
        PLACALabel.Name = "PLACALabel"
        PLACALabel.Size = New System.Drawing.Size(44, 13)
        PLACALabel.TabIndex = 108
        PLACALabel.Text = "PLACA:"
        '
        'COD_PROPLabel
        '
        COD_PROPLabel.AutoSize = True
        COD_PROPLabel.Location = New System.Drawing.Point(5, 265)
        COD_PROPLabel.Name = "COD_PROPLabel"
        COD_PROPLabel.Size = New System.Drawing.Size(120, 13)
        COD_PROPLabel.TabIndex = 110
        COD_PROPLabel.Text = "CÓD. PROPRIETÁRIO:"
        '
        'COD_LOCADOLabel
        '
        COD_LOCADOLabel.AutoSize = True
        COD_LOCADOLabel.Location = New System.Drawing.Point(27, 291)
        COD_LOCADOLabel.Name = "COD_LOCADOLabel"
        COD_LOCADOLabel.Size = New System.Drawing.Size(98, 13)
        COD_LOCADOLabel.TabIndex = 112
        COD_LOCADOLabel.Text = "CÓD. LOCADORA:"
        '
        'MOTORISTALabel
        '
        MOTORISTALabel.AutoSize = True
        MOTORISTALabel.Location = New System.Drawing.Point(51, 317)
        MOTORISTALabel.Name = "MOTORISTALabel"
        MOTORISTALabel.Size = New System.Drawing.Size(74, 13)
        MOTORISTALabel.TabIndex = 114
        MOTORISTALabel.Text = "MOTORISTA:"
        '
        'CPF_MOTLabel
        '
        CPF_MOTLabel.AutoSize = True
        CPF_MOTLabel.Location = New System.Drawing.Point(95, 343)
        CPF_MOTLabel.Name = "CPF_MOTLabel"
        CPF_MOTLabel.Size = New System.Drawing.Size(30, 13)
        CPF_MOTLabel.TabIndex = 116
        CPF_MOTLabel.Text = "CPF:"
        '
        'COD_MOTLabel
        '
        COD_MOTLabel.AutoSize = True
        COD_MOTLabel.Location = New System.Drawing.Point(22, 369)
        COD_MOTLabel.Name = "COD_MOTLabel"
        COD_MOTLabel.Size = New System.Drawing.Size(103, 13)
        COD_MOTLabel.TabIndex = 118
        COD_MOTLabel.Text = "CÓD. MOTORISTA:"
        '
        'SEQUENCIALabel
        '
        SEQUENCIALabel.AutoSize = True
        SEQUENCIALabel.Location = New System.Drawing.Point(53, 395)
        SEQUENCIALabel.Name = "SEQUENCIALabel"
        SEQUENCIALabel.Size = New System.Drawing.Size(72, 13)
        SEQUENCIALabel.TabIndex = 120
        SEQUENCIALabel.Text = "SEQÜÊNCIA:"
        '
        'COD_USULabel
        '
        COD_USULabel.AutoSize = True
        COD_USULabel.Location = New System.Drawing.Point(37, 421)
        COD_USULabel.Name = "COD_USULabel"
        COD_USULabel.Size = New System.Drawing.Size(88, 13)
        COD_USULabel.TabIndex = 122
        COD_USULabel.Text = "CÓD. USUÁRIO:"
        '
        'OBSLabel
        '
        OBSLabel.AutoSize = True
        OBSLabel.Location = New System.Drawing.Point(42, 447)
        OBSLabel.Name = "OBSLabel"
        OBSLabel.Size = New System.Drawing.Size(83, 13)
        OBSLabel.TabIndex = 124
        OBSLabel.Text = "OBSERVAÇÃO:"
        '
        'SEQ_IDLabel1
        '
        SEQ_IDLabel1.AutoSize = True
        SEQ_IDLabel1.Location = New System.Drawing.Point(434, 31)
        SEQ_IDLabel1.Name = "SEQ_IDLabel1"
        SEQ_IDLabel1.Size = New System.Drawing.Size(21, 13)
        SEQ_IDLabel1.TabIndex = 126
        SEQ_IDLabel1.Text = "ID:"
        '
        'NOME_OBRALabel1
        '
        NOME_OBRALabel1.AutoSize = True
        NOME_OBRALabel1.Location = New System.Drawing.Point(415, 57)
        NOME_OBRALabel1.Name = "NOME_OBRALabel1"
        NOME_OBRALabel1.Size = New System.Drawing.Size(40, 13)
        NOME_OBRALabel1.TabIndex = 128
        NOME_OBRALabel1.Text = "OBRA:"
        '
        'DATALabel1
        '
        DATALabel1.AutoSize = True
        DATALabel1.Location = New System.Drawing.Point(416, 83)
        DATALabel1.Name = "DATALabel1"
        DATALabel1.Size = New System.Drawing.Size(39, 13)
        DATALabel1.TabIndex = 130
        DATALabel1.Text = "DATA:"
        '
        'HORAINI_DELabel
        '
        HORAINI_DELabel.AutoSize = True
        HORAINI_DELabel.Location = New System.Drawing.Point(351, 109)
        HORAINI_DELabel.Name = "HORAINI_DELabel"
        HORAINI_DELabel.Size = New System.Drawing.Size(104, 13)
        HORAINI_DELabel.TabIndex = 132
        HORAINI_DELabel.Text = "INÍCIO DESCARGA:"
        '
        'HORAFIM_DELabel
        '
        HORAFIM_DELabel.AutoSize = True
        HORAFIM_DELabel.Location = New System.Drawing.Point(365, 135)
        HORAFIM_DELabel.Name = "HORAFIM_DELabel"
        HORAFIM_DELabel.Size = New System.Drawing.Size(90, 13)
        HORAFIM_DELabel.TabIndex = 134
        HORAFIM_DELabel.Text = "FIM DESCARGA:"
        '
        'NOME_JAZLabel1
        '
        NOME_JAZLabel1.AutoSize = True
        NOME_JAZLabel1.Location = New System.Drawing.Point(408, 161)
        NOME_JAZLabel1.Name = "NOME_JAZLabel1"
        NOME_JAZLabel1.Size = New System.Drawing.Size(47, 13)
        NOME_JAZLabel1.TabIndex = 136
        NOME_JAZLabel1.Text = "JAZIDA:"
        '
        'COD_FORNLabel1
        '
        COD_FORNLabel1.AutoSize = True
        COD_FORNLabel1.Location = New System.Drawing.Point(341, 187)
        COD_FORNLabel1.Name = "COD_FORNLabel1"
        COD_FORNLabel1.Size = New System.Drawing.Size(114, 13)
        COD_FORNLabel1.TabIndex = 138
        COD_FORNLabel1.Text = "CÓD. FORNECEDOR:"
        '
        'PLACALabel1
        '
        PLACALabel1.AutoSize = True
        PLACALabel1.Location = New System.Drawing.Point(411, 213)
        PLACALabel1.Name = "PLACALabel1"
        PLACALabel1.Size = New System.Drawing.Size(44, 13)
        PLACALabel1.TabIndex = 140
        PLACALabel1.Text = "PLACA:"
        '
        'COD_PROPLabel1
        '
        COD_PROPLabel1.AutoSize = True
        COD_PROPLabel1.Location = New System.Drawing.Point(335, 239)
        COD_PROPLabel1.Name = "COD_PROPLabel1"
        COD_PROPLabel1.Size = New System.Drawing.Size(120, 13)
        COD_PROPLabel1.TabIndex = 142
        COD_PROPLabel1.Text = "CÓD. PROPRIETÁRIO:"
        '
        'COD_LOCADOLabel1
        '
        COD_LOCADOLabel1.AutoSize = True
        COD_LOCADOLabel1.Location = New System.Drawing.Point(357, 265)
        COD_LOCADOLabel1.Name = "COD_LOCADOLabel1"
        COD_LOCADOLabel1.Size = New System.Drawing.Size(98, 13)
        COD_LOCADOLabel1.TabIndex = 144
        COD_LOCADOLabel1.Text = "CÓD. LOCADORA:"
        '
        'MOTORISTALabel1
        '
        MOTORISTALabel1.AutoSize = True
        MOTORISTALabel1.Location = New System.Drawing.Point(381, 291)
        MOTORISTALabel1.Name = "MOTORISTALabel1"
        MOTORISTALabel1.Size = New System.Drawing.Size(74, 13)
        MOTORISTALabel1.TabIndex = 146
        MOTORISTALabel1.Text = "MOTORISTA:"
        '
        'CPF_MOTLabel1
        '
        CPF_MOTLabel1.AutoSize = True
        CPF_MOTLabel1.Location = New System.Drawing.Point(425, 317)
        CPF_MOTLabel1.Name = "CPF_MOTLabel1"
        CPF_MOTLabel1.Size = New System.Drawing.Size(30, 13)
        CPF_MOTLabel1.TabIndex = 148
        CPF_MOTLabel1.Text = "CPF:"
        '
        'COD_MOTLabel1
        '
        COD_MOTLabel1.AutoSize = True
        COD_MOTLabel1.Location = New System.Drawing.Point(352, 343)
        COD_MOTLabel1.Name = "COD_MOTLabel1"
        COD_MOTLabel1.Size = New System.Drawing.Size(103, 13)
        COD_MOTLabel1.TabIndex = 150
        COD_MOTLabel1.Text = "CÓD. MOTORISTA:"
        '
        'COD_RUALabel
        '
        COD_RUALabel.AutoSize = True
        COD_RUALabel.Location = New System.Drawing.Point(422, 369)
        COD_RUALabel.Name = "COD_RUALabel"
        COD_RUALabel.Size = New System.Drawing.Size(33, 13)
        COD_RUALabel.TabIndex = 152
        COD_RUALabel.Text = "RUA:"
        '
        'EST_REFLabel
        '
        EST_REFLabel.AutoSize = True
        EST_REFLabel.Location = New System.Drawing.Point(314, 395)
        EST_REFLabel.Name = "EST_REFLabel"
        EST_REFLabel.Size = New System.Drawing.Size(141, 13)
        EST_REFLabel.TabIndex = 154
        EST_REFLabel.Text = "ESTACA DE REFERÊNCIA:"
        '
        'EST_DESCARLabel
        '
        EST_DESCARLabel.AutoSize = True
        EST_DESCARLabel.Location = New System.Drawing.Point(323, 421)
        EST_DESCARLabel.Name = "EST_DESCARLabel"
        EST_DESCARLabel.Size = New System.Drawing.Size(132, 13)
        EST_DESCARLabel.TabIndex = 156
        EST_DESCARLabel.Text = "ESTACA DE DESCARGA:"
        '
        'CAMADALabel
        '
        CAMADALabel.AutoSize = True
        CAMADALabel.Location = New System.Drawing.Point(702, 31)
        CAMADALabel.Name = "CAMADALabel"
        CAMADALabel.Size = New System.Drawing.Size(55, 13)
        CAMADALabel.TabIndex = 158
        CAMADALabel.Text = "CAMADA:"
        '
        'NUM_CAMADALabel
        '
        NUM_CAMADALabel.AutoSize = True
        NUM_CAMADALabel.Location = New System.Drawing.Point(633, 57)
        NUM_CAMADALabel.Name = "NUM_CAMADALabel"
        NUM_CAMADALabel.Size = New System.Drawing.Size(124, 13)
        NUM_CAMADALabel.TabIndex = 160
        NUM_CAMADALabel.Text = "NÚMERO DA CAMADA:"
        '
        'MATERIALLabel1
        '
        MATERIALLabel1.AutoSize = True
        MATERIALLabel1.Location = New System.Drawing.Point(693, 83)
        MATERIALLabel1.Name = "MATERIALLabel1"
        MATERIALLabel1.Size = New System.Drawing.Size(64, 13)
        MATERIALLabel1.TabIndex = 162
        MATERIALLabel1.Text = "MATERIAL:"
        '
        'VOLUMELabel1
        '
        VOLUMELabel1.AutoSize = True
        VOLUMELabel1.Location = New System.Drawing.Point(702, 109)
        VOLUMELabel1.Name = "VOLUMELabel1"
        VOLUMELabel1.Size = New System.Drawing.Size(55, 13)
        VOLUMELabel1.TabIndex = 164
        VOLUMELabel1.Text = "VOLUME:"
        '
        'DM_FIXOLabel
        '
        DM_FIXOLabel.AutoSize = True
        DM_FIXOLabel.Location = New System.Drawing.Point(694, 135)
        DM_FIXOLabel.Name = "DM_FIXOLabel"
        DM_FIXOLabel.Size = New System.Drawing.Size(63, 13)
        DM_FIXOLabel.TabIndex = 166
        DM_FIXOLabel.Text = "DMT/FIXO:"
        '
        'DMLabel
        '
        DMLabel.AutoSize = True
        DMLabel.Location = New System.Drawing.Point(648, 161)
        DMLabel.Name = "DMLabel"
        DMLabel.Size = New System.Drawing.Size(109, 13)
        DMLabel.TabIndex = 168
        DMLabel.Text = "DISTÂNCIA MORTA:"
        '
        'DIST_MINLabel
        '
        DIST_MINLabel.AutoSize = True
        DIST_MINLabel.Location = New System.Drawing.Point(648, 187)
        DIST_MINLabel.Name = "DIST_MINLabel"
        DIST_MINLabel.Size = New System.Drawing.Size(109, 13)
        DIST_MINLabel.TabIndex = 170
        DIST_MINLabel.Text = "DISTÂNCIA MÍNIMA:"
        '
        'DIST_REALLabel
        '
        DIST_REALLabel.AutoSize = True
        DIST_REALLabel.Location = New System.Drawing.Point(659, 213)
        DIST_REALLabel.Name = "DIST_REALLabel"
        DIST_REALLabel.Size = New System.Drawing.Size(98, 13)
        DIST_REALLabel.TabIndex = 172
        DIST_REALLabel.Text = "DISTÂNCIA REAL:"
        '
        'VFRETELabel
        '
        VFRETELabel.AutoSize = True
        VFRETELabel.Location = New System.Drawing.Point(673, 239)
        VFRETELabel.Name = "VFRETELabel"
        VFRETELabel.Size = New System.Drawing.Size(84, 13)
        VFRETELabel.TabIndex = 174
        VFRETELabel.Text = "VALOR FRETE:"
        '
        'TOT_FRETELabel
        '
        TOT_FRETELabel.AutoSize = True
        TOT_FRETELabel.Location = New System.Drawing.Point(674, 265)
        TOT_FRETELabel.Name = "TOT_FRETELabel"
        TOT_FRETELabel.Size = New System.Drawing.Size(83, 13)
        TOT_FRETELabel.TabIndex = 176
        TOT_FRETELabel.Text = "TOTAL FRETE:"
        '
        'OBSLabel1
        '
        OBSLabel1.AutoSize = True
        OBSLabel1.Location = New System.Drawing.Point(372, 450)
        OBSLabel1.Name = "OBSLabel1"
        OBSLabel1.Size = New System.Drawing.Size(83, 13)
        OBSLabel1.TabIndex = 178
        OBSLabel1.Text = "OBSERVAÇÃO:"
        '
        'SEQUENCIALabel1
        '
        SEQUENCIALabel1.AutoSize = True
        SEQUENCIALabel1.Location = New System.Drawing.Point(685, 291)
        SEQUENCIALabel1.Name = "SEQUENCIALabel1"
        SEQUENCIALabel1.Size = New System.Drawing.Size(72, 13)
        SEQUENCIALabel1.TabIndex = 180
        SEQUENCIALabel1.Text = "SEQÜÊNCIA:"
        '
        'COD_USULabel1
        '
        COD_USULabel1.AutoSize = True
        COD_USULabel1.Location = New System.Drawing.Point(669, 317)
        COD_USULabel1.Name = "COD_USULabel1"
        COD_USULabel1.Size = New System.Drawing.Size(88, 13)
        COD_USULabel1.TabIndex = 182
        COD_USULabel1.Text = "CÓD. USUÁRIO:"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(865, 563)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'PnlDivisao
        '
        Me.PnlDivisao.BackColor = System.Drawing.SystemColors.Desktop
        Me.PnlDivisao.Location = New System.Drawing.Point(303, 0)
        Me.PnlDivisao.Name = "PnlDivisao"
        Me.PnlDivisao.Size = New System.Drawing.Size(5, 594)
        Me.PnlDivisao.TabIndex = 90
        '
        'LblCarga
        '
        Me.LblCarga.AutoSize = False
        Me.LblCarga.DirtyPaletteCounter = 71
        Me.LblCarga.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.LblCarga.Location = New System.Drawing.Point(5, 0)
        Me.LblCarga.Name = "LblCarga"
        Me.LblCarga.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.LblCarga.Size = New System.Drawing.Size(292, 24)
        Me.LblCarga.TabIndex = 91
        Me.LblCarga.Text = "CARGA"
        Me.LblCarga.Values.ExtraText = ""
        Me.LblCarga.Values.Image = Nothing
        Me.LblCarga.Values.Text = "CARGA"
        '
        'LblDescarga
        '
        Me.LblDescarga.AutoSize = False
        Me.LblDescarga.DirtyPaletteCounter = 73
        Me.LblDescarga.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.LblDescarga.Location = New System.Drawing.Point(314, 0)
        Me.LblDescarga.Name = "LblDescarga"
        Me.LblDescarga.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.LblDescarga.Size = New System.Drawing.Size(624, 24)
        Me.LblDescarga.TabIndex = 92
        Me.LblDescarga.Text = "DESCARGA"
        Me.LblDescarga.Values.ExtraText = ""
        Me.LblDescarga.Values.Image = Nothing
        Me.LblDescarga.Values.Text = "DESCARGA"
        '
        'DETALHAMENTOCARGABindingSource
        '
        Me.DETALHAMENTOCARGABindingSource.DataMember = "DETALHAMENTOCARGA"
        Me.DETALHAMENTOCARGABindingSource.DataSource = Me.CargaDescDataSet
        '
        'CargaDescDataSet
        '
        Me.CargaDescDataSet.DataSetName = "CargaDescDataSet"
        Me.CargaDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DETALHAMENTOCARGATableAdapter
        '
        Me.DETALHAMENTOCARGATableAdapter.ClearBeforeFill = True
        '
        'DETALHAMENTODESCARGABindingSource
        '
        Me.DETALHAMENTODESCARGABindingSource.DataMember = "DETALHAMENTODESCARGA"
        Me.DETALHAMENTODESCARGABindingSource.DataSource = Me.CargaDescDataSet
        '
        'DETALHAMENTODESCARGATableAdapter
        '
        Me.DETALHAMENTODESCARGATableAdapter.ClearBeforeFill = True
        '
        'SEQ_IDTextBox
        '
        Me.SEQ_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "SEQ_ID", True))
        Me.SEQ_IDTextBox.Location = New System.Drawing.Point(131, 28)
        Me.SEQ_IDTextBox.Name = "SEQ_IDTextBox"
        Me.SEQ_IDTextBox.Size = New System.Drawing.Size(166, 20)
        Me.SEQ_IDTextBox.TabIndex = 93
        '
        'NOME_OBRATextBox
        '
        Me.NOME_OBRATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "NOME_OBRA", True))
        Me.NOME_OBRATextBox.Location = New System.Drawing.Point(131, 54)
        Me.NOME_OBRATextBox.Name = "NOME_OBRATextBox"
        Me.NOME_OBRATextBox.Size = New System.Drawing.Size(166, 20)
        Me.NOME_OBRATextBox.TabIndex = 95
        '
        'DATATextBox
        '
        Me.DATATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "DATA", True))
        Me.DATATextBox.Location = New System.Drawing.Point(131, 80)
        Me.DATATextBox.Name = "DATATextBox"
        Me.DATATextBox.Size = New System.Drawing.Size(76, 20)
        Me.DATATextBox.TabIndex = 97
        '
        'COD_FORNTextBox
        '
        Me.COD_FORNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "COD_FORN", True))
        Me.COD_FORNTextBox.Location = New System.Drawing.Point(131, 132)
        Me.COD_FORNTextBox.Name = "COD_FORNTextBox"
        Me.COD_FORNTextBox.Size = New System.Drawing.Size(166, 20)
        Me.COD_FORNTextBox.TabIndex = 101
        '
        'NOME_JAZTextBox
        '
        Me.NOME_JAZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "NOME_JAZ", True))
        Me.NOME_JAZTextBox.Location = New System.Drawing.Point(131, 158)
        Me.NOME_JAZTextBox.Name = "NOME_JAZTextBox"
        Me.NOME_JAZTextBox.Size = New System.Drawing.Size(166, 20)
        Me.NOME_JAZTextBox.TabIndex = 103
        '
        'MATERIALTextBox
        '
        Me.MATERIALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "MATERIAL", True))
        Me.MATERIALTextBox.Location = New System.Drawing.Point(131, 184)
        Me.MATERIALTextBox.Name = "MATERIALTextBox"
        Me.MATERIALTextBox.Size = New System.Drawing.Size(166, 20)
        Me.MATERIALTextBox.TabIndex = 105
        '
        'VOLUMETextBox
        '
        Me.VOLUMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "VOLUME", True))
        Me.VOLUMETextBox.Location = New System.Drawing.Point(131, 210)
        Me.VOLUMETextBox.Name = "VOLUMETextBox"
        Me.VOLUMETextBox.Size = New System.Drawing.Size(166, 20)
        Me.VOLUMETextBox.TabIndex = 107
        '
        'PLACATextBox
        '
        Me.PLACATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "PLACA", True))
        Me.PLACATextBox.Location = New System.Drawing.Point(131, 236)
        Me.PLACATextBox.Name = "PLACATextBox"
        Me.PLACATextBox.Size = New System.Drawing.Size(76, 20)
        Me.PLACATextBox.TabIndex = 109
        '
        'COD_PROPTextBox
        '
        Me.COD_PROPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "COD_PROP", True))
        Me.COD_PROPTextBox.Location = New System.Drawing.Point(131, 262)
        Me.COD_PROPTextBox.Name = "COD_PROPTextBox"
        Me.COD_PROPTextBox.Size = New System.Drawing.Size(166, 20)
        Me.COD_PROPTextBox.TabIndex = 111
        '
        'COD_LOCADOTextBox
        '
        Me.COD_LOCADOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "COD_LOCADO", True))
        Me.COD_LOCADOTextBox.Location = New System.Drawing.Point(131, 288)
        Me.COD_LOCADOTextBox.Name = "COD_LOCADOTextBox"
        Me.COD_LOCADOTextBox.Size = New System.Drawing.Size(166, 20)
        Me.COD_LOCADOTextBox.TabIndex = 113
        '
        'MOTORISTATextBox
        '
        Me.MOTORISTATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "MOTORISTA", True))
        Me.MOTORISTATextBox.Location = New System.Drawing.Point(131, 314)
        Me.MOTORISTATextBox.Name = "MOTORISTATextBox"
        Me.MOTORISTATextBox.Size = New System.Drawing.Size(166, 20)
        Me.MOTORISTATextBox.TabIndex = 115
        '
        'CPF_MOTTextBox
        '
        Me.CPF_MOTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "CPF_MOT", True))
        Me.CPF_MOTTextBox.Location = New System.Drawing.Point(131, 340)
        Me.CPF_MOTTextBox.Name = "CPF_MOTTextBox"
        Me.CPF_MOTTextBox.Size = New System.Drawing.Size(93, 20)
        Me.CPF_MOTTextBox.TabIndex = 117
        '
        'COD_MOTTextBox
        '
        Me.COD_MOTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "COD_MOT", True))
        Me.COD_MOTTextBox.Location = New System.Drawing.Point(131, 366)
        Me.COD_MOTTextBox.Name = "COD_MOTTextBox"
        Me.COD_MOTTextBox.Size = New System.Drawing.Size(166, 20)
        Me.COD_MOTTextBox.TabIndex = 119
        '
        'SEQUENCIATextBox
        '
        Me.SEQUENCIATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "SEQUENCIA", True))
        Me.SEQUENCIATextBox.Location = New System.Drawing.Point(131, 392)
        Me.SEQUENCIATextBox.Name = "SEQUENCIATextBox"
        Me.SEQUENCIATextBox.Size = New System.Drawing.Size(166, 20)
        Me.SEQUENCIATextBox.TabIndex = 121
        '
        'COD_USUTextBox
        '
        Me.COD_USUTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "COD_USU", True))
        Me.COD_USUTextBox.Location = New System.Drawing.Point(131, 418)
        Me.COD_USUTextBox.Name = "COD_USUTextBox"
        Me.COD_USUTextBox.Size = New System.Drawing.Size(166, 20)
        Me.COD_USUTextBox.TabIndex = 123
        '
        'OBSTextBox
        '
        Me.OBSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTOCARGABindingSource, "OBS", True))
        Me.OBSTextBox.Location = New System.Drawing.Point(131, 444)
        Me.OBSTextBox.Multiline = True
        Me.OBSTextBox.Name = "OBSTextBox"
        Me.OBSTextBox.Size = New System.Drawing.Size(166, 150)
        Me.OBSTextBox.TabIndex = 125
        '
        'TxtHoraCarga
        '
        Me.TxtHoraCarga.Location = New System.Drawing.Point(131, 106)
        Me.TxtHoraCarga.Name = "TxtHoraCarga"
        Me.TxtHoraCarga.Size = New System.Drawing.Size(41, 20)
        Me.TxtHoraCarga.TabIndex = 126
        '
        'SEQ_IDTextBox1
        '
        Me.SEQ_IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "SEQ_ID", True))
        Me.SEQ_IDTextBox1.Location = New System.Drawing.Point(461, 28)
        Me.SEQ_IDTextBox1.Name = "SEQ_IDTextBox1"
        Me.SEQ_IDTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.SEQ_IDTextBox1.TabIndex = 127
        '
        'NOME_OBRATextBox1
        '
        Me.NOME_OBRATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "NOME_OBRA", True))
        Me.NOME_OBRATextBox1.Location = New System.Drawing.Point(461, 54)
        Me.NOME_OBRATextBox1.Name = "NOME_OBRATextBox1"
        Me.NOME_OBRATextBox1.Size = New System.Drawing.Size(166, 20)
        Me.NOME_OBRATextBox1.TabIndex = 129
        '
        'DATATextBox1
        '
        Me.DATATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "DATA", True))
        Me.DATATextBox1.Location = New System.Drawing.Point(461, 80)
        Me.DATATextBox1.Name = "DATATextBox1"
        Me.DATATextBox1.Size = New System.Drawing.Size(76, 20)
        Me.DATATextBox1.TabIndex = 131
        '
        'NOME_JAZTextBox1
        '
        Me.NOME_JAZTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "NOME_JAZ", True))
        Me.NOME_JAZTextBox1.Location = New System.Drawing.Point(461, 158)
        Me.NOME_JAZTextBox1.Name = "NOME_JAZTextBox1"
        Me.NOME_JAZTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.NOME_JAZTextBox1.TabIndex = 137
        '
        'COD_FORNTextBox1
        '
        Me.COD_FORNTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "COD_FORN", True))
        Me.COD_FORNTextBox1.Location = New System.Drawing.Point(461, 184)
        Me.COD_FORNTextBox1.Name = "COD_FORNTextBox1"
        Me.COD_FORNTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.COD_FORNTextBox1.TabIndex = 139
        '
        'PLACATextBox1
        '
        Me.PLACATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "PLACA", True))
        Me.PLACATextBox1.Location = New System.Drawing.Point(461, 210)
        Me.PLACATextBox1.Name = "PLACATextBox1"
        Me.PLACATextBox1.Size = New System.Drawing.Size(93, 20)
        Me.PLACATextBox1.TabIndex = 141
        '
        'COD_PROPTextBox1
        '
        Me.COD_PROPTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "COD_PROP", True))
        Me.COD_PROPTextBox1.Location = New System.Drawing.Point(461, 236)
        Me.COD_PROPTextBox1.Name = "COD_PROPTextBox1"
        Me.COD_PROPTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.COD_PROPTextBox1.TabIndex = 143
        '
        'COD_LOCADOTextBox1
        '
        Me.COD_LOCADOTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "COD_LOCADO", True))
        Me.COD_LOCADOTextBox1.Location = New System.Drawing.Point(461, 262)
        Me.COD_LOCADOTextBox1.Name = "COD_LOCADOTextBox1"
        Me.COD_LOCADOTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.COD_LOCADOTextBox1.TabIndex = 145
        '
        'MOTORISTATextBox1
        '
        Me.MOTORISTATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "MOTORISTA", True))
        Me.MOTORISTATextBox1.Location = New System.Drawing.Point(461, 288)
        Me.MOTORISTATextBox1.Name = "MOTORISTATextBox1"
        Me.MOTORISTATextBox1.Size = New System.Drawing.Size(166, 20)
        Me.MOTORISTATextBox1.TabIndex = 147
        '
        'CPF_MOTTextBox1
        '
        Me.CPF_MOTTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "CPF_MOT", True))
        Me.CPF_MOTTextBox1.Location = New System.Drawing.Point(461, 314)
        Me.CPF_MOTTextBox1.Name = "CPF_MOTTextBox1"
        Me.CPF_MOTTextBox1.Size = New System.Drawing.Size(93, 20)
        Me.CPF_MOTTextBox1.TabIndex = 149
        '
        'COD_MOTTextBox1
        '
        Me.COD_MOTTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "COD_MOT", True))
        Me.COD_MOTTextBox1.Location = New System.Drawing.Point(461, 340)
        Me.COD_MOTTextBox1.Name = "COD_MOTTextBox1"
        Me.COD_MOTTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.COD_MOTTextBox1.TabIndex = 151
        '
        'COD_RUATextBox
        '
        Me.COD_RUATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "COD_RUA", True))
        Me.COD_RUATextBox.Location = New System.Drawing.Point(461, 366)
        Me.COD_RUATextBox.Name = "COD_RUATextBox"
        Me.COD_RUATextBox.Size = New System.Drawing.Size(166, 20)
        Me.COD_RUATextBox.TabIndex = 153
        '
        'EST_REFTextBox
        '
        Me.EST_REFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "EST_REF", True))
        Me.EST_REFTextBox.Location = New System.Drawing.Point(461, 392)
        Me.EST_REFTextBox.Name = "EST_REFTextBox"
        Me.EST_REFTextBox.Size = New System.Drawing.Size(166, 20)
        Me.EST_REFTextBox.TabIndex = 155
        '
        'EST_DESCARTextBox
        '
        Me.EST_DESCARTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "EST_DESCAR", True))
        Me.EST_DESCARTextBox.Location = New System.Drawing.Point(461, 418)
        Me.EST_DESCARTextBox.Name = "EST_DESCARTextBox"
        Me.EST_DESCARTextBox.Size = New System.Drawing.Size(166, 20)
        Me.EST_DESCARTextBox.TabIndex = 157
        '
        'CAMADATextBox
        '
        Me.CAMADATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "CAMADA", True))
        Me.CAMADATextBox.Location = New System.Drawing.Point(763, 28)
        Me.CAMADATextBox.Name = "CAMADATextBox"
        Me.CAMADATextBox.Size = New System.Drawing.Size(166, 20)
        Me.CAMADATextBox.TabIndex = 159
        '
        'NUM_CAMADATextBox
        '
        Me.NUM_CAMADATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "NUM_CAMADA", True))
        Me.NUM_CAMADATextBox.Location = New System.Drawing.Point(763, 54)
        Me.NUM_CAMADATextBox.Name = "NUM_CAMADATextBox"
        Me.NUM_CAMADATextBox.Size = New System.Drawing.Size(58, 20)
        Me.NUM_CAMADATextBox.TabIndex = 161
        '
        'MATERIALTextBox1
        '
        Me.MATERIALTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "MATERIAL", True))
        Me.MATERIALTextBox1.Location = New System.Drawing.Point(763, 80)
        Me.MATERIALTextBox1.Name = "MATERIALTextBox1"
        Me.MATERIALTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.MATERIALTextBox1.TabIndex = 163
        '
        'VOLUMETextBox1
        '
        Me.VOLUMETextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "VOLUME", True))
        Me.VOLUMETextBox1.Location = New System.Drawing.Point(763, 106)
        Me.VOLUMETextBox1.Name = "VOLUMETextBox1"
        Me.VOLUMETextBox1.Size = New System.Drawing.Size(58, 20)
        Me.VOLUMETextBox1.TabIndex = 165
        '
        'DM_FIXOTextBox
        '
        Me.DM_FIXOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "DM_FIXO", True))
        Me.DM_FIXOTextBox.Location = New System.Drawing.Point(763, 132)
        Me.DM_FIXOTextBox.Name = "DM_FIXOTextBox"
        Me.DM_FIXOTextBox.Size = New System.Drawing.Size(90, 20)
        Me.DM_FIXOTextBox.TabIndex = 167
        '
        'DMTextBox
        '
        Me.DMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "DM", True))
        Me.DMTextBox.Location = New System.Drawing.Point(763, 158)
        Me.DMTextBox.Name = "DMTextBox"
        Me.DMTextBox.Size = New System.Drawing.Size(70, 20)
        Me.DMTextBox.TabIndex = 169
        '
        'DIST_MINTextBox
        '
        Me.DIST_MINTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "DIST_MIN", True))
        Me.DIST_MINTextBox.Location = New System.Drawing.Point(763, 184)
        Me.DIST_MINTextBox.Name = "DIST_MINTextBox"
        Me.DIST_MINTextBox.Size = New System.Drawing.Size(70, 20)
        Me.DIST_MINTextBox.TabIndex = 171
        '
        'DIST_REALTextBox
        '
        Me.DIST_REALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "DIST_REAL", True))
        Me.DIST_REALTextBox.Location = New System.Drawing.Point(763, 210)
        Me.DIST_REALTextBox.Name = "DIST_REALTextBox"
        Me.DIST_REALTextBox.Size = New System.Drawing.Size(70, 20)
        Me.DIST_REALTextBox.TabIndex = 173
        '
        'VFRETETextBox
        '
        Me.VFRETETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "VFRETE", True))
        Me.VFRETETextBox.Location = New System.Drawing.Point(763, 236)
        Me.VFRETETextBox.Name = "VFRETETextBox"
        Me.VFRETETextBox.Size = New System.Drawing.Size(70, 20)
        Me.VFRETETextBox.TabIndex = 175
        '
        'TOT_FRETETextBox
        '
        Me.TOT_FRETETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "TOT_FRETE", True))
        Me.TOT_FRETETextBox.Location = New System.Drawing.Point(763, 262)
        Me.TOT_FRETETextBox.Name = "TOT_FRETETextBox"
        Me.TOT_FRETETextBox.Size = New System.Drawing.Size(70, 20)
        Me.TOT_FRETETextBox.TabIndex = 177
        '
        'OBSTextBox1
        '
        Me.OBSTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "OBS", True))
        Me.OBSTextBox1.Location = New System.Drawing.Point(461, 447)
        Me.OBSTextBox1.Multiline = True
        Me.OBSTextBox1.Name = "OBSTextBox1"
        Me.OBSTextBox1.Size = New System.Drawing.Size(166, 150)
        Me.OBSTextBox1.TabIndex = 179
        '
        'SEQUENCIATextBox1
        '
        Me.SEQUENCIATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "SEQUENCIA", True))
        Me.SEQUENCIATextBox1.Location = New System.Drawing.Point(763, 288)
        Me.SEQUENCIATextBox1.Name = "SEQUENCIATextBox1"
        Me.SEQUENCIATextBox1.Size = New System.Drawing.Size(166, 20)
        Me.SEQUENCIATextBox1.TabIndex = 181
        '
        'COD_USUTextBox1
        '
        Me.COD_USUTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DETALHAMENTODESCARGABindingSource, "COD_USU", True))
        Me.COD_USUTextBox1.Location = New System.Drawing.Point(763, 314)
        Me.COD_USUTextBox1.Name = "COD_USUTextBox1"
        Me.COD_USUTextBox1.Size = New System.Drawing.Size(166, 20)
        Me.COD_USUTextBox1.TabIndex = 183
        '
        'TxtInicio
        '
        Me.TxtInicio.Location = New System.Drawing.Point(461, 106)
        Me.TxtInicio.Name = "TxtInicio"
        Me.TxtInicio.Size = New System.Drawing.Size(41, 20)
        Me.TxtInicio.TabIndex = 184
        '
        'TxtFim
        '
        Me.TxtFim.Location = New System.Drawing.Point(461, 132)
        Me.TxtFim.Name = "TxtFim"
        Me.TxtFim.Size = New System.Drawing.Size(41, 20)
        Me.TxtFim.TabIndex = 185
        '
        'DlgInformativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(944, 598)
        Me.Controls.Add(Me.TxtFim)
        Me.Controls.Add(Me.TxtInicio)
        Me.Controls.Add(Me.PnlDivisao)
        Me.Controls.Add(SEQ_IDLabel1)
        Me.Controls.Add(Me.SEQ_IDTextBox1)
        Me.Controls.Add(NOME_OBRALabel1)
        Me.Controls.Add(Me.NOME_OBRATextBox1)
        Me.Controls.Add(DATALabel1)
        Me.Controls.Add(Me.DATATextBox1)
        Me.Controls.Add(HORAINI_DELabel)
        Me.Controls.Add(HORAFIM_DELabel)
        Me.Controls.Add(NOME_JAZLabel1)
        Me.Controls.Add(Me.NOME_JAZTextBox1)
        Me.Controls.Add(COD_FORNLabel1)
        Me.Controls.Add(Me.COD_FORNTextBox1)
        Me.Controls.Add(PLACALabel1)
        Me.Controls.Add(Me.PLACATextBox1)
        Me.Controls.Add(COD_PROPLabel1)
        Me.Controls.Add(Me.COD_PROPTextBox1)
        Me.Controls.Add(COD_LOCADOLabel1)
        Me.Controls.Add(Me.COD_LOCADOTextBox1)
        Me.Controls.Add(MOTORISTALabel1)
        Me.Controls.Add(Me.MOTORISTATextBox1)
        Me.Controls.Add(CPF_MOTLabel1)
        Me.Controls.Add(Me.CPF_MOTTextBox1)
        Me.Controls.Add(COD_MOTLabel1)
        Me.Controls.Add(Me.COD_MOTTextBox1)
        Me.Controls.Add(COD_RUALabel)
        Me.Controls.Add(Me.COD_RUATextBox)
        Me.Controls.Add(EST_REFLabel)
        Me.Controls.Add(Me.EST_REFTextBox)
        Me.Controls.Add(EST_DESCARLabel)
        Me.Controls.Add(Me.EST_DESCARTextBox)
        Me.Controls.Add(CAMADALabel)
        Me.Controls.Add(Me.CAMADATextBox)
        Me.Controls.Add(NUM_CAMADALabel)
        Me.Controls.Add(Me.NUM_CAMADATextBox)
        Me.Controls.Add(MATERIALLabel1)
        Me.Controls.Add(Me.MATERIALTextBox1)
        Me.Controls.Add(VOLUMELabel1)
        Me.Controls.Add(Me.VOLUMETextBox1)
        Me.Controls.Add(DM_FIXOLabel)
        Me.Controls.Add(Me.DM_FIXOTextBox)
        Me.Controls.Add(DMLabel)
        Me.Controls.Add(Me.DMTextBox)
        Me.Controls.Add(DIST_MINLabel)
        Me.Controls.Add(Me.DIST_MINTextBox)
        Me.Controls.Add(DIST_REALLabel)
        Me.Controls.Add(Me.DIST_REALTextBox)
        Me.Controls.Add(VFRETELabel)
        Me.Controls.Add(Me.VFRETETextBox)
        Me.Controls.Add(TOT_FRETELabel)
        Me.Controls.Add(Me.TOT_FRETETextBox)
        Me.Controls.Add(OBSLabel1)
        Me.Controls.Add(Me.OBSTextBox1)
        Me.Controls.Add(SEQUENCIALabel1)
        Me.Controls.Add(Me.SEQUENCIATextBox1)
        Me.Controls.Add(COD_USULabel1)
        Me.Controls.Add(Me.COD_USUTextBox1)
        Me.Controls.Add(Me.TxtHoraCarga)
        Me.Controls.Add(SEQ_IDLabel)
        Me.Controls.Add(Me.SEQ_IDTextBox)
        Me.Controls.Add(NOME_OBRALabel)
        Me.Controls.Add(Me.NOME_OBRATextBox)
        Me.Controls.Add(DATALabel)
        Me.Controls.Add(Me.DATATextBox)
        Me.Controls.Add(HORAINI_CALabel)
        Me.Controls.Add(COD_FORNLabel)
        Me.Controls.Add(Me.COD_FORNTextBox)
        Me.Controls.Add(NOME_JAZLabel)
        Me.Controls.Add(Me.NOME_JAZTextBox)
        Me.Controls.Add(MATERIALLabel)
        Me.Controls.Add(Me.MATERIALTextBox)
        Me.Controls.Add(VOLUMELabel)
        Me.Controls.Add(Me.VOLUMETextBox)
        Me.Controls.Add(PLACALabel)
        Me.Controls.Add(Me.PLACATextBox)
        Me.Controls.Add(COD_PROPLabel)
        Me.Controls.Add(Me.COD_PROPTextBox)
        Me.Controls.Add(COD_LOCADOLabel)
        Me.Controls.Add(Me.COD_LOCADOTextBox)
        Me.Controls.Add(MOTORISTALabel)
        Me.Controls.Add(Me.MOTORISTATextBox)
        Me.Controls.Add(CPF_MOTLabel)
        Me.Controls.Add(Me.CPF_MOTTextBox)
        Me.Controls.Add(COD_MOTLabel)
        Me.Controls.Add(Me.COD_MOTTextBox)
        Me.Controls.Add(SEQUENCIALabel)
        Me.Controls.Add(Me.SEQUENCIATextBox)
        Me.Controls.Add(COD_USULabel)
        Me.Controls.Add(Me.COD_USUTextBox)
        Me.Controls.Add(OBSLabel)
        Me.Controls.Add(Me.OBSTextBox)
        Me.Controls.Add(Me.LblDescarga)
        Me.Controls.Add(Me.LblCarga)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgInformativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detalhamento"
        CType(Me.LblCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblDescarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DETALHAMENTOCARGABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DETALHAMENTODESCARGABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents CargaDescDataSet As CargaDescarga.CargaDescDataSet
    Friend WithEvents DETALHAMENTOCARGABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DETALHAMENTOCARGATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.DETALHAMENTOCARGATableAdapter
    Friend WithEvents DETALHAMENTODESCARGABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DETALHAMENTODESCARGATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.DETALHAMENTODESCARGATableAdapter
    Friend WithEvents PnlDivisao As System.Windows.Forms.Panel
    Friend WithEvents LblCarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblDescarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SEQ_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NOME_OBRATextBox As System.Windows.Forms.TextBox
    Friend WithEvents DATATextBox As System.Windows.Forms.TextBox
    Friend WithEvents COD_FORNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NOME_JAZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MATERIALTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VOLUMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLACATextBox As System.Windows.Forms.TextBox
    Friend WithEvents COD_PROPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents COD_LOCADOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MOTORISTATextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPF_MOTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents COD_MOTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SEQUENCIATextBox As System.Windows.Forms.TextBox
    Friend WithEvents COD_USUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OBSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxtHoraCarga As System.Windows.Forms.TextBox
    Friend WithEvents SEQ_IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NOME_OBRATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DATATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NOME_JAZTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents COD_FORNTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PLACATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents COD_PROPTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents COD_LOCADOTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MOTORISTATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CPF_MOTTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents COD_MOTTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents COD_RUATextBox As System.Windows.Forms.TextBox
    Friend WithEvents EST_REFTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EST_DESCARTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAMADATextBox As System.Windows.Forms.TextBox
    Friend WithEvents NUM_CAMADATextBox As System.Windows.Forms.TextBox
    Friend WithEvents MATERIALTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VOLUMETextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DM_FIXOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DIST_MINTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DIST_REALTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VFRETETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TOT_FRETETextBox As System.Windows.Forms.TextBox
    Friend WithEvents OBSTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SEQUENCIATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents COD_USUTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtInicio As System.Windows.Forms.TextBox
    Friend WithEvents TxtFim As System.Windows.Forms.TextBox
End Class
