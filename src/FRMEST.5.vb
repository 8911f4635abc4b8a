Partial Public Class FRMEST
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads DHID.EST from the project folder. The file holds a flag line, a main-dimensions line,
    ''' a count line, and then one line per hydrostatic point. A missing file leaves the fields and
    ''' grids as they are.
    ''' </summary>
    Private Sub CMDIMPDHID_Click(sender As System.Object, e As System.EventArgs) Handles CMDIMPDHID.Click
        Dim ANTERIOR As String = VSXPROJ & "\DHID.EST"
        TAB.SelectedTab = TAB3
        If System.IO.File.Exists(ANTERIOR) = True Then
            FileOpen(2, ANTERIOR, OpenMode.Input)
            LINHA1 = LineInput(2)
            ' Columns 1 to 6 hold one-digit flags, columns 7 and 8 hold NLIN, and the title starts
            ' at column 11. CInt throws on a blank or non-numeric column.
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
            ' Four 8-character fields: LPP in 1-8, beam in 9-16, depth in 17-24, draft in 25-32.
            XLPP = Trim(Mid(LINHA2, 1, 8))
            XBOCA = Trim(Mid(LINHA2, 9, 8))
            XPONTA = Trim(Mid(LINHA2, 17, 8))
            XCALADO = Trim(Mid(LINHA2, 25, 8))
            TXTLPP.Text = XLPP
            TXTBOCA.Text = XBOCA
            TXTPONTAL.Text = XPONTA
            ' A blank or zero draft is shown as an empty field.
            If XCALADO = "" Or XCALADO = "0.000" Then
                TXTCALADO.Text = ""
            Else
                TXTCALADO.Text = XCALADO
            End If
            LINHA = LineInput(2)
            ' Val reads non-numeric text as 0, so a bad count skips the point loop. NPLDA shares
            ' this count because each point line also carries the PLDA values.
            NPHID = CInt(Val(Mid(LINHA, 1, 2)))
            NPLDA = NPHID
            DGVHID.Rows.Clear()
            DGVEXP.Rows.Clear()
            For I = 1 To NPHID
                LINHA = LineInput(2)
                ' Columns 1-48 hold six hydrostatic values. PLDA reuses column 1 and takes columns
                ' 49-64.
                HID(1, I) = Trim(Mid(LINHA, 1, 8))
                HID(2, I) = Trim(Mid(LINHA, 9, 8))
                HID(3, I) = Trim(Mid(LINHA, 17, 8))
                HID(4, I) = Trim(Mid(LINHA, 25, 8))
                HID(5, I) = Trim(Mid(LINHA, 33, 8))
                HID(6, I) = Trim(Mid(LINHA, 41, 8))
                PLDA(1, I) = Trim(Mid(LINHA, 1, 8))
                PLDA(2, I) = Trim(Mid(LINHA, 49, 8))
                PLDA(3, I) = Trim(Mid(LINHA, 57, 8))

                DGVHID.Rows.Add(HID(1, I), HID(2, I), HID(3, I), HID(4, I), HID(5, I), HID(6, I))

                DGVLDA.Rows.Add(PEXP(1, I), PEXP(2, I), PEXP(3, I))

            Next
            FileClose(2)
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If

    End Sub

    ''' <summary>
    ''' Reads DCRZ.EST. Its layout is a counts line (angles in columns 1-2, displacements in 4-5), a
    ''' line of heel angles, a line of displacements, one KN line per displacement, then one TETADE
    ''' line and one TETAF line.
    ''' </summary>
    Private Sub CMDIMPCRZ_Click(sender As System.Object, e As System.EventArgs) Handles CMDIMPCRZ.Click
        Dim ANTERIOR As String = VSXPROJ & "\DCRZ.EST"

        If System.IO.File.Exists(ANTERIOR) = True Then
            MsgBox("ARQUIVO IMPORTADO COM SUCESSO!")
            FileOpen(3, ANTERIOR, OpenMode.Input)
            LINHA = LineInput(3)
            NAKN = CInt(Val(Mid(LINHA, 1, 2)))
            NDKN = CInt(Val(Mid(LINHA, 4, 2)))
            LINHA = LineInput(3)
            For I = 1 To NAKN
                ANGKN(I) = Mid(LINHA, (I * 8) - 7, 8)
            Next
            LINHA = LineInput(3)
            For K = 1 To Val(NDKN)
                DESLKN(CInt(K)) = Trim(Mid(LINHA, CInt((K * 8) - 7), 8))
            Next
            DGVCRZ.Rows.Clear()
            ' Grid row K-1 holds displacement K in cell 0 and its KN values in cells 1 to NAKN.
            ' Rows are only added here, so the later loops can fill only rows that already exist.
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
            ' With NAKN = 6, TETADE goes to cell 7 and TETAF to cell 8.
            For K = 1 To NDKN
                TETADE(K) = Trim(Mid(LINHA, (K * 8) - 7, 8))
                DGVCRZ.Rows(K - 1).Cells(NAKN + 1).Value = TETADE(K)
            Next
            LINHA = LineInput(3)
            For I = 1 To NDKN
                TETAF(I) = Trim(Mid(LINHA, (I * 8) - 7, 8))
                DGVCRZ.Rows(I - 1).Cells(NAKN + 2).Value = TETAF(I)
            Next
            FileClose(3)
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If
    End Sub

    Private Sub BTSALVAR_Click(sender As System.Object, e As System.EventArgs) Handles BTSALVAR.Click
        CMDSALVAR()
    End Sub
End Class
