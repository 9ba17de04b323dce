' Locks the fee collection form so that values can no longer be typed or picked. Each of thirty
' txtHead boxes is paired with the lblPM label carrying the same two-digit suffix, and a box is
' locked when its label reads "Optional" or when FeeCollectionReadOnly holds "True". After the
' thirty pairs, five combo boxes are disabled and four text boxes are made read-only, whatever the
' labels or flag say. The locks are only ever switched on here.
Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing and only sets control properties. It never sets ReadOnly back to False or
    ''' re-enables a control, so calling it twice gives the same result as calling it once, and
    ''' undoing it is left to other code.
    ''' </summary>
    Private Sub WriteStop()
        ' VB's Or evaluates both sides, and either one alone locks the box. For example, a label
        ' reading "Optional" with the flag "False" locks it, and any label with the flag "True"
        ' locks it. Any other label text with the flag "False" leaves the box in whatever state it
        ' already had.
        If lblPM01.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead01.ReadOnly = True
            ' WinForms draws a read-only TextBox with the grey control colour unless BackColor is
            ' set, so forcing White keeps locked boxes looking like the editable ones.
            Me.txtHead01.BackColor = System.Drawing.Color.White
        End If
        If lblPM02.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead02.ReadOnly = True
            Me.txtHead02.BackColor = System.Drawing.Color.White
        End If
        If lblPM03.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead03.ReadOnly = True
            Me.txtHead03.BackColor = System.Drawing.Color.White
        End If
        If lblPM04.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead04.ReadOnly = True
            Me.txtHead04.BackColor = System.Drawing.Color.White
        End If
        If lblPM05.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead05.ReadOnly = True
            Me.txtHead05.BackColor = System.Drawing.Color.White
        End If

        ' The same test repeats pair by pair. Each lblPM label governs only the txtHead box with
        ' the matching number, so adding a head means adding one more block with both names
        ' changed.
        If lblPM06.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead06.ReadOnly = True
            Me.txtHead06.BackColor = System.Drawing.Color.White
        End If
        If lblPM07.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead07.ReadOnly = True
            Me.txtHead07.BackColor = System.Drawing.Color.White
        End If
        If lblPM08.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead08.ReadOnly = True
            Me.txtHead08.BackColor = System.Drawing.Color.White
        End If
        If lblPM09.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead09.ReadOnly = True
            Me.txtHead09.BackColor = System.Drawing.Color.White
        End If
        If lblPM10.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead10.ReadOnly = True
            Me.txtHead10.BackColor = System.Drawing.Color.White
        End If


        ' Heads 11 to 15 follow the identical rule, and the flag is compared as text here too, not
        ' as a Boolean.
        If lblPM11.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead11.ReadOnly = True
            Me.txtHead11.BackColor = System.Drawing.Color.White
        End If
        If lblPM12.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead12.ReadOnly = True
            Me.txtHead12.BackColor = System.Drawing.Color.White
        End If
        If lblPM13.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead13.ReadOnly = True
            Me.txtHead13.BackColor = System.Drawing.Color.White
        End If
        If lblPM14.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead14.ReadOnly = True
            Me.txtHead14.BackColor = System.Drawing.Color.White
        End If
        If lblPM15.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead15.ReadOnly = True
            Me.txtHead15.BackColor = System.Drawing.Color.White
        End If


        ' Heads 16 to 20 keep the same pairing, and the blank lines between groups have no effect
        ' on behaviour.
        If lblPM16.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead16.ReadOnly = True
            Me.txtHead16.BackColor = System.Drawing.Color.White
        End If
        If lblPM17.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead17.ReadOnly = True
            Me.txtHead17.BackColor = System.Drawing.Color.White
        End If
        If lblPM18.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead18.ReadOnly = True
            Me.txtHead18.BackColor = System.Drawing.Color.White
        End If
        If lblPM19.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead19.ReadOnly = True
            Me.txtHead19.BackColor = System.Drawing.Color.White
        End If
        If lblPM20.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead20.ReadOnly = True
            Me.txtHead20.BackColor = System.Drawing.Color.White
        End If

        ' Heads 21 to 25 are checked in the same way. The order of the blocks does not matter
        ' because no block reads another box's state.
        If lblPM21.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead21.ReadOnly = True
            Me.txtHead21.BackColor = System.Drawing.Color.White
        End If
        If lblPM22.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead22.ReadOnly = True
            Me.txtHead22.BackColor = System.Drawing.Color.White
        End If
        If lblPM23.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead23.ReadOnly = True
            Me.txtHead23.BackColor = System.Drawing.Color.White
        End If
        If lblPM24.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead24.ReadOnly = True
            Me.txtHead24.BackColor = System.Drawing.Color.White
        End If
        If lblPM25.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead25.ReadOnly = True
            Me.txtHead25.BackColor = System.Drawing.Color.White
        End If

        If lblPM26.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead26.ReadOnly = True
            Me.txtHead26.BackColor = System.Drawing.Color.White
        End If
        If lblPM27.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead27.ReadOnly = True
            Me.txtHead27.BackColor = System.Drawing.Color.White
        End If
        If lblPM28.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead28.ReadOnly = True
            Me.txtHead28.BackColor = System.Drawing.Color.White
        End If
        If lblPM29.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead29.ReadOnly = True
            Me.txtHead29.BackColor = System.Drawing.Color.White
        End If
        ' Pair 30 is the last one handled, so any txtHead box beyond it is never locked by this
        ' method.
        If lblPM30.Text = "Optional" Or FeeCollectionReadOnly = "True" Then
            Me.txtHead30.ReadOnly = True
            Me.txtHead30.BackColor = System.Drawing.Color.White
        End If
        ' These five combo boxes are disabled with no condition. Enabled set to False greys them
        ' out and blocks both selection and focus, which is stricter than the ReadOnly used for
        ' the text boxes.
        cboName.Enabled = False
        cboFather.Enabled = False
        cboM1.Enabled = False
        cboM2.Enabled = False
        cboPrev.Enabled = False
        ' These four text boxes become read-only unconditionally. BackColor is not set for them,
        ' so they take the default grey read-only look, unlike the txtHead boxes above.
        txtAdmNo.ReadOnly = True
        txtSl1.ReadOnly = True
        txtSl2.ReadOnly = True
        txtBackPay.ReadOnly = True


    End Sub


End Class
End Namespace
