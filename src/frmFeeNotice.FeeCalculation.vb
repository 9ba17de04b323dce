Namespace Valrador
Partial Public Class frmFeeNotice
    Inherits Form

#Region "Fee Calculation"

    ''' <summary>
    ''' Works out the amount due for each of the thirty fee heads. It reads the schedule in PM01 to
    ''' PM30, the amount in Head01 to Head30, the selected-month flags Apr to Mar and the month
    ''' count in VarMonth, and writes FHead01 to FHead30. Each head is handled on its own and no
    ''' head reads another head's result. A head with an "Optional" schedule, or with a single-month
    ''' schedule whose month is not selected, keeps the FHead value it had before the call.
    ''' </summary>
    Private Sub FeeCalculation()
        'Fee Calculation1
        If PM01 = "Monthly" Then
            ' Val reads only the leading number in its text and returns 0 when there is none. So a
            ' blank or non-numeric Head01 or VarMonth charges 0, and "1,200" counts as 1. Example:
            ' Head01 "500" with VarMonth "3" gives 1500.
            FHead01 = Val(Head01) * Val(VarMonth)
        ElseIf PM01 = "Apr" Then
            ' A single-month schedule charges the head's amount once, copied as it is, when that
            ' month is selected; VarMonth plays no part. When the month is not selected, this
            ' branch does not write FHead01, so it keeps whatever value it held before the call.
            If Apr = True Then FHead01 = Head01
        ElseIf PM01 = "May" Then
            ' With schedule "May", only the May flag is read. Head01 "800" with May and Jun both
            ' selected gives FHead01 = "800", and Jun adds nothing to this head.
            If May = True Then FHead01 = Head01
        ElseIf PM01 = "Jun" Then
            ' If the schedule is "Jun" but Jun is not selected, and the previous call left FHead01
            ' at "650", FHead01 is still "650" when this call returns.
            If Jun = True Then FHead01 = Head01
        ElseIf PM01 = "Jul" Then
            If Jul = True Then FHead01 = Head01
        ElseIf PM01 = "Aug" Then
            ' Each single-month test is a bare If with no Else. A false flag therefore falls
            ' through to the end of the chain without writing anything.
            If Aug = True Then FHead01 = Head01
        ElseIf PM01 = "Sep" Then
            If Sep = True Then FHead01 = Head01
        ElseIf PM01 = "Oct" Then
            ' For an "Oct" schedule, selecting all twelve months still charges Head01 only once.
            ' The other eleven flags are never read in this branch.
            If Oct = True Then FHead01 = Head01
        ElseIf PM01 = "Nov" Then
            If Nov = True Then FHead01 = Head01
        ElseIf PM01 = "Dec" Then
            ' Single-month branches do not pass Head01 through Val, unlike the Monthly branch. Its
            ' text is therefore not reduced to a leading number before the assignment.
            If Dec = True Then FHead01 = Head01
        ElseIf PM01 = "Jan" Then
            If Jan = True Then FHead01 = Head01
        ElseIf PM01 = "Feb" Then
            If Feb = True Then FHead01 = Head01
        ElseIf PM01 = "Mar" Then
            ' Every branch compares PM01 with a different literal, so at most one can match.
            ' Reordering the branches would not change which one runs.
            If Mar = True Then FHead01 = Head01
        ElseIf PM01 = "Optional" Then
        Else
            ' Anything not matched above, including a blank schedule, is charged "0.00". The empty
            ' "Optional" branch just above keeps optional heads out of this line and leaves their
            ' FHead01 as it was; removing that branch would zero them. The multi-month names used
            ' by head 02 and "Monthly-Jun" used by head 03 are not listed for this head, so they
            ' land here too and charge nothing.
            FHead01 = "0.00"
        End If
        'Fees Calculation2
        If PM02 = "Monthly" Then
            ' Val keeps decimals. Head02 "250.50" with VarMonth "2" gives 501.
            FHead02 = Val(Head02) * Val(VarMonth)
        ElseIf PM02 = "Apr" Then
            ' Head 02 tests the same twelve single months and "Optional" as head 01 first. Its
            ' multi-month names are reached only after all of these fail.
            If Apr = True Then FHead02 = Head02
        ElseIf PM02 = "May" Then
            If May = True Then FHead02 = Head02
        ElseIf PM02 = "Jun" Then
            ' Head02 "300" with schedule "Jun" and Jun selected gives "300", whatever the count in
            ' VarMonth is.
            If Jun = True Then FHead02 = Head02
        ElseIf PM02 = "Jul" Then
            If Jul = True Then FHead02 = Head02
        ElseIf PM02 = "Aug" Then
            If Aug = True Then FHead02 = Head02
        ElseIf PM02 = "Sep" Then
            ' The equality test is exact, so a "Sep-Mar" schedule does not stop at this "Sep"
            ' branch. Plain "Sep" charges one instalment when Sep is selected.
            If Sep = True Then FHead02 = Head02
        ElseIf PM02 = "Oct" Then
            If Oct = True Then FHead02 = Head02
        ElseIf PM02 = "Nov" Then
            If Nov = True Then FHead02 = Head02
        ElseIf PM02 = "Dec" Then
            ' With schedule "Dec" and only Nov and Jan selected, this branch writes nothing, and
            ' FHead02 keeps its earlier value.
            If Dec = True Then FHead02 = Head02
        ElseIf PM02 = "Jan" Then
            If Jan = True Then FHead02 = Head02
        ElseIf PM02 = "Feb" Then
            If Feb = True Then FHead02 = Head02
        ElseIf PM02 = "Mar" Then
            ' Plain "Mar" charges once when Mar is selected. Under "Aug-Dec-Mar" or "Sep-Mar", the
            ' same flag instead adds one instalment to a running sum.
            If Mar = True Then FHead02 = Head02
        ElseIf PM02 = "Optional" Then
        ElseIf PM02 = "Apr-Jul-Sep" Then
            ' Clearing FHead02 makes the sum start from nothing instead of from the value left by
            ' an earlier call. Val("") is 0, so the additions below treat the cleared field as
            ' zero. If none of Apr, Jul and Sep is selected, FHead02 stays an empty string rather
            ' than "0.00".
            FHead02 = ""
            ' The first month of the set assigns instead of adding, so this line must stay first
            ' of the three. If it were moved below an addition, it would overwrite the running
            ' total. The same holds for the first line of every multi-month schedule in this
            ' method.
            If Apr = True Then FHead02 = Head02
            ' Each further selected month of the set adds one more instalment. Example: Head02
            ' "1200" with Apr and Sep selected gives "1200" after Apr, nothing for Jul, then 1200
            ' + 1200 = 2400 after Sep. With only Jul selected, Val("") + 1200 = 1200.
            If Jul = True Then FHead02 = Val(FHead02) + Val(Head02)
            ' With all three months selected, the head is charged three times its amount, e.g.
            ' 1200 gives 3600. VarMonth is not consulted for these schedules.
            If Sep = True Then FHead02 = Val(FHead02) + Val(Head02)
        ElseIf PM02 = "Jul-Nov-Feb" Then
            ' Each multi-month schedule needs its own clearing step. Without it, this call's
            ' instalments would be added onto the result of the previous call. Here Jul assigns,
            ' and Nov and Feb add.
            FHead02 = ""
            ' If Jul is not selected, FHead02 stays empty until Nov or Feb adds. Head02 "900" with
            ' only Nov selected gives Val("") + 900 = 900.
            If Jul = True Then FHead02 = Head02
            ' Val reads the running value back as a number before each addition. After Jul has
            ' copied "900", selecting Nov gives Val("900") + 900 = 1800.
            If Nov = True Then FHead02 = Val(FHead02) + Val(Head02)
            ' With Jul, Nov and Feb all selected, Head02 "900" gives 900 + 900 + 900 = 2700.
            If Feb = True Then FHead02 = Val(FHead02) + Val(Head02)
        ElseIf PM02 = "Aug-Dec-Mar" Then
            ' The same running-sum pattern again: Aug assigns, and Dec and Mar add. Head02 "700"
            ' with Dec and Mar selected gives 0 + 700 + 700 = 1400.
            FHead02 = ""
            ' With only Aug selected, the result is Head02 copied as it is, for example "700.00".
            ' Once Dec or Mar adds, the stored value is the computed sum, such as 1400.
            If Aug = True Then FHead02 = Head02
            ' If Aug is not selected, Dec starts the sum from the cleared field. Head02 "700" with
            ' Dec alone gives 700.
            If Dec = True Then FHead02 = Val(FHead02) + Val(Head02)
            ' Mar is the last instalment of this set. Aug, Dec and Mar all selected with Head02
            ' "700" gives 2100.
            If Mar = True Then FHead02 = Val(FHead02) + Val(Head02)
        ElseIf PM02 = "Sep-Mar" Then
            ' This schedule has only two instalments. Head02 "500" with both Sep and Mar selected
            ' gives 1000; with only Mar selected, 0 + 500 = 500.
            FHead02 = ""
            ' Sep assigns and is the only month that does. Selecting Apr, Jul or any month outside
            ' Sep and Mar has no effect on this schedule.
            If Sep = True Then FHead02 = Head02
            ' Mar adds to whatever Sep left. Head02 "500.25" with both months selected gives
            ' 1000.5, because Val keeps the fraction.
            If Mar = True Then FHead02 = Val(FHead02) + Val(Head02)
        Else
            ' Head 02 accepts every head 01 schedule plus the four multi-month ones above.
            ' Anything else, blank included, is charged "0.00", while "Optional" still leaves
            ' FHead02 untouched.
            FHead02 = "0.00"
        End If
        'Fees Calculation3
        If PM03 = "Monthly" Then
            ' Monthly charges by the count in VarMonth, not by which month flags are set. Head03
            ' "400" with VarMonth "3" gives 1200 even when Jun is among the selected months.
            ' "Monthly-Jun" below goes by the flags instead.
            FHead03 = Val(Head03) * Val(VarMonth)
        ElseIf PM03 = "Monthly-Jun" Then
            ' Monthly-Jun charges one instalment for every selected month except Jun and does not
            ' use VarMonth. The field is cleared first for the same reason as the head 02 sums. If
            ' Jun is the only month selected, FHead03 ends as an empty string.
            FHead03 = ""
            ' Apr assigns and every later month adds, so this line must remain first. Example:
            ' Head03 "300" with Apr, May and Jun selected gives 300 after Apr, 600 after May, and
            ' Jun adds nothing.
            If Apr = True Then FHead03 = Head03
            ' If Apr is not selected, May starts from the cleared field. Head03 "300" with May
            ' alone gives Val("") + 300 = 300.
            If May = True Then FHead03 = Val(FHead03) + Val(Head03)
            ' Jun has no line between May and Jul, so its flag never changes this sum. Adding such
            ' a line would charge every selected month, twelve at most.
            If Jul = True Then FHead03 = Val(FHead03) + Val(Head03)
            ' Each month line reads the value left by the line above it. Reordering the additions
            ' below the Apr line would not change the total.
            If Aug = True Then FHead03 = Val(FHead03) + Val(Head03)
            If Sep = True Then FHead03 = Val(FHead03) + Val(Head03)
            ' Head03 "250" with Jul, Aug, Sep and Oct selected gives 1000: Jul adds to the empty
            ' field, then three more additions follow.
            If Oct = True Then FHead03 = Val(FHead03) + Val(Head03)
            If Nov = True Then FHead03 = Val(FHead03) + Val(Head03)
            ' Selecting only Jun and Dec gives 300 for Head03 "300", because only the Dec line
            ' fires.
            If Dec = True Then FHead03 = Val(FHead03) + Val(Head03)
            If Jan = True Then FHead03 = Val(FHead03) + Val(Head03)
            ' Feb adds one more instalment. With Jan and Feb selected and Head03 "450", the total
            ' is 900.
            If Feb = True Then FHead03 = Val(FHead03) + Val(Head03)
            ' With all eleven months other than Jun selected, FHead03 is eleven times Head03; for
            ' example, 300 gives 3300.
            If Mar = True Then FHead03 = Val(FHead03) + Val(Head03)
        ElseIf PM03 = "Apr" Then
            ' Head 03 reaches its single-month branches only after "Monthly" and "Monthly-Jun"
            ' have failed to match. The exact comparison keeps "Monthly-Jun" from matching
            ' "Monthly".
            If Apr = True Then FHead03 = Head03
        ElseIf PM03 = "May" Then
            If May = True Then FHead03 = Head03
        ElseIf PM03 = "Jun" Then
            ' Plain "Jun" charges Head03 once when Jun is selected, the one month that
            ' "Monthly-Jun" skips.
            If Jun = True Then FHead03 = Head03
        ElseIf PM03 = "Jul" Then
            If Jul = True Then FHead03 = Head03
        ElseIf PM03 = "Aug" Then
            If Aug = True Then FHead03 = Head03
        ElseIf PM03 = "Sep" Then
            ' Head03 "1100" with schedule "Sep" and Sep selected gives "1100". With Sep cleared,
            ' FHead03 keeps its prior value.
            If Sep = True Then FHead03 = Head03
        ElseIf PM03 = "Oct" Then
            If Oct = True Then FHead03 = Head03
        ElseIf PM03 = "Nov" Then
            If Nov = True Then FHead03 = Head03
        ElseIf PM03 = "Dec" Then
            ' Only the Dec flag decides this branch. VarMonth and the other eleven flags are
            ' ignored.
            If Dec = True Then FHead03 = Head03
        ElseIf PM03 = "Jan" Then
            If Jan = True Then FHead03 = Head03
        ElseIf PM03 = "Feb" Then
            If Feb = True Then FHead03 = Head03
        ElseIf PM03 = "Mar" Then
            ' If Mar is not selected, this assignment is skipped, and the "0.00" fallback does not
            ' run either, because the "Mar" branch has already matched.
            If Mar = True Then FHead03 = Head03
        ElseIf PM03 = "Optional" Then
        Else
            ' Head 03 accepts the head 01 schedules plus "Monthly-Jun". A head 02 multi-month name
            ' given to this head is charged "0.00".
            FHead03 = "0.00"
        End If
        'Fees Calculation4
        If PM04 = "Monthly" Then
            ' Heads 04 to 30 repeat the rules of head 01 exactly: Monthly by count, a single
            ' selected month, Optional left unchanged, or "0.00". A new schedule name works only
            ' for the heads whose block gets a branch for it.
            FHead04 = Val(Head04) * Val(VarMonth)
        ElseIf PM04 = "Apr" Then
            ' Head04 "1500" with schedule "Apr" gives "1500" when Apr is selected. Head 04 has no
            ' multi-month schedules, so "Apr-Jul-Sep" here falls to "0.00".
            If Apr = True Then FHead04 = Head04
        ElseIf PM04 = "May" Then
            If May = True Then FHead04 = Head04
        ElseIf PM04 = "Jun" Then
            If Jun = True Then FHead04 = Head04
        ElseIf PM04 = "Jul" Then
            If Jul = True Then FHead04 = Head04
        ElseIf PM04 = "Aug" Then
            ' Head04 "200" with schedule "Aug" charges 200 only through the Aug flag. A VarMonth
            ' of "5" does not multiply it.
            If Aug = True Then FHead04 = Head04
        ElseIf PM04 = "Sep" Then
            If Sep = True Then FHead04 = Head04
        ElseIf PM04 = "Oct" Then
            If Oct = True Then FHead04 = Head04
        ElseIf PM04 = "Nov" Then
            If Nov = True Then FHead04 = Head04
        ElseIf PM04 = "Dec" Then
            ' If the schedule is "Dec" and Dec is not selected, a "0.00" set by an earlier call
            ' stays "0.00" rather than being cleared.
            If Dec = True Then FHead04 = Head04
        ElseIf PM04 = "Jan" Then
            If Jan = True Then FHead04 = Head04
        ElseIf PM04 = "Feb" Then
            If Feb = True Then FHead04 = Head04
        ElseIf PM04 = "Mar" Then
            If Mar = True Then FHead04 = Head04
        ElseIf PM04 = "Optional" Then
        Else
            ' A schedule spelt differently from the literals above, such as "April" or "monthly ",
            ' fails every test and is charged "0.00".
            FHead04 = "0.00"
        End If
        'Fees Calculation5
        If PM05 = "Monthly" Then
            ' A VarMonth of "0" or blank makes the product 0 whatever Head05 holds. Head05 "600"
            ' with VarMonth "" gives 0.
            FHead05 = Val(Head05) * Val(VarMonth)
        ElseIf PM05 = "Apr" Then
            If Apr = True Then FHead05 = Head05
        ElseIf PM05 = "May" Then
            If May = True Then FHead05 = Head05
        ElseIf PM05 = "Jun" Then
            ' Head05 "350" with schedule "Jun" gives "350" only when Jun is selected. Selecting
            ' Jun together with other months does not change that.
            If Jun = True Then FHead05 = Head05
        ElseIf PM05 = "Jul" Then
            If Jul = True Then FHead05 = Head05
        ElseIf PM05 = "Aug" Then
            If Aug = True Then FHead05 = Head05
        ElseIf PM05 = "Sep" Then
            If Sep = True Then FHead05 = Head05
        ElseIf PM05 = "Oct" Then
            ' For "Oct", selecting Oct in a run that also selects Sep and Nov still charges one
            ' instalment.
            If Oct = True Then FHead05 = Head05
        ElseIf PM05 = "Nov" Then
            If Nov = True Then FHead05 = Head05
        ElseIf PM05 = "Dec" Then
            If Dec = True Then FHead05 = Head05
        ElseIf PM05 = "Jan" Then
            If Jan = True Then FHead05 = Head05
        ElseIf PM05 = "Feb" Then
            If Feb = True Then FHead05 = Head05
        ElseIf PM05 = "Mar" Then
            ' The twelve single-month branches run in Apr to Mar order. Since they test different
            ' literals, the order only affects how far the chain scans.
            If Mar = True Then FHead05 = Head05
        ElseIf PM05 = "Optional" Then
        Else
            ' When LoadHead finds no tblFeeHead row, it sets every PM field to blank. This line,
            ' and each head's matching one, then writes "0.00".
            FHead05 = "0.00"
        End If
        'Fees Calculation6
        If PM06 = "Monthly" Then
            ' Val skips spaces inside the number, so Head06 "1 200" reads as 1200. With VarMonth
            ' "2", the charge is 2400.
            FHead06 = Val(Head06) * Val(VarMonth)
        ElseIf PM06 = "Apr" Then
            If Apr = True Then FHead06 = Head06
        ElseIf PM06 = "May" Then
            If May = True Then FHead06 = Head06
        ElseIf PM06 = "Jun" Then
            ' Head06 "75" with schedule "Jun" and Jun selected gives "75". This branch never
            ' multiplies by the month count.
            If Jun = True Then FHead06 = Head06
        ElseIf PM06 = "Jul" Then
            If Jul = True Then FHead06 = Head06
        ElseIf PM06 = "Aug" Then
            If Aug = True Then FHead06 = Head06
        ElseIf PM06 = "Sep" Then
            ' If Sep is cleared, FHead06 keeps whatever it held when FeeCalculation was entered.
            If Sep = True Then FHead06 = Head06
        ElseIf PM06 = "Oct" Then
            If Oct = True Then FHead06 = Head06
        ElseIf PM06 = "Nov" Then
            If Nov = True Then FHead06 = Head06
        ElseIf PM06 = "Dec" Then
            ' Dec is tested alone. The Nov and Jan flags have no effect on a "Dec" schedule.
            If Dec = True Then FHead06 = Head06
        ElseIf PM06 = "Jan" Then
            If Jan = True Then FHead06 = Head06
        ElseIf PM06 = "Feb" Then
            If Feb = True Then FHead06 = Head06
        ElseIf PM06 = "Mar" Then
            If Mar = True Then FHead06 = Head06
        ElseIf PM06 = "Optional" Then
        Else
            ' A PM06 holding "Optional" never reaches this line. Any other unmatched text, blank
            ' included, sets FHead06 to "0.00".
            FHead06 = "0.00"
        End If
        'Fees Calculation7
        If PM07 = "Monthly" Then
            ' A negative amount carries through the product. Head07 "-100" with VarMonth "3" gives
            ' -300.
            FHead07 = Val(Head07) * Val(VarMonth)
        ElseIf PM07 = "Apr" Then
            If Apr = True Then FHead07 = Head07
        ElseIf PM07 = "May" Then
            If May = True Then FHead07 = Head07
        ElseIf PM07 = "Jun" Then
            ' Head07 "500" with schedule "Jun" charges 500 when Jun is selected, even if VarMonth
            ' is "12".
            If Jun = True Then FHead07 = Head07
        ElseIf PM07 = "Jul" Then
            If Jul = True Then FHead07 = Head07
        ElseIf PM07 = "Aug" Then
            If Aug = True Then FHead07 = Head07
        ElseIf PM07 = "Sep" Then
            If Sep = True Then FHead07 = Head07
        ElseIf PM07 = "Oct" Then
            ' For an "Oct" schedule with Oct not selected, no Else clears FHead07, so the earlier
            ' figure stays.
            If Oct = True Then FHead07 = Head07
        ElseIf PM07 = "Nov" Then
            If Nov = True Then FHead07 = Head07
        ElseIf PM07 = "Dec" Then
            If Dec = True Then FHead07 = Head07
        ElseIf PM07 = "Jan" Then
            If Jan = True Then FHead07 = Head07
        ElseIf PM07 = "Feb" Then
            If Feb = True Then FHead07 = Head07
        ElseIf PM07 = "Mar" Then
            ' The "Mar" test is the last month branch before "Optional". Only the Mar flag can
            ' make it write.
            If Mar = True Then FHead07 = Head07
        ElseIf PM07 = "Optional" Then
        Else
            ' Head07 falls back to "0.00" for any schedule it does not list, including the head 02
            ' and head 03 multi-month names.
            FHead07 = "0.00"
        End If
        'Fees Calculation8
        If PM08 = "Monthly" Then
            ' A fractional count is not rounded. VarMonth "2.5" and Head08 "400" give 1000.
            FHead08 = Val(Head08) * Val(VarMonth)
        ElseIf PM08 = "Apr" Then
            If Apr = True Then FHead08 = Head08
        ElseIf PM08 = "May" Then
            If May = True Then FHead08 = Head08
        ElseIf PM08 = "Jun" Then
            ' Head08 "220" with a "Jun" schedule and Jun selected gives "220". The copy is taken
            ' as it is, not passed through Val.
            If Jun = True Then FHead08 = Head08
        ElseIf PM08 = "Jul" Then
            If Jul = True Then FHead08 = Head08
        ElseIf PM08 = "Aug" Then
            If Aug = True Then FHead08 = Head08
        ElseIf PM08 = "Sep" Then
            If Sep = True Then FHead08 = Head08
        ElseIf PM08 = "Oct" Then
            ' Each single-month branch changes FHead08 at most once per call, whichever other
            ' months are ticked.
            If Oct = True Then FHead08 = Head08
        ElseIf PM08 = "Nov" Then
            If Nov = True Then FHead08 = Head08
        ElseIf PM08 = "Dec" Then
            If Dec = True Then FHead08 = Head08
        ElseIf PM08 = "Jan" Then
            If Jan = True Then FHead08 = Head08
        ElseIf PM08 = "Feb" Then
            If Feb = True Then FHead08 = Head08
        ElseIf PM08 = "Mar" Then
            If Mar = True Then FHead08 = Head08
        ElseIf PM08 = "Optional" Then
        Else
            ' A schedule left blank for head 08 produces "0.00" here, not the earlier value that a
            ' false single-month flag would keep.
            FHead08 = "0.00"
        End If
        'Fees Calculation9
        If PM09 = "Monthly" Then
            ' Val takes only the leading digits. Head09 "450abc" reads as 450, and with VarMonth
            ' "2" the charge is 900.
            FHead09 = Val(Head09) * Val(VarMonth)
        ElseIf PM09 = "Apr" Then
            If Apr = True Then FHead09 = Head09
        ElseIf PM09 = "May" Then
            If May = True Then FHead09 = Head09
        ElseIf PM09 = "Jun" Then
            ' Head09 "90" with schedule "Jun" gives "90" only while the Jun flag is true.
            If Jun = True Then FHead09 = Head09
        ElseIf PM09 = "Jul" Then
            If Jul = True Then FHead09 = Head09
        ElseIf PM09 = "Aug" Then
            If Aug = True Then FHead09 = Head09
        ElseIf PM09 = "Sep" Then
            If Sep = True Then FHead09 = Head09
        ElseIf PM09 = "Oct" Then
            If Oct = True Then FHead09 = Head09
        ElseIf PM09 = "Nov" Then
            ' A "Nov" schedule checks just the Nov flag. Selecting Oct and Dec instead leaves
            ' FHead09 unchanged.
            If Nov = True Then FHead09 = Head09
        ElseIf PM09 = "Dec" Then
            If Dec = True Then FHead09 = Head09
        ElseIf PM09 = "Jan" Then
            If Jan = True Then FHead09 = Head09
        ElseIf PM09 = "Feb" Then
            If Feb = True Then FHead09 = Head09
        ElseIf PM09 = "Mar" Then
            ' When Mar is not selected, this If does nothing, and control skips the remaining
            ' ElseIf tests.
            If Mar = True Then FHead09 = Head09
        ElseIf PM09 = "Optional" Then
        Else
            ' An unlisted schedule sets "0.00" even if FHead09 held a charge from an earlier call.
            FHead09 = "0.00"
        End If
        'Fees Calculation10
        If PM10 = "Monthly" Then
            ' Head10 "1000" with VarMonth "12" gives 12000. The count is used as a multiplier with
            ' no cap.
            FHead10 = Val(Head10) * Val(VarMonth)
        ElseIf PM10 = "Apr" Then
            If Apr = True Then FHead10 = Head10
        ElseIf PM10 = "May" Then
            If May = True Then FHead10 = Head10
        ElseIf PM10 = "Jun" Then
            ' With a "Jun" schedule, Jun selected and Head10 "40", FHead10 becomes "40".
            If Jun = True Then FHead10 = Head10
        ElseIf PM10 = "Jul" Then
            If Jul = True Then FHead10 = Head10
        ElseIf PM10 = "Aug" Then
            If Aug = True Then FHead10 = Head10
        ElseIf PM10 = "Sep" Then
            If Sep = True Then FHead10 = Head10
        ElseIf PM10 = "Oct" Then
            ' The "Oct" test reads only the Oct flag, so one instalment is charged however many
            ' months are selected.
            If Oct = True Then FHead10 = Head10
        ElseIf PM10 = "Nov" Then
            If Nov = True Then FHead10 = Head10
        ElseIf PM10 = "Dec" Then
            If Dec = True Then FHead10 = Head10
        ElseIf PM10 = "Jan" Then
            If Jan = True Then FHead10 = Head10
        ElseIf PM10 = "Feb" Then
            If Feb = True Then FHead10 = Head10
        ElseIf PM10 = "Mar" Then
            If Mar = True Then FHead10 = Head10
        ElseIf PM10 = "Optional" Then
        Else
            ' A head with no usable schedule shows "0.00" after this call. An "Optional" head can
            ' instead keep a charge from before.
            FHead10 = "0.00"
        End If
        'Fees Calculation11
        If PM11 = "Monthly" Then
            ' Head11 "150" with VarMonth "4" gives 600. Which four months are ticked makes no
            ' difference here.
            FHead11 = Val(Head11) * Val(VarMonth)
        ElseIf PM11 = "Apr" Then
            If Apr = True Then FHead11 = Head11
        ElseIf PM11 = "May" Then
            If May = True Then FHead11 = Head11
        ElseIf PM11 = "Jun" Then
            ' A "Jun" schedule copies Head11 when Jun is selected. Otherwise FHead11 is left as
            ' the earlier call set it.
            If Jun = True Then FHead11 = Head11
        ElseIf PM11 = "Jul" Then
            If Jul = True Then FHead11 = Head11
        ElseIf PM11 = "Aug" Then
            If Aug = True Then FHead11 = Head11
        ElseIf PM11 = "Sep" Then
            If Sep = True Then FHead11 = Head11
        ElseIf PM11 = "Oct" Then
            ' Ticking only Oct for an "Oct" schedule and ticking Oct with other months give the
            ' same FHead11.
            If Oct = True Then FHead11 = Head11
        ElseIf PM11 = "Nov" Then
            If Nov = True Then FHead11 = Head11
        ElseIf PM11 = "Dec" Then
            If Dec = True Then FHead11 = Head11
        ElseIf PM11 = "Jan" Then
            If Jan = True Then FHead11 = Head11
        ElseIf PM11 = "Feb" Then
            If Feb = True Then FHead11 = Head11
        ElseIf PM11 = "Mar" Then
            If Mar = True Then FHead11 = Head11
        ElseIf PM11 = "Optional" Then
        Else
            ' If PM11 holds trailing spaces, such as "Apr ", no test matches and the head is
            ' charged "0.00".
            FHead11 = "0.00"
        End If
        'Fees Calculation12
        If PM12 = "Monthly" Then
            ' Head12 "" with VarMonth "3" gives 0 × 3 = 0. A blank amount never raises an error in
            ' this branch.
            FHead12 = Val(Head12) * Val(VarMonth)
        ElseIf PM12 = "Apr" Then
            If Apr = True Then FHead12 = Head12
        ElseIf PM12 = "May" Then
            If May = True Then FHead12 = Head12
        ElseIf PM12 = "Jun" Then
            ' Head12 "320" with schedule "Jun" and Jun selected gives "320". VarMonth is not read.
            If Jun = True Then FHead12 = Head12
        ElseIf PM12 = "Jul" Then
            If Jul = True Then FHead12 = Head12
        ElseIf PM12 = "Aug" Then
            If Aug = True Then FHead12 = Head12
        ElseIf PM12 = "Sep" Then
            If Sep = True Then FHead12 = Head12
        ElseIf PM12 = "Oct" Then
            If Oct = True Then FHead12 = Head12
        ElseIf PM12 = "Nov" Then
            ' For "Nov", the Nov flag alone decides. A true Nov replaces whatever FHead12 held
            ' with Head12.
            If Nov = True Then FHead12 = Head12
        ElseIf PM12 = "Dec" Then
            If Dec = True Then FHead12 = Head12
        ElseIf PM12 = "Jan" Then
            If Jan = True Then FHead12 = Head12
        ElseIf PM12 = "Feb" Then
            If Feb = True Then FHead12 = Head12
        ElseIf PM12 = "Mar" Then
            If Mar = True Then FHead12 = Head12
        ElseIf PM12 = "Optional" Then
        Else
            ' Every head ends in this same fallback. An unknown schedule on one head does not
            ' affect the others.
            FHead12 = "0.00"
        End If
        'Fees Calculation13
        If PM13 = "Monthly" Then
            ' Head13 "333.33" with VarMonth "3" gives 999.99, with the fraction kept by Val.
            FHead13 = Val(Head13) * Val(VarMonth)
        ElseIf PM13 = "Apr" Then
            If Apr = True Then FHead13 = Head13
        ElseIf PM13 = "May" Then
            If May = True Then FHead13 = Head13
        ElseIf PM13 = "Jun" Then
            ' Head13 "60" with a "Jun" schedule yields "60" only if Jun is selected.
            If Jun = True Then FHead13 = Head13
        ElseIf PM13 = "Jul" Then
            If Jul = True Then FHead13 = Head13
        ElseIf PM13 = "Aug" Then
            If Aug = True Then FHead13 = Head13
        ElseIf PM13 = "Sep" Then
            If Sep = True Then FHead13 = Head13
        ElseIf PM13 = "Oct" Then
            ' With Oct selected, FHead13 is overwritten by Head13 even if an earlier call left a
            ' different amount.
            If Oct = True Then FHead13 = Head13
        ElseIf PM13 = "Nov" Then
            If Nov = True Then FHead13 = Head13
        ElseIf PM13 = "Dec" Then
            If Dec = True Then FHead13 = Head13
        ElseIf PM13 = "Jan" Then
            If Jan = True Then FHead13 = Head13
        ElseIf PM13 = "Feb" Then
            If Feb = True Then FHead13 = Head13
        ElseIf PM13 = "Mar" Then
            If Mar = True Then FHead13 = Head13
        ElseIf PM13 = "Optional" Then
        Else
            ' "Optional" never reaches this fallback, so an optional head keeps its value while an
            ' unknown schedule is charged "0.00".
            FHead13 = "0.00"
        End If
        'Fees Calculation14
        If PM14 = "Monthly" Then
            ' Head14 "80" with VarMonth "6" gives 480.
            FHead14 = Val(Head14) * Val(VarMonth)
        ElseIf PM14 = "Apr" Then
            If Apr = True Then FHead14 = Head14
        ElseIf PM14 = "May" Then
            If May = True Then FHead14 = Head14
        ElseIf PM14 = "Jun" Then
            ' A single "Jun" schedule with Jun cleared leaves FHead14 unchanged, even when every
            ' other month is selected.
            If Jun = True Then FHead14 = Head14
        ElseIf PM14 = "Jul" Then
            If Jul = True Then FHead14 = Head14
        ElseIf PM14 = "Aug" Then
            If Aug = True Then FHead14 = Head14
        ElseIf PM14 = "Sep" Then
            If Sep = True Then FHead14 = Head14
        ElseIf PM14 = "Oct" Then
            If Oct = True Then FHead14 = Head14
        ElseIf PM14 = "Nov" Then
            ' The Nov branch assigns Head14 directly. Repeated calls with Nov selected give the
            ' same value, never a doubled one.
            If Nov = True Then FHead14 = Head14
        ElseIf PM14 = "Dec" Then
            If Dec = True Then FHead14 = Head14
        ElseIf PM14 = "Jan" Then
            If Jan = True Then FHead14 = Head14
        ElseIf PM14 = "Feb" Then
            If Feb = True Then FHead14 = Head14
        ElseIf PM14 = "Mar" Then
            If Mar = True Then FHead14 = Head14
        ElseIf PM14 = "Optional" Then
        Else
            ' An unlisted schedule makes FHead14 "0.00" whatever Head14 holds.
            FHead14 = "0.00"
        End If
        'Fees Calculation15
        If PM15 = "Monthly" Then
            ' Head15 "-25" with VarMonth "2" gives -50. The sign passes through Val unchanged.
            FHead15 = Val(Head15) * Val(VarMonth)
        ElseIf PM15 = "Apr" Then
            If Apr = True Then FHead15 = Head15
        ElseIf PM15 = "May" Then
            If May = True Then FHead15 = Head15
        ElseIf PM15 = "Jun" Then
            ' Head15 "410" with a "Jun" schedule and Jun selected gives "410".
            If Jun = True Then FHead15 = Head15
        ElseIf PM15 = "Jul" Then
            If Jul = True Then FHead15 = Head15
        ElseIf PM15 = "Aug" Then
            If Aug = True Then FHead15 = Head15
        ElseIf PM15 = "Sep" Then
            If Sep = True Then FHead15 = Head15
        ElseIf PM15 = "Oct" Then
            If Oct = True Then FHead15 = Head15
        ElseIf PM15 = "Nov" Then
            ' Only Nov is consulted here. A run with Dec selected but Nov cleared leaves FHead15
            ' as it was.
            If Nov = True Then FHead15 = Head15
        ElseIf PM15 = "Dec" Then
            If Dec = True Then FHead15 = Head15
        ElseIf PM15 = "Jan" Then
            If Jan = True Then FHead15 = Head15
        ElseIf PM15 = "Feb" Then
            If Feb = True Then FHead15 = Head15
        ElseIf PM15 = "Mar" Then
            If Mar = True Then FHead15 = Head15
        ElseIf PM15 = "Optional" Then
        Else
            ' The fallback also catches a schedule that only head 02 or head 03 understands, such
            ' as "Sep-Mar".
            FHead15 = "0.00"
        End If
        'Fees Calculation16
        If PM16 = "Monthly" Then
            ' Head16 "200" with VarMonth "1" gives 200, the same as a single-month charge.
            FHead16 = Val(Head16) * Val(VarMonth)
        ElseIf PM16 = "Apr" Then
            If Apr = True Then FHead16 = Head16
        ElseIf PM16 = "May" Then
            If May = True Then FHead16 = Head16
        ElseIf PM16 = "Jun" Then
            ' With a "Jun" schedule and Jun selected, Head16 is copied into FHead16 as it stands.
            If Jun = True Then FHead16 = Head16
        ElseIf PM16 = "Jul" Then
            If Jul = True Then FHead16 = Head16
        ElseIf PM16 = "Aug" Then
            If Aug = True Then FHead16 = Head16
        ElseIf PM16 = "Sep" Then
            If Sep = True Then FHead16 = Head16
        ElseIf PM16 = "Oct" Then
            If Oct = True Then FHead16 = Head16
        ElseIf PM16 = "Nov" Then
            ' The Nov flag decides this branch. Other flags are not checked.
            If Nov = True Then FHead16 = Head16
        ElseIf PM16 = "Dec" Then
            If Dec = True Then FHead16 = Head16
        ElseIf PM16 = "Jan" Then
            If Jan = True Then FHead16 = Head16
        ElseIf PM16 = "Feb" Then
            If Feb = True Then FHead16 = Head16
        ElseIf PM16 = "Mar" Then
            If Mar = True Then FHead16 = Head16
        ElseIf PM16 = "Optional" Then
        Else
            ' Head 16 has no multi-month schedules, so any such name set on it is charged "0.00".
            FHead16 = "0.00"
        End If
        'Fees Calculation17
        If PM17 = "Monthly" Then
            ' Head17 "70" with VarMonth "10" gives 700.
            FHead17 = Val(Head17) * Val(VarMonth)
        ElseIf PM17 = "Apr" Then
            If Apr = True Then FHead17 = Head17
        ElseIf PM17 = "May" Then
            If May = True Then FHead17 = Head17
        ElseIf PM17 = "Jun" Then
            ' For a "Jun" schedule, Jun selected copies Head17, and Jun cleared leaves FHead17
            ' unchanged.
            If Jun = True Then FHead17 = Head17
        ElseIf PM17 = "Jul" Then
            If Jul = True Then FHead17 = Head17
        ElseIf PM17 = "Aug" Then
            If Aug = True Then FHead17 = Head17
        ElseIf PM17 = "Sep" Then
            If Sep = True Then FHead17 = Head17
        ElseIf PM17 = "Oct" Then
            If Oct = True Then FHead17 = Head17
        ElseIf PM17 = "Nov" Then
            ' A "Nov" schedule with Nov selected gives Head17 once, never multiplied by the number
            ' of months.
            If Nov = True Then FHead17 = Head17
        ElseIf PM17 = "Dec" Then
            If Dec = True Then FHead17 = Head17
        ElseIf PM17 = "Jan" Then
            If Jan = True Then FHead17 = Head17
        ElseIf PM17 = "Feb" Then
            If Feb = True Then FHead17 = Head17
        ElseIf PM17 = "Mar" Then
            If Mar = True Then FHead17 = Head17
        ElseIf PM17 = "Optional" Then
        Else
            ' Any text outside the listed schedules, blank included, sets FHead17 to "0.00".
            FHead17 = "0.00"
        End If
        'Fees Calculation18
        If PM18 = "Monthly" Then
            ' Head18 "1250" with VarMonth "2" gives 2500.
            FHead18 = Val(Head18) * Val(VarMonth)
        ElseIf PM18 = "Apr" Then
            If Apr = True Then FHead18 = Head18
        ElseIf PM18 = "May" Then
            If May = True Then FHead18 = Head18
        ElseIf PM18 = "Jun" Then
            ' Head18 "55" with schedule "Jun" gives "55" when Jun is selected.
            If Jun = True Then FHead18 = Head18
        ElseIf PM18 = "Jul" Then
            If Jul = True Then FHead18 = Head18
        ElseIf PM18 = "Aug" Then
            If Aug = True Then FHead18 = Head18
        ElseIf PM18 = "Sep" Then
            If Sep = True Then FHead18 = Head18
        ElseIf PM18 = "Oct" Then
            If Oct = True Then FHead18 = Head18
        ElseIf PM18 = "Nov" Then
            ' If Nov is not selected, the value from an earlier call stays in FHead18.
            If Nov = True Then FHead18 = Head18
        ElseIf PM18 = "Dec" Then
            If Dec = True Then FHead18 = Head18
        ElseIf PM18 = "Jan" Then
            If Jan = True Then FHead18 = Head18
        ElseIf PM18 = "Feb" Then
            If Feb = True Then FHead18 = Head18
        ElseIf PM18 = "Mar" Then
            If Mar = True Then FHead18 = Head18
        ElseIf PM18 = "Optional" Then
        Else
            ' With no matching schedule, FHead18 is "0.00", whatever the month flags hold.
            FHead18 = "0.00"
        End If
        'Fees Calculation19
        If PM19 = "Monthly" Then
            ' Head19 "95.5" with VarMonth "2" gives 191.
            FHead19 = Val(Head19) * Val(VarMonth)
        ElseIf PM19 = "Apr" Then
            If Apr = True Then FHead19 = Head19
        ElseIf PM19 = "May" Then
            If May = True Then FHead19 = Head19
        ElseIf PM19 = "Jun" Then
            ' A "Jun" schedule charges Head19 once when Jun is selected, and VarMonth has no
            ' effect.
            If Jun = True Then FHead19 = Head19
        ElseIf PM19 = "Jul" Then
            If Jul = True Then FHead19 = Head19
        ElseIf PM19 = "Aug" Then
            If Aug = True Then FHead19 = Head19
        ElseIf PM19 = "Sep" Then
            If Sep = True Then FHead19 = Head19
        ElseIf PM19 = "Oct" Then
            If Oct = True Then FHead19 = Head19
        ElseIf PM19 = "Nov" Then
            ' For "Nov", only the Nov flag matters, and a true flag overwrites any earlier
            ' FHead19.
            If Nov = True Then FHead19 = Head19
        ElseIf PM19 = "Dec" Then
            If Dec = True Then FHead19 = Head19
        ElseIf PM19 = "Jan" Then
            If Jan = True Then FHead19 = Head19
        ElseIf PM19 = "Feb" Then
            If Feb = True Then FHead19 = Head19
        ElseIf PM19 = "Mar" Then
            If Mar = True Then FHead19 = Head19
        ElseIf PM19 = "Optional" Then
        Else
            ' Unlisted schedules give "0.00" here, while "Optional" leaves FHead19 unchanged.
            FHead19 = "0.00"
        End If
        ' Fees Calculation20
        If PM20 = "Monthly" Then
            ' Head20 "300" with VarMonth "5" gives 1500.
            FHead20 = Val(Head20) * Val(VarMonth)
        ElseIf PM20 = "Apr" Then
            If Apr = True Then FHead20 = Head20
        ElseIf PM20 = "May" Then
            If May = True Then FHead20 = Head20
        ElseIf PM20 = "Jun" Then
            ' Head20 "120" with a "Jun" schedule and Jun selected gives "120".
            If Jun = True Then FHead20 = Head20
        ElseIf PM20 = "Jul" Then
            If Jul = True Then FHead20 = Head20
        ElseIf PM20 = "Aug" Then
            If Aug = True Then FHead20 = Head20
        ElseIf PM20 = "Sep" Then
            If Sep = True Then FHead20 = Head20
        ElseIf PM20 = "Oct" Then
            If Oct = True Then FHead20 = Head20
        ElseIf PM20 = "Nov" Then
            ' Nov cleared for a "Nov" schedule means FHead20 is not written on this call.
            If Nov = True Then FHead20 = Head20
        ElseIf PM20 = "Dec" Then
            If Dec = True Then FHead20 = Head20
        ElseIf PM20 = "Jan" Then
            If Jan = True Then FHead20 = Head20
        ElseIf PM20 = "Feb" Then
            If Feb = True Then FHead20 = Head20
        ElseIf PM20 = "Mar" Then
            If Mar = True Then FHead20 = Head20
        ElseIf PM20 = "Optional" Then
        Else
            ' An empty PM20 gives "0.00", the same result as any unknown schedule name.
            FHead20 = "0.00"
        End If
        ' Fees Calculation21
        If PM21 = "Monthly" Then
            ' Head21 "10" with VarMonth "12" gives 120.
            FHead21 = Val(Head21) * Val(VarMonth)
        ElseIf PM21 = "Apr" Then
            If Apr = True Then FHead21 = Head21
        ElseIf PM21 = "May" Then
            If May = True Then FHead21 = Head21
        ElseIf PM21 = "Jun" Then
            ' A "Jun" schedule reads only the Jun flag for head 21.
            If Jun = True Then FHead21 = Head21
        ElseIf PM21 = "Jul" Then
            If Jul = True Then FHead21 = Head21
        ElseIf PM21 = "Aug" Then
            If Aug = True Then FHead21 = Head21
        ElseIf PM21 = "Sep" Then
            If Sep = True Then FHead21 = Head21
        ElseIf PM21 = "Oct" Then
            If Oct = True Then FHead21 = Head21
        ElseIf PM21 = "Nov" Then
            ' With Nov selected, Head21 replaces the previous FHead21 outright, with no addition.
            If Nov = True Then FHead21 = Head21
        ElseIf PM21 = "Dec" Then
            If Dec = True Then FHead21 = Head21
        ElseIf PM21 = "Jan" Then
            If Jan = True Then FHead21 = Head21
        ElseIf PM21 = "Feb" Then
            If Feb = True Then FHead21 = Head21
        ElseIf PM21 = "Mar" Then
            If Mar = True Then FHead21 = Head21
        ElseIf PM21 = "Optional" Then
        Else
            ' Every schedule not listed for head 21 is charged "0.00".
            FHead21 = "0.00"
        End If
        ' Fees Calculation22
        If PM22 = "Monthly" Then
            ' Head22 "abc" reads as 0 through Val, so the Monthly charge is 0 for any count.
            FHead22 = Val(Head22) * Val(VarMonth)
        ElseIf PM22 = "Apr" Then
            If Apr = True Then FHead22 = Head22
        ElseIf PM22 = "May" Then
            If May = True Then FHead22 = Head22
        ElseIf PM22 = "Jun" Then
            ' Head22 "500" with schedule "Jun" and Jun selected gives "500".
            If Jun = True Then FHead22 = Head22
        ElseIf PM22 = "Jul" Then
            If Jul = True Then FHead22 = Head22
        ElseIf PM22 = "Aug" Then
            If Aug = True Then FHead22 = Head22
        ElseIf PM22 = "Sep" Then
            If Sep = True Then FHead22 = Head22
        ElseIf PM22 = "Oct" Then
            If Oct = True Then FHead22 = Head22
        ElseIf PM22 = "Nov" Then
            ' A "Nov" schedule with Nov cleared keeps the earlier FHead22.
            If Nov = True Then FHead22 = Head22
        ElseIf PM22 = "Dec" Then
            If Dec = True Then FHead22 = Head22
        ElseIf PM22 = "Jan" Then
            If Jan = True Then FHead22 = Head22
        ElseIf PM22 = "Feb" Then
            If Feb = True Then FHead22 = Head22
        ElseIf PM22 = "Mar" Then
            If Mar = True Then FHead22 = Head22
        ElseIf PM22 = "Optional" Then
        Else
            ' The fallback writes "0.00" for head 22 even when every month flag is set.
            FHead22 = "0.00"
        End If
        ' Fees Calculation23
        If PM23 = "Monthly" Then
            ' Head23 "45" with VarMonth "4" gives 180.
            FHead23 = Val(Head23) * Val(VarMonth)
        ElseIf PM23 = "Apr" Then
            If Apr = True Then FHead23 = Head23
        ElseIf PM23 = "May" Then
            If May = True Then FHead23 = Head23
        ElseIf PM23 = "Jun" Then
            ' Head23 "75" with a "Jun" schedule gives "75" only if Jun is selected.
            If Jun = True Then FHead23 = Head23
        ElseIf PM23 = "Jul" Then
            If Jul = True Then FHead23 = Head23
        ElseIf PM23 = "Aug" Then
            If Aug = True Then FHead23 = Head23
        ElseIf PM23 = "Sep" Then
            If Sep = True Then FHead23 = Head23
        ElseIf PM23 = "Oct" Then
            If Oct = True Then FHead23 = Head23
        ElseIf PM23 = "Nov" Then
            ' The Nov branch ignores VarMonth. A count of "6" still charges one instalment.
            If Nov = True Then FHead23 = Head23
        ElseIf PM23 = "Dec" Then
            If Dec = True Then FHead23 = Head23
        ElseIf PM23 = "Jan" Then
            If Jan = True Then FHead23 = Head23
        ElseIf PM23 = "Feb" Then
            If Feb = True Then FHead23 = Head23
        ElseIf PM23 = "Mar" Then
            If Mar = True Then FHead23 = Head23
        ElseIf PM23 = "Optional" Then
        Else
            ' Head 23 charges "0.00" for any schedule outside its list.
            FHead23 = "0.00"
        End If
        ' Fees Calculation24
        If PM24 = "Monthly" Then
            ' Head24 "600" with VarMonth "3" gives 1800.
            FHead24 = Val(Head24) * Val(VarMonth)
        ElseIf PM24 = "Apr" Then
            If Apr = True Then FHead24 = Head24
        ElseIf PM24 = "May" Then
            If May = True Then FHead24 = Head24
        ElseIf PM24 = "Jun" Then
            ' A "Jun" schedule copies Head24 when Jun is selected and otherwise leaves FHead24
            ' alone.
            If Jun = True Then FHead24 = Head24
        ElseIf PM24 = "Jul" Then
            If Jul = True Then FHead24 = Head24
        ElseIf PM24 = "Aug" Then
            If Aug = True Then FHead24 = Head24
        ElseIf PM24 = "Sep" Then
            If Sep = True Then FHead24 = Head24
        ElseIf PM24 = "Oct" Then
            If Oct = True Then FHead24 = Head24
        ElseIf PM24 = "Nov" Then
            ' For "Nov", a true Nov flag writes Head24 once.
            If Nov = True Then FHead24 = Head24
        ElseIf PM24 = "Dec" Then
            If Dec = True Then FHead24 = Head24
        ElseIf PM24 = "Jan" Then
            If Jan = True Then FHead24 = Head24
        ElseIf PM24 = "Feb" Then
            If Feb = True Then FHead24 = Head24
        ElseIf PM24 = "Mar" Then
            If Mar = True Then FHead24 = Head24
        ElseIf PM24 = "Optional" Then
        Else
            ' Blank or unknown schedules give "0.00" for head 24.
            FHead24 = "0.00"
        End If
        ' Fees Calculation25
        If PM25 = "Monthly" Then
            ' Head25 "250" with VarMonth "2" gives 500.
            FHead25 = Val(Head25) * Val(VarMonth)
        ElseIf PM25 = "Apr" Then
            If Apr = True Then FHead25 = Head25
        ElseIf PM25 = "May" Then
            If May = True Then FHead25 = Head25
        ElseIf PM25 = "Jun" Then
            ' Head25 "30" with a "Jun" schedule and Jun selected gives "30".
            If Jun = True Then FHead25 = Head25
        ElseIf PM25 = "Jul" Then
            If Jul = True Then FHead25 = Head25
        ElseIf PM25 = "Aug" Then
            If Aug = True Then FHead25 = Head25
        ElseIf PM25 = "Sep" Then
            If Sep = True Then FHead25 = Head25
        ElseIf PM25 = "Oct" Then
            If Oct = True Then FHead25 = Head25
        ElseIf PM25 = "Nov" Then
            ' Nov cleared leaves FHead25 with the value an earlier call gave it.
            If Nov = True Then FHead25 = Head25
        ElseIf PM25 = "Dec" Then
            If Dec = True Then FHead25 = Head25
        ElseIf PM25 = "Jan" Then
            If Jan = True Then FHead25 = Head25
        ElseIf PM25 = "Feb" Then
            If Feb = True Then FHead25 = Head25
        ElseIf PM25 = "Mar" Then
            If Mar = True Then FHead25 = Head25
        ElseIf PM25 = "Optional" Then
        Else
            ' Head 25 falls back to "0.00" when its schedule matches none of the tests.
            FHead25 = "0.00"
        End If
        ' Fees Calculation26
        If PM26 = "Monthly" Then
            ' Head26 "1 000" reads as 1000 because Val skips the space. With VarMonth "1", the
            ' charge is 1000.
            FHead26 = Val(Head26) * Val(VarMonth)
        ElseIf PM26 = "Apr" Then
            If Apr = True Then FHead26 = Head26
        ElseIf PM26 = "May" Then
            If May = True Then FHead26 = Head26
        ElseIf PM26 = "Jun" Then
            ' With a "Jun" schedule, only Jun decides whether Head26 is copied.
            If Jun = True Then FHead26 = Head26
        ElseIf PM26 = "Jul" Then
            If Jul = True Then FHead26 = Head26
        ElseIf PM26 = "Aug" Then
            If Aug = True Then FHead26 = Head26
        ElseIf PM26 = "Sep" Then
            If Sep = True Then FHead26 = Head26
        ElseIf PM26 = "Oct" Then
            If Oct = True Then FHead26 = Head26
        ElseIf PM26 = "Nov" Then
            ' A true Nov flag overwrites FHead26 with Head26 exactly once.
            If Nov = True Then FHead26 = Head26
        ElseIf PM26 = "Dec" Then
            If Dec = True Then FHead26 = Head26
        ElseIf PM26 = "Jan" Then
            If Jan = True Then FHead26 = Head26
        ElseIf PM26 = "Feb" Then
            If Feb = True Then FHead26 = Head26
        ElseIf PM26 = "Mar" Then
            If Mar = True Then FHead26 = Head26
        ElseIf PM26 = "Optional" Then
        Else
            ' An unknown schedule for head 26 is charged "0.00".
            FHead26 = "0.00"
        End If
        ' Fees Calculation27
        If PM27 = "Monthly" Then
            ' Head27 "400" with VarMonth "3" gives 1200.
            FHead27 = Val(Head27) * Val(VarMonth)
        ElseIf PM27 = "Apr" Then
            If Apr = True Then FHead27 = Head27
        ElseIf PM27 = "May" Then
            If May = True Then FHead27 = Head27
        ElseIf PM27 = "Jun" Then
            ' Head27 "85" with schedule "Jun" and Jun selected gives "85".
            If Jun = True Then FHead27 = Head27
        ElseIf PM27 = "Jul" Then
            If Jul = True Then FHead27 = Head27
        ElseIf PM27 = "Aug" Then
            If Aug = True Then FHead27 = Head27
        ElseIf PM27 = "Sep" Then
            If Sep = True Then FHead27 = Head27
        ElseIf PM27 = "Oct" Then
            If Oct = True Then FHead27 = Head27
        ElseIf PM27 = "Nov" Then
            ' For "Nov", the other months make no difference to FHead27.
            If Nov = True Then FHead27 = Head27
        ElseIf PM27 = "Dec" Then
            If Dec = True Then FHead27 = Head27
        ElseIf PM27 = "Jan" Then
            If Jan = True Then FHead27 = Head27
        ElseIf PM27 = "Feb" Then
            If Feb = True Then FHead27 = Head27
        ElseIf PM27 = "Mar" Then
            If Mar = True Then FHead27 = Head27
        ElseIf PM27 = "Optional" Then
        Else
            ' Head 27 takes "0.00" for any schedule outside its list.
            FHead27 = "0.00"
        End If
        ' Fees Calculation28
        If PM28 = "Monthly" Then
            ' Head28 "150" with VarMonth "8" gives 1200.
            FHead28 = Val(Head28) * Val(VarMonth)
        ElseIf PM28 = "Apr" Then
            If Apr = True Then FHead28 = Head28
        ElseIf PM28 = "May" Then
            If May = True Then FHead28 = Head28
        ElseIf PM28 = "Jun" Then
            ' A "Jun" schedule with Jun cleared leaves FHead28 unchanged.
            If Jun = True Then FHead28 = Head28
        ElseIf PM28 = "Jul" Then
            If Jul = True Then FHead28 = Head28
        ElseIf PM28 = "Aug" Then
            If Aug = True Then FHead28 = Head28
        ElseIf PM28 = "Sep" Then
            If Sep = True Then FHead28 = Head28
        ElseIf PM28 = "Oct" Then
            If Oct = True Then FHead28 = Head28
        ElseIf PM28 = "Nov" Then
            ' A Nov schedule with Nov selected gives Head28 once, with no multiplication.
            If Nov = True Then FHead28 = Head28
        ElseIf PM28 = "Dec" Then
            If Dec = True Then FHead28 = Head28
        ElseIf PM28 = "Jan" Then
            If Jan = True Then FHead28 = Head28
        ElseIf PM28 = "Feb" Then
            If Feb = True Then FHead28 = Head28
        ElseIf PM28 = "Mar" Then
            If Mar = True Then FHead28 = Head28
        ElseIf PM28 = "Optional" Then
        Else
            ' Blank or unmatched schedules make FHead28 "0.00".
            FHead28 = "0.00"
        End If
        ' Fees Calculation29
        If PM29 = "Monthly" Then
            ' Head29 "99" with VarMonth "2" gives 198.
            FHead29 = Val(Head29) * Val(VarMonth)
        ElseIf PM29 = "Apr" Then
            If Apr = True Then FHead29 = Head29
        ElseIf PM29 = "May" Then
            If May = True Then FHead29 = Head29
        ElseIf PM29 = "Jun" Then
            ' Head29 "20" with a "Jun" schedule gives "20" when Jun is selected.
            If Jun = True Then FHead29 = Head29
        ElseIf PM29 = "Jul" Then
            If Jul = True Then FHead29 = Head29
        ElseIf PM29 = "Aug" Then
            If Aug = True Then FHead29 = Head29
        ElseIf PM29 = "Sep" Then
            If Sep = True Then FHead29 = Head29
        ElseIf PM29 = "Oct" Then
            If Oct = True Then FHead29 = Head29
        ElseIf PM29 = "Nov" Then
            ' With Nov cleared, FHead29 keeps its previous value.
            If Nov = True Then FHead29 = Head29
        ElseIf PM29 = "Dec" Then
            If Dec = True Then FHead29 = Head29
        ElseIf PM29 = "Jan" Then
            If Jan = True Then FHead29 = Head29
        ElseIf PM29 = "Feb" Then
            If Feb = True Then FHead29 = Head29
        ElseIf PM29 = "Mar" Then
            If Mar = True Then FHead29 = Head29
        ElseIf PM29 = "Optional" Then
        Else
            ' Head 29 charges "0.00" when no schedule test matches.
            FHead29 = "0.00"
        End If
        ' Fees Calculation30
        If PM30 = "Monthly" Then
            ' Head30 "500" with VarMonth "4" gives 2000. This is the last head the method fills.
            FHead30 = Val(Head30) * Val(VarMonth)
        ElseIf PM30 = "Apr" Then
            If Apr = True Then FHead30 = Head30
        ElseIf PM30 = "May" Then
            If May = True Then FHead30 = Head30
        ElseIf PM30 = "Jun" Then
            ' A "Jun" schedule for head 30 reads only the Jun flag.
            If Jun = True Then FHead30 = Head30
        ElseIf PM30 = "Jul" Then
            If Jul = True Then FHead30 = Head30
        ElseIf PM30 = "Aug" Then
            If Aug = True Then FHead30 = Head30
        ElseIf PM30 = "Sep" Then
            If Sep = True Then FHead30 = Head30
        ElseIf PM30 = "Oct" Then
            If Oct = True Then FHead30 = Head30
        ElseIf PM30 = "Nov" Then
            ' With Nov selected, FHead30 is replaced by Head30, one instalment only.
            If Nov = True Then FHead30 = Head30
        ElseIf PM30 = "Dec" Then
            If Dec = True Then FHead30 = Head30
        ElseIf PM30 = "Jan" Then
            If Jan = True Then FHead30 = Head30
        ElseIf PM30 = "Feb" Then
            If Feb = True Then FHead30 = Head30
        ElseIf PM30 = "Mar" Then
            If Mar = True Then FHead30 = Head30
        ElseIf PM30 = "Optional" Then
        Else
            ' Calling FeeCalculation twice with unchanged inputs gives the same FHead values. Sums
            ' are cleared first and single months assign, so nothing builds up between calls.
            FHead30 = "0.00"
        End If

    End Sub

#End Region

End Class
End Namespace
