' Holds a Windows Forms form that collects fee details for a student record through text boxes,
' combo boxes, date pickers, check boxes and a grid, along with private fields that keep working
' values between its methods. The constructor builds the base form and then calls
' InitializeComponent, and Dispose releases the component container before the base form. Every
' control is a Friend WithEvents field, so handlers declared with Handles clauses are attached to
' whatever control the field holds. The private fields are class-level, so all methods of the form
' read and write the same values.
Namespace Valrador
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFeeCollection
   Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

   ''' <summary>
   ''' The base Form must be constructed before InitializeComponent creates and adds the child
   ''' controls, so MyBase.New has to stay first and InitializeComponent must run before any control
   ''' field is used.
   ''' </summary>
   Public Sub New()
      MyBase.New()

      'This call is required by the Windows Form Designer.
      InitializeComponent()
   End Sub

   ''' <summary>
   ''' Friend lets other code in the same assembly reach these controls. WithEvents means that
   ''' assigning a new control to one of these fields moves any Handles-based handlers from the old
   ''' control to the new one.
   ''' </summary>
   Friend WithEvents Label6 As System.Windows.Forms.Label
   Friend WithEvents Panel1 As System.Windows.Forms.Panel
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents txtAdmNo As System.Windows.Forms.TextBox
   Friend WithEvents cmdGrid As System.Windows.Forms.Button
   Friend WithEvents cmdDelete As System.Windows.Forms.Button
   Friend WithEvents cmdSave As System.Windows.Forms.Button
   Friend WithEvents cmdUpdate As System.Windows.Forms.Button
   Friend WithEvents cmdNew As System.Windows.Forms.Button
   Friend WithEvents cmdExit As System.Windows.Forms.Button
   ''' <summary>
   ''' gridView is declared as the older System.Windows.Forms.DataGrid type, so its members differ
   ''' from those of DataGridView.
   ''' </summary>
   Friend WithEvents gridView As System.Windows.Forms.DataGrid
   Friend WithEvents cmdPrint As System.Windows.Forms.Button
   Friend WithEvents cmdClose As System.Windows.Forms.Button
   Friend WithEvents cmdOut As System.Windows.Forms.Button
   Friend WithEvents cboUpdate As System.Windows.Forms.ComboBox
   Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
   Friend WithEvents Label7 As System.Windows.Forms.Label
   Friend WithEvents txtTotal As System.Windows.Forms.TextBox
   Friend WithEvents Label5 As System.Windows.Forms.Label
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents dtpDated As System.Windows.Forms.DateTimePicker
   Friend WithEvents txtEntryNo As System.Windows.Forms.TextBox
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents Label8 As System.Windows.Forms.Label
   Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
   Friend WithEvents txtSection As System.Windows.Forms.TextBox
   Friend WithEvents txtRoll As System.Windows.Forms.TextBox
   Friend WithEvents Label11 As System.Windows.Forms.Label
   Friend WithEvents txtClass As System.Windows.Forms.TextBox
   Friend WithEvents Label10 As System.Windows.Forms.Label
   Friend WithEvents txtDuesAmount As System.Windows.Forms.TextBox
   Friend WithEvents Label22 As System.Windows.Forms.Label
   Friend WithEvents txtPaidAmount As System.Windows.Forms.TextBox
   Friend WithEvents Label23 As System.Windows.Forms.Label
   Friend WithEvents cboM2 As System.Windows.Forms.ComboBox
   Friend WithEvents cboM1 As System.Windows.Forms.ComboBox
   Friend WithEvents Label28 As System.Windows.Forms.Label
   Friend WithEvents Label29 As System.Windows.Forms.Label
   Friend WithEvents txtPaidStatus As System.Windows.Forms.TextBox
   Friend WithEvents txtSl2 As System.Windows.Forms.TextBox
   Friend WithEvents txtSl1 As System.Windows.Forms.TextBox
   Friend WithEvents Label30 As System.Windows.Forms.Label
   Friend WithEvents cboEx2 As System.Windows.Forms.ComboBox
   Friend WithEvents Label32 As System.Windows.Forms.Label
   Friend WithEvents cboEx1 As System.Windows.Forms.ComboBox
   Friend WithEvents cboAnnual As System.Windows.Forms.ComboBox
   Friend WithEvents Label31 As System.Windows.Forms.Label
   Friend WithEvents cboEx3 As System.Windows.Forms.ComboBox
   Friend WithEvents Label33 As System.Windows.Forms.Label
   Friend WithEvents cboPrev As System.Windows.Forms.ComboBox
   Friend WithEvents dtpToday As System.Windows.Forms.DateTimePicker
   Friend WithEvents txtPrevDues As System.Windows.Forms.TextBox
   Friend WithEvents lblHead30 As System.Windows.Forms.Label
   Friend WithEvents txtHead28 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead28 As System.Windows.Forms.Label
   Friend WithEvents txtHead26 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead26 As System.Windows.Forms.Label
   Friend WithEvents txtHead24 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead24 As System.Windows.Forms.Label
   Friend WithEvents txtHead22 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead22 As System.Windows.Forms.Label
   Friend WithEvents txtHead29 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead29 As System.Windows.Forms.Label
   Friend WithEvents txtHead20 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead20 As System.Windows.Forms.Label
   Friend WithEvents txtHead27 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead27 As System.Windows.Forms.Label
   Friend WithEvents txtHead25 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead25 As System.Windows.Forms.Label
   Friend WithEvents txtHead23 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead23 As System.Windows.Forms.Label
   Friend WithEvents txtHead21 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead21 As System.Windows.Forms.Label
   Friend WithEvents txtHead19 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead19 As System.Windows.Forms.Label
   Friend WithEvents txtHead18 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead18 As System.Windows.Forms.Label
   Friend WithEvents txtHead17 As System.Windows.Forms.TextBox
   Friend WithEvents lblHead17 As System.Windows.Forms.Label
   Friend WithEvents lblPM30 As System.Windows.Forms.Label
   Friend WithEvents lblPM28 As System.Windows.Forms.Label
   Friend WithEvents lblPM26 As System.Windows.Forms.Label
   Friend WithEvents lblPM24 As System.Windows.Forms.Label
   Friend WithEvents lblPM22 As System.Windows.Forms.Label
   Friend WithEvents lblPM20 As System.Windows.Forms.Label
   Friend WithEvents lblPM18 As System.Windows.Forms.Label
   Friend WithEvents lblPM29 As System.Windows.Forms.Label
   Friend WithEvents lblPM27 As System.Windows.Forms.Label
   Friend WithEvents lblPM25 As System.Windows.Forms.Label
   Friend WithEvents lblPM23 As System.Windows.Forms.Label
   Friend WithEvents lblPM21 As System.Windows.Forms.Label
   Friend WithEvents lblPM19 As System.Windows.Forms.Label
   Friend WithEvents lblPM17 As System.Windows.Forms.Label
   Friend WithEvents txtPrevious As System.Windows.Forms.TextBox
   Friend WithEvents Label12 As System.Windows.Forms.Label
   Friend WithEvents txtBackPay As System.Windows.Forms.TextBox
   Friend WithEvents Label13 As System.Windows.Forms.Label
   ''' <summary>
   ''' lblMsg is declared as a TextBox rather than a Label, so the user can select or edit its text
   ''' unless ReadOnly is set.
   ''' </summary>
   Friend WithEvents lblMsg As System.Windows.Forms.TextBox
   Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
   Friend WithEvents Label20 As System.Windows.Forms.Label
   Friend WithEvents txtSearch As System.Windows.Forms.TextBox
   Friend WithEvents cmdSearch As System.Windows.Forms.Button
   Friend WithEvents cmdLast As System.Windows.Forms.Button
   Friend WithEvents cmdNext As System.Windows.Forms.Button
   Friend WithEvents cmdPrev As System.Windows.Forms.Button
   Friend WithEvents cmdFirst As System.Windows.Forms.Button
   Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
   Friend WithEvents cmdPhoto As System.Windows.Forms.Button
   ''' <summary>
   ''' Thirty check boxes, chkHead01 through chkHead30, are declared here out of numeric order. The
   ''' order of field declarations has no effect on layout, tab order or z-order, which come from
   ''' TabIndex and the order of Controls.Add.
   ''' </summary>
   Friend WithEvents chkHead01 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead04 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead10 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead07 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead19 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead16 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead13 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead29 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead26 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead23 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead20 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead17 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead14 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead11 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead08 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead05 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead02 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead28 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead25 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead22 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead30 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead27 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead24 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead21 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead18 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead15 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead12 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead09 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead06 As System.Windows.Forms.CheckBox
   Friend WithEvents chkHead03 As System.Windows.Forms.CheckBox
   Friend WithEvents lblFeeMiscDues As System.Windows.Forms.Label
   Friend WithEvents txtFeeMiscDues As System.Windows.Forms.TextBox
   Friend WithEvents rdoNewAdmission As System.Windows.Forms.RadioButton
   Friend WithEvents rdoOldStudent As System.Windows.Forms.RadioButton
   'Required by the Windows Form Designer
   Private components As System.ComponentModel.IContainer

   'Form overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
      ' disposing is True when Dispose is called from code, and only then may other managed
      ' objects such as the component container be released. On the finalizer path they may
      ' already be finalized.
      If disposing Then
         ' components stays Nothing when no designer component needed a container, so the check
         ' avoids a NullReferenceException.
         If Not (components Is Nothing) Then
            components.Dispose()
         End If
      End If
      ' The base Dispose runs whatever the value of disposing, so the form's window handle and
      ' child controls are released on both paths.
      MyBase.Dispose(disposing)
   End Sub

#End Region

   ''' <summary>
   ''' These counters live at class level, so their values persist between calls and are shared by
   ''' every method that uses them. A method that loops with i or j while calling another method
   ''' that also uses them would see its counter change.
   ''' </summary>
   Private rowcounter, i, j As Integer
   Private AdmNoPrefix, FeeMonth As String
   ''' <summary>
   ''' A Dim field in a class is Private. dbSqlCommand holds Nothing until a command is assigned.
   ''' </summary>
   Dim dbSqlCommand As System.Data.OleDb.OleDbCommand
   ''' <summary>
   ''' flagInsert starts as False and keeps whatever value it was last given for as long as the form
   ''' instance lives.
   ''' </summary>
   Dim flagInsert As Boolean = False
   Dim FullPaid As String
   ''' <summary>
   ''' DuplicateValue starts at 0 because a Decimal field defaults to zero.
   ''' </summary>
   Dim DuplicateValue As Decimal
   Dim Id As String
   ''' <summary>
   ''' mytable1 is Nothing until a DataTable is assigned, so reading its Rows before then raises
   ''' NullReferenceException.
   ''' </summary>
   Dim mytable1 As DataTable
   ''' <summary>
   ''' String fields start as Nothing, not as text, so calling an instance method such as Trim or
   ''' Length on one before it is assigned raises NullReferenceException.
   ''' </summary>
   Private Tut1, Tut2, Tut3, Tut4 As String
   Private Ex1, Ex2, Ex3, PaidColumn, M1, M2, M3, M4 As String
   Private Ann As String
   Private Exa1, Exa2, Exa3 As String
   Private PrevBal, Prev, PreviousDues As String
   Private HostelFee, GroupId, AdmissionStatus As String
   ''' <summary>
   ''' Both flags start as False and persist across events for the life of the form.
   ''' </summary>
   Dim nonNumberEntered As Boolean = False
   Dim flagExit As Boolean = False
   ''' <summary>
   ''' daCompany stays Nothing until an adapter is created and assigned to it.
   ''' </summary>
   Dim daCompany As System.Data.OleDb.OleDbDataAdapter
   ''' <summary>
   ''' Money-like values such as TutionFee and ComputerFee are kept as String, so any arithmetic on
   ''' them needs a conversion such as CDec. That conversion throws InvalidCastException when the
   ''' text is not numeric.
   ''' </summary>
   Private StudentStatus, Mon1, ToMonthNo, FromMonthNo, TutionFee, ComputerFee, Electric, Medical As String
   Private Sports, Library, MonthCount, TransportAllow, HostelFacility, Against As String
   ''' <summary>
   ''' Twelve Boolean fields are named for months and listed from Apr through Mar. Each is False
   ''' until a method sets it.
   ''' </summary>
   Dim Apr, May, Jun, Jul, Aug, Sep, Oct, Nov, Dec, Jan, Feb, Mar As Boolean
   ''' <summary>
   ''' Thirty String fields, Head01 through Head30, share the numbering range of the chkHead01 to
   ''' chkHead30 check boxes. Like the other String fields, each starts as Nothing.
   ''' </summary>
   Private Head01, Head02, Head03, Head04, Head05, Head06 As String
   Private Head07, Head08, Head09, Head10, Head11, Head12 As String
   Private Head13, Head14, Head15, Head16, Head17, Head18 As String
   Private Head19, Head20, Head21, Head22, Head23, Head24 As String
   Private Head25, Head26, Head27, Head28, Head29, Head30 As String
   ''' <summary>
   ''' ServiceCharge, RebateHostel and RebateTransport are also Strings, so the conversion rule
   ''' noted for the fee fields applies before they are used in sums.
   ''' </summary>
   Private ServiceCharge, RebateHostel, RebateTransport As String

End Class
End Namespace
