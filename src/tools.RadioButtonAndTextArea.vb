' Adds controls to Form1 on demand from a tool window: each click on one of two tool buttons
' reveals the next hidden control of one kind on Form1. The radio tool scans Form1.RadioButton1 to
' RadioButton30 and the text area tool scans TextareaBox1 to TextareaBox25, both in numeric order.
' Each scan shows only the first control it finds hidden. A revealed control is moved to (35, 45)
' before it is made visible, so every new control appears at that same point. The handlers read
' only the Visible flags of Form1's controls, so a control hidden again on Form1 becomes a free
' slot for the next click. During each reveal the clicked tool is disabled and messages are pumped
' with DoEvents before it is enabled again.
Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles clicks on the radio tool. The If/ElseIf chain tests Form1.RadioButton1 through
    ''' RadioButton30 in order and stops at the first one with Visible = False, so one click reveals
    ''' at most one radio button. Only Visible is tested, so a control that is visible but placed
    ''' anywhere on Form1 still counts as used.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click

        ' The tool is disabled first because DoEvents in the chosen branch dispatches queued
        ' input. A disabled control raises no Click, so a second click that arrives meanwhile
        ' cannot start a nested scan and reveal another slot.
        RadioButton2.Enabled = False

        ' Example: with RadioButton1 hidden this branch runs and the other 29 are not examined. If
        ' RadioButton1 is visible and RadioButton2 is hidden, control passes to the next ElseIf.
        If Form1.RadioButton1.Visible = False Then

            ' Left and Top are set while the control is still hidden, so when Visible turns True
            ' it is drawn at (35, 45) and not first at its designer position.
            Form1.RadioButton1.Left = 35
            Form1.RadioButton1.Top = 45
            Form1.RadioButton1.Visible = True

            ' DoEvents lets Form1 handle its pending paint and layout messages, so the new radio
            ' button is drawn before the tool is re-enabled. It also dispatches other queued
            ' input, which is why the tool stays disabled across this call.
            System.Windows.Forms.Application.DoEvents()

            ' Each of the 31 paths through the chain, the 30 slot branches plus the Else, ends
            ' with this same re-enable, so the tool is usable again after any click.
            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton2.Visible = False Then

            ' Form1.RadioButton2 is a control on Form1 and a different object from the unqualified
            ' RadioButton2, which is this form's own tool button being disabled and re-enabled.
            Form1.RadioButton2.Left = 35
            Form1.RadioButton2.Top = 45
            Form1.RadioButton2.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton3.Visible = False Then

            ' Slots are refilled lowest first. For example, if RadioButton3 is hidden again after
            ' RadioButton20 has been shown, the next click lands here and shows RadioButton3
            ' rather than RadioButton21.
            Form1.RadioButton3.Left = 35
            Form1.RadioButton3.Top = 45
            Form1.RadioButton3.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton4.Visible = False Then

            Form1.RadioButton4.Left = 35
            Form1.RadioButton4.Top = 45
            Form1.RadioButton4.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton5.Visible = False Then

            ' All revealed radio buttons share the point (35, 45). Unless an earlier one has been
            ' moved, each newly shown one sits at the same spot on top of it.
            Form1.RadioButton5.Left = 35
            Form1.RadioButton5.Top = 45
            Form1.RadioButton5.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton6.Visible = False Then

            Form1.RadioButton6.Left = 35
            Form1.RadioButton6.Top = 45
            Form1.RadioButton6.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton7.Visible = False Then

            Form1.RadioButton7.Left = 35
            Form1.RadioButton7.Top = 45
            Form1.RadioButton7.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton8.Visible = False Then

            Form1.RadioButton8.Left = 35
            Form1.RadioButton8.Top = 45
            Form1.RadioButton8.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton9.Visible = False Then

            Form1.RadioButton9.Left = 35
            Form1.RadioButton9.Top = 45
            Form1.RadioButton9.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton10.Visible = False Then

            Form1.RadioButton10.Left = 35
            Form1.RadioButton10.Top = 45
            Form1.RadioButton10.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton11.Visible = False Then

            Form1.RadioButton11.Left = 35
            Form1.RadioButton11.Top = 45
            Form1.RadioButton11.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton12.Visible = False Then

            Form1.RadioButton12.Left = 35
            Form1.RadioButton12.Top = 45
            Form1.RadioButton12.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton13.Visible = False Then

            Form1.RadioButton13.Left = 35
            Form1.RadioButton13.Top = 45
            Form1.RadioButton13.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton14.Visible = False Then

            Form1.RadioButton14.Left = 35
            Form1.RadioButton14.Top = 45
            Form1.RadioButton14.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton15.Visible = False Then

            ' This branch is reached only when RadioButton1 to RadioButton14 are visible. Example:
            ' with those shown and RadioButton15 and RadioButton20 hidden, this click shows
            ' RadioButton15. RadioButton20 is shown by a later click only if RadioButton16 to
            ' RadioButton19 are visible by then.
            Form1.RadioButton15.Left = 35
            Form1.RadioButton15.Top = 45
            Form1.RadioButton15.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton16.Visible = False Then

            Form1.RadioButton16.Left = 35
            Form1.RadioButton16.Top = 45
            Form1.RadioButton16.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton17.Visible = False Then

            Form1.RadioButton17.Left = 35
            Form1.RadioButton17.Top = 45
            Form1.RadioButton17.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton18.Visible = False Then

            Form1.RadioButton18.Left = 35
            Form1.RadioButton18.Top = 45
            Form1.RadioButton18.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton19.Visible = False Then

            Form1.RadioButton19.Left = 35
            Form1.RadioButton19.Top = 45
            Form1.RadioButton19.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton20.Visible = False Then

            Form1.RadioButton20.Left = 35
            Form1.RadioButton20.Top = 45
            Form1.RadioButton20.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton21.Visible = False Then

            Form1.RadioButton21.Left = 35
            Form1.RadioButton21.Top = 45
            Form1.RadioButton21.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton22.Visible = False Then

            Form1.RadioButton22.Left = 35
            Form1.RadioButton22.Top = 45
            Form1.RadioButton22.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton23.Visible = False Then

            Form1.RadioButton23.Left = 35
            Form1.RadioButton23.Top = 45
            Form1.RadioButton23.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton24.Visible = False Then

            Form1.RadioButton24.Left = 35
            Form1.RadioButton24.Top = 45
            Form1.RadioButton24.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton25.Visible = False Then

            ' A click runs one Visible test per slot up to and including the hidden one. Reaching
            ' this branch takes 25 tests, and the Else path after slot 30 takes 30.
            Form1.RadioButton25.Left = 35
            Form1.RadioButton25.Top = 45
            Form1.RadioButton25.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton26.Visible = False Then

            Form1.RadioButton26.Left = 35
            Form1.RadioButton26.Top = 45
            Form1.RadioButton26.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton27.Visible = False Then

            Form1.RadioButton27.Left = 35
            Form1.RadioButton27.Top = 45
            Form1.RadioButton27.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton28.Visible = False Then

            Form1.RadioButton28.Left = 35
            Form1.RadioButton28.Top = 45
            Form1.RadioButton28.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton29.Visible = False Then

            Form1.RadioButton29.Left = 35
            Form1.RadioButton29.Top = 45
            Form1.RadioButton29.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        ElseIf Form1.RadioButton30.Visible = False Then

            ' This is the last slot. If RadioButton1 to RadioButton30 are all visible, only the
            ' Else runs and enables RadioButton2 again.
            Form1.RadioButton30.Left = 35
            Form1.RadioButton30.Top = 45
            Form1.RadioButton30.Visible = True

            System.Windows.Forms.Application.DoEvents()

            RadioButton2.Enabled = True

        Else
            ' With every slot shown, the tool is enabled again for when one is hidden.
            RadioButton2.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Handles clicks on the text area tool and is built the same way as the radio handler, but
    ''' over Form1.TextareaBox1 to TextareaBox25. Once all 25 are visible, a click only passes
    ''' through the Else. Each revealed text area is first placed at (35, 45).
    ''' </summary>
    Private Sub txtAreaBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAreaBox.Click

        ' The tool stays disabled for the span of the scan, so a click dispatched by DoEvents
        ' below cannot re-enter this handler and reveal a second text area.
        txtAreaBox.Enabled = False

        ' Example: with TextareaBox1 and TextareaBox2 visible and TextareaBox3 hidden, the first
        ' two tests fail and the third succeeds. TextareaBox3 is then moved to (35, 45) and shown,
        ' and TextareaBox4 onward are not read.
        If Form1.TextareaBox1.Visible = False Then

            Form1.TextareaBox1.Left = 35
            Form1.TextareaBox1.Top = 45
            ' Visible is set after Left and Top, so the first paint of the text area happens at
            ' the new position.
            Form1.TextareaBox1.Visible = True

            ' Pumps pending messages so Form1 repaints with the new text area before txtAreaBox is
            ' usable again.
            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox2.Visible = False Then

            Form1.TextareaBox2.Left = 35
            Form1.TextareaBox2.Top = 45
            Form1.TextareaBox2.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox3.Visible = False Then

            Form1.TextareaBox3.Left = 35
            Form1.TextareaBox3.Top = 45
            Form1.TextareaBox3.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox4.Visible = False Then

            Form1.TextareaBox4.Left = 35
            Form1.TextareaBox4.Top = 45
            Form1.TextareaBox4.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox5.Visible = False Then

            Form1.TextareaBox5.Left = 35
            Form1.TextareaBox5.Top = 45
            Form1.TextareaBox5.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox6.Visible = False Then

            Form1.TextareaBox6.Left = 35
            Form1.TextareaBox6.Top = 45
            Form1.TextareaBox6.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox7.Visible = False Then

            Form1.TextareaBox7.Left = 35
            Form1.TextareaBox7.Top = 45
            Form1.TextareaBox7.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox8.Visible = False Then

            Form1.TextareaBox8.Left = 35
            Form1.TextareaBox8.Top = 45
            Form1.TextareaBox8.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox9.Visible = False Then

            Form1.TextareaBox9.Left = 35
            Form1.TextareaBox9.Top = 45
            Form1.TextareaBox9.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox10.Visible = False Then

            Form1.TextareaBox10.Left = 35
            Form1.TextareaBox10.Top = 45
            Form1.TextareaBox10.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox11.Visible = False Then

            Form1.TextareaBox11.Left = 35
            Form1.TextareaBox11.Top = 45
            Form1.TextareaBox11.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox12.Visible = False Then

            Form1.TextareaBox12.Left = 35
            Form1.TextareaBox12.Top = 45
            Form1.TextareaBox12.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox13.Visible = False Then

            Form1.TextareaBox13.Left = 35
            Form1.TextareaBox13.Top = 45
            Form1.TextareaBox13.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox14.Visible = False Then

            Form1.TextareaBox14.Left = 35
            Form1.TextareaBox14.Top = 45
            Form1.TextareaBox14.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox15.Visible = False Then

            Form1.TextareaBox15.Left = 35
            Form1.TextareaBox15.Top = 45
            Form1.TextareaBox15.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.Textareabox16.Visible = False Then

            ' Textareabox16 differs from the other names only in letter case. Visual Basic
            ' identifiers are case-insensitive, so this refers to the same Form1 member whichever
            ' casing it was declared with, and the chain keeps its numeric order.
            Form1.Textareabox16.Left = 35
            Form1.Textareabox16.Top = 45
            Form1.Textareabox16.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox17.Visible = False Then

            Form1.TextareaBox17.Left = 35
            Form1.TextareaBox17.Top = 45
            Form1.TextareaBox17.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox18.Visible = False Then

            Form1.TextareaBox18.Left = 35
            Form1.TextareaBox18.Top = 45
            Form1.TextareaBox18.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox19.Visible = False Then

            ' As in the radio chain, a hidden lower slot wins. With TextareaBox5 hidden again and
            ' TextareaBox1 to TextareaBox18 otherwise visible, a click shows TextareaBox5 and this
            ' branch for TextareaBox19 is not reached.
            Form1.TextareaBox19.Left = 35
            Form1.TextareaBox19.Top = 45
            Form1.TextareaBox19.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox20.Visible = False Then

            Form1.TextareaBox20.Left = 35
            Form1.TextareaBox20.Top = 45
            Form1.TextareaBox20.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox21.Visible = False Then

            Form1.TextareaBox21.Left = 35
            Form1.TextareaBox21.Top = 45
            Form1.TextareaBox21.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox22.Visible = False Then

            Form1.TextareaBox22.Left = 35
            Form1.TextareaBox22.Top = 45
            Form1.TextareaBox22.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox23.Visible = False Then

            Form1.TextareaBox23.Left = 35
            Form1.TextareaBox23.Top = 45
            Form1.TextareaBox23.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox24.Visible = False Then

            Form1.TextareaBox24.Left = 35
            Form1.TextareaBox24.Top = 45
            Form1.TextareaBox24.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        ElseIf Form1.TextareaBox25.Visible = False Then

            ' This is the last slot. Once TextareaBox1 to TextareaBox25 are all visible, only the
            ' Else runs and enables txtAreaBox again.
            Form1.TextareaBox25.Left = 35
            Form1.TextareaBox25.Top = 45
            Form1.TextareaBox25.Visible = True

            System.Windows.Forms.Application.DoEvents()

            txtAreaBox.Enabled = True

        Else
            ' With every slot shown, the tool is enabled again for when one is hidden.
            txtAreaBox.Enabled = True
        End If

    End Sub
End Class
