#Region "Imports"
Imports System.Diagnostics.Process
#End Region
Partial Public Class FRMEST
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Dim FLAGARQ As Boolean = True
    Private HID(9, 99) As String
    Private ANGKN(99) As String
    Private DESLKN(99) As String
    Private KN(99, 99) As String
    Private TETADE(99) As String
    Private TETAF(99) As String
    Private ANGKNX() As String = {"5", "10", "15", "20", "25", "30", "35", "40", "50", "60", "70", "80"}
    Private SUP(99, 10) As String
    Private LINHAX(99) As String
    Private PLDA(3, 99) As String
    Private PEXP(3, 99) As String
    Private LCRIT(13) As String
    Private LINHACOND(99, 99) As String
    Private LINHACOND1(99) As String
    Private LINHACOND2(99) As String
    Private NLCOND(99) As Integer

    ''' <summary>
    ''' These paths join VSXPROJ when the form is constructed, so a later change to VSXPROJ does not
    ''' update them.
    ''' </summary>
    Private ESTBAT As String = VSXPROJ & "\EST.BAT"
    Private ESTDAT As String = VSXPROJ & "\EST.DAT"
    Private DATEST As String = ""
    Private SESTTXT As String = VSXPROJ & "\SEST.TXT"
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer

    ''' <summary>
    ''' CALCULAR CONDIÇÕES: saves, writes EST.DAT (the data file and the report) and EST.BAT (the
    ''' calculation program on EST.DAT), runs EST.BAT through the command interpreter to its end, then
    ''' opens the report SEST.TXT with the text viewer.
    ''' </summary>
    Private Sub BTCALCULAR_Click(sender As System.Object, e As System.EventArgs) Handles BTCALCULAR.Click
        CMDSALVAR()
        ARQEXE1 = Application.StartupPath & "\EST.EXE"
        ARQEXE2 = "NOTEPAD.EXE"
        DATEST = ARQEST
        FileOpen(4, ESTDAT, OpenMode.Output)
        PrintLine(4, DATEST)
        PrintLine(4, SESTTXT)
        FileClose(4)
        FileOpen(4, ESTBAT, OpenMode.Output)
        PrintLine(4, """" & ARQEXE1 & """ """ & ESTDAT & """")
        FileClose(4)
        Start(Environ("COMSPEC"), "/C """ & ESTBAT & """").WaitForExit()
        ABRIRARQ(SESTTXT, ARQEXE2)
    End Sub

    ' RELATORIO DOC: the report SEST.TXT saved by Word as SEST.DOC beside it, and shown.
    Private Sub BTRELATORIODOC_Click(sender As System.Object, e As System.EventArgs) Handles BTRELATORIODOC.Click
        If IO.File.Exists(SESTTXT) Then
            Dim WORD As Object = CreateObject("Word.Application")
            Dim DOC As Object = WORD.Documents.Open(SESTTXT)
            DOC.SaveAs(VSXPROJ & "\SEST.DOC", 0)
            WORD.Visible = True
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If
    End Sub

    Private Sub BTVDA_Click(sender As System.Object, e As System.EventArgs) Handles BTVDA.Click
        ABRIRARQ(Application.StartupPath & "\VDAEST.WMV")
    End Sub

End Class
