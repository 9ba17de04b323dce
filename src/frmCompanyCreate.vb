Imports System.IO
Namespace Valrador
' Opened by frmLogin when no company exists yet: makes the firm's company-year database and
' records its soft code and year code as the ones to log in to.
Public Class frmCompanyCreate
    Inherits System.Windows.Forms.Form
    Friend WithEvents lblFirmName As New Label With {.Text = "Firm Name", .Location = New Point(20, 23), .AutoSize = True}
    Friend WithEvents txtFirmName As New TextBox With {.Location = New Point(120, 20), .Size = New Size(220, 20)}
    Friend WithEvents lblSoftCode As New Label With {.Text = "Soft Code", .Location = New Point(20, 53), .AutoSize = True}
    Friend WithEvents txtSoftCode As New TextBox With {.Location = New Point(120, 50), .Size = New Size(100, 20)}
    Friend WithEvents lblYearCode As New Label With {.Text = "Year Code", .Location = New Point(20, 83), .AutoSize = True}
    Friend WithEvents txtYearCode As New TextBox With {.Location = New Point(120, 80), .Size = New Size(100, 20)}
    Friend WithEvents cmdCreate As New Button With {.Text = "&Create", .Location = New Point(120, 115), .Size = New Size(100, 25)}
    Friend WithEvents cmdCancel As New Button With {.Text = "&Cancel", .Location = New Point(240, 115), .Size = New Size(100, 25)}

    Public Sub New()
        Me.Text = "Create Company"
        Me.ClientSize = New Size(370, 160)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.AddRange(New Control() {lblFirmName, txtFirmName, lblSoftCode, txtSoftCode, lblYearCode, txtYearCode, cmdCreate, cmdCancel})
        ' Enter runs Create and Esc runs Cancel from any field of the dialog.
        Me.AcceptButton = cmdCreate
        Me.CancelButton = cmdCancel
    End Sub

    Private Sub cmdCreate_Click(sender As Object, e As EventArgs) Handles cmdCreate.Click
        Try
            ' Only empty text is rejected. A value of spaces passes the check.
            If txtFirmName.Text = "" Or txtSoftCode.Text = "" Or txtYearCode.Text = "" Then
                MsgBox("Please enter firm name, soft code and year code.")
                Exit Sub
            End If
            ' SoftCode and YearCode are shared values that the lines below reuse. Proper case
            ' turns a soft code such as "abc" into "Abc", so typing it in different cases still
            ' names the same database file.
            SoftCode = StrConv(txtSoftCode.Text, VbStrConv.ProperCase, 3)
            YearCode = txtYearCode.Text
            ' Example: soft code "Abc" and year code "Y1" give DBLocation followed by "Abc
            ' Y1.Accdb".
            Dim FileName As String = DBLocation & SoftCode & " " & YearCode & ".Accdb"
            ' An existing file is reused as it is. Its tblCompany row is neither added nor
            ' changed, but the login defaults below are still set.
            If File.Exists(FileName) = False Then
                CreateDatabase(FileName, "Company.sql")
                Using con As New OleDb.OleDbConnection(Provider & FileName)
                    con.Open()
                    ' The new database gets its single company row here, with the firm name as
                    ' typed.
                    ExecuteWithValuesOn(con, "Insert into tblCompany (FirmName,SoftCode,YearCode) values (?,?,?)", txtFirmName.Text, SoftCode, YearCode)
                End Using
            End If
            ' This update has no Where clause, so every row of tblUser gets these codes.
            ExecuteWithValuesOn(conSoftStart, "Update tblUser set SoftCode=?,YearCode=?", SoftCode, YearCode)
            frmLogin.txtSoftCode.Text = SoftCode
            frmLogin.txtYearCode.Text = YearCode
            Me.Close()
        Catch ex As Exception
            ' On any error the dialog stays open. If the file was already created, a retry skips
            ' both creation and the insert.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
