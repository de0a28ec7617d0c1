' Moves one visible control on the main form, the one whose Name equals Form1.CurrntCntrl.Text, by
' one pixel per click or to a coordinate typed and confirmed with Enter. Form1.xposBox and
' Form1.yposBox hold the shared position: every nudge reads its start value from them and writes
' the result back, and Enter writes the typed value there too. The hidden boxes hidnxpos and
' hidnypos keep the value last seeded by Load or applied with Enter, and the TextChanged handlers
' put it back whenever a listed character appears. Load runs first, copying Form1's values into
' all four boxes and centering the dialog over Form1.
Imports VBVersion

Public Class finadjst
    Public myCaller As Form1


    ''' <summary>
    ''' Nudges the selected element one pixel right. The start value is read from Form1.xposBox
    ''' rather than this dialog's box, so a change made on Form1 since the last step is picked up.
    ''' hidnxpos is not touched here, so a later rejected keystroke restores the value from Load or
    ''' the last Enter, not the nudged one.
    ''' </summary>
    Private Sub XupPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles XupPicture.Click
        ' Assigning the text raises XposBox_TextChanged; if Form1's value holds a listed
        ' character, the box is reset to hidnxpos before it is read back below, and the step
        ' proceeds from that value.
        XposBox.Text = Form1.xposBox.Text
        ' DoEvents processes pending window messages, so repaints and other queued handlers can
        ' run at this point before the step continues.
        Application.DoEvents()
        ' The implicit String-to-Integer conversion parses the text as a number and rounds to
        ' even, e.g. "7.5" gives 8 and "6.5" gives 6. This handler needs the box to hold a number;
        ' text that is not numeric makes the conversion throw.
        Dim xposi As Integer = XposBox.Text
        Application.DoEvents()
        ' Example: a box showing 40 yields 41, and the element's Left becomes 41.
        xposi = xposi + 1
        Application.DoEvents()
        ' Writing the Integer back turns it into plain digits, which pass every check in
        ' XposBox_TextChanged, and it shows the rounded value, so "7.5" becomes 8 after one click.
        XposBox.Text = xposi
        ' ctrl is untyped, so visible, name and left are resolved at run time by late binding.
        ' Only direct children of Form1 are enumerated; a control placed inside a panel or group
        ' box is not reached.
        For Each ctrl In Form1.Controls
            ' Hidden controls are skipped even when the name matches. Every visible match is
            ' moved, and when none matches nothing moves, but Form1.xposBox is still updated
            ' below.
            If ctrl.visible = True And ctrl.name.ToString = Form1.CurrntCntrl.Text Then
                ' Left is measured from the left edge of Form1's client area.
                ctrl.left = xposi
            End If
        Next
        Application.DoEvents()
        ' Form1.xposBox holds the position between steps; the next nudge starts from this text.
        Form1.xposBox.Text = xposi.ToString
    End Sub

    ''' <summary>
    ''' Mirror of the X increment, subtracting one pixel. Form1's box is read again on every click,
    ''' so steps in either direction accumulate there.
    ''' </summary>
    Private Sub XdownPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles XdownPicture.Click
        XposBox.Text = Form1.xposBox.Text
        Application.DoEvents()
        Dim xposi As Integer = XposBox.Text
        Application.DoEvents()
        ' Example: 0 becomes -1, which places the element one pixel left of Form1's client-area
        ' edge.
        xposi = xposi - 1
        Application.DoEvents()
        ' A leading "-" passes the check in XposBox_TextChanged, so "-1" stays in this box too.
        XposBox.Text = xposi
        For Each ctrl In Form1.Controls
            If ctrl.visible = True And ctrl.name.ToString = Form1.CurrntCntrl.Text Then
                ctrl.left = xposi
            End If
        Next
        Application.DoEvents()
        Form1.xposBox.Text = xposi.ToString
    End Sub

    ''' <summary>
    ''' Y counterpart of the X increment: reads Form1.yposBox, adds one and sets Top; hidnypos keeps
    ''' its old value.
    ''' </summary>
    Private Sub YupPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles YupPicture.Click
        YposBox.Text = Form1.yposBox.Text
        Application.DoEvents()
        Dim yposi As Integer = YposBox.Text
        Application.DoEvents()
        yposi = yposi + 1
        Application.DoEvents()
        YposBox.Text = yposi
        For Each ctrl In Form1.Controls
            If ctrl.visible = True And ctrl.name.ToString = Form1.CurrntCntrl.Text Then
                ' Top grows downward, so this increment moves the element one pixel lower on
                ' screen; 100 becomes 101.
                ctrl.top = yposi
            End If
        Next
        Application.DoEvents()
        Form1.yposBox.Text = yposi.ToString
    End Sub

    ''' <summary>
    ''' Subtracts one from Top, moving the element one pixel up, e.g. 100 becomes 99.
    ''' </summary>
    Private Sub YdownPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles YdownPicture.Click
        YposBox.Text = Form1.yposBox.Text
        Application.DoEvents()
        Dim yposi As Integer = YposBox.Text
        Application.DoEvents()
        yposi = yposi - 1
        Application.DoEvents()
        ' A leading "-" passes the check in YposBox_TextChanged, so a negative value stays here.
        YposBox.Text = yposi
        For Each ctrl In Form1.Controls
            If ctrl.visible = True And ctrl.name.ToString = Form1.CurrntCntrl.Text Then
                ctrl.top = yposi
            End If
        Next
        Application.DoEvents()
        Form1.yposBox.Text = yposi.ToString
    End Sub

    ''' <summary>
    ''' Applies a typed Y on Enter. The value goes to the element, Form1.yposBox and hidnypos, so a
    ''' later rejected character restores the value last applied.
    ''' </summary>
    Private Sub YposBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles YposBox.KeyDown
        ' Guards the conversion below, which would throw on text that is not a number, such as an
        ' empty box or a lone ".".
        If Not IsNumeric(YposBox.Text) Then Exit Sub
        ' This runs on every key once the text is numeric, not just on Enter. The conversion
        ' rounds to even, so "12.5" gives 12 and "13.5" gives 14.
        Dim poxi As Integer = YposBox.Text
        ' KeyDown fires before the pressed key's character reaches the box, so on Enter the value
        ' is the text typed so far, and on other keys the guard and conversion see the text
        ' without the new character.
        If e.KeyCode = Keys.Enter Then
            For Each ctrl In Form1.Controls
                If ctrl.visible = True And ctrl.name.ToString = Form1.CurrntCntrl.Text Then
                    ctrl.top = poxi
                End If
            Next
            ' Updating Form1's box makes the next nudge start from the typed value, and hidnypos
            ' makes a later rejected character restore it.
            Form1.yposBox.Text = poxi
            ' hidnypos gets the Integer text, so after entering "12.5" it holds "12" while this
            ' box still shows "12.5".
            hidnypos.Text = poxi
            ' Processes pending messages, including the repaint of the moved element, before the
            ' handler returns.
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' X counterpart of YposBox_KeyDown, with the same guard and the same conversion on every key.
    ''' hidnxpos likewise takes the applied value.
    ''' </summary>
    Private Sub XposBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles XposBox.KeyDown
        If Not IsNumeric(XposBox.Text) Then Exit Sub
        ' Same rounding as the Y box: "-3.5" gives -4 and "2.5" gives 2.
        Dim poxi As Integer = XposBox.Text
        ' Only Enter applies the value; any other key ends the handler right after the conversion.
        If e.KeyCode = Keys.Enter Then
            For Each ctrl In Form1.Controls
                If ctrl.visible = True And ctrl.name.ToString = Form1.CurrntCntrl.Text Then
                    ctrl.left = poxi
                End If
            Next
            ' Updating Form1's box makes the next nudge start from the typed value, and hidnxpos
            ' makes a later rejected character restore it.
            Form1.xposBox.Text = poxi
            hidnxpos.Text = poxi
            Application.DoEvents()
        End If

    End Sub

    ''' <summary>
    ''' Seeds the visible and hidden boxes from Form1 and centers the dialog, but only from inside
    ''' the loop: when no visible control on Form1 matches Form1.CurrntCntrl.Text, the boxes keep
    ''' their designer text and the dialog keeps its position.
    ''' </summary>
    Private Sub fineadjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Same search as the nudge handlers; with several visible matches the same values are
        ' written once per match.
        For Each ctrl In Form1.Controls
            If ctrl.visible = True And ctrl.name.ToString = Form1.CurrntCntrl.Text Then
                ' Each of these assignments raises the matching TextChanged check. The visible
                ' boxes are filled before the hidden ones, so a rejection at this point restores
                ' whatever the hidden box held before.
                XposBox.Text = Form1.xposBox.Text
                YposBox.Text = Form1.yposBox.Text
                ' The hidden boxes start at the loaded position, so a rejected character typed
                ' before any Enter restores it.
                hidnxpos.Text = Form1.xposBox.Text
                hidnypos.Text = Form1.yposBox.Text
                ' Centers over Form1 from its Location and size. The / operator gives a Double
                ' that is rounded to even on assignment: Form1 at 0 with Width 801 and Me.Width
                ' 210 give 400.5 - 105 = 295.5, stored as 296.
                Me.Left = Form1.Left + Form1.Width / 2 - Me.Width / 2
                ' Same rounding for the vertical center: Form1.Top 10, Height 600 and Me.Height
                ' 151 give 10 + 300 - 75.5 = 234.5, stored as 234.
                Me.Top = Form1.Top + Form1.Height / 2 - Me.Height / 2
            End If
        Next
        ' Puts the window in its normal state, neither minimized nor maximized.
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Rejects ASCII letters and the listed punctuation, including "+" and a "-" after the first
    ''' character, so only a leading "-" marks a negative Y. Digits, ".", spaces and any character
    ''' not listed pass unchecked. Every check
    ''' scans the whole text, so a pasted value is caught wherever the character sits.
    ''' </summary>
    Private Sub YposBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YposBox.TextChanged
        ' InStr returns the 1-based position of the character, or 0 when it is absent, and any
        ' nonzero position counts as True. Each check reads the box afresh, so it sees the text as
        ' left by the checks before it.
        If InStr(1, YposBox.Text, "a") Then
            ' The message appears while the rejected text is still in the box; the reset happens
            ' only after it is dismissed.
            MsgBox("You entered a invalid character")
            ' Setting Text raises this handler again for the restored value. As long as hidnypos
            ' holds none of the listed characters, the nested run finds nothing, and this run then
            ' continues its remaining checks on that same restored text, so one bad character
            ' gives one message.
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "b") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "c") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "d") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' Refusing "e" and "E" keeps exponent forms such as "1e3" out of the box, which IsNumeric
        ' in YposBox_KeyDown would otherwise accept.
        If InStr(1, YposBox.Text, "e") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "f") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "g") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "h") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "i") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "j") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "k") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "l") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "m") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "n") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "o") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "p") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "q") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "r") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "s") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "t") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "u") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "v") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "w") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "x") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "y") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "z") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' InStr compares case-sensitively under the default binary comparison, which is why
        ' capitals need checks of their own.
        If InStr(1, YposBox.Text, "A") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "B") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "C") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "D") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "E") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "F") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "G") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "H") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "I") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "J") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "K") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "L") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "M") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "N") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "O") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "P") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "Q") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "R") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "S") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "T") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "U") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "V") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "W") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "X") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "Y") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "Z") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' The comma and the punctuation below are refused as well, so a grouped value such as
        ' "1,000" cannot be entered.
        If InStr(1, YposBox.Text, ",") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "/") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "<") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, ">") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "?") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, ";") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "'") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, ":") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "[") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "]") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' VB string literals give the backslash no escape meaning, so this is a single backslash.
        If InStr(1, YposBox.Text, "\") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "{") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "}") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "|") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "`") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "~") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "!") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "@") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "#") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "$") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "%") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "^") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' Refusing "&" keeps out hex forms such as "&H1F", which IsNumeric would accept.
        If InStr(1, YposBox.Text, "&") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "*") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "(") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, ")") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' Starting the search at position 2 skips the first character: "-5" returns 0 and passes,
        ' while "5-" returns 2 and "--5" returns 2, and both are refused.
        If InStr(2, YposBox.Text, "-") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "_") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        If InStr(1, YposBox.Text, "=") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' "+5" is refused even though IsNumeric would accept it, so the only sign a value can
        ' carry is a leading minus.
        If InStr(1, YposBox.Text, "+") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
        ' Four quote marks form a one-character string holding the double quote.
        If InStr(1, YposBox.Text, """") Then
            MsgBox("You entered a invalid character")
            YposBox.Text = hidnypos.Text
        End If
    End Sub

    ''' <summary>
    ''' X counterpart of YposBox_TextChanged with the same list of refused characters and the same
    ''' position-2 rule for "-"; every match puts back hidnxpos, the value from Load or the last
    ''' Enter in this box, not one set by the X nudge clicks.
    ''' </summary>
    Private Sub XposBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XposBox.TextChanged
        ' Same InStr test as the Y handler; the restore re-raises this handler, and the checks
        ' below then run on the restored text.
        If InStr(1, XposBox.Text, "a") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "b") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "c") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "d") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "e") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "f") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "g") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "h") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "i") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "j") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "k") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "l") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "m") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "n") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "o") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "p") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "q") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "r") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "s") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "t") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "u") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "v") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "w") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "x") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "y") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "z") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        ' Capitals get their own checks here too, as the comparison is case-sensitive.
        If InStr(1, XposBox.Text, "A") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "B") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "C") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "D") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "E") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "F") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "G") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "H") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "I") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "J") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "K") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "L") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "M") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "N") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "O") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "P") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "Q") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "R") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "S") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "T") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "U") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "V") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "W") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "X") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "Y") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "Z") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        ' A comma is refused, so "1,5" cannot be typed as a decimal; only "." separates the
        ' fraction.
        If InStr(1, XposBox.Text, ",") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "/") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "<") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, ">") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "?") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, ";") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "'") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, ":") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "[") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "]") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        ' A single backslash, as string literals have no escapes.
        If InStr(1, XposBox.Text, "\") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "{") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "}") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "|") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "`") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "~") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "!") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "@") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "#") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "$") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "%") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "^") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "&") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "*") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "(") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, ")") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        ' Example: "10-" makes InStr return 3 and is refused, while "-10" returns 0 and stays.
        If InStr(2, XposBox.Text, "-") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "_") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        If InStr(1, XposBox.Text, "=") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        ' A leading "+" is refused along with any other "+", so a positive X is plain digits.
        If InStr(1, XposBox.Text, "+") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
        ' After this last check digits, ".", spaces and characters not listed can remain, so text
        ' such as "1.2.3" stays in the box; the IsNumeric guard in XposBox_KeyDown then ignores
        ' Enter until it is corrected.
        If InStr(1, XposBox.Text, """") Then
            MsgBox("You entered a invalid character")
            XposBox.Text = hidnxpos.Text
        End If
    End Sub
End Class
