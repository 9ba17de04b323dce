' Part of the fee notice form: on load it defaults the month picker to the current month, fills
' the class list from the class table, then clears the class choice and the notice count.
Namespace Valrador
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents LnkNoticeCount As System.Windows.Forms.LinkLabel
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents lnkTotal As System.Windows.Forms.LinkLabel
    Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtAdmNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkSMS As System.Windows.Forms.CheckBox
    Friend WithEvents rdoOldAdmission As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewAdmission As System.Windows.Forms.RadioButton

    Private Sub frmFeeNotice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "MMM" format gives the abbreviated month name in the current culture, e.g. "Mar" for
        ' any March date.
        cboMonth.Text = Format(Today, "MMM")
        FillCombo(cboClass, conSoft, "select Class from tblClass  order by Id", "Class", "")
        ' Clearing after the fill means no class starts selected.
        cboClass.Text = ""
        LnkNoticeCount.Text = ""
        cmdGo.Focus()
    End Sub

End Class
End Namespace
