' Works as a tool palette that adds controls to Form1 by revealing ones already built there, never
' by creating new ones. Each numbered set of controls on Form1 acts as a fixed pool, and a
' control's Visible flag is the only record of whether its slot is taken: a click picks the
' lowest-numbered hidden control, moves it to left 35, top 45 and shows it. Because the search
' always starts at number one, hiding an earlier control makes it the next one reused; for
' example, with TextBox1 hidden and TextBox2 and TextBox3 showing, a click reveals TextBox1, not
' TextBox4. The text box and password handlers lock their buttons and pump messages around the
' change, the progress bar handler does neither, and the video button opens the vdeoplayr form.
Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches TextBox1 through TextBox30 through a single chain of ElseIf tests, so at most one
    ''' box is shown per click; adding a slot means adding a branch before the Else, and Form1 must
    ''' already hold a control with that name for the code to compile.
    ''' </summary>
    Private Sub FakeInptBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FakeInptBox.Click
        ' Disabling first means that while Application.DoEvents pumps queued messages below,
        ' further clicks on this button are ignored instead of re-entering the handler and
        ' revealing a second box in the middle of the change.
        FakeInptBox.Enabled = False
        ' A box counts as free only while hidden; a box that is visible, whether moved, resized or
        ' typed into, is treated as taken and skipped.
        If (Form1.TextBox1.Visible = False) Then
            ' Every slot is placed at the same point, 35 from the left and 45 from the top of its
            ' parent, so boxes shown one after another and not yet moved overlap at that spot.
            Form1.TextBox1.Left = 35
            Form1.TextBox1.Top = 45
            Form1.TextBox1.Visible = True
            ' Lets Form1 handle pending paint and layout messages so the newly shown box is drawn
            ' before this button comes back on.
            Application.DoEvents()
            ' The button is re-enabled in every branch. If all thirty boxes are already visible,
            ' nothing is placed and the Else enables it.
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox2.Visible = False) Then
            ' Reached only when TextBox1 is already visible; likewise each later branch runs only
            ' when every lower-numbered box is showing.
            Form1.TextBox2.Left = 35
            Form1.TextBox2.Top = 45
            Form1.TextBox2.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox3.Visible = False) Then
            Form1.TextBox3.Left = 35
            Form1.TextBox3.Top = 45
            Form1.TextBox3.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox4.Visible = False) Then
            Form1.TextBox4.Left = 35
            Form1.TextBox4.Top = 45
            Form1.TextBox4.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox5.Visible = False) Then
            Form1.TextBox5.Left = 35
            Form1.TextBox5.Top = 45
            Form1.TextBox5.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox6.Visible = False) Then
            Form1.TextBox6.Left = 35
            Form1.TextBox6.Top = 45
            Form1.TextBox6.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox7.Visible = False) Then
            Form1.TextBox7.Left = 35
            Form1.TextBox7.Top = 45
            Form1.TextBox7.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox8.Visible = False) Then
            Form1.TextBox8.Left = 35
            Form1.TextBox8.Top = 45
            Form1.TextBox8.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox9.Visible = False) Then
            Form1.TextBox9.Left = 35
            Form1.TextBox9.Top = 45
            Form1.TextBox9.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox10.Visible = False) Then
            Form1.TextBox10.Left = 35
            Form1.TextBox10.Top = 45
            Form1.TextBox10.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox11.Visible = False) Then
            Form1.TextBox11.Left = 35
            Form1.TextBox11.Top = 45
            Form1.TextBox11.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox12.Visible = False) Then
            Form1.TextBox12.Left = 35
            Form1.TextBox12.Top = 45
            Form1.TextBox12.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox13.Visible = False) Then
            Form1.TextBox13.Left = 35
            Form1.TextBox13.Top = 45
            Form1.TextBox13.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox14.Visible = False) Then
            Form1.TextBox14.Left = 35
            Form1.TextBox14.Top = 45
            Form1.TextBox14.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox15.Visible = False) Then
            Form1.TextBox15.Left = 35
            Form1.TextBox15.Top = 45
            Form1.TextBox15.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox16.Visible = False) Then
            Form1.TextBox16.Left = 35
            Form1.TextBox16.Top = 45
            Form1.TextBox16.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox17.Visible = False) Then
            Form1.TextBox17.Left = 35
            Form1.TextBox17.Top = 45
            Form1.TextBox17.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox18.Visible = False) Then
            Form1.TextBox18.Left = 35
            Form1.TextBox18.Top = 45
            Form1.TextBox18.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox19.Visible = False) Then
            Form1.TextBox19.Left = 35
            Form1.TextBox19.Top = 45
            Form1.TextBox19.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox20.Visible = False) Then
            Form1.TextBox20.Left = 35
            Form1.TextBox20.Top = 45
            Form1.TextBox20.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox21.Visible = False) Then
            Form1.TextBox21.Left = 35
            Form1.TextBox21.Top = 45
            Form1.TextBox21.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox22.Visible = False) Then
            Form1.TextBox22.Left = 35
            Form1.TextBox22.Top = 45
            Form1.TextBox22.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox23.Visible = False) Then
            Form1.TextBox23.Left = 35
            Form1.TextBox23.Top = 45
            Form1.TextBox23.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox24.Visible = False) Then
            Form1.TextBox24.Left = 35
            Form1.TextBox24.Top = 45
            Form1.TextBox24.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox25.Visible = False) Then
            Form1.TextBox25.Left = 35
            Form1.TextBox25.Top = 45
            Form1.TextBox25.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox26.Visible = False) Then
            Form1.TextBox26.Left = 35
            Form1.TextBox26.Top = 45
            Form1.TextBox26.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox27.Visible = False) Then
            Form1.TextBox27.Left = 35
            Form1.TextBox27.Top = 45
            Form1.TextBox27.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox28.Visible = False) Then
            Form1.TextBox28.Left = 35
            Form1.TextBox28.Top = 45
            Form1.TextBox28.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox29.Visible = False) Then
            Form1.TextBox29.Left = 35
            Form1.TextBox29.Top = 45
            Form1.TextBox29.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        ElseIf (Form1.TextBox30.Visible = False) Then
            Form1.TextBox30.Left = 35
            Form1.TextBox30.Top = 45
            Form1.TextBox30.Visible = True
            Application.DoEvents()
            FakeInptBox.Enabled = True
        Else
            ' With every slot shown, the tool is enabled again for when one is hidden.
            FakeInptBox.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' This works like the text box handler, but with only six slots, PasswordBox1 to PasswordBox6.
    ''' After all six are visible, a click places nothing and leaves the button enabled.
    ''' </summary>
    Private Sub fakpsswrdBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fakpsswrdBox.Click
        fakpsswrdBox.Enabled = False
        If (Form1.PasswordBox1.Visible = False) Then
            ' Password boxes land on the same 35 by 45 point as text boxes, so a new password box
            ' and a new text box that have not been moved occupy the same place.
            Form1.PasswordBox1.Left = 35
            Form1.PasswordBox1.Top = 45
            Form1.PasswordBox1.Visible = True
            ' Pumps messages while fakpsswrdBox stays disabled, so a click arriving meanwhile is
            ' dropped rather than running this handler a second time.
            Application.DoEvents()
            fakpsswrdBox.Enabled = True
        ElseIf (Form1.PasswordBox2.Visible = False) Then
            Form1.PasswordBox2.Left = 35
            Form1.PasswordBox2.Top = 45
            Form1.PasswordBox2.Visible = True
            Application.DoEvents()
            fakpsswrdBox.Enabled = True
        ElseIf (Form1.PasswordBox3.Visible = False) Then
            Form1.PasswordBox3.Left = 35
            Form1.PasswordBox3.Top = 45
            Form1.PasswordBox3.Visible = True
            Application.DoEvents()
            fakpsswrdBox.Enabled = True
        ElseIf (Form1.PasswordBox4.Visible = False) Then
            Form1.PasswordBox4.Left = 35
            Form1.PasswordBox4.Top = 45
            Form1.PasswordBox4.Visible = True
            Application.DoEvents()
            fakpsswrdBox.Enabled = True
        ElseIf (Form1.PasswordBox5.Visible = False) Then
            Form1.PasswordBox5.Left = 35
            Form1.PasswordBox5.Top = 45
            Form1.PasswordBox5.Visible = True
            Application.DoEvents()
            fakpsswrdBox.Enabled = True
        ElseIf (Form1.PasswordBox6.Visible = False) Then
            Form1.PasswordBox6.Left = 35
            Form1.PasswordBox6.Top = 45
            Form1.PasswordBox6.Visible = True
            Application.DoEvents()
            fakpsswrdBox.Enabled = True
        Else
            ' With every slot shown, the tool is enabled again for when one is hidden.
            fakpsswrdBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reveals the next hidden bar among ProgressBar1 to ProgressBar10 in the same first-hidden
    ''' order, but without disabling prgrssPictureBox or calling Application.DoEvents, so the
    ''' picture box stays clickable throughout and nothing is pumped during the change.
    ''' </summary>
    Private Sub prgrssPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prgrssPictureBox.Click
        If (Form1.ProgressBar1.Visible = False) Then
            ' Progress bars share the 35 by 45 point with the text and password boxes, so a
            ' freshly shown bar can sit over a freshly shown box.
            Form1.ProgressBar1.Left = 35
            Form1.ProgressBar1.Top = 45
            Form1.ProgressBar1.Visible = True
        ElseIf (Form1.ProgressBar2.Visible = False) Then
            Form1.ProgressBar2.Left = 35
            Form1.ProgressBar2.Top = 45
            Form1.ProgressBar2.Visible = True
        ElseIf (Form1.ProgressBar3.Visible = False) Then
            Form1.ProgressBar3.Left = 35
            Form1.ProgressBar3.Top = 45
            Form1.ProgressBar3.Visible = True
        ElseIf (Form1.ProgressBar4.Visible = False) Then
            Form1.ProgressBar4.Left = 35
            Form1.ProgressBar4.Top = 45
            Form1.ProgressBar4.Visible = True
        ElseIf (Form1.ProgressBar5.Visible = False) Then
            Form1.ProgressBar5.Left = 35
            Form1.ProgressBar5.Top = 45
            Form1.ProgressBar5.Visible = True
        ElseIf (Form1.ProgressBar6.Visible = False) Then
            Form1.ProgressBar6.Left = 35
            Form1.ProgressBar6.Top = 45
            Form1.ProgressBar6.Visible = True
        ElseIf (Form1.ProgressBar7.Visible = False) Then
            Form1.ProgressBar7.Left = 35
            Form1.ProgressBar7.Top = 45
            Form1.ProgressBar7.Visible = True
        ElseIf (Form1.ProgressBar8.Visible = False) Then
            Form1.ProgressBar8.Left = 35
            Form1.ProgressBar8.Top = 45
            Form1.ProgressBar8.Visible = True
        ElseIf (Form1.ProgressBar9.Visible = False) Then
            Form1.ProgressBar9.Left = 35
            Form1.ProgressBar9.Top = 45
            Form1.ProgressBar9.Visible = True
        ElseIf (Form1.ProgressBar10.Visible = False) Then
            ' ProgressBar10 is the last slot; when all ten are visible no branch matches, there is
            ' no Else, and the click has no effect until a bar is hidden again.
            Form1.ProgressBar10.Left = 35
            Form1.ProgressBar10.Top = 45
            Form1.ProgressBar10.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the video player on each click; nothing on Form1 is touched and no pool slot is used.
    ''' </summary>
    Private Sub advidPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles advidPictureBox.Click
        Dim f As New vdeoplayr
        ' Show is called through the name vdeoplayr, which for a Visual Basic form reaches its
        ' default instance, so repeated clicks show that same instance rather than opening a new
        ' window each time.
        vdeoplayr.Show()
    End Sub

End Class
