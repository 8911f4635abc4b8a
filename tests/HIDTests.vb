''' <summary>
''' Checks the FRMHID form against project files: it opens a DADOS.HID built from DADOSHID, saves
''' and reopens it, creates one in an empty folder, imports a DBAL.HID and asks for the video
''' lesson. Each test first prepares a fresh folder with NOVAPASTA, which also sets VSXPROJ. It then
''' runs its steps through RODAR, which answers every message box and records its text in MENSAGENS.
''' Finally it compares that list, in order, with the messages the form should have shown.
''' </summary>
Public Class HIDTests

    ''' <summary>
    ''' Each value asserted in AbreDadosHid can be traced to a line here; for example "0.700" on the
    ''' second line of "   0.500   0.700" ends up in DGVCONR row 2, cell 4.
    ''' </summary>
    Private Shared ReadOnly DADOSHID As String() = {
        "0120000000NAVIO TESTE",
        "  20.000   6.000   3.000   2.000",
        "  22.000   1.025    0.00    0.00   0.000   0.000    0.01",
        "       2       2   0.500",
        "   0.010       1",
        "   0.012       2",
        "       0       1   0.250",
        "   0.008   1.500",
        "01     0",
        "       2       1   0.000   1.000",
        "   0.000   2.500",
        "02     5",
        "       2       1   0.000   1.200",
        "   0.000   2.700",
        "",
        "       2       0   0.000   1.000",
        "   5.000   6.000",
        "   0.500   0.700",
        "",
        "       1       0   0.300",
        "   1.000",
        "   2.000",
        "",
        "   0.100   0.200"}

    ''' <summary>
    ''' Shown modelessly, so the form loads its project at once and the test keeps control; this
    ''' must run inside RODAR, on its STA thread.
    ''' </summary>
    Private Function ABRIR() As FRMHID
        Dim F As New FRMHID
        F.Show()
        Return F
    End Function

    <Fact>
    Public Sub AbreDadosHid()
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.HID", DADOSHID)
        RODAR(Sub()
                  Dim F As FRMHID = ABRIR()
                  Assert.Equal("NAVIO TESTE", F.TXTDESCR.Text)
                  Assert.Equal("2.000", F.TXTCALADO.Text)
                  Assert.Equal("0.012", F.DGVBAL.Rows(2).Cells(2).Value)
                  Assert.Equal("1.200", F.DGVBAL.Rows(2).Cells(7).Value)
                  Assert.Equal("2.700", F.DGVBAL.Rows(3).Cells(7).Value)
                  Assert.Equal("1.500", F.DGVESPL.Rows(0).Cells(1).Value)
                  Assert.Equal("0.700", F.DGVCONR.Rows(2).Cells(4).Value)
                  Assert.Equal("2.000", F.DGVCONV.Rows(2).Cells(3).Value)
                  Assert.Equal("0.200", F.DGVCONS.Rows(0).Cells(1).Value)
              End Sub)
        ' The single entry shows that loading raised no other message box.
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub SalvaEReabreIgual()
        ' Set inside the lambda because RODAR runs the steps on another thread and only returns
        ' after that thread ends.
        Dim ANTES As List(Of String) = Nothing, DEPOIS As List(Of String) = Nothing
        IO.File.WriteAllLines(NOVAPASTA() & "/DADOS.HID", DADOSHID)
        RODAR(Sub()
                  Dim F As FRMHID = ABRIR()
                  ' Edits reach a text box, two existing grid rows and a new DGVESPL row, so the
                  ' save has to write each kind of data.
                  F.TXTLPP.Text = "21.500"
                  F.DGVBAL.Rows(0).Cells(2).Value = "0.012"
                  F.DGVBAL.Rows(1).Cells(6).Value = "0.100"
                  F.DGVESPL.Rows.Add("0.009", "2.000")
                  ' TELA trims every value, so the comparison ignores padding that saving and
                  ' reopening may add or remove.
                  ANTES = TELA(F)
                  F.BTSALVAR.PerformClick()
                  ' Closed before reopening, so the new form reads only what BTSALVAR wrote.
                  F.Close()
                  DEPOIS = TELA(ABRIR())
              End Sub)
        Assert.Equal(ANTES, DEPOIS)
        Assert.Equal({"ARQUIVO ABERTO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!", "ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ProjetoNovoSalvoEReaberto()
        ' The folder stays empty, so the form reports "ARQUIVO NOVO, CRIADO COM SUCESSO!" and
        ' fills in its defaults.
        NOVAPASTA()
        RODAR(Sub()
                  Dim F As FRMHID = ABRIR()
                  F.BTSALVAR.PerformClick()
                  F.Close()
                  F = ABRIR()
                  Assert.Equal(23, F.DGVBAL.Rows.Count)
                  ' Trimmed because the stored text may be padded.
                  Assert.Equal("10", Trim(F.DGVBAL.Rows(20).Cells(1).Value))
                  Assert.Equal("0.0000", F.DGVBAL.Rows(20).Cells(2).Value)
                  Assert.Equal("1.025", F.TXTDENS.Text)
              End Sub)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO SALVO COM SUCESSO!", "ARQUIVO ABERTO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub ImportaDbalHid()
        Dim PASTA As String = NOVAPASTA()
        Dim L As New List(Of String) From {"02"}
        For K As Integer = 1 To 30
            ' For K = 2 this writes "02    2   0.002", "02 01      0.000   2.000" and "
            ' 0.000   2.500"; rows 2 and 3 asserted below come from these three lines.
            L.Add(Format(K, "00") & "  " & CStr(K).PadLeft(3) & "   0.0" & Format(K, "00"))
            L.Add("02 01      0.000   " & K & ".000")
            L.Add("           0.000   " & K & ".500")
        Next
        L.AddRange({"2 0 0.0 1.0", "5.0 6.0", "0.5 0.7", "1 0 0.3", "1.0", "2.0", "0.100 0.200"})
        RODAR(Sub()
                  Dim F As FRMHID = ABRIR()
                  ' Clicked before DBAL.HID exists, which produces "ARQUIVO NÃO ENCONTRADO!".
                  F.CMDIMPDBAL.PerformClick()
                  IO.File.WriteAllLines(PASTA & "/DBAL.HID", L)
                  F.CMDIMPDBAL.PerformClick()
                  Assert.Equal(5, F.DGVBAL.Rows.Count)
                  Assert.Equal("0.002", F.DGVBAL.Rows(2).Cells(2).Value)
                  Assert.Equal("2.000", F.DGVBAL.Rows(2).Cells(7).Value)
                  Assert.Equal("2.500", F.DGVBAL.Rows(3).Cells(7).Value)
                  ' Imported values keep the file's own text, such as "6.0", and are not padded to
                  ' three decimals.
                  Assert.Equal("6.0", F.DGVCONR.Rows(1).Cells(4).Value)
                  Assert.Equal("0.7", F.DGVCONR.Rows(2).Cells(4).Value)
                  Assert.Equal("2.0", F.DGVCONV.Rows(2).Cells(3).Value)
                  Assert.Equal("0.200", F.DGVCONS.Rows(0).Cells(1).Value)
              End Sub)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!", "ARQUIVO IMPORTADO COM SUCESSO!"}, MENSAGENS)
    End Sub

    <Fact>
    Public Sub VideoAula()
        ' BTVDA is clicked once without VDAHID.WMV, giving the not-found message, then once with
        ' it; the result is what the program asked the command interpreter to run.
        Dim COMANDO As String = PEDIRVIDEOAULA("VDAHID.WMV", AddressOf ABRIR, Function(F) CType(F, FRMHID).BTVDA)
        Assert.Equal({"ARQUIVO NOVO, CRIADO COM SUCESSO!", "ARQUIVO NÃO ENCONTRADO!"}, MENSAGENS)
        Assert.Equal("/C START  " & Application.StartupPath & "\VDAHID.WMV" & vbLf, COMANDO)
    End Sub

End Class
