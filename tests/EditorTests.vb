Imports System.Drawing

''' <summary>
''' The text editor, opened by the palette's Add Text: its File, Edit, Format, Link and Help menus,
''' right-click menu, B I U S P labels and rulers.
''' </summary>
Public Class EditorTests
    ''' <summary>
    ''' Every editor test starts the program and opens the editor through Add Text on the palette.
    ''' </summary>
    Private Shared Function OpenEditor() As EdtTxt
        Start()
        Click(Forms.tools.addtextLabel)
        Return Opened(Of EdtTxt)()
    End Function

    ''' <summary>Answers the next save dialog with that file, choosing the file type of that index.</summary>
    Private Shared Sub AnswerSave(ByVal fileName As String, ByVal typeIndex As Integer)
        ' The handler answers only the dialog form. It sets the file type in the form's lowest
        ' combo box, the one with the greatest Top, and the file name is answered next.
        Answer(Function(f)
                   If f.GetType().Name <> "DialogForm" Then Return False
                   AllControls(f).OfType(Of ComboBox)().OrderBy(Function(c) c.Top).Last().SelectedIndex = typeIndex
                   Return True
               End Function)
        AnswerFile(fileName)
    End Sub

    <Fact>
    Public Sub FileOpensAndSavesRtfAndText()
        ' The .rtf file is written by a RichTextBox in its default rich text format, so opening it
        ' exercises rich text loading.
        Dim rtf = MadeFile("letter.rtf")
        Using box As New RichTextBox With {.Text = "Rich letter"} : box.SaveFile(rtf) : End Using
        Dim txt = MadeFile("note.txt")
        File.WriteAllText(txt, "Plain note")
        Run(Sub()
                Dim editor = OpenEditor()
                ' Loaded text is compared after TrimEnd, so a trailing line end does not matter.
                AnswerFile(rtf)
                editor.OpenToolStripMenuItem.PerformClick()
                Assert.Equal("Rich letter", editor.RichTextBox1.Text.TrimEnd())
                AnswerFile(txt)
                editor.OpenToolStripMenuItem.PerformClick()
                Assert.Equal("Plain note", editor.RichTextBox1.Text.TrimEnd())
                ' After a plain text file is opened, extTxtBox holds its full path.
                Assert.Equal(txt, editor.extTxtBox.Text)
                ' A file with an upper-case .TXT extension also opens as plain text.
                Dim upper = MadeFile("MEMO.TXT")
                File.WriteAllText(upper, "Upper note")
                AnswerFile(upper)
                editor.OpenToolStripMenuItem.PerformClick()
                Assert.Equal("Upper note", editor.RichTextBox1.Text.TrimEnd())
                ' note.txt is opened again so that Plain note is the text that both saves below
                ' write.
                AnswerFile(txt)
                editor.OpenToolStripMenuItem.PerformClick()

                Dim savedRtf = MadeFile("saved.rtf"), savedTxt = MadeFile("saved.txt")
                ' File type index 0 saves rich text, which starts with {\rtf, and index 1 saves
                ' only the plain words.
                AnswerSave(savedRtf, 0)
                editor.SaveAsFileToolStripMenuItem.PerformClick()
                AnswerSave(savedTxt, 1)
                editor.SaveAsFileToolStripMenuItem.PerformClick()
                Assert.StartsWith("{\rtf", File.ReadAllText(savedRtf))
                Assert.Equal("Plain note", File.ReadAllText(savedTxt).Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveOverAnOpenedFileAsksToReplaceIt()
        Dim txt = MadeFile("draft.txt")
        File.WriteAllText(txt, "First draft")
        Run(Sub()
                Dim editor = OpenEditor()
                AnswerFile(txt)
                editor.OpenToolStripMenuItem.PerformClick()
                editor.RichTextBox1.Text = "Second draft"
                ' Two answers are queued in order: No to the replace prompt, then OK to the save
                ' cancelled notice. The file therefore keeps First draft.
                AnswerMessage("No")
                AnswerMessage("OK")
                editor.saveMenuItem3.PerformClick()
                Assert.Equal("First draft", File.ReadAllText(txt))
                ' Answering Yes to the same prompt writes the new text. The prompt names the file
                ' without its folder.
                AnswerMessage("Yes")
                editor.saveMenuItem3.PerformClick()
                Assert.Equal("Second draft", File.ReadAllText(txt).Trim())
                Assert.StartsWith("The file: draft.txt already exists.", Messages(0))
                Assert.Equal("save cancelled.", Messages(1))

                ' A cancelled Open keeps the file; Save writes it again even once it is gone.
                AnswerFile(Nothing)
                ' With no file answered, Open is cancelled and draft.txt stays the current file,
                ' so Save recreates it even after it has been deleted.
                editor.OpenToolStripMenuItem.PerformClick()
                File.Delete(txt)
                editor.RichTextBox1.Text = "Third draft"
                editor.saveMenuItem3.PerformClick()
                Assert.Equal("Third draft", File.ReadAllText(txt).Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintWritesTheLinesAndRefusesEmptyText()
        Run(Sub()
                Dim editor = OpenEditor()
                ' Empty text gives only the Nothing to print. message and writes no Print.txt.
                editor.RichTextBox1.Text = ""
                AnswerMessage("OK")
                editor.ToolStripMenuItem1.PerformClick()
                Assert.Equal({"Nothing to print."}, Messages)
                Assert.False(File.Exists(StartupFile("Print.txt")))
                ' Each line of the text becomes one line of Print.txt. The file is deleted
                ' afterwards, so the absence check above still holds on later runs.
                editor.RichTextBox1.Text = "first line" & vbLf & "second line"
                ' Print then hands Print.txt to the system's print verb, which Mono cannot run here.
                Try
                    editor.ToolStripMenuItem1.PerformClick()
                Catch ex As Exception
                End Try
                Assert.Equal({"first line", "second line"}, File.ReadAllLines(StartupFile("Print.txt")))
                File.Delete(StartupFile("Print.txt"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EditCommandsWorkFromTheMenuAndTheRightClickMenu()
        Run(Sub()
                Dim editor = OpenEditor()
                Dim box = editor.RichTextBox1
                ' The same six commands run first from the menu bar and then from the right-click
                ' menu, in this order: select all, copy, paste, cut, delete, unselect.
                For Each commands In {
                    New ToolStripMenuItem() {editor.SelectAllToolStripMenuItem, editor.CopyToolStripMenuItem, editor.PssteToolStripMenuItem, editor.CutToolStripMenuItem, editor.daleteMenuItem2, editor.UnSelectLlToolStripMenuItem},
                    New ToolStripMenuItem() {editor.SelectallMenuItem, editor.CopyMenuItem, editor.PasteToolStripMenuItem, editor.CutMenuItem, editor.DeleteToolStripMenuItem, editor.UnselectAllToolStripMenuItem}}
                    box.Text = "one two"
                    commands(0).PerformClick()
                    Assert.Equal("one two", box.SelectedText)
                    commands(1).PerformClick()
                    ' With the caret at the end, pasting the copied one two gives one twoone two.
                    box.Select(box.TextLength, 0)
                    commands(2).PerformClick()
                    Assert.Equal("one twoone two", box.Text.TrimEnd())
                    ' Cutting the first four characters removes one and its space and leaves them
                    ' on the clipboard. Deleting the next three characters, two, then leaves one
                    ' two.
                    box.Select(0, 4)
                    commands(3).PerformClick()
                    Assert.Equal("twoone two", box.Text.TrimEnd())
                    Assert.Equal("one ", Clipboard.GetText())
                    box.Select(0, 3)
                    commands(4).PerformClick()
                    Assert.Equal("one two", box.Text.TrimEnd())
                    box.Select(0, 3)
                    commands(5).PerformClick()
                    Assert.Equal(0, box.SelectionLength)
                Next
                ' The first pair is the menu bar's two undo items, used as undo and then redo; the
                ' second pair is the right-click menu's undo and redo.
                For Each undoRedo In {New ToolStripMenuItem() {editor.UndoToolStripMenuItem1, editor.UndoToolStripMenuItem}, New ToolStripMenuItem() {editor.UndoMenuItem, editor.RedoToolStripMenuItem}}
                    box.Text = "kept"
                    box.Select(4, 0)
                    box.SelectedText = " added"
                    ' Only a change of text is checked after undo and after redo, not an exact
                    ' result.
                    undoRedo(0).PerformClick()
                    Dim undone = box.Text
                    Assert.NotEqual("kept added", undone.TrimEnd())
                    undoRedo(1).PerformClick()
                    Assert.NotEqual(undone, box.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub StylesComeFromTheFormatMenuAndTheLabels()
        Run(Sub()
                Dim editor = OpenEditor()
                Dim box = editor.RichTextBox1
                box.Text = "styled"
                Dim styles = {FontStyle.Bold, FontStyle.Italic, FontStyle.Underline, FontStyle.Strikeout}
                Dim menus = {editor.BoldMenuItem, editor.ItalicToolMenuItem, editor.UnderlineTextToolStripMenuItem, editor.StrikeoutTextToolStripMenuItem}
                Dim labels As Control() = {editor.BoldLabel, editor.ItlicLabel, editor.UdrlineLabel, editor.strikoutLabel}
                ' Each style is set on a regular selection twice: once by its Format menu item and
                ' once by its label. Plain, from the menu or from its label, returns the selection
                ' to Regular each time.
                For i = 0 To 3
                    box.SelectAll()
                    box.SelectionFont = New Font(box.Font, FontStyle.Regular)
                    menus(i).PerformClick()
                    Assert.Equal(styles(i), box.SelectionFont.Style)
                    editor.PlainMenuItem.PerformClick()
                    Assert.Equal(FontStyle.Regular, box.SelectionFont.Style)
                    Click(labels(i))
                    Assert.Equal(styles(i), box.SelectionFont.Style)
                    Click(editor.plainLabel)
                    Assert.Equal(FontStyle.Regular, box.SelectionFont.Style)
                Next
                ' The menu items toggle a single flag and keep the rest. Strikeout on underline
                ' plus strikeout leaves underline, underline on the same leaves strikeout, and
                ' italic on bold plus strikeout adds italic.
                For Each toggle In {New With {.Item = editor.StrikeoutTextToolStripMenuItem, .Before = FontStyle.Underline Or FontStyle.Strikeout, .After = FontStyle.Underline},
                                    New With {.Item = editor.UnderlineTextToolStripMenuItem, .Before = FontStyle.Underline Or FontStyle.Strikeout, .After = FontStyle.Strikeout},
                                    New With {.Item = editor.ItalicToolMenuItem, .Before = FontStyle.Bold Or FontStyle.Strikeout, .After = FontStyle.Bold Or FontStyle.Italic Or FontStyle.Strikeout}}
                    box.SelectAll()
                    box.SelectionFont = New Font(box.Font, toggle.Before)
                    toggle.Item.PerformClick()
                    Assert.Equal(toggle.After, box.SelectionFont.Style)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub RulersResizeTheEditingArea()
        Run(Sub()
                Dim editor = OpenEditor()
                ' Moving over the horizontal ruler and pressing at x 400 makes the box 383 wide,
                ' 17 less than x. The vertical ruler at y 300 gives a height of 265, 35 less than
                ' y.
                Raise(editor.HorizontalRuleLine1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 400, 5, 0))
                Raise(editor.HorizontalRuleLine1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 400, 5, 0))
                Assert.Equal(383, editor.RichTextBox1.Width)
                Raise(editor.VerticalRuleLine1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 300, 0))
                Raise(editor.VerticalRuleLine1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 300, 0))
                Assert.Equal(265, editor.RichTextBox1.Height)
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensAndExitAsksFirst()
        Run(Sub()
                Dim editor = OpenEditor()
                ' Help opens exactly one zhelp window.
                editor.HelpMenuItem.PerformClick()
                Pump()
                Assert.Single(Application.OpenForms.OfType(Of zhelp)())
                ' Exit asks before closing: No keeps the editor open, and Yes disposes it.
                AnswerMessage("No")
                editor.ExitToolStripMenuItem.PerformClick()
                Assert.Equal({"Do you to close the editor now?"}, Messages)
                Assert.False(editor.IsDisposed)
                AnswerMessage("Yes")
                editor.ExitToolStripMenuItem.PerformClick()
                Assert.True(editor.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub FontsAndColoursApplyToTheText()
        Run(Sub()
                Dim editor = OpenEditor()
                Dim box = editor.RichTextBox1
                ' The font list includes the name of the generic sans-serif family.
                Assert.Contains(FontFamily.GenericSansSerif.Name, editor.FntsComboBox1.Items.Cast(Of String)())
                box.Text = "colourful words"
                ' Each font item opens a font dialog and then a message, so both answers are
                ' queued. The 30-point size is replaced, and the font list selects the new font's
                ' name.
                For Each fontItem In {editor.chngefontMenuitem, editor.FontTypeMenuItem3}
                    box.SelectAll()
                    box.SelectionFont = New Font(FontFamily.GenericSerif, 30)
                    AnswerDialog("OK")
                    AnswerMessage("OK")
                    fontItem.PerformClick()
                    Assert.NotEqual(30, CInt(box.SelectionFont.Size))
                    Assert.Equal(box.SelectionFont.Name, editor.FntsComboBox1.SelectedItem)
                Next

                ' The dialog behind FontColorMenuItem3 sets the selection to black, even though
                ' red was on the selection before.
                box.SelectAll()
                box.SelectionColor = Color.Red
                AnswerDialog("OK")
                editor.FontColorMenuItem3.PerformClick()
                Assert.Equal(Color.Black.ToArgb(), box.SelectionColor.ToArgb())
                ' FntcolorMenuItem takes ColorDialog2's colour on OK; on Cancel the blue stays.
                editor.ColorDialog2.Color = Color.Blue
                AnswerDialog("OK")
                editor.FntcolorMenuItem.PerformClick()
                Assert.Equal(Color.Blue.ToArgb(), box.SelectionColor.ToArgb())
                editor.ColorDialog2.Color = Color.Green
                AnswerDialog("Cancel")
                editor.FntcolorMenuItem.PerformClick()
                Assert.Equal(Color.Blue.ToArgb(), box.SelectionColor.ToArgb())

                ' The back colour comes from ColorDialog1 and is logged one number per line.
                ' Yellow gives 255, 255, 255, 0, which matches alpha, red, green and blue in that
                ' order.
                editor.ColorDialog1.Color = Color.Yellow
                AnswerDialog("OK")
                editor.bckclrMenuItem.PerformClick()
                Assert.True(Answered)
                Assert.Equal(Color.Yellow.ToArgb(), box.BackColor.ToArgb())
                Assert.Equal({"255", "255", "255", "0"}, File.ReadAllText(StartupFile("temp", "RichTextBox1bc.log")).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries))

                ' Checking CheckBox2 writes temp/RichTextBox1spbc.log, and unchecking it deletes
                ' that file.
                editor.CheckBox2.Checked = True
                Assert.True(File.Exists(StartupFile("temp", "RichTextBox1spbc.log")))
                editor.CheckBox2.Checked = False
                Assert.False(File.Exists(StartupFile("temp", "RichTextBox1spbc.log")))
            End Sub)
    End Sub

    ''' <summary>Selects the word in the editor and saves a link on it through the link dialog; returns the editor it reopens.</summary>
    Private Shared Function LinkWord(ByVal editor As EdtTxt, ByVal word As String, ByVal address As String, Optional ByVal newWindow As Boolean = False) As EdtTxt
        ' The word is selected at its first occurrence, and the link dialog shows that selection.
        ' The address and the window choice are then filled in and confirmed.
        editor.RichTextBox1.Select(editor.RichTextBox1.Text.IndexOf(word), word.Length)
        editor.HyperlinkTextToolStripMenuItem.PerformClick()
        Dim link = Opened(Of richlink)()
        Assert.Equal(word, link.HyperlinkText.Text)
        link.PageAddressText.Text = address
        link.nwwndowCheckBox.Checked = newWindow
        link.confirmButton.PerformClick()
        ' Confirming opens the editor again, so callers go on with the returned form.
        Return Opened(Of EdtTxt)()
    End Function

    <Fact>
    Public Sub AHyperlinkIsKeptRestoredAndSaved()
        Run(Sub()
                Dim editor = OpenEditor()
                Dim box = editor.RichTextBox1
                ' Visit is made bold, italic and underlined and our bold, with the rest regular,
                ' so the saved log carries tags for each run.
                box.Text = "Visit our shop today"
                For Each styled In {New With {.Start = 0, .Length = 20, .Style = FontStyle.Regular}, New With {.Start = 0, .Length = 5, .Style = FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline}, New With {.Start = 6, .Length = 3, .Style = FontStyle.Bold}}
                    box.Select(styled.Start, styled.Length)
                    box.SelectionFont = New Font(box.Font, styled.Style)
                Next
                ' With nothing selected, Hyperlink only shows its message.
                box.Select(0, 0)
                AnswerMessage("OK")
                editor.HyperlinkTextToolStripMenuItem.PerformClick()
                Assert.Equal({"No text selected. Drag mouse over text to select it."}, Messages)

                ' Selecting shop with its trailing space still links only the word. The anchor
                ' holds shop, ListBox1 keeps the whole anchor and hyperListBox keeps the word.
                Dim linked = LinkWord(editor, "shop ", "http://example.org/shop")
                Dim anchor = "<a href=""http://example.org/shop"">shop</a>"
                Assert.Equal({anchor}, linked.ListBox1.Items.Cast(Of String)())
                Assert.Equal({"shop"}, linked.hyperListBox.Items.Cast(Of String)())
                Pump(200)
                ' RtbLinkBox shows the text with the anchor in place of the linked word.
                Assert.Contains(anchor, linked.RtbLinkBox.Text)
                ' Exit and Save writes the tagged text to temp/RichTextBox1.log.
                linked.ExitAndSaveToolStripMenuItem.PerformClick()
                Pump()
                ' Each run is tagged from its first character, and each tag is closed, in reverse order.
                ' (Mono's rich text paste moves each style change one character on.)
                Dim saved = File.ReadAllText(StartupFile("temp", "RichTextBox1.log")).TrimEnd()
                For Each part In {"<B><I><U>Visit ", "</U></I></B><B>our ", anchor, "</B><R> today"}
                    Assert.Contains(part, saved)
                Next
                Assert.EndsWith("</B>", saved)
            End Sub)
    End Sub

    <Fact>
    Public Sub ALinkIsCancelledRemovedAndVerified()
        Run(Sub()
                Dim editor = OpenEditor()
                editor.RichTextBox1.Text = "Visit our shop today"
                ' Index 10 falls just after Visit our and its space, so the dialog shows start 10
                ' and length 4, the word shop.
                editor.RichTextBox1.Select(10, 4)
                editor.HyperlinkTextToolStripMenuItem.PerformClick()
                Dim link = Opened(Of richlink)()
                Assert.Equal({"10", "4"}, {link.startposBox.Text, link.selLengthBox.Text})
                ' frgetitButton drops the link. The reopened editor keeps the text and lists no
                ' links.
                link.frgetitButton.PerformClick()
                Dim back = Opened(Of EdtTxt)()
                Assert.Equal("Visit our shop today", back.RichTextBox1.Text.TrimEnd())
                Assert.Empty(back.ListBox1.Items)

                ' Ticking the new-window box adds target=_blank to the anchor.
                Dim linked = LinkWord(back, "shop", "http://example.org/shop", True)
                Pump(200)
                Assert.Contains("<a href=""http://example.org/shop"" target=""_blank"">shop</a>", linked.RtbLinkBox.Text)
                ' Removing the link from the selected word, confirmed with Button1, does three
                ' things: it empties the list, unchecks linkedCheckBox and returns RtbLinkBox to
                ' the plain text.
                linked.RichTextBox1.Select(linked.RichTextBox1.Text.IndexOf("shop"), 4)
                linked.RemoveHyperlinkToolStripMenuItem.PerformClick()
                Opened(Of richlink)().Button1.PerformClick()
                Dim unlinked = Opened(Of EdtTxt)()
                Assert.Empty(unlinked.ListBox1.Items)
                Assert.Equal(CheckState.Unchecked, unlinked.linkedCheckBox.CheckState)
                Assert.Equal("Visit our shop today", unlinked.RtbLinkBox.Text.TrimEnd())

                ' Verify Link shows a single message, the text on how to verify a link.
                AnswerMessage("OK")
                unlinked.VerifyLinkToolStripMenuItem.PerformClick()
                Assert.StartsWith("To verify the word hyperlink", Messages.Single())

                ' Only the whole word is linked, and a linked word since deleted links nothing.
                Dim relinked = LinkWord(unlinked, "shop", "http://example.org/shop")
                ' The text is replaced, so the earlier shop link has no word left. Linking store
                ' with its space then wraps only the whole word, not storeroom, and
                ' lastRichTextBox and RtbLinkBox both show the same page.
                relinked.RichTextBox1.Text = "Visit the storeroom store today"
                Dim stored = LinkWord(relinked, "store ", "http://example.org/store")
                Pump(200)
                Dim page = "Visit the storeroom <a href=""http://example.org/store"">store</a> today"
                Assert.Equal({page, page}, {stored.lastRichTextBox.Text.TrimEnd(), stored.RtbLinkBox.Text.TrimEnd()})
            End Sub)
    End Sub
End Class
