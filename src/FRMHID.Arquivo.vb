' Loads, imports and saves the data shown on this form, using line-oriented text files under the
' folder held in VSXPROJ. SUBABRIRDADOS reads DADOS.HID block by block into text boxes and the
' grids DGVBAL, DGVESPL, DGVCONR, DGVCONV and DGVCONS, or fills defaults when the file is absent.
' CMDIMPDBAL_Click replaces the section, contour and DGVCONS grids from DBAL.HID, and CMDSALVAR
' writes DADOS.HID back from the controls. Reader and writer take lines in the same fixed order,
' so a line added or moved in one needs the same change in the other. The methods share form-level
' variables such as LINHA, STRX, XNB and the XESPB array, and VB file numbers 1 and 2, which must
' be closed before they can be opened again.
Imports System.IO

Partial Public Class FRMHID
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Reads DADOS.HID with LineInput, strictly in sequence, so every block depends on the lines
    ''' before it having the expected token counts. A missing line or a short line raises an
    ''' exception. The Finally still closes the file, but the exception passes to the caller and the
    ''' success message is skipped. When the file does not exist, the Else branch fills the same
    ''' controls with defaults, giving 11 empty sections.
    ''' </summary>
    Private Sub SUBABRIRDADOS()

        Dim TESTE As Boolean = False

        ' Same path that CMDSALVAR writes to. The full path is also shown in the window caption.
        ARQHID = VSXPROJ & "\DADOS.HID"
        Me.Text = ARQHID

        If File.Exists(ARQHID) Then

            ' File number 1 is also used by CMDSALVAR. The Finally below closes it, because
            ' opening number 1 again while it is still open would fail.
            FileOpen(1, ARQHID, OpenMode.Input)
            Try
                TAB.SelectedTab = TAB1

                '*****************************************************************************************
                LINHA1 = LineInput(1)
                ' TESTE is False here, so these echoes of each raw line are not shown. Setting it True
                ' shows each line as it is read.
                If TESTE = True Then MsgBox(LINHA1, vbOKOnly)

                ' The first line is column-based, not split on spaces: characters 1 to 10 are
                ' one-character flags, and up to 70 characters from column 11 are the description.
                ' Mid returns a shorter or empty string on a short line instead of failing. For
                ' example, "0120000000ABC" gives ISAIDA "0", IARQ "1", ILMB "2", the other flags
                ' "0" and DESCR "ABC".
                ISAIDA = Mid(LINHA1, 1, 1)
                IARQ = Mid(LINHA1, 2, 1)
                ILMB = Mid(LINHA1, 3, 1)
                ILING = Mid(LINHA1, 4, 1)
                IRELS = Mid(LINHA1, 5, 1)
                ICORRV = Mid(LINHA1, 6, 1)
                IRFL = Mid(LINHA1, 7, 1)
                IVOL = Mid(LINHA1, 8, 1)
                IDADOS = Mid(LINHA1, 9, 1)
                ITAB = Mid(LINHA1, 10, 1)
                DESCR = Mid(LINHA1, 11, 70)


                ' TXTB1 to TXTB10 are read back in this same order by CMDSALVAR to rebuild the ten
                ' flag columns.
                TXTB1.Text = ISAIDA
                TXTB2.Text = IARQ
                TXTB3.Text = ILMB
                TXTB4.Text = ILING
                TXTB5.Text = IRELS
                TXTB6.Text = ICORRV
                TXTB7.Text = IRFL
                TXTB8.Text = IVOL
                TXTB9.Text = IDADOS
                TXTB10.Text = ITAB
                TXTDESCR.Text = DESCR
                '*****************************************************************************************
                LINHA2 = LineInput(1)
                If TESTE = True Then MsgBox(LINHA2, vbOKOnly)
                ' RemoveEmptyEntries collapses the padding spaces between fields. The line must
                ' hold at least four tokens, or STRX(3) throws.
                STRX = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XLPP = STRX(0)
                XBOCA = STRX(1)
                XPONTA = STRX(2)
                XCALADO = STRX(3)

                TXTLPP.Text = XLPP
                TXTBOCA.Text = XBOCA
                TXTPONTAL.Text = XPONTA
                ' Only an exact "0.000" is hidden. Another spelling of zero, such as "0.00", is
                ' still shown.
                If XCALADO = "" Or XCALADO = "0.000" Then
                    TXTCALADO.Text = ""
                Else
                    TXTCALADO.Text = XCALADO
                End If

                '*****************************************************************************************

                LINHA3 = LineInput(1)
                If TESTE = True Then MsgBox(LINHA3, vbOKOnly)
                ' This line must hold at least seven tokens.
                STRX = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XLOA = STRX(0)
                XDENS = STRX(1)
                XESPQ = STRX(2)
                XESPCH = STRX(3)
                XDISTPR = STRX(4)
                XDISTSM = STRX(5)
                XPASSO = STRX(6)


                TXTLOA.Text = XLOA
                TXTDENS.Text = XDENS
                TXTESPQ.Text = XESPQ
                TXTESPCH.Text = XESPCH
                TXTDISTPR.Text = XDISTPR
                TXTDISTSM.Text = XDISTSM
                TXTPASSO.Text = XPASSO
                '*****************************************************************************************

                LINHA = LineInput(1)
                If TESTE = True Then MsgBox(LINHA, vbOKOnly)
                ' The header of the thickness runs holds the section count XNB, the number of run
                ' lines XNEB and XDISTOR. XNB and XNEB stay strings and are converted implicitly
                ' when they are used as loop bounds.
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XNB = STRX(0)
                XNEB = STRX(1)
                XDISTOR = STRX(2)

                TXTDISTOR.Text = XDISTOR

                ' Each run line holds a thickness and the last section number of that run, and it
                ' fills XESPB from KK up to that number. For example, runs "2.5 3" and "3.0 5"
                ' give XESPB(1..3) = 2.5 and XESPB(4..5) = 3.0. A run that ends before KK fills
                ' nothing. CMDSALVAR writes runs in this same form.
                KK = 1
                For K As Integer = 1 To XNEB

                    LINHA = LineInput(1)
                    STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                    XESP = STRX(0)
                    XBAL = STRX(1)

                    For KZ As Integer = KK To CInt(XBAL)
                        XESPB(KZ) = XESP
                    Next

                    KK = CInt(XBAL) + 1

                Next

                '*****************************************************************************************

                LINHA = LineInput(1)
                ' XNL is only kept in the form-level variable, and CMDSALVAR writes it back
                ' unchanged.
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XNL = STRX(0)
                XNEL = STRX(1)
                XDISTLB = STRX(2)

                TXTDISTLB.Text = XDISTLB


                ' The grid is cleared and gets one row per line. Rows are indexed K - 1 because
                ' grid rows start at 0.
                DGVESPL.Rows.Clear()

                For K As Integer = 1 To XNEL

                    LINHA = LineInput(1)
                    STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                    XESP = STRX(0)
                    XLDA = STRX(1)

                    DGVESPL.Rows.Add()

                    DGVESPL.Rows(K - 1).Cells(0).Value = XESP
                    DGVESPL.Rows(K - 1).Cells(1).Value = XLDA


                Next


                '*****************************************************************************************


                KK = 0
                DGVBAL.Rows.Clear()
                ' Each section takes three lines and two grid rows: a Z row and a Y row. KK counts
                ' grid rows, so section K ends up in rows 2K-2 and 2K-1, which is the layout
                ' CMDSALVAR relies on. Cells 0 to 5 are fixed, and point values start at cell 6.
                For K As Integer = 1 To XNB
                    LINHA1 = LineInput(1)
                    ' The first line of a section is column-based: IB in columns 1-2 and NB in
                    ' columns 4-8.
                    IB = Mid(LINHA1, 1, 2)
                    NB = Mid(LINHA1, 4, 5)

                    LINHA2 = LineInput(1)
                    STRX2 = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    ' The second line holds NPLD, IGB, and then NPLD Z values. With NPLD = 3, "3 1
                    ' a b c" gives BALZ(K, 1..3) = a, b, c in cells 6 to 8.
                    NPLD = STRX2(0)
                    IGB = STRX2(1)

                    LINHA3 = LineInput(1)
                    STRX3 = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                    DGVBAL.Rows.Add()
                    DGVBAL.Rows(KK).Cells(0).Value = IB
                    DGVBAL.Rows(KK).Cells(1).Value = NB
                    ' The thickness comes from the runs read earlier, not from this section's own
                    ' lines.
                    DGVBAL.Rows(KK).Cells(2).Value = XESPB(K)
                    DGVBAL.Rows(KK).Cells(3).Value = IGB
                    DGVBAL.Rows(KK).Cells(4).Value = NPLD
                    DGVBAL.Rows(KK).Cells(5).Value = "Z"
                    For XK As Integer = 1 To CInt(NPLD)
                        BALZ(K, XK) = STRX2(XK + 1)
                        DGVBAL.Rows(KK).Cells(XK + 5).Value = BALZ(K, XK)
                    Next
                    KK = KK + 1

                    DGVBAL.Rows.Add()
                    DGVBAL.Rows(KK).Cells(0).Value = IB
                    DGVBAL.Rows(KK).Cells(5).Value = "Y"
                    For XK As Integer = 1 To CInt(NPLD)
                        ' The Y line holds only values, so its tokens start at index 0, while the
                        ' Z values start at index 2.
                        BALY(K, XK) = STRX3(XK - 1)
                        DGVBAL.Rows(KK).Cells(XK + 5).Value = BALY(K, XK)
                    Next
                    KK = KK + 1

                Next

                '*****************************************************************************************

                DGVCONR.Rows.Clear()
                ' The first line read here is discarded. It matches the empty line that CMDSALVAR
                ' writes before each contour block.
                LINHA = LineInput(1)
                LINHA1 = LineInput(1)
                LINHA2 = LineInput(1)
                LINHA3 = LineInput(1)
                STRX1 = LINHA1.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX2 = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX3 = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                ' Only the Z line starts with the point count and IGCR, and only grid row 0 gets
                ' them. The X and Y lines hold only values, placed from cell 3 onward.
                NPCR = STRX1(0)
                IGCR = STRX1(1)

                DGVCONR.Rows.Add()
                DGVCONR.Rows(0).Cells(0).Value = NPCR
                DGVCONR.Rows(0).Cells(1).Value = IGCR
                DGVCONR.Rows(0).Cells(2).Value = "Z"

                DGVCONR.Rows.Add()
                DGVCONR.Rows(1).Cells(2).Value = "X"

                DGVCONR.Rows.Add()
                DGVCONR.Rows(2).Cells(2).Value = "Y"

                For K As Integer = 1 To CInt(NPCR)
                    XCRZ(K) = STRX1(K + 1)
                    DGVCONR.Rows(0).Cells(K + 2).Value = XCRZ(K)
                    XCRX(K) = STRX2(K - 1)
                    DGVCONR.Rows(1).Cells(K + 2).Value = XCRX(K)
                    XCRY(K) = STRX3(K - 1)
                    DGVCONR.Rows(2).Cells(K + 2).Value = XCRY(K)
                Next

                '*****************************************************************************************

                DGVCONV.Rows.Clear()
                ' Same layout as the DGVCONR block: a discarded line, then a Z line with count and
                ' IGCV first, then the X and Y lines.
                LINHA = LineInput(1)
                LINHA1 = LineInput(1)
                LINHA2 = LineInput(1)
                LINHA3 = LineInput(1)
                STRX1 = LINHA1.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX2 = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX3 = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                NPCV = STRX1(0)
                IGCV = STRX1(1)

                DGVCONV.Rows.Add()
                DGVCONV.Rows(0).Cells(0).Value = NPCV
                DGVCONV.Rows(0).Cells(1).Value = IGCV
                DGVCONV.Rows(0).Cells(2).Value = "Z"

                DGVCONV.Rows.Add()
                DGVCONV.Rows(1).Cells(2).Value = "X"

                DGVCONV.Rows.Add()
                DGVCONV.Rows(2).Cells(2).Value = "Y"

                For K As Integer = 1 To CInt(NPCV)
                    XCVZ(K) = STRX1(K + 1)
                    DGVCONV.Rows(0).Cells(K + 2).Value = XCVZ(K)
                    XCVX(K) = STRX2(K - 1)
                    DGVCONV.Rows(1).Cells(K + 2).Value = XCVX(K)
                    XCVY(K) = STRX3(K - 1)
                    DGVCONV.Rows(2).Cells(K + 2).Value = XCVY(K)
                Next

                '*****************************************************************************************


                DGVCONS.Rows.Clear()
                ' The first of these two lines is the empty separator line and is discarded. The
                ' second must hold at least XNB tokens, one per section, placed in the single row.
                LINHA = LineInput(1)
                LINHA = LineInput(1)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                DGVCONS.Rows.Add()
                For K As Integer = 1 To XNB
                    XCSZ(K) = STRX(K - 1)
                    DGVCONS.Rows(0).Cells(K - 1).Value = XCSZ(K)
                Next


            Finally
                ' The file is closed even when parsing throws, so a later open or save of number 1
                ' can proceed.
                FileClose(1)
            End Try
            MsgBox("ARQUIVO ABERTO COM SUCESSO!")
        Else
            TAB.SelectedTab = TAB1
            ' Default flags: ISAIDA "0", IARQ "1", ILMB "2", the rest "0". DESCR becomes empty
            ' because column 11 is past the end of the string.
            LINHA1 = "0120000000"
            ISAIDA = Mid(LINHA1, 1, 1)
            IARQ = Mid(LINHA1, 2, 1)
            ILMB = Mid(LINHA1, 3, 1)
            ILING = Mid(LINHA1, 4, 1)
            IRELS = Mid(LINHA1, 5, 1)
            ICORRV = Mid(LINHA1, 6, 1)
            IRFL = Mid(LINHA1, 7, 1)
            IVOL = Mid(LINHA1, 8, 1)
            IDADOS = Mid(LINHA1, 9, 1)
            ITAB = Mid(LINHA1, 10, 1)
            DESCR = Mid(LINHA1, 11, 70)


            TXTB1.Text = ISAIDA
            TXTB2.Text = IARQ
            TXTB3.Text = ILMB
            TXTB4.Text = ILING
            TXTB5.Text = IRELS
            TXTB6.Text = ICORRV
            TXTB7.Text = IRFL
            TXTB8.Text = IVOL
            TXTB9.Text = IDADOS
            TXTB10.Text = ITAB
            TXTDESCR.Text = DESCR

            '*****************************************************************************************

            LINHA2 = ""
            XLPP = ""
            XBOCA = ""
            XPONTA = ""
            XCALADO = ""
            TXTLPP.Text = ""
            TXTBOCA.Text = ""
            TXTPONTAL.Text = ""
            TXTCALADO.Text = ""

            '*****************************************************************************************

            LINHA3 = ""
            XLOA = ""
            XDENS = "1.025"
            XESPQ = "0.00"
            XESPCH = "0.00"
            XDISTPR = "0.000"
            XDISTSM = "0.000"
            XPASSO = "0.01"

            TXTLOA.Text = XLOA
            TXTDENS.Text = XDENS
            TXTESPQ.Text = XESPQ
            TXTESPCH.Text = XESPCH
            TXTDISTPR.Text = XDISTPR
            TXTDISTSM.Text = XDISTSM
            TXTPASSO.Text = XPASSO

            '*****************************************************************************************

            LINHA = ""
            ' A new project starts with 11 sections and no thickness run lines.
            XNB = "11"
            XNEB = "0"
            XDISTOR = "0.000"
            TXTDISTOR.Text = XDISTOR

            '*****************************************************************************************

            LINHA = ""
            XNL = "0"
            XNEL = "0"
            XDISTLB = "0.000"
            TXTDISTLB.Text = XDISTLB

            '*****************************************************************************************

            KK = 0
            DGVBAL.Rows.Clear()
            ' Builds the same two-rows-per-section layout as the loaded case. IB is zero-padded
            ' ("01" to "11"), NB runs from "0" to "10", and NPLD "00" adds no value cells.
            For K As Integer = 1 To XNB

                IB = CStr(K)
                If K < 10 Then IB = "0" & IB
                NB = CStr(K - 1)
                NPLD = "00"
                IGB = "1"
                XESPB(K) = "0.0000"

                DGVBAL.Rows.Add()
                DGVBAL.Rows(KK).Cells(0).Value = IB
                DGVBAL.Rows(KK).Cells(1).Value = NB
                DGVBAL.Rows(KK).Cells(2).Value = XESPB(K)
                DGVBAL.Rows(KK).Cells(3).Value = IGB
                DGVBAL.Rows(KK).Cells(4).Value = NPLD
                DGVBAL.Rows(KK).Cells(5).Value = "Z"
                KK = KK + 1

                DGVBAL.Rows.Add()
                DGVBAL.Rows(KK).Cells(0).Value = IB
                DGVBAL.Rows(KK).Cells(5).Value = "Y"
                KK = KK + 1

            Next

            '*****************************************************************************************


            DGVCONR.Rows.Clear()
            ' Unlike the loaded case, all three rows carry the count and IGCR here. CMDSALVAR
            ' reads the count only from row 0.
            NPCR = "00"
            IGCR = "0"

            DGVCONR.Rows.Add()    'UMA LINHA vazia
            DGVCONR.Rows(0).Cells(0).Value = NPCR
            DGVCONR.Rows(0).Cells(1).Value = IGCR
            DGVCONR.Rows(0).Cells(2).Value = "Z"

            DGVCONR.Rows.Add()    'UMA LINHA vazia
            DGVCONR.Rows(1).Cells(0).Value = NPCR
            DGVCONR.Rows(1).Cells(1).Value = IGCR
            DGVCONR.Rows(1).Cells(2).Value = "X"

            DGVCONR.Rows.Add()    'UMA LINHA vazia
            DGVCONR.Rows(2).Cells(0).Value = NPCR
            DGVCONR.Rows(2).Cells(1).Value = IGCR
            DGVCONR.Rows(2).Cells(2).Value = "Y"

            '*****************************************************************************************

            DGVCONV.Rows.Clear()
            NPCV = "00"
            IGCV = "0"

            DGVCONV.Rows.Add()    'UMA LINHA vazia
            DGVCONV.Rows(0).Cells(0).Value = NPCV
            DGVCONV.Rows(0).Cells(1).Value = IGCV
            DGVCONV.Rows(0).Cells(2).Value = "Z"

            DGVCONV.Rows.Add()    'UMA LINHA vazia
            DGVCONV.Rows(1).Cells(0).Value = NPCV
            DGVCONV.Rows(1).Cells(1).Value = IGCV
            DGVCONV.Rows(1).Cells(2).Value = "X"

            DGVCONV.Rows.Add()    'UMA LINHA vazia
            DGVCONV.Rows(2).Cells(0).Value = NPCV
            DGVCONV.Rows(2).Cells(1).Value = IGCV
            DGVCONV.Rows(2).Cells(2).Value = "Y"

            '*****************************************************************************************

            DGVCONS.Rows.Clear()

            DGVCONS.Rows.Add()
            For K As Integer = 1 To XNB
                ' One cell per default section, each holding a zero value with leading spaces.
                XCSZ(K) = "   0.000"
                DGVCONS.Rows(0).Cells(K - 1).Value = XCSZ(K)
            Next

            MsgBox("ARQUIVO NOVO, CRIADO COM SUCESSO!")

        End If

    End Sub


    ''' <summary>
    ''' Imports DBAL.HID into the section, contour and DGVCONS grids, and into XESPB. The text boxes
    ''' and DGVESPL are left as they are. The section block always reads 30 groups of three lines,
    ''' whatever XNB is. Only groups up to XNB reach the grid, so the file must still contain all 30
    ''' groups before the contour lines.
    ''' </summary>
    Private Sub CMDIMPDBAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDIMPDBAL.Click
        Dim ARQBAL As String
        Dim K1 As Integer
        Dim K2 As Integer
        ' Declared locally, so the reads below do not change the form-level variables with the
        ' same names that SUBABRIRDADOS fills.
        Dim IB As String
        Dim NB As String
        Dim NPLD As String
        Dim IGB As String

        ' VB array bounds are inclusive, so these hold 30 sections of up to 21 values each,
        ' indexed from 1.
        Dim ESPF(30, 21) As String
        Dim ESPP(30, 21) As String

        ARQBAL = VSXPROJ & "\DBAL.HID"
        TAB.SelectedTab = TAB3
        '****************************************************************************************
        If File.Exists(ARQBAL) Then

            ' Uses file number 2, opened read-only and shared, so it does not clash with number 1
            ' used for DADOS.HID.
            FileOpen(2, ARQBAL, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
            Try

                LINHA = LineInput(2)
                ' XNB is taken from the first two characters only. For example, " 8" becomes 8
                ' through CInt.
                XNB = Mid(LINHA, 1, 2)

                DGVBAL.Rows.Clear()
                ' This local KK counts sections, not grid rows, and it hides the KK used by
                ' SUBABRIRDADOS.
                Dim KK As Integer = 1
                Do

                    LINHA1 = LineInput(2)
                    IB = Mid(LINHA1, 1, 2)
                    NB = Mid(LINHA1, 4, 5)
                    ' Here each section carries its own thickness in columns 9-16, instead of the
                    ' thickness runs used in DADOS.HID. The value is stored for all 30 groups,
                    ' including those past XNB.
                    XESPB(KK) = Trim(Mid(LINHA1, 9, 8))

                    LINHA2 = LineInput(2)
                    ' NPLD and IGB are taken by column position (1-2 and 4-5), not by splitting on
                    ' spaces.
                    NPLD = Mid(LINHA2, 1, 2)
                    IGB = Mid(LINHA2, 4, 2)

                    LINHA3 = LineInput(2)

                    If KK <= CInt(XNB) Then

                        ' K1 and K2 are the 1-based row numbers of the section's Z and Y rows. KK
                        ' = 3 gives rows 5 and 6, which are grid indexes 4 and 5. This matches
                        ' because the grid was cleared and each kept section adds exactly two
                        ' rows.
                        K1 = KK * 2 - 1
                        K2 = KK * 2 - 0

                        DGVBAL.Rows.Add()
                        DGVBAL.Rows(K1 - 1).Cells(0).Value = IB
                        DGVBAL.Rows(K1 - 1).Cells(1).Value = NB
                        DGVBAL.Rows(K1 - 1).Cells(2).Value = XESPB(KK)
                        DGVBAL.Rows(K1 - 1).Cells(3).Value = IGB
                        DGVBAL.Rows(K1 - 1).Cells(4).Value = NPLD
                        DGVBAL.Rows(K1 - 1).Cells(5).Value = "Z"

                        DGVBAL.Rows.Add()
                        DGVBAL.Rows(K2 - 1).Cells(0).Value = IB
                        DGVBAL.Rows(K2 - 1).Cells(5).Value = "Y"

                        For I As Integer = 1 To CInt(NPLD)
                            ESPF(KK, I) = Trim(Mid(LINHA2, (I + 1) * 8 - 7, 8)) 'ESPESSURA BORDO
                            ESPP(KK, I) = Trim(Mid(LINHA3, (I + 1) * 8 - 7, 8)) 'ESPESSURA PLANO
                            DGVBAL.Rows(K1 - 1).Cells(I + 5).Value = ESPF(KK, I)
                            DGVBAL.Rows(K2 - 1).Cells(I + 5).Value = ESPP(KK, I)
                        Next I

                    End If

                    KK = KK + 1

                Loop Until (KK > 30)

                '******************************************************************************************

                DGVCONR.Rows.Clear()
                ' Unlike DADOS.HID, no separator line is read before the contour blocks, so the Z
                ' line follows the last section group directly.
                LINHA1 = LineInput(2)
                LINHA2 = LineInput(2)
                LINHA3 = LineInput(2)
                STRX1 = LINHA1.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX2 = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX3 = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                NPCR = STRX1(0)
                IGCR = STRX1(1)

                DGVCONR.Rows.Add()
                DGVCONR.Rows(0).Cells(0).Value = NPCR
                DGVCONR.Rows(0).Cells(1).Value = IGCR
                DGVCONR.Rows(0).Cells(2).Value = "Z"

                DGVCONR.Rows.Add()
                DGVCONR.Rows(1).Cells(2).Value = "X"

                DGVCONR.Rows.Add()
                DGVCONR.Rows(2).Cells(2).Value = "Y"

                For K As Integer = 1 To CInt(NPCR)
                    XCRZ(K) = STRX1(K + 1)
                    DGVCONR.Rows(0).Cells(K + 2).Value = XCRZ(K)
                    XCRX(K) = STRX2(K - 1)
                    DGVCONR.Rows(1).Cells(K + 2).Value = XCRX(K)
                    XCRY(K) = STRX3(K - 1)
                    DGVCONR.Rows(2).Cells(K + 2).Value = XCRY(K)
                Next

                '*****************************************************************************************

                DGVCONV.Rows.Clear()
                LINHA1 = LineInput(2)
                LINHA2 = LineInput(2)
                LINHA3 = LineInput(2)
                STRX1 = LINHA1.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX2 = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                STRX3 = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                NPCV = STRX1(0)
                IGCV = STRX1(1)

                DGVCONV.Rows.Add()
                DGVCONV.Rows(0).Cells(0).Value = NPCV
                DGVCONV.Rows(0).Cells(1).Value = IGCV
                DGVCONV.Rows(0).Cells(2).Value = "Z"

                DGVCONV.Rows.Add()
                DGVCONV.Rows(1).Cells(2).Value = "X"

                DGVCONV.Rows.Add()
                DGVCONV.Rows(2).Cells(2).Value = "Y"

                For K As Integer = 1 To CInt(NPCV)
                    XCVZ(K) = STRX1(K + 1)
                    DGVCONV.Rows(0).Cells(K + 2).Value = XCVZ(K)
                    XCVX(K) = STRX2(K - 1)
                    DGVCONV.Rows(1).Cells(K + 2).Value = XCVX(K)
                    XCVY(K) = STRX3(K - 1)
                    DGVCONV.Rows(2).Cells(K + 2).Value = XCVY(K)
                Next

                '*****************************************************************************************

                DGVCONS.Rows.Clear()
                ' A single line with at least XNB tokens, again with no separator before it.
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

                DGVCONS.Rows.Add()
                For K As Integer = 1 To XNB
                    XCSZ(K) = STRX(K - 1)
                    DGVCONS.Rows(0).Cells(K - 1).Value = XCSZ(K)
                Next
                '******************************************************************************************

            Finally
                FileClose(2)
            End Try
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")

        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")

        End If
    End Sub

    ''' <summary>
    ''' The button only delegates, so CMDSALVAR can also be called from other code.
    ''' </summary>
    Private Sub BTSALVAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTSALVAR.Click

        CMDSALVAR()

    End Sub

    Private Sub BTVDA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTVDA.Click
        ' The path is built from the application's startup folder, not from VSXPROJ.
        ABRIRARQ(Application.StartupPath & "\VDAHID.WMV")
    End Sub

    ''' <summary>
    ''' Writes VSXPROJ\DADOS.HID from the form, in the order and columns that SUBABRIRDADOS reads.
    ''' </summary>
    Private Sub CMDSALVAR()

        ' Collects one output line per run of equal thickness. Its count is written in the header
        ' line before the lines themselves.
        Dim RUNS As New List(Of String)

        ARQHID = VSXPROJ & "\DADOS.HID"
        ' OpenMode.Output replaces any existing DADOS.HID. It shares file number 1 with
        ' SUBABRIRDADOS.
        FileOpen(1, ARQHID, OpenMode.Output)

        LINHA1 = ""
        ' Each box adds exactly one character: an empty box adds a space and longer text keeps
        ' only its first character. This keeps the description starting at column 11, where the
        ' reader's Mid expects it.
        For Each TB As TextBox In New TextBox() {TXTB1, TXTB2, TXTB3, TXTB4, TXTB5, TXTB6, TXTB7, TXTB8, TXTB9, TXTB10}
            LINHA1 = LINHA1 & Mid(TB.Text & " ", 1, 1)
        Next
        PrintLine(1, LINHA1 & TXTDESCR.Text)
        ' The reader splits this line and the next on spaces, so each field written here must come
        ' out separated from its neighbours and hold no spaces inside.
        PrintLine(1, CAMPO(TXTLPP.Text) & CAMPO(TXTBOCA.Text) & CAMPO(TXTPONTAL.Text) & CAMPO(TXTCALADO.Text))
        PrintLine(1, CAMPO(TXTLOA.Text) & CAMPO(TXTDENS.Text) & CAMPO(TXTESPQ.Text) & CAMPO(TXTESPCH.Text) & _
                     CAMPO(TXTDISTPR.Text) & CAMPO(TXTDISTSM.Text) & CAMPO(TXTPASSO.Text))

        '*****************************************************************************************
        ' Sections: a Z row and a Y row each in DGVBAL. The thickness column gives the runs: a line
        ' per run of equal thickness, with the last section of that run.
        XNB = CStr(DGVBAL.Rows.Cast(Of DataGridViewRow).Count(Function(ROW) CStr(ROW.Cells(5).Value) = "Z"))
        ' Thicknesses are read from the Z rows only (row 2K-2), so the grid must keep its Z/Y
        ' pairs in order. For example, thicknesses 2.5, 2.5 and 3.0 add (2.5, 2) when K = 3
        ' differs from the value before it, then (3.0, 3) as the last section. That is exactly the
        ' run form SUBABRIRDADOS expands.
        For K As Integer = 1 To CInt(XNB)
            XESPB(K) = Trim(DGVBAL.Rows(2 * K - 2).Cells(2).Value)
            If K > 1 AndAlso XESPB(K) <> XESPB(K - 1) Then RUNS.Add(CAMPO(XESPB(K - 1)) & CAMPO(K - 1))
            If K = CInt(XNB) Then RUNS.Add(CAMPO(XESPB(K)) & CAMPO(K))
        Next
        ' The header holds the section count, the number of run lines and TXTDISTOR, in the order
        ' the reader splits them.
        PrintLine(1, CAMPO(XNB) & CAMPO(RUNS.Count) & CAMPO(TXTDISTOR.Text))
        ' The form-level LINHA is used as the loop variable, so it holds the last run line
        ' afterwards.
        For Each LINHA In RUNS
            PrintLine(1, LINHA)
        Next

        '*****************************************************************************************
        XNEL = CStr(NLINHAS(DGVESPL))
        ' XNL is the value kept from the last load or from the default, not taken from any
        ' control.
        PrintLine(1, CAMPO(XNL) & CAMPO(XNEL) & CAMPO(TXTDISTLB.Text))
        For K As Integer = 1 To CInt(XNEL)
            PrintLine(1, CAMPO(DGVESPL.Rows(K - 1).Cells(0).Value) & CAMPO(DGVESPL.Rows(K - 1).Cells(1).Value))
        Next

        '*****************************************************************************************
        ' Three lines per section: id and NB in columns 1-2 and 4-8, NPLD IGB and the Z values, the
        ' Y values.
        For K As Integer = 1 To CInt(XNB)
            With DGVBAL.Rows(2 * K - 2)
                ' LSet pads or cuts IB to 2 characters and PadLeft right-aligns NB in 5, giving
                ' columns 1-2 and 4-8 as the reader's Mid expects. For example, IB "01" and NB
                ' "10" give "01    10".
                PrintLine(1, LSet(Trim(.Cells(0).Value), 2) & " " & Trim(.Cells(1).Value).PadLeft(5))
                NPLD = Trim(.Cells(4).Value)
                ' The Z line starts with NPLD and IGB, so its values begin at token 2 on reading.
                ' The Y line gets only values, taken from the paired row 2K-1.
                LINHA2 = CAMPO(NPLD) & CAMPO(.Cells(3).Value)
                LINHA3 = ""
                For XK As Integer = 1 To CInt(NPLD)
                    LINHA2 = LINHA2 & CAMPO(.Cells(XK + 5).Value)
                    LINHA3 = LINHA3 & CAMPO(DGVBAL.Rows(2 * K - 1).Cells(XK + 5).Value)
                Next
            End With
            PrintLine(1, LINHA2)
            PrintLine(1, LINHA3)
        Next

        '*****************************************************************************************
        ' The two contour blocks: a leading line that the reader skips, then the Z line (the point
        ' count and IGC first), the X line and the Y line.
        For Each DGV As DataGridView In New DataGridView() {DGVCONR, DGVCONV}
            ' The point count is taken only from row 0, cell 0, and it also bounds the X and Y
            ' values taken from rows 1 and 2.
            LINHA1 = CAMPO(DGV.Rows(0).Cells(0).Value) & CAMPO(DGV.Rows(0).Cells(1).Value)
            LINHA2 = ""
            LINHA3 = ""
            For K As Integer = 1 To CInt(Trim(DGV.Rows(0).Cells(0).Value))
                LINHA1 = LINHA1 & CAMPO(DGV.Rows(0).Cells(K + 2).Value)
                LINHA2 = LINHA2 & CAMPO(DGV.Rows(1).Cells(K + 2).Value)
                LINHA3 = LINHA3 & CAMPO(DGV.Rows(2).Cells(K + 2).Value)
            Next
            ' An empty line before each block. SUBABRIRDADOS reads and discards it.
            PrintLine(1)
            PrintLine(1, LINHA1)
            PrintLine(1, LINHA2)
            PrintLine(1, LINHA3)
        Next

        '*****************************************************************************************
        PrintLine(1)
        LINHA = ""
        For K As Integer = 1 To CInt(XNB)
            LINHA = LINHA & CAMPO(DGVCONS.Rows(0).Cells(K - 1).Value)
        Next
        PrintLine(1, LINHA)

        ' The file is closed only when every write above succeeds. The message comes after the
        ' close.
        FileClose(1)
        MsgBox("ARQUIVO SALVO COM SUCESSO!")

    End Sub

End Class
