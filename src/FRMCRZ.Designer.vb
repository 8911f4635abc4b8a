Partial Class FRMCRZ
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TAB4 = New System.Windows.Forms.TabPage()
        Me.DGVSUPC = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB3 = New System.Windows.Forms.TabPage()
        Me.DGVBAL = New System.Windows.Forms.DataGridView()
        Me.TAB2 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXTZCOOR2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXTYCOOR2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXTZCOOR1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXTYCOOR1 = New System.Windows.Forms.TextBox()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.TXTB10 = New System.Windows.Forms.TextBox()
        Me.TXTB7 = New System.Windows.Forms.TextBox()
        Me.TXTB8 = New System.Windows.Forms.TextBox()
        Me.TXTB6 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXTB4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXTB3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXTB2 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TXTB1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXTB5 = New System.Windows.Forms.TextBox()
        Me.TAB1 = New System.Windows.Forms.TabPage()
        Me.DGVZ = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVZC = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVANG = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVX = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXTDENS = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TXTNA = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TXTNLC = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TXTNL = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TXTNB = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXTCALADO = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXTPONTAL = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXTBOCA = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXTLPP = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TXTPASSOD = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TXTPASSOT = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXTDESLF = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXTDESLI = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TXTDESCR = New System.Windows.Forms.TextBox()
        Me.TAB = New System.Windows.Forms.TabControl()
        Me.CMDIMPDHID = New System.Windows.Forms.Button()
        Me.BTRELATORIODOC = New System.Windows.Forms.Button()
        Me.BTSALVAR = New System.Windows.Forms.Button()
        Me.BTSAIR = New System.Windows.Forms.Button()
        Me.BTCALCULAR = New System.Windows.Forms.Button()
        Me.BTVDA = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB4.SuspendLayout()
        CType(Me.DGVSUPC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB3.SuspendLayout()
        CType(Me.DGVBAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB2.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.TAB1.SuspendLayout()
        CType(Me.DGVZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVZC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVANG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB.SuspendLayout()
        Me.SuspendLayout()
        'OpenFileDialog
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        'TAB4
        Me.TAB4.Controls.Add(Me.DGVSUPC)
        Me.TAB4.Location = New System.Drawing.Point(4, 22)
        Me.TAB4.Name = "TAB4"
        Me.TAB4.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB4.Size = New System.Drawing.Size(844, 498)
        Me.TAB4.TabIndex = 3
        Me.TAB4.Text = "DADOS DOS CONTORNOS"
        Me.TAB4.UseVisualStyleBackColor = True
        'DGVSUPC
        Me.DGVSUPC.AllowUserToAddRows = False
        Me.DGVSUPC.AllowUserToDeleteRows = False
        Me.DGVSUPC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVSUPC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103})
        Me.DGVSUPC.Location = New System.Drawing.Point(3, 26)
        Me.DGVSUPC.Name = "DGVSUPC"
        Me.DGVSUPC.Size = New System.Drawing.Size(838, 58)
        Me.DGVSUPC.TabIndex = 49
        'DataGridViewTextBoxColumn83
        Me.DataGridViewTextBoxColumn83.HeaderText = ""
        Me.DataGridViewTextBoxColumn83.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 50
        'DataGridViewTextBoxColumn84
        Me.DataGridViewTextBoxColumn84.HeaderText = ""
        Me.DataGridViewTextBoxColumn84.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 50
        'DataGridViewTextBoxColumn85
        Me.DataGridViewTextBoxColumn85.HeaderText = ""
        Me.DataGridViewTextBoxColumn85.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Width = 50
        'DataGridViewTextBoxColumn86
        Me.DataGridViewTextBoxColumn86.HeaderText = ""
        Me.DataGridViewTextBoxColumn86.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Width = 50
        'DataGridViewTextBoxColumn87
        Me.DataGridViewTextBoxColumn87.HeaderText = ""
        Me.DataGridViewTextBoxColumn87.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Width = 50
        'DataGridViewTextBoxColumn88
        Me.DataGridViewTextBoxColumn88.HeaderText = ""
        Me.DataGridViewTextBoxColumn88.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Width = 50
        'DataGridViewTextBoxColumn89
        Me.DataGridViewTextBoxColumn89.HeaderText = ""
        Me.DataGridViewTextBoxColumn89.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Width = 50
        'DataGridViewTextBoxColumn90
        Me.DataGridViewTextBoxColumn90.HeaderText = ""
        Me.DataGridViewTextBoxColumn90.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Width = 50
        'DataGridViewTextBoxColumn91
        Me.DataGridViewTextBoxColumn91.HeaderText = ""
        Me.DataGridViewTextBoxColumn91.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Width = 45
        'DataGridViewTextBoxColumn92
        Me.DataGridViewTextBoxColumn92.HeaderText = ""
        Me.DataGridViewTextBoxColumn92.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Width = 45
        'DataGridViewTextBoxColumn93
        Me.DataGridViewTextBoxColumn93.HeaderText = ""
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Width = 45
        'DataGridViewTextBoxColumn94
        Me.DataGridViewTextBoxColumn94.HeaderText = ""
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Width = 45
        'DataGridViewTextBoxColumn95
        Me.DataGridViewTextBoxColumn95.HeaderText = ""
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Width = 45
        'DataGridViewTextBoxColumn96
        Me.DataGridViewTextBoxColumn96.HeaderText = ""
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 45
        'DataGridViewTextBoxColumn97
        Me.DataGridViewTextBoxColumn97.HeaderText = ""
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Width = 45
        'DataGridViewTextBoxColumn98
        Me.DataGridViewTextBoxColumn98.HeaderText = ""
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Width = 45
        'DataGridViewTextBoxColumn99
        Me.DataGridViewTextBoxColumn99.HeaderText = ""
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Width = 45
        'DataGridViewTextBoxColumn100
        Me.DataGridViewTextBoxColumn100.HeaderText = ""
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 45
        'DataGridViewTextBoxColumn101
        Me.DataGridViewTextBoxColumn101.HeaderText = ""
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 45
        'DataGridViewTextBoxColumn102
        Me.DataGridViewTextBoxColumn102.HeaderText = ""
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.Width = 45
        'DataGridViewTextBoxColumn103
        Me.DataGridViewTextBoxColumn103.HeaderText = ""
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.Width = 45
        'TAB3
        Me.TAB3.Controls.Add(Me.DGVBAL)
        Me.TAB3.Location = New System.Drawing.Point(4, 22)
        Me.TAB3.Name = "TAB3"
        Me.TAB3.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB3.Size = New System.Drawing.Size(844, 498)
        Me.TAB3.TabIndex = 2
        Me.TAB3.Text = "DADOS DAS BALIZAS"
        Me.TAB3.UseVisualStyleBackColor = True
        'DGVBAL
        Me.DGVBAL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBAL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12, Me.XX, Me.YY, Me.AA, Me.BB, Me.DD, Me.FF, Me.GG, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column14})
        Me.DGVBAL.Location = New System.Drawing.Point(6, 17)
        Me.DGVBAL.Name = "DGVBAL"
        Me.DGVBAL.Size = New System.Drawing.Size(832, 364)
        Me.DGVBAL.TabIndex = 46
        'TAB2
        Me.TAB2.Controls.Add(Me.Label12)
        Me.TAB2.Controls.Add(Me.TXTZCOOR2)
        Me.TAB2.Controls.Add(Me.Label21)
        Me.TAB2.Controls.Add(Me.TXTYCOOR2)
        Me.TAB2.Controls.Add(Me.Label7)
        Me.TAB2.Controls.Add(Me.TXTZCOOR1)
        Me.TAB2.Controls.Add(Me.Label11)
        Me.TAB2.Controls.Add(Me.TXTYCOOR1)
        Me.TAB2.Controls.Add(Me.GB1)
        Me.TAB2.Controls.Add(Me.Label5)
        Me.TAB2.Controls.Add(Me.Label4)
        Me.TAB2.Controls.Add(Me.TXTB5)
        Me.TAB2.Location = New System.Drawing.Point(4, 22)
        Me.TAB2.Name = "TAB2"
        Me.TAB2.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB2.Size = New System.Drawing.Size(844, 498)
        Me.TAB2.TabIndex = 0
        Me.TAB2.Text = "DADOS DE CONTROLE"
        Me.TAB2.UseVisualStyleBackColor = True
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(122, 372)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "ZCOOR2:"
        'TXTZCOOR2
        Me.TXTZCOOR2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TXTZCOOR2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTZCOOR2.Location = New System.Drawing.Point(125, 388)
        Me.TXTZCOOR2.MaxLength = 70
        Me.TXTZCOOR2.Name = "TXTZCOOR2"
        Me.TXTZCOOR2.Size = New System.Drawing.Size(92, 26)
        Me.TXTZCOOR2.TabIndex = 139
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 372)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 138
        Me.Label21.Text = "YCOOR2:"
        'TXTYCOOR2
        Me.TXTYCOOR2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TXTYCOOR2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTYCOOR2.Location = New System.Drawing.Point(16, 388)
        Me.TXTYCOOR2.MaxLength = 70
        Me.TXTYCOOR2.Name = "TXTYCOOR2"
        Me.TXTYCOOR2.Size = New System.Drawing.Size(92, 26)
        Me.TXTYCOOR2.TabIndex = 137
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(118, 310)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "ZCOOR1:"
        'TXTZCOOR1
        Me.TXTZCOOR1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTZCOOR1.Location = New System.Drawing.Point(121, 326)
        Me.TXTZCOOR1.MaxLength = 70
        Me.TXTZCOOR1.Name = "TXTZCOOR1"
        Me.TXTZCOOR1.Size = New System.Drawing.Size(92, 26)
        Me.TXTZCOOR1.TabIndex = 135
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 134
        Me.Label11.Text = "YCOOR1:"
        'TXTYCOOR1
        Me.TXTYCOOR1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTYCOOR1.Location = New System.Drawing.Point(12, 326)
        Me.TXTYCOOR1.MaxLength = 70
        Me.TXTYCOOR1.Name = "TXTYCOOR1"
        Me.TXTYCOOR1.Size = New System.Drawing.Size(92, 26)
        Me.TXTYCOOR1.TabIndex = 133
        'GB1
        Me.GB1.Controls.Add(Me.TXTB10)
        Me.GB1.Controls.Add(Me.TXTB7)
        Me.GB1.Controls.Add(Me.TXTB8)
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
        Me.GB1.Location = New System.Drawing.Point(440, 65)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(392, 408)
        Me.GB1.TabIndex = 56
        Me.GB1.TabStop = False
        Me.GB1.Visible = False
        'TXTB10
        Me.TXTB10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB10.Location = New System.Drawing.Point(15, 343)
        Me.TXTB10.MaxLength = 1
        Me.TXTB10.Name = "TXTB10"
        Me.TXTB10.Size = New System.Drawing.Size(30, 27)
        Me.TXTB10.TabIndex = 65
        'TXTB7
        Me.TXTB7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB7.Location = New System.Drawing.Point(15, 261)
        Me.TXTB7.MaxLength = 1
        Me.TXTB7.Name = "TXTB7"
        Me.TXTB7.Size = New System.Drawing.Size(30, 27)
        Me.TXTB7.TabIndex = 64
        'TXTB8
        Me.TXTB8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB8.Location = New System.Drawing.Point(15, 310)
        Me.TXTB8.MaxLength = 1
        Me.TXTB8.Name = "TXTB8"
        Me.TXTB8.Size = New System.Drawing.Size(30, 27)
        Me.TXTB8.TabIndex = 61
        'TXTB6
        Me.TXTB6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB6.Location = New System.Drawing.Point(15, 228)
        Me.TXTB6.MaxLength = 1
        Me.TXTB6.Name = "TXTB6"
        Me.TXTB6.Size = New System.Drawing.Size(30, 27)
        Me.TXTB6.TabIndex = 60
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(51, 201)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(175, 13)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "          =2 -> Relatorio em Espanhol"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(51, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 13)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "          =1 -> Relatorio em Ingles"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(51, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(181, 13)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "ILING =0 -> Relatorio em Portugues"
        'TXTB4
        Me.TXTB4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB4.Location = New System.Drawing.Point(15, 176)
        Me.TXTB4.MaxLength = 1
        Me.TXTB4.Name = "TXTB4"
        Me.TXTB4.Size = New System.Drawing.Size(30, 27)
        Me.TXTB4.TabIndex = 56
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "ILMB =0 -> Leitura de meias-bocas com linhas daguas comuns * =1"
        'TXTB3
        Me.TXTB3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB3.Location = New System.Drawing.Point(15, 129)
        Me.TXTB3.MaxLength = 1
        Me.TXTB3.Name = "TXTB3"
        Me.TXTB3.Size = New System.Drawing.Size(30, 27)
        Me.TXTB3.TabIndex = 54
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "                    GERA ARQUIVOS AUXILIARES"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(51, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "IARQ =0 -> NÃO GERA ARQUIVOS AUXILIARES"
        'TXTB2
        Me.TXTB2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB2.Location = New System.Drawing.Point(15, 77)
        Me.TXTB2.MaxLength = 1
        Me.TXTB2.Name = "TXTB2"
        Me.TXTB2.Size = New System.Drawing.Size(30, 27)
        Me.TXTB2.TabIndex = 51
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(51, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(167, 39)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "ISAIDA =0 -> Arquivo SHID.DOC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             =1 -> T" & _
    "ela" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             =2 -> Impressora"
        'TXTB1
        Me.TXTB1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB1.Location = New System.Drawing.Point(15, 18)
        Me.TXTB1.MaxLength = 1
        Me.TXTB1.Name = "TXTB1"
        Me.TXTB1.Size = New System.Drawing.Size(30, 27)
        Me.TXTB1.TabIndex = 35
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(52, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(303, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "IRELAT =1 -> Relatorio completo pará emissão do documento"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(51, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(257, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "             =0 ->Relatatorio Resumido para Verificação"
        'TXTB5
        Me.TXTB5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB5.Location = New System.Drawing.Point(16, 25)
        Me.TXTB5.MaxLength = 1
        Me.TXTB5.Name = "TXTB5"
        Me.TXTB5.Size = New System.Drawing.Size(30, 27)
        Me.TXTB5.TabIndex = 50
        'TAB1
        Me.TAB1.Controls.Add(Me.DGVZ)
        Me.TAB1.Controls.Add(Me.DGVZC)
        Me.TAB1.Controls.Add(Me.DGVANG)
        Me.TAB1.Controls.Add(Me.DGVX)
        Me.TAB1.Controls.Add(Me.Label6)
        Me.TAB1.Controls.Add(Me.TXTDENS)
        Me.TAB1.Controls.Add(Me.Label29)
        Me.TAB1.Controls.Add(Me.TXTNA)
        Me.TAB1.Controls.Add(Me.Label30)
        Me.TAB1.Controls.Add(Me.TXTNLC)
        Me.TAB1.Controls.Add(Me.Label26)
        Me.TAB1.Controls.Add(Me.TXTNL)
        Me.TAB1.Controls.Add(Me.Label25)
        Me.TAB1.Controls.Add(Me.TXTNB)
        Me.TAB1.Controls.Add(Me.Label17)
        Me.TAB1.Controls.Add(Me.TXTCALADO)
        Me.TAB1.Controls.Add(Me.Label13)
        Me.TAB1.Controls.Add(Me.TXTPONTAL)
        Me.TAB1.Controls.Add(Me.Label14)
        Me.TAB1.Controls.Add(Me.TXTBOCA)
        Me.TAB1.Controls.Add(Me.Label15)
        Me.TAB1.Controls.Add(Me.TXTLPP)
        Me.TAB1.Controls.Add(Me.Label20)
        Me.TAB1.Controls.Add(Me.TXTPASSOD)
        Me.TAB1.Controls.Add(Me.Label19)
        Me.TAB1.Controls.Add(Me.TXTPASSOT)
        Me.TAB1.Controls.Add(Me.Label24)
        Me.TAB1.Controls.Add(Me.TXTDESLF)
        Me.TAB1.Controls.Add(Me.Label18)
        Me.TAB1.Controls.Add(Me.TXTDESLI)
        Me.TAB1.Controls.Add(Me.Label16)
        Me.TAB1.Controls.Add(Me.TXTDESCR)
        Me.TAB1.Location = New System.Drawing.Point(4, 22)
        Me.TAB1.Name = "TAB1"
        Me.TAB1.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB1.Size = New System.Drawing.Size(844, 498)
        Me.TAB1.TabIndex = 1
        Me.TAB1.Text = "DADOS EMBARCAÇÃO"
        Me.TAB1.UseVisualStyleBackColor = True
        'DGVZ
        Me.DGVZ.AllowUserToAddRows = False
        Me.DGVZ.AllowUserToDeleteRows = False
        Me.DGVZ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVZ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82})
        Me.DGVZ.Location = New System.Drawing.Point(9, 300)
        Me.DGVZ.Name = "DGVZ"
        Me.DGVZ.Size = New System.Drawing.Size(829, 58)
        Me.DGVZ.TabIndex = 128
        'DataGridViewTextBoxColumn62
        Me.DataGridViewTextBoxColumn62.HeaderText = ""
        Me.DataGridViewTextBoxColumn62.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 50
        'DataGridViewTextBoxColumn63
        Me.DataGridViewTextBoxColumn63.HeaderText = ""
        Me.DataGridViewTextBoxColumn63.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 50
        'DataGridViewTextBoxColumn64
        Me.DataGridViewTextBoxColumn64.HeaderText = ""
        Me.DataGridViewTextBoxColumn64.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 50
        'DataGridViewTextBoxColumn65
        Me.DataGridViewTextBoxColumn65.HeaderText = ""
        Me.DataGridViewTextBoxColumn65.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 50
        'DataGridViewTextBoxColumn66
        Me.DataGridViewTextBoxColumn66.HeaderText = ""
        Me.DataGridViewTextBoxColumn66.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 50
        'DataGridViewTextBoxColumn67
        Me.DataGridViewTextBoxColumn67.HeaderText = ""
        Me.DataGridViewTextBoxColumn67.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 50
        'DataGridViewTextBoxColumn68
        Me.DataGridViewTextBoxColumn68.HeaderText = ""
        Me.DataGridViewTextBoxColumn68.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Width = 50
        'DataGridViewTextBoxColumn69
        Me.DataGridViewTextBoxColumn69.HeaderText = ""
        Me.DataGridViewTextBoxColumn69.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Width = 50
        'DataGridViewTextBoxColumn70
        Me.DataGridViewTextBoxColumn70.HeaderText = ""
        Me.DataGridViewTextBoxColumn70.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Width = 45
        'DataGridViewTextBoxColumn71
        Me.DataGridViewTextBoxColumn71.HeaderText = ""
        Me.DataGridViewTextBoxColumn71.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 45
        'DataGridViewTextBoxColumn72
        Me.DataGridViewTextBoxColumn72.HeaderText = ""
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 45
        'DataGridViewTextBoxColumn73
        Me.DataGridViewTextBoxColumn73.HeaderText = ""
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 45
        'DataGridViewTextBoxColumn74
        Me.DataGridViewTextBoxColumn74.HeaderText = ""
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 45
        'DataGridViewTextBoxColumn75
        Me.DataGridViewTextBoxColumn75.HeaderText = ""
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 45
        'DataGridViewTextBoxColumn76
        Me.DataGridViewTextBoxColumn76.HeaderText = ""
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 45
        'DataGridViewTextBoxColumn77
        Me.DataGridViewTextBoxColumn77.HeaderText = ""
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Width = 45
        'DataGridViewTextBoxColumn78
        Me.DataGridViewTextBoxColumn78.HeaderText = ""
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Width = 45
        'DataGridViewTextBoxColumn79
        Me.DataGridViewTextBoxColumn79.HeaderText = ""
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Width = 45
        'DataGridViewTextBoxColumn80
        Me.DataGridViewTextBoxColumn80.HeaderText = ""
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Width = 45
        'DataGridViewTextBoxColumn81
        Me.DataGridViewTextBoxColumn81.HeaderText = ""
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Width = 45
        'DataGridViewTextBoxColumn82
        Me.DataGridViewTextBoxColumn82.HeaderText = ""
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Width = 45
        'DGVZC
        Me.DGVZC.AllowUserToAddRows = False
        Me.DGVZC.AllowUserToDeleteRows = False
        Me.DGVZC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVZC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61})
        Me.DGVZC.Location = New System.Drawing.Point(9, 364)
        Me.DGVZC.Name = "DGVZC"
        Me.DGVZC.Size = New System.Drawing.Size(829, 58)
        Me.DGVZC.TabIndex = 127
        'DataGridViewTextBoxColumn28
        Me.DataGridViewTextBoxColumn28.HeaderText = ""
        Me.DataGridViewTextBoxColumn28.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 50
        'DataGridViewTextBoxColumn29
        Me.DataGridViewTextBoxColumn29.HeaderText = ""
        Me.DataGridViewTextBoxColumn29.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 50
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.HeaderText = ""
        Me.DataGridViewTextBoxColumn30.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 50
        'DataGridViewTextBoxColumn31
        Me.DataGridViewTextBoxColumn31.HeaderText = ""
        Me.DataGridViewTextBoxColumn31.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 50
        'DataGridViewTextBoxColumn32
        Me.DataGridViewTextBoxColumn32.HeaderText = ""
        Me.DataGridViewTextBoxColumn32.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 50
        'DataGridViewTextBoxColumn33
        Me.DataGridViewTextBoxColumn33.HeaderText = ""
        Me.DataGridViewTextBoxColumn33.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 50
        'DataGridViewTextBoxColumn34
        Me.DataGridViewTextBoxColumn34.HeaderText = ""
        Me.DataGridViewTextBoxColumn34.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 50
        'DataGridViewTextBoxColumn35
        Me.DataGridViewTextBoxColumn35.HeaderText = ""
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 50
        'DataGridViewTextBoxColumn36
        Me.DataGridViewTextBoxColumn36.HeaderText = ""
        Me.DataGridViewTextBoxColumn36.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 45
        'DataGridViewTextBoxColumn37
        Me.DataGridViewTextBoxColumn37.HeaderText = ""
        Me.DataGridViewTextBoxColumn37.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 45
        'DataGridViewTextBoxColumn38
        Me.DataGridViewTextBoxColumn38.HeaderText = ""
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 45
        'DataGridViewTextBoxColumn52
        Me.DataGridViewTextBoxColumn52.HeaderText = ""
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 45
        'DataGridViewTextBoxColumn53
        Me.DataGridViewTextBoxColumn53.HeaderText = ""
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 45
        'DataGridViewTextBoxColumn54
        Me.DataGridViewTextBoxColumn54.HeaderText = ""
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 45
        'DataGridViewTextBoxColumn55
        Me.DataGridViewTextBoxColumn55.HeaderText = ""
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 45
        'DataGridViewTextBoxColumn56
        Me.DataGridViewTextBoxColumn56.HeaderText = ""
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 45
        'DataGridViewTextBoxColumn57
        Me.DataGridViewTextBoxColumn57.HeaderText = ""
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 45
        'DataGridViewTextBoxColumn58
        Me.DataGridViewTextBoxColumn58.HeaderText = ""
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 45
        'DataGridViewTextBoxColumn59
        Me.DataGridViewTextBoxColumn59.HeaderText = ""
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 45
        'DataGridViewTextBoxColumn60
        Me.DataGridViewTextBoxColumn60.HeaderText = ""
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 45
        'DataGridViewTextBoxColumn61
        Me.DataGridViewTextBoxColumn61.HeaderText = ""
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 45
        'DGVANG
        Me.DGVANG.AllowUserToAddRows = False
        Me.DGVANG.AllowUserToDeleteRows = False
        Me.DGVANG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVANG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.DGVANG.Location = New System.Drawing.Point(6, 428)
        Me.DGVANG.Name = "DGVANG"
        Me.DGVANG.Size = New System.Drawing.Size(829, 58)
        Me.DGVANG.TabIndex = 126
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 50
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.HeaderText = ""
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.HeaderText = ""
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.HeaderText = ""
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.HeaderText = ""
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 50
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.HeaderText = ""
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 50
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.HeaderText = ""
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 45
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.HeaderText = ""
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 45
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.HeaderText = ""
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 45
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.HeaderText = ""
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 45
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.HeaderText = ""
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 45
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.HeaderText = ""
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 45
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.HeaderText = ""
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 45
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.HeaderText = ""
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 45
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.HeaderText = ""
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 45
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.HeaderText = ""
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 45
        'DataGridViewTextBoxColumn25
        Me.DataGridViewTextBoxColumn25.HeaderText = ""
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 45
        'DataGridViewTextBoxColumn26
        Me.DataGridViewTextBoxColumn26.HeaderText = ""
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 45
        'DataGridViewTextBoxColumn27
        Me.DataGridViewTextBoxColumn27.HeaderText = ""
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 45
        'DGVX
        Me.DGVX.AllowUserToAddRows = False
        Me.DGVX.AllowUserToDeleteRows = False
        Me.DGVX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13})
        Me.DGVX.Location = New System.Drawing.Point(9, 236)
        Me.DGVX.Name = "DGVX"
        Me.DGVX.Size = New System.Drawing.Size(829, 58)
        Me.DGVX.TabIndex = 125
        'DataGridViewTextBoxColumn39
        Me.DataGridViewTextBoxColumn39.HeaderText = ""
        Me.DataGridViewTextBoxColumn39.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 50
        'DataGridViewTextBoxColumn40
        Me.DataGridViewTextBoxColumn40.HeaderText = ""
        Me.DataGridViewTextBoxColumn40.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 50
        'DataGridViewTextBoxColumn41
        Me.DataGridViewTextBoxColumn41.HeaderText = ""
        Me.DataGridViewTextBoxColumn41.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 50
        'DataGridViewTextBoxColumn42
        Me.DataGridViewTextBoxColumn42.HeaderText = ""
        Me.DataGridViewTextBoxColumn42.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 50
        'DataGridViewTextBoxColumn43
        Me.DataGridViewTextBoxColumn43.HeaderText = ""
        Me.DataGridViewTextBoxColumn43.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 50
        'DataGridViewTextBoxColumn44
        Me.DataGridViewTextBoxColumn44.HeaderText = ""
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 50
        'DataGridViewTextBoxColumn45
        Me.DataGridViewTextBoxColumn45.HeaderText = ""
        Me.DataGridViewTextBoxColumn45.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 50
        'DataGridViewTextBoxColumn46
        Me.DataGridViewTextBoxColumn46.HeaderText = ""
        Me.DataGridViewTextBoxColumn46.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 50
        'DataGridViewTextBoxColumn47
        Me.DataGridViewTextBoxColumn47.HeaderText = ""
        Me.DataGridViewTextBoxColumn47.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 45
        'DataGridViewTextBoxColumn48
        Me.DataGridViewTextBoxColumn48.HeaderText = ""
        Me.DataGridViewTextBoxColumn48.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 45
        'DataGridViewTextBoxColumn49
        Me.DataGridViewTextBoxColumn49.HeaderText = ""
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 45
        'DataGridViewTextBoxColumn50
        Me.DataGridViewTextBoxColumn50.HeaderText = ""
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 45
        'DataGridViewTextBoxColumn51
        Me.DataGridViewTextBoxColumn51.HeaderText = ""
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 45
        'Column6
        Me.Column6.HeaderText = ""
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 45
        'Column7
        Me.Column7.HeaderText = ""
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 45
        'Column8
        Me.Column8.HeaderText = ""
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 45
        'Column9
        Me.Column9.HeaderText = ""
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 45
        'Column10
        Me.Column10.HeaderText = ""
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 45
        'Column11
        Me.Column11.HeaderText = ""
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 45
        'Column12
        Me.Column12.HeaderText = ""
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 45
        'Column13
        Me.Column13.HeaderText = ""
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 45
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(456, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 124
        Me.Label6.Text = "Densidade:"
        'TXTDENS
        Me.TXTDENS.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDENS.Location = New System.Drawing.Point(459, 88)
        Me.TXTDENS.MaxLength = 70
        Me.TXTDENS.Name = "TXTDENS"
        Me.TXTDENS.Size = New System.Drawing.Size(92, 26)
        Me.TXTDENS.TabIndex = 123
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(168, 185)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(21, 13)
        Me.Label29.TabIndex = 119
        Me.Label29.Text = "NA"
        'TXTNA
        Me.TXTNA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTNA.Location = New System.Drawing.Point(171, 201)
        Me.TXTNA.MaxLength = 2
        Me.TXTNA.Name = "TXTNA"
        Me.TXTNA.Size = New System.Drawing.Size(38, 26)
        Me.TXTNA.TabIndex = 118
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(117, 185)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 13)
        Me.Label30.TabIndex = 117
        Me.Label30.Text = "NLC"
        'TXTNLC
        Me.TXTNLC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTNLC.Location = New System.Drawing.Point(120, 201)
        Me.TXTNLC.MaxLength = 2
        Me.TXTNLC.Name = "TXTNLC"
        Me.TXTNLC.Size = New System.Drawing.Size(38, 26)
        Me.TXTNLC.TabIndex = 116
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(57, 185)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 112
        Me.Label26.Text = "NL"
        'TXTNL
        Me.TXTNL.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTNL.Location = New System.Drawing.Point(60, 201)
        Me.TXTNL.MaxLength = 2
        Me.TXTNL.Name = "TXTNL"
        Me.TXTNL.Size = New System.Drawing.Size(38, 26)
        Me.TXTNL.TabIndex = 111
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 185)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 13)
        Me.Label25.TabIndex = 110
        Me.Label25.Text = "NB"
        'TXTNB
        Me.TXTNB.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTNB.Location = New System.Drawing.Point(9, 201)
        Me.TXTNB.MaxLength = 2
        Me.TXTNB.Name = "TXTNB"
        Me.TXTNB.Size = New System.Drawing.Size(38, 26)
        Me.TXTNB.TabIndex = 109
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(343, 73)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(113, 13)
        Me.Label17.TabIndex = 108
        Me.Label17.Text = "Calado de Projeto(m):"
        'TXTCALADO
        Me.TXTCALADO.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCALADO.Location = New System.Drawing.Point(346, 88)
        Me.TXTCALADO.MaxLength = 8
        Me.TXTCALADO.Name = "TXTCALADO"
        Me.TXTCALADO.Size = New System.Drawing.Size(92, 26)
        Me.TXTCALADO.TabIndex = 107
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(236, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 106
        Me.Label13.Text = "Pontal(m):"
        'TXTPONTAL
        Me.TXTPONTAL.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPONTAL.Location = New System.Drawing.Point(239, 88)
        Me.TXTPONTAL.MaxLength = 8
        Me.TXTPONTAL.Name = "TXTPONTAL"
        Me.TXTPONTAL.Size = New System.Drawing.Size(92, 26)
        Me.TXTPONTAL.TabIndex = 105
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(123, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "Boca(m):"
        'TXTBOCA
        Me.TXTBOCA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBOCA.Location = New System.Drawing.Point(126, 88)
        Me.TXTBOCA.MaxLength = 8
        Me.TXTBOCA.Name = "TXTBOCA"
        Me.TXTBOCA.Size = New System.Drawing.Size(92, 26)
        Me.TXTBOCA.TabIndex = 103
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "LPP(m):"
        'TXTLPP
        Me.TXTLPP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTLPP.Location = New System.Drawing.Point(6, 88)
        Me.TXTLPP.MaxLength = 8
        Me.TXTLPP.Name = "TXTLPP"
        Me.TXTLPP.Size = New System.Drawing.Size(92, 26)
        Me.TXTLPP.TabIndex = 101
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(345, 125)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 13)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "PASSOD:"
        'TXTPASSOD
        Me.TXTPASSOD.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TXTPASSOD.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPASSOD.Location = New System.Drawing.Point(348, 141)
        Me.TXTPASSOD.MaxLength = 70
        Me.TXTPASSOD.Name = "TXTPASSOD"
        Me.TXTPASSOD.Size = New System.Drawing.Size(92, 26)
        Me.TXTPASSOD.TabIndex = 93
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(236, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "PASSOT:"
        'TXTPASSOT
        Me.TXTPASSOT.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TXTPASSOT.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPASSOT.Location = New System.Drawing.Point(239, 141)
        Me.TXTPASSOT.MaxLength = 70
        Me.TXTPASSOT.Name = "TXTPASSOT"
        Me.TXTPASSOT.Size = New System.Drawing.Size(92, 26)
        Me.TXTPASSOT.TabIndex = 91
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(123, 125)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 13)
        Me.Label24.TabIndex = 90
        Me.Label24.Text = "DESLF:"
        'TXTDESLF
        Me.TXTDESLF.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TXTDESLF.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDESLF.Location = New System.Drawing.Point(126, 141)
        Me.TXTDESLF.MaxLength = 70
        Me.TXTDESLF.Name = "TXTDESLF"
        Me.TXTDESLF.Size = New System.Drawing.Size(92, 26)
        Me.TXTDESLF.TabIndex = 89
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 125)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "DESLI:"
        'TXTDESLI
        Me.TXTDESLI.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TXTDESLI.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDESLI.Location = New System.Drawing.Point(6, 141)
        Me.TXTDESLI.MaxLength = 70
        Me.TXTDESLI.Name = "TXTDESLI"
        Me.TXTDESLI.Size = New System.Drawing.Size(92, 26)
        Me.TXTDESLI.TabIndex = 87
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 13)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "Descrição da Embarcação (70)"
        'TXTDESCR
        Me.TXTDESCR.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDESCR.Location = New System.Drawing.Point(6, 26)
        Me.TXTDESCR.MaxLength = 70
        Me.TXTDESCR.Name = "TXTDESCR"
        Me.TXTDESCR.Size = New System.Drawing.Size(699, 26)
        Me.TXTDESCR.TabIndex = 85
        'TAB
        Me.TAB.Controls.Add(Me.TAB1)
        Me.TAB.Controls.Add(Me.TAB2)
        Me.TAB.Controls.Add(Me.TAB3)
        Me.TAB.Controls.Add(Me.TAB4)
        Me.TAB.Location = New System.Drawing.Point(30, 12)
        Me.TAB.Name = "TAB"
        Me.TAB.SelectedIndex = 0
        Me.TAB.Size = New System.Drawing.Size(852, 524)
        Me.TAB.TabIndex = 48
        'CMDIMPDHID
        Me.CMDIMPDHID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDIMPDHID.Location = New System.Drawing.Point(30, 542)
        Me.CMDIMPDHID.Name = "CMDIMPDHID"
        Me.CMDIMPDHID.Size = New System.Drawing.Size(143, 55)
        Me.CMDIMPDHID.TabIndex = 54
        Me.CMDIMPDHID.Text = "IMPORTAR DHID.CRZ"
        Me.CMDIMPDHID.UseVisualStyleBackColor = True
        'BTRELATORIODOC
        Me.BTRELATORIODOC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTRELATORIODOC.Location = New System.Drawing.Point(509, 541)
        Me.BTRELATORIODOC.Name = "BTRELATORIODOC"
        Me.BTRELATORIODOC.Size = New System.Drawing.Size(151, 55)
        Me.BTRELATORIODOC.TabIndex = 53
        Me.BTRELATORIODOC.Text = "RELATORIO DOC"
        Me.BTRELATORIODOC.UseVisualStyleBackColor = True
        'BTSALVAR
        Me.BTSALVAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTSALVAR.Location = New System.Drawing.Point(189, 542)
        Me.BTSALVAR.Name = "BTSALVAR"
        Me.BTSALVAR.Size = New System.Drawing.Size(95, 55)
        Me.BTSALVAR.TabIndex = 52
        Me.BTSALVAR.Text = "SALVAR"
        Me.BTSALVAR.UseVisualStyleBackColor = True
        'BTSAIR
        Me.BTSAIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTSAIR.Location = New System.Drawing.Point(780, 538)
        Me.BTSAIR.Name = "BTSAIR"
        Me.BTSAIR.Size = New System.Drawing.Size(104, 55)
        Me.BTSAIR.TabIndex = 51
        Me.BTSAIR.Text = "SAIR"
        Me.BTSAIR.UseVisualStyleBackColor = True
        'BTCALCULAR
        Me.BTCALCULAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTCALCULAR.Location = New System.Drawing.Point(302, 542)
        Me.BTCALCULAR.Name = "BTCALCULAR"
        Me.BTCALCULAR.Size = New System.Drawing.Size(201, 55)
        Me.BTCALCULAR.TabIndex = 50
        Me.BTCALCULAR.Text = "CALCULAR CRUZADAS"
        Me.BTCALCULAR.UseVisualStyleBackColor = True
        'BTVDA
        Me.BTVDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTVDA.Location = New System.Drawing.Point(676, 542)
        Me.BTVDA.Name = "BTVDA"
        Me.BTVDA.Size = New System.Drawing.Size(86, 52)
        Me.BTVDA.TabIndex = 55
        Me.BTVDA.Text = "VIDEO AULA"
        Me.BTVDA.UseVisualStyleBackColor = True
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GR"
        Me.DataGridViewTextBoxColumn7.HeaderText = "IB"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 20
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.HeaderText = "BAL"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 30
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 30
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.HeaderText = "G"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 20
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.HeaderText = "N"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 20
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.HeaderText = ""
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 20
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.HeaderText = ""
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 50
        'XX
        Me.XX.HeaderText = ""
        Me.XX.MaxInputLength = 8
        Me.XX.Name = "XX"
        Me.XX.Width = 50
        'YY
        Me.YY.HeaderText = ""
        Me.YY.MaxInputLength = 8
        Me.YY.Name = "YY"
        Me.YY.Width = 50
        'AA
        Me.AA.HeaderText = ""
        Me.AA.MaxInputLength = 8
        Me.AA.Name = "AA"
        Me.AA.Width = 50
        'BB
        Me.BB.HeaderText = ""
        Me.BB.MaxInputLength = 8
        Me.BB.Name = "BB"
        Me.BB.Width = 50
        'DD
        Me.DD.HeaderText = ""
        Me.DD.MaxInputLength = 8
        Me.DD.Name = "DD"
        Me.DD.Width = 50
        'FF
        Me.FF.HeaderText = ""
        Me.FF.MaxInputLength = 8
        Me.FF.Name = "FF"
        Me.FF.Width = 50
        'GG
        Me.GG.HeaderText = ""
        Me.GG.MaxInputLength = 8
        Me.GG.Name = "GG"
        Me.GG.Width = 50
        'Column1
        Me.Column1.HeaderText = ""
        Me.Column1.MaxInputLength = 8
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 45
        'Column2
        Me.Column2.HeaderText = ""
        Me.Column2.MaxInputLength = 8
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 45
        'Column3
        Me.Column3.HeaderText = ""
        Me.Column3.MaxInputLength = 8
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 45
        'Column4
        Me.Column4.HeaderText = ""
        Me.Column4.MaxInputLength = 8
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 45
        'Column5
        Me.Column5.HeaderText = ""
        Me.Column5.MaxInputLength = 8
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 45
        'Column14
        Me.Column14.HeaderText = ""
        Me.Column14.MaxInputLength = 8
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 45
        'FRMCRZ
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 604)
        Me.Controls.Add(Me.BTVDA)
        Me.Controls.Add(Me.CMDIMPDHID)
        Me.Controls.Add(Me.BTRELATORIODOC)
        Me.Controls.Add(Me.BTSALVAR)
        Me.Controls.Add(Me.BTSAIR)
        Me.Controls.Add(Me.BTCALCULAR)
        Me.Controls.Add(Me.TAB)
        Me.Name = "FRMCRZ"
        Me.Text = "FRMCRZ"
        Me.TAB4.ResumeLayout(False)
        CType(Me.DGVSUPC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB3.ResumeLayout(False)
        CType(Me.DGVBAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB2.ResumeLayout(False)
        Me.TAB2.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.TAB1.ResumeLayout(False)
        Me.TAB1.PerformLayout()
        CType(Me.DGVZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVZC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVANG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TAB4 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAB2 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CMDIMPDHID As System.Windows.Forms.Button
    Friend WithEvents BTRELATORIODOC As System.Windows.Forms.Button
    Friend WithEvents BTSALVAR As System.Windows.Forms.Button
    Friend WithEvents BTSAIR As System.Windows.Forms.Button
    Friend WithEvents BTCALCULAR As System.Windows.Forms.Button
    Friend WithEvents BTVDA As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
