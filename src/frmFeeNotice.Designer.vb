Namespace Valrador
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFeeNotice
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

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboCategory = New System.Windows.Forms.ComboBox
        Me.cboClass = New System.Windows.Forms.ComboBox
        Me.txtAdmNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.rdoNewAdmission = New System.Windows.Forms.RadioButton
        Me.rdoOldAdmission = New System.Windows.Forms.RadioButton
        Me.chkSMS = New System.Windows.Forms.CheckBox
        Me.chkPreview = New System.Windows.Forms.CheckBox
        Me.cmdGo = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.GridNotices = New System.Windows.Forms.DataGrid
        Me.LnkNoticeCount = New System.Windows.Forms.LinkLabel
        Me.lnkTotal = New System.Windows.Forms.LinkLabel
        CType(Me.GridNotices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Category"
        '
        'cboCategory
        '
        Me.cboCategory.FormattingEnabled = True
        Me.cboCategory.Items.AddRange(New Object() {"Class Wise", "Hostel Wise", "Non-Hostel Wise", "Transport Wise", "Non-Transport Wise", "Admission No Wise"})
        Me.cboCategory.Location = New System.Drawing.Point(75, 12)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(150, 21)
        Me.cboCategory.TabIndex = 1
        '
        'cboClass
        '
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.Location = New System.Drawing.Point(235, 12)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(120, 21)
        Me.cboClass.TabIndex = 2
        '
        'txtAdmNo
        '
        Me.txtAdmNo.Location = New System.Drawing.Point(365, 12)
        Me.txtAdmNo.Name = "txtAdmNo"
        Me.txtAdmNo.Size = New System.Drawing.Size(110, 20)
        Me.txtAdmNo.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(490, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Month"
        '
        'cboMonth
        '
        Me.cboMonth.FormattingEnabled = True
        Me.cboMonth.Items.AddRange(New Object() {"Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Jan", "Feb", "Mar"})
        Me.cboMonth.Location = New System.Drawing.Point(535, 12)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(70, 21)
        Me.cboMonth.TabIndex = 5
        '
        'rdoNewAdmission
        '
        Me.rdoNewAdmission.AutoSize = True
        Me.rdoNewAdmission.Location = New System.Drawing.Point(12, 46)
        Me.rdoNewAdmission.Name = "rdoNewAdmission"
        Me.rdoNewAdmission.Size = New System.Drawing.Size(96, 17)
        Me.rdoNewAdmission.TabIndex = 6
        Me.rdoNewAdmission.Text = "New Admission"
        Me.rdoNewAdmission.UseVisualStyleBackColor = True
        '
        'rdoOldAdmission
        '
        Me.rdoOldAdmission.AutoSize = True
        Me.rdoOldAdmission.Location = New System.Drawing.Point(120, 46)
        Me.rdoOldAdmission.Name = "rdoOldAdmission"
        Me.rdoOldAdmission.Size = New System.Drawing.Size(91, 17)
        Me.rdoOldAdmission.TabIndex = 7
        Me.rdoOldAdmission.Text = "Old Admission"
        Me.rdoOldAdmission.UseVisualStyleBackColor = True
        '
        'chkSMS
        '
        Me.chkSMS.AutoSize = True
        Me.chkSMS.Location = New System.Drawing.Point(235, 46)
        Me.chkSMS.Name = "chkSMS"
        Me.chkSMS.Size = New System.Drawing.Size(77, 17)
        Me.chkSMS.TabIndex = 8
        Me.chkSMS.Text = "Send SMS"
        Me.chkSMS.UseVisualStyleBackColor = True
        '
        'chkPreview
        '
        Me.chkPreview.AutoSize = True
        Me.chkPreview.Location = New System.Drawing.Point(325, 46)
        Me.chkPreview.Name = "chkPreview"
        Me.chkPreview.Size = New System.Drawing.Size(64, 17)
        Me.chkPreview.TabIndex = 9
        Me.chkPreview.Text = "Preview"
        Me.chkPreview.UseVisualStyleBackColor = True
        '
        'cmdGo
        '
        Me.cmdGo.Location = New System.Drawing.Point(410, 42)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(75, 25)
        Me.cmdGo.TabIndex = 10
        Me.cmdGo.Text = "&Go"
        Me.cmdGo.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(495, 42)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(75, 25)
        Me.cmdPrint.TabIndex = 11
        Me.cmdPrint.Text = "&Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(580, 42)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 25)
        Me.cmdExit.TabIndex = 12
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'GridNotices
        '
        Me.GridNotices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridNotices.CaptionVisible = False
        Me.GridNotices.DataMember = ""
        Me.GridNotices.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.GridNotices.Location = New System.Drawing.Point(12, 78)
        Me.GridNotices.Name = "GridNotices"
        Me.GridNotices.ReadOnly = True
        Me.GridNotices.Size = New System.Drawing.Size(876, 460)
        Me.GridNotices.TabIndex = 13
        '
        'LnkNoticeCount
        '
        Me.LnkNoticeCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LnkNoticeCount.Location = New System.Drawing.Point(12, 548)
        Me.LnkNoticeCount.Name = "LnkNoticeCount"
        Me.LnkNoticeCount.Size = New System.Drawing.Size(150, 20)
        Me.LnkNoticeCount.TabIndex = 14
        Me.LnkNoticeCount.TabStop = True
        Me.LnkNoticeCount.Text = ""
        Me.LnkNoticeCount.Visible = False
        '
        'lnkTotal
        '
        Me.lnkTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkTotal.Location = New System.Drawing.Point(175, 548)
        Me.lnkTotal.Name = "lnkTotal"
        Me.lnkTotal.Size = New System.Drawing.Size(150, 20)
        Me.lnkTotal.TabIndex = 15
        Me.lnkTotal.TabStop = True
        Me.lnkTotal.Text = ""
        Me.lnkTotal.Visible = False
        '
        'frmFeeNotice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(900, 580)
        Me.Controls.Add(Me.lnkTotal)
        Me.Controls.Add(Me.LnkNoticeCount)
        Me.Controls.Add(Me.GridNotices)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdGo)
        Me.Controls.Add(Me.chkPreview)
        Me.Controls.Add(Me.chkSMS)
        Me.Controls.Add(Me.rdoOldAdmission)
        Me.Controls.Add(Me.rdoNewAdmission)
        Me.Controls.Add(Me.cboMonth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAdmNo)
        Me.Controls.Add(Me.cboClass)
        Me.Controls.Add(Me.cboCategory)
        Me.Controls.Add(Me.Label6)
        Me.Name = "frmFeeNotice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fee Notice"
        CType(Me.GridNotices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
End Class
End Namespace
