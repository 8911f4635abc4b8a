Imports System.Reflection

Public Class SENHATests

    ''' <summary>
    ''' Success or refusal shows only as a message box, recorded in MENSAGENS.
    ''' </summary>
    Private Sub CADASTRAR(ByVal NOME As String, ByVal SENHA As String)
        Dim CAD As New FRMSENHACAD
        CAD.Show()
        CAD.TXTNOME.Text = NOME
        CAD.TXTSENHA.Text = SENHA
        CAD.CMDCADASTRAR.PerformClick()
    End Sub

    ' Types a name and a password into a new FRMSENHA and clicks Acessar; true when it let the user in.
    Private Function ACESSAR(ByVal NOME As String, ByVal SENHA As String) As Boolean
        Dim F As New FRMSENHA
        F.Show()
        F.TXTVNOME.Text = NOME
        F.TXTVSENHA.Text = SENHA
        F.CMDACESSAR.PerformClick()
        ' A form still visible after the click means the user was not let in.
        ACESSAR = Not F.Visible
        ' Closed without a sign-in, FRMSENHA ends the process: let it close as after one.
        GetType(FRMSENHA).GetField("FLAG", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(F, False)
        F.Close()
    End Function

    <Fact>
    Public Sub AdminCadastraUmNomeQueEntaoEntra()
        ' GUID-based names keep each run from colliding with names already stored in the shared
        ' database.
        Dim NOME As String = "U" & Guid.NewGuid().ToString("N")
        Dim SENHA As String = "S" & Guid.NewGuid().ToString("N")
        Dim ENTROU As Boolean
        RODAR(Sub()
                  ' The admin sign-in returns false but opens a modal FRMSENHACAD, which RODAR's
                  ' timer hands to the second lambda below for registering NOME.
                  Assert.False(ACESSAR("admin", "<ADMIN_PASSWORD>"))
                  ENTROU = ACESSAR(NOME, SENHA)
              End Sub,
              Sub(CAD)
                  CType(CAD, FRMSENHACAD).TXTNOME.Text = NOME
                  CType(CAD, FRMSENHACAD).TXTSENHA.Text = SENHA
                  CType(CAD, FRMSENHACAD).CMDCADASTRAR.PerformClick()
              End Sub)
        Assert.True(ENTROU)
        ' This is the only message, so neither sign-in raised a message box.
        Assert.Equal({"NOME CADASTRADO COM SUCESSO!"}, MENSAGENS)
        ' The database holds the name, not the password as typed.
        Dim BANCO As String = Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(IO.Path.Combine(Application.StartupPath, "SISNAV2000.mdb")))
        Assert.Contains(NOME, BANCO)
        Assert.DoesNotContain(SENHA, BANCO)
    End Sub

    <Fact>
    Public Sub SenhaErradaNaoEntra()
        Dim NOME As String = "U" & Guid.NewGuid().ToString("N")
        RODAR(Sub()
                  CADASTRAR(NOME, "123")
                  Assert.False(ACESSAR(NOME, "124"))
              End Sub)
        ' Last is used because CADASTRAR has already added its own success message.
        Assert.Equal("SENHA INVALIDA! TENTE NOVAMENTE.", MENSAGENS.Last())
    End Sub

    <Fact>
    Public Sub NomeNaoCadastradoNaoEntra()
        RODAR(Sub() Assert.False(ACESSAR("U" & Guid.NewGuid().ToString("N"), "123")))
        Assert.Equal({"NOME NÃO CADASTRADO! TENTE NOVAMENTE."}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub CampoVazioERecusado()
        Dim NOME As String = "U" & Guid.NewGuid().ToString("N")
        RODAR(Sub()
                  Assert.False(ACESSAR("", "123"))
                  Assert.False(ACESSAR(NOME, ""))
                  ' Both registrations are refused for an empty field, so NOME is never stored and
                  ' the later sign-in reports it as unregistered.
                  CADASTRAR("", "123")
                  CADASTRAR(NOME, "")
                  Assert.False(ACESSAR(NOME, "123"))
              End Sub)
        Assert.Equal({"INFORME UM NOME!", "INFORME A SENHA!", "INFORME UM NOME!", "INFORME A SENHA!", "NOME NÃO CADASTRADO! TENTE NOVAMENTE."}, MENSAGENS)
    End Sub

End Class
