Partial Class FRMHID
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TAB = New System.Windows.Forms.TabControl
        Me.TAB1 = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.TXTCALADO = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TXTPONTAL = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TXTBOCA = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TXTLPP = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TXTDISTSM = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TXTDISTPR = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TXTESPCH = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TXTESPQ = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TXTDENS = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TXTLOA = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TXTDESCR = New System.Windows.Forms.TextBox
        Me.TAB2 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TXTB8 = New System.Windows.Forms.TextBox
        Me.TXTPASSO = New System.Windows.Forms.TextBox
        Me.DGVESPL = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label28 = New System.Windows.Forms.Label
        Me.TXTDISTLB = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TXTDISTOR = New System.Windows.Forms.TextBox
        Me.GB1 = New System.Windows.Forms.GroupBox
        Me.TXTB10 = New System.Windows.Forms.TextBox
        Me.TXTB9 = New System.Windows.Forms.TextBox
        Me.TXTB6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TXTB4 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXTB3 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TXTB2 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TXTB1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TXTB7 = New System.Windows.Forms.TextBox
        Me.TXTB5 = New System.Windows.Forms.TextBox
        Me.TAB3 = New System.Windows.Forms.TabPage
        Me.DGVBAL = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ESP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.XX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAB4 = New System.Windows.Forms.TabPage
        Me.DGVCONV = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.DGVCONS = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVCONR = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.CMDIMPDBAL = New System.Windows.Forms.Button
        Me.BTRELATORIODOC = New System.Windows.Forms.Button
        Me.BTSALVAR = New System.Windows.Forms.Button
        Me.BTSAIR = New System.Windows.Forms.Button
        Me.BTCALCULAR = New System.Windows.Forms.Button
        Me.BTVDA = New System.Windows.Forms.Button
        Me.TAB.SuspendLayout()
        Me.TAB1.SuspendLayout()
        Me.TAB2.SuspendLayout()
        CType(Me.DGVESPL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB1.SuspendLayout()
        Me.TAB3.SuspendLayout()
        CType(Me.DGVBAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB4.SuspendLayout()
        CType(Me.DGVCONV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCONS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCONR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TAB
        '
        Me.TAB.Controls.Add(Me.TAB1)
        Me.TAB.Controls.Add(Me.TAB2)
        Me.TAB.Controls.Add(Me.TAB3)
        Me.TAB.Controls.Add(Me.TAB4)
        Me.TAB.Location = New System.Drawing.Point(21, 12)
        Me.TAB.Name = "TAB"
        Me.TAB.SelectedIndex = 0
        Me.TAB.Size = New System.Drawing.Size(865, 433)
        Me.TAB.TabIndex = 0
        '
        'TAB1
        '
        Me.TAB1.Controls.Add(Me.Label17)
        Me.TAB1.Controls.Add(Me.TXTCALADO)
        Me.TAB1.Controls.Add(Me.Label13)
        Me.TAB1.Controls.Add(Me.TXTPONTAL)
        Me.TAB1.Controls.Add(Me.Label14)
        Me.TAB1.Controls.Add(Me.TXTBOCA)
        Me.TAB1.Controls.Add(Me.Label15)
        Me.TAB1.Controls.Add(Me.TXTLPP)
        Me.TAB1.Controls.Add(Me.Label22)
        Me.TAB1.Controls.Add(Me.TXTDISTSM)
        Me.TAB1.Controls.Add(Me.Label21)
        Me.TAB1.Controls.Add(Me.TXTDISTPR)
        Me.TAB1.Controls.Add(Me.Label20)
        Me.TAB1.Controls.Add(Me.TXTESPCH)
        Me.TAB1.Controls.Add(Me.Label19)
        Me.TAB1.Controls.Add(Me.TXTESPQ)
        Me.TAB1.Controls.Add(Me.Label24)
        Me.TAB1.Controls.Add(Me.TXTDENS)
        Me.TAB1.Controls.Add(Me.Label18)
        Me.TAB1.Controls.Add(Me.TXTLOA)
        Me.TAB1.Controls.Add(Me.Label16)
        Me.TAB1.Controls.Add(Me.TXTDESCR)
        Me.TAB1.Location = New System.Drawing.Point(4, 22)
        Me.TAB1.Name = "TAB1"
        Me.TAB1.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB1.Size = New System.Drawing.Size(857, 407)
        Me.TAB1.TabIndex = 1
        Me.TAB1.Text = "DADOS EMBARCAÇÃO"
        Me.TAB1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(351, 93)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(113, 13)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "Calado de Projeto(m):"
        '
        'TXTCALADO
        '
        Me.TXTCALADO.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCALADO.Location = New System.Drawing.Point(354, 108)
        Me.TXTCALADO.MaxLength = 8
        Me.TXTCALADO.Name = "TXTCALADO"
        Me.TXTCALADO.Size = New System.Drawing.Size(92, 26)
        Me.TXTCALADO.TabIndex = 69
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(244, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "Pontal(m):"
        '
        'TXTPONTAL
        '
        Me.TXTPONTAL.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPONTAL.Location = New System.Drawing.Point(247, 108)
        Me.TXTPONTAL.MaxLength = 8
        Me.TXTPONTAL.Name = "TXTPONTAL"
        Me.TXTPONTAL.Size = New System.Drawing.Size(92, 26)
        Me.TXTPONTAL.TabIndex = 67
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(131, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Boca(m):"
        '
        'TXTBOCA
        '
        Me.TXTBOCA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBOCA.Location = New System.Drawing.Point(134, 108)
        Me.TXTBOCA.MaxLength = 8
        Me.TXTBOCA.Name = "TXTBOCA"
        Me.TXTBOCA.Size = New System.Drawing.Size(92, 26)
        Me.TXTBOCA.TabIndex = 65
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(11, 93)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "LPP(m):"
        '
        'TXTLPP
        '
        Me.TXTLPP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTLPP.Location = New System.Drawing.Point(14, 108)
        Me.TXTLPP.MaxLength = 8
        Me.TXTLPP.Name = "TXTLPP"
        Me.TXTLPP.Size = New System.Drawing.Size(92, 26)
        Me.TXTLPP.TabIndex = 63
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(131, 290)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(93, 13)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "Dist. Or. S.M.(m):"
        '
        'TXTDISTSM
        '
        Me.TXTDISTSM.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDISTSM.Location = New System.Drawing.Point(134, 306)
        Me.TXTDISTSM.MaxLength = 70
        Me.TXTDISTSM.Name = "TXTDISTSM"
        Me.TXTDISTSM.Size = New System.Drawing.Size(92, 26)
        Me.TXTDISTSM.TabIndex = 59
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(11, 290)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 13)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = "Dist. Or. PPAR(m):"
        '
        'TXTDISTPR
        '
        Me.TXTDISTPR.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDISTPR.Location = New System.Drawing.Point(14, 306)
        Me.TXTDISTPR.MaxLength = 70
        Me.TXTDISTPR.Name = "TXTDISTPR"
        Me.TXTDISTPR.Size = New System.Drawing.Size(92, 26)
        Me.TXTDISTPR.TabIndex = 57
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(131, 228)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 13)
        Me.Label20.TabIndex = 56
        Me.Label20.Text = "Espessura Media(mm):"
        '
        'TXTESPCH
        '
        Me.TXTESPCH.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTESPCH.Location = New System.Drawing.Point(134, 244)
        Me.TXTESPCH.MaxLength = 70
        Me.TXTESPCH.Name = "TXTESPCH"
        Me.TXTESPCH.Size = New System.Drawing.Size(92, 26)
        Me.TXTESPCH.TabIndex = 55
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 228)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 13)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Dist. Inf(mm)."
        '
        'TXTESPQ
        '
        Me.TXTESPQ.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTESPQ.Location = New System.Drawing.Point(14, 244)
        Me.TXTESPQ.MaxLength = 70
        Me.TXTESPQ.Name = "TXTESPQ"
        Me.TXTESPQ.Size = New System.Drawing.Size(92, 26)
        Me.TXTESPQ.TabIndex = 53
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(131, 164)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 13)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Densidade(t/m³):"
        '
        'TXTDENS
        '
        Me.TXTDENS.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDENS.Location = New System.Drawing.Point(134, 180)
        Me.TXTDENS.MaxLength = 70
        Me.TXTDENS.Name = "TXTDENS"
        Me.TXTDENS.Size = New System.Drawing.Size(92, 26)
        Me.TXTDENS.TabIndex = 51
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(11, 164)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Comp. total(m):"
        '
        'TXTLOA
        '
        Me.TXTLOA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTLOA.Location = New System.Drawing.Point(14, 180)
        Me.TXTLOA.MaxLength = 70
        Me.TXTLOA.Name = "TXTLOA"
        Me.TXTLOA.Size = New System.Drawing.Size(92, 26)
        Me.TXTLOA.TabIndex = 39
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Descrição da Embarcação (70)"
        '
        'TXTDESCR
        '
        Me.TXTDESCR.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDESCR.Location = New System.Drawing.Point(14, 46)
        Me.TXTDESCR.MaxLength = 70
        Me.TXTDESCR.Name = "TXTDESCR"
        Me.TXTDESCR.Size = New System.Drawing.Size(699, 26)
        Me.TXTDESCR.TabIndex = 29
        '
        'TAB2
        '
        Me.TAB2.Controls.Add(Me.Label31)
        Me.TAB2.Controls.Add(Me.Label29)
        Me.TAB2.Controls.Add(Me.Label30)
        Me.TAB2.Controls.Add(Me.Label25)
        Me.TAB2.Controls.Add(Me.Label23)
        Me.TAB2.Controls.Add(Me.TXTB8)
        Me.TAB2.Controls.Add(Me.TXTPASSO)
        Me.TAB2.Controls.Add(Me.DGVESPL)
        Me.TAB2.Controls.Add(Me.Label28)
        Me.TAB2.Controls.Add(Me.TXTDISTLB)
        Me.TAB2.Controls.Add(Me.Label27)
        Me.TAB2.Controls.Add(Me.TXTDISTOR)
        Me.TAB2.Controls.Add(Me.GB1)
        Me.TAB2.Controls.Add(Me.Label5)
        Me.TAB2.Controls.Add(Me.Label4)
        Me.TAB2.Controls.Add(Me.Label6)
        Me.TAB2.Controls.Add(Me.Label7)
        Me.TAB2.Controls.Add(Me.TXTB7)
        Me.TAB2.Controls.Add(Me.TXTB5)
        Me.TAB2.Location = New System.Drawing.Point(4, 22)
        Me.TAB2.Name = "TAB2"
        Me.TAB2.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB2.Size = New System.Drawing.Size(857, 407)
        Me.TAB2.TabIndex = 0
        Me.TAB2.Text = "DADOS GERAIS"
        Me.TAB2.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(46, 129)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(205, 13)
        Me.Label31.TabIndex = 95
        Me.Label31.Text = "          =2 -> Volume por Balizas somente."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(47, 102)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(301, 13)
        Me.Label29.TabIndex = 94
        Me.Label29.Text = "IVOL =0 -> Volume por média entre Balizas e Linhas D´Aguas"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(46, 116)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(240, 13)
        Me.Label30.TabIndex = 93
        Me.Label30.Text = "          =1 -> Volume por Linhas D´Agua somente"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(221, 221)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(86, 13)
        Me.Label25.TabIndex = 92
        Me.Label25.Text = "(Maximo=21 LD)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(235, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(106, 13)
        Me.Label23.TabIndex = 91
        Me.Label23.Text = "Espaç. Cal. Tab.(m):"
        '
        'TXTB8
        '
        Me.TXTB8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB8.Location = New System.Drawing.Point(6, 102)
        Me.TXTB8.MaxLength = 1
        Me.TXTB8.Name = "TXTB8"
        Me.TXTB8.Size = New System.Drawing.Size(30, 27)
        Me.TXTB8.TabIndex = 61
        '
        'TXTPASSO
        '
        Me.TXTPASSO.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPASSO.Location = New System.Drawing.Point(238, 186)
        Me.TXTPASSO.MaxLength = 70
        Me.TXTPASSO.Name = "TXTPASSO"
        Me.TXTPASSO.Size = New System.Drawing.Size(92, 26)
        Me.TXTPASSO.TabIndex = 90
        '
        'DGVESPL
        '
        Me.DGVESPL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVESPL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.DGVESPL.Location = New System.Drawing.Point(6, 221)
        Me.DGVESPL.Name = "DGVESPL"
        Me.DGVESPL.Size = New System.Drawing.Size(209, 180)
        Me.DGVESPL.TabIndex = 89
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "ESP"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "LD"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 45
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(120, 170)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 13)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = "Dist. L.Base(m):"
        '
        'TXTDISTLB
        '
        Me.TXTDISTLB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDISTLB.Location = New System.Drawing.Point(123, 186)
        Me.TXTDISTLB.MaxLength = 70
        Me.TXTDISTLB.Name = "TXTDISTLB"
        Me.TXTDISTLB.Size = New System.Drawing.Size(92, 26)
        Me.TXTDISTLB.TabIndex = 87
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(86, 13)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "Dist. Origem(m):"
        '
        'TXTDISTOR
        '
        Me.TXTDISTOR.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDISTOR.Location = New System.Drawing.Point(6, 186)
        Me.TXTDISTOR.MaxLength = 70
        Me.TXTDISTOR.Name = "TXTDISTOR"
        Me.TXTDISTOR.Size = New System.Drawing.Size(92, 26)
        Me.TXTDISTOR.TabIndex = 77
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.TXTB10)
        Me.GB1.Controls.Add(Me.TXTB9)
        Me.GB1.Controls.Add(Me.TXTB6)
        Me.GB1.Controls.Add(Me.Label8)
        Me.GB1.Controls.Add(Me.Label9)
        Me.GB1.Controls.Add(Me.Label10)
        Me.GB1.Controls.Add(Me.TXTB4)
        Me.GB1.Controls.Add(Me.Label3)
        Me.GB1.Controls.Add(Me.TXTB3)
        Me.GB1.Controls.Add(Me.Label1)
        Me.GB1.Controls.Add(Me.Label2)
        Me.GB1.Controls.Add(Me.TXTB2)
        Me.GB1.Controls.Add(Me.Label42)
        Me.GB1.Controls.Add(Me.TXTB1)
        Me.GB1.Location = New System.Drawing.Point(443, 20)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(392, 368)
        Me.GB1.TabIndex = 49
        Me.GB1.TabStop = False
        Me.GB1.Visible = False
        '
        'TXTB10
        '
        Me.TXTB10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB10.Location = New System.Drawing.Point(15, 337)
        Me.TXTB10.MaxLength = 1
        Me.TXTB10.Name = "TXTB10"
        Me.TXTB10.Size = New System.Drawing.Size(30, 27)
        Me.TXTB10.TabIndex = 63
        '
        'TXTB9
        '
        Me.TXTB9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB9.Location = New System.Drawing.Point(15, 304)
        Me.TXTB9.MaxLength = 1
        Me.TXTB9.Name = "TXTB9"
        Me.TXTB9.Size = New System.Drawing.Size(30, 27)
        Me.TXTB9.TabIndex = 62
        '
        'TXTB6
        '
        Me.TXTB6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB6.Location = New System.Drawing.Point(15, 228)
        Me.TXTB6.MaxLength = 1
        Me.TXTB6.Name = "TXTB6"
        Me.TXTB6.Size = New System.Drawing.Size(30, 27)
        Me.TXTB6.TabIndex = 60
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(51, 201)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(175, 13)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "          =2 -> Relatorio em Espanhol"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(51, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 13)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "          =1 -> Relatorio em Ingles"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(51, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(181, 13)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "ILING =0 -> Relatorio em Portugues"
        '
        'TXTB4
        '
        Me.TXTB4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB4.Location = New System.Drawing.Point(15, 176)
        Me.TXTB4.MaxLength = 1
        Me.TXTB4.Name = "TXTB4"
        Me.TXTB4.Size = New System.Drawing.Size(30, 27)
        Me.TXTB4.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "ILMB =0 -> Leitura de meias-bocas com linhas daguas comuns * =1"
        '
        'TXTB3
        '
        Me.TXTB3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB3.Location = New System.Drawing.Point(15, 129)
        Me.TXTB3.MaxLength = 1
        Me.TXTB3.Name = "TXTB3"
        Me.TXTB3.Size = New System.Drawing.Size(30, 27)
        Me.TXTB3.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "                    GERA ARQUIVOS AUXILIARES"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(51, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "IARQ =0 -> NÃO GERA ARQUIVOS AUXILIARES"
        '
        'TXTB2
        '
        Me.TXTB2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB2.Location = New System.Drawing.Point(15, 77)
        Me.TXTB2.MaxLength = 1
        Me.TXTB2.Name = "TXTB2"
        Me.TXTB2.Size = New System.Drawing.Size(30, 27)
        Me.TXTB2.TabIndex = 51
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(51, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(167, 39)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "ISAIDA =0 -> Arquivo SHID.DOC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             =1 -> Tel" & _
    "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             =2 -> Impressora"
        '
        'TXTB1
        '
        Me.TXTB1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB1.Location = New System.Drawing.Point(15, 18)
        Me.TXTB1.MaxLength = 1
        Me.TXTB1.Name = "TXTB1"
        Me.TXTB1.Size = New System.Drawing.Size(30, 27)
        Me.TXTB1.TabIndex = 35
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(303, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "IRELAT =1 -> Relatorio completo pará emissão do documento"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(41, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(257, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "             =0 ->Relatatorio Resumido para Verificação"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(47, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(283, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "          =1 -> Referencia na Seção Mestra (Negativo a Ré)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(47, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(251, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "IREFL =0 ->Referencia na PPAR (Positivo a Vante)"
        '
        'TXTB7
        '
        Me.TXTB7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB7.Location = New System.Drawing.Point(6, 57)
        Me.TXTB7.MaxLength = 1
        Me.TXTB7.Name = "TXTB7"
        Me.TXTB7.Size = New System.Drawing.Size(30, 27)
        Me.TXTB7.TabIndex = 7
        '
        'TXTB5
        '
        Me.TXTB5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB5.Location = New System.Drawing.Point(6, 17)
        Me.TXTB5.MaxLength = 1
        Me.TXTB5.Name = "TXTB5"
        Me.TXTB5.Size = New System.Drawing.Size(30, 27)
        Me.TXTB5.TabIndex = 5
        '
        'TAB3
        '
        Me.TAB3.Controls.Add(Me.DGVBAL)
        Me.TAB3.Location = New System.Drawing.Point(4, 22)
        Me.TAB3.Name = "TAB3"
        Me.TAB3.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB3.Size = New System.Drawing.Size(857, 407)
        Me.TAB3.TabIndex = 2
        Me.TAB3.Text = "DADOS DAS BALIZAS"
        Me.TAB3.UseVisualStyleBackColor = True
        '
        'DGVBAL
        '
        Me.DGVBAL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBAL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.ESP, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.XX, Me.YY, Me.AA, Me.BB, Me.DD, Me.FF, Me.GG, Me.Column1, Me.Column2, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24})
        Me.DGVBAL.Location = New System.Drawing.Point(6, 17)
        Me.DGVBAL.Name = "DGVBAL"
        Me.DGVBAL.Size = New System.Drawing.Size(845, 364)
        Me.DGVBAL.TabIndex = 45
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GR"
        Me.DataGridViewTextBoxColumn7.HeaderText = "IB"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 20
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "BAL"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 30
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 30
        '
        'ESP
        '
        Me.ESP.HeaderText = "ESP(m)"
        Me.ESP.MaxInputLength = 8
        Me.ESP.MinimumWidth = 50
        Me.ESP.Name = "ESP"
        Me.ESP.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "G"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 20
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "N"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 20
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = ""
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 20
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "1"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'XX
        '
        Me.XX.HeaderText = "2"
        Me.XX.MaxInputLength = 8
        Me.XX.Name = "XX"
        Me.XX.Width = 50
        '
        'YY
        '
        Me.YY.HeaderText = "3"
        Me.YY.MaxInputLength = 8
        Me.YY.Name = "YY"
        Me.YY.Width = 50
        '
        'AA
        '
        Me.AA.HeaderText = "4"
        Me.AA.MaxInputLength = 8
        Me.AA.Name = "AA"
        Me.AA.Width = 50
        '
        'BB
        '
        Me.BB.HeaderText = "5"
        Me.BB.MaxInputLength = 8
        Me.BB.Name = "BB"
        Me.BB.Width = 50
        '
        'DD
        '
        Me.DD.HeaderText = "6"
        Me.DD.MaxInputLength = 8
        Me.DD.Name = "DD"
        Me.DD.Width = 50
        '
        'FF
        '
        Me.FF.HeaderText = "7"
        Me.FF.MaxInputLength = 8
        Me.FF.Name = "FF"
        Me.FF.Width = 50
        '
        'GG
        '
        Me.GG.HeaderText = "8"
        Me.GG.MaxInputLength = 8
        Me.GG.Name = "GG"
        Me.GG.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "9"
        Me.Column1.MaxInputLength = 8
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "10"
        Me.Column2.MaxInputLength = 8
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 50
        '
        'Column14
        '
        Me.Column14.HeaderText = "11"
        Me.Column14.MaxInputLength = 8
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 50
        '
        'Column15
        '
        Me.Column15.HeaderText = "12"
        Me.Column15.MaxInputLength = 8
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 50
        '
        'Column16
        '
        Me.Column16.HeaderText = "13"
        Me.Column16.MaxInputLength = 8
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 50
        '
        'Column17
        '
        Me.Column17.HeaderText = "14"
        Me.Column17.MaxInputLength = 8
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 50
        '
        'Column18
        '
        Me.Column18.HeaderText = "15"
        Me.Column18.MaxInputLength = 8
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 50
        '
        'Column19
        '
        Me.Column19.HeaderText = "16"
        Me.Column19.MaxInputLength = 8
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 50
        '
        'Column20
        '
        Me.Column20.HeaderText = "17"
        Me.Column20.MaxInputLength = 8
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 50
        '
        'Column21
        '
        Me.Column21.HeaderText = "18"
        Me.Column21.MaxInputLength = 8
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 50
        '
        'Column22
        '
        Me.Column22.HeaderText = "19"
        Me.Column22.MaxInputLength = 8
        Me.Column22.Name = "Column22"
        Me.Column22.Width = 50
        '
        'Column23
        '
        Me.Column23.HeaderText = "20"
        Me.Column23.MaxInputLength = 8
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 50
        '
        'Column24
        '
        Me.Column24.HeaderText = "21"
        Me.Column24.MaxInputLength = 8
        Me.Column24.Name = "Column24"
        Me.Column24.Width = 50
        '
        'TAB4
        '
        Me.TAB4.Controls.Add(Me.DGVCONV)
        Me.TAB4.Controls.Add(Me.Label26)
        Me.TAB4.Controls.Add(Me.Label12)
        Me.TAB4.Controls.Add(Me.Label11)
        Me.TAB4.Controls.Add(Me.DGVCONS)
        Me.TAB4.Controls.Add(Me.DGVCONR)
        Me.TAB4.Location = New System.Drawing.Point(4, 22)
        Me.TAB4.Name = "TAB4"
        Me.TAB4.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB4.Size = New System.Drawing.Size(857, 407)
        Me.TAB4.TabIndex = 3
        Me.TAB4.Text = "DADOS DOS CONTORNOS"
        Me.TAB4.UseVisualStyleBackColor = True
        '
        'DGVCONV
        '
        Me.DGVCONV.AllowUserToAddRows = False
        Me.DGVCONV.AllowUserToDeleteRows = False
        Me.DGVCONV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCONV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58})
        Me.DGVCONV.Location = New System.Drawing.Point(6, 186)
        Me.DGVCONV.Name = "DGVCONV"
        Me.DGVCONV.Size = New System.Drawing.Size(845, 106)
        Me.DGVCONV.TabIndex = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "N"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 20
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "G"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 20
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = ""
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 20
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "1"
        Me.DataGridViewTextBoxColumn23.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "2"
        Me.DataGridViewTextBoxColumn24.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "3"
        Me.DataGridViewTextBoxColumn25.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 50
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "4"
        Me.DataGridViewTextBoxColumn26.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "5"
        Me.DataGridViewTextBoxColumn27.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "6"
        Me.DataGridViewTextBoxColumn28.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "7"
        Me.DataGridViewTextBoxColumn29.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 50
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "8"
        Me.DataGridViewTextBoxColumn30.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 50
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "9"
        Me.DataGridViewTextBoxColumn31.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 50
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "10"
        Me.DataGridViewTextBoxColumn32.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 50
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "11"
        Me.DataGridViewTextBoxColumn33.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "12"
        Me.DataGridViewTextBoxColumn34.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 50
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "13"
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 50
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "14"
        Me.DataGridViewTextBoxColumn38.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 50
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "15"
        Me.DataGridViewTextBoxColumn52.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 50
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.HeaderText = "16"
        Me.DataGridViewTextBoxColumn53.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 50
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.HeaderText = "17"
        Me.DataGridViewTextBoxColumn54.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 50
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.HeaderText = "18"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 50
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.HeaderText = "19"
        Me.DataGridViewTextBoxColumn56.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 50
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.HeaderText = "20"
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 50
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.HeaderText = "21"
        Me.DataGridViewTextBoxColumn58.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 50
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 316)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(255, 13)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "CONTORNO SUPERIOR DO CONVÉS AO CENTRO: Z"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 13)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "CONTORNO DE RÉ: Z / X / Y"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 170)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "CONTORNO DE VANTE: Z / X / Y"
        '
        'DGVCONS
        '
        Me.DGVCONS.AllowUserToAddRows = False
        Me.DGVCONS.AllowUserToDeleteRows = False
        Me.DGVCONS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCONS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column33, Me.Column34, Me.Column35, Me.Column36, Me.Column37, Me.Column38, Me.Column39, Me.Column40, Me.Column41})
        Me.DGVCONS.Location = New System.Drawing.Point(6, 332)
        Me.DGVCONS.Name = "DGVCONS"
        Me.DGVCONS.Size = New System.Drawing.Size(845, 62)
        Me.DGVCONS.TabIndex = 48
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "1"
        Me.DataGridViewTextBoxColumn39.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 50
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "2"
        Me.DataGridViewTextBoxColumn40.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 50
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "3"
        Me.DataGridViewTextBoxColumn41.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 50
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "4"
        Me.DataGridViewTextBoxColumn42.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 50
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "5"
        Me.DataGridViewTextBoxColumn43.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 50
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "6"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 50
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "7"
        Me.DataGridViewTextBoxColumn45.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 50
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "8"
        Me.DataGridViewTextBoxColumn46.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 50
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.HeaderText = "9"
        Me.DataGridViewTextBoxColumn47.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 50
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "10"
        Me.DataGridViewTextBoxColumn48.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 50
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "11"
        Me.DataGridViewTextBoxColumn49.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 50
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.HeaderText = "12"
        Me.DataGridViewTextBoxColumn50.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 50
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.HeaderText = "13"
        Me.DataGridViewTextBoxColumn51.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 50
        '
        'Column6
        '
        Me.Column6.HeaderText = "14"
        Me.Column6.MaxInputLength = 8
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 50
        '
        'Column7
        '
        Me.Column7.HeaderText = "15"
        Me.Column7.MaxInputLength = 8
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 50
        '
        'Column8
        '
        Me.Column8.HeaderText = "16"
        Me.Column8.MaxInputLength = 8
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 50
        '
        'Column9
        '
        Me.Column9.HeaderText = "17"
        Me.Column9.MaxInputLength = 8
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 50
        '
        'Column10
        '
        Me.Column10.HeaderText = "18"
        Me.Column10.MaxInputLength = 8
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 50
        '
        'Column11
        '
        Me.Column11.HeaderText = "19"
        Me.Column11.MaxInputLength = 8
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 50
        '
        'Column12
        '
        Me.Column12.HeaderText = "20"
        Me.Column12.MaxInputLength = 8
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 50
        '
        'Column13
        '
        Me.Column13.HeaderText = "21"
        Me.Column13.MaxInputLength = 8
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 50
        '
        'Column33
        '
        Me.Column33.HeaderText = "22"
        Me.Column33.MaxInputLength = 8
        Me.Column33.Name = "Column33"
        Me.Column33.Width = 50
        '
        'Column34
        '
        Me.Column34.HeaderText = "23"
        Me.Column34.MaxInputLength = 8
        Me.Column34.Name = "Column34"
        Me.Column34.Width = 50
        '
        'Column35
        '
        Me.Column35.HeaderText = "24"
        Me.Column35.MaxInputLength = 8
        Me.Column35.Name = "Column35"
        Me.Column35.Width = 50
        '
        'Column36
        '
        Me.Column36.HeaderText = "25"
        Me.Column36.MaxInputLength = 8
        Me.Column36.Name = "Column36"
        Me.Column36.Width = 50
        '
        'Column37
        '
        Me.Column37.HeaderText = "26"
        Me.Column37.MaxInputLength = 8
        Me.Column37.Name = "Column37"
        Me.Column37.Width = 50
        '
        'Column38
        '
        Me.Column38.HeaderText = "27"
        Me.Column38.MaxInputLength = 8
        Me.Column38.Name = "Column38"
        Me.Column38.Width = 50
        '
        'Column39
        '
        Me.Column39.HeaderText = "28"
        Me.Column39.MaxInputLength = 8
        Me.Column39.Name = "Column39"
        Me.Column39.Width = 50
        '
        'Column40
        '
        Me.Column40.HeaderText = "29"
        Me.Column40.MaxInputLength = 8
        Me.Column40.Name = "Column40"
        Me.Column40.Width = 50
        '
        'Column41
        '
        Me.Column41.HeaderText = "30"
        Me.Column41.MaxInputLength = 8
        Me.Column41.Name = "Column41"
        Me.Column41.Width = 50
        '
        'DGVCONR
        '
        Me.DGVCONR.AllowUserToAddRows = False
        Me.DGVCONR.AllowUserToDeleteRows = False
        Me.DGVCONR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCONR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.Column3, Me.Column4, Me.Column5, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32})
        Me.DGVCONR.Location = New System.Drawing.Point(6, 35)
        Me.DGVCONR.Name = "DGVCONR"
        Me.DGVCONR.Size = New System.Drawing.Size(845, 106)
        Me.DGVCONR.TabIndex = 46
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "N"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 20
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "G"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 20
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = ""
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 20
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "1"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "2"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "3"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "4"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 50
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "5"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "6"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 50
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "7"
        Me.DataGridViewTextBoxColumn18.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "8"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 50
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "9"
        Me.DataGridViewTextBoxColumn20.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "10"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "11"
        Me.Column3.MaxInputLength = 8
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "12"
        Me.Column4.MaxInputLength = 8
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 50
        '
        'Column5
        '
        Me.Column5.HeaderText = "13"
        Me.Column5.MaxInputLength = 8
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 50
        '
        'Column25
        '
        Me.Column25.HeaderText = "14"
        Me.Column25.MaxInputLength = 8
        Me.Column25.Name = "Column25"
        Me.Column25.Width = 50
        '
        'Column26
        '
        Me.Column26.HeaderText = "15"
        Me.Column26.MaxInputLength = 8
        Me.Column26.Name = "Column26"
        Me.Column26.Width = 50
        '
        'Column27
        '
        Me.Column27.HeaderText = "16"
        Me.Column27.MaxInputLength = 8
        Me.Column27.Name = "Column27"
        Me.Column27.Width = 50
        '
        'Column28
        '
        Me.Column28.HeaderText = "17"
        Me.Column28.MaxInputLength = 8
        Me.Column28.Name = "Column28"
        Me.Column28.Width = 50
        '
        'Column29
        '
        Me.Column29.HeaderText = "18"
        Me.Column29.MaxInputLength = 8
        Me.Column29.Name = "Column29"
        Me.Column29.Width = 50
        '
        'Column30
        '
        Me.Column30.HeaderText = "19"
        Me.Column30.MaxInputLength = 8
        Me.Column30.Name = "Column30"
        Me.Column30.Width = 50
        '
        'Column31
        '
        Me.Column31.HeaderText = "20"
        Me.Column31.MaxInputLength = 8
        Me.Column31.Name = "Column31"
        Me.Column31.Width = 50
        '
        'Column32
        '
        Me.Column32.HeaderText = "21"
        Me.Column32.MaxInputLength = 8
        Me.Column32.Name = "Column32"
        Me.Column32.Width = 50
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'CMDIMPDBAL
        '
        Me.CMDIMPDBAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDIMPDBAL.Location = New System.Drawing.Point(21, 458)
        Me.CMDIMPDBAL.Name = "CMDIMPDBAL"
        Me.CMDIMPDBAL.Size = New System.Drawing.Size(131, 55)
        Me.CMDIMPDBAL.TabIndex = 49
        Me.CMDIMPDBAL.Text = "IMPORTAR DBAL.HID"
        Me.CMDIMPDBAL.UseVisualStyleBackColor = True
        '
        'BTRELATORIODOC
        '
        Me.BTRELATORIODOC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTRELATORIODOC.Location = New System.Drawing.Point(491, 458)
        Me.BTRELATORIODOC.Name = "BTRELATORIODOC"
        Me.BTRELATORIODOC.Size = New System.Drawing.Size(151, 55)
        Me.BTRELATORIODOC.TabIndex = 48
        Me.BTRELATORIODOC.Text = "RELATORIO DOC"
        Me.BTRELATORIODOC.UseVisualStyleBackColor = True
        '
        'BTSALVAR
        '
        Me.BTSALVAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTSALVAR.Location = New System.Drawing.Point(159, 458)
        Me.BTSALVAR.Name = "BTSALVAR"
        Me.BTSALVAR.Size = New System.Drawing.Size(99, 55)
        Me.BTSALVAR.TabIndex = 47
        Me.BTSALVAR.Text = "SALVAR"
        Me.BTSALVAR.UseVisualStyleBackColor = True
        '
        'BTSAIR
        '
        Me.BTSAIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTSAIR.Location = New System.Drawing.Point(778, 458)
        Me.BTSAIR.Name = "BTSAIR"
        Me.BTSAIR.Size = New System.Drawing.Size(104, 55)
        Me.BTSAIR.TabIndex = 46
        Me.BTSAIR.Text = "SAIR"
        Me.BTSAIR.UseVisualStyleBackColor = True
        '
        'BTCALCULAR
        '
        Me.BTCALCULAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTCALCULAR.Location = New System.Drawing.Point(272, 459)
        Me.BTCALCULAR.Name = "BTCALCULAR"
        Me.BTCALCULAR.Size = New System.Drawing.Size(201, 55)
        Me.BTCALCULAR.TabIndex = 45
        Me.BTCALCULAR.Text = "CALCULAR HIDROSTATICAS"
        Me.BTCALCULAR.UseVisualStyleBackColor = True
        '
        'BTVDA
        '
        Me.BTVDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTVDA.Location = New System.Drawing.Point(662, 459)
        Me.BTVDA.Name = "BTVDA"
        Me.BTVDA.Size = New System.Drawing.Size(98, 52)
        Me.BTVDA.TabIndex = 50
        Me.BTVDA.Text = "VIDEO AULA"
        Me.BTVDA.UseVisualStyleBackColor = True
        '
        'FRMHID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 522)
        Me.Controls.Add(Me.BTVDA)
        Me.Controls.Add(Me.CMDIMPDBAL)
        Me.Controls.Add(Me.BTRELATORIODOC)
        Me.Controls.Add(Me.BTSALVAR)
        Me.Controls.Add(Me.BTSAIR)
        Me.Controls.Add(Me.BTCALCULAR)
        Me.Controls.Add(Me.TAB)
        Me.Name = "FRMHID"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SISNAV-HID"
        Me.TAB.ResumeLayout(False)
        Me.TAB1.ResumeLayout(False)
        Me.TAB1.PerformLayout()
        Me.TAB2.ResumeLayout(False)
        Me.TAB2.PerformLayout()
        CType(Me.DGVESPL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.TAB3.ResumeLayout(False)
        CType(Me.DGVBAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB4.ResumeLayout(False)
        Me.TAB4.PerformLayout()
        CType(Me.DGVCONV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCONS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCONR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
