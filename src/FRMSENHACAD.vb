Imports System.Data.OleDb
''' <summary>
''' Checks that the name and password boxes are filled, then adds a CADNOMES row to the SISNAV2000
''' database in the startup folder, storing the name and the value SENHAHASH returns for the
''' password, and closes the form.
''' </summary>
Public Class FRMSENHACAD

    'CADASTRO DE UM NOME E SENHA NO BANCO SISNAV2000
    Private Sub CMDCADASTRAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMDCADASTRAR.Click
        If TXTNOME.Text = "" Then
            MsgBox("INFORME UM NOME!")
            TXTNOME.Focus()
        ElseIf TXTSENHA.Text = "" Then
            MsgBox("INFORME A SENHA!")
            TXTSENHA.Focus()
        Else
            Dim CN As New OleDbConnection
            CN.ConnectionString = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & Application.StartupPath & "\SISNAV2000.mdb"
            CN.Open()
            ' OleDb fills the ? placeholders by position, not by name, so the parameters must be
            ' added in NOME, SENHA order.
            Dim CMD As New OleDbCommand("INSERT INTO CADNOMES (NOME, SENHA) VALUES (?, ?)", CN)
            CMD.Parameters.AddWithValue("NOME", TXTNOME.Text)
            CMD.Parameters.AddWithValue("SENHA", SENHAHASH(TXTSENHA.Text))
            CMD.ExecuteNonQuery()
            CN.Close()
            MsgBox("NOME CADASTRADO COM SUCESSO!")
            Me.Close()
        End If
    End Sub

End Class
