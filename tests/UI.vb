Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs a test's steps the way a user meets them: on one STA thread, with a timer that answers
' each message box (its text goes into MENSAGENS) and hands a modal form of the program to ACAO.
Module UI
    Public MENSAGENS As New List(Of String)
    Private ACAO As Action(Of Form)

    Public Sub RODAR(ByVal PASSOS As Action, Optional ByVal NODIALOGO As Action(Of Form) = Nothing)
        Dim ERRO As Exception = Nothing
        MENSAGENS.Clear()
        ACAO = NODIALOGO
        Dim T As New Thread(Sub()
                                Dim TM As New Windows.Forms.Timer With {.Interval = 50}
                                AddHandler TM.Tick, AddressOf TIQUE
                                TM.Start()
                                Try
                                    PASSOS()
                                Catch EX As Exception
                                    ERRO = EX
                                End Try
                                TM.Stop()
                            End Sub)
        T.SetApartmentState(ApartmentState.STA)
        T.Start()
        T.Join()
        If ERRO IsNot Nothing Then Throw New Exception(ERRO.Message, ERRO)
    End Sub

    Private Sub TIQUE(ByVal sender As Object, ByVal e As EventArgs)
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If F.GetType().Name = "MessageBoxForm" Then
                MENSAGENS.Add(CStr(F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)))
                F.Close()
            ElseIf F.Modal AndAlso ACAO IsNot Nothing Then
                F.BeginInvoke(ACAO, F)
                ACAO = Nothing
            End If
        Next
    End Sub

    ' A fresh project folder for one test.
    Public Function NOVAPASTA() As String
        Dim PASTA As String = IO.Path.Combine(IO.Path.GetTempPath(), "SISNAV" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(PASTA)
        VSXPROJ = PASTA
        Return PASTA
    End Function
End Module

' Stands in for the command interpreter (COMSPEC) in the tests that look at what the program asks
' it: this test assembly, run as a program, writes its command line into COMSPEC.LOG beside it.
Module COMSPECREGISTRO
    ' VIDEO AULA of a form, first without its video file (VDA) in the program's folder, then with it;
    ' gives what the command interpreter was asked.
    Public Function PEDIRVIDEOAULA(ByVal VDA As String, ByVal ABRIR As Func(Of Form), ByVal BTVDA As Func(Of Form, Button)) As String
        Dim VIDEO As String = IO.Path.Combine(Application.StartupPath, VDA)
        Dim REGISTRO As String = IO.Path.Combine(Application.StartupPath, "COMSPEC.LOG")
        NOVAPASTA()
        IO.File.Delete(REGISTRO)
        IO.File.Delete(VIDEO)
        Environment.SetEnvironmentVariable("COMSPEC", IO.Path.Combine(Application.StartupPath, "SISNAV2000.Tests.exe"))
        RODAR(Sub()
                  Dim F As Form = ABRIR()
                  BTVDA(F).PerformClick()
                  IO.File.WriteAllText(VIDEO, "")
                  BTVDA(F).PerformClick()
              End Sub)
        For K As Integer = 1 To 100
            If IO.File.Exists(REGISTRO) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(REGISTRO)
    End Function

    Sub Main(ByVal ARGS() As String)
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "COMSPEC.LOG"), String.Join(" ", ARGS) & vbLf)
    End Sub
End Module

' What a form shows: every text box and every grid cell, trimmed, by name.
Module TELAS
    Public Function TELA(ByVal C As Control) As List(Of String)
        Dim L As New List(Of String)
        For Each FILHO As Control In C.Controls
            If TypeOf FILHO Is TextBox Then L.Add(FILHO.Name & "=" & Trim(FILHO.Text))
            If TypeOf FILHO Is DataGridView Then
                For Each ROW As DataGridViewRow In CType(FILHO, DataGridView).Rows
                    For Each CELL As DataGridViewCell In ROW.Cells
                        L.Add(FILHO.Name & "(" & ROW.Index & "," & CELL.ColumnIndex & ")=" & Trim(CStr(CELL.Value)))
                    Next
                Next
            End If
            L.AddRange(TELA(FILHO))
        Next
        Return L
    End Function
End Module
