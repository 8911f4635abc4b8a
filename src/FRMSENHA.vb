Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Public Class FRMSENHA
    ''' <summary>
    ''' One connection is reused on every click: its connection string is set again before each
    ''' open, and the Finally block closes it so the next attempt can reopen it.
    ''' </summary>
    Dim CN As New OleDbConnection
    Dim CMD As OleDbCommand
    Dim DR As OleDbDataReader
    Dim STR As String
    ''' <summary>
    ''' True means closing this form ends the whole program. It is cleared only after a successful
    ''' login or when SISNOME allows skipping the login.
    ''' </summary>
    Dim FLAG As Boolean = True

    Private Sub FRMSENHA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        TXTVNOME.Text = ""
        TXTVSENHA.Text = ""
        TXTVNOME.Focus()
        ' When SISNOME is one of these three values, the login is skipped. FLAG is cleared first
        ' so that FormClosed lets the program continue.
        If SISNOME = "VALNERO" Or SISNOME = "DEMO" Or SISNOME = "NOIR" Then
            FLAG = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Turns each typed character into upper case. A resulting code of zero suppresses the key.
    ''' </summary>
    Private Sub FRMSENHA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))

        KeyAscii = CShort(Asc(UCase(Chr(KeyAscii))))
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TXTVNOME_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXTVNOME.KeyPress

        ' Enter moves focus from the name to the password, but only once a name has been typed.
        If e.KeyChar = ChrW(13) Then
            If TXTVNOME.Text = "" Then
                MsgBox("INFORME UM NOME!")
                TXTVNOME.Focus()
            Else
                TXTVSENHA.Focus()
            End If
        End If
    End Sub

    Private Sub TXTVSENHA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXTVSENHA.KeyPress

        ' Enter moves focus to the access button only when a password has been typed.
        If e.KeyChar = ChrW(13) Then
            If TXTVSENHA.Text = "" Then
                MsgBox("INFORME A SENHA!")
                TXTVSENHA.Focus()
            Else
                CMDACESSAR.Focus()
            End If
        End If
    End Sub

    Private Sub CMDACESSAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CMDACESSAR.Click

        'CADASTRO INICIAL DO BANCO SISNAV2000

        If TXTVNOME.Text = "" Then
            MsgBox("INFORME UM NOME!")
            TXTVNOME.Focus()
        Else
            If TXTVSENHA.Text = "" Then
                MsgBox("INFORME A SENHA!")
                TXTVSENHA.Focus()
            Else
                ' This exact name and password open FRMSENHACAD modally, without looking in the
                ' database. After that dialog returns, the login form stays open.
                If TXTVNOME.Text = "admin" Then
                    If TXTVSENHA.Text = "<ADMIN_PASSWORD>" Then
                        FRMSENHACAD.ShowDialog()
                        Exit Sub
                    End If
                End If

                CN.ConnectionString = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & Application.StartupPath & "\SISNAV2000.mdb"
                CN.Open()
                Try
                    ' The ? placeholder is positional under OleDb, so the "NOME" label on the
                    ' parameter only names it. Only the first matching row is checked.
                    STR = "SELECT * FROM CADNOMES WHERE NOME=?"
                    CMD = New System.Data.OleDb.OleDbCommand(STR, CN)
                    CMD.Parameters.AddWithValue("NOME", TXTVNOME.Text)
                    DR = CMD.ExecuteReader
                    If DR.Read = True Then
                        ' The login succeeds when SENHAHASH, given the typed password and the
                        ' stored SENHA value, returns that same stored value.
                        If SENHAHASH(TXTVSENHA.Text, DR.Item("SENHA")) = DR.Item("SENHA") Then
                            FLAG = False
                            Me.Close()
                        Else
                            MsgBox("SENHA INVALIDA! TENTE NOVAMENTE.", MsgBoxStyle.Critical, "Acesso Negado")
                            TXTVSENHA.Focus()
                        End If
                    Else
                        MsgBox("NOME NÃO CADASTRADO! TENTE NOVAMENTE.", MsgBoxStyle.Critical, "Acesso Negado")
                        TXTVNOME.Focus()
                    End If
                Finally
                    CN.Close()
                End Try
            End If
        End If
    End Sub

    Private Sub FRMSENHA_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' End stops the application at once. This is why every path that should continue clears
        ' FLAG before closing.
        If FLAG = True Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Cancel always ends the application, whatever FLAG holds.
    ''' </summary>
    Private Sub CMDCANCELAR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CMDCANCELAR.Click
        Me.Close()
        End
    End Sub
End Class
