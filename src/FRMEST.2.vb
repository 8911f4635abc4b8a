#Region "Imports"
Imports System.IO.Directory
Imports System.Diagnostics.Process
#End Region
Partial Public Class FRMEST
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Dim FLAGARQ As Boolean = True
    ''' <summary>
    ''' Visual Basic bounds are inclusive, so HID holds 10 by 100 entries.
    ''' </summary>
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
            ' Sitting in Finally, the base dispose still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
End Class
