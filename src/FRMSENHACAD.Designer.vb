<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMSENHACAD
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TXTNOME = New System.Windows.Forms.TextBox
        Me.TXTSENHA = New System.Windows.Forms.TextBox
        Me.CMDCADASTRAR = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(20, 24)
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "NOME"
        Me.Label2.Location = New System.Drawing.Point(20, 64)
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.Text = "SENHA"
        Me.TXTNOME.Location = New System.Drawing.Point(90, 20)
        Me.TXTNOME.Size = New System.Drawing.Size(200, 20)
        Me.TXTSENHA.Location = New System.Drawing.Point(90, 60)
        Me.TXTSENHA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXTSENHA.Size = New System.Drawing.Size(200, 20)
        Me.CMDCADASTRAR.Location = New System.Drawing.Point(153, 100)
        Me.CMDCADASTRAR.Size = New System.Drawing.Size(137, 33)
        Me.CMDCADASTRAR.Text = "&Cadastrar"
        Me.ClientSize = New System.Drawing.Size(320, 150)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TXTNOME)
        Me.Controls.Add(Me.TXTSENHA)
        Me.Controls.Add(Me.CMDCADASTRAR)
        Me.Name = "FRMSENHACAD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SISNAV2000-CADASTRO"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXTNOME As System.Windows.Forms.TextBox
    Friend WithEvents TXTSENHA As System.Windows.Forms.TextBox
    Friend WithEvents CMDCADASTRAR As System.Windows.Forms.Button
End Class
