Namespace Valrador
' Registration of a serial key with the licence server; with the software registered (RNo set)
' frmLogin hides the key fields and it is the Settings dialog.
Public Class frmActivation
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The form builds its controls and their fixed positions in code, and the constructor adds
    ''' them to Controls.
    ''' </summary>
    Friend WithEvents lblSerialKey As New Label With {.Text = "Serial Key", .Location = New Point(20, 23), .AutoSize = True}
    Friend WithEvents txtSerialKey As New TextBox With {.Location = New Point(120, 20), .Size = New Size(220, 20)}
    Friend WithEvents lblPartnerCode As New Label With {.Text = "Partner Code", .Location = New Point(20, 53), .AutoSize = True}
    Friend WithEvents txtPartnerCode As New TextBox With {.Location = New Point(120, 50), .Size = New Size(120, 20)}
    Friend WithEvents lblMode As New Label With {.Text = "Mode", .Location = New Point(20, 83), .AutoSize = True}
    Friend WithEvents cboMode As New ComboBox With {.Location = New Point(120, 80), .Size = New Size(120, 21), .DropDownStyle = ComboBoxStyle.DropDownList}
    ''' <summary>
    ''' lblRNo has no text until the Load event fills it from RNo or ExpiryDays.
    ''' </summary>
    Friend WithEvents lblRNo As New Label With {.Location = New Point(20, 113), .AutoSize = True}
    Friend WithEvents cmdRegisteredNow As New Button With {.Text = "Register &Now", .Location = New Point(20, 140), .Size = New Size(100, 25)}
    Friend WithEvents cmdRegisteredLater As New Button With {.Text = "Register &Later", .Location = New Point(130, 140), .Size = New Size(100, 25)}
    Friend WithEvents cmdClose As New Button With {.Text = "&Close", .Location = New Point(240, 140), .Size = New Size(100, 25)}

    Public Sub New()
        Me.Text = "Activation"
        Me.ClientSize = New Size(370, 185)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        ' With DropDownList style the mode can only be one of these two items, or empty when none
        ' is picked.
        cboMode.Items.AddRange(New Object() {"Commercial", "Educational"})
        Me.Controls.AddRange(New Control() {lblSerialKey, txtSerialKey, lblPartnerCode, txtPartnerCode, lblMode, cboMode, lblRNo, cmdRegisteredNow, cmdRegisteredLater, cmdClose})
        ' Esc presses cmdClose, whose handler closes the form.
        Me.CancelButton = cmdClose
    End Sub

    Private Sub frmActivation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A set RNo is shown as the registration number; otherwise the trial days left from
        ' ExpiryDays are shown.
        lblRNo.Text = If(RNo <> "", "Registration No. " & RNo, "Trial: " & ExpiryDays & " days left")
    End Sub

    Private Sub cmdRegisteredNow_Click(sender As Object, e As EventArgs) Handles cmdRegisteredNow.Click
        ' An empty key never reaches ActivateSerialKey; focus returns to the key box for typing.
        If txtSerialKey.Text = "" Then
            MsgBox("Please enter serial key.")
            txtSerialKey.Focus()
            Exit Sub
        End If
        ' Key, partner code and mode go as typed; when ActivateSerialKey returns False the text in
        ' Refusal is shown, and the form stays open.
        If ActivateSerialKey(txtSerialKey.Text, txtPartnerCode.Text, cboMode.Text) = False Then
            MsgBox(Refusal)
        End If
    End Sub

    ''' <summary>
    ''' Register Later and Close share this handler and both just close the form.
    ''' </summary>
    Private Sub cmdRegisteredLater_Click(sender As Object, e As EventArgs) Handles cmdRegisteredLater.Click, cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmActivation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' MdiShow is still False before the main window has loaded, and in that case frmLogin's
        ' opacity is set back to 1.
        If MdiShow = False Then frmLogin.Opacity = 1
    End Sub
End Class
End Namespace
