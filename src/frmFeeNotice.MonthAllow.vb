' Turns a pair of month abbreviations held in M1 and M2 into a set of twelve month flags and a
' month count for the fee notice form. The months are ordered as one cycle running from Apr
' through Mar, and a pair is accepted only when M2 falls on or after M1 within that cycle. For an
' accepted pair, every flag from M1 through M2 inclusive is set True, every other flag is False,
' and VarMonth receives the number of months covered as text. Any other pair clears every flag and
' sets VarMonth to "0". M1 and M2 are read and the flags and VarMonth are written as members of
' the form, so M1 and M2 must be assigned before MonthAllow runs, and anything reading the flags
' or VarMonth sees the result of the most recent call.
Namespace Valrador
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works as a lookup over every valid start and end pair in the Apr-to-Mar ordering. Twelve
    ''' possible start months with every end month at or after them give 12+11+...+1 = 78 branches,
    ''' plus a final Else for everything else. No two branches test the same pair, so the order of
    ''' the ElseIf chain never changes which branch runs. In each accepted branch, VarMonth equals
    ''' the position of M2 minus the position of M1 plus one, counting Apr as 1 through Mar as 12.
    ''' The method has no return value and no parameters, so all input and output passes through the
    ''' form's members.
    ''' </summary>
    Private Sub MonthAllow()
        ' Clears all twelve flags before any comparison. Flags left over from an earlier call
        ' therefore cannot survive into this one, even though each branch below also writes all
        ' twelve flags itself. To add or rename a month flag, change this reset, every branch and
        ' the Else together so that no path leaves a stale value behind.
        Apr = False
        May = False
        Jun = False
        Jul = False
        Aug = False
        Sep = False
        Oct = False
        Nov = False
        Dec = False
        Jan = False
        Feb = False
        Mar = False

        ' First of twelve groups of branches, one group for each start month, taken in cycle order
        ' from Apr to Mar. The comparisons are exact string equality on three-letter abbreviations
        ' with a capital first letter. Under Visual Basic's default binary comparison, a value
        ' such as "apr", "April" or "Apr " with a trailing space matches no branch and ends in the
        ' Else. In VB an M1 or M2 of Nothing compares like an empty string, so it also matches
        ' nothing here.
        If (M1 = "Apr" And M2 = "Apr") Then
            Apr = True
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            ' VarMonth is stored as digit text, not as a number. A range of a single month, where
            ' start and end are the same, always gives "1". The largest value any branch assigns
            ' is "12", reached only by the Apr-to-Mar pair.
            VarMonth = "1"
        ElseIf (M1 = "Apr" And M2 = "May") Then
            Apr = True
            May = True
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Apr" And M2 = "Jun") Then
            Apr = True
            May = True
            Jun = True
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Apr" And M2 = "Jul") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "Apr" And M2 = "Aug") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "5"
        ElseIf (M1 = "Apr" And M2 = "Sep") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "6"
        ElseIf (M1 = "Apr" And M2 = "Oct") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "7"
        ElseIf (M1 = "Apr" And M2 = "Nov") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "8"
        ElseIf (M1 = "Apr" And M2 = "Dec") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "9"
        ElseIf (M1 = "Apr" And M2 = "Jan") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "10"
        ElseIf (M1 = "Apr" And M2 = "Feb") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "11"
        ElseIf (M1 = "Apr" And M2 = "Mar") Then
            Apr = True
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "12"
        ElseIf (M1 = "May" And M2 = "May") Then
            Apr = False
            May = True
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "May" And M2 = "Jun") Then
            Apr = False
            May = True
            Jun = True
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "May" And M2 = "Jul") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "May" And M2 = "Aug") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "May" And M2 = "Sep") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "5"
        ElseIf (M1 = "May" And M2 = "Oct") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "6"
        ElseIf (M1 = "May" And M2 = "Nov") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "7"
        ElseIf (M1 = "May" And M2 = "Dec") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "8"
        ElseIf (M1 = "May" And M2 = "Jan") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "9"
        ElseIf (M1 = "May" And M2 = "Feb") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "10"
        ElseIf (M1 = "May" And M2 = "Mar") Then
            Apr = False
            May = True
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "11"
        ElseIf (M1 = "Jun" And M2 = "Jun") Then
            Apr = False
            May = False
            Jun = True
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Jun" And M2 = "Jul") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Jun" And M2 = "Aug") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Jun" And M2 = "Sep") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "Jun" And M2 = "Oct") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "5"
        ElseIf (M1 = "Jun" And M2 = "Nov") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "6"
        ElseIf (M1 = "Jun" And M2 = "Dec") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "7"
        ElseIf (M1 = "Jun" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "8"
        ElseIf (M1 = "Jun" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "9"
        ElseIf (M1 = "Jun" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = True
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "10"
        ElseIf (M1 = "Jul" And M2 = "Jul") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Jul" And M2 = "Aug") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Jul" And M2 = "Sep") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = True
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Jul" And M2 = "Oct") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "Jul" And M2 = "Nov") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "5"
        ElseIf (M1 = "Jul" And M2 = "Dec") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "6"
        ElseIf (M1 = "Jul" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "7"
        ElseIf (M1 = "Jul" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "8"
        ElseIf (M1 = "Jul" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = True
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "9"
        ElseIf (M1 = "Aug" And M2 = "Aug") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Aug" And M2 = "Sep") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = True
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Aug" And M2 = "Oct") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = True
            Oct = True
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Aug" And M2 = "Nov") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "Aug" And M2 = "Dec") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "5"
        ElseIf (M1 = "Aug" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "6"
        ElseIf (M1 = "Aug" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "7"
        ElseIf (M1 = "Aug" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = True
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "8"
        ElseIf (M1 = "Sep" And M2 = "Sep") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = True
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Sep" And M2 = "Oct") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = True
            Oct = True
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Sep" And M2 = "Nov") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = True
            Oct = True
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Sep" And M2 = "Dec") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "Sep" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "5"
        ElseIf (M1 = "Sep" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "6"
        ElseIf (M1 = "Sep" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = True
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "7"
        ElseIf (M1 = "Oct" And M2 = "Oct") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = True
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Oct" And M2 = "Nov") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = True
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Oct" And M2 = "Dec") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = True
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Oct" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "Oct" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "5"
        ElseIf (M1 = "Oct" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = True
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "6"
        ElseIf (M1 = "Nov" And M2 = "Nov") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = True
            Dec = False
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Nov" And M2 = "Dec") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = True
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Nov" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = True
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Nov" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "4"
        ElseIf (M1 = "Nov" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = True
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "5"
        ElseIf (M1 = "Dec" And M2 = "Dec") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = True
            Jan = False
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Dec" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = True
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Dec" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = True
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "3"
        ElseIf (M1 = "Dec" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = True
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "4"
        ElseIf (M1 = "Jan" And M2 = "Jan") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = True
            Feb = False
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Jan" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = True
            Feb = True
            Mar = False
            VarMonth = "2"
        ElseIf (M1 = "Jan" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = True
            Feb = True
            Mar = True
            VarMonth = "3"
        ElseIf (M1 = "Feb" And M2 = "Feb") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = True
            Mar = False
            VarMonth = "1"
        ElseIf (M1 = "Feb" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = True
            Mar = True
            VarMonth = "2"
        ElseIf (M1 = "Mar" And M2 = "Mar") Then
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = True
            VarMonth = "1"
        Else
            VarMonth = "0"
            Apr = False
            May = False
            Jun = False
            Jul = False
            Aug = False
            Sep = False
            Oct = False
            Nov = False
            Dec = False
            Jan = False
            Feb = False
            Mar = False
        End If
    End Sub

End Class
End Namespace
