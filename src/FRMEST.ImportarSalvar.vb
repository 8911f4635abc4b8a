' Loads the hydrostatic table and the cross curves into the form, and saves the form's data back
' to disk. Imports read either fixed-width text files (DHID.EST, DCRZ.EST) or the first sheet of
' an Excel workbook (DHID.XLS, DCRZ.XLS) from the VSXPROJ folder. Each import fills the shared
' arrays HID, PLDA, ANGKN, DESLKN, KN, TETADE and TETAF and the grids together, and sets the
' counters NPHID, NPLDA, NAKN and NDKN. Saving goes the other way, from text boxes and grids to
' DADOS.EST and DADOS.SUP. It recounts the grid rows, but it takes NAKN and ANGKN as the last
' cross-curve import left them.
Partial Public Class FRMEST
    Inherits System.Windows.Forms.Form

    Private Sub CMDIMPDHID_Click(sender As System.Object, e As System.EventArgs) Handles CMDIMPDHID.Click
        ' DHID.EST holds, in order: a flags line, a dimensions line, a count line, and one line
        ' per draft.
        Dim ARQDHID As String = VSXPROJ & "\DHID.EST"
        TAB.SelectedTab = TAB3
        If System.IO.File.Exists(ARQDHID) = True Then
            FileOpen(2, ARQDHID, OpenMode.Input)
            Try
                LINHA1 = LineInput(2)
                ' The first line holds six one-digit flags at characters 1-6, NLIN at 7-8 and the
                ' text from character 11. For example, "10210012" gives ISAIDA=1, ICF=0, IDF=2,
                ' ILING=1, IRELAT=0, IREFL=0 and NLIN=12. A blank or non-digit character makes
                ' CInt throw; Finally still closes file 2, and the success message is skipped.
                ISAIDA = CInt(Mid(LINHA1, 1, 1))
                ICF = CInt(Mid(LINHA1, 2, 1))
                IDF = CInt(Mid(LINHA1, 3, 1))
                ILING = CInt(Mid(LINHA1, 4, 1))
                IRELAT = CInt(Mid(LINHA1, 5, 1))
                IREFL = CInt(Mid(LINHA1, 6, 1))
                NLIN = CInt(Mid(LINHA1, 7, 2))
                CCC = Mid(LINHA1, 11, 70)
                TXTB1.Text = CStr(ISAIDA)
                TXTB2.Text = CStr(ICF)
                TXTB3.Text = CStr(IDF)
                TXTB4.Text = CStr(ILING)
                TXTB5.Text = CStr(IRELAT)
                TXTB6.Text = CStr(IREFL)
                TXTB7.Text = CStr(NLIN)
                TXTCCC.Text = CCC
                LINHA2 = LineInput(2)
                XLPP = Trim(Mid(LINHA2, 1, 8))
                XBOCA = Trim(Mid(LINHA2, 9, 8))
                XPONTA = Trim(Mid(LINHA2, 17, 8))
                XCALADO = Trim(Mid(LINHA2, 25, 8))
                TXTLPP.Text = XLPP
                TXTBOCA.Text = XBOCA
                TXTPONTAL.Text = XPONTA
                ' A blank draft or one of exactly "0.000" is shown as an empty box.
                If XCALADO = "" Or XCALADO = "0.000" Then
                    TXTCALADO.Text = ""
                Else
                    TXTCALADO.Text = XCALADO
                End If
                LINHA = LineInput(2)
                ' Val reads only leading digits, so a blank count gives 0 and both grids stay
                ' empty.
                NPHID = CInt(Val(Mid(LINHA, 1, 2)))
                ' The hydrostatic and DGVLDA tables share the draft column, so they always have
                ' the same row count.
                NPLDA = NPHID
                DGVHID.Rows.Clear()
                DGVLDA.Rows.Clear()
                For I = 1 To NPHID
                    LINHA = LineInput(2)
                    HID(1, I) = Trim(Mid(LINHA, 1, 8))
                    HID(2, I) = Trim(Mid(LINHA, 9, 8))
                    HID(3, I) = Trim(Mid(LINHA, 17, 8))
                    HID(4, I) = Trim(Mid(LINHA, 25, 8))
                    HID(5, I) = Trim(Mid(LINHA, 33, 8))
                    HID(6, I) = Trim(Mid(LINHA, 41, 8))
                    ' Each draft line has eight 8-character fields. The first is the draft, shared
                    ' by both tables. Fields 2-6 go to HID, and fields 7-8 (characters 49-64) go
                    ' to PLDA.
                    PLDA(1, I) = Trim(Mid(LINHA, 1, 8))
                    PLDA(2, I) = Trim(Mid(LINHA, 49, 8))
                    PLDA(3, I) = Trim(Mid(LINHA, 57, 8))

                    DGVHID.Rows.Add(HID(1, I), HID(2, I), HID(3, I), HID(4, I), HID(5, I), HID(6, I))

                    DGVLDA.Rows.Add(PLDA(1, I), PLDA(2, I), PLDA(3, I))

                Next
            Finally
                FileClose(2)
            End Try
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If

    End Sub

    Private Sub CMDIMPCRZ_Click(sender As System.Object, e As System.EventArgs) Handles CMDIMPCRZ.Click
        ' DCRZ.EST holds, in order: a counts line, the angles, the displacements, one KN line per
        ' displacement, then a Teta De line and a Teta F line.
        Dim ARQDCRZ As String = VSXPROJ & "\DCRZ.EST"

        If System.IO.File.Exists(ARQDCRZ) = True Then
            FileOpen(3, ARQDCRZ, OpenMode.Input)
            Try
                LINHA = LineInput(3)
                ' NAKN is at characters 1-2 and NDKN at 4-5, so "05 10" gives 5 angles and 10
                ' displacements.
                NAKN = CInt(Val(Mid(LINHA, 1, 2)))
                NDKN = CInt(Val(Mid(LINHA, 4, 2)))
                LINHA = LineInput(3)
                For I = 1 To NAKN
                    ANGKN(I) = Mid(LINHA, (I * 8) - 7, 8)
                Next
                For K = 1 To 12
                    ' Grid columns 1-12 are the angle slots, and the headers past NAKN are
                    ' blanked.
                    DGVCRZ.Columns(K).HeaderCell.Value = IIf(K <= NAKN, Trim(ANGKN(K)), "")
                Next
                LINHA = LineInput(3)
                For K = 1 To NDKN
                    DESLKN(K) = Trim(Mid(LINHA, (K * 8) - 7, 8))
                Next
                ' Rows are cleared first, so displacement K lands on row index K-1.
                DGVCRZ.Rows.Clear()
                For K = 1 To NDKN
                    DGVCRZ.Rows.Add()
                    DGVCRZ.Rows(K - 1).Cells(0).Value = DESLKN(K)
                    LINHA = LineInput(3)
                    For I = 1 To NAKN
                        KN(K, I) = Trim(Mid(LINHA, (I * 8) - 7, 8))
                        DGVCRZ.Rows(K - 1).Cells(I).Value = KN(K, I)
                    Next
                Next
                LINHA = LineInput(3)
                ' TETADE goes to cell 13 and TETAF to cell 14, after the 12 angle columns.
                For K = 1 To NDKN
                    TETADE(K) = Trim(Mid(LINHA, (K * 8) - 7, 8))
                    DGVCRZ.Rows(K - 1).Cells(13).Value = TETADE(K)
                Next
                LINHA = LineInput(3)
                For I = 1 To NDKN
                    TETAF(I) = Trim(Mid(LINHA, (I * 8) - 7, 8))
                    DGVCRZ.Rows(I - 1).Cells(14).Value = TETAF(I)
                Next
            Finally
                FileClose(3)
            End Try
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If
    End Sub

    Private Sub BTSALVAR_Click(sender As System.Object, e As System.EventArgs) Handles BTSALVAR.Click
        CMDSALVAR()
    End Sub

    ''' <summary>
    ''' Writes DADOS.EST and DADOS.SUP from the form, in the order and columns that
    ''' SUBABRIRDADOSEST and SUBABRIRDADOSSUP read.
    ''' </summary>
    Private Sub CMDSALVAR()
        ARQEST = VSXPROJ & "\DADOS.EST"
        FileOpen(1, ARQEST, OpenMode.Output)
        LINHA1 = ""
        For Each TB As TextBox In New TextBox() {TXTB1, TXTB2, TXTB3, TXTB4, TXTB5, TXTB6}
            ' Each flag is written as CStr(Val(text)). With flags 1,0,2,1,0,0 and TXTB7 "12", the
            ' line starts "10210012  ", so the text begins at character 11, where the import reads
            ' it.
            LINHA1 = LINHA1 & CStr(Val(TB.Text))
        Next
        ' Format "00" pads a one-digit count: 5 becomes "05".
        PrintLine(1, LINHA1 & Format(Val(TXTB7.Text), "00") & "  " & TXTCCC.Text)
        ' The first four 8-character fields follow the layout that CMDIMPDHID_Click reads from
        ' DHID.EST.
        PrintLine(1, COLUNA(TXTLPP.Text, 8) & COLUNA(TXTBOCA.Text, 8) & COLUNA(TXTPONTAL.Text, 8) & COLUNA(TXTCALADO.Text, 8) & _
                     COLUNA(TXTPALAGX.Text, 8) & COLUNA(TXTPALAGY.Text, 8) & COLUNA(TXTPALAGZ.Text, 8))
        ' Hydrostatic table: a count line, then one line per draft.
        NPHID = NLINHAS(DGVHID)
        PrintLine(1, COLUNA(NPHID, 2))
        For K = 1 To NPHID
            LINHA = ""
            For J = 0 To 5
                ' Only grid columns 0-5 are written here; the DGVLDA values are written later in
                ' their own block.
                LINHA = LINHA & COLUNA(DGVHID.Rows(K - 1).Cells(J).Value, 8)
            Next
            PrintLine(1, LINHA)
        Next
        ' Cross curves: counts, the NAKN angles, the displacements, a KN line per displacement,
        ' then Teta De and Teta F (grid columns 13 and 14).
        NDKN = NLINHAS(DGVCRZ)
        ' NAKN is not recounted from the grid, so the number of angle columns written is whatever
        ' the last import set.
        PrintLine(1, COLUNA(NAKN, 2) & " " & COLUNA(NDKN, 2))
        LINHA = ""
        For K = 1 To NAKN
            LINHA = LINHA & COLUNA(ANGKN(K), 8)
        Next
        PrintLine(1, LINHA)
        LINHA = ""
        For K = 1 To NDKN
            LINHA = LINHA & COLUNA(DGVCRZ.Rows(K - 1).Cells(0).Value, 8)
        Next
        PrintLine(1, LINHA)
        For K = 1 To NDKN
            LINHA = ""
            For J = 1 To NAKN
                LINHA = LINHA & COLUNA(DGVCRZ.Rows(K - 1).Cells(J).Value, 8)
            Next
            PrintLine(1, LINHA)
        Next
        ' These two grid columns are written transposed: one line per column, with one field per
        ' displacement.
        For Each J In New Integer() {13, 14}
            LINHA = ""
            For K = 1 To NDKN
                LINHA = LINHA & COLUNA(DGVCRZ.Rows(K - 1).Cells(J).Value, 8)
            Next
            PrintLine(1, LINHA)
        Next
        PrintLine(1, LINHAX(1))
        PrintLine(1, LINHAX(2))
        PrintLine(1, COLUNA(TXTPESO.Text, 8) & COLUNA(TXTLCG.Text, 8) & COLUNA(TXTVCG.Text, 8) & COLUNA(TXTDESL.Text, 8))
        ' Only the first three characters of the CBCRIT text are written, followed directly by
        ' XCRITA.
        PrintLine(1, Mid(CBCRIT.Text, 1, 3) & XCRITA)
        PrintLine(1, COLUNA(TXTVSER.Text, 8) & COLUNA(TXTBPULL.Text, 8) & COLUNA(TXTBGATO.Text, 8))
        ' DGVLDA and DGVEXP: a count line, then three lines, line K holding column K of every row.
        For Each DGV As DataGridView In New DataGridView() {DGVLDA, DGVEXP}
            PrintLine(1, COLUNA(NLINHAS(DGV), 2))
            For K = 0 To 2
                LINHA = ""
                ' The row count is read again for each of the three lines, so all three lines have
                ' the same number of fields.
                For J = 1 To NLINHAS(DGV)
                    LINHA = LINHA & COLUNA(DGV.Rows(J - 1).Cells(K).Value, 8)
                Next
                PrintLine(1, LINHA)
            Next
        Next
        ' The loading conditions, the shown one as the form holds it.
        EST_GUARDACOND()
        ' Condition EE contributes NLCOND(EE) lines, written in condition order after
        ' EST_GUARDACOND has stored the shown condition.
        For EE = 1 To NCOND
            For LL = 1 To NLCOND(EE)
                PrintLine(1, LINHACOND(EE, LL))
            Next
        Next
        FileClose(1)

        ' DADOS.SUP: the count, then per row a 20-column name and ten 10-column fields.
        ARQSUP = VSXPROJ & "\DADOS.SUP"
        ' OpenMode.Output creates or overwrites the file, as it does for DADOS.EST above.
        FileOpen(5, ARQSUP, OpenMode.Output)
        NSUP = NLINHAS(DGVSUP)
        ' With no rows, the file holds only the line "0".
        PrintLine(5, CStr(NSUP))
        For K = 0 To NSUP - 1
            ' LSet pads or cuts to 20 characters: "HULL" gets 16 trailing spaces, and a
            ' 25-character name loses its last 5.
            LINHA = LSet(Trim(CStr(DGVSUP.Rows(K).Cells(0).Value)), 20)
            For J = 1 To 10
                LINHA = LINHA & COLUNA(DGVSUP.Rows(K).Cells(J).Value, 10)
            Next
            PrintLine(5, LINHA)
        Next
        FileClose(5)
        MsgBox("ARQUIVO SALVO COM SUCESSO!")
    End Sub

    ''' <summary>
    ''' Reads DHID.XLS through Excel: row 1 holds the titles, then one row per draft until column A is
    ''' empty, columns A-F as DGVHID and G-H the waterline length and beam for DGVLDA.
    ''' </summary>
    Private Sub CMDIMPDHIDXLS_Click(sender As System.Object, e As System.EventArgs) Handles CMDIMPDHIDXLS.Click
        Dim ARQDHID As String = VSXPROJ & "\DHID.XLS"
        TAB.SelectedTab = TAB3
        If System.IO.File.Exists(ARQDHID) = True Then
            ' Excel is driven by late binding, so this needs Excel installed; CreateObject throws
            ' otherwise.
            Dim EXCEL As Object = CreateObject("Excel.Application")
            Dim PLANILHA As Object = EXCEL.Workbooks.Open(ARQDHID).Worksheets(1)
            DGVHID.Rows.Clear()
            DGVLDA.Rows.Clear()
            NPHID = 0
            ' The loop tests the row after the last one read. With NPHID=0 it tests row 2,
            ' increments to 1 and reads row 2. It stops at the first row whose column A is blank.
            Do While CELULA(PLANILHA, NPHID + 2, 1) <> ""
                NPHID = NPHID + 1
                For J = 1 To 6
                    HID(J, NPHID) = CELULA(PLANILHA, NPHID + 1, J)
                Next
                PLDA(1, NPHID) = HID(1, NPHID)
                PLDA(2, NPHID) = CELULA(PLANILHA, NPHID + 1, 7)
                PLDA(3, NPHID) = CELULA(PLANILHA, NPHID + 1, 8)
                DGVHID.Rows.Add(HID(1, NPHID), HID(2, NPHID), HID(3, NPHID), HID(4, NPHID), HID(5, NPHID), HID(6, NPHID))
                DGVLDA.Rows.Add(PLDA(1, NPHID), PLDA(2, NPHID), PLDA(3, NPHID))
            Loop
            ' The DGVLDA rows come from the same sheet rows, so NPLDA matches NPHID.
            NPLDA = NPHID
            EXCEL.Quit()
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If
    End Sub

    ''' <summary>
    ''' Reads DCRZ.XLS through Excel: row 1 holds the heel angles in B-M (blank where unused), then one
    ''' row per displacement until column A is empty: the displacement, its KN values in B-M, Teta De
    ''' in N and Teta F in O.
    ''' </summary>
    Private Sub CMDIMPDCRZXLS_Click(sender As System.Object, e As System.EventArgs) Handles CMDIMPDCRZXLS.Click
        Dim ARQDCRZ As String = VSXPROJ & "\DCRZ.XLS"
        TAB.SelectedTab = TAB4
        If System.IO.File.Exists(ARQDCRZ) = True Then
            Dim EXCEL As Object = CreateObject("Excel.Application")
            Dim PLANILHA As Object = EXCEL.Workbooks.Open(ARQDCRZ).Worksheets(1)
            NAKN = 0
            ' The loop scans row 1 from column B and stops at the first blank or after 12 angles.
            ' Angles in B-F give NAKN=5.
            Do While NAKN < 12 AndAlso CELULA(PLANILHA, 1, NAKN + 2) <> ""
                NAKN = NAKN + 1
                ANGKN(NAKN) = CELULA(PLANILHA, 1, NAKN + 1)
            Loop
            For K = 1 To 12
                ' CELULA already trims, so headers match the text file import without a further
                ' Trim.
                DGVCRZ.Columns(K).HeaderCell.Value = IIf(K <= NAKN, ANGKN(K), "")
            Next
            DGVCRZ.Rows.Clear()
            NDKN = 0
            ' Same look-ahead as the DHID.XLS loop: row NDKN+2 is tested, then read as NDKN+1
            ' after the increment.
            Do While CELULA(PLANILHA, NDKN + 2, 1) <> ""
                NDKN = NDKN + 1
                DESLKN(NDKN) = CELULA(PLANILHA, NDKN + 1, 1)
                ' Columns 14 and 15 are N and O, and they go to grid columns 13 and 14.
                TETADE(NDKN) = CELULA(PLANILHA, NDKN + 1, 14)
                TETAF(NDKN) = CELULA(PLANILHA, NDKN + 1, 15)
                DGVCRZ.Rows.Add()
                DGVCRZ.Rows(NDKN - 1).Cells(0).Value = DESLKN(NDKN)
                For I = 1 To NAKN
                    KN(NDKN, I) = CELULA(PLANILHA, NDKN + 1, I + 1)
                    DGVCRZ.Rows(NDKN - 1).Cells(I).Value = KN(NDKN, I)
                Next
                DGVCRZ.Rows(NDKN - 1).Cells(13).Value = TETADE(NDKN)
                DGVCRZ.Rows(NDKN - 1).Cells(14).Value = TETAF(NDKN)
            Loop
            EXCEL.Quit()
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If
    End Sub

    ' A cell of the sheet as text, "" where it is empty.
    Private Function CELULA(ByVal PLANILHA As Object, ByVal LINHA As Integer, ByVal COLUNA As Integer) As String
        ' Convert.ToString returns "" for an empty cell, whose value is Nothing. InvariantCulture
        ' makes a numeric 2.5 read as "2.5" whatever the system's decimal separator. Trim turns an
        ' all-space cell into "", which also ends the row loops.
        Return Trim(Convert.ToString(PLANILHA.Cells(LINHA, COLUNA).Value, Globalization.CultureInfo.InvariantCulture))
    End Function
End Class
