Imports System.Data.OleDb
Imports System.Management
Imports System.IO
Namespace Valrador
Public Class frmLogin
    ''' <summary>
    ''' Counts wrong passwords in this session. The first two wrong entries raise it to 1 and then
    ''' 2. The third wrong entry finds it at 2 and ends the program.
    ''' </summary>
    Dim FailedLogins As Integer = 0
    ''' <summary>
    ''' Holds tblUser.Lock. "F" takes the first-run branch, which records this machine. "Y" keeps
    ''' the blocking panel up. Any other value goes through the stored hardware check.
    ''' </summary>
    Dim Lock As String
    Dim OpeningDate As String
    Dim SaveLastUser As String
    ''' <summary>
    ''' Holds the text "True" or "False" read from tblUser. While it is "True", the stored password
    ''' is copied into the password box.
    ''' </summary>
    Dim SavePassword As String
    ''' <summary>
    ''' Upper limit for the company number that CmdLogin_Click reads from the fifth character of the
    ''' soft code.
    ''' </summary>
    Dim NoofCompany As String
    Dim MBIdCheck As String
    ''' <summary>
    ''' Processor id of the machine running now. It is used to look up tblInfo and is compared with
    ''' the stored CPUId, and it is kept apart so the stored value is not overwritten.
    ''' </summary>
    Dim CPUIdCheck As String
    ''' <summary>
    ''' Read from tblUser. "First User" makes Load open user U0000001. "Last User" makes a
    ''' successful login save its UserId as LastUserId.
    ''' </summary>
    Dim LoginStatus As String
    ''' <summary>
    ''' The order matters here. The connection is opened before any query. The default validity date
    ''' is set before loadindividualLastUser, because its first-run branch writes that date into
    ''' tblUser. loadindividualLastUser must run before the user is loaded, because it supplies the
    ''' UserId and LoginStatus that pick the user.
    ''' </summary>
    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Festival()
        ' Moves the date pickers and their labels to a fixed point away from the login fields.
        ' They still hold the dates that the validity and expiry checks compare.
        dtpVDate.Location = New Point(1500, 800)
        dtpToday.Location = New Point(1500, 800)
        lblLockingDate.Location = New Point(1500, 800)
        lblToday.Location = New Point(1500, 800)
        dtpOPDate.Location = New Point(1500, 800)
        lblOpdate.Location = New Point(1500, 800)
        ' Runs before every query below; those queries go through conSoftStart or
        ' getSQLResultStart.
        StartingConnection()
        dtpToday.Text = Today
        ' Default validity date, fifteen days after today. On a first run this is the VDate stored
        ' in tblUser, and it also gives ExpiryDays = 15.
        dtpVDate.Text = DateAdd(DateInterval.Day, 15, Today)
        ' Reads the first tblUser row into the shared settings. It also runs the licence and
        ' machine checks, which can end the program or show the blocking panel.
        loadindividualLastUser("Select * from tblUser")
        ' "First User" always opens U0000001. Otherwise the LastUserId read just above is used.
        ' Loading the user replaces dtpVDate with that user's LockingDate, which is the date
        ' CmdLogin_Click checks for expiry.
        If LoginStatus = "First User" Then
            loadindividualUser("Select * from tblUserMaster where UserId='U0000001'")
        Else
            loadindividualUser("Select * from tblUserMaster where UserId='" & UserId & "'")

        End If

        ' Fills the saved password once, then resets the flag. This stops txtUserName_LostFocus
        ' from filling the stored password again after another name is typed.
        If SavePassword = "True" Then

            txtPassword.Text = Password
            SavePassword = "False"

        End If

        ' The same soft code plus year code pair, joined by a space, becomes the database file
        ' name at login.
        lblCode.Text = txtSoftCode.Text + " " + txtYearCode.Text


        ' With no year code, the company-creation dialog opens first. With no soft code, the
        ' program ends. When a registration number exists, the register button turns into
        ' "Settings" and the activation fields are hidden.
        If YearCode = "" Then
            frmCompanyCreate.ShowDialog()
        ElseIf SoftCode = "" Then
            End
        ElseIf RNo <> "" Then
            cmdRegisteredNow.Text = "Settings"
            ActivationVisibleFalse()
        End If

    End Sub

    ''' <summary>
    ''' Loads only the first matching tblUserMaster row into the shared user values, the name box
    ''' and dtpVDate. With no match, the user values and the password box are cleared, and the name
    ''' box and dtpVDate keep their old values. An empty UserName is how callers tell "not found".
    ''' On an error, only a message box appears, and any values assigned before the failing column
    ''' stay set.
    ''' </summary>
    Private Sub loadindividualUser(strsql As String)
        Try
            Dim theds As New Data.DataSet
            theds.Clear()
            Dim theda As OleDbDataAdapter = New OleDbDataAdapter(strsql, conSoftStart)
            theda.Fill(theds, "tblUserMaster")

            Dim theDatarow As DataRow
            If theds.Tables("tblUserMaster").Rows.Count > 0 Then

                theDatarow = theds.Tables("tblUserMaster").Rows(0)
                UserId = theDatarow.Item("UserId").ToString
                UserName = theDatarow.Item("UserName").ToString
                txtUserName.Text = theDatarow.Item("UserName").ToString
                UserCategory = theDatarow.Item("Category").ToString
                Password = theDatarow.Item("Password1").ToString
                HighSecurityPassword = theDatarow.Item("Password2").ToString
                ' The user's LockingDate replaces the software validity date held in dtpVDate. If
                ' the column cannot be converted to a date, the catch below shows the error, and
                ' the fields above it are already filled.
                dtpVDate.Value = theDatarow.Item("LockingDate")

                theda.Dispose()
                theds.Dispose()
            Else
                ' CmdLogin_Click treats this empty UserName as an unknown user.
                UserId = ""
                UserName = ""
                UserCategory = ""
                Password = ""
                HighSecurityPassword = ""
                txtPassword.Text = ""
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Startup routine. It loads the settings row, fills the shared paths and codes, and then does
    ''' one of two things: it binds the install to this machine on a first run, or it checks the
    ''' machine and the dates on later runs. When no row exists, only ExpiryDays is computed.
    ''' </summary>
    Private Sub loadindividualLastUser(strsql As String)
        Try
            Dim theds As New Data.DataSet
            theds.Clear()
            Dim theda As OleDbDataAdapter = New OleDbDataAdapter(strsql, conSoftStart)
            theda.Fill(theds, "tblUser")

            Dim theDatarow As DataRow
            If theds.Tables("tblUser").Rows.Count > 0 Then

                theDatarow = theds.Tables("tblUser").Rows(0)
                UserId = theDatarow.Item("LastUserId").ToString
                txtSoftCode.Text = theDatarow.Item("SoftCode").ToString
                SoftCode = theDatarow.Item("SoftCode").ToString
                YearCode = theDatarow.Item("YearCode").ToString
                txtYearCode.Text = theDatarow.Item("YearCode").ToString
                ' The stored text "True" or "False" is converted to the check box's Boolean state.
                ChkSavePassword.Checked = theDatarow.Item("SavePassword").ToString
                SavePassword = theDatarow.Item("SavePassword").ToString
                NoofCompany = theDatarow.Item("NoofCompany").ToString
                Lock = theDatarow.Item("Lock").ToString
                RNo = theDatarow.Item("RNo").ToString
                DBLocation = theDatarow.Item("DBLocation").ToString
                LoginStatus = theDatarow.Item("LoginStatus").ToString
                Mode = theDatarow.Item("Mode").ToString
                ' With no stored location, databases are looked for in a Database folder under the
                ' program folder.
                If DBLocation = "" Then
                    DBLocation = Application.StartupPath + "/Database/"
                End If
                AppPath = Application.StartupPath
                ' Defaults the opening date to today. For an install that is already bound, it is
                ' overwritten with the stored ADate just below.
                dtpOPDate.Text = Format(Today, "dd-MMM-yy")
                ' Branch for an install that is already bound. It reads the stored activation and
                ' validity dates, then finds the tblInfo row for this processor. If no row is
                ' found, it shows 501 and ends. If the stored CPU text differs, it shows 503 and
                ' ends.
                If Lock <> "F" Then
                    dtpOPDate.Text = Format(CDate(theDatarow.Item("ADate").ToString), "dd-MMM-yy")
                    dtpVDate.Text = Format(CDate(theDatarow.Item("VDate").ToString), "dd-MMM-yy")
                    SoftwareValidity = Format(CDate(theDatarow.Item("VDate").ToString), "dd-MMM-yy")
                    GetCPUIdCheck()
                    MBIdCheck = GetMotherboardSerialNumber()
                    ' The lookup is keyed by processor id only. The motherboard serial read just
                    ' above does not take part in it.
                    mytable = getSQLResultStart("Select * from tblInfo where  CPU='" & CPUIdCheck & "' ", Nothing)
                    If mytable.Rows.Count > 0 Then
                        MBId = mytable.Rows(0).Item("MB").ToString
                        CPUId = mytable.Rows(0).Item("CPU").ToString
                    Else
                        MsgBox("501 : Invalid")
                        End

                    End If
                    ' Compares the stored CPU value from the found row with the id read now. A
                    ' mismatch ends the program before any login is possible.
                    If CPUIdCheck <> CPUId Then
                        MsgBox("503 : Invalid")
                        End
                    End If

                Else
                    ' First-run branch, taken when Lock is "F". It reads the processor id, the
                    ' drive serial (into HDDId) and the motherboard serial, then stores the
                    ' processor id and motherboard serial in tblInfo.
                    GetCPUId()
                    HDDSerailNo()
                    MBId = GetMotherboardSerialNumber()
                    getSQLResultStart("Insert into tblInfo (MB,CPU) values('" & MBId & "','" & CPUId & "') ", Nothing)
                    ' Saves today and the default validity date, and sets Lock to 'T' so the next
                    ' start takes the checking branch. The update has no WHERE clause, so it
                    ' changes every tblUser row.
                    getSQLResultStart("update tblUser set ADate='" & dtpToday.Text & "',VDate='" & dtpVDate.Text & "',Lock='T'  ", Nothing)

                End If
                ' In "Educational" mode all date checks are skipped, so the panel is never shown
                ' by this routine.
                If Mode <> "Educational" Then
                    ' Validity ended: the stored VDate is earlier than today. The routine sets
                    ' Lock='Y' and shows Panel1 with the activate button. CmdLogin_Click returns
                    ' at once while Panel1 is visible, so login stays blocked.
                    If dtpVDate.Value < dtpToday.Value Then
                        getSQLResultStart("Update tblUser set Lock='Y'  ", Nothing)
                        Panel1.Visible = True
                        cmdExit.BringToFront()
                        cmdActivate.Visible = True
                    ElseIf dtpOPDate.Value > dtpToday.Value Then
                        getSQLResultStart("Update tblUser set Lock='Y'  ", Nothing)
                        lblMsg.Text = lblMsg.Text + " (101)"
                        Panel1.Visible = True
                        cmdExit.BringToFront()
                        cmdActivate.Visible = True

                    ElseIf Lock = "Y" Then
                        Panel1.Visible = True
                        cmdExit.BringToFront()
                        cmdActivate.Visible = True

                    End If
                End If
            End If
            ' Days left until dtpVDate; on a first run this is 15. It is computed before Load
            ' swaps in the user's LockingDate, so it reflects software validity. It is skipped if
            ' any earlier step threw.
            ExpiryDays = DateDiff(DateInterval.Day, dtpToday.Value, dtpVDate.Value)
            theda.Dispose()
            theds.Dispose()

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Asks WMI for Win32_Processor instances and keeps the ProcessorId of the first one only. The
    ''' result goes to the shared CPUId that the first-run branch stores in tblInfo. On any error,
    ''' CPUId keeps its previous value and a message box appears.
    ''' </summary>
    Private Sub GetCPUId()
        Try
            Dim proc As String = String.Empty
            Dim UniPr As String = String.Empty
            Dim MC As New ManagementClass("Win32_Processor")
            Dim MOC As ManagementObjectCollection = MC.GetInstances()
            For Each MO As ManagementObject In MOC
                If proc = String.Empty Then
                    proc = MO.Properties("ProcessorId").Value.ToString()
                    Console.WriteLine("CPU ID : " & proc) 'Show processor identification in the console
                End If
            Next
            Console.ReadLine()
            UniPr = proc

            CPUId = UniPr
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same WMI read as GetCPUId, but the result goes into CPUIdCheck, so the value used for
    ''' comparison never overwrites the stored CPUId.
    ''' </summary>
    Private Sub GetCPUIdCheck()
        Try
            Dim proc As String = String.Empty
            Dim UniPr As String = String.Empty
            Dim MC As New ManagementClass("Win32_Processor")
            Dim MOC As ManagementObjectCollection = MC.GetInstances()
            For Each MO As ManagementObject In MOC
                If proc = String.Empty Then
                    proc = MO.Properties("ProcessorId").Value.ToString()
                    Console.WriteLine("CPU ID : " & proc) 'Show processor identification in the console
                End If
            Next
            Console.ReadLine()
            UniPr = proc

            CPUIdCheck = UniPr
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the serial of the first Win32_BaseBoard instance, or an empty string when there is
    ''' none. There is no Try here, so WMI errors reach the caller's handler.
    ''' </summary>
    Function GetMotherboardSerialNumber() As String
        Dim moSearcher As New ManagementObjectSearcher("SELECT SerialNumber FROM Win32_BaseBoard")
        For Each entry As ManagementObject In moSearcher.Get()
            Return entry.Properties("SerialNumber").Value.ToString()
        Next
        Return String.Empty
    End Function

    ''' <summary>
    ''' The drive and board serials read here stay in locals. Only GetDriveSerialNumber's result
    ''' leaves this method, through HDDId.
    ''' </summary>
    Private Sub HDDSerailNo()
        Dim nama_drive As String
        Dim Motherboard As String
        Dim query As New ManagementObjectSearcher("select * from Win32_DiskDrive")
        For Each listNamaDrive As Object In query.Get
            nama_drive = listNamaDrive("SerialNumber")
        Next
        Dim query1 As New ManagementObjectSearcher("select * from Win32_BaseBoard")
        For Each listNamaDrive1 As Object In query1.Get
            Motherboard = listNamaDrive1("SerialNumber")
        Next
        GetDriveSerialNumber()
    End Sub

    ''' <summary>
    ''' Uses a late-bound Scripting.FileSystemObject to find the drive that holds the program's base
    ''' folder, then returns its volume serial in hexadecimal and also stores it in HDDId. If the
    ''' drive is not ready, temp is -1, and Hex of a Long -1 gives "FFFFFFFFFFFFFFFF".
    ''' </summary>
    Function GetDriveSerialNumber() As String
        Dim Serial As String
        Dim x As Object
        Dim fs, d, s
        Dim temp As Long

        Dim fso = CreateObject("Scripting.FileSystemObject")
        d = fso.GetDrive(fso.GetDriveName(AppDomain.CurrentDomain.BaseDirectory))

        If d.IsReady Then
            temp = d.SerialNumber
        Else
            temp = CLng(-1)
        End If
        d = Nothing
        fs = Nothing
        fso = Nothing
        Serial = Hex(temp)
        HDDId = Serial
        Return Serial
    End Function


    ''' <summary>
    ''' Compares dtpToday's displayed text with fixed date strings, so a match depends on the
    ''' picker's display format. On a match, it recolours the labels, text boxes and buttons, and
    ''' shows one picture sized 743 by 356 at the form's origin. With no match, nothing changes.
    ''' </summary>
    Private Sub Festival()
        If dtpToday.Text = "12-Aug-19" Then
            lblCode.BackColor = Color.SteelBlue
            lblCode.ForeColor = Color.White
            lblLoginWindows.BackColor = Color.SteelBlue
            lblLoginWindows.ForeColor = Color.White
            lblLoginWindows.Visible = False
            lblSoftCode.BackColor = Color.SteelBlue
            lblSoftCode.ForeColor = Color.White
            lblYearCode.BackColor = Color.SteelBlue
            lblYearCode.ForeColor = Color.White
            lblUserName.BackColor = Color.SteelBlue
            lblUserName.ForeColor = Color.White
            lblPassword.BackColor = Color.SteelBlue
            lblPassword.ForeColor = Color.White
            ChkSavePassword.BackColor = Color.SteelBlue
            ChkSavePassword.ForeColor = Color.White
            lblForgotPassword.BackColor = Color.SteelBlue
            lblForgotPassword.ForeColor = Color.White
            txtSoftCode.ForeColor = Color.SteelBlue
            txtYearCode.ForeColor = Color.SteelBlue
            txtUserName.ForeColor = Color.SteelBlue
            txtPassword.ForeColor = Color.SteelBlue
            cmdLogin.BackColor = Color.SteelBlue
            cmdLogin.ForeColor = Color.White
            cmdExit.BackColor = Color.SteelBlue
            cmdExit.ForeColor = Color.White
            cmdRegisteredNow.BackColor = Color.SteelBlue
            cmdRegisteredNow.ForeColor = Color.White
            PictureBakrid.Location = New Point(0, 0)
            PictureBakrid.Size = New Point(743, 356)
            PictureBakrid.Visible = True
        ElseIf dtpToday.Text = "15-Aug-19" Then
            lblCode.BackColor = Color.Green
            lblCode.ForeColor = Color.White
            lblLoginWindows.BackColor = Color.White
            lblLoginWindows.ForeColor = Color.OrangeRed
            lblSoftCode.BackColor = Color.Green
            lblSoftCode.ForeColor = Color.White
            lblYearCode.BackColor = Color.Green
            lblYearCode.ForeColor = Color.White
            lblUserName.BackColor = Color.Green
            lblUserName.ForeColor = Color.White
            lblPassword.BackColor = Color.Green
            lblPassword.ForeColor = Color.White
            ChkSavePassword.BackColor = Color.Green
            ChkSavePassword.ForeColor = Color.White
            lblForgotPassword.BackColor = Color.OrangeRed
            lblForgotPassword.ForeColor = Color.White
            txtSoftCode.ForeColor = Color.OrangeRed
            txtYearCode.ForeColor = Color.OrangeRed
            txtUserName.ForeColor = Color.OrangeRed
            txtPassword.ForeColor = Color.OrangeRed
            cmdLogin.BackColor = Color.Green
            cmdLogin.ForeColor = Color.White
            cmdExit.BackColor = Color.Green
            cmdExit.ForeColor = Color.White
            cmdRegisteredNow.BackColor = Color.Green
            cmdRegisteredNow.ForeColor = Color.White
            Picture15August.Location = New Point(0, 0)
            Picture15August.Size = New Point(743, 356)
            Picture15August.Visible = True
        ElseIf dtpToday.Text = "23-Aug-19" Then
            lblCode.BackColor = Color.DarkGreen
            lblCode.ForeColor = Color.White
            lblLoginWindows.BackColor = Color.DarkGreen
            lblLoginWindows.ForeColor = Color.White
            lblSoftCode.BackColor = Color.NavajoWhite
            lblSoftCode.ForeColor = Color.DarkGreen
            lblYearCode.BackColor = Color.NavajoWhite
            lblYearCode.ForeColor = Color.DarkGreen
            lblUserName.BackColor = Color.NavajoWhite
            lblUserName.ForeColor = Color.DarkGreen
            lblPassword.BackColor = Color.NavajoWhite
            lblPassword.ForeColor = Color.DarkGreen
            ChkSavePassword.BackColor = Color.DarkGreen
            ChkSavePassword.ForeColor = Color.White
            lblForgotPassword.BackColor = Color.DarkGreen
            lblForgotPassword.ForeColor = Color.White
            txtSoftCode.ForeColor = Color.DarkGreen
            txtYearCode.ForeColor = Color.DarkGreen
            txtUserName.ForeColor = Color.DarkGreen
            txtPassword.ForeColor = Color.DarkGreen
            cmdLogin.BackColor = Color.NavajoWhite
            cmdLogin.ForeColor = Color.DarkGreen
            cmdExit.BackColor = Color.NavajoWhite
            cmdExit.ForeColor = Color.DarkGreen
            cmdRegisteredNow.BackColor = Color.NavajoWhite
            cmdRegisteredNow.ForeColor = Color.DarkGreen
            PictureKrishnaJanmastmi.Location = New Point(0, 0)
            PictureKrishnaJanmastmi.Size = New Point(743, 356)
            PictureKrishnaJanmastmi.Visible = True
        ElseIf dtpToday.Text = "17-Sep-19" Then
            lblCode.BackColor = Color.NavajoWhite
            lblCode.ForeColor = Color.Crimson
            lblLoginWindows.BackColor = Color.NavajoWhite
            lblLoginWindows.ForeColor = Color.Crimson
            lblSoftCode.BackColor = Color.Moccasin
            lblSoftCode.ForeColor = Color.Crimson
            lblYearCode.BackColor = Color.Moccasin
            lblYearCode.ForeColor = Color.Crimson
            lblUserName.BackColor = Color.Moccasin
            lblUserName.ForeColor = Color.Crimson
            lblPassword.BackColor = Color.Moccasin
            lblPassword.ForeColor = Color.Crimson
            ChkSavePassword.BackColor = Color.DarkGreen
            ChkSavePassword.ForeColor = Color.White
            lblForgotPassword.BackColor = Color.DarkGreen
            lblForgotPassword.ForeColor = Color.White
            txtSoftCode.ForeColor = Color.DarkGreen
            txtYearCode.ForeColor = Color.DarkGreen
            txtUserName.ForeColor = Color.DarkGreen
            txtPassword.ForeColor = Color.DarkGreen
            cmdLogin.BackColor = Color.Moccasin
            cmdLogin.ForeColor = Color.Crimson
            cmdExit.BackColor = Color.Moccasin
            cmdExit.ForeColor = Color.Crimson
            cmdRegisteredNow.BackColor = Color.Moccasin
            cmdRegisteredNow.ForeColor = Color.Crimson
            PictureVishkarmaPuja.Location = New Point(0, 0)
            PictureVishkarmaPuja.Size = New Point(743, 356)
            PictureVishkarmaPuja.Visible = True
        ElseIf dtpToday.Text = "29-Sep-19" Or dtpToday.Text = "30-Sep-19" Or dtpToday.Text = "01-Oct-19" Or dtpToday.Text = "03-Oct-19" Or dtpToday.Text = "04-Oct-19" Or dtpToday.Text = "05-Oct-19" Or dtpToday.Text = "06-Oct-19" Or dtpToday.Text = "07-Oct-19" Then
            lblCode.BackColor = Color.Black
            lblCode.ForeColor = Color.Goldenrod
            lblLoginWindows.BackColor = Color.Black
            lblLoginWindows.ForeColor = Color.Goldenrod
            lblSoftCode.BackColor = Color.Black
            lblSoftCode.ForeColor = Color.Goldenrod
            lblYearCode.BackColor = Color.Black
            lblYearCode.ForeColor = Color.Goldenrod
            lblUserName.BackColor = Color.Black
            lblUserName.ForeColor = Color.Goldenrod
            lblPassword.BackColor = Color.Black
            lblPassword.ForeColor = Color.Goldenrod
            ChkSavePassword.BackColor = Color.Black
            ChkSavePassword.ForeColor = Color.Goldenrod
            lblForgotPassword.BackColor = Color.Black
            lblForgotPassword.ForeColor = Color.Goldenrod
            txtSoftCode.ForeColor = Color.Goldenrod
            txtYearCode.ForeColor = Color.Goldenrod
            txtUserName.ForeColor = Color.Goldenrod
            txtPassword.ForeColor = Color.Goldenrod
            cmdLogin.BackColor = Color.Black
            cmdLogin.ForeColor = Color.Goldenrod
            cmdExit.BackColor = Color.Black
            cmdExit.ForeColor = Color.Goldenrod
            cmdRegisteredNow.BackColor = Color.Black
            cmdRegisteredNow.ForeColor = Color.Goldenrod
            PictureNavratri.Location = New Point(0, 0)
            PictureNavratri.Size = New Point(743, 356)
            PictureNavratri.Visible = True
        ElseIf dtpToday.Text = "02-Oct-19" Then
            lblCode.BackColor = Color.SaddleBrown
            lblCode.ForeColor = Color.LemonChiffon
            lblLoginWindows.Visible = False
            lblLoginWindows.BackColor = Color.SaddleBrown
            lblLoginWindows.ForeColor = Color.LemonChiffon
            lblSoftCode.BackColor = Color.SaddleBrown
            lblSoftCode.ForeColor = Color.LemonChiffon
            lblYearCode.BackColor = Color.SaddleBrown
            lblYearCode.ForeColor = Color.LemonChiffon
            lblUserName.BackColor = Color.SaddleBrown
            lblUserName.ForeColor = Color.LemonChiffon
            lblPassword.BackColor = Color.SaddleBrown
            lblPassword.ForeColor = Color.LemonChiffon
            ChkSavePassword.BackColor = Color.SaddleBrown
            ChkSavePassword.ForeColor = Color.LemonChiffon
            lblForgotPassword.BackColor = Color.SaddleBrown
            lblForgotPassword.ForeColor = Color.LemonChiffon
            txtSoftCode.ForeColor = Color.SaddleBrown
            txtYearCode.ForeColor = Color.SaddleBrown
            txtUserName.ForeColor = Color.SaddleBrown
            txtPassword.ForeColor = Color.SaddleBrown
            cmdLogin.BackColor = Color.SaddleBrown
            cmdLogin.ForeColor = Color.LemonChiffon
            cmdExit.BackColor = Color.SaddleBrown
            cmdExit.ForeColor = Color.LemonChiffon
            cmdRegisteredNow.BackColor = Color.SaddleBrown
            cmdRegisteredNow.ForeColor = Color.LemonChiffon
            PictureGandhiJayanti.Location = New Point(0, 0)
            PictureGandhiJayanti.Size = New Point(743, 356)
            PictureGandhiJayanti.Visible = True
        ElseIf dtpToday.Text = "08-Oct-19" Then
            lblCode.BackColor = Color.Black
            lblCode.ForeColor = Color.Goldenrod
            lblLoginWindows.BackColor = Color.Black
            lblLoginWindows.ForeColor = Color.Goldenrod
            lblSoftCode.BackColor = Color.Black
            lblSoftCode.ForeColor = Color.Orange
            lblYearCode.BackColor = Color.Black
            lblYearCode.ForeColor = Color.Orange
            lblUserName.BackColor = Color.Black
            lblUserName.ForeColor = Color.Orange
            lblPassword.BackColor = Color.Black
            lblPassword.ForeColor = Color.Orange
            ChkSavePassword.BackColor = Color.Black
            ChkSavePassword.ForeColor = Color.Orange
            lblForgotPassword.BackColor = Color.Black
            lblForgotPassword.ForeColor = Color.Orange
            txtSoftCode.ForeColor = Color.Orange
            txtYearCode.ForeColor = Color.Orange
            txtUserName.ForeColor = Color.Orange
            txtPassword.ForeColor = Color.Orange
            cmdLogin.BackColor = Color.Black
            cmdLogin.ForeColor = Color.Orange
            cmdExit.BackColor = Color.Black
            cmdExit.ForeColor = Color.Orange
            cmdRegisteredNow.BackColor = Color.Black
            cmdRegisteredNow.ForeColor = Color.Goldenrod
            PictureVijyaDasmi.Location = New Point(0, 0)
            PictureVijyaDasmi.Size = New Point(743, 356)
            PictureVijyaDasmi.Visible = True
        ElseIf dtpToday.Text = "25-Oct-19" Or dtpToday.Text = "26-Oct-19" Or dtpToday.Text = "27-Oct-19" Then
            lblCode.BackColor = Color.White
            lblCode.ForeColor = Color.SaddleBrown
            lblLoginWindows.BackColor = Color.White
            lblLoginWindows.ForeColor = Color.SaddleBrown
            lblSoftCode.BackColor = Color.White
            lblSoftCode.ForeColor = Color.SaddleBrown
            lblYearCode.BackColor = Color.White
            lblYearCode.ForeColor = Color.SaddleBrown
            lblUserName.BackColor = Color.White
            lblUserName.ForeColor = Color.SaddleBrown
            lblPassword.BackColor = Color.White
            lblPassword.ForeColor = Color.SaddleBrown
            ChkSavePassword.BackColor = Color.Green
            ChkSavePassword.ForeColor = Color.White
            lblForgotPassword.BackColor = Color.SaddleBrown
            lblForgotPassword.ForeColor = Color.White
            txtSoftCode.ForeColor = Color.OrangeRed
            txtYearCode.ForeColor = Color.OrangeRed
            txtUserName.ForeColor = Color.OrangeRed
            txtPassword.ForeColor = Color.OrangeRed
            PictureDiwali.Location = New Point(0, 0)
            PictureDiwali.Size = New Point(743, 356)
            PictureDiwali.Visible = True
        ElseIf dtpToday.Text = "01-Nov-19" Or dtpToday.Text = "02-Nov-19" Or dtpToday.Text = "03-Nov-19" Then
            lblCode.BackColor = Color.SeaGreen
            lblCode.ForeColor = Color.Gold
            lblLoginWindows.BackColor = Color.SeaGreen
            lblLoginWindows.ForeColor = Color.Gold
            lblSoftCode.BackColor = Color.SeaGreen
            lblSoftCode.ForeColor = Color.Gold
            lblYearCode.BackColor = Color.SeaGreen
            lblYearCode.ForeColor = Color.Gold
            lblUserName.BackColor = Color.SeaGreen
            lblUserName.ForeColor = Color.Gold
            lblPassword.BackColor = Color.SeaGreen
            lblPassword.ForeColor = Color.Gold
            ChkSavePassword.BackColor = Color.SeaGreen
            ChkSavePassword.ForeColor = Color.Gold
            lblForgotPassword.BackColor = Color.SeaGreen
            lblForgotPassword.ForeColor = Color.Gold
            txtSoftCode.ForeColor = Color.SeaGreen
            txtYearCode.ForeColor = Color.SeaGreen
            txtUserName.ForeColor = Color.SeaGreen
            txtPassword.ForeColor = Color.SeaGreen
            cmdLogin.BackColor = Color.SeaGreen
            cmdLogin.ForeColor = Color.Gold
            cmdExit.BackColor = Color.SeaGreen
            cmdExit.ForeColor = Color.Gold
            cmdRegisteredNow.BackColor = Color.SeaGreen
            cmdRegisteredNow.ForeColor = Color.Gold
            PictureChathPuja.Location = New Point(0, 0)
            PictureChathPuja.Size = New Point(743, 356)
            PictureChathPuja.Visible = True
        ElseIf dtpToday.Text = "25-Dec-19" Then
            lblCode.BackColor = Color.LightYellow
            lblCode.ForeColor = Color.Maroon
            lblLoginWindows.BackColor = Color.LightYellow
            lblLoginWindows.ForeColor = Color.Maroon
            lblLoginWindows.Visible = False
            lblSoftCode.BackColor = Color.LightYellow
            lblSoftCode.ForeColor = Color.Maroon
            lblYearCode.BackColor = Color.LightYellow
            lblYearCode.ForeColor = Color.Maroon
            lblUserName.BackColor = Color.LightYellow
            lblUserName.ForeColor = Color.Maroon
            lblPassword.BackColor = Color.LightYellow
            lblPassword.ForeColor = Color.Maroon

            ChkSavePassword.BackColor = Color.LightYellow
            ChkSavePassword.ForeColor = Color.Maroon
            lblForgotPassword.BackColor = Color.LightYellow
            lblForgotPassword.ForeColor = Color.Maroon
            txtSoftCode.ForeColor = Color.Maroon
            txtYearCode.ForeColor = Color.Maroon
            txtUserName.ForeColor = Color.Maroon
            txtPassword.ForeColor = Color.Maroon

            cmdLogin.BackColor = Color.LightYellow
            cmdLogin.ForeColor = Color.Maroon
            cmdExit.BackColor = Color.LightYellow
            cmdExit.ForeColor = Color.Maroon
            cmdRegisteredNow.BackColor = Color.LightYellow
            cmdRegisteredNow.ForeColor = Color.Maroon
            Picture25December.Location = New Point(0, 0)
            Picture25December.Size = New Point(743, 356)
            Picture25December.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Login sequence. It finds the user, checks the user's expiry, checks the soft code's company
    ''' number and the password, then checks that the database file exists. After that it opens it,
    ''' records the login and opens the main window. Each failed check shows a message and returns
    ''' without closing the form.
    ''' </summary>
    Private Sub CmdLogin_Click(sender As Object, e As EventArgs) Handles cmdLogin.Click
        ' Panel1 is visible only when loadindividualLastUser blocked the install, so clicks and
        ' Enter do nothing then.
        If Panel1.Visible Then Exit Sub
        Try
            ' Single quotes are doubled so a name with an apostrophe stays inside the SQL string.
            ' This also reloads dtpVDate with this user's LockingDate.
            loadindividualUser("Select * from tblUserMaster where UserName='" & Replace(txtUserName.Text, "'", "''") & "'")
            If UserName = "" Then
                MsgBox("Invalid User Name")
                txtUserName.Focus()
                Exit Sub
            End If
            ' User U0000001 never expires. Other users are rejected on their LockingDate itself,
            ' because equal dates count as expired.
            If UserId <> "U0000001" Then
                If dtpVDate.Value <= dtpToday.Value Then
                    MsgBox("User Expired.")
                    txtUserName.Focus()
                    Exit Sub
                End If
            End If

            ' The fifth character is read as a company number. For example, "3" against a
            ' NoofCompany of "2" gives 3 > 2, which is rejected. A non-digit gives Val 0, which
            ' passes.
            Var1 = Mid(txtSoftCode.Text, 5, 1)
            If Val(Var1) > Val(NoofCompany) Then
                MsgBox("Soft Code is not Registered.")

                Exit Sub
            ElseIf txtPassword.Text = "" Then
                MsgBox("Please enter password.")

                txtPassword.Focus()
                Exit Sub
            End If
            ' The normal password sets SecurityAlert to "No". The second password sets it to
            ' "Yes". Any other text counts as a failed attempt.
            If txtPassword.Text = Password Then
                SecurityAlert = "No"
            ElseIf txtPassword.Text = HighSecurityPassword Then
                SecurityAlert = "Yes"
            ElseIf FailedLogins = 2 Then
                MsgBox("You have entered password out of chance.", MsgBoxStyle.Critical)
                End
            Else
                MsgBox("Invalid Password")
                FailedLogins = FailedLogins + 1
                txtPassword.Text = ""
                txtPassword.Focus()
                Exit Sub
            End If
            ' With the default location, soft code "Abcd1" and year code "Y1" look for
            ' Database/Abcd1 Y1.Accdb under the program folder.
            dbname = txtSoftCode.Text + " " + txtYearCode.Text
            SoftCode = txtSoftCode.Text
            If File.Exists(DBLocation & dbname & ".Accdb") = False Then
                MsgBox("Database file does not exist.")
                txtSoftCode.Focus()
                Exit Sub
            End If
            ' Runs only after the file is known to exist.
            StartingConnection1()
            ' Saves this user as the one to preselect next time. The update has no WHERE clause,
            ' so it applies to every tblUser row.
            If LoginStatus = "Last User" Then
                getSQLResultStart("Update tblUser set LastUserId='" + UserId + "'", Nothing)

            End If
            ' The check box's Boolean becomes the text True or False, which Load reads back as
            ' "True" to refill the password.
            getSQLResultStart("Update tblUser set SavePassword=" & ChkSavePassword.Checked & "", Nothing)

            ' Timestamp text in a 12-hour format with AM/PM, written to tblUserLog.
            Var1 = Format(Now, "dd-MMM-yy hh:mm:ss tt")
            getSQLResultStart("Insert into tblUserLog(UserId,UserName,LogDateTime) values( '" & UserId & "','" & Replace(UserName, "'", "''") & "','" & Var1 & "')", Nothing)
            FYear = txtYearCode.Text
            ' When the main window is not already up, this form is made invisible and the main
            ' window runs modally. This form closes only after that window returns.
            If MdiShow = False Then
                Me.Opacity = "0"
                MDIForm.ShowDialog()
            End If
            Me.Close()

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' When exit confirmation is on, MsgExitWindow sets Answer, and only a Yes closes the form.
    ''' Otherwise the form closes at once.
    ''' </summary>
    Private Sub CmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        If ExitAlert = "True" Then
            MsgExitWindow()
            If Answer = DialogResult.Yes Then
                Me.Close()
                Me.Dispose()
            End If
        Else
            Me.Close()
            Me.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Enter runs the same login code as the button. Up returns to the user name, and F11 jumps to
    ''' the soft code.
    ''' </summary>
    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call CmdLogin_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtUserName.Focus()
        ElseIf e.KeyCode = Keys.F11 Then
            txtSoftCode.Focus()
        End If
    End Sub
    Private Sub txtUserName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUserName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Proper-cases the name before moving on, so "admin user" becomes "Admin User" before
            ' the lookup.
            txtUserName.Text = StrConv(txtUserName.Text, VbStrConv.ProperCase, 3)
            txtPassword.Focus()
        ElseIf e.KeyCode = Keys.F11 Then
            txtPassword.Focus()
        End If
    End Sub

    Private Sub txtSoftCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSoftCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtYearCode.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Proper-cases the soft code and refreshes the label that shows the database name.
    ''' </summary>
    Private Sub txtSoftCode_LostFocus(sender As Object, e As EventArgs) Handles txtSoftCode.LostFocus
        txtSoftCode.Text = StrConv(txtSoftCode.Text, VbStrConv.ProperCase, 3)
        lblCode.Text = txtSoftCode.Text + " " + txtYearCode.Text
    End Sub

    Private Sub txtYearCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtYearCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtPassword.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSoftCode.Focus()
        End If
    End Sub

    Private Sub txtYearCode_LostFocus(sender As Object, e As EventArgs) Handles txtYearCode.LostFocus
        lblCode.Text = txtSoftCode.Text + " " + txtYearCode.Text
    End Sub

    ''' <summary>
    ''' Reloads the user matching the typed name. The fill only happens while SavePassword is still
    ''' "True". Load resets that flag after its own fill, so a different name does not get the saved
    ''' password.
    ''' </summary>
    Private Sub txtUserName_LostFocus(sender As Object, e As EventArgs) Handles txtUserName.LostFocus
        loadindividualUser("Select * from tblUserMaster where UserName='" & Replace(txtUserName.Text, "'", "''") & "'")
        If SavePassword = "True" Then

            txtPassword.Text = Password

        End If
    End Sub

    ''' <summary>
    ''' On a registered install, the activation dialog opens with the serial key, partner code, mode
    ''' and register controls hidden, which matches the button's "Settings" caption.
    ''' </summary>
    Private Sub ActivationVisibleFalse()


        frmActivation.lblSerialKey.Visible = False
        frmActivation.txtSerialKey.Visible = False

        frmActivation.lblPartnerCode.Visible = False
        frmActivation.txtPartnerCode.Visible = False
        frmActivation.lblMode.Visible = False
        frmActivation.cboMode.Visible = False

        frmActivation.cmdRegisteredNow.Visible = False
        frmActivation.cmdRegisteredLater.Visible = False

    End Sub

    Private Sub cmdActivate_Click(sender As Object, e As EventArgs) Handles cmdActivate.Click
        ' Opacity 0 hides the login form while the activation dialog is open.
        Me.Opacity = "0"
        frmActivation.ShowDialog()
    End Sub

    Private Sub cmdRegisteredNow_Click(sender As Object, e As EventArgs) Handles cmdRegisteredNow.Click
        Me.Opacity = "0"

        frmActivation.ShowDialog()
    End Sub

    Private Sub cmdGenerateProductKey_Click(sender As Object, e As EventArgs) Handles cmdGenerateProductKey.Click
        GenerateProductKey()
        MsgBox("Generate successfully.")
    End Sub

    ''' <summary>
    ''' Opens the forgot-password dialog modally; the login form stays underneath.
    ''' </summary>
    Private Sub lblForgotPassword_Click(sender As Object, e As EventArgs) Handles lblForgotPassword.Click

        frmForgotPassword.ShowDialog()
    End Sub
End Class
End Namespace
