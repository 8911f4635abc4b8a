<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRMEST
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any part of this partial class attach handlers to these controls with
    ''' a Handles clause, and lets other code in the same assembly reach them directly.
    ''' </summary>
    Friend WithEvents RTB1 As System.Windows.Forms.RichTextBox
    Friend WithEvents DGVSUP As System.Windows.Forms.DataGridView
    Friend WithEvents RTB2 As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level declares Private instance fields, so these values last as long as the
    ''' form and are shared by every method of the partial class; in VB.NET every name before one As
    ''' clause takes that type, so both names here are String.
    ''' </summary>
    Dim ARQEST, ARQSUP As String
    Dim LINHA As String
    Dim EE, LL As Integer
    Dim VALSTR, VALSTR1, VALSTR2 As String
    Dim LINHA1 As String
    ''' <summary>
    ''' All six names are Integer and hold zero until assigned.
    ''' </summary>
    Dim ISAIDA, ICF, IDF, ILING, IRELAT, IREFL As Integer
    Dim NLIN As Integer
    Dim CCC, LINHA2 As String
    Dim XLPP, XBOCA, XPONTA, XCALADO As String
    Dim XPALAGX, XPALAGY, XPALAGZ As String
    Dim NPHID As Integer
    Dim NAKN, NDKN As Integer
    Dim NSUP As Integer
    Dim XPESO, XLCG, XVCG, XDESL As String
    Dim ICRIT, ICRITSUB1, ICRITSUB2 As Integer
    Dim NPLDA, NPEXP As Integer
    ''' <summary>
    ''' All five names are String and hold Nothing until assigned.
    ''' </summary>
    Dim XCRIT, XCRITA, VSER, BPULL, BGATO As String
    Dim PPASS, BPASS As String

    Dim NCOND As Integer
    Dim NCONDX As Integer

    ''' <summary>
    ''' Like the other Dim fields, these are Private and keep their values between calls on the same
    ''' form instance.
    ''' </summary>
    Dim II1, JJ1 As Integer
    Dim ARQEXE1 As String
    Dim ARQEXE2 As String
End Class
