' Lets a click on codblocTextBox reveal one more code-block editor on the main form. The handler
' walks Form1's thirty editors in number order and takes the first hidden one. That editor is
' placed, made visible, given a chance to paint through Application.DoEvents, and then sized from
' the width of this tools form. Each editor's Visible flag is the only record of which slots are
' in use, and codblocTextBox's Enabled flag is switched off while a click is being handled. An
' editor whose Visible flag is False again becomes a candidate on the next click.
Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the lowest-numbered hidden editor among Form1.multiTextBox1 through multiTextBox30,
    ''' and only one per click. Form1 here is Visual Basic's default instance of that form. If all
    ''' thirty are already visible, nothing is shown and the Else enables this box again.
    ''' </summary>
    Private Sub codblocTextBox_Click(sender As Object, e As EventArgs) Handles codblocTextBox.Click
        ' The box is disabled before any editor is touched, so no second click can run this
        ' handler while Application.DoEvents below pumps queued messages. Without that, one pass
        ' could reveal two editors. Every branch, including the final Else, turns the box back on.
        Me.codblocTextBox.Enabled = False
        ' Visibility is the only test of whether a slot is free, and the checks run from 1 upward.
        ' With editors 1 and 2 showing and 3 hidden, this click reveals 3. If 1 is later hidden
        ' while 2 and 3 still show, the next click reveals 1 again rather than 4.
        If Form1.multiTextBox1.Visible = False Then
            ' Left and Top are set before Visible, so the editor never appears at whatever
            ' location it had before. Every slot uses the same point, 35 by 45 within its
            ' container on Form1, so editors shown one after another start at the same spot.
            Form1.multiTextBox1.Left = 35 : Form1.multiTextBox1.Top = 45
            Form1.multiTextBox1.Visible = True
            ' Processing pending window messages here lets Form1 draw the newly visible editor
            ' before its size changes. That first paint therefore uses whatever Width and Height
            ' the editor already had.
            Application.DoEvents()
            ' Enabled is restored straight after DoEvents rather than at the end of the branch.
            ' The rest of the branch runs on the same thread without pumping messages, so no new
            ' click is handled before the sizing finishes.
            Me.codblocTextBox.Enabled = True
            ' Width comes from this tools form, not from Form1. With tools 900 pixels wide, the
            ' editor becomes 600 wide. Height is a fixed 200 for every slot, whatever either
            ' form's size.
            Form1.multiTextBox1.Width = Me.Width - 300
            Form1.multiTextBox1.Height = 200
        ElseIf Form1.multiTextBox2.Visible = False Then
            Form1.multiTextBox2.Left = 35 : Form1.multiTextBox2.Top = 45
            Form1.multiTextBox2.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox2.Width = Me.Width - 300
            Form1.multiTextBox2.Height = 200
        ElseIf Form1.multiTextBox3.Visible = False Then
            Form1.multiTextBox3.Left = 35 : Form1.multiTextBox3.Top = 45
            Form1.multiTextBox3.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox3.Width = Me.Width - 300
            Form1.multiTextBox3.Height = 200
        ElseIf Form1.multiTextBox4.Visible = False Then
            Form1.multiTextBox4.Left = 35 : Form1.multiTextBox4.Top = 45
            Form1.multiTextBox4.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox4.Width = Me.Width - 300
            Form1.multiTextBox4.Height = 200
        ElseIf Form1.multiTextBox5.Visible = False Then
            Form1.multiTextBox5.Left = 35 : Form1.multiTextBox5.Top = 45
            Form1.multiTextBox5.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox5.Width = Me.Width - 300
            Form1.multiTextBox5.Height = 200
        ElseIf Form1.multiTextBox6.Visible = False Then
            Form1.multiTextBox6.Left = 35 : Form1.multiTextBox6.Top = 45
            Form1.multiTextBox6.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox6.Width = Me.Width - 300
            Form1.multiTextBox6.Height = 200
        ElseIf Form1.multiTextBox7.Visible = False Then
            Form1.multiTextBox7.Left = 35 : Form1.multiTextBox7.Top = 45
            Form1.multiTextBox7.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox7.Width = Me.Width - 300
            Form1.multiTextBox7.Height = 200
        ElseIf Form1.multiTextBox8.Visible = False Then
            Form1.multiTextBox8.Left = 35 : Form1.multiTextBox8.Top = 45
            Form1.multiTextBox8.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox8.Width = Me.Width - 300
            Form1.multiTextBox8.Height = 200
        ElseIf Form1.multiTextBox9.Visible = False Then
            Form1.multiTextBox9.Left = 35 : Form1.multiTextBox9.Top = 45
            Form1.multiTextBox9.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox9.Width = Me.Width - 300
            Form1.multiTextBox9.Height = 200
        ElseIf Form1.multiTextBox10.Visible = False Then
            ' The branches differ only in which editor they name. A change to position, size or
            ' the order of steps made in one branch and not the others leaves that slot behaving
            ' differently from the rest.
            Form1.multiTextBox10.Left = 35 : Form1.multiTextBox10.Top = 45
            Form1.multiTextBox10.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox10.Width = Me.Width - 300
            Form1.multiTextBox10.Height = 200
        ElseIf Form1.multiTextBox11.Visible = False Then
            Form1.multiTextBox11.Left = 35 : Form1.multiTextBox11.Top = 45
            Form1.multiTextBox11.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox11.Width = Me.Width - 300
            Form1.multiTextBox11.Height = 200
        ElseIf Form1.multiTextBox12.Visible = False Then
            Form1.multiTextBox12.Left = 35 : Form1.multiTextBox12.Top = 45
            Form1.multiTextBox12.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox12.Width = Me.Width - 300
            Form1.multiTextBox12.Height = 200
        ElseIf Form1.multiTextBox13.Visible = False Then
            Form1.multiTextBox13.Left = 35 : Form1.multiTextBox13.Top = 45
            Form1.multiTextBox13.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox13.Width = Me.Width - 300
            Form1.multiTextBox13.Height = 200
        ElseIf Form1.multiTextBox14.Visible = False Then
            Form1.multiTextBox14.Left = 35 : Form1.multiTextBox14.Top = 45
            Form1.multiTextBox14.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox14.Width = Me.Width - 300
            Form1.multiTextBox14.Height = 200
        ElseIf Form1.multiTextBox15.Visible = False Then
            ' Slot 15 is reached only after fourteen editors are visible. Every test reads Form1's
            ' default instance, so editors on any other instance of that form are never counted by
            ' this chain.
            Form1.multiTextBox15.Left = 35 : Form1.multiTextBox15.Top = 45
            Form1.multiTextBox15.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox15.Width = Me.Width - 300
            Form1.multiTextBox15.Height = 200
        ElseIf Form1.multiTextBox16.Visible = False Then
            Form1.multiTextBox16.Left = 35 : Form1.multiTextBox16.Top = 45
            Form1.multiTextBox16.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox16.Width = Me.Width - 300
            Form1.multiTextBox16.Height = 200
        ElseIf Form1.multiTextBox17.Visible = False Then
            Form1.multiTextBox17.Left = 35 : Form1.multiTextBox17.Top = 45
            Form1.multiTextBox17.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox17.Width = Me.Width - 300
            Form1.multiTextBox17.Height = 200
        ElseIf Form1.multiTextBox18.Visible = False Then
            Form1.multiTextBox18.Left = 35 : Form1.multiTextBox18.Top = 45
            Form1.multiTextBox18.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox18.Width = Me.Width - 300
            Form1.multiTextBox18.Height = 200
        ElseIf Form1.multiTextBox19.Visible = False Then
            Form1.multiTextBox19.Left = 35 : Form1.multiTextBox19.Top = 45
            Form1.multiTextBox19.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox19.Width = Me.Width - 300
            Form1.multiTextBox19.Height = 200
        ElseIf Form1.multiTextBox20.Visible = False Then
            ' The chain is evaluated from the top on every click. With nineteen editors open, a
            ' click reads Visible on twenty editors before it arrives at this slot.
            Form1.multiTextBox20.Left = 35 : Form1.multiTextBox20.Top = 45
            Form1.multiTextBox20.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox20.Width = Me.Width - 300
            Form1.multiTextBox20.Height = 200
        ElseIf Form1.multiTextBox21.Visible = False Then
            Form1.multiTextBox21.Left = 35 : Form1.multiTextBox21.Top = 45
            Form1.multiTextBox21.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox21.Width = Me.Width - 300
            Form1.multiTextBox21.Height = 200
        ElseIf Form1.multiTextBox22.Visible = False Then
            Form1.multiTextBox22.Left = 35 : Form1.multiTextBox22.Top = 45
            Form1.multiTextBox22.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox22.Width = Me.Width - 300
            Form1.multiTextBox22.Height = 200
        ElseIf Form1.multiTextBox23.Visible = False Then
            Form1.multiTextBox23.Left = 35 : Form1.multiTextBox23.Top = 45
            Form1.multiTextBox23.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox23.Width = Me.Width - 300
            Form1.multiTextBox23.Height = 200
        ElseIf Form1.multiTextBox24.Visible = False Then
            Form1.multiTextBox24.Left = 35 : Form1.multiTextBox24.Top = 45
            Form1.multiTextBox24.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox24.Width = Me.Width - 300
            Form1.multiTextBox24.Height = 200
        ElseIf Form1.multiTextBox25.Visible = False Then
            ' Editor 25 is sized from Me.Width at the moment of its own click. Two editors shown
            ' while tools had different widths therefore end up with different widths.
            Form1.multiTextBox25.Left = 35 : Form1.multiTextBox25.Top = 45
            Form1.multiTextBox25.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox25.Width = Me.Width - 300
            Form1.multiTextBox25.Height = 200
        ElseIf Form1.multiTextBox26.Visible = False Then
            Form1.multiTextBox26.Left = 35 : Form1.multiTextBox26.Top = 45
            Form1.multiTextBox26.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox26.Width = Me.Width - 300
            Form1.multiTextBox26.Height = 200
        ElseIf Form1.multiTextBox27.Visible = False Then
            Form1.multiTextBox27.Left = 35 : Form1.multiTextBox27.Top = 45
            Form1.multiTextBox27.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox27.Width = Me.Width - 300
            Form1.multiTextBox27.Height = 200
        ElseIf Form1.multiTextBox28.Visible = False Then
            Form1.multiTextBox28.Left = 35 : Form1.multiTextBox28.Top = 45
            Form1.multiTextBox28.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox28.Width = Me.Width - 300
            Form1.multiTextBox28.Height = 200
        ElseIf Form1.multiTextBox29.Visible = False Then
            Form1.multiTextBox29.Left = 35 : Form1.multiTextBox29.Top = 45
            Form1.multiTextBox29.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox29.Width = Me.Width - 300
            Form1.multiTextBox29.Height = 200
        ElseIf Form1.multiTextBox30.Visible = False Then
            ' This is the last slot. Once multiTextBox30 is visible, further clicks find no hidden
            ' editor and fall through to the Else without showing anything.
            Form1.multiTextBox30.Left = 35 : Form1.multiTextBox30.Top = 45
            Form1.multiTextBox30.Visible = True
            Application.DoEvents()
            Me.codblocTextBox.Enabled = True
            Form1.multiTextBox30.Width = Me.Width - 300
            ' In every branch, Height is applied last, after Width, and both come after the editor
            ' has already been shown and painted during DoEvents. The new size is drawn as a later
            ' update.
            Form1.multiTextBox30.Height = 200
        Else
            ' With every slot shown, the tool is enabled again for when one is hidden.
            Me.codblocTextBox.Enabled = True
        End If

    End Sub
End Class
