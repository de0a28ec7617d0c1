' Toggles bold-free style flags (strikeout, underline, italic) on the editor's selected text,
' opens clicked links, and hands the whole document over to a richlink form for hyperlink editing.
' Each toggle handler reads the selection font's FontStyle as text, looks it up in a fixed table
' of combinations, and builds a new Font from the selection font with one flag flipped. Any
' combination not in the table goes through an Xor branch, and only that path goes on to refresh
' the CrntFntMenu caption. The hyperlink handler copies the full document through the clipboard
' into a new richlink form, passes along the selection and list contents, then closes this form.
' The mouse-down handler keeps slctnstrtTextBox in step with the caret, and the hyperlink handler
' forwards that text.
Imports System.Windows.Forms
Imports System
Imports System.Security.Permissions
Imports System.Diagnostics


Partial Public Class EdtTxt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flips FontStyle.Strikeout on the selection and keeps the other flags. Style.ToString lists
    ''' the set flag names in value order (Bold, Italic, Underline, Strikeout), joined by ", ". For
    ''' example, Bold plus Underline reads "Bold, Underline" and becomes Bold Or Underline Or
    ''' Strikeout. Strings the table does not list, such as "Underline, Strikeout", fall to the Xor
    ''' branch.
    ''' </summary>
    Private Sub StrikeoutTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StrikeoutTextToolStripMenuItem.Click
        ' SelectionFont is Nothing when the selection mixes fonts, and then no style is changed.
        If RichTextBox1.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox1.SelectionFont
            ' The comparisons are exact, case-sensitive string matches, so the spelling and order
            ' must match what ToString produces.
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                ' The New Font(prototype, style) overload keeps the family and size of the
                ' selection font and replaces only its style.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            Else
                ' Any other combination has the same flag flipped, the rest kept.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Xor FontStyle.Strikeout)
            End If
            ' Lets pending window messages run, so the box redraws with the new font before the
            ' caption is read.
            Application.DoEvents()
        End If
        ' Every listed branch exits early, so the menu text is refreshed here only for the other
        ' combinations.
        If RichTextBox1.SelectionFont IsNot Nothing Then
            ' Font.ToString describes the font's name, size and other properties, and that
            ' description becomes the menu caption.
            CrntFntMenu.Text = RichTextBox1.SelectionFont.ToString
        End If
    End Sub

    ''' <summary>
    ''' Flips FontStyle.Underline in the same table-then-Xor way as the strikeout handler. For
    ''' example, "Strikeout" becomes Underline Or Strikeout, and "Underline" becomes Regular.
    ''' </summary>
    Private Sub UnderlineTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnderlineTextToolStripMenuItem.Click
        If RichTextBox1.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox1.SelectionFont
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold Or FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline Or FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            Else
                ' Any other combination has the same flag flipped, the rest kept.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Xor FontStyle.Underline)
            End If
            Application.DoEvents()
        End If
        ' As in the strikeout handler, the caption is refreshed only after the Xor branch, because
        ' every table entry exits first.
        If RichTextBox1.SelectionFont IsNot Nothing Then
            CrntFntMenu.Text = RichTextBox1.SelectionFont.ToString
        End If
    End Sub

    ''' <summary>
    ''' Flips FontStyle.Italic. The table has no entry for "Bold, Strikeout", so that style reaches
    ''' the Xor branch: Bold(1) Or Strikeout(8) = 9, and 9 Xor Italic(2) = 11, which is Bold, Italic
    ''' and Strikeout.
    ''' </summary>
    Private Sub ItalicToolMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalicToolMenuItem.Click
        If RichTextBox1.SelectionFont IsNot Nothing Then
            Dim currentFont As System.Drawing.Font = RichTextBox1.SelectionFont
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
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
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Strikeout)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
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
            Application.DoEvents()
        End If
        If RichTextBox1.SelectionFont IsNot Nothing Then
            CrntFntMenu.Text = RichTextBox1.SelectionFont.ToString
        End If
    End Sub


    Private Sub RichTextBox1_ContextMenuChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Has work to do only when RtbLinkBox exists. It finds the caret's line, cuts that line's text
    ''' out of RichTextBox1, and reads the line with the same index from RtbLinkBox. That index must
    ''' exist in RtbLinkBox.Lines.
    ''' </summary>
    Private Sub RichTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If RtbLinkBox Is Nothing Then
        Else
            Dim currentline As Integer
            Dim thisline As String
            Dim linkline As String
            Dim textline As String
            ' The line index is zero-based and is also used to index both Lines arrays.
            currentline = RichTextBox1.GetLineFromCharIndex(RichTextBox1.SelectionStart)
            If RichTextBox1.GetFirstCharIndexFromLine(currentline + 1) = -1 Then
                thisline = RichTextBox1.Text.Substring(RichTextBox1.GetFirstCharIndexOfCurrentLine)
            Else
                thisline = RichTextBox1.Text.Substring(RichTextBox1.GetFirstCharIndexOfCurrentLine, RichTextBox1.GetFirstCharIndexFromLine(currentline + 1) - RichTextBox1.GetFirstCharIndexOfCurrentLine - 1)
            End If
            ' RtbLinkBox is read as a parallel box, with one line for each line of the editor.
            linkline = RtbLinkBox.Lines(currentline)
            textline = RichTextBox1.Lines(currentline).ToString
            Dim pos As Integer = 0
            Dim pos2 As Integer
            pos2 = Len(linkline)
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' e.LinkText is the text of the clicked link. For "Help#readme.txt" the split gives two parts,
    ''' Math.Min(1, 1) selects index 1, and "readme.txt" is passed to the shell. For plain
    ''' "readme.txt" there is one part, and Math.Min(1, 0) selects index 0.
    ''' </summary>
    Private Sub RichTextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs)
        Dim s As String = e.LinkText
        Dim sArr() As String
        sArr = s.Split("#"c)
        ' The part after the first '#' is started as the target, and any text after a second '#' is
        ' dropped. Text without a '#' is started as it is.
        Process.Start(sArr(Math.Min(1, sArr.Length - 1)))
    End Sub

    ''' <summary>
    ''' Sends the current document and selection details to a new richlink form. With no selection,
    ''' it shows a message and stops.
    ''' </summary>
    Private Sub HyperlinkTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HyperlinkTextToolStripMenuItem.Click
        Dim currenttext As String
        currenttext = RichTextBox1.SelectedText
        RichTextBox1.SelectionColor = Drawing.Color.Blue
        If currenttext = "" Then
            MsgBox("No text selected. Drag mouse over text to select it.")
            Exit Sub
        Else
            Clipboard.Clear() 'for compatibility with Word.
            Dim thisLine As Integer = 0
            Dim nextline As String

            ' Extracts the caret's line text with the same -1 and line-break arithmetic as the
            ' KeyDown handler.
            thisLine = RichTextBox1.GetLineFromCharIndex(RichTextBox1.SelectionStart)
            If RichTextBox1.GetFirstCharIndexFromLine(thisLine + 1) = -1 Then
                nextline = RichTextBox1.Text.Substring(RichTextBox1.GetFirstCharIndexOfCurrentLine)
            Else
                nextline = RichTextBox1.Text.Substring(RichTextBox1.GetFirstCharIndexOfCurrentLine, RichTextBox1.GetFirstCharIndexFromLine(thisLine + 1) - RichTextBox1.GetFirstCharIndexOfCurrentLine - 1)
            End If
            ' The selection start and length are saved before SelectAll, because SelectAll
            ' replaces both.
            Dim LinkSelectStart As Integer = RichTextBox1.SelectionStart
            Dim Pos As Integer = RichTextBox1.SelectionLength

            ' Selecting everything makes Copy place the whole document on the clipboard, not just
            ' the chosen text.
            RichTextBox1.SelectAll()

            RichTextBox1.Copy()
            ' Pending messages are pumped before the clipboard is read back.
            Application.DoEvents()
            Dim data As IDataObject = Clipboard.GetDataObject()
            Dim frm As New richlink
            ' The form is shown before its fields are filled. Integer values go into Text
            ' properties through Visual Basic's implicit conversion to String.
            frm.Show()
            frm.startposBox.Text = LinkSelectStart
            frm.selLengthBox.Text = Pos
            frm.slctnstrtTextBox.Text = slctnstrtTextBox.Text
            frm.activcntrolBox.Text = ActvCntrolBox.Text
            frm.RichTextBox1.Width = RichTextBox1.Width
            frm.RichTextBox1.Height = RichTextBox1.Height
            frm.HyperlinkText.Text = currenttext
            ' Both richlink boxes receive the same clipboard contents, so each starts with a full
            ' copy of the document. Each paste depends on text data being on the clipboard.
            If data.GetDataPresent(DataFormats.Text) Then
                frm.RichTextBox1.Paste()
            End If

            If data.GetDataPresent(DataFormats.Text) Then
                frm.RichTextBox2.Paste()
            End If

            Application.DoEvents()

            Dim ctr As Integer

            Dim it As Object
            Dim it2 As Object
            Dim it3 As Object
            Dim num As Integer
            Application.DoEvents()

            ctr = 0

            ' The three loops add the same item objects, in order, to the list boxes of the same
            ' names on richlink.
            For Each it In ListBox1.Items
                num = frm.ListBox1.Items.Add(it)
                num.ToString()
                ctr += 1
            Next
            Application.DoEvents()

            ctr = 0

            For Each it2 In ListBox2.Items
                num = frm.ListBox2.Items.Add(it2)
                num.ToString()
                ctr += 1
            Next
            ctr = 0
            For Each it3 In hyperListBox.Items
                num = frm.hyperListBox.Items.Add(it3)
                num.ToString()
                ctr += 1
            Next
            ' This form closes only after everything has been handed to the richlink form.
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' Records the caret position as text in slctnstrtTextBox. The hyperlink handler then copies it
    ''' to the richlink form.
    ''' </summary>
    Private Sub RichTextBox1_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim selstart As Integer
        selstart = RichTextBox1.SelectionStart
        slctnstrtTextBox.Text = selstart.ToString
    End Sub

    Private Sub RichTextBox1_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
