' Prepares the form when it loads: it fills the criterion combo from the LCRIT array, styles the
' grids and the legend boxes, shows the form, and then calls the two data-loading routines in that
' order.
Partial Public Class FRMEST
    Inherits System.Windows.Forms.Form

#Region "Variáveis"
#End Region

#Region "Função que carrega tela inicial"
    ''' <summary>
    ''' Runs as the form's Load handler, and the lines below rely on LCRIT having at least 14 slots,
    ''' indices 0 to 13.
    ''' </summary>
    Private Sub EST_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Carrega combos
        LCRIT(0) = "010 -> IMO->Carga Geral"
        ' Entries reading "*---" are added to the combo as ordinary items and serve as visual
        ' separators between the criterion groups.
        LCRIT(1) = "*---"
        LCRIT(2) = "110 -> NORMAM 1 ->Passageiros ou Carga"
        LCRIT(3) = "120 -> NORMAM 1 ->Alternativo-Passageiros ou Carga"
        LCRIT(4) = "130 -> NORMAM 1 ->Barcaças"
        LCRIT(5) = "140 -> NORMAM 1 ->Pesca"
        LCRIT(6) = "150 -> NORMAM 1 ->Rebocadores e Empurradores"
        LCRIT(7) = "*---"
        LCRIT(8) = "211 -> NORMAM-2 Area-1 ->Criterio Geral"
        LCRIT(9) = "212 -> NORMAM-2 Area-1 ->Criterio para Barcaças"
        LCRIT(10) = "213 -> NORMAM-2 Area-1 ->Criterio Alternativo para Embarcações de Carga"
        LCRIT(11) = "*---"
        LCRIT(12) = "221 -> NORMAM-2 Area-2 ->Criterio Geral"
        LCRIT(13) = "222 -> NORMAM-2 Area-2 ->Criterio para Barcaças"
        ' Clearing first leaves the combo holding only the LCRIT entries, in array order.
        CBCRIT.Items.Clear()
        CBCRIT.Items.AddRange(LCRIT)
        TAB.SelectedTab = TAB1
        'Pintura Grid's
        DGVEXP.Font = New Font("COURIER New", 9, FontStyle.Bold)
        DGVHID.Font = New Font("COURIER New", 9, FontStyle.Bold)
        DGVCRZ.Font = New Font("COURIER New", 9, FontStyle.Bold)
        DGVEST.Font = New Font("COURIER New", 10, FontStyle.Bold)
        DGVSUP.Font = New Font("COURIER New", 10, FontStyle.Bold)
        'Aplica Percentual na coluna 1
        DGVHID.Columns(0).DefaultCellStyle.Format = "P3"
        ' These text boxes, their labels and the group box start hidden.
        TXTBPULL.Visible = False : TXTBGATO.Visible = False
        LBLBPULL.Visible = False : LBLBGATO.Visible = False
        GB1.Visible = False
        'Desabilita Colunas
        DGVSUP.Columns(6).ReadOnly = True
        DGVSUP.Columns(7).ReadOnly = True
        DGVSUP.Columns(8).ReadOnly = True
        DGVSUP.Columns(9).ReadOnly = True
        DGVSUP.Columns(10).ReadOnly = True
        'Cores de Colunas
        DGVSUP.Columns(6).DefaultCellStyle.BackColor = Color.Gray
        DGVSUP.Columns(7).DefaultCellStyle.BackColor = Color.Gray
        DGVSUP.Columns(8).DefaultCellStyle.BackColor = Color.Gray
        DGVSUP.Columns(9).DefaultCellStyle.BackColor = Color.Gray
        DGVSUP.Columns(10).DefaultCellStyle.BackColor = Color.Gold

        RTB1.Text = "V = Volume do Tanque (m³)" & vbCrLf & _
                    "Y = Peso especifico do liquido (t/m³)" & vbCrLf & _
                    "B = Largura máxima do tanque (m)" & vbCrLf & _
                    "L = Comprimento máximo do tanque (m)" & vbCrLf & _
                    "H = Altura máxima do tanque (m)"
        ' δ = V / (B × L × H), so for V = 8, B = 2, L = 4 and H = 2, δ is 0.5 and √δ is about
        ' 0.707.
        RTB2.Text = "δ = Coeficiente de bloco do tanque (V / B x L x H)" & vbCrLf & _
                    "K = Fator obtido conforme Normam" & vbCrLf & _
                    "PL = Peso Navio Leve (t)" & vbCrLf & _
                    "MSL = Momento de superficie Livre (t*m)" & vbCrLf & _
                    "         = V x B x Y x K x √δ"
        ' Show is called inside Load, so the form is already visible before the two loading
        ' routines run.
        Me.Show()

        SUBABRIRDADOSEST()
        SUBABRIRDADOSSUP()
    End Sub
#End Region

End Class
