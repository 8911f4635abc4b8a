''' <summary>
''' Drives FRMEST on the DADOSEST sample: opening two loading conditions, navigating, adding,
''' deleting and copying conditions, and keeping edits across navigation and a save. It also covers
''' reopening a saved new project, importing DHID.EST and DCRZ.EST, and closing. ESTCalculoTests
''' reuses ABRIR and DADOSEST. Each test writes its files first, then runs the form in RODAR and
''' checks MENSAGENS afterwards.
''' </summary>
Public Class ESTTests

    ''' <summary>
    ''' The name takes columns 1 to 30; weight, LCG, VCG and free-surface moment follow in
    ''' ten-character fields at 31, 41, 51 and 61, where the calculation reads them with Mid.
    ''' </summary>
    Private Shared Function ITEM(ByVal NOME As String, ByVal PESO As String, ByVal LCG As String, ByVal VCG As String, ByVal SUPLIV As String) As String
        Return NOME.PadRight(30) & PESO.PadLeft(10) & LCG.PadLeft(10) & VCG.PadLeft(10) & SUPLIV.PadLeft(10)
    End Function

    ''' <summary>
    ''' The file runs: header, dimensions, a count of 3 with its hydrostatic rows, and the cross
    ''' curves (" 2  2", angles, displacements, KN lines, Teta De, Teta F). Then come two lines, the
    ''' light ship (50 t at 9.00, 2.50), criterion, speed, and two blocks of a count and three
    ''' lines. Each condition follows with two titles, its items, "9" and the passengers line.
    ''' </summary>
    Public Shared ReadOnly DADOSEST As String() = {
        "00000005  PROJETO EST",
        "  20.000   6.000   3.000   2.000   1.000   2.000   3.000",
        " 3",
        "   1.000   100.0    1.00    5.00   10.00   10.50",
        "   2.000   220.0    1.10    4.80   10.10   10.40",
        "   3.000   350.0    1.20    4.60   10.20   10.30",
        " 2  2",
        "      10      20",
        "   100.0   300.0",
        "    0.50    1.00",
        "    0.40    0.90",
        "      25      30",
        "      80      85",
        "0       03) ITENS DE CARGA",
        "0.000   0.000   0.000",
        "    50.0    9.00    2.50    60.0",
        "2110",
        "   12.00     0.0   0.000",
        " 2",
        "   1.000   2.000",
        "  18.000  19.000",
        "   5.000   5.500",
        " 1",
        "   0.500",
        "   1.000",
        "   2.000",
        "CONDICAO 1 - SAIDA",
        "100% CONSUMIVEIS",
        ITEM("COMBUSTIVEL", "10.000", "8.000", "1.000", "2.000"),
        ITEM("AGUA", "5.000", "12.000", "1.500", "0.000"),
        "9",
        "   0.800   0.500",
        "CONDICAO 2 - CHEGADA",
        "10% CONSUMIVEIS",
        ITEM("COMBUSTIVEL", "1.000", "8.000", "0.500", "2.000"),
        "9",
        "   1.600   0.500"}

    Public Shared Function ABRIR() As FRMEST
        Dim F As New FRMEST
        F.Show()
        ' The tests that call Focus need the form shown with this page selected, since WinForms
        ' will not focus a control that is not visible.
        F.TAB.SelectedTab = F.TAB6
        Return F
    End Function

    ' The shown condition: counter, titles, items and passengers.
    Private Shared Function CONDICAO(ByVal F As FRMEST) As String
        ' The counter comes first, as "1/2"; an empty condition reads "3/3;;;0.000|0.000".
        Dim L As New List(Of String) From {F.LB1.Text, F.TBTITULO1.Text, F.TBTITULO2.Text}
        For Each ROW As DataGridViewRow In F.DGVEST.Rows
            ' New rows are skipped so the blank entry row adds no "||||".
            If Not ROW.IsNewRow Then L.Add(String.Join("|", ROW.Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value))))
        Next
        L.Add(F.TXTPPASS.Text & "|" & F.TXTBPASS.Text)
        Return String.Join(";", L)
    End Function

    <Fact>
    Public Sub AbreADuasCondicoes()
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.EST", DADOSEST)
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  Assert.Equal("1/2;CONDICAO 1 - SAIDA;100% CONSUMIVEIS;COMBUSTIVEL|10.000|8.000|1.000|2.000;AGUA|5.000|12.000|1.500|0.000;0.800|0.500", CONDICAO(F))
                  Assert.Equal("220.0", F.DGVHID.Rows(1).Cells(1).Value)
                  ' Row 1 is the 300 t line, so column 2 holds its second KN, 0.90, and column 13
                  ' holds its Teta De, 30.
                  Assert.Equal("0.90", F.DGVCRZ.Rows(1).Cells(2).Value)
                  Assert.Equal("30", F.DGVCRZ.Rows(1).Cells(13).Value)
                  Assert.Equal("211 -> NORMAM-2 Area-1 ->Criterio Geral", F.CBCRIT.Text)
              End Sub)
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub NavegaSemPassarDasPontas()
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.EST", DADOSEST)
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  Assert.False(F.LB1.Bounds.IntersectsWith(F.BT2.Bounds), "LB1 " & F.LB1.Bounds.ToString() & " cobre BT2")
                  ' Clicking BT1 at 1/2 and BT2 twice from there checks that both buttons stop at
                  ' the ends.
                  F.BT1.PerformClick()
                  Assert.StartsWith("1/2;CONDICAO 1", CONDICAO(F))
                  F.BT2.PerformClick()
                  F.BT2.PerformClick()
                  Assert.Equal("2/2;CONDICAO 2 - CHEGADA;10% CONSUMIVEIS;COMBUSTIVEL|1.000|8.000|0.500|2.000;1.600|0.500", CONDICAO(F))
                  F.BT1.PerformClick()
                  Assert.StartsWith("1/2;CONDICAO 1", CONDICAO(F))
              End Sub)
    End Sub

    <Fact>
    Public Sub IncluiEExcluiCondicoes()
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.EST", DADOSEST)
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  ' BTINC shows a new third condition. Two BT1 clicks reach 1/3, and BTEXC drops
                  ' condition 1, so the old condition 2 becomes 1/2. BT2 and BTEXC then leave 1/1,
                  ' and a last BTEXC must not delete the only condition left.
                  F.BTINC.PerformClick()
                  Assert.Equal("3/3;;;0.000|0.000", CONDICAO(F))
                  F.BT1.PerformClick()
                  F.BT1.PerformClick()
                  F.BTEXC.PerformClick()
                  Assert.StartsWith("1/2;CONDICAO 2", CONDICAO(F))
                  F.BT2.PerformClick()
                  F.BTEXC.PerformClick()
                  Assert.StartsWith("1/1;CONDICAO 2", CONDICAO(F))
                  F.BTEXC.PerformClick()
                  Assert.StartsWith("1/1;CONDICAO 2", CONDICAO(F))
              End Sub)
    End Sub

    <Fact>
    Public Sub CopiaAAnteriorEAAnteriorDaAnterior()
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.EST", DADOSEST)
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  ' At condition 1 there is nothing earlier, so nothing changes. At condition 2
                  ' the items and passengers of condition 1 are copied but its titles kept, and
                  ' BTCOPP on the new third condition copies from two back, again without the
                  ' titles.
                  F.BTCOP.PerformClick()
                  Assert.StartsWith("1/2;CONDICAO 1 - SAIDA;100% CONSUMIVEIS;COMBUSTIVEL|10.000", CONDICAO(F))
                  F.BT2.PerformClick()
                  F.BTCOP.PerformClick()
                  Assert.Equal("2/2;CONDICAO 2 - CHEGADA;10% CONSUMIVEIS;COMBUSTIVEL|10.000|8.000|1.000|2.000;AGUA|5.000|12.000|1.500|0.000;0.800|0.500", CONDICAO(F))
                  F.BTINC.PerformClick()
                  F.BTCOPP.PerformClick()
                  Assert.Equal("3/3;;;COMBUSTIVEL|10.000|8.000|1.000|2.000;AGUA|5.000|12.000|1.500|0.000;0.800|0.500", CONDICAO(F))
              End Sub)
    End Sub

    <Fact>
    Public Sub ItemEditadoFicaAoNavegarESalvar()
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.EST", DADOSEST)
        Dim ANTES As String = Nothing, DEPOIS As String = Nothing
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  ' Focus leaves each control after its edit, so the value is committed before
                  ' navigation and the save.
                  F.DGVEST.Focus()
                  F.DGVEST.Rows(1).Cells(1).Value = "7.500"
                  F.TBTITULO2.Focus()
                  F.TBTITULO2.Text = "50% CONSUMIVEIS"
                  F.TXTPPASS.Focus()
                  F.TXTPPASS.Text = "1.200"
                  F.BT2.Focus()
                  F.BT2.PerformClick()
                  F.BT1.PerformClick()
                  ANTES = CONDICAO(F)
                  F.BTSALVAR.PerformClick()
                  F.Close()
                  DEPOIS = CONDICAO(ABRIR())
              End Sub)
        Assert.Equal("1/2;CONDICAO 1 - SAIDA;50% CONSUMIVEIS;COMBUSTIVEL|10.000|8.000|1.000|2.000;AGUA|7.500|12.000|1.500|0.000;1.200|0.500", ANTES)
        Assert.Equal(ANTES, DEPOIS)
    End Sub

    <Fact>
    Public Sub SalvaEReabreIgual()
        Dim ANTES As New List(Of String), DEPOIS As New List(Of String)
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.EST", DADOSEST)
        ' The file holds a count of 1 and one tank line: a 20-character name and ten ten-character
        ' values, 1 to 10.
        IO.File.WriteAllLines(VSXPROJ & "/DADOS.SUP", {" 1", "TANQUE 1".PadRight(20) & String.Concat(Enumerable.Range(1, 10).Select(Function(K) CStr(K).PadLeft(10)))})
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  F.DGVHID.Rows(0).Cells(3).Value = "5.10"
                  F.DGVCRZ.Rows(0).Cells(14).Value = "75"
                  F.DGVLDA.Rows(1).Cells(2).Value = "6.000"
                  F.DGVSUP.Rows(0).Cells(1).Value = "16"
                  F.CBCRIT.Text = "130 -> NORMAM 1 ->Barcaças"
                  ' Both passes record the same screens; only after the first does the test save,
                  ' close and reopen, so the second pass reads what the file gave back.
                  For Each G In {ANTES, DEPOIS}
                      G.AddRange(TELA(F))
                      G.Add(F.CBCRIT.Text)
                      G.AddRange(F.DGVCRZ.Columns.Cast(Of DataGridViewColumn).Select(Function(C) CStr(C.HeaderCell.Value)))
                      F.BT2.PerformClick()
                      G.AddRange(TELA(F))
                      If G Is ANTES Then
                          F.BTSALVAR.PerformClick()
                          F.Close()
                          F = ABRIR()
                      End If
                  Next
              End Sub)
        Assert.Equal(ANTES, DEPOIS)
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!", "ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ProjetoNovoSalvoEReaberto()
        NOVAPASTA()
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  For Each G As DataGridView In {F.DGVLDA, F.DGVEXP}
                      Assert.Equal({"2", "3", "4"}, G.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value)))
                  Next
                  F.BTSALVAR.PerformClick()
                  F.Close()
                  F = ABRIR()
                  ' The reopened new project has one light-ship condition whose second title keeps
                  ' its leading spaces; the twelfth angle header is 80.
                  Assert.Equal("1/1;CONDIÇÃO N. 0 - EMBARCAÇÃO LEVE;                (NAO É CONDIÇÃO DE NAVEGABILIDADE);0.000|0.000", CONDICAO(F))
                  Assert.Equal("80", F.DGVCRZ.Columns(12).HeaderCell.Value)
                  Assert.Equal("211 -> NORMAM-2 Area-1 ->Criterio Geral", F.CBCRIT.Text)
              End Sub)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!", "ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ImportaDhidEst()
        Dim PASTA As String = NOVAPASTA()
        IO.File.WriteAllLines(PASTA & "/DADOS.EST", DADOSEST)
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  F.CMDIMPDHID.PerformClick()
                  ' Each row has eight fields: six for DGVHID, then LWL and BWL, which go with the
                  ' draft to DGVLDA.
                  IO.File.WriteAllLines(PASTA & "/DHID.EST", {"00000005  DHID", "  21.000   6.500   3.100   2.100", " 2",
                      "   1.000   110.0    1.00    5.00   10.00   10.50  19.000   5.100",
                      "   2.000   230.0    1.10    4.80   10.10   10.40  19.500   5.200"})
                  F.CMDIMPDHID.PerformClick()
                  Assert.Equal("21.000", F.TXTLPP.Text)
                  Assert.Equal("230.0", F.DGVHID.Rows(1).Cells(1).Value)
                  ' Two rows plus the grid's new row make 3, just as DGVLDA ends in "||".
                  Assert.Equal(3, F.DGVHID.Rows.Count)
                  Assert.Equal({"1.000|19.000|5.100", "2.000|19.500|5.200", "||"},
                               F.DGVLDA.Rows.Cast(Of DataGridViewRow).Select(Function(R) String.Join("|", R.Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value)))))
                  ' The DGVEXP value read from DADOS.EST must not be changed by the import.
                  Assert.Equal("0.500", Trim(F.DGVEXP.Rows(0).Cells(0).Value))
              End Sub)
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!", "ARQUIVO IMPORTADO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ImportaDcrzEstESalva()
        Dim PASTA As String = NOVAPASTA()
        IO.File.WriteAllLines(PASTA & "/DADOS.EST", DADOSEST)
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  F.CMDIMPCRZ.PerformClick()
                  ' A file that ends before its KN lines: no success message, and the file is let go.
                  IO.File.WriteAllLines(PASTA & "/DCRZ.EST", {" 3  2", "      10      20      30"})
                  Assert.ThrowsAny(Of Exception)(Sub() F.CMDIMPCRZ.PerformClick())
                  IO.File.WriteAllLines(PASTA & "/DCRZ.EST", {" 3  2", "      10      20      30", "   150.0   350.0",
                      "    0.55    1.05    1.40", "    0.45    0.95    1.30", "      26      31", "      81      86"})
                  ' With three angles, column 4's header is empty; after reopening, row 1 keeps
                  ' "350.0" and "1.30" as text, blanks for angles 4 to 12, and 31 and 86.
                  F.CMDIMPCRZ.PerformClick()
                  Assert.Equal({"10", "20", "30", ""}, Enumerable.Range(1, 4).Select(Function(K) F.DGVCRZ.Columns(K).HeaderCell.Value))
                  F.BTSALVAR.PerformClick()
                  F.Close()
                  F = ABRIR()
                  Assert.Equal({"350.0", "0.45", "0.95", "1.30", "", "", "", "", "", "", "", "", "", "31", "86"},
                               F.DGVCRZ.Rows(1).Cells.Cast(Of DataGridViewCell).Select(Function(C) Trim(CStr(C.Value))))
                  Assert.Equal("30", F.DGVCRZ.Columns(3).HeaderCell.Value)
              End Sub)
        ' The failed import adds no message, so not-found is followed directly by imported.
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!", "ARQUIVO IMPORTADO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!", "ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub SairFechaATela()
        NOVAPASTA()
        RODAR(Sub()
                  Dim F As FRMEST = ABRIR()
                  ' Only Visible is checked, not whether the form is disposed.
                  F.BTSAIR.PerformClick()
                  Assert.False(F.Visible)
              End Sub)
    End Sub

End Class
