Module MODSISNAV

    'PASTA DO PROJETO DA EMBARCAÇÃO (DADOS.HID, DADOS.CRZ, DADOS.EST ...)
    Public VSXPROJ As String
    'EDIÇÃO DO SISTEMA
    Public Const SISNOME As String = "SISNAV2000"

    'SISNAV2000 [HID|CRZ|EST] [PASTA DO PROJETO]
    Public Sub Main(ByVal ARGS() As String)
        FRMSENHA.ShowDialog()
        VSXPROJ = CurDir()
        If ARGS.Length > 1 Then VSXPROJ = ARGS(1)
        If ARGS.Length > 0 Then
            Select Case UCase(ARGS(0))
                Case "HID" : Application.Run(New FRMHID)
                Case "CRZ" : Application.Run(New FRMCRZ)
                Case "EST" : Application.Run(New FRMEST)
            End Select
        End If
    End Sub

    'ABRE O ARQUIVO COM O PROGRAMA DA ÁREA DE TRABALHO (OU COM PROG), PELO INTERPRETADOR DE COMANDOS
    Public Sub ABRIRARQ(ByVal ARQ As String, Optional ByVal PROG As String = "")
        If IO.File.Exists(ARQ) Then
            Process.Start(Environ("COMSPEC"), "/C START """" " & PROG & " """ & ARQ & """")
        Else
            MsgBox("ARQUIVO NÃO ENCONTRADO!")
        End If
    End Sub

    'A SENHA GUARDADA EM CADNOMES: SAL ALEATÓRIO DE 16 BYTES E PBKDF2 DA SENHA, EM BASE64. COM A
    'SENHA GUARDADA, REFAZ O CÁLCULO COM O SAL DELA, PARA CONFERIR
    Public Function SENHAHASH(ByVal SENHA As String, Optional ByVal GUARDADA As String = "") As String
        Dim SAL(15) As Byte
        If GUARDADA = "" Then
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(SAL)
        Else
            Array.Copy(Convert.FromBase64String(GUARDADA), SAL, 16)
        End If
        Dim HASH() As Byte = New Security.Cryptography.Rfc2898DeriveBytes(SENHA, SAL, 10000).GetBytes(20)
        Return Convert.ToBase64String(SAL.Concat(HASH).ToArray())
    End Function

    'UM VALOR DAS LINHAS LIDAS POR SPLIT: UM ESPAÇO E 7 COLUNAS; VAZIO ESCREVE 0.000
    Public Function CAMPO(ByVal VALOR As Object) As String
        Dim TEXTO As String = Trim(CStr(VALOR))
        If TEXTO = "" Then TEXTO = "0.000"
        Return " " & TEXTO.PadLeft(7)
    End Function

    'UM VALOR EM COLUNAS FIXAS: N COLUNAS, ALINHADO À DIREITA
    Public Function COLUNA(ByVal VALOR As Object, ByVal N As Integer) As String
        Return RSet(Trim(CStr(VALOR)), N)
    End Function

    'AS LINHAS DE DADOS DA GRADE, SEM A LINHA NOVA DO FIM
    Public Function NLINHAS(ByVal DGV As DataGridView) As Integer
        Return DGV.Rows.Count - IIf(DGV.AllowUserToAddRows, 1, 0)
    End Function

End Module
