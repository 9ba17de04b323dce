Imports System.Data.OleDb
Namespace Valrador
' Sets a new login password for a user who gives the high-security password (Password2).
Public Class frmForgotPassword
    Inherits System.Windows.Forms.Form
    Friend WithEvents lblUserName As New Label With {.Text = "User Name", .Location = New Point(20, 23), .AutoSize = True}
    Friend WithEvents txtUserName As New TextBox With {.Location = New Point(170, 20), .Size = New Size(180, 20)}
    Friend WithEvents lblHighSecurity As New Label With {.Text = "High Security Password", .Location = New Point(20, 53), .AutoSize = True}
    Friend WithEvents txtHighSecurity As New TextBox With {.Location = New Point(170, 50), .Size = New Size(180, 20), .UseSystemPasswordChar = True}
    Friend WithEvents lblNewPassword As New Label With {.Text = "New Password", .Location = New Point(20, 83), .AutoSize = True}
    Friend WithEvents txtNewPassword As New TextBox With {.Location = New Point(170, 80), .Size = New Size(180, 20), .UseSystemPasswordChar = True}
    Friend WithEvents cmdChange As New Button With {.Text = "&Change", .Location = New Point(170, 115), .Size = New Size(85, 25)}
    Friend WithEvents cmdClose As New Button With {.Text = "&Close", .Location = New Point(265, 115), .Size = New Size(85, 25)}

    Public Sub New()
        Me.Text = "Forgot Password"
        Me.ClientSize = New Size(380, 160)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.AddRange(New Control() {lblUserName, txtUserName, lblHighSecurity, txtHighSecurity, lblNewPassword, txtNewPassword, cmdChange, cmdClose})
        ' Enter runs Change and Esc runs Close, because the form sets them as its accept and
        ' cancel buttons.
        Me.AcceptButton = cmdChange
        Me.CancelButton = cmdClose
    End Sub

    ''' <summary>
    ''' Checks the user name and Password2 pair against tblUserMaster, then writes the new text into
    ''' Password1 only; Password2 itself is never changed here, so the same high-security password
    ''' can be used again.
    ''' </summary>
    Private Sub cmdChange_Click(sender As Object, e As EventArgs) Handles cmdChange.Click
        Try
            ' OleDb binds the ? marks by position, not by name, so the two AddWithValue calls must
            ' stay in the order user name, then Password2.
            Dim cmd As New OleDbCommand("Select count(*) from tblUserMaster where UserName=? and Password2=?", conSoftStart)
            cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
            cmd.Parameters.AddWithValue("@Password2", txtHighSecurity.Text)
            ' A count of 0 means no row matches. A blank high-security box is refused even where a
            ' user's stored Password2 is blank, so an empty value never unlocks the change.
            If Val(cmd.ExecuteScalar().ToString) = 0 Or txtHighSecurity.Text = "" Then
                MsgBox("Invalid User Name or High Security Password")
                Exit Sub
            ElseIf txtNewPassword.Text = "" Then
                MsgBox("Please enter password.")
                txtNewPassword.Focus()
                Exit Sub
            End If
            ' The values follow the ? marks in order: the new password first, then the user name.
            ExecuteWithValuesOn(conSoftStart, "Update tblUserMaster set Password1=? where UserName=?", txtNewPassword.Text, txtUserName.Text)
            MsgBox("Password changed.")
            Me.Close()
        Catch ex As Exception
            ' Any failure, in the check or in the update, is shown as its message and the form
            ' stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
