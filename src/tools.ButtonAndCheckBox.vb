' Shows hidden controls on Form1 from this form, one per click. Button2 reveals the first hidden
' control in Form1.Button1 to Form1.Button30, and CheckBox2 does the same for Form1.CheckBox1 to
' Form1.CheckBox30. Both handlers place the control at 35, 45 and make it visible. Each handler
' disables its own trigger while it runs and enables it again before returning. The slots are
' matched by visibility alone, so a control that is visible anywhere counts as used and is
' skipped.
Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the thirty buttons in a fixed order, Button1 first. The first button whose Visible is
    ''' False is moved and shown, and the method returns at once, so each click reveals at most one
    ''' button. For example, if Button1 to Button3 are visible and Button4 is hidden, a click shows
    ''' Button4, and the next click looks for Button5.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Application.DoEvents below processes pending messages while this handler is still
        ' running. Disabling Button2 first means a second click on it cannot start the handler
        ' again before this one finishes.
        Button2.Enabled = False

        ' Form1 here is the Visual Basic default instance of that form. If Button1 is hidden again
        ' later, the next click reuses it before any higher-numbered slot.
        If Form1.Button1.Visible = False Then
            ' The position is set while the button is still hidden, so it first appears at 35, 45
            ' and never at its old place. Every slot uses the same point, so buttons shown in turn
            ' stack on one another unless moved elsewhere.
            Form1.Button1.Left = 35
            Form1.Button1.Top = 45
            Form1.Button1.Visible = True
            ' Lets Form1 repaint and show the new button before Button2 is enabled again.
            Application.DoEvents()

            ' Each branch enables Button2 itself, because Exit Sub skips the shared enabling line
            ' at the end of the method.
            Button2.Enabled = True
            Exit Sub
        End If

        ' Reached only when Button1 is visible; from here on, each block tests the next number in
        ' the same way.
        If Form1.Button2.Visible = False Then
            Form1.Button2.Left = 35
            Form1.Button2.Top = 45
            Form1.Button2.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button3.Visible = False Then
            Form1.Button3.Left = 35
            Form1.Button3.Top = 45
            Form1.Button3.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button4.Visible = False Then
            Form1.Button4.Left = 35
            Form1.Button4.Top = 45
            Form1.Button4.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button5.Visible = False Then
            Form1.Button5.Left = 35
            Form1.Button5.Top = 45
            Form1.Button5.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button6.Visible = False Then
            Form1.Button6.Left = 35
            Form1.Button6.Top = 45
            Form1.Button6.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button7.Visible = False Then
            Form1.Button7.Left = 35
            Form1.Button7.Top = 45
            Form1.Button7.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button8.Visible = False Then
            Form1.Button8.Left = 35
            Form1.Button8.Top = 45
            Form1.Button8.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button9.Visible = False Then
            Form1.Button9.Left = 35
            Form1.Button9.Top = 45
            Form1.Button9.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button10.Visible = False Then
            Form1.Button10.Left = 35
            Form1.Button10.Top = 45
            Form1.Button10.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If

        ' A button that is visible but covered or moved off-screen still counts as used, because
        ' only Visible is tested.
        If Form1.Button11.Visible = False Then
            Form1.Button11.Left = 35
            Form1.Button11.Top = 45
            Form1.Button11.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button12.Visible = False Then
            Form1.Button12.Left = 35
            Form1.Button12.Top = 45
            Form1.Button12.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button13.Visible = False Then
            Form1.Button13.Left = 35
            Form1.Button13.Top = 45
            Form1.Button13.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button14.Visible = False Then
            Form1.Button14.Left = 35
            Form1.Button14.Top = 45
            Form1.Button14.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button15.Visible = False Then
            Form1.Button15.Left = 35
            Form1.Button15.Top = 45
            Form1.Button15.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button16.Visible = False Then
            Form1.Button16.Left = 35
            Form1.Button16.Top = 45
            Form1.Button16.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button17.Visible = False Then
            Form1.Button17.Left = 35
            Form1.Button17.Top = 45
            Form1.Button17.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button18.Visible = False Then
            Form1.Button18.Left = 35
            Form1.Button18.Top = 45
            Form1.Button18.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button19.Visible = False Then
            Form1.Button19.Left = 35
            Form1.Button19.Top = 45
            Form1.Button19.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If

        If Form1.Button20.Visible = False Then
            Form1.Button20.Left = 35
            Form1.Button20.Top = 45
            Form1.Button20.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button21.Visible = False Then
            Form1.Button21.Left = 35
            Form1.Button21.Top = 45
            Form1.Button21.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button22.Visible = False Then
            Form1.Button22.Left = 35
            Form1.Button22.Top = 45
            Form1.Button22.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button23.Visible = False Then
            Form1.Button23.Left = 35
            Form1.Button23.Top = 45
            Form1.Button23.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button24.Visible = False Then
            Form1.Button24.Left = 35
            Form1.Button24.Top = 45
            Form1.Button24.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If

        If Form1.Button25.Visible = False Then
            Form1.Button25.Left = 35
            Form1.Button25.Top = 45
            Form1.Button25.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button26.Visible = False Then
            Form1.Button26.Left = 35
            Form1.Button26.Top = 45
            Form1.Button26.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button27.Visible = False Then
            Form1.Button27.Left = 35
            Form1.Button27.Top = 45
            Form1.Button27.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button28.Visible = False Then
            Form1.Button28.Left = 35
            Form1.Button28.Top = 45
            Form1.Button28.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        If Form1.Button29.Visible = False Then
            Form1.Button29.Left = 35
            Form1.Button29.Top = 45
            Form1.Button29.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        ' This is the last slot. If Button1 to Button30 are all visible, the scan ends without
        ' showing anything and Button2 is enabled again below, for when a slot is hidden.
        If Form1.Button30.Visible = False Then
            Form1.Button30.Left = 35
            Form1.Button30.Top = 45
            Form1.Button30.Visible = True
            Application.DoEvents()

            Button2.Enabled = True
            Exit Sub
        End If
        ' Reached only when all thirty buttons are visible. No button is shown, but Button2 must
        ' still be enabled so later clicks can scan again.
        Button2.Enabled = True


    End Sub

    ''' <summary>
    ''' Shows the first hidden check box of Form1, CheckBox1 to CheckBox30, at 35, 45, one per click,
    ''' as Button2_Click does for buttons.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        ' Disabled for the same reason as Button2, because the Application.DoEvents call in the
        ' loop can process another click.
        CheckBox2.Enabled = False
        ' The loop counter gives the same Form1.CheckBox1 to Form1.CheckBox30 order as the button
        ' scan, lowest number first.
        For i As Integer = 1 To 30
            ' The name is built from the counter, so i = 7 looks up "CheckBox7". The string key
            ' searches only Form1's own Controls collection. Each check box must therefore be a
            ' direct child of Form1 and keep this name pattern.
            Dim slot As Control = Form1.Controls("CheckBox" & i)
            ' The first hidden check box found wins, and higher numbers are not examined on this
            ' click.
            If slot.Visible = False Then
                slot.Left = 35
                slot.Top = 45
                slot.Visible = True
                ' Repaints Form1 so the new check box appears before the loop ends and CheckBox2
                ' is enabled again.
                Application.DoEvents()
                ' Leaving the loop limits each click to one check box. If none is hidden, the loop
                ' runs all thirty numbers and nothing changes.
                Exit For
            End If
        Next
        ' Runs on both paths, whether a check box was shown or none was hidden. This is why the
        ' loop needs no enabling step of its own inside it.
        CheckBox2.Enabled = True
    End Sub
End Class
