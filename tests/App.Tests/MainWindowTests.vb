Imports Valrador

' The main window's own jobs: the financial year, the expiry panel, Close All and Exit.
<Collection("Program")>
Public Class MainWindowTests
    Private Function OpenMain() As MDIForm
        Dim main = DefaultForm(Of MDIForm)()
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub FinancialYearRunsFromAprilOfTheYearCodeToMarchAfter()
        FreshCompany()
        ' Year code 2026 gives 1 Apr 2026 to 31 Mar 2027. The firm name comes from the fresh
        ' company, and ExitAlert reads True once the window has loaded.
        FYear = "2026"
        Dim main = OpenMain()
        Assert.Equal(New Date(2026, 4, 1), main.dtpFYear1.Value)
        Assert.Equal(New Date(2027, 3, 31), main.dtpFYear2.Value)
        Assert.Equal("Green Valley School", main.lnkFirm.Text)
        Assert.Equal("True", ExitAlert)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub ExpiryPanelShowsTheDaysLeftOnlyDuringTheTrial()
        FreshCompany()
        ' With RNo empty, the panel shows lblDays from ExpiryDays and Close hides it. With RNo
        ' set, a newly opened window keeps the panel hidden from the start.
        RNo = ""
        Mode = ""
        ExpiryDays = 12
        Dim main = OpenMain()
        Assert.True(main.PanelExpire.Visible)
        Assert.Equal("12", main.lblDays.Text)
        main.cmdClose.PerformClick()
        Assert.False(main.PanelExpire.Visible)
        main.Dispose()
        RNo = "R-100"
        Assert.False(OpenMain().PanelExpire.Visible)
        RNo = ""
    End Sub

    <Fact>
    Public Sub CloseAllClosesTheChildrenAndExitAsksFirst()
        FreshCompany()
        Dim main = OpenMain()
        main.mnuFeeStructure.PerformClick()
        main.mnuAdmission.PerformClick()
        ' Close All leaves no children. Exit asks first, and only the Yes answer hides the main
        ' window.
        Assert.Equal(2, main.MdiChildren.Length)
        main.CloseAllToolStripMenuItem.PerformClick()
        Assert.Empty(main.MdiChildren)
        MessageAnswer = DialogResult.No
        main.ExitToolStripMenuItem.PerformClick()
        Assert.Equal("Do you want to exit ?", LastMessage())
        Assert.True(main.Visible)
        MessageAnswer = DialogResult.Yes
        main.ExitToolStripMenuItem.PerformClick()
        Assert.False(main.Visible)
    End Sub
End Class
