''' <summary>
''' Drives FRMCRZ on the DADOS.CRZ sample in DADOSCRZ: opening it, starting with no file, importing
''' the same text as DHID.CRZ, and saving then reopening. Each test prepares the folder, builds the
''' form inside RODAR, and then checks that MENSAGENS holds the expected message texts in order.
''' </summary>
Public Class CRZTests

    Private Shared ReadOnly DADOSCRZ As String() = {
        "01200000  NAVIO CRZ",
        "  20.000   6.000   3.000   2.000   1.025",
        "   100.0   500.0    10.0    50.0",
        "       2       2       1       3",
        "     0.0    10.0",
        "     1.0     2.0",
        "     1.5",
        "      10      20      30",
        "       2       1   0.000   1.000",
        "   0.000   2.500",
        "       2       1   0.000   1.200",
        "   0.000   2.700",
        "     0.1     0.2",
        "     1.0     3.0",
        "     2.0     3.5"}

    ''' <summary>
    ''' Show rather than ShowDialog, so the form loads and control comes straight back to the test.
    ''' </summary>
    Private Function ABRIR() As FRMCRZ
        Dim F As New FRMCRZ
        F.Show()
        Return F
    End Function

    <Fact>
    Public Sub AbreDadosCrz()
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.CRZ", DADOSCRZ)
        RODAR(Sub()
                  Dim F As FRMCRZ = ABRIR()
                  Assert.Equal("NAVIO CRZ", F.TXTDESCR.Text)
                  Assert.Equal("3", F.TXTNA.Text)
                  ' Grid cells keep the file's text as written, so 10.0 stays "10.0".
                  Assert.Equal("10.0", F.DGVX.Rows(0).Cells(1).Value)
                  Assert.Equal("30", F.DGVANG.Rows(0).Cells(2).Value)
                  Assert.Equal("1.200", F.DGVBAL.Rows(2).Cells(6).Value)
                  Assert.Equal("2.700", F.DGVBAL.Rows(3).Cells(6).Value)
                  Assert.Equal("0.2", F.DGVSUPC.Rows(0).Cells(1).Value)
                  Assert.Equal("3.5", F.TXTZCOOR2.Text)
              End Sub)
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ProjetoNovo()
        NOVAPASTA()
        RODAR(Sub()
                  Dim F As FRMCRZ = ABRIR()
                  Assert.Equal("", F.TXTLPP.Text)
                  ' With no DADOS.CRZ the form starts empty, except TXTB2, which gets 1.
                  Assert.Equal(0, F.DGVX.Rows.Count)
                  Assert.Equal("1", F.TXTB2.Text)
              End Sub)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ImportaDhidCrz()
        Dim PASTA As String = NOVAPASTA()
        RODAR(Sub()
                  Dim F As FRMCRZ = ABRIR()
                  ' The first click comes before DHID.CRZ exists, to check the not-found path
                  ' without breaking the second click.
                  F.CMDIMPDHID.PerformClick()
                  IO.File.WriteAllLines(PASTA & "/DHID.CRZ", DADOSCRZ)
                  F.CMDIMPDHID.PerformClick()
                  Assert.Equal("20.000", F.TXTLPP.Text)
                  Assert.Equal("1.200", F.DGVBAL.Rows(2).Cells(6).Value)
                  Assert.Equal("0.2", F.DGVSUPC.Rows(0).Cells(1).Value)
              End Sub)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!", "ARQUIVO IMPORTADO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub SalvaEReabreIgual()
        Dim ANTES As List(Of String) = Nothing, DEPOIS As List(Of String) = Nothing
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.CRZ", DADOSCRZ)
        RODAR(Sub()
                  Dim F As FRMCRZ = ABRIR()
                  ' One edit for each kind of field, so the save and reopen must carry each kind
                  ' back unchanged as TELA reads it.
                  F.TXTDENS.Text = "1.000"
                  F.DGVZ.Rows(0).Cells(1).Value = "2.5"
                  F.DGVBAL.Rows(1).Cells(5).Value = "0.100"
                  F.TXTYCOOR1.Text = "1.5"
                  ANTES = TELA(F)
                  F.BTSALVAR.PerformClick()
                  F.Close()
                  DEPOIS = TELA(ABRIR())
              End Sub)
        Assert.Equal(ANTES, DEPOIS)
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!", "ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

End Class
