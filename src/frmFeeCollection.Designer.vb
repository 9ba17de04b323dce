Namespace Valrador
Partial Class frmFeeCollection
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtAdmNo = New System.Windows.Forms.TextBox
        Me.cmdGrid = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.gridView = New System.Windows.Forms.DataGrid
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdOut = New System.Windows.Forms.Button
        Me.cboUpdate = New System.Windows.Forms.ComboBox
        Me.txtRemarks = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpDated = New System.Windows.Forms.DateTimePicker
        Me.txtEntryNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboCategory = New System.Windows.Forms.ComboBox
        Me.txtSection = New System.Windows.Forms.TextBox
        Me.txtRoll = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtClass = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDuesAmount = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPaidAmount = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.cboM2 = New System.Windows.Forms.ComboBox
        Me.cboM1 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtPaidStatus = New System.Windows.Forms.TextBox
        Me.txtSl2 = New System.Windows.Forms.TextBox
        Me.txtSl1 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.cboEx2 = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.cboEx1 = New System.Windows.Forms.ComboBox
        Me.cboAnnual = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cboEx3 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.cboPrev = New System.Windows.Forms.ComboBox
        Me.dtpToday = New System.Windows.Forms.DateTimePicker
        Me.txtPrevDues = New System.Windows.Forms.TextBox
        Me.lblHead30 = New System.Windows.Forms.Label
        Me.txtHead28 = New System.Windows.Forms.TextBox
        Me.lblHead28 = New System.Windows.Forms.Label
        Me.txtHead26 = New System.Windows.Forms.TextBox
        Me.lblHead26 = New System.Windows.Forms.Label
        Me.txtHead24 = New System.Windows.Forms.TextBox
        Me.lblHead24 = New System.Windows.Forms.Label
        Me.txtHead22 = New System.Windows.Forms.TextBox
        Me.lblHead22 = New System.Windows.Forms.Label
        Me.txtHead29 = New System.Windows.Forms.TextBox
        Me.lblHead29 = New System.Windows.Forms.Label
        Me.txtHead20 = New System.Windows.Forms.TextBox
        Me.lblHead20 = New System.Windows.Forms.Label
        Me.txtHead27 = New System.Windows.Forms.TextBox
        Me.lblHead27 = New System.Windows.Forms.Label
        Me.txtHead25 = New System.Windows.Forms.TextBox
        Me.lblHead25 = New System.Windows.Forms.Label
        Me.txtHead23 = New System.Windows.Forms.TextBox
        Me.lblHead23 = New System.Windows.Forms.Label
        Me.txtHead21 = New System.Windows.Forms.TextBox
        Me.lblHead21 = New System.Windows.Forms.Label
        Me.txtHead19 = New System.Windows.Forms.TextBox
        Me.lblHead19 = New System.Windows.Forms.Label
        Me.txtHead18 = New System.Windows.Forms.TextBox
        Me.lblHead18 = New System.Windows.Forms.Label
        Me.txtHead17 = New System.Windows.Forms.TextBox
        Me.lblHead17 = New System.Windows.Forms.Label
        Me.lblPM30 = New System.Windows.Forms.Label
        Me.lblPM28 = New System.Windows.Forms.Label
        Me.lblPM26 = New System.Windows.Forms.Label
        Me.lblPM24 = New System.Windows.Forms.Label
        Me.lblPM22 = New System.Windows.Forms.Label
        Me.lblPM20 = New System.Windows.Forms.Label
        Me.lblPM18 = New System.Windows.Forms.Label
        Me.lblPM29 = New System.Windows.Forms.Label
        Me.lblPM27 = New System.Windows.Forms.Label
        Me.lblPM25 = New System.Windows.Forms.Label
        Me.lblPM23 = New System.Windows.Forms.Label
        Me.lblPM21 = New System.Windows.Forms.Label
        Me.lblPM19 = New System.Windows.Forms.Label
        Me.lblPM17 = New System.Windows.Forms.Label
        Me.txtPrevious = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtBackPay = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblMsg = New System.Windows.Forms.TextBox
        Me.chkPreview = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.cmdLast = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.cmdPhoto = New System.Windows.Forms.Button
        Me.chkHead01 = New System.Windows.Forms.CheckBox
        Me.chkHead04 = New System.Windows.Forms.CheckBox
        Me.chkHead10 = New System.Windows.Forms.CheckBox
        Me.chkHead07 = New System.Windows.Forms.CheckBox
        Me.chkHead19 = New System.Windows.Forms.CheckBox
        Me.chkHead16 = New System.Windows.Forms.CheckBox
        Me.chkHead13 = New System.Windows.Forms.CheckBox
        Me.chkHead29 = New System.Windows.Forms.CheckBox
        Me.chkHead26 = New System.Windows.Forms.CheckBox
        Me.chkHead23 = New System.Windows.Forms.CheckBox
        Me.chkHead20 = New System.Windows.Forms.CheckBox
        Me.chkHead17 = New System.Windows.Forms.CheckBox
        Me.chkHead14 = New System.Windows.Forms.CheckBox
        Me.chkHead11 = New System.Windows.Forms.CheckBox
        Me.chkHead08 = New System.Windows.Forms.CheckBox
        Me.chkHead05 = New System.Windows.Forms.CheckBox
        Me.chkHead02 = New System.Windows.Forms.CheckBox
        Me.chkHead28 = New System.Windows.Forms.CheckBox
        Me.chkHead25 = New System.Windows.Forms.CheckBox
        Me.chkHead22 = New System.Windows.Forms.CheckBox
        Me.chkHead30 = New System.Windows.Forms.CheckBox
        Me.chkHead27 = New System.Windows.Forms.CheckBox
        Me.chkHead24 = New System.Windows.Forms.CheckBox
        Me.chkHead21 = New System.Windows.Forms.CheckBox
        Me.chkHead18 = New System.Windows.Forms.CheckBox
        Me.chkHead15 = New System.Windows.Forms.CheckBox
        Me.chkHead12 = New System.Windows.Forms.CheckBox
        Me.chkHead09 = New System.Windows.Forms.CheckBox
        Me.chkHead06 = New System.Windows.Forms.CheckBox
        Me.chkHead03 = New System.Windows.Forms.CheckBox
        Me.lblFeeMiscDues = New System.Windows.Forms.Label
        Me.txtFeeMiscDues = New System.Windows.Forms.TextBox
        Me.rdoNewAdmission = New System.Windows.Forms.RadioButton
        Me.rdoOldStudent = New System.Windows.Forms.RadioButton
        Me.Label35 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboFather = New System.Windows.Forms.ComboBox
        Me.cboName = New System.Windows.Forms.ComboBox
        Me.lblHead06 = New System.Windows.Forms.Label
        Me.txtHead06 = New System.Windows.Forms.TextBox
        Me.txtHead04 = New System.Windows.Forms.TextBox
        Me.lblHead04 = New System.Windows.Forms.Label
        Me.txtHead16 = New System.Windows.Forms.TextBox
        Me.lblHead16 = New System.Windows.Forms.Label
        Me.txtHead14 = New System.Windows.Forms.TextBox
        Me.lblHead14 = New System.Windows.Forms.Label
        Me.txtHead12 = New System.Windows.Forms.TextBox
        Me.lblHead12 = New System.Windows.Forms.Label
        Me.txtHead10 = New System.Windows.Forms.TextBox
        Me.lblHead10 = New System.Windows.Forms.Label
        Me.txtHead02 = New System.Windows.Forms.TextBox
        Me.lblHead02 = New System.Windows.Forms.Label
        Me.txtHead08 = New System.Windows.Forms.TextBox
        Me.lblHead08 = New System.Windows.Forms.Label
        Me.txtHead15 = New System.Windows.Forms.TextBox
        Me.lblHead15 = New System.Windows.Forms.Label
        Me.txtHead13 = New System.Windows.Forms.TextBox
        Me.lblHead13 = New System.Windows.Forms.Label
        Me.txtHead11 = New System.Windows.Forms.TextBox
        Me.lblHead11 = New System.Windows.Forms.Label
        Me.txtHead09 = New System.Windows.Forms.TextBox
        Me.lblHead09 = New System.Windows.Forms.Label
        Me.txtHead03 = New System.Windows.Forms.TextBox
        Me.lblHead03 = New System.Windows.Forms.Label
        Me.txtHead01 = New System.Windows.Forms.TextBox
        Me.lblHead01 = New System.Windows.Forms.Label
        Me.txtHead07 = New System.Windows.Forms.TextBox
        Me.lblHead07 = New System.Windows.Forms.Label
        Me.txtHead05 = New System.Windows.Forms.TextBox
        Me.lblHead05 = New System.Windows.Forms.Label
        Me.lblPM06 = New System.Windows.Forms.Label
        Me.lblPM04 = New System.Windows.Forms.Label
        Me.lblPM16 = New System.Windows.Forms.Label
        Me.lblPM14 = New System.Windows.Forms.Label
        Me.lblPM12 = New System.Windows.Forms.Label
        Me.lblPM10 = New System.Windows.Forms.Label
        Me.lblPM02 = New System.Windows.Forms.Label
        Me.lblPM08 = New System.Windows.Forms.Label
        Me.lblPM03 = New System.Windows.Forms.Label
        Me.lblPM01 = New System.Windows.Forms.Label
        Me.lblPM15 = New System.Windows.Forms.Label
        Me.lblPM13 = New System.Windows.Forms.Label
        Me.lblPM11 = New System.Windows.Forms.Label
        Me.lblPM09 = New System.Windows.Forms.Label
        Me.lblPM07 = New System.Windows.Forms.Label
        Me.lblPM05 = New System.Windows.Forms.Label
        Me.txtHead30 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Admission No"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkHead01)
        Me.Panel1.Controls.Add(Me.lblHead01)
        Me.Panel1.Controls.Add(Me.txtHead01)
        Me.Panel1.Controls.Add(Me.lblPM01)
        Me.Panel1.Controls.Add(Me.chkHead02)
        Me.Panel1.Controls.Add(Me.lblHead02)
        Me.Panel1.Controls.Add(Me.txtHead02)
        Me.Panel1.Controls.Add(Me.lblPM02)
        Me.Panel1.Controls.Add(Me.chkHead03)
        Me.Panel1.Controls.Add(Me.lblHead03)
        Me.Panel1.Controls.Add(Me.txtHead03)
        Me.Panel1.Controls.Add(Me.lblPM03)
        Me.Panel1.Controls.Add(Me.chkHead04)
        Me.Panel1.Controls.Add(Me.lblHead04)
        Me.Panel1.Controls.Add(Me.txtHead04)
        Me.Panel1.Controls.Add(Me.lblPM04)
        Me.Panel1.Controls.Add(Me.chkHead05)
        Me.Panel1.Controls.Add(Me.lblHead05)
        Me.Panel1.Controls.Add(Me.txtHead05)
        Me.Panel1.Controls.Add(Me.lblPM05)
        Me.Panel1.Controls.Add(Me.chkHead06)
        Me.Panel1.Controls.Add(Me.lblHead06)
        Me.Panel1.Controls.Add(Me.txtHead06)
        Me.Panel1.Controls.Add(Me.lblPM06)
        Me.Panel1.Controls.Add(Me.chkHead07)
        Me.Panel1.Controls.Add(Me.lblHead07)
        Me.Panel1.Controls.Add(Me.txtHead07)
        Me.Panel1.Controls.Add(Me.lblPM07)
        Me.Panel1.Controls.Add(Me.chkHead08)
        Me.Panel1.Controls.Add(Me.lblHead08)
        Me.Panel1.Controls.Add(Me.txtHead08)
        Me.Panel1.Controls.Add(Me.lblPM08)
        Me.Panel1.Controls.Add(Me.chkHead09)
        Me.Panel1.Controls.Add(Me.lblHead09)
        Me.Panel1.Controls.Add(Me.txtHead09)
        Me.Panel1.Controls.Add(Me.lblPM09)
        Me.Panel1.Controls.Add(Me.chkHead10)
        Me.Panel1.Controls.Add(Me.lblHead10)
        Me.Panel1.Controls.Add(Me.txtHead10)
        Me.Panel1.Controls.Add(Me.lblPM10)
        Me.Panel1.Controls.Add(Me.chkHead11)
        Me.Panel1.Controls.Add(Me.lblHead11)
        Me.Panel1.Controls.Add(Me.txtHead11)
        Me.Panel1.Controls.Add(Me.lblPM11)
        Me.Panel1.Controls.Add(Me.chkHead12)
        Me.Panel1.Controls.Add(Me.lblHead12)
        Me.Panel1.Controls.Add(Me.txtHead12)
        Me.Panel1.Controls.Add(Me.lblPM12)
        Me.Panel1.Controls.Add(Me.chkHead13)
        Me.Panel1.Controls.Add(Me.lblHead13)
        Me.Panel1.Controls.Add(Me.txtHead13)
        Me.Panel1.Controls.Add(Me.lblPM13)
        Me.Panel1.Controls.Add(Me.chkHead14)
        Me.Panel1.Controls.Add(Me.lblHead14)
        Me.Panel1.Controls.Add(Me.txtHead14)
        Me.Panel1.Controls.Add(Me.lblPM14)
        Me.Panel1.Controls.Add(Me.chkHead15)
        Me.Panel1.Controls.Add(Me.lblHead15)
        Me.Panel1.Controls.Add(Me.txtHead15)
        Me.Panel1.Controls.Add(Me.lblPM15)
        Me.Panel1.Controls.Add(Me.chkHead16)
        Me.Panel1.Controls.Add(Me.lblHead16)
        Me.Panel1.Controls.Add(Me.txtHead16)
        Me.Panel1.Controls.Add(Me.lblPM16)
        Me.Panel1.Controls.Add(Me.chkHead17)
        Me.Panel1.Controls.Add(Me.lblHead17)
        Me.Panel1.Controls.Add(Me.txtHead17)
        Me.Panel1.Controls.Add(Me.lblPM17)
        Me.Panel1.Controls.Add(Me.chkHead18)
        Me.Panel1.Controls.Add(Me.lblHead18)
        Me.Panel1.Controls.Add(Me.txtHead18)
        Me.Panel1.Controls.Add(Me.lblPM18)
        Me.Panel1.Controls.Add(Me.chkHead19)
        Me.Panel1.Controls.Add(Me.lblHead19)
        Me.Panel1.Controls.Add(Me.txtHead19)
        Me.Panel1.Controls.Add(Me.lblPM19)
        Me.Panel1.Controls.Add(Me.chkHead20)
        Me.Panel1.Controls.Add(Me.lblHead20)
        Me.Panel1.Controls.Add(Me.txtHead20)
        Me.Panel1.Controls.Add(Me.lblPM20)
        Me.Panel1.Controls.Add(Me.chkHead21)
        Me.Panel1.Controls.Add(Me.lblHead21)
        Me.Panel1.Controls.Add(Me.txtHead21)
        Me.Panel1.Controls.Add(Me.lblPM21)
        Me.Panel1.Controls.Add(Me.chkHead22)
        Me.Panel1.Controls.Add(Me.lblHead22)
        Me.Panel1.Controls.Add(Me.txtHead22)
        Me.Panel1.Controls.Add(Me.lblPM22)
        Me.Panel1.Controls.Add(Me.chkHead23)
        Me.Panel1.Controls.Add(Me.lblHead23)
        Me.Panel1.Controls.Add(Me.txtHead23)
        Me.Panel1.Controls.Add(Me.lblPM23)
        Me.Panel1.Controls.Add(Me.chkHead24)
        Me.Panel1.Controls.Add(Me.lblHead24)
        Me.Panel1.Controls.Add(Me.txtHead24)
        Me.Panel1.Controls.Add(Me.lblPM24)
        Me.Panel1.Controls.Add(Me.chkHead25)
        Me.Panel1.Controls.Add(Me.lblHead25)
        Me.Panel1.Controls.Add(Me.txtHead25)
        Me.Panel1.Controls.Add(Me.lblPM25)
        Me.Panel1.Controls.Add(Me.chkHead26)
        Me.Panel1.Controls.Add(Me.lblHead26)
        Me.Panel1.Controls.Add(Me.txtHead26)
        Me.Panel1.Controls.Add(Me.lblPM26)
        Me.Panel1.Controls.Add(Me.chkHead27)
        Me.Panel1.Controls.Add(Me.lblHead27)
        Me.Panel1.Controls.Add(Me.txtHead27)
        Me.Panel1.Controls.Add(Me.lblPM27)
        Me.Panel1.Controls.Add(Me.chkHead28)
        Me.Panel1.Controls.Add(Me.lblHead28)
        Me.Panel1.Controls.Add(Me.txtHead28)
        Me.Panel1.Controls.Add(Me.lblPM28)
        Me.Panel1.Controls.Add(Me.chkHead29)
        Me.Panel1.Controls.Add(Me.lblHead29)
        Me.Panel1.Controls.Add(Me.txtHead29)
        Me.Panel1.Controls.Add(Me.lblPM29)
        Me.Panel1.Controls.Add(Me.chkHead30)
        Me.Panel1.Controls.Add(Me.lblHead30)
        Me.Panel1.Controls.Add(Me.txtHead30)
        Me.Panel1.Controls.Add(Me.lblPM30)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(10, 287)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(975, 272)
        Me.Panel1.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fee Collection"
        '
        'txtAdmNo
        '
        Me.txtAdmNo.Location = New System.Drawing.Point(110, 102)
        Me.txtAdmNo.Name = "txtAdmNo"
        Me.txtAdmNo.Size = New System.Drawing.Size(125, 20)
        Me.txtAdmNo.TabIndex = 20
        '
        'cmdGrid
        '
        Me.cmdGrid.Location = New System.Drawing.Point(414, 632)
        Me.cmdGrid.Name = "cmdGrid"
        Me.cmdGrid.Size = New System.Drawing.Size(70, 28)
        Me.cmdGrid.TabIndex = 70
        Me.cmdGrid.Text = "&Grid"
        Me.cmdGrid.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(338, 632)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(70, 28)
        Me.cmdDelete.TabIndex = 69
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(186, 632)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(70, 28)
        Me.cmdSave.TabIndex = 67
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Location = New System.Drawing.Point(262, 632)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(70, 28)
        Me.cmdUpdate.TabIndex = 68
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Location = New System.Drawing.Point(110, 632)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(70, 28)
        Me.cmdNew.TabIndex = 66
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(642, 632)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 28)
        Me.cmdExit.TabIndex = 73
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'gridView
        '
        Me.gridView.DataMember = ""
        Me.gridView.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridView.Location = New System.Drawing.Point(10, 40)
        Me.gridView.Name = "gridView"
        Me.gridView.Size = New System.Drawing.Size(975, 519)
        Me.gridView.TabIndex = 76
        Me.gridView.Visible = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(490, 632)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(70, 28)
        Me.cmdPrint.TabIndex = 71
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(880, 632)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 28)
        Me.cmdClose.TabIndex = 74
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        Me.cmdClose.Visible = False
        '
        'cmdOut
        '
        Me.cmdOut.Location = New System.Drawing.Point(566, 632)
        Me.cmdOut.Name = "cmdOut"
        Me.cmdOut.Size = New System.Drawing.Size(70, 28)
        Me.cmdOut.TabIndex = 72
        Me.cmdOut.Text = "&Out"
        Me.cmdOut.UseVisualStyleBackColor = True
        '
        'cboUpdate
        '
        Me.cboUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(215, 42)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(100, 21)
        Me.cboUpdate.TabIndex = 3
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(110, 600)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(420, 20)
        Me.txtRemarks.TabIndex = 64
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 603)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Remarks"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(255, 570)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(90, 20)
        Me.txtTotal.TabIndex = 57
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(215, 573)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "Total"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(330, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Date"
        '
        'dtpDated
        '
        Me.dtpDated.CustomFormat = "dd-MMM-yy"
        Me.dtpDated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDated.Location = New System.Drawing.Point(370, 42)
        Me.dtpDated.Name = "dtpDated"
        Me.dtpDated.Size = New System.Drawing.Size(100, 20)
        Me.dtpDated.TabIndex = 5
        '
        'txtEntryNo
        '
        Me.txtEntryNo.Location = New System.Drawing.Point(110, 42)
        Me.txtEntryNo.Name = "txtEntryNo"
        Me.txtEntryNo.Size = New System.Drawing.Size(100, 20)
        Me.txtEntryNo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Entry No"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(330, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Category"
        '
        'cboCategory
        '
        Me.cboCategory.FormattingEnabled = True
        Me.cboCategory.Items.AddRange(New Object() {"Old Admission", "New Admission"})
        Me.cboCategory.Location = New System.Drawing.Point(440, 102)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(140, 21)
        Me.cboCategory.TabIndex = 22
        '
        'txtSection
        '
        Me.txtSection.Location = New System.Drawing.Point(310, 162)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Size = New System.Drawing.Size(60, 20)
        Me.txtSection.TabIndex = 30
        '
        'txtRoll
        '
        Me.txtRoll.Location = New System.Drawing.Point(375, 162)
        Me.txtRoll.Name = "txtRoll"
        Me.txtRoll.Size = New System.Drawing.Size(60, 20)
        Me.txtRoll.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(200, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Section / Roll No"
        '
        'txtClass
        '
        Me.txtClass.Location = New System.Drawing.Point(110, 162)
        Me.txtClass.Name = "txtClass"
        Me.txtClass.Size = New System.Drawing.Size(80, 20)
        Me.txtClass.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Class"
        '
        'txtDuesAmount
        '
        Me.txtDuesAmount.Location = New System.Drawing.Point(765, 570)
        Me.txtDuesAmount.Name = "txtDuesAmount"
        Me.txtDuesAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtDuesAmount.TabIndex = 62
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(680, 573)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 13)
        Me.Label22.TabIndex = 61
        Me.Label22.Text = "Dues Amount"
        '
        'txtPaidAmount
        '
        Me.txtPaidAmount.Location = New System.Drawing.Point(440, 570)
        Me.txtPaidAmount.Name = "txtPaidAmount"
        Me.txtPaidAmount.ReadOnly = True
        Me.txtPaidAmount.Size = New System.Drawing.Size(90, 20)
        Me.txtPaidAmount.TabIndex = 59
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(360, 573)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 13)
        Me.Label23.TabIndex = 58
        Me.Label23.Text = "Paid Amount"
        '
        'cboM2
        '
        Me.cboM2.FormattingEnabled = True
        Me.cboM2.Items.AddRange(New Object() {"Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Jan", "Feb", "Mar", "No"})
        Me.cboM2.Location = New System.Drawing.Point(260, 197)
        Me.cboM2.Name = "cboM2"
        Me.cboM2.Size = New System.Drawing.Size(70, 21)
        Me.cboM2.TabIndex = 37
        '
        'cboM1
        '
        Me.cboM1.FormattingEnabled = True
        Me.cboM1.Items.AddRange(New Object() {"Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Jan", "Feb", "Mar", "No"})
        Me.cboM1.Location = New System.Drawing.Point(110, 197)
        Me.cboM1.Name = "cboM1"
        Me.cboM1.Size = New System.Drawing.Size(70, 21)
        Me.cboM1.TabIndex = 35
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 200)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 13)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "From Month"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(200, 200)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 13)
        Me.Label29.TabIndex = 36
        Me.Label29.Text = "To Month"
        '
        'txtPaidStatus
        '
        Me.txtPaidStatus.Location = New System.Drawing.Point(340, 197)
        Me.txtPaidStatus.Name = "txtPaidStatus"
        Me.txtPaidStatus.Size = New System.Drawing.Size(40, 20)
        Me.txtPaidStatus.TabIndex = 38
        '
        'txtSl2
        '
        Me.txtSl2.Location = New System.Drawing.Point(175, 72)
        Me.txtSl2.Name = "txtSl2"
        Me.txtSl2.Size = New System.Drawing.Size(60, 20)
        Me.txtSl2.TabIndex = 11
        '
        'txtSl1
        '
        Me.txtSl1.Location = New System.Drawing.Point(110, 72)
        Me.txtSl1.Name = "txtSl1"
        Me.txtSl1.Size = New System.Drawing.Size(60, 20)
        Me.txtSl1.TabIndex = 10
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Serial No"
        '
        'cboEx2
        '
        Me.cboEx2.FormattingEnabled = True
        Me.cboEx2.Items.AddRange(New Object() {"Exa2", "No"})
        Me.cboEx2.Location = New System.Drawing.Point(375, 257)
        Me.cboEx2.Name = "cboEx2"
        Me.cboEx2.Size = New System.Drawing.Size(70, 21)
        Me.cboEx2.TabIndex = 50
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(200, 260)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 13)
        Me.Label32.TabIndex = 48
        Me.Label32.Text = "Exam 1 / Exam 2"
        '
        'cboEx1
        '
        Me.cboEx1.FormattingEnabled = True
        Me.cboEx1.Items.AddRange(New Object() {"Exa1", "No"})
        Me.cboEx1.Location = New System.Drawing.Point(300, 257)
        Me.cboEx1.Name = "cboEx1"
        Me.cboEx1.Size = New System.Drawing.Size(70, 21)
        Me.cboEx1.TabIndex = 49
        '
        'cboAnnual
        '
        Me.cboAnnual.FormattingEnabled = True
        Me.cboAnnual.Items.AddRange(New Object() {"Ann", "No"})
        Me.cboAnnual.Location = New System.Drawing.Point(110, 257)
        Me.cboAnnual.Name = "cboAnnual"
        Me.cboAnnual.Size = New System.Drawing.Size(70, 21)
        Me.cboAnnual.TabIndex = 47
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 260)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "Annual"
        '
        'cboEx3
        '
        Me.cboEx3.FormattingEnabled = True
        Me.cboEx3.Items.AddRange(New Object() {"Exa3", "No"})
        Me.cboEx3.Location = New System.Drawing.Point(510, 257)
        Me.cboEx3.Name = "cboEx3"
        Me.cboEx3.Size = New System.Drawing.Size(70, 21)
        Me.cboEx3.TabIndex = 52
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(460, 260)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "Exam 3"
        '
        'cboPrev
        '
        Me.cboPrev.FormattingEnabled = True
        Me.cboPrev.Items.AddRange(New Object() {"Prev", "No"})
        Me.cboPrev.Location = New System.Drawing.Point(110, 227)
        Me.cboPrev.Name = "cboPrev"
        Me.cboPrev.Size = New System.Drawing.Size(70, 21)
        Me.cboPrev.TabIndex = 40
        '
        'dtpToday
        '
        Me.dtpToday.CustomFormat = "dd-MMM-yy"
        Me.dtpToday.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpToday.Location = New System.Drawing.Point(480, 42)
        Me.dtpToday.Name = "dtpToday"
        Me.dtpToday.Size = New System.Drawing.Size(100, 20)
        Me.dtpToday.TabIndex = 6
        '
        'txtPrevDues
        '
        Me.txtPrevDues.Location = New System.Drawing.Point(370, 227)
        Me.txtPrevDues.Name = "txtPrevDues"
        Me.txtPrevDues.Size = New System.Drawing.Size(90, 20)
        Me.txtPrevDues.TabIndex = 43
        '
        'lblHead30
        '
        Me.lblHead30.Location = New System.Drawing.Point(670, 245)
        Me.lblHead30.Name = "lblHead30"
        Me.lblHead30.Size = New System.Drawing.Size(130, 13)
        Me.lblHead30.TabIndex = 117
        Me.lblHead30.Visible = False
        '
        'txtHead28
        '
        Me.txtHead28.Location = New System.Drawing.Point(802, 190)
        Me.txtHead28.Name = "txtHead28"
        Me.txtHead28.ReadOnly = True
        Me.txtHead28.Size = New System.Drawing.Size(85, 20)
        Me.txtHead28.TabIndex = 110
        Me.txtHead28.Visible = False
        '
        'lblHead28
        '
        Me.lblHead28.Location = New System.Drawing.Point(670, 193)
        Me.lblHead28.Name = "lblHead28"
        Me.lblHead28.Size = New System.Drawing.Size(130, 13)
        Me.lblHead28.TabIndex = 109
        Me.lblHead28.Visible = False
        '
        'txtHead26
        '
        Me.txtHead26.Location = New System.Drawing.Point(802, 138)
        Me.txtHead26.Name = "txtHead26"
        Me.txtHead26.ReadOnly = True
        Me.txtHead26.Size = New System.Drawing.Size(85, 20)
        Me.txtHead26.TabIndex = 102
        Me.txtHead26.Visible = False
        '
        'lblHead26
        '
        Me.lblHead26.Location = New System.Drawing.Point(670, 141)
        Me.lblHead26.Name = "lblHead26"
        Me.lblHead26.Size = New System.Drawing.Size(130, 13)
        Me.lblHead26.TabIndex = 101
        Me.lblHead26.Visible = False
        '
        'txtHead24
        '
        Me.txtHead24.Location = New System.Drawing.Point(802, 86)
        Me.txtHead24.Name = "txtHead24"
        Me.txtHead24.ReadOnly = True
        Me.txtHead24.Size = New System.Drawing.Size(85, 20)
        Me.txtHead24.TabIndex = 94
        Me.txtHead24.Visible = False
        '
        'lblHead24
        '
        Me.lblHead24.Location = New System.Drawing.Point(670, 89)
        Me.lblHead24.Name = "lblHead24"
        Me.lblHead24.Size = New System.Drawing.Size(130, 13)
        Me.lblHead24.TabIndex = 93
        Me.lblHead24.Visible = False
        '
        'txtHead22
        '
        Me.txtHead22.Location = New System.Drawing.Point(802, 34)
        Me.txtHead22.Name = "txtHead22"
        Me.txtHead22.ReadOnly = True
        Me.txtHead22.Size = New System.Drawing.Size(85, 20)
        Me.txtHead22.TabIndex = 86
        Me.txtHead22.Visible = False
        '
        'lblHead22
        '
        Me.lblHead22.Location = New System.Drawing.Point(670, 37)
        Me.lblHead22.Name = "lblHead22"
        Me.lblHead22.Size = New System.Drawing.Size(130, 13)
        Me.lblHead22.TabIndex = 85
        Me.lblHead22.Visible = False
        '
        'txtHead29
        '
        Me.txtHead29.Location = New System.Drawing.Point(802, 216)
        Me.txtHead29.Name = "txtHead29"
        Me.txtHead29.ReadOnly = True
        Me.txtHead29.Size = New System.Drawing.Size(85, 20)
        Me.txtHead29.TabIndex = 114
        Me.txtHead29.Visible = False
        '
        'lblHead29
        '
        Me.lblHead29.Location = New System.Drawing.Point(670, 219)
        Me.lblHead29.Name = "lblHead29"
        Me.lblHead29.Size = New System.Drawing.Size(130, 13)
        Me.lblHead29.TabIndex = 113
        Me.lblHead29.Visible = False
        '
        'txtHead20
        '
        Me.txtHead20.Location = New System.Drawing.Point(480, 242)
        Me.txtHead20.Name = "txtHead20"
        Me.txtHead20.ReadOnly = True
        Me.txtHead20.Size = New System.Drawing.Size(85, 20)
        Me.txtHead20.TabIndex = 78
        Me.txtHead20.Visible = False
        '
        'lblHead20
        '
        Me.lblHead20.Location = New System.Drawing.Point(348, 245)
        Me.lblHead20.Name = "lblHead20"
        Me.lblHead20.Size = New System.Drawing.Size(130, 13)
        Me.lblHead20.TabIndex = 77
        Me.lblHead20.Visible = False
        '
        'txtHead27
        '
        Me.txtHead27.Location = New System.Drawing.Point(802, 164)
        Me.txtHead27.Name = "txtHead27"
        Me.txtHead27.ReadOnly = True
        Me.txtHead27.Size = New System.Drawing.Size(85, 20)
        Me.txtHead27.TabIndex = 106
        Me.txtHead27.Visible = False
        '
        'lblHead27
        '
        Me.lblHead27.Location = New System.Drawing.Point(670, 167)
        Me.lblHead27.Name = "lblHead27"
        Me.lblHead27.Size = New System.Drawing.Size(130, 13)
        Me.lblHead27.TabIndex = 105
        Me.lblHead27.Visible = False
        '
        'txtHead25
        '
        Me.txtHead25.Location = New System.Drawing.Point(802, 112)
        Me.txtHead25.Name = "txtHead25"
        Me.txtHead25.ReadOnly = True
        Me.txtHead25.Size = New System.Drawing.Size(85, 20)
        Me.txtHead25.TabIndex = 98
        Me.txtHead25.Visible = False
        '
        'lblHead25
        '
        Me.lblHead25.Location = New System.Drawing.Point(670, 115)
        Me.lblHead25.Name = "lblHead25"
        Me.lblHead25.Size = New System.Drawing.Size(130, 13)
        Me.lblHead25.TabIndex = 97
        Me.lblHead25.Visible = False
        '
        'txtHead23
        '
        Me.txtHead23.Location = New System.Drawing.Point(802, 60)
        Me.txtHead23.Name = "txtHead23"
        Me.txtHead23.ReadOnly = True
        Me.txtHead23.Size = New System.Drawing.Size(85, 20)
        Me.txtHead23.TabIndex = 90
        Me.txtHead23.Visible = False
        '
        'lblHead23
        '
        Me.lblHead23.Location = New System.Drawing.Point(670, 63)
        Me.lblHead23.Name = "lblHead23"
        Me.lblHead23.Size = New System.Drawing.Size(130, 13)
        Me.lblHead23.TabIndex = 89
        Me.lblHead23.Visible = False
        '
        'txtHead21
        '
        Me.txtHead21.Location = New System.Drawing.Point(802, 8)
        Me.txtHead21.Name = "txtHead21"
        Me.txtHead21.ReadOnly = True
        Me.txtHead21.Size = New System.Drawing.Size(85, 20)
        Me.txtHead21.TabIndex = 82
        Me.txtHead21.Visible = False
        '
        'lblHead21
        '
        Me.lblHead21.Location = New System.Drawing.Point(670, 11)
        Me.lblHead21.Name = "lblHead21"
        Me.lblHead21.Size = New System.Drawing.Size(130, 13)
        Me.lblHead21.TabIndex = 81
        Me.lblHead21.Visible = False
        '
        'txtHead19
        '
        Me.txtHead19.Location = New System.Drawing.Point(480, 216)
        Me.txtHead19.Name = "txtHead19"
        Me.txtHead19.ReadOnly = True
        Me.txtHead19.Size = New System.Drawing.Size(85, 20)
        Me.txtHead19.TabIndex = 74
        Me.txtHead19.Visible = False
        '
        'lblHead19
        '
        Me.lblHead19.Location = New System.Drawing.Point(348, 219)
        Me.lblHead19.Name = "lblHead19"
        Me.lblHead19.Size = New System.Drawing.Size(130, 13)
        Me.lblHead19.TabIndex = 73
        Me.lblHead19.Visible = False
        '
        'txtHead18
        '
        Me.txtHead18.Location = New System.Drawing.Point(480, 190)
        Me.txtHead18.Name = "txtHead18"
        Me.txtHead18.ReadOnly = True
        Me.txtHead18.Size = New System.Drawing.Size(85, 20)
        Me.txtHead18.TabIndex = 70
        Me.txtHead18.Visible = False
        '
        'lblHead18
        '
        Me.lblHead18.Location = New System.Drawing.Point(348, 193)
        Me.lblHead18.Name = "lblHead18"
        Me.lblHead18.Size = New System.Drawing.Size(130, 13)
        Me.lblHead18.TabIndex = 69
        Me.lblHead18.Visible = False
        '
        'txtHead17
        '
        Me.txtHead17.Location = New System.Drawing.Point(480, 164)
        Me.txtHead17.Name = "txtHead17"
        Me.txtHead17.ReadOnly = True
        Me.txtHead17.Size = New System.Drawing.Size(85, 20)
        Me.txtHead17.TabIndex = 66
        Me.txtHead17.Visible = False
        '
        'lblHead17
        '
        Me.lblHead17.Location = New System.Drawing.Point(348, 167)
        Me.lblHead17.Name = "lblHead17"
        Me.lblHead17.Size = New System.Drawing.Size(130, 13)
        Me.lblHead17.TabIndex = 65
        Me.lblHead17.Visible = False
        '
        'lblPM30
        '
        Me.lblPM30.Location = New System.Drawing.Point(892, 245)
        Me.lblPM30.Name = "lblPM30"
        Me.lblPM30.Size = New System.Drawing.Size(75, 13)
        Me.lblPM30.TabIndex = 119
        '
        'lblPM28
        '
        Me.lblPM28.Location = New System.Drawing.Point(892, 193)
        Me.lblPM28.Name = "lblPM28"
        Me.lblPM28.Size = New System.Drawing.Size(75, 13)
        Me.lblPM28.TabIndex = 111
        '
        'lblPM26
        '
        Me.lblPM26.Location = New System.Drawing.Point(892, 141)
        Me.lblPM26.Name = "lblPM26"
        Me.lblPM26.Size = New System.Drawing.Size(75, 13)
        Me.lblPM26.TabIndex = 103
        '
        'lblPM24
        '
        Me.lblPM24.Location = New System.Drawing.Point(892, 89)
        Me.lblPM24.Name = "lblPM24"
        Me.lblPM24.Size = New System.Drawing.Size(75, 13)
        Me.lblPM24.TabIndex = 95
        '
        'lblPM22
        '
        Me.lblPM22.Location = New System.Drawing.Point(892, 37)
        Me.lblPM22.Name = "lblPM22"
        Me.lblPM22.Size = New System.Drawing.Size(75, 13)
        Me.lblPM22.TabIndex = 87
        '
        'lblPM20
        '
        Me.lblPM20.Location = New System.Drawing.Point(570, 245)
        Me.lblPM20.Name = "lblPM20"
        Me.lblPM20.Size = New System.Drawing.Size(75, 13)
        Me.lblPM20.TabIndex = 79
        '
        'lblPM18
        '
        Me.lblPM18.Location = New System.Drawing.Point(570, 193)
        Me.lblPM18.Name = "lblPM18"
        Me.lblPM18.Size = New System.Drawing.Size(75, 13)
        Me.lblPM18.TabIndex = 71
        '
        'lblPM29
        '
        Me.lblPM29.Location = New System.Drawing.Point(892, 219)
        Me.lblPM29.Name = "lblPM29"
        Me.lblPM29.Size = New System.Drawing.Size(75, 13)
        Me.lblPM29.TabIndex = 115
        '
        'lblPM27
        '
        Me.lblPM27.Location = New System.Drawing.Point(892, 167)
        Me.lblPM27.Name = "lblPM27"
        Me.lblPM27.Size = New System.Drawing.Size(75, 13)
        Me.lblPM27.TabIndex = 107
        '
        'lblPM25
        '
        Me.lblPM25.Location = New System.Drawing.Point(892, 115)
        Me.lblPM25.Name = "lblPM25"
        Me.lblPM25.Size = New System.Drawing.Size(75, 13)
        Me.lblPM25.TabIndex = 99
        '
        'lblPM23
        '
        Me.lblPM23.Location = New System.Drawing.Point(892, 63)
        Me.lblPM23.Name = "lblPM23"
        Me.lblPM23.Size = New System.Drawing.Size(75, 13)
        Me.lblPM23.TabIndex = 91
        '
        'lblPM21
        '
        Me.lblPM21.Location = New System.Drawing.Point(892, 11)
        Me.lblPM21.Name = "lblPM21"
        Me.lblPM21.Size = New System.Drawing.Size(75, 13)
        Me.lblPM21.TabIndex = 83
        '
        'lblPM19
        '
        Me.lblPM19.Location = New System.Drawing.Point(570, 219)
        Me.lblPM19.Name = "lblPM19"
        Me.lblPM19.Size = New System.Drawing.Size(75, 13)
        Me.lblPM19.TabIndex = 75
        '
        'lblPM17
        '
        Me.lblPM17.Location = New System.Drawing.Point(570, 167)
        Me.lblPM17.Name = "lblPM17"
        Me.lblPM17.Size = New System.Drawing.Size(75, 13)
        Me.lblPM17.TabIndex = 67
        '
        'txtPrevious
        '
        Me.txtPrevious.Location = New System.Drawing.Point(190, 227)
        Me.txtPrevious.Name = "txtPrevious"
        Me.txtPrevious.Size = New System.Drawing.Size(90, 20)
        Me.txtPrevious.TabIndex = 41
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 230)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Previous"
        '
        'txtBackPay
        '
        Me.txtBackPay.Location = New System.Drawing.Point(110, 570)
        Me.txtBackPay.Name = "txtBackPay"
        Me.txtBackPay.Size = New System.Drawing.Size(90, 20)
        Me.txtBackPay.TabIndex = 55
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 573)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Back Pay"
        '
        'lblMsg
        '
        Me.lblMsg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblMsg.Location = New System.Drawing.Point(110, 668)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.ReadOnly = True
        Me.lblMsg.Size = New System.Drawing.Size(600, 16)
        Me.lblMsg.TabIndex = 75
        Me.lblMsg.TabStop = False
        Me.lblMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkPreview
        '
        Me.chkPreview.AutoSize = True
        Me.chkPreview.Location = New System.Drawing.Point(540, 602)
        Me.chkPreview.Name = "chkPreview"
        Me.chkPreview.Size = New System.Drawing.Size(66, 17)
        Me.chkPreview.TabIndex = 65
        Me.chkPreview.Text = "Preview"
        Me.chkPreview.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(330, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(106, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Search Receipt No"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(440, 72)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(100, 20)
        Me.txtSearch.TabIndex = 13
        '
        'cmdSearch
        '
        Me.cmdSearch.Location = New System.Drawing.Point(545, 70)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(60, 25)
        Me.cmdSearch.TabIndex = 14
        Me.cmdSearch.Text = "&Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'cmdLast
        '
        Me.cmdLast.Location = New System.Drawing.Point(724, 70)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(35, 25)
        Me.cmdLast.TabIndex = 18
        Me.cmdLast.Text = ">|"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(686, 70)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(35, 25)
        Me.cmdNext.TabIndex = 17
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrev
        '
        Me.cmdPrev.Location = New System.Drawing.Point(648, 70)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(35, 25)
        Me.cmdPrev.TabIndex = 16
        Me.cmdPrev.Text = "<"
        Me.cmdPrev.UseVisualStyleBackColor = True
        '
        'cmdFirst
        '
        Me.cmdFirst.Location = New System.Drawing.Point(610, 70)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(35, 25)
        Me.cmdFirst.TabIndex = 15
        Me.cmdFirst.Text = "|<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(860, 42)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(120, 130)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 32
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'cmdPhoto
        '
        Me.cmdPhoto.Location = New System.Drawing.Point(860, 177)
        Me.cmdPhoto.Name = "cmdPhoto"
        Me.cmdPhoto.Size = New System.Drawing.Size(120, 25)
        Me.cmdPhoto.TabIndex = 33
        Me.cmdPhoto.Text = "P&hoto"
        Me.cmdPhoto.UseVisualStyleBackColor = True
        '
        'chkHead01
        '
        Me.chkHead01.Location = New System.Drawing.Point(8, 10)
        Me.chkHead01.Name = "chkHead01"
        Me.chkHead01.Size = New System.Drawing.Size(15, 14)
        Me.chkHead01.TabIndex = 0
        Me.chkHead01.UseVisualStyleBackColor = True
        Me.chkHead01.Visible = False
        '
        'chkHead04
        '
        Me.chkHead04.Location = New System.Drawing.Point(8, 88)
        Me.chkHead04.Name = "chkHead04"
        Me.chkHead04.Size = New System.Drawing.Size(15, 14)
        Me.chkHead04.TabIndex = 12
        Me.chkHead04.UseVisualStyleBackColor = True
        Me.chkHead04.Visible = False
        '
        'chkHead10
        '
        Me.chkHead10.Location = New System.Drawing.Point(8, 244)
        Me.chkHead10.Name = "chkHead10"
        Me.chkHead10.Size = New System.Drawing.Size(15, 14)
        Me.chkHead10.TabIndex = 36
        Me.chkHead10.UseVisualStyleBackColor = True
        Me.chkHead10.Visible = False
        '
        'chkHead07
        '
        Me.chkHead07.Location = New System.Drawing.Point(8, 166)
        Me.chkHead07.Name = "chkHead07"
        Me.chkHead07.Size = New System.Drawing.Size(15, 14)
        Me.chkHead07.TabIndex = 24
        Me.chkHead07.UseVisualStyleBackColor = True
        Me.chkHead07.Visible = False
        '
        'chkHead19
        '
        Me.chkHead19.Location = New System.Drawing.Point(330, 218)
        Me.chkHead19.Name = "chkHead19"
        Me.chkHead19.Size = New System.Drawing.Size(15, 14)
        Me.chkHead19.TabIndex = 72
        Me.chkHead19.UseVisualStyleBackColor = True
        Me.chkHead19.Visible = False
        '
        'chkHead16
        '
        Me.chkHead16.Location = New System.Drawing.Point(330, 140)
        Me.chkHead16.Name = "chkHead16"
        Me.chkHead16.Size = New System.Drawing.Size(15, 14)
        Me.chkHead16.TabIndex = 60
        Me.chkHead16.UseVisualStyleBackColor = True
        Me.chkHead16.Visible = False
        '
        'chkHead13
        '
        Me.chkHead13.Location = New System.Drawing.Point(330, 62)
        Me.chkHead13.Name = "chkHead13"
        Me.chkHead13.Size = New System.Drawing.Size(15, 14)
        Me.chkHead13.TabIndex = 48
        Me.chkHead13.UseVisualStyleBackColor = True
        Me.chkHead13.Visible = False
        '
        'chkHead29
        '
        Me.chkHead29.Location = New System.Drawing.Point(652, 218)
        Me.chkHead29.Name = "chkHead29"
        Me.chkHead29.Size = New System.Drawing.Size(15, 14)
        Me.chkHead29.TabIndex = 112
        Me.chkHead29.UseVisualStyleBackColor = True
        Me.chkHead29.Visible = False
        '
        'chkHead26
        '
        Me.chkHead26.Location = New System.Drawing.Point(652, 140)
        Me.chkHead26.Name = "chkHead26"
        Me.chkHead26.Size = New System.Drawing.Size(15, 14)
        Me.chkHead26.TabIndex = 100
        Me.chkHead26.UseVisualStyleBackColor = True
        Me.chkHead26.Visible = False
        '
        'chkHead23
        '
        Me.chkHead23.Location = New System.Drawing.Point(652, 62)
        Me.chkHead23.Name = "chkHead23"
        Me.chkHead23.Size = New System.Drawing.Size(15, 14)
        Me.chkHead23.TabIndex = 88
        Me.chkHead23.UseVisualStyleBackColor = True
        Me.chkHead23.Visible = False
        '
        'chkHead20
        '
        Me.chkHead20.Location = New System.Drawing.Point(330, 244)
        Me.chkHead20.Name = "chkHead20"
        Me.chkHead20.Size = New System.Drawing.Size(15, 14)
        Me.chkHead20.TabIndex = 76
        Me.chkHead20.UseVisualStyleBackColor = True
        Me.chkHead20.Visible = False
        '
        'chkHead17
        '
        Me.chkHead17.Location = New System.Drawing.Point(330, 166)
        Me.chkHead17.Name = "chkHead17"
        Me.chkHead17.Size = New System.Drawing.Size(15, 14)
        Me.chkHead17.TabIndex = 64
        Me.chkHead17.UseVisualStyleBackColor = True
        Me.chkHead17.Visible = False
        '
        'chkHead14
        '
        Me.chkHead14.Location = New System.Drawing.Point(330, 88)
        Me.chkHead14.Name = "chkHead14"
        Me.chkHead14.Size = New System.Drawing.Size(15, 14)
        Me.chkHead14.TabIndex = 52
        Me.chkHead14.UseVisualStyleBackColor = True
        Me.chkHead14.Visible = False
        '
        'chkHead11
        '
        Me.chkHead11.Location = New System.Drawing.Point(330, 10)
        Me.chkHead11.Name = "chkHead11"
        Me.chkHead11.Size = New System.Drawing.Size(15, 14)
        Me.chkHead11.TabIndex = 40
        Me.chkHead11.UseVisualStyleBackColor = True
        Me.chkHead11.Visible = False
        '
        'chkHead08
        '
        Me.chkHead08.Location = New System.Drawing.Point(8, 192)
        Me.chkHead08.Name = "chkHead08"
        Me.chkHead08.Size = New System.Drawing.Size(15, 14)
        Me.chkHead08.TabIndex = 28
        Me.chkHead08.UseVisualStyleBackColor = True
        Me.chkHead08.Visible = False
        '
        'chkHead05
        '
        Me.chkHead05.Location = New System.Drawing.Point(8, 114)
        Me.chkHead05.Name = "chkHead05"
        Me.chkHead05.Size = New System.Drawing.Size(15, 14)
        Me.chkHead05.TabIndex = 16
        Me.chkHead05.UseVisualStyleBackColor = True
        Me.chkHead05.Visible = False
        '
        'chkHead02
        '
        Me.chkHead02.Location = New System.Drawing.Point(8, 36)
        Me.chkHead02.Name = "chkHead02"
        Me.chkHead02.Size = New System.Drawing.Size(15, 14)
        Me.chkHead02.TabIndex = 4
        Me.chkHead02.UseVisualStyleBackColor = True
        Me.chkHead02.Visible = False
        '
        'chkHead28
        '
        Me.chkHead28.Location = New System.Drawing.Point(652, 192)
        Me.chkHead28.Name = "chkHead28"
        Me.chkHead28.Size = New System.Drawing.Size(15, 14)
        Me.chkHead28.TabIndex = 108
        Me.chkHead28.UseVisualStyleBackColor = True
        Me.chkHead28.Visible = False
        '
        'chkHead25
        '
        Me.chkHead25.Location = New System.Drawing.Point(652, 114)
        Me.chkHead25.Name = "chkHead25"
        Me.chkHead25.Size = New System.Drawing.Size(15, 14)
        Me.chkHead25.TabIndex = 96
        Me.chkHead25.UseVisualStyleBackColor = True
        Me.chkHead25.Visible = False
        '
        'chkHead22
        '
        Me.chkHead22.Location = New System.Drawing.Point(652, 36)
        Me.chkHead22.Name = "chkHead22"
        Me.chkHead22.Size = New System.Drawing.Size(15, 14)
        Me.chkHead22.TabIndex = 84
        Me.chkHead22.UseVisualStyleBackColor = True
        Me.chkHead22.Visible = False
        '
        'chkHead30
        '
        Me.chkHead30.Location = New System.Drawing.Point(652, 244)
        Me.chkHead30.Name = "chkHead30"
        Me.chkHead30.Size = New System.Drawing.Size(15, 14)
        Me.chkHead30.TabIndex = 116
        Me.chkHead30.UseVisualStyleBackColor = True
        Me.chkHead30.Visible = False
        '
        'chkHead27
        '
        Me.chkHead27.Location = New System.Drawing.Point(652, 166)
        Me.chkHead27.Name = "chkHead27"
        Me.chkHead27.Size = New System.Drawing.Size(15, 14)
        Me.chkHead27.TabIndex = 104
        Me.chkHead27.UseVisualStyleBackColor = True
        Me.chkHead27.Visible = False
        '
        'chkHead24
        '
        Me.chkHead24.Location = New System.Drawing.Point(652, 88)
        Me.chkHead24.Name = "chkHead24"
        Me.chkHead24.Size = New System.Drawing.Size(15, 14)
        Me.chkHead24.TabIndex = 92
        Me.chkHead24.UseVisualStyleBackColor = True
        Me.chkHead24.Visible = False
        '
        'chkHead21
        '
        Me.chkHead21.Location = New System.Drawing.Point(652, 10)
        Me.chkHead21.Name = "chkHead21"
        Me.chkHead21.Size = New System.Drawing.Size(15, 14)
        Me.chkHead21.TabIndex = 80
        Me.chkHead21.UseVisualStyleBackColor = True
        Me.chkHead21.Visible = False
        '
        'chkHead18
        '
        Me.chkHead18.Location = New System.Drawing.Point(330, 192)
        Me.chkHead18.Name = "chkHead18"
        Me.chkHead18.Size = New System.Drawing.Size(15, 14)
        Me.chkHead18.TabIndex = 68
        Me.chkHead18.UseVisualStyleBackColor = True
        Me.chkHead18.Visible = False
        '
        'chkHead15
        '
        Me.chkHead15.Location = New System.Drawing.Point(330, 114)
        Me.chkHead15.Name = "chkHead15"
        Me.chkHead15.Size = New System.Drawing.Size(15, 14)
        Me.chkHead15.TabIndex = 56
        Me.chkHead15.UseVisualStyleBackColor = True
        Me.chkHead15.Visible = False
        '
        'chkHead12
        '
        Me.chkHead12.Location = New System.Drawing.Point(330, 36)
        Me.chkHead12.Name = "chkHead12"
        Me.chkHead12.Size = New System.Drawing.Size(15, 14)
        Me.chkHead12.TabIndex = 44
        Me.chkHead12.UseVisualStyleBackColor = True
        Me.chkHead12.Visible = False
        '
        'chkHead09
        '
        Me.chkHead09.Location = New System.Drawing.Point(8, 218)
        Me.chkHead09.Name = "chkHead09"
        Me.chkHead09.Size = New System.Drawing.Size(15, 14)
        Me.chkHead09.TabIndex = 32
        Me.chkHead09.UseVisualStyleBackColor = True
        Me.chkHead09.Visible = False
        '
        'chkHead06
        '
        Me.chkHead06.Location = New System.Drawing.Point(8, 140)
        Me.chkHead06.Name = "chkHead06"
        Me.chkHead06.Size = New System.Drawing.Size(15, 14)
        Me.chkHead06.TabIndex = 20
        Me.chkHead06.UseVisualStyleBackColor = True
        Me.chkHead06.Visible = False
        '
        'chkHead03
        '
        Me.chkHead03.Location = New System.Drawing.Point(8, 62)
        Me.chkHead03.Name = "chkHead03"
        Me.chkHead03.Size = New System.Drawing.Size(15, 14)
        Me.chkHead03.TabIndex = 8
        Me.chkHead03.UseVisualStyleBackColor = True
        Me.chkHead03.Visible = False
        '
        'lblFeeMiscDues
        '
        Me.lblFeeMiscDues.AutoSize = True
        Me.lblFeeMiscDues.Location = New System.Drawing.Point(480, 230)
        Me.lblFeeMiscDues.Name = "lblFeeMiscDues"
        Me.lblFeeMiscDues.Size = New System.Drawing.Size(64, 13)
        Me.lblFeeMiscDues.TabIndex = 44
        Me.lblFeeMiscDues.Text = "Misc. Dues"
        '
        'txtFeeMiscDues
        '
        Me.txtFeeMiscDues.Location = New System.Drawing.Point(550, 227)
        Me.txtFeeMiscDues.Name = "txtFeeMiscDues"
        Me.txtFeeMiscDues.Size = New System.Drawing.Size(90, 20)
        Me.txtFeeMiscDues.TabIndex = 45
        '
        'rdoNewAdmission
        '
        Me.rdoNewAdmission.AutoSize = True
        Me.rdoNewAdmission.Location = New System.Drawing.Point(700, 44)
        Me.rdoNewAdmission.Name = "rdoNewAdmission"
        Me.rdoNewAdmission.Size = New System.Drawing.Size(102, 17)
        Me.rdoNewAdmission.TabIndex = 8
        Me.rdoNewAdmission.Text = "New Admission"
        Me.rdoNewAdmission.UseVisualStyleBackColor = True
        '
        'rdoOldStudent
        '
        Me.rdoOldStudent.AutoSize = True
        Me.rdoOldStudent.Checked = True
        Me.rdoOldStudent.Location = New System.Drawing.Point(600, 44)
        Me.rdoOldStudent.Name = "rdoOldStudent"
        Me.rdoOldStudent.Size = New System.Drawing.Size(90, 17)
        Me.rdoOldStudent.TabIndex = 7
        Me.rdoOldStudent.TabStop = True
        Me.rdoOldStudent.Text = "Old Student"
        Me.rdoOldStudent.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(300, 230)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 13)
        Me.Label35.TabIndex = 42
        Me.Label35.Text = "Prev. Dues"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(540, 572)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox1.TabIndex = 60
        Me.CheckBox1.Text = "Partial Payment"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(330, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Father's Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Name"
        '
        'cboFather
        '
        Me.cboFather.FormattingEnabled = True
        Me.cboFather.Location = New System.Drawing.Point(440, 132)
        Me.cboFather.Name = "cboFather"
        Me.cboFather.Size = New System.Drawing.Size(210, 21)
        Me.cboFather.TabIndex = 26
        '
        'cboName
        '
        Me.cboName.FormattingEnabled = True
        Me.cboName.Location = New System.Drawing.Point(110, 132)
        Me.cboName.Name = "cboName"
        Me.cboName.Size = New System.Drawing.Size(210, 21)
        Me.cboName.TabIndex = 24
        '
        'lblHead06
        '
        Me.lblHead06.Location = New System.Drawing.Point(26, 141)
        Me.lblHead06.Name = "lblHead06"
        Me.lblHead06.Size = New System.Drawing.Size(130, 13)
        Me.lblHead06.TabIndex = 21
        Me.lblHead06.Visible = False
        '
        'txtHead06
        '
        Me.txtHead06.Location = New System.Drawing.Point(158, 138)
        Me.txtHead06.Name = "txtHead06"
        Me.txtHead06.ReadOnly = True
        Me.txtHead06.Size = New System.Drawing.Size(85, 20)
        Me.txtHead06.TabIndex = 22
        Me.txtHead06.Visible = False
        '
        'txtHead04
        '
        Me.txtHead04.Location = New System.Drawing.Point(158, 86)
        Me.txtHead04.Name = "txtHead04"
        Me.txtHead04.ReadOnly = True
        Me.txtHead04.Size = New System.Drawing.Size(85, 20)
        Me.txtHead04.TabIndex = 14
        Me.txtHead04.Visible = False
        '
        'lblHead04
        '
        Me.lblHead04.Location = New System.Drawing.Point(26, 89)
        Me.lblHead04.Name = "lblHead04"
        Me.lblHead04.Size = New System.Drawing.Size(130, 13)
        Me.lblHead04.TabIndex = 13
        Me.lblHead04.Visible = False
        '
        'txtHead16
        '
        Me.txtHead16.Location = New System.Drawing.Point(480, 138)
        Me.txtHead16.Name = "txtHead16"
        Me.txtHead16.ReadOnly = True
        Me.txtHead16.Size = New System.Drawing.Size(85, 20)
        Me.txtHead16.TabIndex = 62
        Me.txtHead16.Visible = False
        '
        'lblHead16
        '
        Me.lblHead16.Location = New System.Drawing.Point(348, 141)
        Me.lblHead16.Name = "lblHead16"
        Me.lblHead16.Size = New System.Drawing.Size(130, 13)
        Me.lblHead16.TabIndex = 61
        Me.lblHead16.Visible = False
        '
        'txtHead14
        '
        Me.txtHead14.Location = New System.Drawing.Point(480, 86)
        Me.txtHead14.Name = "txtHead14"
        Me.txtHead14.ReadOnly = True
        Me.txtHead14.Size = New System.Drawing.Size(85, 20)
        Me.txtHead14.TabIndex = 54
        Me.txtHead14.Visible = False
        '
        'lblHead14
        '
        Me.lblHead14.Location = New System.Drawing.Point(348, 89)
        Me.lblHead14.Name = "lblHead14"
        Me.lblHead14.Size = New System.Drawing.Size(130, 13)
        Me.lblHead14.TabIndex = 53
        Me.lblHead14.Visible = False
        '
        'txtHead12
        '
        Me.txtHead12.Location = New System.Drawing.Point(480, 34)
        Me.txtHead12.Name = "txtHead12"
        Me.txtHead12.ReadOnly = True
        Me.txtHead12.Size = New System.Drawing.Size(85, 20)
        Me.txtHead12.TabIndex = 46
        Me.txtHead12.Visible = False
        '
        'lblHead12
        '
        Me.lblHead12.Location = New System.Drawing.Point(348, 37)
        Me.lblHead12.Name = "lblHead12"
        Me.lblHead12.Size = New System.Drawing.Size(130, 13)
        Me.lblHead12.TabIndex = 45
        Me.lblHead12.Visible = False
        '
        'txtHead10
        '
        Me.txtHead10.Location = New System.Drawing.Point(158, 242)
        Me.txtHead10.Name = "txtHead10"
        Me.txtHead10.ReadOnly = True
        Me.txtHead10.Size = New System.Drawing.Size(85, 20)
        Me.txtHead10.TabIndex = 38
        Me.txtHead10.Visible = False
        '
        'lblHead10
        '
        Me.lblHead10.Location = New System.Drawing.Point(26, 245)
        Me.lblHead10.Name = "lblHead10"
        Me.lblHead10.Size = New System.Drawing.Size(130, 13)
        Me.lblHead10.TabIndex = 37
        Me.lblHead10.Visible = False
        '
        'txtHead02
        '
        Me.txtHead02.Location = New System.Drawing.Point(158, 34)
        Me.txtHead02.Name = "txtHead02"
        Me.txtHead02.ReadOnly = True
        Me.txtHead02.Size = New System.Drawing.Size(85, 20)
        Me.txtHead02.TabIndex = 6
        Me.txtHead02.Visible = False
        '
        'lblHead02
        '
        Me.lblHead02.Location = New System.Drawing.Point(26, 37)
        Me.lblHead02.Name = "lblHead02"
        Me.lblHead02.Size = New System.Drawing.Size(130, 13)
        Me.lblHead02.TabIndex = 5
        Me.lblHead02.Visible = False
        '
        'txtHead08
        '
        Me.txtHead08.Location = New System.Drawing.Point(158, 190)
        Me.txtHead08.Name = "txtHead08"
        Me.txtHead08.ReadOnly = True
        Me.txtHead08.Size = New System.Drawing.Size(85, 20)
        Me.txtHead08.TabIndex = 30
        Me.txtHead08.Visible = False
        '
        'lblHead08
        '
        Me.lblHead08.Location = New System.Drawing.Point(26, 193)
        Me.lblHead08.Name = "lblHead08"
        Me.lblHead08.Size = New System.Drawing.Size(130, 13)
        Me.lblHead08.TabIndex = 29
        Me.lblHead08.Visible = False
        '
        'txtHead15
        '
        Me.txtHead15.Location = New System.Drawing.Point(480, 112)
        Me.txtHead15.Name = "txtHead15"
        Me.txtHead15.ReadOnly = True
        Me.txtHead15.Size = New System.Drawing.Size(85, 20)
        Me.txtHead15.TabIndex = 58
        Me.txtHead15.Visible = False
        '
        'lblHead15
        '
        Me.lblHead15.Location = New System.Drawing.Point(348, 115)
        Me.lblHead15.Name = "lblHead15"
        Me.lblHead15.Size = New System.Drawing.Size(130, 13)
        Me.lblHead15.TabIndex = 57
        Me.lblHead15.Visible = False
        '
        'txtHead13
        '
        Me.txtHead13.Location = New System.Drawing.Point(480, 60)
        Me.txtHead13.Name = "txtHead13"
        Me.txtHead13.ReadOnly = True
        Me.txtHead13.Size = New System.Drawing.Size(85, 20)
        Me.txtHead13.TabIndex = 50
        Me.txtHead13.Visible = False
        '
        'lblHead13
        '
        Me.lblHead13.Location = New System.Drawing.Point(348, 63)
        Me.lblHead13.Name = "lblHead13"
        Me.lblHead13.Size = New System.Drawing.Size(130, 13)
        Me.lblHead13.TabIndex = 49
        Me.lblHead13.Visible = False
        '
        'txtHead11
        '
        Me.txtHead11.Location = New System.Drawing.Point(480, 8)
        Me.txtHead11.Name = "txtHead11"
        Me.txtHead11.ReadOnly = True
        Me.txtHead11.Size = New System.Drawing.Size(85, 20)
        Me.txtHead11.TabIndex = 42
        Me.txtHead11.Visible = False
        '
        'lblHead11
        '
        Me.lblHead11.Location = New System.Drawing.Point(348, 11)
        Me.lblHead11.Name = "lblHead11"
        Me.lblHead11.Size = New System.Drawing.Size(130, 13)
        Me.lblHead11.TabIndex = 41
        Me.lblHead11.Visible = False
        '
        'txtHead09
        '
        Me.txtHead09.Location = New System.Drawing.Point(158, 216)
        Me.txtHead09.Name = "txtHead09"
        Me.txtHead09.ReadOnly = True
        Me.txtHead09.Size = New System.Drawing.Size(85, 20)
        Me.txtHead09.TabIndex = 34
        Me.txtHead09.Visible = False
        '
        'lblHead09
        '
        Me.lblHead09.Location = New System.Drawing.Point(26, 219)
        Me.lblHead09.Name = "lblHead09"
        Me.lblHead09.Size = New System.Drawing.Size(130, 13)
        Me.lblHead09.TabIndex = 33
        Me.lblHead09.Visible = False
        '
        'txtHead03
        '
        Me.txtHead03.Location = New System.Drawing.Point(158, 60)
        Me.txtHead03.Name = "txtHead03"
        Me.txtHead03.ReadOnly = True
        Me.txtHead03.Size = New System.Drawing.Size(85, 20)
        Me.txtHead03.TabIndex = 10
        Me.txtHead03.Visible = False
        '
        'lblHead03
        '
        Me.lblHead03.Location = New System.Drawing.Point(26, 63)
        Me.lblHead03.Name = "lblHead03"
        Me.lblHead03.Size = New System.Drawing.Size(130, 13)
        Me.lblHead03.TabIndex = 9
        Me.lblHead03.Visible = False
        '
        'txtHead01
        '
        Me.txtHead01.Location = New System.Drawing.Point(158, 8)
        Me.txtHead01.Name = "txtHead01"
        Me.txtHead01.ReadOnly = True
        Me.txtHead01.Size = New System.Drawing.Size(85, 20)
        Me.txtHead01.TabIndex = 2
        Me.txtHead01.Visible = False
        '
        'lblHead01
        '
        Me.lblHead01.Location = New System.Drawing.Point(26, 11)
        Me.lblHead01.Name = "lblHead01"
        Me.lblHead01.Size = New System.Drawing.Size(130, 13)
        Me.lblHead01.TabIndex = 1
        Me.lblHead01.Visible = False
        '
        'txtHead07
        '
        Me.txtHead07.Location = New System.Drawing.Point(158, 164)
        Me.txtHead07.Name = "txtHead07"
        Me.txtHead07.ReadOnly = True
        Me.txtHead07.Size = New System.Drawing.Size(85, 20)
        Me.txtHead07.TabIndex = 26
        Me.txtHead07.Visible = False
        '
        'lblHead07
        '
        Me.lblHead07.Location = New System.Drawing.Point(26, 167)
        Me.lblHead07.Name = "lblHead07"
        Me.lblHead07.Size = New System.Drawing.Size(130, 13)
        Me.lblHead07.TabIndex = 25
        Me.lblHead07.Visible = False
        '
        'txtHead05
        '
        Me.txtHead05.Location = New System.Drawing.Point(158, 112)
        Me.txtHead05.Name = "txtHead05"
        Me.txtHead05.ReadOnly = True
        Me.txtHead05.Size = New System.Drawing.Size(85, 20)
        Me.txtHead05.TabIndex = 18
        Me.txtHead05.Visible = False
        '
        'lblHead05
        '
        Me.lblHead05.Location = New System.Drawing.Point(26, 115)
        Me.lblHead05.Name = "lblHead05"
        Me.lblHead05.Size = New System.Drawing.Size(130, 13)
        Me.lblHead05.TabIndex = 17
        Me.lblHead05.Visible = False
        '
        'lblPM06
        '
        Me.lblPM06.Location = New System.Drawing.Point(248, 141)
        Me.lblPM06.Name = "lblPM06"
        Me.lblPM06.Size = New System.Drawing.Size(75, 13)
        Me.lblPM06.TabIndex = 23
        '
        'lblPM04
        '
        Me.lblPM04.Location = New System.Drawing.Point(248, 89)
        Me.lblPM04.Name = "lblPM04"
        Me.lblPM04.Size = New System.Drawing.Size(75, 13)
        Me.lblPM04.TabIndex = 15
        '
        'lblPM16
        '
        Me.lblPM16.Location = New System.Drawing.Point(570, 141)
        Me.lblPM16.Name = "lblPM16"
        Me.lblPM16.Size = New System.Drawing.Size(75, 13)
        Me.lblPM16.TabIndex = 63
        '
        'lblPM14
        '
        Me.lblPM14.Location = New System.Drawing.Point(570, 89)
        Me.lblPM14.Name = "lblPM14"
        Me.lblPM14.Size = New System.Drawing.Size(75, 13)
        Me.lblPM14.TabIndex = 55
        '
        'lblPM12
        '
        Me.lblPM12.Location = New System.Drawing.Point(570, 37)
        Me.lblPM12.Name = "lblPM12"
        Me.lblPM12.Size = New System.Drawing.Size(75, 13)
        Me.lblPM12.TabIndex = 47
        '
        'lblPM10
        '
        Me.lblPM10.Location = New System.Drawing.Point(248, 245)
        Me.lblPM10.Name = "lblPM10"
        Me.lblPM10.Size = New System.Drawing.Size(75, 13)
        Me.lblPM10.TabIndex = 39
        '
        'lblPM02
        '
        Me.lblPM02.Location = New System.Drawing.Point(248, 37)
        Me.lblPM02.Name = "lblPM02"
        Me.lblPM02.Size = New System.Drawing.Size(75, 13)
        Me.lblPM02.TabIndex = 7
        '
        'lblPM08
        '
        Me.lblPM08.Location = New System.Drawing.Point(248, 193)
        Me.lblPM08.Name = "lblPM08"
        Me.lblPM08.Size = New System.Drawing.Size(75, 13)
        Me.lblPM08.TabIndex = 31
        '
        'lblPM03
        '
        Me.lblPM03.Location = New System.Drawing.Point(248, 63)
        Me.lblPM03.Name = "lblPM03"
        Me.lblPM03.Size = New System.Drawing.Size(75, 13)
        Me.lblPM03.TabIndex = 11
        '
        'lblPM01
        '
        Me.lblPM01.Location = New System.Drawing.Point(248, 11)
        Me.lblPM01.Name = "lblPM01"
        Me.lblPM01.Size = New System.Drawing.Size(75, 13)
        Me.lblPM01.TabIndex = 3
        '
        'lblPM15
        '
        Me.lblPM15.Location = New System.Drawing.Point(570, 115)
        Me.lblPM15.Name = "lblPM15"
        Me.lblPM15.Size = New System.Drawing.Size(75, 13)
        Me.lblPM15.TabIndex = 59
        '
        'lblPM13
        '
        Me.lblPM13.Location = New System.Drawing.Point(570, 63)
        Me.lblPM13.Name = "lblPM13"
        Me.lblPM13.Size = New System.Drawing.Size(75, 13)
        Me.lblPM13.TabIndex = 51
        '
        'lblPM11
        '
        Me.lblPM11.Location = New System.Drawing.Point(570, 11)
        Me.lblPM11.Name = "lblPM11"
        Me.lblPM11.Size = New System.Drawing.Size(75, 13)
        Me.lblPM11.TabIndex = 43
        '
        'lblPM09
        '
        Me.lblPM09.Location = New System.Drawing.Point(248, 219)
        Me.lblPM09.Name = "lblPM09"
        Me.lblPM09.Size = New System.Drawing.Size(75, 13)
        Me.lblPM09.TabIndex = 35
        '
        'lblPM07
        '
        Me.lblPM07.Location = New System.Drawing.Point(248, 167)
        Me.lblPM07.Name = "lblPM07"
        Me.lblPM07.Size = New System.Drawing.Size(75, 13)
        Me.lblPM07.TabIndex = 27
        '
        'lblPM05
        '
        Me.lblPM05.Location = New System.Drawing.Point(248, 115)
        Me.lblPM05.Name = "lblPM05"
        Me.lblPM05.Size = New System.Drawing.Size(75, 13)
        Me.lblPM05.TabIndex = 19
        '
        'txtHead30
        '
        Me.txtHead30.Location = New System.Drawing.Point(802, 242)
        Me.txtHead30.Name = "txtHead30"
        Me.txtHead30.ReadOnly = True
        Me.txtHead30.Size = New System.Drawing.Size(85, 20)
        Me.txtHead30.TabIndex = 118
        Me.txtHead30.Visible = False
        '
        'frmFeeCollection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.gridView)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtEntryNo)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpDated)
        Me.Controls.Add(Me.dtpToday)
        Me.Controls.Add(Me.rdoOldStudent)
        Me.Controls.Add(Me.rdoNewAdmission)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtSl1)
        Me.Controls.Add(Me.txtSl2)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.cmdFirst)
        Me.Controls.Add(Me.cmdPrev)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdLast)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtAdmNo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboCategory)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboName)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboFather)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtClass)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtSection)
        Me.Controls.Add(Me.txtRoll)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.cmdPhoto)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cboM1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.cboM2)
        Me.Controls.Add(Me.txtPaidStatus)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cboPrev)
        Me.Controls.Add(Me.txtPrevious)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.txtPrevDues)
        Me.Controls.Add(Me.lblFeeMiscDues)
        Me.Controls.Add(Me.txtFeeMiscDues)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.cboAnnual)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.cboEx1)
        Me.Controls.Add(Me.cboEx2)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.cboEx3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtBackPay)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtPaidAmount)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtDuesAmount)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtRemarks)
        Me.Controls.Add(Me.chkPreview)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdGrid)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdOut)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.lblMsg)
        Me.Name = "frmFeeCollection"
        Me.Text = "Fee Collection"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboFather As System.Windows.Forms.ComboBox
    Friend WithEvents cboName As System.Windows.Forms.ComboBox
    Friend WithEvents lblHead06 As System.Windows.Forms.Label
    Friend WithEvents txtHead06 As System.Windows.Forms.TextBox
    Friend WithEvents txtHead04 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead04 As System.Windows.Forms.Label
    Friend WithEvents txtHead16 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead16 As System.Windows.Forms.Label
    Friend WithEvents txtHead14 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead14 As System.Windows.Forms.Label
    Friend WithEvents txtHead12 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead12 As System.Windows.Forms.Label
    Friend WithEvents txtHead10 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead10 As System.Windows.Forms.Label
    Friend WithEvents txtHead02 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead02 As System.Windows.Forms.Label
    Friend WithEvents txtHead08 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead08 As System.Windows.Forms.Label
    Friend WithEvents txtHead15 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead15 As System.Windows.Forms.Label
    Friend WithEvents txtHead13 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead13 As System.Windows.Forms.Label
    Friend WithEvents txtHead11 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead11 As System.Windows.Forms.Label
    Friend WithEvents txtHead09 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead09 As System.Windows.Forms.Label
    Friend WithEvents txtHead03 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead03 As System.Windows.Forms.Label
    Friend WithEvents txtHead01 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead01 As System.Windows.Forms.Label
    Friend WithEvents txtHead07 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead07 As System.Windows.Forms.Label
    Friend WithEvents txtHead05 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead05 As System.Windows.Forms.Label
    Friend WithEvents lblPM06 As System.Windows.Forms.Label
    Friend WithEvents lblPM04 As System.Windows.Forms.Label
    Friend WithEvents lblPM16 As System.Windows.Forms.Label
    Friend WithEvents lblPM14 As System.Windows.Forms.Label
    Friend WithEvents lblPM12 As System.Windows.Forms.Label
    Friend WithEvents lblPM10 As System.Windows.Forms.Label
    Friend WithEvents lblPM02 As System.Windows.Forms.Label
    Friend WithEvents lblPM08 As System.Windows.Forms.Label
    Friend WithEvents lblPM03 As System.Windows.Forms.Label
    Friend WithEvents lblPM01 As System.Windows.Forms.Label
    Friend WithEvents lblPM15 As System.Windows.Forms.Label
    Friend WithEvents lblPM13 As System.Windows.Forms.Label
    Friend WithEvents lblPM11 As System.Windows.Forms.Label
    Friend WithEvents lblPM09 As System.Windows.Forms.Label
    Friend WithEvents lblPM07 As System.Windows.Forms.Label
    Friend WithEvents lblPM05 As System.Windows.Forms.Label
    Friend WithEvents txtHead30 As System.Windows.Forms.TextBox
End Class
End Namespace
