Imports System.IO
Imports Valrador

' Printing: the formats a page offers (LoadPrintingSetting), and a report bound as the print jobs
' bind it, shown in frmReport and printed to Print/<report class>.xml.
<Collection("Program")>
Public Class PrintingTests
    <Fact>
    Public Sub OneFormatOffersNoChoiceSeveralFormatsAreListed()
        FreshCompany()
        ' Fee Collection has one format, so only PrintNo1 is set. Fee Notice lists three once
        ' tblPrinting gives it PrintNo2 and PrintNo3, and an unknown page clears all three.
        Pages = "Fee Collection"
        DF = ""
        LoadPrintingSetting()
        Assert.Equal({"1", "", ""}, {PrintNo1, PrintNo2, PrintNo3})

        getSQLResult("Update tblPrinting set PrintNo2='2', PrintNo3='3' where Pages='Fee Notice'")
        Pages = "Fee Notice"
        LoadPrintingSetting()
        Assert.Equal({"1", "2", "3"}, {PrintNo1, PrintNo2, PrintNo3})

        Pages = "No Such Page"
        LoadPrintingSetting()
        Assert.Equal({"", "", ""}, {PrintNo1, PrintNo2, PrintNo3})
    End Sub

    <Fact>
    Public Sub PrintWritesTheBoundRowsAsXml()
        FreshCompany()
        ' The old file is removed first so the assertion reads only what this print writes.
        Dim XmlFile As String = Application.StartupPath & "/Print/CryFeeNotice002.xml"
        If File.Exists(XmlFile) Then File.Delete(XmlFile)
        Dim ds As New DataSet
        Dim company = getSQLResult("SELECT * FROM tblCompany")
        company.TableName = "QryCompany"
        ds.Tables.Add(company)
        ' The cross join gives one row per tblPrinting page, each carrying the company's columns,
        ' so QryReports holds the Fee Collection and Fee Notice rows in that order.
        Dim formats = getSQLResult("SELECT * FROM tblCompany, tblPrinting")
        formats.TableName = "QryReports"
        ds.Tables.Add(formats)

        Dim objRpt1 As New CryFeeNotice002
        Dim objVW As New frmReport
        objRpt1.Database.Tables(0).SetDataSource(ds)
        objVW.CRV1.ReportSource = objRpt1
        objVW.CRV1.RefreshReport()
        objVW.Show()
        ' Printing writes the bound tables to Print/CryFeeNotice002.xml, which is read back below.
        objVW.CRV1.PrintReport()
        objVW.Close()

        Dim printed As New DataSet
        printed.ReadXml(XmlFile)
        Assert.Equal("Green Valley School", printed.Tables("QryCompany").Rows(0)("FirmName"))
        Assert.Equal({"Fee Collection", "Fee Notice"}, printed.Tables("QryReports").Rows.Cast(Of DataRow).Select(Function(r) r("Pages").ToString).ToArray())
    End Sub
End Class
