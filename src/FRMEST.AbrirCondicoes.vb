' Loads a project's stability data from DADOS.EST, or fills defaults when it is absent, and does
' the same for DADOS.SUP. It puts the values into the form's text boxes and grids and lets the
' user browse, add, delete and copy loading conditions. SUBABRIRDADOSEST reads fixed-width lines
' in a fixed section order into shared fields and arrays, then shows condition 1 through
' EST_CONDEST. Each condition is kept as raw text lines in LINHACOND, with NLCOND holding its line
' count and NCONDX marking the one on screen. EST_GUARDACOND writes edits back when a field loses
' focus, and the button handlers change NCONDX or the arrays and redisplay. Under the NOIR system
' the calculate button is enabled only when a character-code sum of the header matches DADOS.COD.
Partial Public Class FRMEST
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sections carry no tags and are found only by position, so the order of LineInput calls below
    ''' must match the file's layout line for line.
    ''' </summary>
    Private Sub SUBABRIRDADOSEST()

        ARQEST = VSXPROJ & "\DADOS.EST"
        Me.Text = ARQEST
        If IO.File.Exists(ARQEST) Then

            ' File number 1 serves every read below, and the Finally closes it even when LineInput
            ' throws on a file that ends early.
            FileOpen(1, ARQEST, OpenMode.Input)
            Try

                LINHA1 = LineInput(1)
                ' The first line holds one-character flags in columns 1-6, a two-character NLIN in
                ' columns 7-8 and the CCC text from column 11; columns 9-10 are skipped.
                ISAIDA = Mid(LINHA1, 1, 1)
                ICF = Mid(LINHA1, 2, 1)
                IDF = Mid(LINHA1, 3, 1)
                ILING = Mid(LINHA1, 4, 1)
                IRELAT = Mid(LINHA1, 5, 1)
                IREFL = Mid(LINHA1, 6, 1)
                NLIN = Mid(LINHA1, 7, 2)
                CCC = Mid(LINHA1, 11, 70)

                TXTB1.Text = ISAIDA
                TXTB2.Text = ICF
                TXTB3.Text = IDF
                TXTB4.Text = ILING
                TXTB5.Text = IRELAT
                TXTB6.Text = IREFL
                TXTB7.Text = NLIN
                TXTCCC.Text = CCC

                LINHA2 = LineInput(1)
                ' The second line holds seven numeric fields of 8 columns each, trimmed of
                ' padding.
                XLPP = Trim(Mid(LINHA2, 1, 8))
                XBOCA = Trim(Mid(LINHA2, 9, 8))
                XPONTA = Trim(Mid(LINHA2, 17, 8))
                XCALADO = Trim(Mid(LINHA2, 25, 8))
                XPALAGX = Trim(Mid(LINHA2, 33, 8))
                XPALAGY = Trim(Mid(LINHA2, 41, 8))
                XPALAGZ = Trim(Mid(LINHA2, 49, 8))
                TXTLPP.Text = XLPP
                TXTBOCA.Text = XBOCA
                TXTPONTAL.Text = XPONTA
                ' A draft stored as "0.000" is shown as an empty box, the same as an absent one.
                If XCALADO = "" Or XCALADO = "0.000" Then
                    TXTCALADO.Text = ""
                Else
                    TXTCALADO.Text = XCALADO
                End If
                TXTPALAGX.Text = XPALAGX
                TXTPALAGY.Text = XPALAGY
                TXTPALAGZ.Text = XPALAGZ

                LINHA = LineInput(1)
                ' The row count comes from columns 1-2, so at most 99 rows; a blank count gives
                ' Val 0 and leaves the grid empty.
                NPHID = Val(Mid(LINHA, 1, 2))
                DGVHID.Rows.Clear()
                For K = 1 To NPHID
                    LINHA = LineInput(1)
                    HID(1, K) = Trim(Mid(LINHA, 1, 8))
                    HID(2, K) = Trim(Mid(LINHA, 9, 8))
                    HID(3, K) = Trim(Mid(LINHA, 17, 8))
                    HID(4, K) = Trim(Mid(LINHA, 25, 8))
                    HID(5, K) = Trim(Mid(LINHA, 33, 8))
                    HID(6, K) = Trim(Mid(LINHA, 41, 8))
                    DGVHID.Rows.Add(HID(1, K), HID(2, K), HID(3, K), HID(4, K), HID(5, K), HID(6, K))
                Next

                LINHA = LineInput(1)
                ' NAKN (columns 1-2) sets how many angle columns are read and NDKN (columns 4-5)
                ' how many rows, for every KN-table section that follows.
                NAKN = Val(Mid(LINHA, 1, 2))
                NDKN = Val(Mid(LINHA, 4, 2))

                LINHA = LineInput(1)
                DGVCRZ.Rows.Clear()
                For K = 1 To NAKN
                    ' Field K starts at column K*8-7, so K=3 reads columns 17-24; grid column 0
                    ' holds the row label, so angle K goes to column K.
                    ANGKN(K) = Trim(Mid(LINHA, K * 8 - 7, 8))
                    DGVCRZ.Columns(K).HeaderCell.Value = ANGKN(K)
                Next
                ' Headers of the unused columns up to 12 are blanked, so none from a previously
                ' loaded file remain.
                If NAKN < 12 Then
                    For K = NAKN + 1 To 12
                        DGVCRZ.Columns(K).HeaderCell.Value = ""
                    Next
                End If

                LINHA = LineInput(1)
                For K = 1 To NDKN
                    DESLKN(K) = Trim(Mid(LINHA, K * 8 - 7, 8))
                Next
                ' Each displacement becomes one grid row with its label in cell 0, followed by its
                ' own line of NAKN values in cells 1 to NAKN.
                For K = 1 To NDKN
                    DGVCRZ.Rows.Add()
                    DGVCRZ.Rows(K - 1).Cells(0).Value = DESLKN(K)

                    LINHA = LineInput(1)
                    For J = 1 To NAKN
                        KN(K, J) = Trim(Mid(LINHA, J * 8 - 7, 8))
                        DGVCRZ.Rows(K - 1).Cells(J).Value = KN(K, J)
                    Next
                Next

                LINHA = LineInput(1)
                For K = 1 To NDKN
                    TETADE(K) = Trim(Mid(LINHA, K * 8 - 7, 8))
                    ' A blank or zero value is replaced by 30 before it goes to cell 13.
                    If Val(TETADE(K)) = 0 Then
                        TETADE(K) = "30"
                    End If
                    DGVCRZ.Rows(K - 1).Cells(13).Value = TETADE(K)
                Next

                LINHA = LineInput(1)
                For K = 1 To NDKN
                    TETAF(K) = Trim(Mid(LINHA, K * 8 - 7, 8))
                    ' Likewise a blank or zero value here becomes 90, placed in cell 14.
                    If Val(TETAF(K)) = 0 Then
                        TETAF(K) = "90"
                    End If
                    DGVCRZ.Rows(K - 1).Cells(14).Value = TETAF(K)
                Next

                ' These two lines are stored verbatim and not shown; when there is no file,
                ' default text is assigned to them instead.
                LINHAX(1) = LineInput(1)
                LINHAX(2) = LineInput(1)

                LINHA = LineInput(1)
                XPESO = Trim(Mid(LINHA, 1, 8))
                XLCG = Trim(Mid(LINHA, 9, 8))
                XVCG = Trim(Mid(LINHA, 17, 8))
                XDESL = Trim(Mid(LINHA, 25, 8))
                TXTPESO.Text = XPESO
                TXTLCG.Text = XLCG
                TXTVCG.Text = XVCG
                TXTDESL.Text = XDESL

                LINHA = LineInput(1)
                ' The criterion code is read from columns 1-3 and a one-character suffix from
                ' column 4, with a blank suffix taken as "0".
                XCRIT = Mid(LINHA, 1, 3)
                XCRITA = Mid(LINHA, 4, 1)
                If Trim(XCRITA) = "" Then
                    XCRITA = "0"
                End If

                ' Only criterion "150" shows the BPULL and BGATO fields, but their values are
                ' loaded into the boxes below whatever the criterion.
                If XCRIT = "150" Then
                    TXTBPULL.Visible = True
                    TXTBGATO.Visible = True
                    LBLBPULL.Visible = True
                    LBLBGATO.Visible = True
                Else
                    TXTBPULL.Visible = False
                    TXTBGATO.Visible = False
                    LBLBPULL.Visible = False
                    LBLBGATO.Visible = False
                End If

                LINHA = LineInput(1)
                VSER = Trim(Mid(LINHA, 1, 8))
                TXTVSER.Text = VSER
                BPULL = Trim(Mid(LINHA, 9, 8))
                TXTBPULL.Text = BPULL
                BGATO = Trim(Mid(LINHA, 17, 8))
                TXTBGATO.Text = BGATO

                LINHA = LineInput(1)
                ' A count line is followed by exactly three value lines, with value J of line K
                ' going to row J, column K; these values are kept with their padding, untrimmed.
                NPLDA = Val(Mid(LINHA, 1, 2))
                For K = 1 To 3
                    LINHA = LineInput(1)
                    For J = 1 To NPLDA
                        PLDA(K, J) = Mid(LINHA, J * 8 - 7, 8)
                    Next
                Next
                DGVLDA.Rows.Clear()
                For J = 1 To NPLDA
                    DGVLDA.Rows.Add(PLDA(1, J), PLDA(2, J), PLDA(3, J))
                Next

                LINHA = LineInput(1)
                NPEXP = Val(Mid(LINHA, 1, 2))
                For K = 1 To 3
                    LINHA = LineInput(1)
                    For J = 1 To NPEXP
                        PEXP(K, J) = Mid(LINHA, J * 8 - 7, 8)
                    Next
                Next
                DGVEXP.Rows.Clear()
                For J = 1 To NPEXP
                    DGVEXP.Rows.Add(PEXP(1, J), PEXP(2, J), PEXP(3, J))
                Next

                ' The remaining lines form conditions. A line starting with "9" and the line right
                ' after it close a block, so lines "A", "B", an item, "9" and "0.000   0.000" give
                ' NLCOND(1)=5 and move EE to 2.
                EE = 1
                LL = 0
                LINHA = LineInput(1)
                ' The loop ends as soon as the last line has been read. A last line taken inside
                ' the "9" branch is stored, while any other last line is not.
                Do While Not EOF(1)
                    If Mid(LINHA, 1, 1) = "9" Then
                        LL = LL + 1
                        LINHACOND(EE, LL) = LINHA
                        LINHA = LineInput(1)
                        LL = LL + 1
                        LINHACOND(EE, LL) = LINHA
                        NLCOND(EE) = LL
                        LL = 0
                        EE = EE + 1
                    Else
                        LL = LL + 1
                        LINHACOND(EE, LL) = LINHA
                    End If
                    If Not EOF(1) Then
                        LINHA = LineInput(1)
                    End If
                Loop
                ' EE is one past the last closed block, so NCOND counts only blocks that end with
                ' a "9" pair.
                NCOND = EE - 1
            Finally
                FileClose(1)
            End Try

            NCONDX = 1
            EST_CONDEST(NCONDX)

            ' Entries 0-13 of LCRIT are scanned, and the combo shows the one whose first three
            ' characters equal XCRIT; if several match, the last one wins.
            For K = 0 To 13
                If XCRIT = Mid(LCRIT(K), 1, 3) Then
                    CBCRIT.Text = LCRIT(K)
                End If
            Next

            MsgBox("ARQUIVO ABERTO COM SUCESSO!")


        Else

            ' This ten-character default gives "0" flags and NLIN "00", and CCC becomes empty
            ' because column 11 lies past the end.
            LINHA1 = "00000000  "
            ISAIDA = Mid(LINHA1, 1, 1)
            ICF = Mid(LINHA1, 2, 1)
            IDF = Mid(LINHA1, 3, 1)
            ILING = Mid(LINHA1, 4, 1)
            IRELAT = Mid(LINHA1, 5, 1)
            IREFL = Mid(LINHA1, 6, 1)
            NLIN = Mid(LINHA1, 7, 2)
            CCC = Mid(LINHA1, 11, 70)
            TXTB1.Text = ISAIDA
            TXTB2.Text = ICF
            TXTB3.Text = IDF
            TXTB4.Text = ILING
            TXTB5.Text = IRELAT
            TXTB6.Text = IREFL
            TXTB7.Text = NLIN
            TXTCCC.Text = CCC

            XLPP = ""
            XBOCA = ""
            XPONTA = ""
            XCALADO = ""
            TXTLPP.Text = ""
            TXTBOCA.Text = ""
            TXTPONTAL.Text = ""
            TXTCALADO.Text = ""
            TXTPALAGX.Text = ""
            TXTPALAGY.Text = ""
            TXTPALAGZ.Text = ""

            NPHID = 0
            DGVHID.Rows.Clear()

            ' Angles default to ANGKNX(0..11), shifted into ANGKN(1..12), with no displacement
            ' rows.
            NAKN = 12
            For K = 1 To NAKN
                ANGKN(K) = ANGKNX(K - 1)
            Next
            NDKN = 0
            DGVCRZ.Rows.Clear()

            LINHAX(1) = "0       03) ITENS DE CARGA"
            LINHAX(2) = "0.000   0.000   0.000"

            XPESO = ""
            XLCG = ""
            XVCG = ""
            XDESL = ""
            TXTPESO.Text = XPESO
            TXTLCG.Text = XLCG
            TXTVCG.Text = XVCG
            TXTDESL.Text = XDESL

            XCRIT = "211"
            XCRITA = "0"
            For K = 0 To 13
                If XCRIT = Mid(LCRIT(K), 1, 3) Then
                    CBCRIT.Text = LCRIT(K)
                End If
            Next

            VSER = ""
            TXTVSER.Text = VSER
            BPULL = "0.0"
            TXTBPULL.Text = BPULL
            BGATO = "0.000"
            TXTBGATO.Text = BGATO

            ' Three placeholder points are made for each table, each value being K+J, so the grid
            ' rows read 2 3 4, 3 4 5 and 4 5 6.
            NPLDA = 3
            For K = 1 To 3
                For J = 1 To NPLDA
                    PLDA(K, J) = K + J
                Next
            Next
            DGVLDA.Rows.Clear()
            For J = 1 To NPLDA
                DGVLDA.Rows.Add(PLDA(1, J), PLDA(2, J), PLDA(3, J))
            Next
            NPEXP = 3
            For K = 1 To 3
                For J = 1 To NPEXP
                    PEXP(K, J) = K + J
                Next
            Next
            DGVEXP.Rows.Clear()
            For J = 1 To NPEXP
                DGVEXP.Rows.Add(PEXP(1, J), PEXP(2, J), PEXP(3, J))
            Next

            ' A single condition is created in the minimal four-line layout: two titles, the "9"
            ' line and a zero passengers line, so EST_CONDEST shows no item rows.
            NCOND = 1
            NLCOND(1) = 4
            LINHACOND(1, 1) = "CONDIÇÃO N. 0 - EMBARCAÇÃO LEVE"
            LINHACOND(1, 2) = "                (NAO É CONDIÇÃO DE NAVEGABILIDADE)"
            LINHACOND(1, 3) = "9"
            LINHACOND(1, 4) = "0.000   0.000"

            NCONDX = 1
            EST_CONDEST(NCONDX)

            MsgBox("ARQUIVO NOVO, CRIADO COM SUCESSO!")

        End If

        ' The calculate button stays disabled unless DADOS.COD begins with an integer equal to the
        ' sum of character codes over the first data line plus the first 32 columns of the second;
        ' for example, "AB" would sum to 65+66=131.
        If SISNOME = "NOIR" Then
            BTCALCULAR.Enabled = False
            Dim ARQCOD As String
            ARQCOD = VSXPROJ & "\DADOS.COD"
            If IO.File.Exists(ARQCOD) Then
                LINHA = LINHA1 & Mid(LINHA2, 1, 32)
                Dim CODIGO, CODIGOX As Integer
                CODIGO = 0
                For K = 1 To Len(LINHA)
                    CODIGO = CODIGO + Asc(Mid(LINHA, K, 1))
                Next
                FileOpen(2, ARQCOD, OpenMode.Input)
                CODIGOX = LineInput(2)
                FileClose(2)
                MsgBox(CODIGO)
                If CODIGO = CODIGOX Then
                    BTCALCULAR.Enabled = True
                Else
                    MsgBox(ARQCOD & vbCrLf & "CODIGO INVALIDO!" & vbCrLf & "BOTÃO DE CALCULO DESABILITADO!")
                End If
            Else
                MsgBox(ARQCOD & vbCrLf & "NÃO ENCONTRADO!" & vbCrLf & "BOTÃO DE CALCULO DESABILITADO!")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads a count line followed by NSUP lines, each holding a 20-column name and ten 10-column
    ''' fields, into SUP and DGVSUP; when the file is missing, NSUP is 0 and the grid is empty.
    ''' </summary>
    Private Sub SUBABRIRDADOSSUP()

        ARQSUP = VSXPROJ & "\DADOS.SUP"
        If IO.File.Exists(ARQSUP) Then
            FileOpen(5, ARQSUP, OpenMode.Input)
            Try

                LINHA = LineInput(5)
                NSUP = Val(LINHA)
                DGVSUP.Rows.Clear()
                ' SUP rows are 0-based, and a count of 0 or a blank count (Val gives 0) runs no
                ' iterations.
                For K = 0 To NSUP - 1
                    LINHA = LineInput(5)
                    SUP(0, K) = Trim(Mid(LINHA, 1, 20))
                    SUP(1, K) = Trim(Mid(LINHA, 21, 10))
                    SUP(2, K) = Trim(Mid(LINHA, 31, 10))
                    SUP(3, K) = Trim(Mid(LINHA, 41, 10))
                    SUP(4, K) = Trim(Mid(LINHA, 51, 10))
                    SUP(5, K) = Trim(Mid(LINHA, 61, 10))
                    SUP(6, K) = Trim(Mid(LINHA, 71, 10))
                    SUP(7, K) = Trim(Mid(LINHA, 81, 10))
                    SUP(8, K) = Trim(Mid(LINHA, 91, 10))
                    SUP(9, K) = Trim(Mid(LINHA, 101, 10))
                    SUP(10, K) = Trim(Mid(LINHA, 111, 10))
                    DGVSUP.Rows.Add(SUP(0, K), SUP(1, K), SUP(2, K), SUP(3, K), SUP(4, K), SUP(5, K), SUP(6, K), SUP(7, K), SUP(8, K), SUP(9, K), SUP(10, K))
                Next

            Finally
                FileClose(5)
            End Try

        Else
            NSUP = 0
            DGVSUP.Rows.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Shows loading condition N: its two titles, one DGVEST row per item line (ITEM in columns 1-30,
    ''' PESO, LCG, VCG and SUPLIV in 10-column fields), and the passengers line after the "9" line.
    ''' </summary>
    Private Sub EST_CONDEST(ByVal N As Integer)
        ' The label shows the position as N over the total, for example "2/5".
        LB1.Text = N & "/" & NCOND
        TBTITULO1.Text = LINHACOND(N, 1)
        TBTITULO2.Text = LINHACOND(N, 2)
        DGVEST.Rows.Clear()
        For L = 3 To NLCOND(N) - 2
            LINHA = LINHACOND(N, L)
            DGVEST.Rows.Add(Trim(Mid(LINHA, 1, 30)), Trim(Mid(LINHA, 31, 10)), Trim(Mid(LINHA, 41, 10)), Trim(Mid(LINHA, 51, 10)), Trim(Mid(LINHA, 61, 10)))
        Next
        LINHA = LINHACOND(N, NLCOND(N))
        PPASS = Trim(Mid(LINHA, 1, 8))
        BPASS = Trim(Mid(LINHA, 9, 8))
        TXTPPASS.Text = PPASS
        TXTBPASS.Text = BPASS
    End Sub

    ''' <summary>
    ''' Keeps what the form shows of condition NCONDX in LINHACOND and NLCOND, in the layout that
    ''' EST_CONDEST reads; its "9" line stays as it was.
    ''' </summary>
    Private Sub EST_GUARDACOND() Handles DGVEST.Leave, TBTITULO1.Leave, TBTITULO2.Leave, TXTPPASS.Leave, TXTBPASS.Leave
        ' EndEdit commits a cell that is still being edited, so its value is seen by the loop
        ' below.
        DGVEST.EndEdit()
        ' The "9" line is saved before the array is rewritten, because adding or removing item
        ' rows moves its index.
        LINHA = LINHACOND(NCONDX, NLCOND(NCONDX) - 1)
        LINHACOND(NCONDX, 1) = TBTITULO1.Text
        LINHACOND(NCONDX, 2) = TBTITULO2.Text
        LL = 2
        For Each ROW As DataGridViewRow In DGVEST.Rows
            If Not ROW.IsNewRow Then
                LL = LL + 1
                ' The item name is left-justified and cut to 30 columns, and each number is given
                ' a 10-column field by COLUNA, matching the columns that EST_CONDEST reads.
                LINHACOND(NCONDX, LL) = LSet(Trim(CStr(ROW.Cells(0).Value)), 30) & COLUNA(ROW.Cells(1).Value, 10) & _
                    COLUNA(ROW.Cells(2).Value, 10) & COLUNA(ROW.Cells(3).Value, 10) & COLUNA(ROW.Cells(4).Value, 10)
            End If
        Next
        PPASS = Trim(TXTPPASS.Text)
        BPASS = Trim(TXTBPASS.Text)
        LINHACOND(NCONDX, LL + 1) = LINHA
        ' Both passenger values are padded or cut to 8 columns; lines beyond the new NLCOND, left
        ' from a longer earlier version, stay in the array but are no longer counted.
        LINHACOND(NCONDX, LL + 2) = LSet(PPASS, 8) & LSet(BPASS, 8)
        NLCOND(NCONDX) = LL + 2
    End Sub

    Private Sub BT1_Click(sender As System.Object, e As System.EventArgs) Handles BT1.Click
        ' Backward navigation stops at condition 1, and BT2 stops forward navigation at NCOND.
        If NCONDX > 1 Then
            NCONDX = NCONDX - 1
            EST_CONDEST(NCONDX)
        End If
    End Sub

    Private Sub BT2_Click(sender As System.Object, e As System.EventArgs) Handles BT2.Click
        If NCONDX < NCOND Then
            NCONDX = NCONDX + 1
            EST_CONDEST(NCONDX)
        End If
    End Sub

    ' INCLUIR: a new empty condition after the last.
    Private Sub BTINC_Click(sender As System.Object, e As System.EventArgs) Handles BTINC.Click
        ' The new condition uses the minimal four-line layout, so it opens with no item rows.
        NCOND = NCOND + 1
        NLCOND(NCOND) = 4
        LINHACOND(NCOND, 1) = ""
        LINHACOND(NCOND, 2) = ""
        LINHACOND(NCOND, 3) = "9"
        LINHACOND(NCOND, 4) = "0.000   0.000"
        NCONDX = NCOND
        EST_CONDEST(NCONDX)
    End Sub

    ' EXCLUIR: the shown condition; the ones after it move up one.
    Private Sub BTEXC_Click(sender As System.Object, e As System.EventArgs) Handles BTEXC.Click
        ' The last remaining condition cannot be deleted. Each later condition moves down one
        ' index together with its line count, and the old last slot keeps a stale copy outside
        ' NCOND.
        If NCOND > 1 Then
            For EE = NCONDX To NCOND - 1
                NLCOND(EE) = NLCOND(EE + 1)
                For LL = 1 To NLCOND(EE)
                    LINHACOND(EE, LL) = LINHACOND(EE + 1, LL)
                Next
            Next
            NCOND = NCOND - 1
            ' When the deleted condition was the last one, the view steps back to the new last
            ' condition.
            If NCONDX > NCOND Then NCONDX = NCOND
            EST_CONDEST(NCONDX)
        End If
    End Sub

    Private Sub BTCOP_Click(sender As System.Object, e As System.EventArgs) Handles BTCOP.Click
        EST_COPIACOND(1)
    End Sub

    Private Sub BTCOPP_Click(sender As System.Object, e As System.EventArgs) Handles BTCOPP.Click
        EST_COPIACOND(2)
    End Sub

    ' Copies into the shown condition the items, "9" line and passengers line of the condition N
    ' before it; the titles stay.
    Private Sub EST_COPIACOND(ByVal N As Integer)
        If NCONDX - N >= 1 Then
            NLCOND(NCONDX) = NLCOND(NCONDX - N)
            For LL = 3 To NLCOND(NCONDX)
                LINHACOND(NCONDX, LL) = LINHACOND(NCONDX - N, LL)
            Next
            EST_CONDEST(NCONDX)
        End If
    End Sub

    Private Sub BTSAIR_Click(sender As System.Object, e As System.EventArgs) Handles BTSAIR.Click
        Me.Close()
    End Sub

End Class
