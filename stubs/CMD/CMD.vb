' STAND-IN for the command interpreter that COMSPEC names (cmd.exe on Windows), in the one form that
' SISNAV2000 calls it: CMD /C command. The command is either a .BAT file, whose lines it runs one
' after the other, each to its end; or START "" [program] "file", which opens the file with its
' desktop program: here it prints a text file's text and only names any other file; or a program
' with its arguments, which it runs to its end. Backslashes in paths are taken as "/".
Module INTERPRETADOR

    Function Main(ByVal ARGS() As String) As Integer
        Return EXECUTAR(ARGS.Skip(1).ToList())
    End Function

    Function EXECUTAR(ByVal PARTES As List(Of String)) As Integer
        Dim ARQ As String = PARTES(0).Replace("\", "/")
        If UCase(PARTES(0)) = "START" Then
            Dim DOC As String = PARTES.Last().Replace("\", "/")
            If UCase(IO.Path.GetExtension(DOC)) = ".TXT" Then
                Console.Write(IO.File.ReadAllText(DOC))
            Else
                Console.WriteLine("ABRIR " & DOC)
            End If
            Return 0
        End If
        If UCase(IO.Path.GetExtension(ARQ)) = ".BAT" Then
            Dim RC As Integer = 0
            For Each LINHA As String In IO.File.ReadAllLines(ARQ)
                If Trim(LINHA) <> "" Then RC = EXECUTAR(SEPARAR(LINHA))
            Next
            Return RC
        End If
        Dim P As Process = Process.Start(ARQ, String.Join(" ", PARTES.Skip(1).Select(Function(A) """" & A.Replace("\", "/") & """")))
        P.WaitForExit()
        Return P.ExitCode
    End Function

    ' The words of a command line; a word in quotes may hold spaces.
    Function SEPARAR(ByVal LINHA As String) As List(Of String)
        Return Text.RegularExpressions.Regex.Matches(LINHA, """([^""]*)""|(\S+)").Cast(Of Text.RegularExpressions.Match)() _
            .Select(Function(M) M.Groups(1).Value & M.Groups(2).Value).ToList()
    End Function

End Module
