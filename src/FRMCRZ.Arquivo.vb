' Loads, imports and saves a fixed-order text data file and shows its contents in the form's text
' boxes and grids. SUBABRIRDADOS runs from CRZ_Load and reads VSXPROJ\DADOS.CRZ. If that file is
' absent, it fills the form with default flags and blanks instead. CMDIMPDHID_Click reads
' VSXPROJ\DHID.CRZ, which has the same layout, and CMDSALVAR writes DADOS.CRZ back line by line in
' the order the readers expect. The readers keep each parsed value both in the fields below and in
' arrays declared elsewhere (XXX, XZ, XZC, XANG, BALZ, BALY, XSUPC), and they also show it on
' screen; the writer takes its values only from the controls. The count on the fourth line, XNB,
' sets the length of the X list and of the SUPC list, and also the number of two-line sections
' between them.
Partial Public Class FRMCRZ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the data file, set by SUBABRIRDADOS and CMDSALVAR and shown as the form title after
    ''' loading; the import handler declares its own local of the same name, so it leaves this field
    ''' and the title unchanged.
    ''' </summary>
    Private ARQCRZ As String
    Private LINHA As String
    ''' <summary>
    ''' Next DGVBAL row to fill while reading sections; it advances by two per section, so section M
    ''' occupies rows 2M-2 and 2M-1.
    ''' </summary>
    Private KK As Integer
    Private LINHA1 As String
    Private LINHA2 As String
    Private LINHA3 As String
    ''' <summary>
    ''' Tokens of the line being parsed, reused for every space-separated line; STRX1 and STRX2 hold
    ''' the two lines of one section.
    ''' </summary>
    Private STRX() As String
    Private STRX1() As String
    Private STRX2() As String
    ''' <summary>
    ''' Single-character flags taken from columns 1 to 8 and 10 of the header line, shown in TXTB1
    ''' to TXTB8 and TXTB10.
    ''' </summary>
    Private ISAIDA As String
    Private IARQ As String
    Private ILMB As String
    Private ILING As String
    Private IRELS As String
    Private ICORRV As String
    Private IESC As String
    Private ICALC As String
    Private ITAB As String
    Private DESCR As String
    Private XLPP As String
    Private XBOCA As String
    Private XPONTA As String
    Private XCALADO As String
    Private XDENS As String
    Private XDESLI As String
    Private XDESLF As String
    Private XPASSOT As String
    Private XPASSOD As String
    ''' <summary>
    ''' Counts from the fourth line, kept as text and converted with CInt where they bound a loop:
    ''' XNB for the X list, the sections and SUPC, XNL for Z, XNLC for ZC, XNA for the angles.
    ''' </summary>
    Private XNB As String
    Private XNL As String
    Private XNLC As String
    Private XNA As String
    Private NB As String
    Private IB As String
    Private IGB As String
    ''' <summary>
    ''' Number of value pairs in the current section; it comes from the first token of the section's
    ''' first line.
    ''' </summary>
    Private NPLD As String
    Private YCOOR1 As String
    Private ZCOOR1 As String
    Private YCOOR2 As String
    Private ZCOOR2 As String

    Friend WithEvents TAB3 As System.Windows.Forms.TabPage
    Friend WithEvents DGVBAL As System.Windows.Forms.DataGridView
    Friend WithEvents TXTB8 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB6 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB4 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB3 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB2 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB1 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB5 As System.Windows.Forms.TextBox
    Friend WithEvents TAB1 As System.Windows.Forms.TabPage
    Friend WithEvents TAB As System.Windows.Forms.TabControl
    Friend WithEvents TXTNLC As System.Windows.Forms.TextBox
    Friend WithEvents TXTNL As System.Windows.Forms.TextBox
    Friend WithEvents TXTNB As System.Windows.Forms.TextBox
    Friend WithEvents TXTCALADO As System.Windows.Forms.TextBox
    Friend WithEvents TXTPONTAL As System.Windows.Forms.TextBox
    Friend WithEvents TXTBOCA As System.Windows.Forms.TextBox
    Friend WithEvents TXTLPP As System.Windows.Forms.TextBox
    Friend WithEvents TXTPASSOD As System.Windows.Forms.TextBox
    Friend WithEvents TXTPASSOT As System.Windows.Forms.TextBox
    Friend WithEvents TXTDESLF As System.Windows.Forms.TextBox
    Friend WithEvents TXTDESLI As System.Windows.Forms.TextBox
    Friend WithEvents TXTDESCR As System.Windows.Forms.TextBox
    Friend WithEvents TXTB7 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB10 As System.Windows.Forms.TextBox
    Friend WithEvents TXTDENS As System.Windows.Forms.TextBox
    Friend WithEvents TXTNA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These grids hold one row each, one cell per list entry, so each needs at least as many
    ''' columns as its count.
    ''' </summary>
    Friend WithEvents DGVX As System.Windows.Forms.DataGridView
    Friend WithEvents DGVZ As System.Windows.Forms.DataGridView
    Friend WithEvents DGVZC As System.Windows.Forms.DataGridView
    Friend WithEvents DGVANG As System.Windows.Forms.DataGridView
    Friend WithEvents DGVSUPC As System.Windows.Forms.DataGridView
    Friend WithEvents TXTZCOOR1 As System.Windows.Forms.TextBox
    Friend WithEvents TXTYCOOR1 As System.Windows.Forms.TextBox
    Friend WithEvents TXTZCOOR2 As System.Windows.Forms.TextBox
    Friend WithEvents TXTYCOOR2 As System.Windows.Forms.TextBox

#Region "ARQUIVO CRZ"
    ''' <summary>
    ''' Reads DADOS.CRZ top to bottom, so each value depends on reading exactly the preceding lines.
    ''' A line with fewer tokens than its count, or a count that CInt cannot convert, raises an
    ''' exception. In that case the form keeps what was filled so far and no success message
    ''' appears.
    ''' </summary>
    Private Sub SUBABRIRDADOS()
        ' Kept False; setting it to True echoes the first five lines in message boxes while
        ' reading.
        Dim TESTE As Boolean = False
        ARQCRZ = VSXPROJ & "\DADOS.CRZ"
        Me.Text = ARQCRZ
        If (System.IO.File.Exists(ARQCRZ) = True) Then
            FileOpen(1, ARQCRZ, OpenMode.Input)
            ' The Finally closes file 1 even when parsing throws, so a later save can reopen file
            ' number 1.
            Try
                TAB.SelectedTab = TAB1
                LINHA1 = LineInput(1)
                If TESTE = True Then MsgBox(LINHA1)
                ' The header line is read by fixed position rather than by splitting, so the flags
                ' must sit in exact columns and the description may contain spaces.
                ISAIDA = Mid(LINHA1, 1, 1)
                IARQ = Mid(LINHA1, 2, 1)
                ILMB = Mid(LINHA1, 3, 1)
                ILING = Mid(LINHA1, 4, 1)
                IRELS = Mid(LINHA1, 5, 1)
                ICORRV = Mid(LINHA1, 6, 1)
                IESC = Mid(LINHA1, 7, 1)
                ICALC = Mid(LINHA1, 8, 1)
                ' Column 9 is skipped; CMDSALVAR writes a space there.
                ITAB = Mid(LINHA1, 10, 1)
                ' Mid returns whatever exists up to 70 characters, so a short or missing
                ' description yields a shorter or empty string rather than an error.
                DESCR = Mid(LINHA1, 11, 70)
                TXTB1.Text = ISAIDA
                TXTB2.Text = IARQ
                TXTB3.Text = ILMB
                TXTB4.Text = ILING
                TXTB5.Text = IRELS
                TXTB6.Text = ICORRV
                TXTB7.Text = IESC
                TXTB8.Text = ICALC
                TXTB10.Text = ITAB
                TXTDESCR.Text = DESCR
                LINHA2 = LineInput(1)
                If TESTE = True Then MsgBox(LINHA2)
                ' RemoveEmptyEntries lets any run of spaces separate fields; a line with fewer
                ' than five tokens throws IndexOutOfRangeException on STRX.
                STRX = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XLPP = STRX(0)
                XBOCA = STRX(1)
                XPONTA = STRX(2)
                XCALADO = STRX(3)
                XDENS = STRX(4)
                TXTLPP.Text = XLPP
                TXTBOCA.Text = XBOCA
                TXTPONTAL.Text = XPONTA
                TXTCALADO.Text = XCALADO
                TXTDENS.Text = XDENS
                LINHA3 = LineInput(1)
                If TESTE = True Then MsgBox(LINHA3)
                STRX = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XDESLI = STRX(0)
                XDESLF = STRX(1)
                XPASSOT = STRX(2)
                XPASSOD = STRX(3)
                TXTDESLI.Text = XDESLI
                TXTDESLF.Text = XDESLF
                TXTPASSOT.Text = XPASSOT
                TXTPASSOD.Text = XPASSOD
                LINHA = LineInput(1)
                If TESTE = True Then MsgBox(LINHA)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XNB = STRX(0)
                XNL = STRX(1)
                XNLC = STRX(2)
                XNA = STRX(3)
                TXTNB.Text = XNB
                TXTNL.Text = XNL
                TXTNLC.Text = XNLC
                TXTNA.Text = XNA
                ' Each list grid is cleared and given a single row, and that row is always index 0
                ' for the cells filled below.
                DGVX.Rows.Clear()
                LINHA = LineInput(1)
                If TESTE = True Then MsgBox(LINHA)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVX.Rows.Add()
                ' Arrays are filled from index 1 while tokens start at 0, so token I-1 lands in
                ' XXX(I) and grid column I-1; for example, with XNB = 3, tokens 0..2 go to
                ' XXX(1..3) and columns 0..2.
                For I As Integer = 1 To CInt(XNB)
                    XXX(I) = STRX(I - 1)
                    DGVX.Rows(0).Cells(I - 1).Value = XXX(I)
                Next
                DGVZ.Rows.Clear()
                LINHA = LineInput(1)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVZ.Rows.Add()
                For I As Integer = 1 To CInt(XNL)
                    XZ(I) = STRX(I - 1)
                    DGVZ.Rows(0).Cells(I - 1).Value = XZ(I)
                Next
                DGVZC.Rows.Clear()
                LINHA = LineInput(1)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVZC.Rows.Add()
                For I As Integer = 1 To CInt(XNLC)
                    XZC(I) = STRX(I - 1)
                    DGVZC.Rows(0).Cells(I - 1).Value = XZC(I)
                Next
                DGVANG.Rows.Clear()
                LINHA = LineInput(1)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVANG.Rows.Add()
                For I As Integer = 1 To CInt(XNA)
                    XANG(I) = STRX(I - 1)
                    DGVANG.Rows(0).Cells(I - 1).Value = XANG(I)
                Next
                '---------------------------------------------------------
                KK = 0
                ' The grid is cleared once before the loop, so rows are added only in pairs and KK
                ' always equals the row just added.
                DGVBAL.Rows.Clear()
                ' Each section takes two lines: first NPLD, IGB and NPLD Z values, then NPLD Y
                ' values alone.
                For M As Integer = 1 To CInt(XNB)
                    LINHA1 = LineInput(1)
                    STRX1 = LINHA1.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    NPLD = STRX1(0)
                    IGB = STRX1(1)
                    LINHA2 = LineInput(1)
                    STRX2 = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    DGVBAL.Rows.Add()
                    DGVBAL.Rows(KK).Cells(0).Value = IB
                    DGVBAL.Rows(KK).Cells(2).Value = IGB
                    DGVBAL.Rows(KK).Cells(3).Value = NPLD
                    DGVBAL.Rows(KK).Cells(4).Value = "Z"
                    For J As Integer = 1 To CInt(NPLD)
                        ' The Z values follow the two leading tokens, hence J+1: with NPLD = 3 the
                        ' line "3 g z1 z2 z3" puts tokens 2, 3 and 4 into BALZ(M,1..3) and grid
                        ' columns 5, 6 and 7.
                        BALZ(M, J) = STRX1(J + 1)
                        DGVBAL.Rows(KK).Cells(J + 4).Value = BALZ(M, J)
                    Next
                    KK = KK + 1
                    DGVBAL.Rows.Add()
                    DGVBAL.Rows(KK).Cells(0).Value = IB
                    DGVBAL.Rows(KK).Cells(1).Value = NB
                    DGVBAL.Rows(KK).Cells(2).Value = IGB
                    DGVBAL.Rows(KK).Cells(3).Value = NPLD
                    DGVBAL.Rows(KK).Cells(4).Value = "Y"
                    For J As Integer = 1 To CInt(NPLD)
                        ' The Y line has no leading tokens, so value J is token J-1 and lines up
                        ' with the Z value in the same column.
                        BALY(M, J) = STRX2(J - 1)
                        DGVBAL.Rows(KK).Cells(J + 4).Value = BALY(M, J)
                    Next
                    KK = KK + 1
                Next
                ' The SUPC list has one entry per section, so it also uses XNB as its length.
                DGVSUPC.Rows.Clear()
                LINHA = LineInput(1)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVSUPC.Rows.Add()
                For I As Integer = 1 To CInt(XNB)
                    XSUPC(I) = STRX(I - 1)
                    DGVSUPC.Rows(0).Cells(I - 1).Value = XSUPC(I)
                Next
                ' The last two lines each carry one Y,Z coordinate pair as two tokens.
                LINHA = LineInput(1)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                YCOOR1 = STRX(0)
                ZCOOR1 = STRX(1)
                TXTYCOOR1.Text = YCOOR1
                TXTZCOOR1.Text = ZCOOR1
                LINHA = LineInput(1)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                YCOOR2 = STRX(0)
                ZCOOR2 = STRX(1)
                TXTYCOOR2.Text = YCOOR2
                TXTZCOOR2.Text = ZCOOR2
            Finally
                FileClose(1)
            End Try
            ' Reached only when every line parsed without an exception.
            MsgBox("ARQUIVO ABERTO COM SUCESSO!")
        Else
            ' With no DADOS.CRZ, the form is reset to defaults and nothing is read or written
            ' until CMDSALVAR runs.
            TAB.SelectedTab = TAB1
            ' A fixed default header: the ten characters supply flags 1 to 8, column 10 yields a
            ' space, and Mid at position 11 yields an empty description.
            LINHA1 = "01200000  "
            ISAIDA = Mid(LINHA1, 1, 1)
            IARQ = Mid(LINHA1, 2, 1)
            ILMB = Mid(LINHA1, 3, 1)
            ILING = Mid(LINHA1, 4, 1)
            IRELS = Mid(LINHA1, 5, 1)
            ICORRV = Mid(LINHA1, 6, 1)
            IESC = Mid(LINHA1, 7, 1)
            ICALC = Mid(LINHA1, 8, 1)
            ITAB = Mid(LINHA1, 10, 1)
            DESCR = Mid(LINHA1, 11, 70)
            TXTB1.Text = ISAIDA
            TXTB2.Text = IARQ
            TXTB3.Text = ILMB
            TXTB4.Text = ILING
            TXTB5.Text = IRELS
            TXTB6.Text = ICORRV
            TXTB7.Text = IESC
            TXTB8.Text = ICALC
            TXTB10.Text = ITAB
            TXTDESCR.Text = DESCR
            XLPP = ""
            XBOCA = ""
            XPONTA = ""
            XCALADO = ""
            XDENS = ""
            TXTLPP.Text = XLPP
            TXTBOCA.Text = XBOCA
            TXTPONTAL.Text = XPONTA
            TXTCALADO.Text = XCALADO
            TXTDENS.Text = XDENS
            XDESLI = ""
            XDESLF = ""
            XPASSOT = ""
            XPASSOD = ""
            TXTDESLI.Text = XDESLI
            TXTDESLF.Text = XDESLF
            TXTPASSOT.Text = XPASSOT
            TXTPASSOD.Text = XPASSOD
            XNB = ""
            XNL = ""
            XNLC = ""
            XNA = ""
            TXTNB.Text = XNB
            TXTNL.Text = XNL
            TXTNLC.Text = XNLC
            TXTNA.Text = XNA
            ' Grids are left with no rows; saving afterwards needs counts of zero or new rows,
            ' since the writer reads row 0 of each list grid.
            DGVX.Rows.Clear()
            DGVZ.Rows.Clear()
            DGVZC.Rows.Clear()
            DGVANG.Rows.Clear()
            DGVBAL.Rows.Clear()
            DGVSUPC.Rows.Clear()
            YCOOR1 = ""
            ZCOOR1 = ""
            TXTYCOOR1.Text = YCOOR1
            TXTZCOOR1.Text = ZCOOR1
            YCOOR2 = ""
            ZCOOR2 = ""
            TXTYCOOR2.Text = YCOOR2
            TXTZCOOR2.Text = ZCOOR2
            MsgBox("ARQUIVO NOVO, CRIADO COM SUCESSO!")
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Imports VSXPROJ\DHID.CRZ into the same controls and arrays as SUBABRIRDADOS, using the same
    ''' line order and token positions, and then shows TAB3. Only DADOS.CRZ is written by CMDSALVAR,
    ''' so an import reaches disk only through a later save.
    ''' </summary>
    Private Sub CMDIMPDHID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDIMPDHID.Click
        Dim ARQCRZ As String
        ARQCRZ = VSXPROJ & "\DHID.CRZ"
        If (System.IO.File.Exists(ARQCRZ) = True) Then
            ' Uses file number 2, so it cannot collide with file 1 used for DADOS.CRZ.
            FileOpen(2, ARQCRZ, OpenMode.Input)
            Try
                TAB.SelectedTab = TAB3
                LINHA1 = LineInput(2)
                ISAIDA = Mid(LINHA1, 1, 1)
                IARQ = Mid(LINHA1, 2, 1)
                ILMB = Mid(LINHA1, 3, 1)
                ILING = Mid(LINHA1, 4, 1)
                IRELS = Mid(LINHA1, 5, 1)
                ICORRV = Mid(LINHA1, 6, 1)
                IESC = Mid(LINHA1, 7, 1)
                ICALC = Mid(LINHA1, 8, 1)
                ITAB = Mid(LINHA1, 10, 1)
                DESCR = Mid(LINHA1, 11, 70)
                TXTB1.Text = ISAIDA
                TXTB2.Text = IARQ
                TXTB3.Text = ILMB
                TXTB4.Text = ILING
                TXTB5.Text = IRELS
                TXTB6.Text = ICORRV
                TXTB7.Text = IESC
                TXTB8.Text = ICALC
                TXTB10.Text = ITAB
                TXTDESCR.Text = DESCR
                LINHA2 = LineInput(2)
                STRX = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XLPP = STRX(0)
                XBOCA = STRX(1)
                XPONTA = STRX(2)
                XCALADO = STRX(3)
                XDENS = STRX(4)
                TXTLPP.Text = XLPP
                TXTBOCA.Text = XBOCA
                TXTPONTAL.Text = XPONTA
                TXTCALADO.Text = XCALADO
                TXTDENS.Text = XDENS
                LINHA3 = LineInput(2)
                STRX = LINHA3.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XDESLI = STRX(0)
                XDESLF = STRX(1)
                XPASSOT = STRX(2)
                XPASSOD = STRX(3)
                TXTDESLI.Text = XDESLI
                TXTDESLF.Text = XDESLF
                TXTPASSOT.Text = XPASSOT
                TXTPASSOD.Text = XPASSOD
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                XNB = STRX(0)
                XNL = STRX(1)
                XNLC = STRX(2)
                XNA = STRX(3)
                TXTNB.Text = XNB
                TXTNL.Text = XNL
                TXTNLC.Text = XNLC
                TXTNA.Text = XNA
                DGVX.Rows.Clear()
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVX.Rows.Add()
                For I As Integer = 1 To CInt(XNB)
                    XXX(I) = STRX(I - 1)
                    DGVX.Rows(0).Cells(I - 1).Value = XXX(I)
                Next
                DGVZ.Rows.Clear()
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVZ.Rows.Add()
                For I As Integer = 1 To CInt(XNL)
                    XZ(I) = STRX(I - 1)
                    DGVZ.Rows(0).Cells(I - 1).Value = XZ(I)
                Next
                DGVZC.Rows.Clear()
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVZC.Rows.Add()
                For I As Integer = 1 To CInt(XNLC)
                    XZC(I) = STRX(I - 1)
                    DGVZC.Rows(0).Cells(I - 1).Value = XZC(I)
                Next
                DGVANG.Rows.Clear()
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVANG.Rows.Add()
                For I As Integer = 1 To CInt(XNA)
                    XANG(I) = STRX(I - 1)
                    DGVANG.Rows(0).Cells(I - 1).Value = XANG(I)
                Next
                '---------------------------------------------------------
                KK = 0
                DGVBAL.Rows.Clear()
                ' Same two-line section layout as the loader; unlike it, column 0 receives M and
                ' column 1 is left empty.
                For M As Integer = 1 To CInt(XNB)
                    LINHA1 = LineInput(2)
                    STRX1 = LINHA1.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    NPLD = STRX1(0)
                    IGB = STRX1(1)
                    LINHA2 = LineInput(2)
                    STRX2 = LINHA2.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    DGVBAL.Rows.Add()
                    ' The Z row and the Y row get the section number M in column 0.
                    DGVBAL.Rows(KK).Cells(0).Value = M
                    DGVBAL.Rows(KK).Cells(2).Value = IGB
                    DGVBAL.Rows(KK).Cells(3).Value = NPLD
                    DGVBAL.Rows(KK).Cells(4).Value = "Z"
                    For J As Integer = 1 To CInt(NPLD)
                        BALZ(M, J) = STRX1(J + 1)
                        DGVBAL.Rows(KK).Cells(J + 4).Value = BALZ(M, J)
                    Next
                    KK = KK + 1
                    DGVBAL.Rows.Add()
                    DGVBAL.Rows(KK).Cells(0).Value = M
                    DGVBAL.Rows(KK).Cells(2).Value = IGB
                    DGVBAL.Rows(KK).Cells(3).Value = NPLD
                    DGVBAL.Rows(KK).Cells(4).Value = "Y"
                    For J As Integer = 1 To CInt(NPLD)
                        BALY(M, J) = STRX2(J - 1)
                        DGVBAL.Rows(KK).Cells(J + 4).Value = BALY(M, J)
                    Next
                    KK = KK + 1
                Next
                DGVSUPC.Rows.Clear()
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                DGVSUPC.Rows.Add()
                For I As Integer = 1 To CInt(XNB)
                    XSUPC(I) = STRX(I - 1)
                    DGVSUPC.Rows(0).Cells(I - 1).Value = XSUPC(I)
                Next
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                YCOOR1 = STRX(0)
                ZCOOR1 = STRX(1)
                TXTYCOOR1.Text = YCOOR1
                TXTZCOOR1.Text = ZCOOR1
                LINHA = LineInput(2)
                STRX = LINHA.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                YCOOR2 = STRX(0)
                ZCOOR2 = STRX(1)
                TXTYCOOR2.Text = YCOOR2
                TXTZCOOR2.Text = ZCOOR2
            Finally
                ' Closes file 2 whether or not parsing threw.
                FileClose(2)
            End Try
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")
        Else
            ' A missing file leaves the form unchanged.
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If
    End Sub

    Private Sub CRZ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TAB.SelectedTab = TAB1
        ' The form is shown before loading so the message box from SUBABRIRDADOS appears over a
        ' visible form.
        Show()
        Call SUBABRIRDADOS()
    End Sub

    Private Sub BTSALVAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTSALVAR.Click
        CMDSALVAR()
    End Sub

    ''' <summary>
    ''' Writes VSXPROJ\DADOS.CRZ from the form, in the order and columns that SUBABRIRDADOS reads.
    ''' </summary>
    Private Sub CMDSALVAR()
        ' OpenMode.Output creates the file or truncates an existing one, so the whole file is
        ' rewritten from the controls.
        ARQCRZ = VSXPROJ & "\DADOS.CRZ"
        FileOpen(1, ARQCRZ, OpenMode.Output)
        LINHA1 = ""
        For Each TB As TextBox In New TextBox() {TXTB1, TXTB2, TXTB3, TXTB4, TXTB5, TXTB6, TXTB7, TXTB8}
            ' Appending a space before taking one character makes an empty box contribute a space,
            ' keeping every later flag in its fixed column.
            LINHA1 = LINHA1 & Mid(TB.Text & " ", 1, 1)
        Next
        ' The separator space fills column 9 and TXTB10 supplies column 10, so the description
        ' starts at column 11, where the reader's Mid expects it.
        PrintLine(1, LINHA1 & " " & Mid(TXTB10.Text & " ", 1, 1) & TXTDESCR.Text)
        ' The readers split these lines on spaces and drop empty entries, so a value that itself
        ' contains a space would be read back as two tokens and shift every later field.
        PrintLine(1, CAMPO(TXTLPP.Text) & CAMPO(TXTBOCA.Text) & CAMPO(TXTPONTAL.Text) & CAMPO(TXTCALADO.Text) & CAMPO(TXTDENS.Text))
        PrintLine(1, CAMPO(TXTDESLI.Text) & CAMPO(TXTDESLF.Text) & CAMPO(TXTPASSOT.Text) & CAMPO(TXTPASSOD.Text))
        ' Val turns an empty or non-numeric box into 0, so the matching list or section loop
        ' writes nothing; text like "4x" becomes 4.
        XNB = CStr(Val(TXTNB.Text))
        XNL = CStr(Val(TXTNL.Text))
        XNLC = CStr(Val(TXTNLC.Text))
        XNA = CStr(Val(TXTNA.Text))
        PrintLine(1, CAMPO(XNB) & CAMPO(XNL) & CAMPO(XNLC) & CAMPO(XNA))
        ' The X, Z, ZC and angle lists, and after the sections the SUPC list: one grid row each.
        PrintLine(1, CRZ_LISTA(DGVX, XNB))
        PrintLine(1, CRZ_LISTA(DGVZ, XNL))
        PrintLine(1, CRZ_LISTA(DGVZC, XNLC))
        PrintLine(1, CRZ_LISTA(DGVANG, XNA))
        ' Two lines per section: NPLD, IGB and the Z values from the Z row, the Y values from the Y row.
        For M As Integer = 1 To CInt(XNB)
            ' Section M's Z row is 2M-2 and its Y row is 2M-1; for M = 2 these are rows 2 and 3.
            ' DGVBAL must hold at least 2*XNB rows, and only the Z row's NPLD cell sets how many
            ' values both lines get.
            NPLD = Trim(DGVBAL.Rows(2 * M - 2).Cells(3).Value)
            LINHA1 = CAMPO(NPLD) & CAMPO(DGVBAL.Rows(2 * M - 2).Cells(2).Value)
            LINHA2 = ""
            ' Z and Y values come from the same columns, J+4, of the two rows, matching where the
            ' reader placed them.
            For J As Integer = 1 To CInt(NPLD)
                LINHA1 = LINHA1 & CAMPO(DGVBAL.Rows(2 * M - 2).Cells(J + 4).Value)
                LINHA2 = LINHA2 & CAMPO(DGVBAL.Rows(2 * M - 1).Cells(J + 4).Value)
            Next
            PrintLine(1, LINHA1)
            PrintLine(1, LINHA2)
        Next
        ' Written after the sections, in the position where the reader expects the SUPC list.
        PrintLine(1, CRZ_LISTA(DGVSUPC, XNB))
        PrintLine(1, CAMPO(TXTYCOOR1.Text) & CAMPO(TXTZCOOR1.Text))
        PrintLine(1, CAMPO(TXTYCOOR2.Text) & CAMPO(TXTZCOOR2.Text))
        FileClose(1)
        MsgBox("ARQUIVO SALVO COM SUCESSO!")
    End Sub

    ' The first N cells of the grid's only row, as one line.
    Private Function CRZ_LISTA(ByVal DGV As DataGridView, ByVal N As String) As String
        ' Overwrites the shared LINHA field, so a caller must not hold data in LINHA across this
        ' call.
        LINHA = ""
        ' With N = "0" the loop does not run and row 0 is never touched, so an empty grid yields
        ' an empty line; for a positive N the grid needs a row 0 and at least N columns.
        For I As Integer = 1 To CInt(N)
            LINHA = LINHA & CAMPO(DGV.Rows(0).Cells(I - 1).Value)
        Next
        Return LINHA
    End Function
End Class
