' Supplies the form's constructor and disposal, and declares state shared across the partial
' class: fixed-size string arrays and file paths built under VSXPROJ.
Partial Public Class FRMHID
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private FLAGARQ As Boolean = True
    Private XESPB(30) As String
    ''' <summary>
    ''' VB array bounds are inclusive upper limits, so each of these holds 31 by 22 strings.
    ''' </summary>
    Private BALZ(30, 21), BALY(30, 21) As String
    Private XCRX(21) As String, XCRY(21) As String, XCRZ(21) As String
    Private XCVX(21) As String, XCVY(21) As String, XCVZ(21) As String
    Private XCSZ(30) As String
    ''' <summary>
    ''' Read when the form is constructed, so VSXPROJ's value at that moment fixes all three paths.
    ''' </summary>
    Private HIDBAT As String = VSXPROJ & "\HID.BAT"
    Private HIDDAT As String = VSXPROJ & "\HID.DAT"
    Private DATHID As String = ""
    Private SHIDTXT As String = VSXPROJ & "\SHID.TXT"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
