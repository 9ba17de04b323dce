Namespace Valrador
' Asks the logged-in user's password; FlagBatch is True after it closes only when it was right.
Public Class frmPassword
    Inherits System.Windows.Forms.Form
    Friend WithEvents lblPassword As New Label With {.Text = "Password", .Location = New Point(20, 23), .AutoSize = True}
    Friend WithEvents txtPassword As New TextBox With {.Location = New Point(100, 20), .Size = New Size(180, 20), .UseSystemPasswordChar = True}
    Friend WithEvents cmdOK As New Button With {.Text = "&OK", .Location = New Point(100, 55), .Size = New Size(85, 25)}
    Friend WithEvents cmdCancel As New Button With {.Text = "&Cancel", .Location = New Point(195, 55), .Size = New Size(85, 25)}

    Public Sub New()
        Me.Text = "Password"
        Me.ClientSize = New Size(310, 100)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.AddRange(New Control() {lblPassword, txtPassword, cmdOK, cmdCancel})
        Me.AcceptButton = cmdOK
        Me.CancelButton = cmdCancel
    End Sub

    ''' <summary>
    ''' Runs on each showing: FlagBatch is reset and the box emptied, so a success from an earlier
    ''' showing cannot carry over. The event also fires on hiding, which is skipped.
    ''' </summary>
    Private Sub frmPassword_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        FlagBatch = False
        txtPassword.Text = ""
        txtPassword.Focus()
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        ' Compares with the shared Password. A blank entry is refused even when Password is blank,
        ' and on failure the form stays open with FlagBatch still False.
        If txtPassword.Text = "" Or txtPassword.Text <> Password Then
            MsgBox("Invalid Password")
            txtPassword.Focus()
            Exit Sub
        End If
        FlagBatch = True
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' Closing here leaves FlagBatch False, as it was set when the form was shown.
        Me.Close()
    End Sub
End Class
End Namespace
