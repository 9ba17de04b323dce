' Produces fee-due notices for a batch of students picked by the form's filters. FeeNotice builds
' a filter from the category combo and the admission radio buttons, then reads every matching
' student who has not left. For each student with a fee-status row, it loads the class's thirty
' fee heads and adjusts them for free status, transport and rebates. It then runs a fixed chain of
' helpers that pass data only through the form's fields. When the total is nonzero it writes one
' tblReports row and can send an SMS.
Namespace Valrador
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    Dim strQuery As String
    Dim mytable, mytable1 As DataTable
    ''' <summary>
    ''' Per-student working values, overwritten on every pass of the FeeNotice loop, so after the
    ''' loop they hold the last processed student's data.
    ''' </summary>
    Dim Father, Hostel, Total, Rebate, Bus, Against, BackPay As String
    Dim Roll, Status, AdmissionStatus As String
    ''' <summary>
    ''' Head01 to Head30 hold one student's fee-head amounts as text, taken by position from the
    ''' Head01 to Head30 columns of tblFeeStructure and then adjusted in place.
    ''' </summary>
    Dim Head01 As String
    Dim Head02 As String
    Dim Head03 As String
    Dim Head04 As String
    Dim Head05 As String
    Dim Head06 As String
    Dim Head07 As String
    Dim Head08 As String
    Dim Head09 As String
    Dim Head10 As String
    Dim Head11 As String
    Dim Head12 As String
    Dim Head13 As String
    Dim Head14 As String
    Dim Head15 As String
    Dim Head16 As String
    Dim Head17 As String
    Dim Head18 As String
    Dim Head19 As String
    Dim Head20 As String
    Dim Head21 As String
    Dim Head22 As String
    Dim Head23 As String
    Dim Head24 As String
    Dim Head25 As String
    Dim Head26 As String
    Dim Head27 As String
    Dim Head28 As String
    Dim Head29 As String
    Dim Head30 As String
    ''' <summary>
    ''' FHead01 to FHead30 are the notice figures. ClearText resets them to "0.00" for each student,
    ''' and FHead01 to FHead12 are written into the tblReports insert.
    ''' </summary>
    Dim FHead01 As String
    Dim FHead02 As String
    Dim FHead03 As String
    Dim FHead04 As String
    Dim FHead05 As String
    Dim FHead06 As String
    Dim FHead07 As String
    Dim FHead08 As String
    Dim FHead09 As String
    Dim FHead10 As String
    Dim FHead11 As String
    Dim FHead12 As String
    Dim FHead13 As String
    Dim FHead14 As String
    Dim FHead15 As String
    Dim FHead16 As String
    Dim FHead17 As String
    Dim FHead18 As String
    Dim FHead19 As String
    Dim FHead20 As String
    Dim FHead21 As String
    Dim FHead22 As String
    Dim FHead23 As String
    Dim FHead24 As String
    Dim FHead25 As String
    Dim FHead26 As String
    Dim FHead27 As String
    Dim FHead28 As String
    Dim FHead29 As String
    Dim FHead30 As String
    Dim HostelFacility As String
    Dim Apr, May, Jun, Jul, Aug, Sep, Oct As Boolean
    Dim Nov, Dec, Jan, Feb, Mar As Boolean
    ''' <summary>
    ''' M1 is the earliest month found with dues and M2 is the month picked in cboMonth; together
    ''' they form the Against text, such as "Apr - Jun".
    ''' </summary>
    Dim AdmNo, StudentName, Address, Class1, M1, M2 As String
    Dim RebateHostel, RebateTransport As String

    ''' <summary>
    ''' Doubles each single quote so text can sit inside a quoted SQL literal, so O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Runs the whole batch. Skipped students leave no report row, and rows are inserted in section
    ''' and roll-number order because that is the query's sort order.
    ''' </summary>
    Private Sub FeeNotice()


        ' Where is reset so a filter from an earlier run does not carry over. Each fragment starts
        ' with " and " because it is appended after the Status condition. An unrecognised category
        ' adds no filter, so every student who has not left is included.
        Where = ""
        If cboCategory.Text = "Class Wise" Then
            Where = " and Class='" & SqlText(cboClass.Text) & "'"
        ElseIf cboCategory.Text = "Hostel Wise" Then
            Where = " and HostelFacility='Yes'"
        ElseIf cboCategory.Text = "Non-Hostel Wise" Then
            Where = " and HostelFacility='No'"
        ElseIf cboCategory.Text = "Transport Wise" Then
            Where = " and Area<>''"
        ElseIf cboCategory.Text = "Non-Transport Wise" Then
            Where = " and Area=''"
        ElseIf cboCategory.Text = "Admission No Wise" Then
            Where = " and AdmNo='" & SqlText(txtAdmNo.Text) & "'"
        End If
        ' The admission filter is added on top of the category filter. If neither radio button is
        ' checked, both new and old admissions are included.
        If rdoNewAdmission.Checked = True Then
            Where = Where & " and AdmissionStatus='New Admission'"
        ElseIf rdoOldAdmission.Checked = True Then
            Where = Where & " and AdmissionStatus='Old Admission'"
        End If

        ' Fields are read below by column index, so this column order must not change. MobileNo
        ' appears twice, at index 8 and index 14.
        mytable1 = getSQLResult("select AdmNo,Rebate,Area,Name,father,Address1,Section1,RollNo,MobileNo,HostelFacility,Class,RebateHostel,RebateTransport,Status,MobileNo,AdmissionStatus from tblAdmission where Status<>'Left School' " & Where & " order by Section1,RollNo", False)

        For a = 0 To mytable1.Rows.Count - 1
            AdmNo = mytable1.Rows(a)(0).ToString
            Rebate = mytable1.Rows(a)(1).ToString
            Bus = mytable1.Rows(a)(2).ToString
            StudentName = mytable1.Rows(a)(3).ToString
            Father = mytable1.Rows(a)(4).ToString
            Address = mytable1.Rows(a)(5).ToString
            Sec = mytable1.Rows(a)(6).ToString
            Roll = mytable1.Rows(a)(7).ToString
            ' Index 8 is MobileNo, so Address becomes the mobile number, a comma, then Address1.
            Address = mytable1.Rows(a)(8).ToString & ", " & Address
            HostelFacility = mytable1.Rows(a)(9).ToString
            Class1 = mytable1.Rows(a)(10).ToString
            RebateHostel = mytable1.Rows(a)(11).ToString
            RebateTransport = mytable1.Rows(a)(12).ToString
            Status = mytable1.Rows(a)(13).ToString
            SMSMobileNo = mytable1.Rows(a)(14).ToString
            AdmissionStatus = mytable1.Rows(a)(15).ToString

            ' A student with no tblFeeStatus row is skipped entirely: no notice and no SMS.
            mytable = getSQLResult("select AdmNo from tblFeeStatus where AdmNo='" & SqlText(AdmNo) & "' ", False)
            If mytable.Rows.Count > 0 Then
                ' The session is chosen by the radio button, not the student's own
                ' AdmissionStatus. Old admissions use the Current Session structure, and anything
                ' else uses New Session.
                If rdoOldAdmission.Checked = True Then
                    mytable = getSQLResult("select Head01,Head02,Head03,Head04,Head05,Head06,Head07,Head08,Head09,Head10,Head11,Head12,Head13,Head14,Head15,Head16,Head17,Head18,Head19,Head20,Head21,Head22,Head23,Head24,Head25,Head26,Head27,Head28,Head29,Head30 from tblFeeStructure where Class='" & SqlText(Class1) & "' and Session1='Current Session' ", False)
                Else
                    mytable = getSQLResult("select Head01,Head02,Head03,Head04,Head05,Head06,Head07,Head08,Head09,Head10,Head11,Head12,Head13,Head14,Head15,Head16,Head17,Head18,Head19,Head20,Head21,Head22,Head23,Head24,Head25,Head26,Head27,Head28,Head29,Head30 from tblFeeStructure where Class='" & SqlText(Class1) & "'  and Session1='New Session' ", False)
                End If
                ' If the class has no fee-structure row for that session, the student is skipped.
                ' Only the first row is used.
                If mytable.Rows.Count > 0 Then
                    Head01 = mytable.Rows(0)(0).ToString
                    Head02 = mytable.Rows(0)(1).ToString
                    Head03 = mytable.Rows(0)(2).ToString
                    Head04 = mytable.Rows(0)(3).ToString
                    Head05 = mytable.Rows(0)(4).ToString
                    Head06 = mytable.Rows(0)(5).ToString
                    Head07 = mytable.Rows(0)(6).ToString
                    Head08 = mytable.Rows(0)(7).ToString
                    Head09 = mytable.Rows(0)(8).ToString
                    Head10 = mytable.Rows(0)(9).ToString
                    Head11 = mytable.Rows(0)(10).ToString
                    Head12 = mytable.Rows(0)(11).ToString
                    Head13 = mytable.Rows(0)(12).ToString
                    Head14 = mytable.Rows(0)(13).ToString
                    Head15 = mytable.Rows(0)(14).ToString
                    Head16 = mytable.Rows(0)(15).ToString
                    Head17 = mytable.Rows(0)(16).ToString
                    Head18 = mytable.Rows(0)(17).ToString
                    Head19 = mytable.Rows(0)(18).ToString
                    Head20 = mytable.Rows(0)(19).ToString
                    Head21 = mytable.Rows(0)(20).ToString
                    Head22 = mytable.Rows(0)(21).ToString
                    Head23 = mytable.Rows(0)(22).ToString
                    Head24 = mytable.Rows(0)(23).ToString
                    Head25 = mytable.Rows(0)(24).ToString
                    Head26 = mytable.Rows(0)(25).ToString
                    Head27 = mytable.Rows(0)(26).ToString
                    Head28 = mytable.Rows(0)(27).ToString
                    Head29 = mytable.Rows(0)(28).ToString
                    Head30 = mytable.Rows(0)(29).ToString
                    ' Head01 is zeroed here, but the rebate subtraction further down still runs. A
                    ' Rebate of 200 therefore leaves Head01 at -200.
                    If Status = "Free Candidate" Then
                        Head01 = "0"
                    End If
                    ' Head03 is replaced by the route's rate from tblGeneralMaster minus the
                    ' transport rebate. Unlike the session choice, this branch uses the student's
                    ' own AdmissionStatus. For example, a C1 of "500" and a RebateTransport of
                    ' "50" give "450". An unknown route or an empty Area gives "0".
                    If Bus <> "" Then
                        If AdmissionStatus = "Old Admission" Then
                            mytable = getSQLResult("select C1 from tblGeneralMaster where Name='" & SqlText(Bus) & "' ", False)
                            If mytable.Rows.Count > 0 Then
                                Head03 = Val(mytable.Rows(0)(0).ToString) - Val(RebateTransport)
                            Else
                                Head03 = "0"
                            End If
                        Else
                            mytable = getSQLResult("select C2 from tblGeneralMaster where Name='" & SqlText(Bus) & "' ", False)
                            If mytable.Rows.Count > 0 Then
                                Head03 = Val(mytable.Rows(0)(0).ToString) - Val(RebateTransport)
                            Else
                                Head03 = "0"
                            End If
                        End If
                    Else
                        Head03 = "0"
                    End If

                    ' Val turns empty or non-numeric text into 0, so a blank Rebate leaves the
                    ' amount unchanged. The numeric result is stored back as text.
                    Head01 = Val(Head01) - Val(Rebate)

                    ' Order matters. ClearText runs first so figures from the previous student do
                    ' not leak into this notice, and MonthStatus must run before Against is built
                    ' from M1 and M2. HostelFee comes after the Head01 and Head03 adjustments, so
                    ' it works on those already-adjusted values.
                    ClearText()
                    MonthStatus()
                    MonthAllow()
                    HostelFee()
                    FeeCalculation()
                    TotalPreviousAndMisc()
                    TotalNew()
                    Against = M1 & " - " & M2
                    ' Val of an empty or non-numeric Total is 0, so those students get no report
                    ' row and no SMS.
                    If Val(Total) <> 0 Then
                        ' T1 to T7 hold identity, address and the month range. C1 to C7 take
                        ' FHead01 to FHead07, C8 BackPay, C9 Total and T8 InWords. N2 to N5 take
                        ' FHead08 to FHead11 unquoted, so those must be numeric text or the insert
                        ' fails.
                        strQuery = "Insert into tblReports(T1,T2,T3,T4,T5,N1,T6,T7,C1,C2,C3,C4,C5,C6,C7,C8,C9,T8,N2,N3,N4,N5,T9) values( '" & SqlText(AdmNo) & "','" & SqlText(StudentName) & "','" & SqlText(Father) & "','" & SqlText(Class1) & "','" & SqlText(Sec) & "','" & SqlText(Roll) & "','" & SqlText(Address) & "','" & SqlText(Against) & "','" & FHead01 & "','" & FHead02 & "','" & FHead03 & "','" & FHead04 & "','" & FHead05 & "','" & FHead06 & "','" & FHead07 & "','" & BackPay & "','" & Total & "','" & InWords & "'," & FHead08 & "," & FHead09 & "," & FHead10 & "," & FHead11 & ",'" & FHead12 & "')"
                        getSQLResultReports(strQuery, False)
                        ' An SMS goes out only when the checkbox is ticked and SMSFacility is the
                        ' string "True". Both conditions are evaluated because And does not
                        ' short-circuit.
                        If chkSMS.Checked = True And SMSFacility = "True" Then
                            SMS()
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Puts every notice figure back to "0.00" before each student is calculated.
    ''' </summary>
    Private Sub ClearText()


        FHead01 = "0.00"
        FHead02 = "0.00"
        FHead03 = "0.00"
        FHead04 = "0.00"
        FHead05 = "0.00"
        FHead06 = "0.00"
        FHead07 = "0.00"
        FHead08 = "0.00"
        FHead09 = "0.00"
        FHead10 = "0.00"
        FHead11 = "0.00"
        FHead12 = "0.00"
        FHead13 = "0.00"
        FHead14 = "0.00"
        FHead15 = "0.00"
        FHead16 = "0.00"
        FHead17 = "0.00"
        FHead18 = "0.00"
        FHead19 = "0.00"
        FHead20 = "0.00"
        FHead21 = "0.00"
        FHead22 = "0.00"
        FHead23 = "0.00"
        FHead24 = "0.00"
        FHead25 = "0.00"
        FHead26 = "0.00"
        FHead27 = "0.00"
        FHead28 = "0.00"
        FHead29 = "0.00"
        FHead30 = "0.00"
    End Sub
    ''' <summary>
    ''' Relies on StudentName, Against and Total already being set for the current student by
    ''' FeeNotice.
    ''' </summary>
    Private Sub SMS()

        CurrentBalance()
        SMSPages = "Fee Notice"
        SMSAuthentication()
        ' A configured SMSURL sends a full message, in Hindi when SMSHindi is "True" and in
        ' English otherwise.
        If Not SMSURL = "" Then
            If SMSHindi = "True" Then
                SMSMessage = "प्रिय अभिभावक, आपके बच्चे " & StudentName & " का " & Against & " माह का बाकाया " & Total & " रुपए है जल्द भुगतान करें " & FirmName & " " & FirmCity

            Else
                SMSMessage = "Dear Parents, " & vbCrLf & "due of your child " & StudentName & " is Rs." & Total & " month " & Against & vbCrLf & " from " & vbCrLf & FirmName & " " & FirmCity
            End If
            SendSMS()

        Else
            ' With no SMSURL, messages are sent against a stored credit count. Each send lowers
            ' the count by one and saves it to tblControl, so "5" becomes 4. At zero credit
            ' nothing is sent, and SMSDemo marks the send as this credit-based kind.
            If Val(SMSCredit) > 0 Then
                SMSCredit = Val(SMSCredit) - 1
                SMSMessage = "Dear Parents, due of your child " & StudentName & " is Rs." & Total & " month " & Against & " from " & FirmName & " " & FirmCity
                getSQLResult("Update tblControl set SMSCredit='" & SMSCredit & "'", False)
                SMSDemo = "True"
                SendSMS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' HostelHead names the fee head that carries the hostel charge. An empty value or "None"
    ''' changes nothing, and only Head01 to Head15 are handled, so any other name is ignored.
    ''' </summary>
    Private Sub HostelFee()
        If Not HostelHead = "" And Not HostelHead = "None" Then
            If HostelHead = "Head01" Then
                ' The hostel rebate is subtracted first. A student without the hostel facility
                ' then has the head forced to "0.00" whatever the rebate. For example, with Head02
                ' "3000" and RebateHostel "500", a hostel student gets 2500 and a non-hostel
                ' student gets 0.00.
                Head01 = Val(Head01) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head01 = "0.00"
                End If

            ElseIf HostelHead = "Head02" Then
                Head02 = Val(Head02) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head02 = "0.00"
                End If
            ElseIf HostelHead = "Head03" Then
                ' If the hostel head is Head03, this acts on the transport amount computed earlier
                ' in FeeNotice, and non-hostel students lose that amount.
                Head03 = Val(Head03) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head03 = "0.00"
                End If
            ElseIf HostelHead = "Head04" Then
                Head04 = Val(Head04) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head04 = "0.00"
                End If
            ElseIf HostelHead = "Head05" Then
                Head05 = Val(Head05) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head05 = "0.00"
                End If
            ElseIf HostelHead = "Head06" Then
                Head06 = Val(Head06) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head06 = "0.00"
                End If
            ElseIf HostelHead = "Head07" Then
                Head07 = Val(Head07) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head07 = "0.00"
                End If
            ElseIf HostelHead = "Head08" Then
                Head08 = Val(Head08) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head08 = "0.00"
                End If
            ElseIf HostelHead = "Head09" Then
                Head09 = Val(Head09) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head09 = "0.00"
                End If
            ElseIf HostelHead = "Head10" Then
                Head10 = Val(Head10) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head10 = "0.00"
                End If
            ElseIf HostelHead = "Head11" Then
                Head11 = Val(Head11) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head11 = "0.00"
                End If
            ElseIf HostelHead = "Head12" Then
                Head12 = Val(Head12) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head12 = "0.00"
                End If
            ElseIf HostelHead = "Head13" Then
                Head13 = Val(Head13) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head13 = "0.00"
                End If
            ElseIf HostelHead = "Head14" Then
                Head14 = Val(Head14) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head14 = "0.00"
                End If
            ElseIf HostelHead = "Head15" Then
                Head15 = Val(Head15) - Val(RebateHostel)

                If HostelFacility = "No" Then
                    Head15 = "0.00"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks the months in April-to-March order and stops at the first one whose Paid column the
    ''' isidexist check reports as 'Dues'. M1 is therefore the earliest such month, and it stays ""
    ''' if none match.
    ''' </summary>
    Private Sub MonthStatus()
        M1 = ""
        If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidApr='Dues' ") Then
            M1 = "Apr"
        ElseIf isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidMay='Dues' ") Then
            M1 = "May"
        ElseIf isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidJun='Dues' ") Then
            M1 = "Jun"
        ElseIf isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidJul='Dues' ") Then
            M1 = "Jul"
        ElseIf isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidAug='Dues' ") Then
            M1 = "Aug"
        ElseIf isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidSep='Dues' ") Then
            M1 = "Sep"
        ElseIf isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidOct='Dues' ") Then
            M1 = "Oct"
        ElseIf isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidNov='Dues' ") Then
            M1 = "Nov"
        ElseIf isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidDec='Dues' ") Then
            M1 = "Dec"
        ElseIf isidexist("select count(PaidJan) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidJan='Dues' ") Then
            M1 = "Jan"
        ElseIf isidexist("select count(PaidFeb) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidFeb='Dues' ") Then
            M1 = "Feb"
        ElseIf isidexist("select count(PaidMar) from tblFeeStatus where  AdmNo = '" & SqlText(AdmNo) & "'  and PaidMar='Dues' ") Then
            M1 = "Mar"
        End If
        ' M2 always comes from the combo. With M1 "Apr" and cboMonth "Jun", Against becomes "Apr -
        ' Jun". With no dues month found, it becomes " - Jun".
        M2 = cboMonth.Text
    End Sub
End Class
End Namespace
