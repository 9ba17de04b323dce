Imports Valrador

' The Access replacement (stubs/OleDb.vb) on the SQL the program sends, through the start
' database's own connection.
<Collection("Program")>
Public Class AccessSqlTests
    <Fact>
    Public Sub DateTextAndDateLiteralsAreDatesInOrder()
        FreshInstall()
        StartingConnection()
        getSQLResultStart("Insert into tblUserLog(UserId,UserName,LogDateTime) values('U1','A','28-Feb-26 09:15:00 PM')")
        getSQLResultStart("Insert into tblUserLog(UserId,UserName,LogDateTime) values('U2','B','01-Mar-26')")
        ' Translate turns the literal into '2026-03-01'. With U1 stored as '2026-02-28 21:15:00'
        ' and U2 as '2026-03-01', text order keeps only U2, which the next asserts check.
        Dim log = getSQLResultStart("Select * from tblUserLog where LogDateTime >= # 01-Mar-26 # order by LogDateTime")
        Assert.Equal(1, log.Rows.Count)
        Assert.Equal(New Date(2026, 3, 1), log.Rows(0)("LogDateTime"))
        Assert.Equal(New Date(2026, 2, 28, 21, 15, 0), getSQLResultStart("Select LogDateTime from tblUserLog where UserId='U1'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DeleteStarBooleansAndCaseInsensitiveText()
        FreshInstall()
        StartingConnection()
        getSQLResultStart("Update tblUser set SavePassword=True")
        Assert.Equal(True, getSQLResultStart("Select SavePassword from tblUser").Rows(0)(0))
        ' The text 'False' is not in AfterWrite's list of true spellings, so it is rewritten to 0
        ' and the False filter below matches the row.
        getSQLResultStart("Update tblUser set SavePassword='False'")
        Assert.Equal(1, getSQLResultStart("Select SavePassword from tblUser where SavePassword=False").Rows.Count)
        Assert.Equal(1, getSQLResultStart("Select * from tblUserMaster where UserName='ADMIN'").Rows.Count)
        ' Translate rewrites the leading "Delete * from" to "Delete from". The count then comes
        ' back as SQLite's 64-bit integer, hence 0L.
        getSQLResultStart("Delete * from tblUserMaster")
        Assert.Equal(0L, getSQLResultStart("Select count(*) from tblUserMaster").Rows(0)(0))
    End Sub
End Class
