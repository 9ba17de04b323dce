Imports System.IO
Imports Valrador

' The start: a fresh install, the company dialog, the first login into the main window.
<Collection("Program")>
Public Class StartTests
    ''' <summary>
    ''' The company database is created in this folder as the soft code and year code joined by a
    ''' space, with .Accdb.
    ''' </summary>
    Private ReadOnly DatabaseFolder As String = Application.StartupPath & "/Database/"

    <Fact>
    Public Sub FirstStartCreatesCompanyRecordsMachineAndLogsIn()
        FreshInstall()
        Dim mainShown As Boolean
        ' The hooks are set before ShowDialog. The dialog enters the soft code in lower case, but
        ' both the file name and tblUser hold Soft1. The login leaves the user name as it is and
        ' logs in as Admin with admin.
        WhenShown(Of frmCompanyCreate)(Sub(f)
                                            f.txtFirmName.Text = "Green Valley School"
                                            f.txtSoftCode.Text = "soft1"
                                            f.txtYearCode.Text = "2026"
                                            f.cmdCreate.PerformClick()
                                        End Sub)
        WhenShown(Of frmLogin)(Sub(f)
                                   f.txtPassword.Text = "admin"
                                   f.cmdLogin.PerformClick()
                               End Sub)
        WhenShown(Of MDIForm)(Sub(f)
                                  mainShown = True
                                  f.Close()
                              End Sub)
        Dim login = DefaultForm(Of frmLogin)()
        login.ShowDialog()

        ' Messages is joined into the failure text, so any refusal shows why the main window never
        ' opened.
        Assert.True(mainShown, String.Join("; ", Messages))
        Assert.True(File.Exists(DatabaseFolder & "Soft1 2026.Accdb"))
        Dim user = getSQLResultStart("Select * from tblUser")
        Assert.Equal("Soft1", user.Rows(0)("SoftCode"))
        ' The first start writes Lock T, a VDate fifteen days ahead and one tblInfo row.
        Assert.Equal("T", user.Rows(0)("Lock"))
        Assert.Equal(Today.AddDays(15), user.Rows(0)("VDate"))
        Assert.Equal(1, getSQLResultStart("Select * from tblInfo").Rows.Count)
        Assert.Equal("Admin", getSQLResultStart("Select UserName from tblUserLog").Rows(0)(0))
        Assert.Equal("Green Valley School", getSQLResult("Select FirmName from tblCompany").Rows(0)(0))
    End Sub
End Class
