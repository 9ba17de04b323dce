Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets each of the thirty amount boxes, txtHead01 to txtHead30, from four inputs: its charge
    ''' label (lblPM01 to lblPM30), its amount (Head01 to Head30), the month flags Apr to Mar and
    ''' the month count MonthCount. Each head reads only its own label and amount, so the order of the
    ''' blocks does not change any amount. Only the first head touches ServiceCharge. Labels are
    ''' compared with =, so the rule a head follows depends on the exact label text. Several
    ''' branches write nothing, so the result of a call can depend on what the boxes held before it.
    ''' </summary>
    Private Sub FeeCalculation()
        'PM01
        If lblPM01.Text = "Monthly" Then
            ' Val reads the leading number of a text and gives 0 for empty or non-numeric text, so
            ' an empty MonthCount makes this amount 0. Val takes only a period as the decimal
            ' separator. For example, Head01 of 1200 over 3 months gives 3600. The product is
            ' written back as a plain number, so it does not have the two-decimal form of the 0.00
            ' in the Else branch.
            txtHead01.Text = Val(Head01) * Val(MonthCount)
            ' The service charge is worked out only here, in the Monthly branch of the first head,
            ' at 5 per month: three months give 15, and an empty or zero MonthCount gives 0. When
            ' lblPM01 is not Monthly, ServiceCharge is not assigned in this method and keeps
            ' whatever value it had before. No other head changes it.
            ServiceCharge = Val(MonthCount) * 5
        ElseIf lblPM01.Text = "Apr" Then
            ' A single-month head is charged once, and only when its own month is among those
            ' being paid. If that month is not chosen, nothing is written and the box keeps the
            ' value it held before this call. Head01 is written as it stands, without Val, unlike
            ' the Monthly branch.
            If Apr = True Then
                ' For example, with Head01 worth 800, a call with Apr chosen shows 800 here. A
                ' later call with only May chosen writes nothing into this box, so 800 is still
                ' shown. The box changes again only when this method writes it through another
                ' branch, such as the 0.00 branch after the label text has changed to something it
                ' does not recognise.
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "May" Then
            ' The month flags and MonthCount are separate inputs, and nothing in this method
            ' checks one against the other. A single-month head is charged at most once per call
            ' when its flag is set, whatever number MonthCount holds. A Monthly head uses
            ' MonthCount and never reads the flags.
            If May = True Then
                ' With MonthCount 3 and Apr, May and Jun chosen, a head labelled May gets Head01
                ' once, where the Monthly branch above would give three times Head01. With Head01
                ' worth 1200, that is 1200 against 3600.
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Jun" Then
            If Jun = True Then
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Jul" Then
            If Jul = True Then
                ' If Head01 holds text such as 1,200, this branch shows that text unchanged. The
                ' Monthly branch reads the same text through Val, which stops at the comma and
                ' sees 1, so two months there would give 2.
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Aug" Then
            If Aug = True Then
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Sep" Then
            If Sep = True Then
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Oct" Then
            If Oct = True Then
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Nov" Then
            If Nov = True Then
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Dec" Then
            If Dec = True Then
                ' The labels are tested in the order Apr to Mar, but each label text can equal
                ' only one of the tested strings. At most one branch of this chain runs per call,
                ' so the order of the tests has no effect on the amount.
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Jan" Then
            If Jan = True Then
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Feb" Then
            If Feb = True Then
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Mar" Then
            If Mar = True Then
                ' If lblPM01 changes from Mar to Optional between calls, the second call writes
                ' nothing. The Mar amount from the first call then stays in the box, even though
                ' the head is no longer tied to any month.
                txtHead01.Text = Head01
            End If
        ElseIf lblPM01.Text = "Optional" Then
        Else
            ' Any label text not matched above ends here and shows 0.00. That includes an empty
            ' label, extra spaces, a spelling that differs from the tested strings, and the
            ' grouped labels that only PM02 handles. An Optional head has its own empty branch, so
            ' it never reaches this line. Its box is left as it stands, keeping whatever was typed
            ' or set before.
            txtHead01.Text = "0.00"
        End If
        'PM02
        If lblPM02.Text = "Monthly" Then
            ' Unlike the first head, a Monthly charge here adds no service charge. For example,
            ' Head02 of 250 over 4 months gives 1000.
            txtHead02.Text = Val(Head02) * Val(MonthCount)
        ElseIf lblPM02.Text = "Apr" Then
            If Apr = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "May" Then
            If May = True Then
                ' A head labelled with a single month gives at most one Head02 per call, however
                ' many months are chosen. To charge this head for several months, its label has to
                ' be Monthly, which multiplies, or one of the grouped texts further down, which
                ' add one Head02 per chosen month of the group.
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Jun" Then
            If Jun = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Jul" Then
            If Jul = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Aug" Then
            If Aug = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Sep" Then
            If Sep = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Oct" Then
            If Oct = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Nov" Then
            If Nov = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Dec" Then
            If Dec = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Jan" Then
            If Jan = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Feb" Then
            If Feb = True Then
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Mar" Then
            If Mar = True Then
                ' If lblPM02 moves from a grouped label to Mar between calls and Mar is not
                ' chosen, the group total from the earlier call stays in the box. The single-month
                ' branches never clear the box the way the grouped branches do before summing.
                txtHead02.Text = Head02
            End If
        ElseIf lblPM02.Text = "Optional" Then
        ElseIf lblPM02.Text = "Apr-Jul-Sep" Then
            ' The box is cleared before the group is summed so that Val of it starts at zero and
            ' no amount from an earlier call is carried into the total. If none of Apr, Jul or Sep
            ' is chosen, the box is left empty rather than showing 0.00.
            txtHead02.Text = ""
            ' Apr opens this group, so its amount is assigned rather than added. The assignment
            ' has to stay ahead of the two adds below. Placed after them, it would overwrite
            ' whatever Jul and Sep had already summed, and the box would show only one Head02.
            If Apr = True Then
                ' If Head02 is text in a form such as 500.00, a result with only Apr chosen shows
                ' that text unchanged. Any later add replaces it with the plain sum, so Apr and
                ' Jul together show 1000.
                txtHead02.Text = Head02
            End If
            ' Val of the box is read afresh at each add, so the running total lives only in the
            ' box text. No variable holds the partial sum between the three tests, and each add
            ' builds on what the step before it wrote.
            If Jul = True Then
                ' Adds Head02 to what is already in the box, so each chosen month of the group
                ' counts once. For example, with Head02 worth 500 and Apr and Sep chosen, the box
                ' goes from 500 to 1000. With only Jul chosen, Val("") gives 0 and the box ends at
                ' 500.
                txtHead02.Text = Val(txtHead02.Text) + Head02
            End If
            ' With Apr, Jul and Sep all chosen and Head02 worth 500, the box goes 500, 1000, 1500.
            ' Months outside the group, such as May, add nothing here even when chosen, and
            ' MonthCount is not read at all.
            If Sep = True Then
                ' Each month is tested on its own rather than as part of an ElseIf chain, so every
                ' chosen month of the group adds its share.
                txtHead02.Text = Val(txtHead02.Text) + Head02
            End If
        ElseIf lblPM02.Text = "Jul-Nov-Feb" Then
            ' Same summing as Apr-Jul-Sep, over Jul, Nov and Feb. With Head02 worth 400 and all
            ' three chosen, the box goes 400, 800, 1200.
            txtHead02.Text = ""
            If Jul = True Then
                txtHead02.Text = Head02
            End If
            If Nov = True Then
                txtHead02.Text = Val(txtHead02.Text) + Head02
            End If
            If Feb = True Then
                ' Taken together, the three tests leave the box at Head02 times the number of
                ' chosen months among Jul, Nov and Feb. That runs from empty when none is chosen
                ' up to three times Head02 when all three are.
                txtHead02.Text = Val(txtHead02.Text) + Head02
            End If
        ElseIf lblPM02.Text = "Aug-Dec-Mar" Then
            ' Same summing over Aug, Dec and Mar. With only Dec and Mar chosen, the first add
            ' starts from Val("") = 0, so Head02 worth 400 gives 400, then 800.
            txtHead02.Text = ""
            ' A grouped head ignores MonthCount entirely and only its own flags decide the total.
            ' MonthCount 12 with only Aug chosen still gives Head02 once.
            If Aug = True Then
                txtHead02.Text = Head02
            End If
            If Dec = True Then
                txtHead02.Text = Val(txtHead02.Text) + Head02
            End If
            If Mar = True Then
                txtHead02.Text = Val(txtHead02.Text) + Head02
            End If
        ElseIf lblPM02.Text = "Sep-Mar" Then
            ' Two-month group. With Head02 worth 600 and both Sep and Mar chosen, the box ends at
            ' 1200. With neither chosen, it stays empty.
            txtHead02.Text = ""
            ' Sep appears in both Apr-Jul-Sep and Sep-Mar. Which rule applies depends only on the
            ' label this head carries. A head has a single label, so a chosen Sep is never counted
            ' twice in this box on one call.
            If Sep = True Then
                txtHead02.Text = Head02
            End If
            If Mar = True Then
                ' With Head02 worth 600 and only Mar chosen, the box gets Val("") + 600 = 600, the
                ' same as a single Mar label would give. The two labels differ only when Sep is
                ' chosen as well: Sep-Mar then gives 1200, while Mar still gives 600.
                txtHead02.Text = Val(txtHead02.Text) + Head02
            End If
        Else
            ' Only this head recognises the grouped labels Apr-Jul-Sep, Jul-Nov-Feb, Aug-Dec-Mar
            ' and Sep-Mar. Other unmatched text ends here as 0.00, and Optional is left untouched.
            txtHead02.Text = "0.00"
        End If

        'PM03
        If lblPM03.Text = "Monthly" Then
            ' Monthly multiplies by MonthCount whatever months are ticked, while Monthly-Jun below
            ' counts the ticked flags. The two can differ: with MonthCount 3 and Apr, May and Jun
            ' ticked, Monthly gives three times Head03 and Monthly-Jun gives two times.
            txtHead03.Text = Val(Head03) * Val(MonthCount)
        ElseIf lblPM03.Text = "Monthly-Jun" Then
            ' Charged once for every chosen month except Jun. With Head03 worth 300 and Apr, May
            ' and Jun chosen, the box ends at 600 because Jun adds nothing. The box is cleared
            ' first, as for the grouped heads of PM02. It stays empty when Jun is the only month
            ' chosen or no month is chosen.
            txtHead03.Text = ""
            ' Monthly-Jun reads the month flags, not MonthCount. Changing MonthCount alone leaves
            ' this head's amount as it was, while any Monthly head on the form would change.
            If Apr = True Then
                ' Apr is written directly rather than added because the box was just cleared,
                ' which gives the same result as adding to zero.
                txtHead03.Text = Head03
            End If
            If May = True Then
                ' If Apr is not chosen, May is the first add and starts from Val("") = 0.
                ' Whichever month comes first, the box ends at Head03 times the count of chosen
                ' months other than Jun.
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Jul = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Aug = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Sep = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Oct = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Nov = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Dec = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Jan = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Feb = True Then
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
            If Mar = True Then
                ' With all twelve flags chosen and Head03 worth 300, the eleven months other than
                ' Jun give 3300. With only Jan and Mar chosen, Jan starts from the empty box and
                ' gives 300, and Mar brings it to 600.
                txtHead03.Text = Val(txtHead03.Text) + Head03
            End If
        ElseIf lblPM03.Text = "Apr" Then
            If Apr = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "May" Then
            If May = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Jun" Then
            If Jun = True Then
                ' A head labelled Jun is charged when Jun is chosen. That is exactly the month
                ' Monthly-Jun leaves out, so the two labels treat the same flag in opposite ways.
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Jul" Then
            If Jul = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Aug" Then
            If Aug = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Sep" Then
            If Sep = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Oct" Then
            If Oct = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Nov" Then
            If Nov = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Dec" Then
            If Dec = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Jan" Then
            If Jan = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Feb" Then
            If Feb = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Mar" Then
            If Mar = True Then
                txtHead03.Text = Head03
            End If
        ElseIf lblPM03.Text = "Optional" Then
        Else
            ' This head knows Monthly-Jun but not the grouped labels of PM02, so a label such as
            ' Sep-Mar ends here as 0.00.
            txtHead03.Text = "0.00"
        End If
        'PM04
        If lblPM04.Text = "Monthly" Then
            ' From PM04 through PM30, each block recognises only Monthly, the twelve single months
            ' and Optional. Monthly-Jun and the grouped labels show 0.00 on these heads. Monthly
            ' here adds no service charge.
            txtHead04.Text = Val(Head04) * Val(MonthCount)
        ElseIf lblPM04.Text = "Apr" Then
            ' As for the first head, an unchosen month leaves the box holding its earlier value,
            ' and the amount is written without Val.
            If Apr = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "May" Then
            If May = True Then
                ' Two heads labelled with the same month are independent. With May chosen, each is
                ' written with its own amount, and nothing in this method adds them together.
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Jun" Then
            If Jun = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Jul" Then
            If Jul = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Aug" Then
            If Aug = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Sep" Then
            If Sep = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Oct" Then
            If Oct = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Nov" Then
            If Nov = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Dec" Then
            If Dec = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Jan" Then
            If Jan = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Feb" Then
            If Feb = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Mar" Then
            If Mar = True Then
                txtHead04.Text = Head04
            End If
        ElseIf lblPM04.Text = "Optional" Then
        Else
            ' Unmatched label text shows 0.00, while Optional has its own empty branch above and
            ' keeps the box as it was.
            txtHead04.Text = "0.00"
        End If
        'PM05
        If lblPM05.Text = "Monthly" Then
            ' MonthCount is read through Val, so a count written as 3 months gives 3, while a
            ' count spelled out in words gives 0 and the box shows 0. For example, Head05 worth
            ' 250 with MonthCount 3 months gives 750.
            txtHead05.Text = Val(Head05) * Val(MonthCount)
        ElseIf lblPM05.Text = "Apr" Then
            If Apr = True Then
                ' Each head from here on has its own copy of these branches. A rule change must be
                ' made in every block that should follow it, because editing one block leaves
                ' every other head as it was.
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "May" Then
            If May = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Jun" Then
            If Jun = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Jul" Then
            If Jul = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Aug" Then
            If Aug = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Sep" Then
            If Sep = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Oct" Then
            If Oct = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Nov" Then
            If Nov = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Dec" Then
            If Dec = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Jan" Then
            If Jan = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Feb" Then
            If Feb = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Mar" Then
            If Mar = True Then
                txtHead05.Text = Head05
            End If
        ElseIf lblPM05.Text = "Optional" Then
        Else
            ' The Monthly branch writes a plain number, so a zero count shows 0 there, while this
            ' line writes the text 0.00. A zero can appear in either form, depending on which
            ' branch last set the box.
            txtHead05.Text = "0.00"
        End If
        'PM06
        If lblPM06.Text = "Monthly" Then
            ' Fractions are kept as they are. Head06 worth 1200.50 over 2 months gives 2401, and
            ' 99.5 over 2 gives 199, each shown without trailing decimals.
            txtHead06.Text = Val(Head06) * Val(MonthCount)
        ElseIf lblPM06.Text = "Apr" Then
            If Apr = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "May" Then
            If May = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Jun" Then
            If Jun = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Jul" Then
            If Jul = True Then
                ' If lblPM06 reads Jul on one call and Aug on the next, the box shows Head06 after
                ' the second call only if Aug is chosen then. Otherwise it still shows whatever
                ' the Jul branch wrote on the first call.
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Aug" Then
            If Aug = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Sep" Then
            If Sep = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Oct" Then
            If Oct = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Nov" Then
            If Nov = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Dec" Then
            If Dec = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Jan" Then
            If Jan = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Feb" Then
            If Feb = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Mar" Then
            If Mar = True Then
                txtHead06.Text = Head06
            End If
        ElseIf lblPM06.Text = "Optional" Then
        Else
            txtHead06.Text = "0.00"
        End If
        'PM07
        If lblPM07.Text = "Monthly" Then
            ' A negative amount or count is multiplied like any other, since Val reads a leading
            ' minus sign. Head07 worth 100 with MonthCount -2 gives -200.
            txtHead07.Text = Val(Head07) * Val(MonthCount)
        ElseIf lblPM07.Text = "Apr" Then
            If Apr = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "May" Then
            If May = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Jun" Then
            If Jun = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Jul" Then
            If Jul = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Aug" Then
            If Aug = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Sep" Then
            If Sep = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Oct" Then
            If Oct = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Nov" Then
            If Nov = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Dec" Then
            If Dec = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Jan" Then
            If Jan = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Feb" Then
            If Feb = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Mar" Then
            If Mar = True Then
                txtHead07.Text = Head07
            End If
        ElseIf lblPM07.Text = "Optional" Then
        Else
            ' A head whose label is corrected after it reached this line keeps showing 0.00 until
            ' this method runs again and the new label picks its branch.
            txtHead07.Text = "0.00"
        End If
        'PM08
        If lblPM08.Text = "Monthly" Then
            ' Val reads only the leading number and drops the rest. A MonthCount of 2x gives 2,
            ' and if Head08 holds the text 40abc it gives 40, for a box of 80.
            txtHead08.Text = Val(Head08) * Val(MonthCount)
        ElseIf lblPM08.Text = "Apr" Then
            If Apr = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "May" Then
            If May = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Jun" Then
            If Jun = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Jul" Then
            If Jul = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Aug" Then
            If Aug = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Sep" Then
            If Sep = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Oct" Then
            If Oct = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Nov" Then
            If Nov = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Dec" Then
            If Dec = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Jan" Then
            If Jan = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Feb" Then
            If Feb = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Mar" Then
            If Mar = True Then
                txtHead08.Text = Head08
            End If
        ElseIf lblPM08.Text = "Optional" Then
        Else
            txtHead08.Text = "0.00"
        End If
        'PM09
        If lblPM09.Text = "Monthly" Then
            ' Changing MonthCount between calls rewrites every Monthly box, since each is
            ' recomputed from its amount and the count alone. Single-month, grouped and
            ' Monthly-Jun boxes do not move with MonthCount at all.
            txtHead09.Text = Val(Head09) * Val(MonthCount)
        ElseIf lblPM09.Text = "Apr" Then
            If Apr = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "May" Then
            If May = True Then
                ' Nothing in this method reads a date or the current month. Which month is being
                ' paid comes only from the flags Apr to Mar, which are read here and must already
                ' be set when the call starts.
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Jun" Then
            If Jun = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Jul" Then
            If Jul = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Aug" Then
            If Aug = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Sep" Then
            If Sep = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Oct" Then
            If Oct = True Then
                ' A label and its flag are read at the moment of the call. Setting the Oct flag
                ' after this method has run has no effect on this box until the method runs again.
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Nov" Then
            If Nov = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Dec" Then
            If Dec = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Jan" Then
            If Jan = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Feb" Then
            If Feb = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Mar" Then
            If Mar = True Then
                txtHead09.Text = Head09
            End If
        ElseIf lblPM09.Text = "Optional" Then
        Else
            txtHead09.Text = "0.00"
        End If
        'PM10
        If lblPM10.Text = "Monthly" Then
            ' A Monthly head is charged MonthCount times even when no month flag is chosen,
            ' because this branch never reads the flags. MonthCount 2 with no flags gives twice
            ' Head10.
            txtHead10.Text = Val(Head10) * Val(MonthCount)
        ElseIf lblPM10.Text = "Apr" Then
            If Apr = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "May" Then
            If May = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Jun" Then
            If Jun = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Jul" Then
            If Jul = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Aug" Then
            If Aug = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Sep" Then
            If Sep = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Oct" Then
            If Oct = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Nov" Then
            If Nov = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Dec" Then
            If Dec = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Jan" Then
            If Jan = True Then
                ' A box that showed 0.00 because of an earlier unrecognised label keeps 0.00 after
                ' its label becomes Jan, for as long as Jan is not chosen. This branch writes only
                ' when the flag is set.
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Feb" Then
            If Feb = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Mar" Then
            If Mar = True Then
                txtHead10.Text = Head10
            End If
        ElseIf lblPM10.Text = "Optional" Then
        Else
            txtHead10.Text = "0.00"
        End If
        'PM11
        If lblPM11.Text = "Monthly" Then
            ' If Head11 is empty text, Val gives 0 and this box shows 0 for any count. An amount
            ' written with a currency sign in front, such as $250, also reads as 0, because Val
            ' stops at the first character that cannot begin a number.
            txtHead11.Text = Val(Head11) * Val(MonthCount)
        ElseIf lblPM11.Text = "Apr" Then
            If Apr = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "May" Then
            If May = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Jun" Then
            If Jun = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Jul" Then
            If Jul = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Aug" Then
            If Aug = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Sep" Then
            If Sep = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Oct" Then
            If Oct = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Nov" Then
            If Nov = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Dec" Then
            If Dec = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Jan" Then
            If Jan = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Feb" Then
            If Feb = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Mar" Then
            If Mar = True Then
                txtHead11.Text = Head11
            End If
        ElseIf lblPM11.Text = "Optional" Then
        Else
            txtHead11.Text = "0.00"
        End If

        'PM12
        If lblPM12.Text = "Monthly" Then
            ' The Monthly box is written on every call, so any value typed into it by hand is
            ' replaced. Only an Optional head, or a single-month head whose month is not chosen,
            ' keeps text entered between calls.
            txtHead12.Text = Val(Head12) * Val(MonthCount)
        ElseIf lblPM12.Text = "Apr" Then
            If Apr = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "May" Then
            If May = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Jun" Then
            If Jun = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Jul" Then
            If Jul = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Aug" Then
            If Aug = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Sep" Then
            If Sep = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Oct" Then
            If Oct = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Nov" Then
            If Nov = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Dec" Then
            If Dec = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Jan" Then
            If Jan = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Feb" Then
            If Feb = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Mar" Then
            If Mar = True Then
                txtHead12.Text = Head12
            End If
        ElseIf lblPM12.Text = "Optional" Then
        Else
            txtHead12.Text = "0.00"
        End If


        'PM13
        If lblPM13.Text = "Monthly" Then
            ' With MonthCount 0 or empty, this box shows 0, so a Monthly head can drop to zero
            ' through the count alone. The single-month branches below only ever write Head13, and
            ' otherwise leave the box as it was.
            txtHead13.Text = Val(Head13) * Val(MonthCount)
        ElseIf lblPM13.Text = "Apr" Then
            If Apr = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "May" Then
            If May = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Jun" Then
            If Jun = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Jul" Then
            If Jul = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Aug" Then
            If Aug = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Sep" Then
            If Sep = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Oct" Then
            If Oct = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Nov" Then
            If Nov = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Dec" Then
            If Dec = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Jan" Then
            If Jan = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Feb" Then
            If Feb = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Mar" Then
            If Mar = True Then
                txtHead13.Text = Head13
            End If
        ElseIf lblPM13.Text = "Optional" Then
        Else
            txtHead13.Text = "0.00"
        End If

        'PM14
        If lblPM14.Text = "Monthly" Then
            ' Val also takes a decimal count. MonthCount 1.5 on a Head14 worth 200 gives 300, one
            ' and a half times the amount.
            txtHead14.Text = Val(Head14) * Val(MonthCount)
        ElseIf lblPM14.Text = "Apr" Then
            If Apr = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "May" Then
            If May = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Jun" Then
            If Jun = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Jul" Then
            If Jul = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Aug" Then
            If Aug = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Sep" Then
            If Sep = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Oct" Then
            If Oct = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Nov" Then
            If Nov = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Dec" Then
            If Dec = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Jan" Then
            If Jan = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Feb" Then
            If Feb = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Mar" Then
            If Mar = True Then
                txtHead14.Text = Head14
            End If
        ElseIf lblPM14.Text = "Optional" Then
        Else
            ' With every flag cleared and MonthCount 0, this head still shows 0.00 when its label
            ' is unrecognised, since this line reads none of the other inputs.
            txtHead14.Text = "0.00"
        End If

        'PM15
        If lblPM15.Text = "Monthly" Then
            ' The multiplication uses the Double values that Val returns, so an amount with cents
            ' keeps them in the product. For example, 12.25 over 4 months gives 49.
            txtHead15.Text = Val(Head15) * Val(MonthCount)
        ElseIf lblPM15.Text = "Apr" Then
            If Apr = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "May" Then
            If May = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Jun" Then
            If Jun = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Jul" Then
            If Jul = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Aug" Then
            If Aug = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Sep" Then
            If Sep = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Oct" Then
            If Oct = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Nov" Then
            If Nov = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Dec" Then
            If Dec = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Jan" Then
            If Jan = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Feb" Then
            If Feb = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Mar" Then
            If Mar = True Then
                txtHead15.Text = Head15
            End If
        ElseIf lblPM15.Text = "Optional" Then
        Else
            txtHead15.Text = "0.00"
        End If

        'PM16
        If lblPM16.Text = "Monthly" Then
            ' Val skips leading spaces and accepts a plus sign, so a MonthCount of +2 with spaces
            ' in front gives the same product as 2. Head16 worth 75 then shows 150.
            txtHead16.Text = Val(Head16) * Val(MonthCount)
        ElseIf lblPM16.Text = "Apr" Then
            If Apr = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "May" Then
            If May = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Jun" Then
            If Jun = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Jul" Then
            If Jul = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Aug" Then
            If Aug = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Sep" Then
            If Sep = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Oct" Then
            If Oct = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Nov" Then
            If Nov = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Dec" Then
            If Dec = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Jan" Then
            If Jan = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Feb" Then
            If Feb = True Then
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Mar" Then
            If Mar = True Then
                ' The Optional branch that follows writes nothing. For such a head the flags and
                ' MonthCount have no effect, and its box keeps whatever text it already had,
                ' numeric or not.
                txtHead16.Text = Head16
            End If
        ElseIf lblPM16.Text = "Optional" Then
        Else
            txtHead16.Text = "0.00"
        End If

        'PM17
        If lblPM17.Text = "Monthly" Then
            ' Monthly does not look at which months are chosen. Two calls with MonthCount 3, one
            ' with Apr to Jun chosen and one with Oct to Dec, give the same amount in this box.
            txtHead17.Text = Val(Head17) * Val(MonthCount)
        ElseIf lblPM17.Text = "Apr" Then
            If Apr = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "May" Then
            If May = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Jun" Then
            If Jun = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Jul" Then
            If Jul = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Aug" Then
            If Aug = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Sep" Then
            If Sep = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Oct" Then
            If Oct = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Nov" Then
            If Nov = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Dec" Then
            If Dec = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Jan" Then
            If Jan = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Feb" Then
            If Feb = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Mar" Then
            If Mar = True Then
                txtHead17.Text = Head17
            End If
        ElseIf lblPM17.Text = "Optional" Then
        Else
            txtHead17.Text = "0.00"
        End If

        'PM18
        If lblPM18.Text = "Monthly" Then
            ' If MonthCount is left empty, every Monthly head shows 0, while the grouped and
            ' single-month heads still follow the flags. The boxes can then show amounts for
            ' chosen months next to zeros.
            txtHead18.Text = Val(Head18) * Val(MonthCount)
        ElseIf lblPM18.Text = "Apr" Then
            If Apr = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "May" Then
            If May = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Jun" Then
            If Jun = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Jul" Then
            If Jul = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Aug" Then
            If Aug = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Sep" Then
            If Sep = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Oct" Then
            If Oct = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Nov" Then
            If Nov = True Then
                ' Each single-month branch pairs a label text with the flag of the same name. This
                ' pairing is what ties a head to its month, so the label text and the flag must be
                ' changed together when a block is edited.
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Dec" Then
            If Dec = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Jan" Then
            If Jan = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Feb" Then
            If Feb = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Mar" Then
            If Mar = True Then
                txtHead18.Text = Head18
            End If
        ElseIf lblPM18.Text = "Optional" Then
        Else
            txtHead18.Text = "0.00"
        End If

        'PM19
        If lblPM19.Text = "Monthly" Then
            ' Val also ignores spaces inside the digits. A MonthCount of 1 2 is read as 12, which
            ' makes Head19 worth 100 show 1200.
            txtHead19.Text = Val(Head19) * Val(MonthCount)
        ElseIf lblPM19.Text = "Apr" Then
            If Apr = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "May" Then
            If May = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Jun" Then
            If Jun = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Jul" Then
            If Jul = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Aug" Then
            If Aug = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Sep" Then
            If Sep = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Oct" Then
            If Oct = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Nov" Then
            If Nov = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Dec" Then
            If Dec = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Jan" Then
            If Jan = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Feb" Then
            If Feb = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Mar" Then
            If Mar = True Then
                txtHead19.Text = Head19
            End If
        ElseIf lblPM19.Text = "Optional" Then
        Else
            txtHead19.Text = "0.00"
        End If
        'PM20
        If lblPM20.Text = "Monthly" Then
            ' Heads labelled Monthly share one MonthCount, so raising it by one adds one amount to
            ' each of them. Monthly heads worth 100 and 250 go from 200 and 500 at two months to
            ' 300 and 750 at three.
            txtHead20.Text = Val(Head20) * Val(MonthCount)
        ElseIf lblPM20.Text = "Apr" Then
            If Apr = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "May" Then
            If May = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Jun" Then
            If Jun = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Jul" Then
            If Jul = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Aug" Then
            If Aug = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Sep" Then
            If Sep = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Oct" Then
            If Oct = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Nov" Then
            If Nov = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Dec" Then
            If Dec = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Jan" Then
            If Jan = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Feb" Then
            If Feb = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Mar" Then
            If Mar = True Then
                txtHead20.Text = Head20
            End If
        ElseIf lblPM20.Text = "Optional" Then
        Else
            txtHead20.Text = "0.00"
        End If
        'PM21
        If lblPM21.Text = "Monthly" Then
            txtHead21.Text = Val(Head21) * Val(MonthCount)
        ElseIf lblPM21.Text = "Apr" Then
            If Apr = True Then
                ' The amount is copied whatever it holds, so a Head21 of zero still writes zero
                ' here when Apr is chosen. The label and the flag, not the amount, decide whether
                ' the box is written.
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "May" Then
            If May = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Jun" Then
            If Jun = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Jul" Then
            If Jul = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Aug" Then
            If Aug = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Sep" Then
            If Sep = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Oct" Then
            If Oct = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Nov" Then
            If Nov = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Dec" Then
            If Dec = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Jan" Then
            If Jan = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Feb" Then
            If Feb = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Mar" Then
            If Mar = True Then
                txtHead21.Text = Head21
            End If
        ElseIf lblPM21.Text = "Optional" Then
        Else
            txtHead21.Text = "0.00"
        End If
        'PM22
        If lblPM22.Text = "Monthly" Then
            ' With MonthCount 1, this box shows Val(Head22) rather than Head22 itself. If Head22
            ' holds 250.00, the Monthly box shows 250, while a Jul box for the same amount shows
            ' 250.00.
            txtHead22.Text = Val(Head22) * Val(MonthCount)
        ElseIf lblPM22.Text = "Apr" Then
            If Apr = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "May" Then
            If May = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Jun" Then
            If Jun = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Jul" Then
            If Jul = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Aug" Then
            If Aug = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Sep" Then
            If Sep = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Oct" Then
            If Oct = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Nov" Then
            If Nov = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Dec" Then
            If Dec = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Jan" Then
            If Jan = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Feb" Then
            If Feb = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Mar" Then
            If Mar = True Then
                txtHead22.Text = Head22
            End If
        ElseIf lblPM22.Text = "Optional" Then
        Else
            txtHead22.Text = "0.00"
        End If

        'PM23
        If lblPM23.Text = "Monthly" Then
            txtHead23.Text = Val(Head23) * Val(MonthCount)
        ElseIf lblPM23.Text = "Apr" Then
            If Apr = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "May" Then
            If May = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Jun" Then
            If Jun = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Jul" Then
            If Jul = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Aug" Then
            If Aug = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Sep" Then
            If Sep = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Oct" Then
            If Oct = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Nov" Then
            If Nov = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Dec" Then
            If Dec = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Jan" Then
            If Jan = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Feb" Then
            If Feb = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Mar" Then
            If Mar = True Then
                txtHead23.Text = Head23
            End If
        ElseIf lblPM23.Text = "Optional" Then
        Else
            ' This Else follows a chain of exact matches. Any other label text used on this head,
            ' including a grouped label that PM02 accepts, lands here as 0.00 unless a matching
            ' branch is written into this block as well.
            txtHead23.Text = "0.00"
        End If
        'PM24
        If lblPM24.Text = "Monthly" Then
            ' Two Monthly heads with the same amount always show the same product, since both read
            ' the one MonthCount. Differing boxes for equal amounts mean that one of the heads
            ' carries a different label.
            txtHead24.Text = Val(Head24) * Val(MonthCount)
        ElseIf lblPM24.Text = "Apr" Then
            If Apr = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "May" Then
            If May = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Jun" Then
            If Jun = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Jul" Then
            If Jul = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Aug" Then
            If Aug = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Sep" Then
            If Sep = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Oct" Then
            If Oct = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Nov" Then
            If Nov = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Dec" Then
            If Dec = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Jan" Then
            If Jan = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Feb" Then
            If Feb = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Mar" Then
            If Mar = True Then
                txtHead24.Text = Head24
            End If
        ElseIf lblPM24.Text = "Optional" Then
        Else
            txtHead24.Text = "0.00"
        End If

        'PM25
        If lblPM25.Text = "Monthly" Then
            ' A large count multiplies just as a small one does. Twelve months of Head25 worth 450
            ' give 5400, shown with no thousands separator.
            txtHead25.Text = Val(Head25) * Val(MonthCount)
        ElseIf lblPM25.Text = "Apr" Then
            If Apr = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "May" Then
            If May = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Jun" Then
            If Jun = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Jul" Then
            If Jul = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Aug" Then
            If Aug = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Sep" Then
            If Sep = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Oct" Then
            If Oct = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Nov" Then
            If Nov = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Dec" Then
            If Dec = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Jan" Then
            If Jan = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Feb" Then
            If Feb = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Mar" Then
            If Mar = True Then
                txtHead25.Text = Head25
            End If
        ElseIf lblPM25.Text = "Optional" Then
        Else
            txtHead25.Text = "0.00"
        End If
        'PM26
        If lblPM26.Text = "Monthly" Then
            txtHead26.Text = Val(Head26) * Val(MonthCount)
        ElseIf lblPM26.Text = "Apr" Then
            If Apr = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "May" Then
            If May = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Jun" Then
            If Jun = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Jul" Then
            If Jul = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Aug" Then
            If Aug = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Sep" Then
            If Sep = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Oct" Then
            If Oct = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Nov" Then
            If Nov = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Dec" Then
            If Dec = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Jan" Then
            If Jan = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Feb" Then
            If Feb = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Mar" Then
            If Mar = True Then
                txtHead26.Text = Head26
            End If
        ElseIf lblPM26.Text = "Optional" Then
        Else
            txtHead26.Text = "0.00"
        End If

        'PM27
        If lblPM27.Text = "Monthly" Then
            ' The product is recomputed from Head27 and MonthCount on each call, never from the
            ' box itself. Calling this method twice with the same inputs gives the same Monthly
            ' amount, not a doubled one.
            txtHead27.Text = Val(Head27) * Val(MonthCount)
        ElseIf lblPM27.Text = "Apr" Then
            If Apr = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "May" Then
            If May = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Jun" Then
            If Jun = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Jul" Then
            If Jul = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Aug" Then
            If Aug = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Sep" Then
            If Sep = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Oct" Then
            If Oct = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Nov" Then
            If Nov = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Dec" Then
            If Dec = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Jan" Then
            If Jan = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Feb" Then
            If Feb = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Mar" Then
            If Mar = True Then
                txtHead27.Text = Head27
            End If
        ElseIf lblPM27.Text = "Optional" Then
        Else
            txtHead27.Text = "0.00"
        End If
        'PM28
        If lblPM28.Text = "Monthly" Then
            ' For a Monthly head the box is the product of two Val readings, so both inputs need a
            ' form Val understands: digits, a period for decimals, an optional leading sign, and
            ' nothing in front of the number.
            txtHead28.Text = Val(Head28) * Val(MonthCount)
        ElseIf lblPM28.Text = "Apr" Then
            If Apr = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "May" Then
            If May = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Jun" Then
            If Jun = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Jul" Then
            If Jul = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Aug" Then
            If Aug = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Sep" Then
            If Sep = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Oct" Then
            If Oct = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Nov" Then
            If Nov = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Dec" Then
            If Dec = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Jan" Then
            If Jan = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Feb" Then
            If Feb = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Mar" Then
            If Mar = True Then
                txtHead28.Text = Head28
            End If
        ElseIf lblPM28.Text = "Optional" Then
        Else
            txtHead28.Text = "0.00"
        End If
        'PM29
        If lblPM29.Text = "Monthly" Then
            txtHead29.Text = Val(Head29) * Val(MonthCount)
        ElseIf lblPM29.Text = "Apr" Then
            If Apr = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "May" Then
            If May = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Jun" Then
            If Jun = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Jul" Then
            If Jul = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Aug" Then
            If Aug = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Sep" Then
            If Sep = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Oct" Then
            If Oct = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Nov" Then
            If Nov = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Dec" Then
            If Dec = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Jan" Then
            If Jan = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Feb" Then
            If Feb = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Mar" Then
            If Mar = True Then
                txtHead29.Text = Head29
            End If
        ElseIf lblPM29.Text = "Optional" Then
        Else
            ' After an unrecognised label this box reads 0.00 on every call, whatever MonthCount
            ' and the flags hold. Of this head's inputs, only the label matters on this path.
            txtHead29.Text = "0.00"
        End If

        'PM30
        If lblPM30.Text = "Monthly" Then
            ' Last head, same rules as PM04: Head30 times Val(MonthCount), with no service charge.
            ' For example, 150 over 2 months gives 300.
            txtHead30.Text = Val(Head30) * Val(MonthCount)
        ElseIf lblPM30.Text = "Apr" Then
            If Apr = True Then
                ' This method computes no total, neither of the thirty boxes nor of the boxes
                ' together with ServiceCharge. Any sum has to be taken after it returns, once
                ' every box has been written or left as it was.
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "May" Then
            If May = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Jun" Then
            If Jun = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Jul" Then
            If Jul = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Aug" Then
            If Aug = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Sep" Then
            If Sep = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Oct" Then
            If Oct = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Nov" Then
            If Nov = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Dec" Then
            If Dec = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Jan" Then
            If Jan = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Feb" Then
            If Feb = True Then
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Mar" Then
            If Mar = True Then
                ' For a full year with all twelve flags chosen and MonthCount 12, a head labelled
                ' Mar gives Head30 once while a Monthly head gives it twelve times. An amount of
                ' 150 therefore gives 150 against 1800.
                txtHead30.Text = Head30
            End If
        ElseIf lblPM30.Text = "Optional" Then
        Else
            ' After this line every box has been either written or deliberately left as it was.
            ' ServiceCharge is only up to date if the first head is Monthly.
            txtHead30.Text = "0.00"
        End If
    End Sub

End Class
End Namespace
