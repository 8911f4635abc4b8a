' STAND-IN for EST.EXE, the stability calculation program that EST.BAT runs on EST.DAT; not the real
' engine. EST.DAT names the data file (DADOS.EST) and the report to write (SEST.TXT). For each loading
' condition the report gives its two titles, the displacement (light ship, items and passengers),
' LCG and VCG from the moments of the light ship and the items (the passengers line gives no position),
' the VCG corrected by the items' free-surface moments, and the draft read off the hydrostatic table by
' linear interpolation on the displacement. It judges no criterion. Backslashes in paths are taken as "/".
Module CALCULO

    Function Main(ByVal ARGS() As String) As Integer
        Dim DAT() As String = IO.File.ReadAllLines(ARGS(0).Replace("\", "/"))
        Dim L() As String = IO.File.ReadAllLines(DAT(0).Replace("\", "/"))
        Dim NPHID As Integer = CInt(Val(Mid(L(2), 1, 2)))
        Dim CALADO(NPHID), DESL(NPHID) As Double
        For K As Integer = 1 To NPHID
            CALADO(K) = Val(Mid(L(2 + K), 1, 8))
            DESL(K) = Val(Mid(L(2 + K), 9, 8))
        Next
        ' Past the cross curves (counts, angles, displacements, a KN line each, Teta De, Teta F) and
        ' the two kept lines stands the light ship line.
        Dim I As Integer = 3 + NPHID
        I = I + 7 + CInt(Val(Mid(L(I), 4, 2)))
        Dim PESO As Double = Val(Mid(L(I), 1, 8))
        Dim MX As Double = PESO * Val(Mid(L(I), 9, 8))
        Dim MZ As Double = PESO * Val(Mid(L(I), 17, 8))
        ' Past the criterion, the service speed line and the two blocks of a count and three lines
        ' stand the conditions.
        I = I + 11

        Dim REL As New List(Of String)
        Dim P, X, Z, SL As Double
        Dim N As Integer = 0
        Do While I < L.Length
            N = N + 1
            REL.Add(L(I))
            REL.Add(L(I + 1))
            P = PESO : X = MX : Z = MZ : SL = 0
            I = I + 2
            Do While Mid(L(I), 1, 1) <> "9"
                P = P + Val(Mid(L(I), 31, 10))
                X = X + Val(Mid(L(I), 31, 10)) * Val(Mid(L(I), 41, 10))
                Z = Z + Val(Mid(L(I), 31, 10)) * Val(Mid(L(I), 51, 10))
                SL = SL + Val(Mid(L(I), 61, 10))
                I = I + 1
            Loop
            Dim D As Double = P + Val(Mid(L(I + 1), 1, 8))
            Dim K As Integer = 1
            Do While K < NPHID - 1 AndAlso DESL(K + 1) < D
                K = K + 1
            Loop
            REL.Add("   DESLOCAMENTO (t)  : " & Format(D, "0.000").PadLeft(10))
            REL.Add("   LCG (m)           : " & Format(X / P, "0.000").PadLeft(10))
            REL.Add("   VCG (m)           : " & Format(Z / P, "0.000").PadLeft(10))
            REL.Add("   VCG CORRIGIDO (m) : " & Format(Z / P + SL / D, "0.000").PadLeft(10))
            REL.Add("   CALADO (m)        : " & Format(CALADO(K) + (D - DESL(K)) * (CALADO(K + 1) - CALADO(K)) / (DESL(K + 1) - DESL(K)), "0.000").PadLeft(10))
            REL.Add("")
            I = I + 2
        Loop
        IO.File.WriteAllLines(DAT(1).Replace("\", "/"), REL)
        Console.WriteLine(N & " CONDIÇÕES CALCULADAS: " & DAT(1))
        Return 0
    End Function

End Module
