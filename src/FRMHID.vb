<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMHID
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The tab control's page order comes from the order pages are added to its TabPages
    ''' collection, not from the order of these fields, so TAB2 being declared before TAB1 says
    ''' nothing about which page shows first.
    ''' </summary>
    Friend WithEvents TAB As System.Windows.Forms.TabControl
    Friend WithEvents TAB2 As System.Windows.Forms.TabPage
    Friend WithEvents TAB1 As System.Windows.Forms.TabPage
    Friend WithEvents TAB3 As System.Windows.Forms.TabPage
    Friend WithEvents TAB4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The chosen path is only available after ShowDialog returns DialogResult.OK; on Cancel,
    ''' FileName keeps whatever value it held before.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' TextBox.Text is always a String, so any arithmetic with these boxes needs an explicit
    ''' conversion, and text that is not numeric makes that conversion throw.
    ''' </summary>
    Friend WithEvents TXTB7 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB5 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TXTDESCR As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TXTDISTSM As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TXTDISTPR As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TXTESPCH As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TXTESPQ As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TXTDENS As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TXTLOA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each button raises Click, and WithEvents lets a method with a Handles clause on this field
    ''' receive it without manual AddHandler wiring.
    ''' </summary>
    Friend WithEvents CMDIMPDBAL As System.Windows.Forms.Button
    Friend WithEvents BTRELATORIODOC As System.Windows.Forms.Button
    Friend WithEvents BTSALVAR As System.Windows.Forms.Button
    Friend WithEvents BTSAIR As System.Windows.Forms.Button
    Friend WithEvents BTCALCULAR As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TXTCALADO As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TXTPONTAL As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TXTBOCA As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TXTLPP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' By default a DataGridView adds a new-row placeholder at the end, so Rows.Count is one higher
    ''' than the number of rows holding data unless AllowUserToAddRows is turned off.
    ''' </summary>
    Friend WithEvents DGVBAL As System.Windows.Forms.DataGridView
    Friend WithEvents DGVCONR As System.Windows.Forms.DataGridView
    Friend WithEvents DGVCONS As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Controls placed inside the group box are positioned relative to it, and hiding or disabling
    ''' the box does the same to every control it contains.
    ''' </summary>
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents TXTB10 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB9 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB8 As System.Windows.Forms.TextBox
    Friend WithEvents TXTB6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TXTB4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXTB3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXTB2 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TXTB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' A cell's Value is Nothing until something is written to it, so code that reads this grid's
    ''' cells has to allow for empty cells.
    ''' </summary>
    Friend WithEvents DGVESPL As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Column fields let code refer to a column directly instead of by index or name string, so
    ''' reordering the columns does not change which column these fields point to.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TXTDISTLB As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TXTDISTOR As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These column fields have no number sequence tied to grid position; which grid each one
    ''' belongs to depends on which Columns collection it is added to.
    ''' </summary>
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Because every declaration here is WithEvents, assigning a new instance to one of these
    ''' fields moves its Handles-bound event handlers to the new object and detaches them from the
    ''' old one.
    ''' </summary>
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BTVDA As System.Windows.Forms.Button

    ''' <summary>
    ''' Fields declared with Dim at class level are Private and persist for the life of the form
    ''' instance, so a value set in one handler is still there when another handler runs later.
    ''' </summary>
    Dim ARQHID As String
    Dim LINHA As String
    ''' <summary>
    ''' Integer fields start at 0, so a loop or index that depends on them gives that result until
    ''' they are assigned.
    ''' </summary>
    Dim EE As Integer
    Dim LL As Integer
    Dim KK As Integer

    ''' <summary>
    ''' String fields start as Nothing, so calling an instance method such as Trim or Split on one
    ''' before it has been assigned throws NullReferenceException.
    ''' </summary>
    Dim LINHA1 As String
    Dim LINHA2 As String
    Dim LINHA3 As String

    ''' <summary>
    ''' These arrays have no bounds and start as Nothing, so indexing them or reading Length fails
    ''' until they are assigned, for example from String.Split or ReDim.
    ''' </summary>
    Dim STRX() As String
    Dim STRX1() As String
    Dim STRX2() As String
    Dim STRX3() As String

    ''' <summary>
    ''' Holding these values in shared fields instead of locals means the order in which methods
    ''' fill and read them matters, and a value left from an earlier run stays until it is
    ''' overwritten.
    ''' </summary>
    Dim ISAIDA As String
    Dim IARQ As String
    Dim ILMB As String
    Dim ILING As String
    Dim IRELS As String
    Dim ICORRV As String
    Dim IRFL As String
    Dim IVOL As String
    Dim IDADOS As String
    Dim ITAB As String

    ''' <summary>
    ''' Each of these String fields can hold a copy of a text box's contents; changing the text box
    ''' later does not update the field until the code assigns it again.
    ''' </summary>
    Dim DESCR As String
    Dim XLPP As String
    Dim XBOCA As String
    Dim XPONTA As String
    Dim XCALADO As String
    Dim XLOA As String
    Dim XDENS As String
    Dim XESPQ As String
    Dim XESPCH As String
    Dim XDISTPR As String
    Dim XDISTSM As String
    Dim XPASSO As String
    Dim XNB As String
    Dim XNEB As String
    Dim XDISTOR As String
    Dim XNL As String
    Dim XNEL As String
    Dim XDISTLB As String

    ''' <summary>
    ''' Like the other fields, these are independent per form instance, so two open instances of
    ''' this form do not see each other's values.
    ''' </summary>
    Dim XESP As String
    Dim XBAL As String

    Dim XLDA As String

    ''' <summary>
    ''' Keeping these values as String defers any conversion to the point of use, and parsing at
    ''' that point depends on the current culture's decimal separator unless a culture is specified.
    ''' </summary>
    Dim NB As String
    Dim IB As String
    Dim IGB As String
    Dim NPLD As String

    Dim NPCR As String
    Dim IGCR As String

    Dim NPCV As String
    Dim IGCV As String

    ''' <summary>
    ''' These two strings share the same lifetime as the other fields, so whatever they hold is kept
    ''' from one call to the next until the form is disposed.
    ''' </summary>
    Dim ARQEXE1 As String
    Dim ARQEXE2 As String

End Class
