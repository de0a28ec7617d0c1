Partial Public Class EdtTxt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the editor's text into the design-window box named in ActvCntrolBox. Empty text only
    ''' shows a message, and a name starting with "Button" only calls savbutton. In both cases the
    ''' dialog stays open. Every other name runs the full save, copy and paste sequence and then
    ''' closes the dialog.
    ''' </summary>
    Private Sub ExitAndSaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitAndSaveToolStripMenuItem.Click

        ' Holds the clipboard data object read after the editor's text is copied onto it, and is
        ' used later to check for text before pasting.
        Dim ClipData As IDataObject

        ' Len returns 0 for both an empty string and Nothing, so neither reaches the save helpers.
        If Len(RichTextBox1.Text) = 0 Then
            ' The message is the only effect on this path. No save helper runs, nothing is copied,
            ' the clipboard keeps what it held and every design-window box is left as it was.
            MsgBox("Nothing to save.")
        ElseIf Microsoft.VisualBasic.Left(ActvCntrolBox.Text, 6) = "Button" Then
            ' Any name whose first six characters are "Button", such as "Button3", comes here.
            ' Left returns the whole string when it is shorter than six characters, so a name like
            ' "Butto" cannot match. None of the colour, text, list or clipboard steps below run
            ' for such a name, so savbutton alone decides what happens to it.
            savbutton()
        Else
            ' After this step the text always ends with a space. Text is never empty here, because
            ' of the check above.
            If Microsoft.VisualBasic.Right(RichTextBox1.Text, 1) <> " " Then
                ' For "Hello" the text becomes "Hello ", while a text already ending in a space is
                ' left alone, so saving twice does not add a second space. The added space is part
                ' of what is later selected, copied and pasted into the design window.
                RichTextBox1.Text = RichTextBox1.Text & " "
            End If

            ' Each save helper is followed by DoEvents, which lets queued window messages such as
            ' repaints run before the next step starts.
            savbckcolor()
            ' The two colour saves run first, before any text, list or clipboard step, and on this
            ' path they always run together, whatever the check box or the lists hold.
            Application.DoEvents()

            savfntcolor()
            Application.DoEvents()


            ' Unchecked and Checked are tested separately, so an Indeterminate check box runs
            ' neither saverichtextbx nor savertbandlinks.
            If linkedCheckBox.CheckState = CheckState.Unchecked Then
                saverichtextbx()
            End If
            Application.DoEvents()

            ' The state is read a second time rather than through Else, and that is what lets
            ' Indeterminate fall through both tests. Turning the pair into If and Else would send
            ' Indeterminate into savertbandlinks.
            If linkedCheckBox.CheckState = CheckState.Checked Then
                ' With Checked, savertbandlinks takes the place of saverichtextbx. The list saves
                ' and savlastrchlinks that follow run exactly as they do for Unchecked.
                savertbandlinks()
            End If
            Application.DoEvents()

            ' Each list is saved only when it holds at least one item. Empty lists are skipped
            ' rather than saved as empty.
            If ListBox1.Items.Count >= 1 Then
                ' ListBox1 and ListBox2 are tested separately, so one list can be saved while the
                ' other is skipped. With three entries in ListBox1 and none in ListBox2, only
                ' savlstbxone is called.
                savlstbxone()
            End If
            Application.DoEvents()

            ' ListBox2 is judged on its own count, not on ListBox1's, so the two lists need not be
            ' the same length for either save to run.
            If ListBox2.Items.Count >= 1 Then
                savlstbxtwo()
            End If
            Application.DoEvents()

            ' Runs every time, whatever the check box and list states are.
            savlastrchlinks()
            ' This is the last save helper to run. Everything after it works on the design window
            ' and the clipboard rather than on saved state.
            Application.DoEvents()

            ' All thirty design-window boxes are made editable before the clear and paste below,
            ' because a read-only rich text box ignores a paste.
            Form1.RichTextBox1.ReadOnly = False
            ' Unlocking happens before any name is compared, so it takes effect even when
            ' ActvCntrolBox names no box in the design window.
            Form1.RichTextBox2.ReadOnly = False
            Form1.RichTextBox3.ReadOnly = False
            Form1.RichTextBox4.ReadOnly = False
            Form1.RichTextBox5.ReadOnly = False
            Form1.RichTextBox6.ReadOnly = False
            Form1.RichTextBox7.ReadOnly = False
            Form1.RichTextBox8.ReadOnly = False
            Form1.RichTextBox9.ReadOnly = False
            Form1.RichTextBox10.ReadOnly = False
            Form1.RichTextBox11.ReadOnly = False
            Form1.RichTextBox12.ReadOnly = False
            Form1.RichTextBox13.ReadOnly = False
            Form1.RichTextBox14.ReadOnly = False
            Form1.RichTextBox15.ReadOnly = False
            Form1.RichTextBox16.ReadOnly = False
            Form1.RichTextBox17.ReadOnly = False
            Form1.RichTextBox18.ReadOnly = False
            Form1.RichTextBox19.ReadOnly = False
            Form1.RichTextBox20.ReadOnly = False
            Form1.RichTextBox21.ReadOnly = False
            Form1.RichTextBox22.ReadOnly = False
            Form1.RichTextBox23.ReadOnly = False
            Form1.RichTextBox24.ReadOnly = False
            Form1.RichTextBox25.ReadOnly = False
            Form1.RichTextBox26.ReadOnly = False
            Form1.RichTextBox27.ReadOnly = False
            Form1.RichTextBox28.ReadOnly = False
            Form1.RichTextBox29.ReadOnly = False
            ' Nothing below sets the other twenty-nine boxes back to read-only, and the target is
            ' relocked only if its paste block runs. After this handler the boxes that were not
            ' filled therefore stay editable, and all thirty stay editable when the name matches
            ' none of them.
            Form1.RichTextBox30.ReadOnly = False

            ' Empties the clipboard before this editor's content is copied onto it. Whatever the
            ' user had on the clipboard is lost from here on.
            Clipboard.Clear()
            ' From here the clipboard carries the content from the editor to the design-window
            ' box. The copy further down must come after this clear, because clearing after the
            ' copy would leave nothing to paste.
            Application.DoEvents()

            ' bring over
            Form1.CurrntCntrl.Text = ActvCntrolBox.Text

            ' Each block matches the full name exactly, so "RichTextBox1" never matches
            ' "RichTextBox10" to "RichTextBox19". A name outside RichTextBox1 to RichTextBox30
            ' copies no size, colour or text, but the clipboard is still cleared and the dialog
            ' still closes.
            If ActvCntrolBox.Text = "RichTextBox1" Then
                ' Width, height and background colour come from this dialog's own RichTextBox1,
                ' not from the design window's box of the same name.
                Form1.RichTextBox1.Width = RichTextBox1.Width
                ' This back colour is the one bckclrMenuItem_Click sets on the editor, so on this
                ' path a colour picked with the back-colour menu reaches the design-window box
                ' through this copy.
                Form1.RichTextBox1.BackColor = RichTextBox1.BackColor
                ' With the editor box at 300 by 120 pixels, the design-window box also becomes 300
                ' by 120, before any text is pasted into it.
                Form1.RichTextBox1.Height = RichTextBox1.Height
            End If

            ' Like the first block, this one and the twenty-eight after it are separate Ifs rather
            ' than an ElseIf chain, so each name is still compared after a match. Because the
            ' names all differ, at most one block changes anything.
            If ActvCntrolBox.Text = "RichTextBox2" Then
                Form1.RichTextBox2.Width = RichTextBox1.Width
                Form1.RichTextBox2.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox2.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox3" Then
                Form1.RichTextBox3.Width = RichTextBox1.Width
                Form1.RichTextBox3.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox3.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox4" Then
                Form1.RichTextBox4.Width = RichTextBox1.Width
                Form1.RichTextBox4.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox4.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox5" Then
                Form1.RichTextBox5.Width = RichTextBox1.Width
                Form1.RichTextBox5.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox5.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox6" Then
                Form1.RichTextBox6.Width = RichTextBox1.Width
                Form1.RichTextBox6.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox6.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox7" Then
                Form1.RichTextBox7.Width = RichTextBox1.Width
                Form1.RichTextBox7.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox7.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox8" Then
                Form1.RichTextBox8.Width = RichTextBox1.Width
                Form1.RichTextBox8.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox8.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox9" Then
                Form1.RichTextBox9.Width = RichTextBox1.Width
                Form1.RichTextBox9.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox9.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox10" Then
                Form1.RichTextBox10.Width = RichTextBox1.Width
                Form1.RichTextBox10.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox10.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox11" Then
                Form1.RichTextBox11.Width = RichTextBox1.Width
                Form1.RichTextBox11.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox11.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox12" Then
                Form1.RichTextBox12.Width = RichTextBox1.Width
                Form1.RichTextBox12.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox12.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox13" Then
                Form1.RichTextBox13.Width = RichTextBox1.Width
                Form1.RichTextBox13.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox13.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox14" Then
                Form1.RichTextBox14.Width = RichTextBox1.Width
                Form1.RichTextBox14.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox14.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox15" Then
                Form1.RichTextBox15.Width = RichTextBox1.Width
                Form1.RichTextBox15.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox15.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox16" Then
                Form1.RichTextBox16.Width = RichTextBox1.Width
                Form1.RichTextBox16.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox16.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox17" Then
                Form1.RichTextBox17.Width = RichTextBox1.Width
                Form1.RichTextBox17.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox17.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox18" Then
                Form1.RichTextBox18.Width = RichTextBox1.Width
                Form1.RichTextBox18.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox18.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox19" Then
                Form1.RichTextBox19.Width = RichTextBox1.Width
                Form1.RichTextBox19.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox19.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox20" Then
                Form1.RichTextBox20.Width = RichTextBox1.Width
                Form1.RichTextBox20.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox20.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox21" Then
                Form1.RichTextBox21.Width = RichTextBox1.Width
                Form1.RichTextBox21.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox21.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox22" Then
                Form1.RichTextBox22.Width = RichTextBox1.Width
                Form1.RichTextBox22.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox22.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox23" Then
                Form1.RichTextBox23.Width = RichTextBox1.Width
                Form1.RichTextBox23.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox23.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox24" Then
                Form1.RichTextBox24.Width = RichTextBox1.Width
                Form1.RichTextBox24.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox24.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox25" Then
                Form1.RichTextBox25.Width = RichTextBox1.Width
                Form1.RichTextBox25.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox25.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox26" Then
                Form1.RichTextBox26.Width = RichTextBox1.Width
                Form1.RichTextBox26.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox26.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox27" Then
                Form1.RichTextBox27.Width = RichTextBox1.Width
                Form1.RichTextBox27.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox27.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox28" Then
                Form1.RichTextBox28.Width = RichTextBox1.Width
                Form1.RichTextBox28.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox28.Height = RichTextBox1.Height
            End If

            If ActvCntrolBox.Text = "RichTextBox29" Then
                Form1.RichTextBox29.Width = RichTextBox1.Width
                Form1.RichTextBox29.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox29.Height = RichTextBox1.Height
            End If

            ' Each of the thirty names appears in four groups in this handler: unlock, size and
            ' colour, clear, and paste. A name missing from any one group would skip that step for
            ' its box.
            If ActvCntrolBox.Text = "RichTextBox30" Then
                Form1.RichTextBox30.Width = RichTextBox1.Width
                Form1.RichTextBox30.BackColor = RichTextBox1.BackColor
                Form1.RichTextBox30.Height = RichTextBox1.Height
            End If

            ' So far only the target box's size and colour have changed. Its old text stays in
            ' place until the clear group further down.
            Application.DoEvents()
            ' Copy only takes the current selection, so everything is selected first. Without
            ' this, only the part the user last selected would be carried over.
            RichTextBox1.SelectAll()
            Application.DoEvents()
            ' The copy places the formatted content on the clipboard, so colours and fonts reach
            ' the target box along with the plain text.
            RichTextBox1.Copy()
            Application.DoEvents()
            ' ClipData is read once, right after the copy, and every paste test below asks this
            ' same object. Paste itself reads the live clipboard, not ClipData, so the test and
            ' the pasted data agree only while nothing else writes to the clipboard in between.
            ' Nothing in this handler does so before the paste group.
            ClipData = Clipboard.GetDataObject

            ' The target box is emptied before the paste. Paste inserts at the caret, so without
            ' this the new text would be added to the old text instead of replacing it.
            If ActvCntrolBox.Text = "RichTextBox1" Then
                ' Clear removes the text and its formatting from the target box. After the paste
                ' the box therefore holds exactly the editor's content, including the trailing
                ' space added above.
                Form1.RichTextBox1.Clear()
                ' Only the first name's block pauses for messages here. The other twenty-nine rely
                ' on the single DoEvents after the clear group.
                Application.DoEvents()
            End If

            If ActvCntrolBox.Text = "RichTextBox2" Then
                Form1.RichTextBox2.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox3" Then
                Form1.RichTextBox3.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox4" Then
                Form1.RichTextBox4.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox5" Then
                Form1.RichTextBox5.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox6" Then
                Form1.RichTextBox6.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox7" Then
                Form1.RichTextBox7.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox8" Then
                Form1.RichTextBox8.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox9" Then
                Form1.RichTextBox9.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox10" Then
                Form1.RichTextBox10.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox11" Then
                Form1.RichTextBox11.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox12" Then
                Form1.RichTextBox12.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox13" Then
                Form1.RichTextBox13.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox14" Then
                Form1.RichTextBox14.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox15" Then
                Form1.RichTextBox15.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox16" Then
                Form1.RichTextBox16.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox17" Then
                Form1.RichTextBox17.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox18" Then
                Form1.RichTextBox18.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox19" Then
                Form1.RichTextBox19.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox20" Then
                Form1.RichTextBox20.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox21" Then
                Form1.RichTextBox21.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox22" Then
                Form1.RichTextBox22.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox23" Then
                Form1.RichTextBox23.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox24" Then
                Form1.RichTextBox24.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox25" Then
                Form1.RichTextBox25.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox26" Then
                Form1.RichTextBox26.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox27" Then
                Form1.RichTextBox27.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox28" Then
                Form1.RichTextBox28.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox29" Then
                Form1.RichTextBox29.Clear()
            End If

            If ActvCntrolBox.Text = "RichTextBox30" Then
                Form1.RichTextBox30.Clear()
            End If
            ' At this point the target box is empty, unlocked and sized like the editor, which is
            ' the state the paste group below expects.
            Application.DoEvents()


            ' The paste happens only when the data object holds text and the name matches. VB's
            ' And evaluates both sides, so ClipData is always queried, even for boxes that do not
            ' match.
            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox1" Then
                ' Paste inserts at the caret. Because the box was just cleared, the caret is at
                ' its start, so the result is the editor's whole content.
                Form1.RichTextBox1.Paste()
                ' The target box is made visible here, even if it was hidden before.
                Form1.RichTextBox1.Visible = True
                ' Only the box that was just filled is set back to read-only here.
                Form1.RichTextBox1.ReadOnly = True

            End If

            ' When the Text format is absent, none of these blocks runs. The target then stays
            ' cleared, keeps ReadOnly set to False and keeps whatever visibility it had before.
            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox2" Then
                Form1.RichTextBox2.Paste()
                ' Visible is set after the paste, so a box that was hidden before the save appears
                ' already filled rather than empty.
                Form1.RichTextBox2.Visible = True
                Form1.RichTextBox2.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox3" Then
                Form1.RichTextBox3.Paste()
                Form1.RichTextBox3.Visible = True
                Form1.RichTextBox3.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox4" Then
                Form1.RichTextBox4.Paste()
                Form1.RichTextBox4.Visible = True
                Form1.RichTextBox4.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox5" Then
                Form1.RichTextBox5.Paste()
                Form1.RichTextBox5.Visible = True
                Form1.RichTextBox5.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox6" Then
                Form1.RichTextBox6.Paste()
                Form1.RichTextBox6.Visible = True
                Form1.RichTextBox6.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox7" Then
                Form1.RichTextBox7.Paste()
                Form1.RichTextBox7.Visible = True
                Form1.RichTextBox7.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox8" Then
                Form1.RichTextBox8.Paste()
                Form1.RichTextBox8.Visible = True
                Form1.RichTextBox8.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox9" Then
                Form1.RichTextBox9.Paste()
                Form1.RichTextBox9.Visible = True
                Form1.RichTextBox9.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox10" Then
                Form1.RichTextBox10.Paste()
                Form1.RichTextBox10.Visible = True
                Form1.RichTextBox10.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox11" Then
                Form1.RichTextBox11.Paste()
                Form1.RichTextBox11.Visible = True
                Form1.RichTextBox11.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox12" Then
                Form1.RichTextBox12.Paste()
                Form1.RichTextBox12.Visible = True
                Form1.RichTextBox12.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox13" Then
                Form1.RichTextBox13.Paste()
                Form1.RichTextBox13.Visible = True
                Form1.RichTextBox13.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox14" Then
                Form1.RichTextBox14.Paste()
                Form1.RichTextBox14.Visible = True
                Form1.RichTextBox14.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox15" Then
                Form1.RichTextBox15.Paste()
                Form1.RichTextBox15.Visible = True
                Form1.RichTextBox15.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox16" Then
                Form1.RichTextBox16.Paste()
                Form1.RichTextBox16.Visible = True
                Form1.RichTextBox16.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox17" Then
                Form1.RichTextBox17.Paste()
                Form1.RichTextBox17.Visible = True
                Form1.RichTextBox17.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox18" Then
                Form1.RichTextBox18.Paste()
                Form1.RichTextBox18.Visible = True
                Form1.RichTextBox18.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox19" Then
                Form1.RichTextBox19.Paste()
                Form1.RichTextBox19.Visible = True
                Form1.RichTextBox19.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox20" Then
                Form1.RichTextBox20.Paste()
                Form1.RichTextBox20.Visible = True
                Form1.RichTextBox20.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox21" Then
                Form1.RichTextBox21.Paste()
                Form1.RichTextBox21.Visible = True
                Form1.RichTextBox21.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox22" Then
                Form1.RichTextBox22.Paste()
                Form1.RichTextBox22.Visible = True
                Form1.RichTextBox22.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox23" Then
                Form1.RichTextBox23.Paste()
                Form1.RichTextBox23.Visible = True
                Form1.RichTextBox23.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox24" Then
                Form1.RichTextBox24.Paste()
                Form1.RichTextBox24.Visible = True
                Form1.RichTextBox24.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox25" Then
                Form1.RichTextBox25.Paste()
                Form1.RichTextBox25.Visible = True
                Form1.RichTextBox25.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox26" Then
                Form1.RichTextBox26.Paste()
                Form1.RichTextBox26.Visible = True
                Form1.RichTextBox26.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox27" Then
                Form1.RichTextBox27.Paste()
                Form1.RichTextBox27.Visible = True
                Form1.RichTextBox27.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox28" Then
                Form1.RichTextBox28.Paste()
                Form1.RichTextBox28.Visible = True
                Form1.RichTextBox28.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox29" Then
                Form1.RichTextBox29.Paste()
                Form1.RichTextBox29.Visible = True
                Form1.RichTextBox29.ReadOnly = True

            End If

            If ClipData.GetDataPresent(DataFormats.Text) And ActvCntrolBox.Text = "RichTextBox30" Then
                Form1.RichTextBox30.Paste()
                Form1.RichTextBox30.Visible = True
                Form1.RichTextBox30.ReadOnly = True

            End If
            ' The final clear comes after every paste block. Moving it above them would leave
            ' nothing to paste, and each target box would stay empty after its clear.
            Application.DoEvents()

            ' The clipboard is emptied again after the paste, so the copied editor content does
            ' not stay on it.
            Clipboard.Clear()

            ' The dialog closes only on this path. The empty-text and "Button" paths leave it
            ' open.
            Me.Close()

        End If

    End Sub

End Class
