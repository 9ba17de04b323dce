Namespace Valrador
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDaySheetClassWise
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gridRegister = New System.Windows.Forms.DataGrid
        Me.cmdGo = New System.Windows.Forms.Button
        Me.DtpDate1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.LnkPayableAmount = New System.Windows.Forms.LinkLabel
        Me.LnkPaidAmount = New System.Windows.Forms.LinkLabel
        Me.LnkBalance = New System.Windows.Forms.LinkLabel
        Me.dtpDate2 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdSMS = New System.Windows.Forms.Button
        Me.rdoAll = New System.Windows.Forms.RadioButton
        Me.rdoOldStudent = New System.Windows.Forms.RadioButton
        Me.rdoNewAdmission = New System.Windows.Forms.RadioButton
        Me.cboClass = New System.Windows.Forms.ComboBox
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridRegister
        '
        Me.gridRegister.BackColor = System.Drawing.SystemColors.Control
        Me.gridRegister.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridRegister.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRegister.CaptionVisible = False
        Me.gridRegister.DataMember = ""
        Me.gridRegister.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRegister.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridRegister.Location = New System.Drawing.Point(154, 101)
        Me.gridRegister.Name = "gridRegister"
        Me.gridRegister.PreferredRowHeight = 30
        Me.gridRegister.ReadOnly = True
        Me.gridRegister.RowHeadersVisible = False
        Me.gridRegister.RowHeaderWidth = 15
        Me.gridRegister.Size = New System.Drawing.Size(827, 332)
        Me.gridRegister.TabIndex = 524
        '
        'cmdGo
        '
        Me.cmdGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo.Location = New System.Drawing.Point(753, 58)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(61, 37)
        Me.cmdGo.TabIndex = 523
        Me.cmdGo.Text = "Go"
        Me.cmdGo.UseVisualStyleBackColor = True
        '
        'DtpDate1
        '
        Me.DtpDate1.CustomFormat = "dd-MMM-yy"
        Me.DtpDate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDate1.Location = New System.Drawing.Point(361, 67)
        Me.DtpDate1.MinDate = New Date(2009, 4, 1, 0, 0, 0, 0)
        Me.DtpDate1.Name = "DtpDate1"
        Me.DtpDate1.Size = New System.Drawing.Size(116, 23)
        Me.DtpDate1.TabIndex = 525
        Me.DtpDate1.Value = New Date(2010, 4, 1, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(289, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 17)
        Me.Label2.TabIndex = 528
        Me.Label2.Text = "Period"
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(888, 58)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(61, 37)
        Me.cmdExit.TabIndex = 529
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(820, 58)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(61, 37)
        Me.cmdPrint.TabIndex = 532
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'LnkPayableAmount
        '
        Me.LnkPayableAmount.AutoSize = True
        Me.LnkPayableAmount.BackColor = System.Drawing.SystemColors.Control
        Me.LnkPayableAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPayableAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPayableAmount.Location = New System.Drawing.Point(598, 445)
        Me.LnkPayableAmount.Name = "LnkPayableAmount"
        Me.LnkPayableAmount.Size = New System.Drawing.Size(25, 17)
        Me.LnkPayableAmount.TabIndex = 612
        Me.LnkPayableAmount.TabStop = True
        Me.LnkPayableAmount.Text = "Dr"
        Me.LnkPayableAmount.Visible = False
        '
        'LnkPaidAmount
        '
        Me.LnkPaidAmount.AutoSize = True
        Me.LnkPaidAmount.BackColor = System.Drawing.SystemColors.Control
        Me.LnkPaidAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkPaidAmount.LinkColor = System.Drawing.Color.Red
        Me.LnkPaidAmount.Location = New System.Drawing.Point(705, 445)
        Me.LnkPaidAmount.Name = "LnkPaidAmount"
        Me.LnkPaidAmount.Size = New System.Drawing.Size(24, 17)
        Me.LnkPaidAmount.TabIndex = 611
        Me.LnkPaidAmount.TabStop = True
        Me.LnkPaidAmount.Text = "Cr"
        Me.LnkPaidAmount.Visible = False
        '
        'LnkBalance
        '
        Me.LnkBalance.AutoSize = True
        Me.LnkBalance.BackColor = System.Drawing.SystemColors.Control
        Me.LnkBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LnkBalance.LinkColor = System.Drawing.Color.Green
        Me.LnkBalance.Location = New System.Drawing.Point(794, 445)
        Me.LnkBalance.Name = "LnkBalance"
        Me.LnkBalance.Size = New System.Drawing.Size(66, 17)
        Me.LnkBalance.TabIndex = 610
        Me.LnkBalance.TabStop = True
        Me.LnkBalance.Text = "Balance"
        Me.LnkBalance.Visible = False
        '
        'dtpDate2
        '
        Me.dtpDate2.CustomFormat = "dd-MMM-yy"
        Me.dtpDate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate2.Location = New System.Drawing.Point(497, 67)
        Me.dtpDate2.MinDate = New Date(2009, 4, 1, 0, 0, 0, 0)
        Me.dtpDate2.Name = "dtpDate2"
        Me.dtpDate2.Size = New System.Drawing.Size(105, 23)
        Me.dtpDate2.TabIndex = 613
        Me.dtpDate2.Value = New Date(2010, 4, 1, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(163, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 25)
        Me.Label1.TabIndex = 614
        Me.Label1.Text = "Day Book Class Wise"
        '
        'cmdSMS
        '
        Me.cmdSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSMS.Location = New System.Drawing.Point(428, 439)
        Me.cmdSMS.Name = "cmdSMS"
        Me.cmdSMS.Size = New System.Drawing.Size(127, 37)
        Me.cmdSMS.TabIndex = 615
        Me.cmdSMS.Text = "SMS to Admin"
        Me.cmdSMS.UseVisualStyleBackColor = True
        '
        'rdoAll
        '
        Me.rdoAll.AutoSize = True
        Me.rdoAll.Checked = True
        Me.rdoAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAll.ForeColor = System.Drawing.Color.Red
        Me.rdoAll.Location = New System.Drawing.Point(431, 21)
        Me.rdoAll.Name = "rdoAll"
        Me.rdoAll.Size = New System.Drawing.Size(44, 21)
        Me.rdoAll.TabIndex = 885
        Me.rdoAll.TabStop = True
        Me.rdoAll.Text = "All"
        Me.rdoAll.UseVisualStyleBackColor = True
        '
        'rdoOldStudent
        '
        Me.rdoOldStudent.AutoSize = True
        Me.rdoOldStudent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOldStudent.ForeColor = System.Drawing.Color.Red
        Me.rdoOldStudent.Location = New System.Drawing.Point(685, 21)
        Me.rdoOldStudent.Name = "rdoOldStudent"
        Me.rdoOldStudent.Size = New System.Drawing.Size(129, 21)
        Me.rdoOldStudent.TabIndex = 884
        Me.rdoOldStudent.Text = "Old Admission"
        Me.rdoOldStudent.UseVisualStyleBackColor = True
        '
        'rdoNewAdmission
        '
        Me.rdoNewAdmission.AutoSize = True
        Me.rdoNewAdmission.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoNewAdmission.ForeColor = System.Drawing.Color.Red
        Me.rdoNewAdmission.Location = New System.Drawing.Point(518, 21)
        Me.rdoNewAdmission.Name = "rdoNewAdmission"
        Me.rdoNewAdmission.Size = New System.Drawing.Size(134, 21)
        Me.rdoNewAdmission.TabIndex = 883
        Me.rdoNewAdmission.Text = "New Admission"
        Me.rdoNewAdmission.UseVisualStyleBackColor = True
        '
        'cboClass
        '
        Me.cboClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.Location = New System.Drawing.Point(608, 66)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(139, 24)
        Me.cboClass.TabIndex = 1038
        '
        'frmDaySheetClassWise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1364, 742)
        Me.Controls.Add(Me.cboClass)
        Me.Controls.Add(Me.rdoAll)
        Me.Controls.Add(Me.rdoOldStudent)
        Me.Controls.Add(Me.rdoNewAdmission)
        Me.Controls.Add(Me.cmdSMS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpDate2)
        Me.Controls.Add(Me.LnkPayableAmount)
        Me.Controls.Add(Me.LnkPaidAmount)
        Me.Controls.Add(Me.LnkBalance)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DtpDate1)
        Me.Controls.Add(Me.gridRegister)
        Me.Controls.Add(Me.cmdGo)
        Me.Name = "frmDaySheetClassWise"
        Me.Text = "Day Book Class Wise"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridRegister As System.Windows.Forms.DataGrid
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents DtpDate1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents LnkPayableAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkPaidAmount As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkBalance As System.Windows.Forms.LinkLabel
    Friend WithEvents dtpDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSMS As System.Windows.Forms.Button
    Friend WithEvents rdoAll As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOldStudent As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewAdmission As System.Windows.Forms.RadioButton
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
End Class
End Namespace
