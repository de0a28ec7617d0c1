''' <summary>
''' Lets the user change the Width and Height of one control on Form1. The control is found by
''' comparing the text of Form1.CurrntCntrl with the Name of each visible control in Form1.Controls.
''' On load the dialog fills two visible boxes and two hidden boxes with that control's size and
''' centers itself over Form1. The hidden boxes are never written again, so they keep the size from
''' when the dialog opened. The plus and minus pictures step the size by one pixel, and pressing
''' Return in a box applies the number typed there. Every change to a box's text passes through a
''' character filter that, on a letter or a listed symbol, shows a message and puts back the hidden
''' box's value.
''' </summary>
Public Class reesizer

    Public myCaller As Form1

    ''' <summary>
    ''' Each width button looks the control up again by scanning the direct children of Form1's
    ''' default instance. A control placed inside a panel or other container is not in that
    ''' collection and is never found, and with no match the click does nothing. Width is stepped
    ''' from the control's current value, not from the box, so a number typed into the box but not
    ''' yet applied with Return is overwritten by the next click.
    ''' </summary>
    Private Sub wdthplusPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wdthplusPicture.Click


        For Each MControl In Form1.Controls
            ' And does not short-circuit, so Name is read even on hidden controls. A hidden
            ' control with the matching name is passed over, and if several visible controls share
            ' the name, each is resized in turn.
            If MControl.visible = True And MControl.name.ToString = Form1.CurrntCntrl.Text Then

                ' MControl is typed Object, so Width is reached by late binding at run time. A
                ' misspelled member here fails only when the click runs, not at compile time.
                MControl.width = MControl.width + 1
                ' The box takes the control's new Width, so the two always agree, whatever the
                ' box held before.
                Dim x As Integer = MControl.width
                ' Assigning the Integer to Text turns it into its decimal string and raises
                ' wdthBox_TextChanged, which finds only digits and leaves the text alone. The
                ' hidden width box is not updated, so a later rejected keystroke restores the
                ' width from when the dialog opened, not this new one.
                wdthBox.Text = x

            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs once, before the dialog is first shown. All of its work sits inside the match test.
    ''' When no visible control on Form1 has the current name, the boxes keep their designer text
    ''' and the dialog stays at its default position.
    ''' </summary>
    Private Sub reesizer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        For Each MControl In Form1.Controls
            If MControl.visible = True And MControl.name.ToString = Form1.CurrntCntrl.Text Then

                ' Setting the boxes raises their TextChanged handlers. The digits of a size
                ' contain none of the filtered characters, so no reset is attempted before the
                ' hidden boxes below are filled.
                hghtBox.Text = MControl.height.ToString
                wdthBox.Text = MControl.width.ToString
                ' The dialog is centered over Form1 from its Location and size. "/" gives a Double,
                ' and assigning it to the Integer property rounds to even. With Form1 at 0 and 800
                ' wide and the dialog 241 wide, 400 - 120.5 = 279.5, stored as 280.
                Me.Left = Form1.Left + Form1.Width / 2 - Me.Width / 2
                ' Same centering on the vertical axis: with Form1 at Top 100 and 600 high and the
                ' dialog 150 high, 100 + 300 - 75 = 325.
                Me.Top = Form1.Top + Form1.Height / 2 - Me.Height / 2

                ' These hidden copies are what both TextChanged filters write back on a rejected
                ' character. They are set only here, so they hold the size from the moment the
                ' dialog loaded, however often the buttons or Return change the control
                ' afterwards.
                hidnheightbox.Text = MControl.height.ToString
                hidnwidthbox.Text = MControl.width.ToString
            End If
        Next

    End Sub

    ''' <summary>
    ''' Mirrors the plus button with a step of minus one from the control's current Width. The box's
    ''' text plays no part in the new value, so a control 100 wide becomes 99 even if the box was
    ''' showing 70.
    ''' </summary>
    Private Sub wdthminusPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wdthminusPicture.Click


        For Each MControl In Form1.Controls
            If MControl.visible = True And MControl.name.ToString = Form1.CurrntCntrl.Text Then

                MControl.width = MControl.width - 1

                ' As with the plus button, the box takes the control's new Width, which never goes
                ' below 0.
                Dim x As Integer = MControl.width
                wdthBox.Text = x

            End If
        Next

    End Sub

    ''' <summary>
    ''' Like the width buttons, the control is found by scanning Form1's direct children for a
    ''' visible one whose Name equals CurrntCntrl's text. With no match the click changes nothing,
    ''' not even the box.
    ''' </summary>
    Private Sub hghtplusPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hghtplusPicture.Click


        For Each MControl In Form1.Controls
            If MControl.visible = True And MControl.name.ToString = Form1.CurrntCntrl.Text Then
                ' Unlike the width buttons, height is read from the box and written to the
                ' control, so the box decides. With the control at 50 and the box showing 40, one
                ' click leaves both at 41. An empty or non-numeric box steps from the control's
                ' own Height instead.
                Dim x As Integer = If(IsNumeric(hghtBox.Text), hghtBox.Text, MControl.height)
                ' The box text was converted to Integer above with rounding to the nearest whole
                ' number, halves going to even. So a box showing 12.5 is read as 12 and this click
                ' makes it 13. The box is reread for every match, so if two visible controls
                ' shared the name, the second would end one higher than the first.
                x = x + 1
                ' Writing the box first raises hghtBox_TextChanged with plain digits, which the
                ' filter passes. The hidden height box keeps its load-time value.
                hghtBox.Text = x
                ' The control receives the same x the box now shows, so after the click both agree
                ' until the user types again.
                MControl.height = x

            End If
        Next

    End Sub

    ''' <summary>
    ''' Steps the height down by one from the same start value as the plus button. That is the box's
    ''' number when it holds one, otherwise the control's own Height.
    ''' </summary>
    Private Sub hghtminusPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hghtminusPicture.Click


        For Each MControl In Form1.Controls
            If MControl.visible = True And MControl.name.ToString = Form1.CurrntCntrl.Text Then
                ' With the box showing 30 and the control at 35, one click sets both to 29. Text
                ' such as "7.5" is read as 8, giving 7.
                Dim x As Integer = If(IsNumeric(hghtBox.Text), hghtBox.Text, MControl.height)
                x = x - 1
                ' When x reaches -1 the text "-1" trips the filter's "-" check. A message appears
                ' and the box is put back to the load-time height, while the next line still
                ' assigns -1 to the control.
                hghtBox.Text = x
                MControl.height = x

            End If
        Next

    End Sub

    ''' <summary>
    ''' KeyDown fires before the pressed key's character reaches the box, so the text read here is
    ''' the value before this key. On Return that is the whole typed number. Text that passed the
    ''' filter but is not a number, such as a lone ".", is skipped whichever key was pressed.
    ''' </summary>
    Private Sub wdthBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles wdthBox.KeyDown

        ' Empty or non-numeric text leaves the control as it is instead of reaching the conversion
        ' below.
        If Not IsNumeric(wdthBox.Text) Then Exit Sub

        ' The conversion runs before the key test, so it happens on every keystroke that reaches
        ' this handler while the box holds a number. Text like "120.6" becomes 121, and a number
        ' outside the Integer range throws here whichever key was pressed.
        Dim y As Integer = wdthBox.Text
        ' Only Return applies the value. For any other key the control is untouched and the box
        ' simply keeps what the user types.
        If e.KeyCode = Keys.Return Then
            For Each MControl In Form1.Controls
                If MControl.visible = True And MControl.name.ToString = Form1.CurrntCntrl.Text Then

                    ' Writes the box's number straight to Width, so the control follows the box
                    ' even if the plus or minus buttons were used since. The hidden width box
                    ' still holds its load-time value.
                    MControl.width = y

                End If
            Next
            ' DoEvents lets queued window messages, such as the repaint of the resized control,
            ' run before the handler returns.
            Application.DoEvents()

        End If

    End Sub

    ''' <summary>
    ''' Same rules as the width box: the text as it was before this key is converted on every key
    ''' and applied only on Return. An empty or non-numeric box is skipped.
    ''' </summary>
    Private Sub hghtBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hghtBox.KeyDown
        ' Same guard as the width box: empty or non-numeric text returns before the Integer
        ' conversion below.
        If Not IsNumeric(hghtBox.Text) Then Exit Sub

        ' As for width, halves round to even, so "48.5" converts to 48 and "49.5" to 50. An
        ' out-of-range number throws here on any key.
        Dim y As Integer = hghtBox.Text
        If e.KeyCode = Keys.Return Then
            ' Every visible direct child of Form1 with the current name gets the height. A control
            ' inside a container on Form1 is not reached.
            For Each MControl In Form1.Controls
                If MControl.visible = True And MControl.name.ToString = Form1.CurrntCntrl.Text Then

                    MControl.height = y

                End If
            Next
            ' Lets pending paint and other messages for the resized control run before the handler
            ' returns.
            Application.DoEvents()

        End If

    End Sub

    ''' <summary>
    ''' Runs after every change of the width box's text, whether typed, pasted or set by code. Each
    ''' test asks InStr, which returns the 1-based position of a character or 0 when it is absent,
    ''' whether one listed character occurs anywhere in the text. On a hit it shows a message and
    ''' replaces the whole text with the hidden width box's load-time value, not just the offending
    ''' character. Digits, ".", spaces and characters outside the list are never rejected, which is
    ''' why the KeyDown handler still needs its IsNumeric check.
    ''' </summary>
    Private Sub wdthBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wdthBox.TextChanged
        ' Assigning Text inside this handler raises TextChanged again before the assignment
        ' returns. The nested run sees the restored digits, finds nothing and exits, and this run
        ' then keeps testing the restored text. So pasting "12ab" over a box loaded with 50 gives
        ' one message and leaves "50", because the "b" test already sees "50".
        If InStr(1, wdthBox.Text, "a") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "b") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "c") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "d") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "e") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "f") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "g") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "h") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "i") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "j") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "k") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "l") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "m") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "n") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "o") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "p") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "q") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "r") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "s") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "t") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "u") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "v") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "w") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "x") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "y") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "z") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        ' Uppercase letters get tests of their own, so a letter is rejected in either case however
        ' InStr compares case.
        If InStr(1, wdthBox.Text, "A") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "B") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "C") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "D") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "E") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "F") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "G") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "H") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "I") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "J") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "K") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "L") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "M") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "N") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "O") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "P") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "Q") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "R") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "S") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "T") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "U") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "V") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "W") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "X") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "Y") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "Z") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        ' From here the tests cover punctuation and symbols. "." is not among them, so decimal
        ' text can reach the KeyDown conversion, where it is rounded to a whole number.
        If InStr(1, wdthBox.Text, ",") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "/") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "<") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, ">") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "?") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, ";") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        ' Inside a string literal the apostrophe is an ordinary character and does not start a
        ' comment.
        If InStr(1, wdthBox.Text, "'") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, ":") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "[") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "]") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "\") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "{") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "}") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "|") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "`") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "~") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "!") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "@") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "#") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "$") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "%") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "^") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "&") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "*") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "(") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, ")") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        ' Rejecting "-" and, further down, "+" means no signed number can be typed. Typing "-" in
        ' front of "80" shows the message and brings back the width from when the dialog opened.
        If InStr(1, wdthBox.Text, "-") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "_") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "=") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        If InStr(1, wdthBox.Text, "+") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
        ' The doubled quote inside the literal stands for a single " character.
        If InStr(1, wdthBox.Text, """") <> 0 Then
            MsgBox("You entered a invalid character")
            wdthBox.Text = hidnwidthbox.Text
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the width box, restoring from the hidden height box instead. A rejected
    ''' character anywhere, such as "1,200" pasted in, replaces the whole text with the height from
    ''' when the dialog loaded.
    ''' </summary>
    Private Sub hghtBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hghtBox.TextChanged
        ' As in the width filter, the reset re-enters this handler once. The nested run passes the
        ' restored digits, so one bad paste shows one message.
        If InStr(1, hghtBox.Text, "a") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "b") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "c") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "d") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "e") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "f") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "g") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "h") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "i") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "j") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "k") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "l") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "m") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "n") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "o") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "p") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "q") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "r") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "s") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "t") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "u") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "v") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "w") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "x") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "y") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "z") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        ' Uppercase letters are tested separately from the lowercase ones above, so rejection does
        ' not depend on how InStr compares case.
        If InStr(1, hghtBox.Text, "A") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "B") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "C") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "D") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "E") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "F") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "G") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "H") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "I") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "J") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "K") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "L") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "M") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "N") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "O") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "P") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "Q") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "R") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "S") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "T") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "U") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "V") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "W") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "X") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "Y") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "Z") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        ' The comma is rejected, so numbers written with a thousands separator cannot be typed
        ' into the height box.
        If InStr(1, hghtBox.Text, ",") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "/") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "<") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, ">") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "?") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, ";") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "'") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, ":") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "[") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "]") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        ' The backslash needs no escaping in a VB string literal, so this tests for a single "\"
        ' character.
        If InStr(1, hghtBox.Text, "\") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "{") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "}") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "|") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "`") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "~") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "!") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "@") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "#") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "$") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "%") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "^") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "&") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "*") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "(") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, ")") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        ' Besides a typed minus sign, this test also fires when hghtminusPicture_Click writes "-1"
        ' after stepping down from 0. It restores the load-time height to the box while that click
        ' still gives the control -1.
        If InStr(1, hghtBox.Text, "-") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "_") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "=") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        If InStr(1, hghtBox.Text, "+") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
        ' As in the width filter, the doubled quote is one " character, and it is the last
        ' character tested.
        If InStr(1, hghtBox.Text, """") <> 0 Then
            MsgBox("You entered a invalid character")
            hghtBox.Text = hidnheightbox.Text
        End If
    End Sub
End Class
