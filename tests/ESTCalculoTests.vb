Imports NPOI.HSSF.UserModel

Public Class ESTCalculoTests

    ''' <summary>
    ''' CMD.exe for COMSPEC and the expected video path are both taken from this folder.
    ''' </summary>
    Private Shared ReadOnly PASTAPROGRAMA As String = Application.StartupPath

    ' A real .xls workbook whose first sheet holds LINHAS (Nothing leaves a cell empty).
    Private Shared Sub PLANILHA(ByVal ARQ As String, ByVal LINHAS As Object()())
        ' NPOI writes the binary .xls format with 0-based rows and cells, so LINHAS(0)(0) is what
        ' EXCELFOLHA reads as Cells(1, 1).
        Dim PASTA As New HSSFWorkbook()
        Dim FOLHA = PASTA.CreateSheet("DADOS")
        For L As Integer = 0 To LINHAS.Length - 1
            Dim LINHA = FOLHA.CreateRow(L)
            For C As Integer = 0 To LINHAS(L).Length - 1
                If TypeOf LINHAS(L)(C) Is String Then LINHA.CreateCell(C).SetCellValue(CStr(LINHAS(L)(C)))
                If TypeOf LINHAS(L)(C) Is Double Then LINHA.CreateCell(C).SetCellValue(CDbl(LINHAS(L)(C)))
            Next
        Next
        Using S As New IO.FileStream(ARQ, IO.FileMode.Create)
            PASTA.Write(S)
        End Using
    End Sub

    <Fact>
    Public Sub ImportaDhidXlsESalva()
        Dim PASTA As String = NOVAPASTA()
        IO.File.WriteAllLines(PASTA & "/DADOS.EST", ESTTests.DADOSEST)
        ' The first six columns go to DGVHID; Calado, LWL and BWL go to DGVLDA, as the saved lines
        ' below show.
        PLANILHA(PASTA & "/DHID.XLS", {
            New Object() {"Calado", "Deslocamento", "MTC", "KM", "LCB", "LCF", "LWL", "BWL"},
            New Object() {1.5, 150.0, 1.05, 4.9, 10.05, 10.45, 19.2, 5.3},
            New Object() {2.5, 280.0, 1.15, 4.7, 10.15, 10.35, 19.8, 5.4}})
        Dim LINHAS As String() = Nothing
        RODAR(Sub()
                  ' As on a machine set to Portuguese (Brazil): a decimal comma in the culture.
                  Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
                  Dim F As FRMEST = ESTTests.ABRIR()
                  F.CMDIMPDHIDXLS.PerformClick()
                  ' Under pt-BR the cells must still read 280 and 5.4, with no decimal comma.
                  Assert.Equal("280", F.DGVHID.Rows(1).Cells(1).Value)
                  Assert.Equal("5.4", F.DGVLDA.Rows(1).Cells(2).Value)
                  F.BTSALVAR.PerformClick()
              End Sub)
        LINHAS = IO.File.ReadAllLines(PASTA & "/DADOS.EST")
        ' With two rows instead of DADOSEST's three, the LWL block moves up from index 18 to 17;
        ' each field is eight characters, right-aligned.
        Assert.Equal({" 2", "     1.5     150    1.05     4.9   10.05   10.45", "     2.5     280    1.15     4.7   10.15   10.35"}, LINHAS.Skip(2).Take(3))
        Assert.Equal({" 2", "     1.5     2.5", "    19.2    19.8", "     5.3     5.4"}, LINHAS.Skip(17).Take(4))
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!", "ARQUIVO IMPORTADO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ImportaDcrzXlsESalva()
        Dim PASTA As String = NOVAPASTA()
        IO.File.WriteAllLines(PASTA & "/DADOS.EST", ESTTests.DADOSEST)
        ' Angles fill columns 2 to 4 and columns 5 to 13 stay empty, so Teta De and Teta F land in
        ' columns 14 and 15, the last two of DGVCRZ's 15.
        PLANILHA(PASTA & "/DCRZ.XLS", {
            New Object() {"DESL/KN", 15.0, 30.0, 45.0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Teta De", "Teta F"},
            New Object() {120.0, 0.6, 1.1, 1.5, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 27.0, 82.0},
            New Object() {320.0, 0.5, 1.0, 1.4, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 32.0, 87.0}})
        RODAR(Sub()
                  Dim F As FRMEST = ESTTests.ABRIR()
                  F.CMDIMPDCRZXLS.PerformClick()
                  Assert.Equal("45", F.DGVCRZ.Columns(3).HeaderCell.Value)
                  Assert.Equal("", F.DGVCRZ.Columns(4).HeaderCell.Value)
                  Assert.Equal("1.4", F.DGVCRZ.Rows(1).Cells(3).Value)
                  F.BTSALVAR.PerformClick()
              End Sub)
        ' The count line " 3  2" gives three angles and two displacements, followed by one KN line
        ' per displacement and the Teta De and Teta F lines; the block starts at index 6 because
        ' the hydrostatic rows take indices 3 to 5.
        Assert.Equal({" 3  2", "      15      30      45", "     120     320", "     0.6     1.1     1.5", "     0.5       1     1.4", "      27      32", "      82      87"},
                     IO.File.ReadAllLines(PASTA & "/DADOS.EST").Skip(6).Take(7))
    End Sub

    <Fact>
    Public Sub PlanilhaQueFalta()
        ' A new folder has no spreadsheets, so each import must report the missing file and not
        ' throw.
        NOVAPASTA()
        RODAR(Sub()
                  Dim F As FRMEST = ESTTests.ABRIR()
                  F.CMDIMPDHIDXLS.PerformClick()
                  F.CMDIMPDCRZXLS.PerformClick()
              End Sub)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!", "ARQUIVO NÃO ENCONTRADO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub CalculaAsCondicoesComoATelaAsTem()
        Dim PASTA As String = NOVAPASTA()
        IO.File.WriteAllLines(PASTA & "/DADOS.EST", ESTTests.DADOSEST)
        ' COMSPEC names the program that ABRIRARQ starts; here it is set to CMD.exe in the program
        ' folder.
        Environment.SetEnvironmentVariable("COMSPEC", IO.Path.Combine(PASTAPROGRAMA, "CMD.exe"))
        RODAR(Sub()
                  Dim F As FRMEST = ESTTests.ABRIR()
                  F.DGVEST.Focus()
                  F.DGVEST.Rows(1).Cells(1).Value = "50.000"
                  F.BTCALCULAR.Focus()
                  F.BTCALCULAR.PerformClick()
              End Sub)
        ' With AGUA at 50 t, the items weigh 50 + 10 + 50 = 110 t, and 0.8 t of passengers makes
        ' 110.800. LCG is 1130/110 = 10.273 and VCG is 210/110 = 1.909; adding free surface
        ' 2/110.8 gives 1.927. Since 110.8 lies between 100 and 220, the draft is 1 + 10.8/120 =
        ' 1.090. Condition 2 is 50 + 1 + 1.6 = 52.6.
        Assert.Equal({"CONDICAO 1 - SAIDA", "100% CONSUMIVEIS",
                      "   DESLOCAMENTO (t)  :    110.800",
                      "   LCG (m)           :     10.273",
                      "   VCG (m)           :      1.909",
                      "   VCG CORRIGIDO (m) :      1.927",
                      "   CALADO (m)        :      1.090", "",
                      "CONDICAO 2 - CHEGADA", "10% CONSUMIVEIS",
                      "   DESLOCAMENTO (t)  :     52.600"}, IO.File.ReadAllLines(PASTA & "/SEST.TXT").Take(11))
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub RelatorioDoc()
        Dim PASTA As String = NOVAPASTA()
        RODAR(Sub()
                  Dim F As FRMEST = ESTTests.ABRIR()
                  ' The first click finds no SEST.TXT; the second must copy its text to SEST.DOC
                  ' unchanged and add no message.
                  F.BTRELATORIODOC.PerformClick()
                  IO.File.WriteAllText(PASTA & "/SEST.TXT", "CONDICAO 1" & vbCrLf & "   DESLOCAMENTO (t)  :    110.800" & vbCrLf)
                  F.BTRELATORIODOC.PerformClick()
              End Sub)
        Assert.Equal("CONDICAO 1" & vbCrLf & "   DESLOCAMENTO (t)  :    110.800" & vbCrLf, IO.File.ReadAllText(PASTA & "/SEST.DOC"))
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub VideoAula()
        Dim COMANDO As String = PEDIRVIDEOAULA("VDAEST.WMV", AddressOf ESTTests.ABRIR, Function(F) CType(F, FRMEST).BTVDA)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!"}, MENSAGENS)
        ' With PROG empty, START is followed by two spaces, and the video path is the program
        ' folder joined with a backslash.
        Assert.Equal("/C START  " & PASTAPROGRAMA & "\VDAEST.WMV" & vbLf, COMANDO)
    End Sub

End Class
