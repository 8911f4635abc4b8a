' Windows form part holding string arrays and project file paths as instance fields; the
' constructor builds the designer controls, and Dispose frees the component container before the
' base form.
Partial Public Class FRMCRZ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim FLAGARQ As Boolean = True

#Region "ESTÁTICAS DA SUB SCRZ_TABELA"
    ''' <summary>
    ''' VB bounds are inclusive, so each array here has 31 elements (0 to 30), and the
    ''' two-dimensional ones are 31 by 22.
    ''' </summary>
    Dim XXX(30) As String, XZ(30) As String, XZC(30) As String
    Dim XANG(30) As String, BALZ(30, 21) As String, BALY(30, 21) As String
#End Region

#Region "ESTÁTICAS DA SUB SCRZ_BAIRA"
    ''' <summary>
    ''' These hold 22 elements each (0 to 21), except XSUPC with 31.
    ''' </summary>
    Dim XCRX(21) As String
    Dim XCRY(21) As String, XCRZ(21) As String, XCVX(21) As String
    Dim XCVY(21) As String
    Dim XCVZ(21) As String
    Dim XSUPC(30) As String
#End Region
    ''' <summary>
    ''' These paths are fixed from VSXPROJ when the form is constructed, so later changes to VSXPROJ
    ''' do not reach them.
    ''' </summary>
    Dim CRZBAT As String = VSXPROJ & "\CRZ.BAT"
    Dim CRZDAT As String = VSXPROJ & "\CRZ.DAT"
    Dim DATCRZ As String = ""
    Dim SCRZTXT As String = VSXPROJ & "\SCRZ.TXT"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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

End Class
