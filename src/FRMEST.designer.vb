Partial Class FRMEST
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMEST))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TAB1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CHKB1 = New System.Windows.Forms.CheckBox()
        Me.LBLBGATO = New System.Windows.Forms.Label()
        Me.TXTBGATO = New System.Windows.Forms.TextBox()
        Me.LBLBPULL = New System.Windows.Forms.Label()
        Me.TXTBPULL = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TXTVSER = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TXTPALAGZ = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TXTPALAGY = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TXTPALAGX = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CBCRIT = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TXTDESL = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXTCALADO = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXTPONTAL = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXTBOCA = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXTLPP = New System.Windows.Forms.TextBox()
        Me.TXTCCC = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXTVCG = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXTLCG = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXTPESO = New System.Windows.Forms.TextBox()
        Me.TAB6 = New System.Windows.Forms.TabPage()
        Me.BTCOPP = New System.Windows.Forms.Button()
        Me.LBLBPASS = New System.Windows.Forms.Label()
        Me.TXTBPASS = New System.Windows.Forms.TextBox()
        Me.LBLPPASS = New System.Windows.Forms.Label()
        Me.TXTPPASS = New System.Windows.Forms.TextBox()
        Me.BTCOP = New System.Windows.Forms.Button()
        Me.BTEXC = New System.Windows.Forms.Button()
        Me.BTINC = New System.Windows.Forms.Button()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.BT2 = New System.Windows.Forms.Button()
        Me.BT1 = New System.Windows.Forms.Button()
        Me.TBTITULO2 = New System.Windows.Forms.TextBox()
        Me.TBTITULO1 = New System.Windows.Forms.TextBox()
        Me.DGVEST = New System.Windows.Forms.DataGridView()
        Me.ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LCG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB = New System.Windows.Forms.TabControl()
        Me.TAB2 = New System.Windows.Forms.TabPage()
        Me.DGVLDA = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVEXP = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXTB7 = New System.Windows.Forms.TextBox()
        Me.TXTB6 = New System.Windows.Forms.TextBox()
        Me.TXTB5 = New System.Windows.Forms.TextBox()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TXTB4 = New System.Windows.Forms.TextBox()
        Me.TXTB3 = New System.Windows.Forms.TextBox()
        Me.TXTB2 = New System.Windows.Forms.TextBox()
        Me.TXTB1 = New System.Windows.Forms.TextBox()
        Me.TAB3 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DGVHID = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB4 = New System.Windows.Forms.TabPage()
        Me.DGVCRZ = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.TAB5 = New System.Windows.Forms.TabPage()
        Me.RTB2 = New System.Windows.Forms.RichTextBox()
        Me.RTB1 = New System.Windows.Forms.RichTextBox()
        Me.DGVSUP = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BTCALCULAR = New System.Windows.Forms.Button()
        Me.BTSAIR = New System.Windows.Forms.Button()
        Me.BTSALVAR = New System.Windows.Forms.Button()
        Me.BTRELATORIODOC = New System.Windows.Forms.Button()
        Me.CMDIMPDHID = New System.Windows.Forms.Button()
        Me.CMDIMPCRZ = New System.Windows.Forms.Button()
        Me.CMDIMPDHIDXLS = New System.Windows.Forms.Button()
        Me.CMDIMPDCRZXLS = New System.Windows.Forms.Button()
        Me.BTVDA = New System.Windows.Forms.Button()
        Me.TAB1.SuspendLayout()
        Me.TAB6.SuspendLayout()
        CType(Me.DGVEST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB.SuspendLayout()
        Me.TAB2.SuspendLayout()
        CType(Me.DGVLDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVEXP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB2.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.TAB3.SuspendLayout()
        CType(Me.DGVHID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB4.SuspendLayout()
        CType(Me.DGVCRZ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB5.SuspendLayout()
        CType(Me.DGVSUP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TAB1
        '
        Me.TAB1.Controls.Add(Me.Label2)
        Me.TAB1.Controls.Add(Me.CHKB1)
        Me.TAB1.Controls.Add(Me.LBLBGATO)
        Me.TAB1.Controls.Add(Me.TXTBGATO)
        Me.TAB1.Controls.Add(Me.LBLBPULL)
        Me.TAB1.Controls.Add(Me.TXTBPULL)
        Me.TAB1.Controls.Add(Me.Label27)
        Me.TAB1.Controls.Add(Me.TXTVSER)
        Me.TAB1.Controls.Add(Me.Label28)
        Me.TAB1.Controls.Add(Me.TXTPALAGZ)
        Me.TAB1.Controls.Add(Me.Label29)
        Me.TAB1.Controls.Add(Me.TXTPALAGY)
        Me.TAB1.Controls.Add(Me.Label30)
        Me.TAB1.Controls.Add(Me.TXTPALAGX)
        Me.TAB1.Controls.Add(Me.Label26)
        Me.TAB1.Controls.Add(Me.CBCRIT)
        Me.TAB1.Controls.Add(Me.Label25)
        Me.TAB1.Controls.Add(Me.TXTDESL)
        Me.TAB1.Controls.Add(Me.Label17)
        Me.TAB1.Controls.Add(Me.TXTCALADO)
        Me.TAB1.Controls.Add(Me.Label16)
        Me.TAB1.Controls.Add(Me.Label8)
        Me.TAB1.Controls.Add(Me.TXTPONTAL)
        Me.TAB1.Controls.Add(Me.Label9)
        Me.TAB1.Controls.Add(Me.TXTBOCA)
        Me.TAB1.Controls.Add(Me.Label10)
        Me.TAB1.Controls.Add(Me.TXTLPP)
        Me.TAB1.Controls.Add(Me.TXTCCC)
        Me.TAB1.Controls.Add(Me.Label15)
        Me.TAB1.Controls.Add(Me.TXTVCG)
        Me.TAB1.Controls.Add(Me.Label14)
        Me.TAB1.Controls.Add(Me.TXTLCG)
        Me.TAB1.Controls.Add(Me.Label13)
        Me.TAB1.Controls.Add(Me.TXTPESO)
        Me.TAB1.Location = New System.Drawing.Point(4, 27)
        Me.TAB1.Name = "TAB1"
        Me.TAB1.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB1.Size = New System.Drawing.Size(943, 387)
        Me.TAB1.TabIndex = 2
        Me.TAB1.Text = "   DADOS DA EMBARCAÇÃO   "
        Me.TAB1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(345, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(226, 17)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "(0 = Todas as aberturas estanques)"
        '
        'CHKB1
        '
        Me.CHKB1.AutoSize = True
        Me.CHKB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKB1.Location = New System.Drawing.Point(8, 69)
        Me.CHKB1.Name = "CHKB1"
        Me.CHKB1.Size = New System.Drawing.Size(146, 22)
        Me.CHKB1.TabIndex = 46
        Me.CHKB1.Text = "Criterio Ambiental"
        Me.CHKB1.UseVisualStyleBackColor = True
        '
        'LBLBGATO
        '
        Me.LBLBGATO.AutoSize = True
        Me.LBLBGATO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLBGATO.Location = New System.Drawing.Point(238, 317)
        Me.LBLBGATO.Name = "LBLBGATO"
        Me.LBLBGATO.Size = New System.Drawing.Size(131, 17)
        Me.LBLBGATO.TabIndex = 45
        Me.LBLBGATO.Text = "Braço Vert. Gato(m)"
        '
        'TXTBGATO
        '
        Me.TXTBGATO.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBGATO.Location = New System.Drawing.Point(241, 331)
        Me.TXTBGATO.MaxLength = 8
        Me.TXTBGATO.Name = "TXTBGATO"
        Me.TXTBGATO.Size = New System.Drawing.Size(92, 30)
        Me.TXTBGATO.TabIndex = 44
        '
        'LBLBPULL
        '
        Me.LBLBPULL.AutoSize = True
        Me.LBLBPULL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLBPULL.Location = New System.Drawing.Point(125, 317)
        Me.LBLBPULL.Name = "LBLBPULL"
        Me.LBLBPULL.Size = New System.Drawing.Size(72, 17)
        Me.LBLBPULL.TabIndex = 43
        Me.LBLBPULL.Text = "Bollard Pull"
        '
        'TXTBPULL
        '
        Me.TXTBPULL.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBPULL.Location = New System.Drawing.Point(128, 331)
        Me.TXTBPULL.MaxLength = 8
        Me.TXTBPULL.Name = "TXTBPULL"
        Me.TXTBPULL.Size = New System.Drawing.Size(92, 30)
        Me.TXTBPULL.TabIndex = 42
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 317)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 17)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "Vel.Serviço(nós)"
        '
        'TXTVSER
        '
        Me.TXTVSER.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTVSER.Location = New System.Drawing.Point(8, 331)
        Me.TXTVSER.MaxLength = 8
        Me.TXTVSER.Name = "TXTVSER"
        Me.TXTVSER.Size = New System.Drawing.Size(92, 30)
        Me.TXTVSER.TabIndex = 40
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(238, 262)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 17)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "P. Alag Z(m):"
        '
        'TXTPALAGZ
        '
        Me.TXTPALAGZ.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPALAGZ.Location = New System.Drawing.Point(241, 277)
        Me.TXTPALAGZ.MaxLength = 8
        Me.TXTPALAGZ.Name = "TXTPALAGZ"
        Me.TXTPALAGZ.Size = New System.Drawing.Size(92, 30)
        Me.TXTPALAGZ.TabIndex = 38
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(125, 262)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 17)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "P. Alag Y(m):"
        '
        'TXTPALAGY
        '
        Me.TXTPALAGY.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPALAGY.Location = New System.Drawing.Point(128, 277)
        Me.TXTPALAGY.MaxLength = 8
        Me.TXTPALAGY.Name = "TXTPALAGY"
        Me.TXTPALAGY.Size = New System.Drawing.Size(92, 30)
        Me.TXTPALAGY.TabIndex = 36
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 262)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 17)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "P. Alag X(m):"
        '
        'TXTPALAGX
        '
        Me.TXTPALAGX.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPALAGX.Location = New System.Drawing.Point(8, 277)
        Me.TXTPALAGX.MaxLength = 8
        Me.TXTPALAGX.Name = "TXTPALAGX"
        Me.TXTPALAGX.Size = New System.Drawing.Size(92, 30)
        Me.TXTPALAGX.TabIndex = 34
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(186, 17)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "CRITERIO DE ESTABILIDADE"
        '
        'CBCRIT
        '
        Me.CBCRIT.FormattingEnabled = True
        Me.CBCRIT.Location = New System.Drawing.Point(8, 34)
        Me.CBCRIT.Name = "CBCRIT"
        Me.CBCRIT.Size = New System.Drawing.Size(518, 26)
        Me.CBCRIT.TabIndex = 32
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(347, 210)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 17)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "Desl. Maximo(t):"
        '
        'TXTDESL
        '
        Me.TXTDESL.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTDESL.Location = New System.Drawing.Point(350, 225)
        Me.TXTDESL.MaxLength = 8
        Me.TXTDESL.Name = "TXTDESL"
        Me.TXTDESL.Size = New System.Drawing.Size(92, 30)
        Me.TXTDESL.TabIndex = 29
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(345, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 17)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "*Calado de Projeto(m):"
        '
        'TXTCALADO
        '
        Me.TXTCALADO.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCALADO.Location = New System.Drawing.Point(348, 168)
        Me.TXTCALADO.MaxLength = 8
        Me.TXTCALADO.Name = "TXTCALADO"
        Me.TXTCALADO.Size = New System.Drawing.Size(92, 30)
        Me.TXTCALADO.TabIndex = 27
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(330, 17)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Descrição da Embarcação (maximo = 70 caracteres)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(238, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 17)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Pontal(m):"
        '
        'TXTPONTAL
        '
        Me.TXTPONTAL.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPONTAL.Location = New System.Drawing.Point(241, 168)
        Me.TXTPONTAL.MaxLength = 8
        Me.TXTPONTAL.Name = "TXTPONTAL"
        Me.TXTPONTAL.Size = New System.Drawing.Size(92, 30)
        Me.TXTPONTAL.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(125, 153)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 17)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Boca(m):"
        '
        'TXTBOCA
        '
        Me.TXTBOCA.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBOCA.Location = New System.Drawing.Point(128, 168)
        Me.TXTBOCA.MaxLength = 8
        Me.TXTBOCA.Name = "TXTBOCA"
        Me.TXTBOCA.Size = New System.Drawing.Size(92, 30)
        Me.TXTBOCA.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 153)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 17)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "LPP(m):"
        '
        'TXTLPP
        '
        Me.TXTLPP.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTLPP.Location = New System.Drawing.Point(8, 168)
        Me.TXTLPP.MaxLength = 8
        Me.TXTLPP.Name = "TXTLPP"
        Me.TXTLPP.Size = New System.Drawing.Size(92, 30)
        Me.TXTLPP.TabIndex = 20
        '
        'TXTCCC
        '
        Me.TXTCCC.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCCC.Location = New System.Drawing.Point(8, 113)
        Me.TXTCCC.MaxLength = 70
        Me.TXTCCC.Name = "TXTCCC"
        Me.TXTCCC.Size = New System.Drawing.Size(699, 30)
        Me.TXTCCC.TabIndex = 19
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(238, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 17)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "VCG(m):"
        '
        'TXTVCG
        '
        Me.TXTVCG.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTVCG.Location = New System.Drawing.Point(241, 225)
        Me.TXTVCG.MaxLength = 8
        Me.TXTVCG.Name = "TXTVCG"
        Me.TXTVCG.Size = New System.Drawing.Size(92, 30)
        Me.TXTVCG.TabIndex = 17
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(125, 210)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 17)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "LCG(m):"
        '
        'TXTLCG
        '
        Me.TXTLCG.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTLCG.Location = New System.Drawing.Point(128, 225)
        Me.TXTLCG.MaxLength = 8
        Me.TXTLCG.Name = "TXTLCG"
        Me.TXTLCG.Size = New System.Drawing.Size(92, 30)
        Me.TXTLCG.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 210)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 17)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Peso Leve(t):"
        '
        'TXTPESO
        '
        Me.TXTPESO.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPESO.Location = New System.Drawing.Point(8, 225)
        Me.TXTPESO.MaxLength = 8
        Me.TXTPESO.Name = "TXTPESO"
        Me.TXTPESO.Size = New System.Drawing.Size(92, 30)
        Me.TXTPESO.TabIndex = 12
        '
        'TAB6
        '
        Me.TAB6.Controls.Add(Me.BTCOPP)
        Me.TAB6.Controls.Add(Me.LBLBPASS)
        Me.TAB6.Controls.Add(Me.TXTBPASS)
        Me.TAB6.Controls.Add(Me.LBLPPASS)
        Me.TAB6.Controls.Add(Me.TXTPPASS)
        Me.TAB6.Controls.Add(Me.BTCOP)
        Me.TAB6.Controls.Add(Me.BTEXC)
        Me.TAB6.Controls.Add(Me.BTINC)
        Me.TAB6.Controls.Add(Me.LB1)
        Me.TAB6.Controls.Add(Me.BT2)
        Me.TAB6.Controls.Add(Me.BT1)
        Me.TAB6.Controls.Add(Me.TBTITULO2)
        Me.TAB6.Controls.Add(Me.TBTITULO1)
        Me.TAB6.Controls.Add(Me.DGVEST)
        Me.TAB6.Location = New System.Drawing.Point(4, 27)
        Me.TAB6.Name = "TAB6"
        Me.TAB6.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB6.Size = New System.Drawing.Size(943, 387)
        Me.TAB6.TabIndex = 1
        Me.TAB6.Text = "  CONDIÇÕES DE ESTABILIDADE  "
        Me.TAB6.UseVisualStyleBackColor = True
        '
        'BTCOPP
        '
        Me.BTCOPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTCOPP.Location = New System.Drawing.Point(741, 9)
        Me.BTCOPP.Name = "BTCOPP"
        Me.BTCOPP.Size = New System.Drawing.Size(156, 28)
        Me.BTCOPP.TabIndex = 46
        Me.BTCOPP.Text = "COP ANT ANT"
        Me.BTCOPP.UseVisualStyleBackColor = True
        '
        'LBLBPASS
        '
        Me.LBLBPASS.AutoSize = True
        Me.LBLBPASS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLBPASS.Location = New System.Drawing.Point(802, 340)
        Me.LBLBPASS.Name = "LBLBPASS"
        Me.LBLBPASS.Size = New System.Drawing.Size(130, 17)
        Me.LBLBPASS.TabIndex = 45
        Me.LBLBPASS.Text = "TCG Passageiros(m)"
        '
        'TXTBPASS
        '
        Me.TXTBPASS.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBPASS.Location = New System.Drawing.Point(805, 354)
        Me.TXTBPASS.MaxLength = 8
        Me.TXTBPASS.Name = "TXTBPASS"
        Me.TXTBPASS.Size = New System.Drawing.Size(92, 30)
        Me.TXTBPASS.TabIndex = 44
        '
        'LBLPPASS
        '
        Me.LBLPPASS.AutoSize = True
        Me.LBLPPASS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLPPASS.Location = New System.Drawing.Point(802, 294)
        Me.LBLPPASS.Name = "LBLPPASS"
        Me.LBLPPASS.Size = New System.Drawing.Size(126, 17)
        Me.LBLPPASS.TabIndex = 43
        Me.LBLPPASS.Text = "Peso Passageiros(t)"
        '
        'TXTPPASS
        '
        Me.TXTPPASS.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPPASS.Location = New System.Drawing.Point(805, 309)
        Me.TXTPPASS.MaxLength = 8
        Me.TXTPPASS.Name = "TXTPPASS"
        Me.TXTPPASS.Size = New System.Drawing.Size(92, 30)
        Me.TXTPPASS.TabIndex = 42
        '
        'BTCOP
        '
        Me.BTCOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTCOP.Location = New System.Drawing.Point(614, 9)
        Me.BTCOP.Name = "BTCOP"
        Me.BTCOP.Size = New System.Drawing.Size(112, 28)
        Me.BTCOP.TabIndex = 8
        Me.BTCOP.Text = "COP ANT"
        Me.BTCOP.UseVisualStyleBackColor = True
        '
        'BTEXC
        '
        Me.BTEXC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTEXC.Location = New System.Drawing.Point(469, 9)
        Me.BTEXC.Name = "BTEXC"
        Me.BTEXC.Size = New System.Drawing.Size(100, 28)
        Me.BTEXC.TabIndex = 7
        Me.BTEXC.Text = "EXCLUIR"
        Me.BTEXC.UseVisualStyleBackColor = True
        '
        'BTINC
        '
        Me.BTINC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTINC.Location = New System.Drawing.Point(352, 9)
        Me.BTINC.Name = "BTINC"
        Me.BTINC.Size = New System.Drawing.Size(100, 28)
        Me.BTINC.TabIndex = 6
        Me.BTINC.Text = "INCLUIR"
        Me.BTINC.UseVisualStyleBackColor = True
        '
        'LB1
        '
        Me.LB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1.Location = New System.Drawing.Point(130, 9)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(83, 28)
        Me.LB1.TabIndex = 5
        Me.LB1.Text = "XX/YY"
        Me.LB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BT2
        '
        Me.BT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT2.Location = New System.Drawing.Point(228, 9)
        Me.BT2.Name = "BT2"
        Me.BT2.Size = New System.Drawing.Size(100, 28)
        Me.BT2.TabIndex = 4
        Me.BT2.Text = ">>>"
        Me.BT2.UseVisualStyleBackColor = True
        '
        'BT1
        '
        Me.BT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT1.Location = New System.Drawing.Point(23, 9)
        Me.BT1.Name = "BT1"
        Me.BT1.Size = New System.Drawing.Size(100, 28)
        Me.BT1.TabIndex = 3
        Me.BT1.Text = "<<<"
        Me.BT1.UseVisualStyleBackColor = True
        '
        'TBTITULO2
        '
        Me.TBTITULO2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTITULO2.Location = New System.Drawing.Point(23, 69)
        Me.TBTITULO2.MaxLength = 70
        Me.TBTITULO2.Name = "TBTITULO2"
        Me.TBTITULO2.Size = New System.Drawing.Size(815, 26)
        Me.TBTITULO2.TabIndex = 2
        '
        'TBTITULO1
        '
        Me.TBTITULO1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTITULO1.Location = New System.Drawing.Point(23, 44)
        Me.TBTITULO1.MaxLength = 70
        Me.TBTITULO1.Name = "TBTITULO1"
        Me.TBTITULO1.Size = New System.Drawing.Size(815, 26)
        Me.TBTITULO1.TabIndex = 1
        '
        'DGVEST
        '
        Me.DGVEST.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVEST.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ITEM, Me.Column3, Me.LCG, Me.Column4, Me.Column5})
        Me.DGVEST.Location = New System.Drawing.Point(23, 98)
        Me.DGVEST.Name = "DGVEST"
        Me.DGVEST.RowHeadersWidth = 51
        Me.DGVEST.Size = New System.Drawing.Size(770, 286)
        Me.DGVEST.TabIndex = 0
        '
        'ITEM
        '
        Me.ITEM.DataPropertyName = "ITEM"
        Me.ITEM.HeaderText = "ITEM"
        Me.ITEM.MaxInputLength = 30
        Me.ITEM.MinimumWidth = 6
        Me.ITEM.Name = "ITEM"
        Me.ITEM.Width = 300
        '
        'Column3
        '
        Me.Column3.HeaderText = "PESO (t)"
        Me.Column3.MaxInputLength = 10
        Me.Column3.MinimumWidth = 6
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 125
        '
        'LCG
        '
        Me.LCG.HeaderText = "LCG (m)"
        Me.LCG.MaxInputLength = 10
        Me.LCG.MinimumWidth = 6
        Me.LCG.Name = "LCG"
        Me.LCG.Width = 125
        '
        'Column4
        '
        Me.Column4.HeaderText = "VCG (m)"
        Me.Column4.MaxInputLength = 10
        Me.Column4.MinimumWidth = 6
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 125
        '
        'Column5
        '
        Me.Column5.HeaderText = "SUPLIV (m4)"
        Me.Column5.MaxInputLength = 10
        Me.Column5.MinimumWidth = 6
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 125
        '
        'TAB
        '
        Me.TAB.Controls.Add(Me.TAB1)
        Me.TAB.Controls.Add(Me.TAB2)
        Me.TAB.Controls.Add(Me.TAB3)
        Me.TAB.Controls.Add(Me.TAB4)
        Me.TAB.Controls.Add(Me.TAB5)
        Me.TAB.Controls.Add(Me.TAB6)
        Me.TAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAB.Location = New System.Drawing.Point(13, 12)
        Me.TAB.Name = "TAB"
        Me.TAB.SelectedIndex = 0
        Me.TAB.Size = New System.Drawing.Size(951, 418)
        Me.TAB.TabIndex = 2
        '
        'TAB2
        '
        Me.TAB2.Controls.Add(Me.DGVLDA)
        Me.TAB2.Controls.Add(Me.DGVEXP)
        Me.TAB2.Controls.Add(Me.GB2)
        Me.TAB2.Controls.Add(Me.GB1)
        Me.TAB2.Location = New System.Drawing.Point(4, 27)
        Me.TAB2.Name = "TAB2"
        Me.TAB2.Size = New System.Drawing.Size(943, 387)
        Me.TAB2.TabIndex = 6
        Me.TAB2.Text = "DADOS GERAIS"
        Me.TAB2.UseVisualStyleBackColor = True
        '
        'DGVLDA
        '
        DataGridViewCellStyle1.Format = "N3"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DGVLDA.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVLDA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLDA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.DGVLDA.Location = New System.Drawing.Point(383, 4)
        Me.DGVLDA.Name = "DGVLDA"
        Me.DGVLDA.RowHeadersWidth = 51
        Me.DGVLDA.Size = New System.Drawing.Size(272, 358)
        Me.DGVLDA.TabIndex = 51
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CALADO"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn18.HeaderText = "Calado   (m)"
        Me.DataGridViewTextBoxColumn18.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 70
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CLD"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Comp LDagua (m)"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 70
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "BLD"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Boca LDagua (m)"
        Me.DataGridViewTextBoxColumn20.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 70
        '
        'DGVEXP
        '
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DGVEXP.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVEXP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVEXP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.DGVEXP.Location = New System.Drawing.Point(669, 3)
        Me.DGVEXP.Name = "DGVEXP"
        Me.DGVEXP.RowHeadersWidth = 51
        Me.DGVEXP.Size = New System.Drawing.Size(271, 359)
        Me.DGVEXP.TabIndex = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CALADO"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn13.HeaderText = "Calado   (m)"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 70
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "AEXP"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Area        Exp      (m²)"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "VCBAE"
        Me.DataGridViewTextBoxColumn17.HeaderText = "VCB Area Exp  (m)"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Width = 70
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.Label1)
        Me.GB2.Controls.Add(Me.Label5)
        Me.GB2.Controls.Add(Me.Label6)
        Me.GB2.Controls.Add(Me.Label23)
        Me.GB2.Controls.Add(Me.Label7)
        Me.GB2.Controls.Add(Me.Label22)
        Me.GB2.Controls.Add(Me.TXTB7)
        Me.GB2.Controls.Add(Me.TXTB6)
        Me.GB2.Controls.Add(Me.TXTB5)
        Me.GB2.Location = New System.Drawing.Point(6, 4)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(371, 136)
        Me.GB2.TabIndex = 49
        Me.GB2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(359, 17)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "         =2 ->Referencia na Seção Mestra (Positivo a Vante)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(46, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(412, 34)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "IRELAT=0 ->Relatorio Simples (Somente Condições)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             =1 ->Relatorio " & _
    "Completo (Dados de entrada e condições)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(50, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(340, 17)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "         =1 ->Referencia na Seção Mestra (Positivo a Ré)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(46, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(314, 17)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "IREFL =0 ->Referencia na PPAR (Positivo a Vante)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(45, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(309, 17)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "         =NN -> Numero de linhas do relatorio = NN"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(46, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(302, 17)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "NLIN =0   -> Numero de linhas do relatorio = 24"
        '
        'TXTB7
        '
        Me.TXTB7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB7.Location = New System.Drawing.Point(10, 99)
        Me.TXTB7.MaxLength = 2
        Me.TXTB7.Name = "TXTB7"
        Me.TXTB7.Size = New System.Drawing.Size(30, 32)
        Me.TXTB7.TabIndex = 41
        '
        'TXTB6
        '
        Me.TXTB6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB6.Location = New System.Drawing.Point(10, 50)
        Me.TXTB6.MaxLength = 1
        Me.TXTB6.Name = "TXTB6"
        Me.TXTB6.Size = New System.Drawing.Size(30, 32)
        Me.TXTB6.TabIndex = 40
        '
        'TXTB5
        '
        Me.TXTB5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB5.Location = New System.Drawing.Point(10, 14)
        Me.TXTB5.MaxLength = 1
        Me.TXTB5.Name = "TXTB5"
        Me.TXTB5.Size = New System.Drawing.Size(30, 32)
        Me.TXTB5.TabIndex = 39
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.Label35)
        Me.GB1.Controls.Add(Me.Label36)
        Me.GB1.Controls.Add(Me.Label37)
        Me.GB1.Controls.Add(Me.Label38)
        Me.GB1.Controls.Add(Me.Label39)
        Me.GB1.Controls.Add(Me.Label40)
        Me.GB1.Controls.Add(Me.Label41)
        Me.GB1.Controls.Add(Me.Label42)
        Me.GB1.Controls.Add(Me.TXTB4)
        Me.GB1.Controls.Add(Me.TXTB3)
        Me.GB1.Controls.Add(Me.TXTB2)
        Me.GB1.Controls.Add(Me.TXTB1)
        Me.GB1.Location = New System.Drawing.Point(2, 146)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(392, 210)
        Me.GB1.TabIndex = 48
        Me.GB1.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(51, 153)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(224, 17)
        Me.Label35.TabIndex = 51
        Me.Label35.Text = "          =2 -> Relatorio em Espanhol"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(51, 141)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(204, 17)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = "          =1 -> Relatorio em Ingles"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(51, 129)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(229, 17)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "ILING =0 -> Relatorio em Portugues"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(51, 107)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(382, 17)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "       =1 -> Lê dados para Momento Fletor e Esforço Cortante"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(51, 95)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(409, 17)
        Me.Label39.TabIndex = 47
        Me.Label39.Text = "IDF =0 -> NÃO lê dados  para Momento Fletor e Esforço Cortante"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(51, 71)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(402, 17)
        Me.Label40.TabIndex = 46
        Me.Label40.Text = "       =1 -> Realiza Calculo de Momento Fletor e Esforço Cortante"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(51, 59)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(429, 17)
        Me.Label41.TabIndex = 43
        Me.Label41.Text = "ICF =0 -> NÃO Realiza Calculo de Momento Fletor e Esforço Cortante"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(51, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(210, 51)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "ISAIDA =0 -> Arquivo SHID.DOC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             =1 -> Tela" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
    "           =2 -> Impressora"
        '
        'TXTB4
        '
        Me.TXTB4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB4.Location = New System.Drawing.Point(15, 129)
        Me.TXTB4.MaxLength = 1
        Me.TXTB4.Name = "TXTB4"
        Me.TXTB4.Size = New System.Drawing.Size(30, 32)
        Me.TXTB4.TabIndex = 38
        '
        'TXTB3
        '
        Me.TXTB3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB3.Location = New System.Drawing.Point(15, 95)
        Me.TXTB3.MaxLength = 1
        Me.TXTB3.Name = "TXTB3"
        Me.TXTB3.Size = New System.Drawing.Size(30, 32)
        Me.TXTB3.TabIndex = 37
        '
        'TXTB2
        '
        Me.TXTB2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB2.Location = New System.Drawing.Point(15, 59)
        Me.TXTB2.MaxLength = 1
        Me.TXTB2.Name = "TXTB2"
        Me.TXTB2.Size = New System.Drawing.Size(30, 32)
        Me.TXTB2.TabIndex = 36
        '
        'TXTB1
        '
        Me.TXTB1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTB1.Location = New System.Drawing.Point(15, 18)
        Me.TXTB1.MaxLength = 1
        Me.TXTB1.Name = "TXTB1"
        Me.TXTB1.Size = New System.Drawing.Size(30, 32)
        Me.TXTB1.TabIndex = 35
        '
        'TAB3
        '
        Me.TAB3.Controls.Add(Me.Label3)
        Me.TAB3.Controls.Add(Me.DGVHID)
        Me.TAB3.Location = New System.Drawing.Point(4, 27)
        Me.TAB3.Name = "TAB3"
        Me.TAB3.Size = New System.Drawing.Size(943, 387)
        Me.TAB3.TabIndex = 4
        Me.TAB3.Text = "   HIDROSTATICAS   "
        Me.TAB3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(715, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 17)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "(maximo = 99 calados)"
        '
        'DGVHID
        '
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DGVHID.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVHID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVHID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DGVHID.Location = New System.Drawing.Point(92, 11)
        Me.DGVHID.Name = "DGVHID"
        Me.DGVHID.RowHeadersWidth = 51
        Me.DGVHID.Size = New System.Drawing.Size(567, 373)
        Me.DGVHID.TabIndex = 43
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CALADO"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.HeaderText = "Calado (m)"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DESL"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Deslocamento (t)"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "MTC (t*m)"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "KM (m)"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "LCB (m)"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "LCF (m)"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 75
        '
        'TAB4
        '
        Me.TAB4.Controls.Add(Me.DGVCRZ)
        Me.TAB4.Location = New System.Drawing.Point(4, 27)
        Me.TAB4.Name = "TAB4"
        Me.TAB4.Size = New System.Drawing.Size(943, 387)
        Me.TAB4.TabIndex = 5
        Me.TAB4.Text = "   KN-CRUZDAS   "
        Me.TAB4.UseVisualStyleBackColor = True
        '
        'DGVCRZ
        '
        Me.DGVCRZ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCRZ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.XX, Me.YY, Me.AA, Me.BB, Me.DD, Me.FF, Me.GG, Me.Column1, Me.Column2})
        Me.DGVCRZ.Location = New System.Drawing.Point(3, 20)
        Me.DGVCRZ.Name = "DGVCRZ"
        Me.DGVCRZ.RowHeadersWidth = 51
        Me.DGVCRZ.Size = New System.Drawing.Size(817, 364)
        Me.DGVCRZ.TabIndex = 44
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GR"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DESL/KN"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "5"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "10"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "15"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "20"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "25"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'XX
        '
        Me.XX.HeaderText = "30"
        Me.XX.MaxInputLength = 8
        Me.XX.MinimumWidth = 6
        Me.XX.Name = "XX"
        Me.XX.Width = 50
        '
        'YY
        '
        Me.YY.HeaderText = "35"
        Me.YY.MaxInputLength = 8
        Me.YY.MinimumWidth = 6
        Me.YY.Name = "YY"
        Me.YY.Width = 50
        '
        'AA
        '
        Me.AA.HeaderText = "40"
        Me.AA.MaxInputLength = 8
        Me.AA.MinimumWidth = 6
        Me.AA.Name = "AA"
        Me.AA.Width = 50
        '
        'BB
        '
        Me.BB.HeaderText = "50"
        Me.BB.MaxInputLength = 8
        Me.BB.MinimumWidth = 6
        Me.BB.Name = "BB"
        Me.BB.Width = 50
        '
        'DD
        '
        Me.DD.HeaderText = "60"
        Me.DD.MaxInputLength = 8
        Me.DD.MinimumWidth = 6
        Me.DD.Name = "DD"
        Me.DD.Width = 50
        '
        'FF
        '
        Me.FF.HeaderText = "70"
        Me.FF.MaxInputLength = 8
        Me.FF.MinimumWidth = 6
        Me.FF.Name = "FF"
        Me.FF.Width = 50
        '
        'GG
        '
        Me.GG.HeaderText = "80"
        Me.GG.MaxInputLength = 8
        Me.GG.MinimumWidth = 6
        Me.GG.Name = "GG"
        Me.GG.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "Teta De"
        Me.Column1.MaxInputLength = 8
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 45
        '
        'Column2
        '
        Me.Column2.HeaderText = "Teta F"
        Me.Column2.MaxInputLength = 8
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 45
        '
        'TAB5
        '
        Me.TAB5.Controls.Add(Me.RTB2)
        Me.TAB5.Controls.Add(Me.RTB1)
        Me.TAB5.Controls.Add(Me.DGVSUP)
        Me.TAB5.Location = New System.Drawing.Point(4, 27)
        Me.TAB5.Name = "TAB5"
        Me.TAB5.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB5.Size = New System.Drawing.Size(943, 387)
        Me.TAB5.TabIndex = 7
        Me.TAB5.Text = "SUPERFICIE LIVRE"
        Me.TAB5.UseVisualStyleBackColor = True
        '
        'RTB2
        '
        Me.RTB2.Location = New System.Drawing.Point(476, 278)
        Me.RTB2.Name = "RTB2"
        Me.RTB2.Size = New System.Drawing.Size(356, 87)
        Me.RTB2.TabIndex = 47
        Me.RTB2.Text = ""
        '
        'RTB1
        '
        Me.RTB1.Location = New System.Drawing.Point(63, 278)
        Me.RTB1.Name = "RTB1"
        Me.RTB1.Size = New System.Drawing.Size(362, 87)
        Me.RTB1.TabIndex = 46
        Me.RTB1.Text = ""
        '
        'DGVSUP
        '
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DGVSUP.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVSUP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVSUP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DGVSUP.Location = New System.Drawing.Point(6, 17)
        Me.DGVSUP.Name = "DGVSUP"
        Me.DGVSUP.RowHeadersWidth = 51
        Me.DGVSUP.Size = New System.Drawing.Size(924, 239)
        Me.DGVSUP.TabIndex = 44
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "TANQUE"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn14.HeaderText = "TANQUE"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 150
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "VOL"
        Me.DataGridViewTextBoxColumn15.HeaderText = "V"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Y"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "BOCA"
        Me.DataGridViewTextBoxColumn22.HeaderText = "B"
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 70
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "L"
        Me.DataGridViewTextBoxColumn23.HeaderText = "L"
        Me.DataGridViewTextBoxColumn23.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Width = 70
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "H"
        Me.DataGridViewTextBoxColumn24.HeaderText = "H"
        Me.DataGridViewTextBoxColumn24.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Width = 70
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "CB"
        Me.Column6.HeaderText = "δ"
        Me.Column6.MinimumWidth = 6
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 70
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "BH"
        Me.Column7.HeaderText = "B/H"
        Me.Column7.MinimumWidth = 6
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 70
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "K"
        Me.Column8.HeaderText = "K"
        Me.Column8.MinimumWidth = 6
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 70
        '
        'Column9
        '
        Me.Column9.DataPropertyName = "PL"
        Me.Column9.HeaderText = "1%PL"
        Me.Column9.MinimumWidth = 6
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 70
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "MSL"
        Me.Column10.HeaderText = "MSL"
        Me.Column10.MinimumWidth = 6
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 125
        '
        'BTCALCULAR
        '
        Me.BTCALCULAR.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BTCALCULAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTCALCULAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTCALCULAR.Location = New System.Drawing.Point(430, 440)
        Me.BTCALCULAR.Name = "BTCALCULAR"
        Me.BTCALCULAR.Size = New System.Drawing.Size(147, 55)
        Me.BTCALCULAR.TabIndex = 38
        Me.BTCALCULAR.Text = "CALCULAR CONDIÇÕES"
        Me.BTCALCULAR.UseVisualStyleBackColor = False
        '
        'BTSAIR
        '
        Me.BTSAIR.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BTSAIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTSAIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTSAIR.Location = New System.Drawing.Point(864, 440)
        Me.BTSAIR.Name = "BTSAIR"
        Me.BTSAIR.Size = New System.Drawing.Size(104, 55)
        Me.BTSAIR.TabIndex = 41
        Me.BTSAIR.Text = "SAIR"
        Me.BTSAIR.UseVisualStyleBackColor = False
        '
        'BTSALVAR
        '
        Me.BTSALVAR.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BTSALVAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTSALVAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTSALVAR.Location = New System.Drawing.Point(289, 440)
        Me.BTSALVAR.Name = "BTSALVAR"
        Me.BTSALVAR.Size = New System.Drawing.Size(134, 55)
        Me.BTSALVAR.TabIndex = 42
        Me.BTSALVAR.Text = "SALVAR"
        Me.BTSALVAR.UseVisualStyleBackColor = False
        '
        'BTRELATORIODOC
        '
        Me.BTRELATORIODOC.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BTRELATORIODOC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTRELATORIODOC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTRELATORIODOC.Location = New System.Drawing.Point(584, 440)
        Me.BTRELATORIODOC.Name = "BTRELATORIODOC"
        Me.BTRELATORIODOC.Size = New System.Drawing.Size(138, 55)
        Me.BTRELATORIODOC.TabIndex = 43
        Me.BTRELATORIODOC.Text = "RELATORIO DOC"
        Me.BTRELATORIODOC.UseVisualStyleBackColor = False
        '
        'CMDIMPDHID
        '
        Me.CMDIMPDHID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMDIMPDHID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDIMPDHID.Location = New System.Drawing.Point(17, 440)
        Me.CMDIMPDHID.Name = "CMDIMPDHID"
        Me.CMDIMPDHID.Size = New System.Drawing.Size(130, 25)
        Me.CMDIMPDHID.TabIndex = 44
        Me.CMDIMPDHID.Text = "IMPORTAR DHID.EST"
        Me.CMDIMPDHID.UseVisualStyleBackColor = True
        '
        'CMDIMPCRZ
        '
        Me.CMDIMPCRZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMDIMPCRZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDIMPCRZ.Location = New System.Drawing.Point(153, 440)
        Me.CMDIMPCRZ.Name = "CMDIMPCRZ"
        Me.CMDIMPCRZ.Size = New System.Drawing.Size(130, 25)
        Me.CMDIMPCRZ.TabIndex = 45
        Me.CMDIMPCRZ.Text = "IMPORTA DCRZ.EST"
        Me.CMDIMPCRZ.UseVisualStyleBackColor = True
        '
        'CMDIMPDHIDXLS
        '
        Me.CMDIMPDHIDXLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMDIMPDHIDXLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDIMPDHIDXLS.Location = New System.Drawing.Point(17, 471)
        Me.CMDIMPDHIDXLS.Name = "CMDIMPDHIDXLS"
        Me.CMDIMPDHIDXLS.Size = New System.Drawing.Size(130, 25)
        Me.CMDIMPDHIDXLS.TabIndex = 46
        Me.CMDIMPDHIDXLS.Text = "IMPORTAR DHID.XLS"
        Me.CMDIMPDHIDXLS.UseVisualStyleBackColor = True
        '
        'CMDIMPDCRZXLS
        '
        Me.CMDIMPDCRZXLS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMDIMPDCRZXLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDIMPDCRZXLS.Location = New System.Drawing.Point(153, 470)
        Me.CMDIMPDCRZXLS.Name = "CMDIMPDCRZXLS"
        Me.CMDIMPDCRZXLS.Size = New System.Drawing.Size(130, 25)
        Me.CMDIMPDCRZXLS.TabIndex = 47
        Me.CMDIMPDCRZXLS.Text = "IMPORTAR DCRZ.XLS"
        Me.CMDIMPDCRZXLS.UseVisualStyleBackColor = True
        '
        'BTVDA
        '
        Me.BTVDA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTVDA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTVDA.Location = New System.Drawing.Point(739, 441)
        Me.BTVDA.Name = "BTVDA"
        Me.BTVDA.Size = New System.Drawing.Size(110, 52)
        Me.BTVDA.TabIndex = 48
        Me.BTVDA.Text = "VIDEO AULA"
        Me.BTVDA.UseVisualStyleBackColor = True
        '
        'FRMEST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(984, 505)
        Me.Controls.Add(Me.BTVDA)
        Me.Controls.Add(Me.CMDIMPDCRZXLS)
        Me.Controls.Add(Me.CMDIMPDHIDXLS)
        Me.Controls.Add(Me.CMDIMPCRZ)
        Me.Controls.Add(Me.CMDIMPDHID)
        Me.Controls.Add(Me.BTRELATORIODOC)
        Me.Controls.Add(Me.BTSALVAR)
        Me.Controls.Add(Me.BTSAIR)
        Me.Controls.Add(Me.BTCALCULAR)
        Me.Controls.Add(Me.TAB)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRMEST"
        Me.Text = "SISNAV-EST"
        Me.TAB1.ResumeLayout(False)
        Me.TAB1.PerformLayout()
        Me.TAB6.ResumeLayout(False)
        Me.TAB6.PerformLayout()
        CType(Me.DGVEST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB.ResumeLayout(False)
        Me.TAB2.ResumeLayout(False)
        CType(Me.DGVLDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVEXP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.TAB3.ResumeLayout(False)
        Me.TAB3.PerformLayout()
        CType(Me.DGVHID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB4.ResumeLayout(False)
        CType(Me.DGVCRZ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB5.ResumeLayout(False)
        CType(Me.DGVSUP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
