' Edit-menu handlers for the form's RichTextBox1. They colour the selected text using a dialog
' seeded from a file of saved colours, paste, undo, redo, select and deselect, and turn bold,
' italic or all styling on or off for the selection. For colour, the file's numbers become the
' ColorDialog's custom colours, the chosen colour is applied to the selection, and a colour that
' is not a known colour is re-encoded as a blue-green-red integer, put in colrNmbrBox and followed
' by a call to writethecolortofile. Each style handler reads the selection's FontStyle as text,
' picks the new style from a fixed list of combinations, and replaces the selection font with a
' copy in that style. A matched branch exits at once, so CrntFntMenu shows the font only after a
' fall-through.
Imports System.IO.File
Partial Public Class EdtTxt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user recolour the highlighted text, offering the numbers saved in "color
    ''' choices.txt" beside the executable as the dialog's custom colours.
    ''' </summary>
    Private Sub FontColorMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontColorMenuItem3.Click
        Dim choicesPath As String = Application.StartupPath & "\color choices.txt"
        Application.DoEvents()
        ' The file must exist under the startup folder, or the StreamReader constructor throws
        ' before the selection is even checked.
        Dim myfile As New System.IO.StreamReader(choicesPath)
        Dim strng1 As String = ""
        Dim cntr As Integer = 0
        ' The reader is opened before this check, so an empty selection closes it before leaving;
        ' the colons join the three statements into the single-line If.
        If RichTextBox1.SelectedText.Length = 0 Then MsgBox("Text not highlighted.") : myfile.Close() : Exit Sub
        Dim dlg As New ColorDialog
        ' Starts empty; with an empty file the loop never runs and CustomColors is never assigned,
        ' so the dialog keeps its own defaults.
        Dim mycustomcolors() As Integer = {}
        Do Until myfile.EndOfStream
            ' CInt throws on a line that is not a number, a blank line included, and the handler
            ' stops there.
            Dim val As Integer = CInt(myfile.ReadLine())
            ' Each saved colour joins the ones read before it.
            ReDim Preserve mycustomcolors(cntr)
            mycustomcolors(cntr) = val
            ' The whole array is assigned on each pass, so once the loop ends the dialog holds
            ' every value read, in file order.
            dlg.CustomColors = mycustomcolors
            cntr += 1
        Loop
        ' Cancelling closes the reader and leaves the selection's colour as it was.
        If dlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then myfile.Close() : Exit Sub
        ' This close covers the OK path; the cancel path closed the reader on the line above.
        myfile.Close()
        Dim captre As System.Drawing.Color = dlg.Color
        ' Each Byte channel is held as its decimal text, such as "255"; Hex below converts that
        ' text back to a number.
        Dim red As String = captre.R
        Dim green As String = captre.G
        Dim blue As String = captre.B
        ' PadLeft keeps each channel at two hex digits, so G=10 gives "A" and then "0A"; without
        ' it the composite would be shorter and the channels would slide into the wrong bytes when
        ' parsed.
        red = Hex(red).PadLeft(2, "0"c)
        green = Hex(green).PadLeft(2, "0"c)
        blue = Hex(blue).PadLeft(2, "0"c)
        ' For R=255, G=128, B=64 the composite is 4080FF, which parses to 4227327.
        strng1 = (blue & green & red).ToString 'colro string composite
        ' Blue lands in the high byte and red in the low byte of the parsed value, the order the
        ' dialog's custom colours take it back in.
        Dim dec_dig As Integer = Integer.Parse(strng1, System.Globalization.NumberStyles.HexNumber) 'decimal of hex
        'decimal value of composite hex from rgb
        RichTextBox1.SelectionColor = captre 'color
        ' Only a colour that is not a known named colour gets its number put in colrNmbrBox before
        ' writethecolortofile is called; a known colour still recolours the selection but goes no
        ' further.
        If dlg.Color.IsKnownColor <> True Then
            ' CStr gives the plain decimal form, such as 4227327 for R=255, G=128, B=64.
            colrNmbrBox.Text = CStr(dec_dig)
            Call writethecolortofile()
        End If
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Two menu items share this handler; RichTextBox.Paste inserts the clipboard contents at the
    ''' caret and replaces any selected text.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click, PssteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click, UndoToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub
    Private Sub SelectallMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectallMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub
    Private Sub UndoMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoMenuItem.Click
        RichTextBox1.Undo()
    End Sub
    Private Sub UnselectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnselectAllToolStripMenuItem.Click
        RichTextBox1.DeselectAll()
    End Sub
    ''' <summary>
    ''' Toggles bold on the selection and keeps italic, underline and strikeout as they are, so
    ''' "Bold, Underline" becomes Underline and Underline becomes "Bold, Underline".
    ''' </summary>
    Private Sub BoldMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoldMenuItem.Click
        ' SelectionFont is Nothing when the selection spans more than one font, and then nothing
        ' changes and CrntFntMenu keeps its old text.
        If RichTextBox1.SelectionFont Is Nothing = False Then
            Dim sel_font As Font = RichTextBox1.SelectionFont 'current text font
            ' The strings match FontStyle.ToString, which lists set flags as Bold, Italic,
            ' Underline, Strikeout in that order. A combination with no branch here takes the Else.
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                ' New Font(prototype, style) keeps the current font's family and size and swaps
                ' only the style; Exit Sub then skips DoEvents and the caption update.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Underline)
                Exit Sub
            Else
                ' Any other combination has the same flag flipped, the rest kept.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Xor FontStyle.Bold)
            End If
            ' Only the Else gets here; "Underline, Strikeout", for example, becomes "Bold,
            ' Underline, Strikeout" and then the caption is refreshed.
            Application.DoEvents()
        End If
        ' This is reached only by the Else, and it shows the font's description in the menu.
        If RichTextBox1.SelectionFont Is Nothing = False Then CrntFntMenu.Text = CStr(RichTextBox1.SelectionFont.ToString)
    End Sub
    ''' <summary>
    ''' Toggles italic on the selection as the bold handler toggles bold, leaving the other style
    ''' flags untouched.
    ''' </summary>
    Private Sub ItalicMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If RichTextBox1.SelectionFont Is Nothing = False Then
            Dim sel_font As Font = RichTextBox1.SelectionFont 'current text font
            ' The matching relies on the same FontStyle.ToString order as the bold toggle, and an
            ' unlisted combination takes the Else.
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                ' Bold alone gains italic here, and "Bold, Italic" on the next branch loses it
                ' again, so two calls return the selection to its first style.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                ' Plain text becomes italic here, but a lone Italic has no branch of its own and
                ' reaches the Else, where Italic Xor Italic gives Regular.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Underline)
                Exit Sub
            Else
                ' Any other combination has the same flag flipped, the rest kept.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Xor FontStyle.Italic)
            End If
            ' Reached after the Else, so "Bold, Strikeout", which has no branch, becomes "Bold,
            ' Italic, Strikeout" and then the caption updates.
            Application.DoEvents()
        End If
        ' This is reached only by the Else.
        If RichTextBox1.SelectionFont Is Nothing = False Then CrntFntMenu.Text = CStr(RichTextBox1.SelectionFont.ToString)
    End Sub
    ''' <summary>
    ''' Clears every style flag from the selection: thirteen of the sixteen FontStyle combinations
    ''' have a branch that sets Regular and exits, plain text included, which still gets a fresh
    ''' Regular font.
    ''' </summary>
    Private Sub PlainMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlainMenuItem.Click
        If RichTextBox1.SelectionFont Is Nothing = False Then
            Dim sel_font As Font = RichTextBox1.SelectionFont 'current text font
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            End If
            ' "Underline, Strikeout", "Italic, Underline, Strikeout" and all four flags together
            ' match no branch and there is no Else, so they keep their style and only the caption
            ' below is refreshed.
            Application.DoEvents()
        End If
        ' The caption shows Font.ToString, a bracketed text naming the font's family, size and
        ' other properties.
        If RichTextBox1.SelectionFont Is Nothing = False Then CrntFntMenu.Text = CStr(RichTextBox1.SelectionFont.ToString)
    End Sub
    ''' <summary>
    ''' Gives the plain label the same result as PlainMenuItem_Click, branch for branch, including
    ''' the three combinations it leaves as they are.
    ''' </summary>
    Private Sub plainLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plainLabel.Click
        If RichTextBox1.SelectionFont Is Nothing = False Then
            Dim sel_font As Font = RichTextBox1.SelectionFont 'current text font
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            End If
            ' As in the plain menu handler, a selection reaches here only with one of the three
            ' unlisted combinations, and its style is unchanged.
            Application.DoEvents()
        End If
        If RichTextBox1.SelectionFont Is Nothing = False Then CrntFntMenu.Text = CStr(RichTextBox1.SelectionFont.ToString)
    End Sub
End Class
