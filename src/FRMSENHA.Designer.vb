<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMSENHA
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMSENHA))
Me.CMDCANCELAR = New System.Windows.Forms.Button
Me.CMDACESSAR = New System.Windows.Forms.Button
Me.TXTVSENHA = New System.Windows.Forms.TextBox
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.TXTVNOME = New System.Windows.Forms.TextBox
Me.PictureBox2 = New System.Windows.Forms.PictureBox
Me.PictureBox1 = New System.Windows.Forms.PictureBox
Me.Image2 = New System.Windows.Forms.PictureBox
Me.Image1 = New System.Windows.Forms.PictureBox
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
Me.CMDCANCELAR.BackColor = System.Drawing.SystemColors.Control
Me.CMDCANCELAR.Cursor = System.Windows.Forms.Cursors.Default
Me.CMDCANCELAR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.CMDCANCELAR.ForeColor = System.Drawing.SystemColors.ControlText
Me.CMDCANCELAR.Location = New System.Drawing.Point(104, 257)
Me.CMDCANCELAR.Name = "CMDCANCELAR"
Me.CMDCANCELAR.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CMDCANCELAR.Size = New System.Drawing.Size(137, 33)
Me.CMDCANCELAR.TabIndex = 13
Me.CMDCANCELAR.Text = "&Cancelar"
Me.CMDCANCELAR.UseVisualStyleBackColor = False
Me.CMDACESSAR.BackColor = System.Drawing.SystemColors.Control
Me.CMDACESSAR.Cursor = System.Windows.Forms.Cursors.Default
Me.CMDACESSAR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.CMDACESSAR.ForeColor = System.Drawing.SystemColors.ControlText
Me.CMDACESSAR.Location = New System.Drawing.Point(272, 257)
Me.CMDACESSAR.Name = "CMDACESSAR"
Me.CMDACESSAR.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CMDACESSAR.Size = New System.Drawing.Size(137, 33)
Me.CMDACESSAR.TabIndex = 14
Me.CMDACESSAR.Text = "&Acessar"
Me.CMDACESSAR.UseVisualStyleBackColor = False
Me.TXTVSENHA.AcceptsReturn = True
Me.TXTVSENHA.BackColor = System.Drawing.SystemColors.Window
Me.TXTVSENHA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.TXTVSENHA.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TXTVSENHA.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXTVSENHA.ForeColor = System.Drawing.SystemColors.WindowText
Me.TXTVSENHA.ImeMode = System.Windows.Forms.ImeMode.Disable
Me.TXTVSENHA.Location = New System.Drawing.Point(179, 199)
Me.TXTVSENHA.MaxLength = 0
Me.TXTVSENHA.Name = "TXTVSENHA"
Me.TXTVSENHA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
Me.TXTVSENHA.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TXTVSENHA.Size = New System.Drawing.Size(230, 32)
Me.TXTVSENHA.TabIndex = 12
Me.TXTVNOME.AcceptsReturn = True
Me.TXTVNOME.BackColor = System.Drawing.SystemColors.Window
Me.TXTVNOME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.TXTVNOME.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TXTVNOME.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TXTVNOME.ForeColor = System.Drawing.SystemColors.WindowText
Me.TXTVNOME.Location = New System.Drawing.Point(179, 140)
Me.TXTVNOME.MaxLength = 0
Me.TXTVNOME.Name = "TXTVNOME"
Me.TXTVNOME.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TXTVNOME.Size = New System.Drawing.Size(230, 32)
Me.TXTVNOME.TabIndex = 11
Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
Me.PictureBox2.ImageLocation = ""
Me.PictureBox2.Location = New System.Drawing.Point(272, 0)
Me.PictureBox2.Name = "PictureBox2"
Me.PictureBox2.Size = New System.Drawing.Size(257, 100)
Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
Me.PictureBox2.TabIndex = 22
Me.PictureBox2.TabStop = False
Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
Me.PictureBox1.Location = New System.Drawing.Point(8, 0)
Me.PictureBox1.Name = "PictureBox1"
Me.PictureBox1.Size = New System.Drawing.Size(250, 100)
Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
Me.PictureBox1.TabIndex = 21
Me.PictureBox1.TabStop = False
Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
Me.Image2.Location = New System.Drawing.Point(104, 191)
Me.Image2.Name = "Image2"
Me.Image2.Size = New System.Drawing.Size(48, 48)
Me.Image2.TabIndex = 19
Me.Image2.TabStop = False
Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
Me.Image1.Location = New System.Drawing.Point(104, 135)
Me.Image1.Name = "Image1"
Me.Image1.Size = New System.Drawing.Size(48, 42)
Me.Image1.TabIndex = 20
Me.Image1.TabStop = False
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.HotTrack
Me.ClientSize = New System.Drawing.Size(540, 319)
Me.Controls.Add(Me.PictureBox2)
Me.Controls.Add(Me.PictureBox1)
Me.Controls.Add(Me.CMDCANCELAR)
Me.Controls.Add(Me.CMDACESSAR)
Me.Controls.Add(Me.TXTVSENHA)
Me.Controls.Add(Me.TXTVNOME)
Me.Controls.Add(Me.Image2)
Me.Controls.Add(Me.Image1)
Me.Name = "FRMSENHA"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "SISNAV2000-SENHA"
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
	Public WithEvents CMDCANCELAR As System.Windows.Forms.Button
	Public WithEvents CMDACESSAR As System.Windows.Forms.Button
	Public WithEvents TXTVSENHA As System.Windows.Forms.TextBox
	Public WithEvents TXTVNOME As System.Windows.Forms.TextBox
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
#End Region 
End Class
