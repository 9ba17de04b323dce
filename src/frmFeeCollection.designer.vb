Namespace Valrador
Partial Class frmFeeCollection
    Inherits System.Windows.Forms.Form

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
