Imports System.Drawing

''' <summary>
''' Selecting an element on the canvas, and the dialogs that its menu opens.
''' </summary>
Public Class CanvasTests
    ''' <summary>Starts the program, places a button from the palette and selects it.</summary>
    Private Shared Function StartWithSelectedButton() As Form1
        ' Button2 on the palette puts Button1 on the canvas. It is moved to 60,70 before the
        ' click, so the selection reports a known position that the tests below start from.
        Dim canvas = Start()
        Forms.tools.Button2.PerformClick()
        canvas.Button1.Left = 60
        canvas.Button1.Top = 70
        Click(canvas.Button1)
        Return canvas
    End Function

    <Fact>
    Public Sub ClickingAnElementSelectsIt()
        Run(Sub()
                Dim canvas = StartWithSelectedButton()
                ' Selecting fills three canvas boxes as text: the element's name, then its Left
                ' and Top, here the 60 and 70 set by StartWithSelectedButton.
                Assert.Equal({"Button1", "60", "70"}, {canvas.CurrntCntrl.Text, canvas.xposBox.Text, canvas.yposBox.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub XYAdjustNudgesAndPlacesTheSelectedElement()
        Run(Sub()
                Dim canvas = StartWithSelectedButton()
                ' XY Adjust opens finadjst with the canvas as myCaller, and the dialog moves the
                ' selected element through that reference.
                canvas.XYAdjustMenuItem.PerformClick()
                Dim adjust = Opened(Of finadjst)()
                Assert.Same(canvas, adjust.myCaller)
                ' Each up arrow adds one pixel on its axis, so 60,70 becomes 61,71.
                Click(adjust.XupPicture) : Click(adjust.YupPicture)
                Assert.Equal(New Point(61, 71), canvas.Button1.Location)
                ' Each down arrow takes one pixel away. Two X steps and one Y step turn 61,71 into
                ' 59,70, and the canvas position boxes follow the element.
                Click(adjust.XdownPicture) : Click(adjust.XdownPicture) : Click(adjust.YdownPicture)
                Assert.Equal(New Point(59, 70), canvas.Button1.Location)
                Assert.Equal({"59", "70"}, {canvas.xposBox.Text, canvas.yposBox.Text})
                ' A typed value does nothing until Enter is pressed; then Left takes it and the
                ' canvas box shows 120 too.
                adjust.XposBox.Text = "120"
                Raise(adjust.XposBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal(120, canvas.Button1.Left)
                Assert.Equal("120", canvas.xposBox.Text)
                ' The OK answer is queued before the bad text is typed, since the
                ' invalid-character message comes from the text change itself, with no key
                ' pressed.
                AnswerMessage("OK")
                adjust.YposBox.Text = "7q"
                Pump()
                Assert.Equal({"You entered a invalid character"}, Messages)
                ' After the message the box falls back to the last good Y value, 70.
                Assert.Equal("70", adjust.YposBox.Text)
                ' A lone dot followed by a key other than Enter raises no message; the single
                ' message counted at the end shows this.
                adjust.XposBox.Text = "."
                Raise(adjust.XposBox, "OnKeyDown", New KeyEventArgs(Keys.A))
                ' Both boxes are set to 0 with Enter, so the arrows below start from the origin.
                For Each box In {adjust.XposBox, adjust.YposBox}
                    box.Text = "0"
                    Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Next
                ' Two down steps per axis from 0,0 give -2,-2, so nothing stops the element at
                ' zero.
                Click(adjust.XdownPicture) : Click(adjust.YdownPicture) : Click(adjust.XdownPicture) : Click(adjust.YdownPicture)
                Assert.Equal(New Point(-2, -2), canvas.Button1.Location)
                ' Over the whole test, only the message for 7q was shown.
                Assert.Single(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResizeStepsAndSetsTheSelectedElementsSize()
        Run(Sub()
                Dim canvas = StartWithSelectedButton()
                ' The size is set before Resize opens, so the dialog's boxes read 80 and 30 from
                ' the element when it opens.
                canvas.Button1.Size = New Size(80, 30)
                canvas.ResizeMenuItem.PerformClick()
                Dim resize = Opened(Of reesizer)()
                Assert.Equal({"80", "30"}, {resize.wdthBox.Text, resize.hghtBox.Text})
                ' Plus adds one pixel to its side, so 80,30 becomes 81,31. Two minus clicks on
                ' each side then give 79,29.
                Click(resize.wdthplusPicture) : Click(resize.hghtplusPicture)
                Assert.Equal(New Size(81, 31), canvas.Button1.Size)
                Click(resize.wdthminusPicture) : Click(resize.wdthminusPicture) : Click(resize.hghtminusPicture) : Click(resize.hghtminusPicture)
                Assert.Equal(New Size(79, 29), canvas.Button1.Size)
                ' Return applies a typed size one box at a time: the width 150 first, then the
                ' height 40.
                resize.wdthBox.Text = "150"
                Raise(resize.wdthBox, "OnKeyDown", New KeyEventArgs(Keys.Return))
                resize.hghtBox.Text = "40"
                Raise(resize.hghtBox, "OnKeyDown", New KeyEventArgs(Keys.Return))
                Assert.Equal(New Size(150, 40), canvas.Button1.Size)
                ' A dot followed by a key other than Return is not applied, and both boxes are
                ' then left empty.
                For Each box In {resize.wdthBox, resize.hghtBox}
                    box.Text = "."
                    Raise(box, "OnKeyDown", New KeyEventArgs(Keys.A))
                    box.Text = ""
                Next
                ' With empty boxes, plus still steps from the element's real size, 150,40 to
                ' 151,41, and writes the new numbers back into both boxes.
                Click(resize.wdthplusPicture) : Click(resize.hghtplusPicture)
                Assert.Equal(New Size(151, 41), canvas.Button1.Size)
                Assert.Equal({"151", "41"}, {resize.wdthBox.Text, resize.hghtBox.Text})
                ' In the same way, minus on an empty width box takes 151 down to 150 and refills
                ' the box with 150.
                resize.wdthBox.Text = ""
                Click(resize.wdthminusPicture)
                Assert.Equal({"150", "150"}, {CStr(canvas.Button1.Width), resize.wdthBox.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub ButtonAttributesSetFontColoursAndCaption()
        Run(Sub()
                Dim canvas = StartWithSelectedButton()
                ' The attributes dialog lists the canvas's button by name in ComboBox1 and keeps
                ' the canvas as myCaller.
                canvas.ButtonAttributesMenuItem.PerformClick()
                Dim attributes = Opened(Of bttnattrbs)()
                Assert.Same(canvas, attributes.myCaller)
                Assert.Equal({"Button1"}, attributes.ComboBox1.Items.Cast(Of String)())
                ' With nothing chosen in ComboBox1, the font button only warns. The OK answer is
                ' queued first because the warning is modal.
                AnswerMessage("OK")
                attributes.fntslctButton.PerformClick()
                Assert.Equal({"No button selected"}, Messages)

                ' Once Button1 is chosen, the font button copies the rich text box's text and its
                ' 14-point font onto the button and writes temp/Button1bc.log.
                attributes.ComboBox1.SelectedIndex = 0
                attributes.RichTextBox1.Text = "Order now"
                attributes.RichTextBox1.SelectAll()
                attributes.RichTextBox1.SelectionFont = New Font("Serif", 14)
                AnswerDialog("OK")
                attributes.fntslctButton.PerformClick()
                Assert.Equal("Order now", canvas.Button1.Text)
                Assert.Equal(14, CInt(canvas.Button1.Font.Size))
                Assert.True(File.Exists(StartupFile("temp", "Button1bc.log")))

                ' The button's font is set to 20 points first, so the check below can see that the
                ' font dialog's answer replaced it.
                canvas.Button1.Font = New Font("Serif", 20)
                AnswerDialog("OK")
                attributes.FontToolStripMenuItem1.PerformClick()
                Assert.True(Answered)
                Assert.NotEqual(20, CInt(canvas.Button1.Font.Size))
                ' An accepted back-colour dialog writes the log, and a cancelled one leaves its
                ' contents as they were.
                AnswerDialog("OK")
                attributes.BckColorMenuItem.PerformClick()
                Dim backColour = File.ReadAllText(StartupFile("temp", "Button1bc.log"))
                AnswerDialog("Cancel")
                attributes.BckColorMenuItem.PerformClick()
                Assert.Equal(backColour, File.ReadAllText(StartupFile("temp", "Button1bc.log")))

                ' bckcolrButton takes its colour from ColorDialog1, so presetting that to red and
                ' answering OK makes the button red.
                attributes.ColorDialog1.Color = Color.Red
                AnswerDialog("OK")
                attributes.bckcolrButton.PerformClick()
                Assert.True(Answered)
                Assert.Equal(Color.Red.ToArgb(), canvas.Button1.BackColor.ToArgb())

                ' Cancelling the font-colour dialog leaves the green selection colour in the rich
                ' text box untouched.
                attributes.RichTextBox1.SelectAll()
                attributes.RichTextBox1.SelectionColor = Color.Green
                AnswerDialog("Cancel")
                attributes.fntcolrButton.PerformClick()
                Assert.Equal(Color.Green.ToArgb(), attributes.RichTextBox1.SelectionColor.ToArgb())
                ' This handler answers only the dialog form: it puts Blue into ColorDialog2's
                ' custom colours while the dialog is open, then presses OK.
                attributes.ColorDialog2.Color = Color.Blue
                Answer(Function(f)
                           If f.GetType().Name <> "DialogForm" Then Return False
                           attributes.ColorDialog2.CustomColors = {ColorTranslator.ToWin32(Color.Blue)}
                           Return PressButton(f, "OK")
                       End Function)
                attributes.fntcolrButton.PerformClick()
                Assert.True(Answered)
                ' The button's fore colour becomes blue, and mnbtnfnt.log holds one line: Blue as
                ' a Win32 colour. ToWin32 puts red in the low byte and blue in the third, so the
                ' line is 255 shifted left by 16, which is 16711680.
                Assert.Equal(Color.Blue.ToArgb(), canvas.Button1.ForeColor.ToArgb())
                Assert.Equal({CStr(ColorTranslator.ToWin32(Color.Blue))}, File.ReadAllLines(StartupFile("mnbtnfnt.log")))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddSoundWritesItsSettingsAndShowsAPlaceholder()
        ' The sound file exists before the program starts, so the browse dialog can be answered
        ' with a real path.
        Dim sound = MadeFile("chime.wav")
        File.WriteAllText(sound, "sound")
        Run(Sub()
                Dim canvas = Start()
                canvas.AddSoundMenuItem.PerformClick()
                Dim player = Opened(Of sondplyer)()
                ' The file answer is queued first, then Browse picks that file.
                AnswerFile(sound)
                player.brwseButton.PerformClick()
                Pump()
                ' The first sound shows soundPictureBox1 at 5,25 and writes four logs, named after
                ' the placeholder plus lp, as, vs and loc. The loc log starts with the sound's
                ' path, and the sound count becomes 1.
                Assert.True(canvas.soundPictureBox1.Visible)
                Assert.Equal(New Point(5, 25), canvas.soundPictureBox1.Location)
                For Each suffix In {"lp", "as", "vs", "loc"}
                    Assert.True(File.Exists(StartupFile("soundPictureBox1" & suffix & ".log")), suffix)
                Next
                Assert.Equal(sound, File.ReadAllLines(StartupFile("soundPictureBox1loc.log"))(0))
                Assert.Equal("1", canvas.cntsoundsBox.Text)

                ' A placeholder hidden again gets the files of the next sound.
                For Each name In {"bell.wav", "gong.wav"}
                    ' bell.wav arrives while soundPictureBox1 is visible, so it goes to
                    ' soundPictureBox2. gong.wav arrives after soundPictureBox1 is hidden, so it
                    ' takes that placeholder over and overwrites its loc log.
                    If name = "gong.wav" Then canvas.soundPictureBox1.Visible = False
                    Dim another = MadeFile(name)
                    File.WriteAllText(another, name)
                    canvas.AddSoundMenuItem.PerformClick()
                    AnswerFile(another)
                    Opened(Of sondplyer)().brwseButton.PerformClick()
                    Pump()
                Next
                Assert.True(canvas.soundPictureBox1.Visible)
                Assert.Equal({MadeFile("gong.wav"), MadeFile("bell.wav")}, {File.ReadAllLines(StartupFile("soundPictureBox1loc.log"))(0), File.ReadAllLines(StartupFile("soundPictureBox2loc.log"))(0)})
            End Sub)
    End Sub

    <Fact>
    Public Sub MetaTagGeneratorKeepsDescriptionAndTags()
        Run(Sub()
                Dim canvas = Start()
                canvas.MetaTagMenuItem.PerformClick()
                Dim tags = Opened(Of GenTag)()
                ' Each AnswerMessage covers one message, in order: the empty description, the
                ' forbidden quote, then the success notice.
                AnswerMessage("OK")
                tags.genButton.PerformClick()
                AnswerMessage("OK")
                ' Typing a double quote triggers the warning, and the quotes are stripped as the
                ' text changes, which leaves A shop page.
                tags.TextBox1.Text = "A ""shop"" page"
                Pump()
                Assert.Equal("A shop page", tags.TextBox1.Text)
                tags.TextBox2.Text = "shop, shoes"
                AnswerMessage("OK")
                ' A successful generate closes the dialog. Reopening it shows the description and
                ' tags from the last run.
                tags.genButton.PerformClick()
                Assert.Equal({"Description field is empty", "Not allowed  - "" -", "Meta Description and MetaTags generated sucessfully!"}, Messages)
                Assert.True(tags.IsDisposed)
                canvas.MetaTagMenuItem.PerformClick()
                Dim reopened = Opened(Of GenTag)()
                Assert.Equal({"A shop page", "shop, shoes"}, {reopened.TextBox1.Text, reopened.TextBox2.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub AWrongKeyCountsATryAndUnlocksNothing()
        Run(Sub()
                Dim canvas = Start()
                canvas.KeyEntryMenuItem.PerformClick()
                Dim key = Opened(Of kyentr)()
                ' A wrong key counts one try, leaves the time box at 0 and keeps Button1 enabled,
                ' so a single miss locks nothing. Button2 then closes the dialog.
                key.TextBox1.Text = "not the key"
                key.Button1.PerformClick()
                Pump(60)
                Assert.Equal("1", key.counttries.Text)
                Assert.Equal("0", key.txtTime.Text)
                Assert.True(key.Button1.Enabled)
                key.Button2.PerformClick()
                Assert.True(key.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditTextReplacesTheSelectedTextBlock()
        Run(Sub()
                Dim canvas = Start()
                ' Add Text on the palette opens the editor. Saving it places a RichTextBox1 on the
                ' canvas for the next step to select.
                Click(Forms.tools.addtextLabel)
                Dim first = Opened(Of EdtTxt)()
                first.RichTextBox1.Text = "Old words"
                first.ExitAndSaveToolStripMenuItem.PerformClick()
                Pump()
                ' Clicking the placed text selects it, so Edit Text opens the editor with
                ' RichTextBox1 named in ActvCntrolBox, and its save replaces that block's text.
                Click(canvas.RichTextBox1)
                canvas.EditTextMenuItem.PerformClick()
                Dim editor = Opened(Of EdtTxt)()
                Assert.Equal("RichTextBox1", editor.ActvCntrolBox.Text)
                editor.RichTextBox1.Text = "New words"
                editor.ExitAndSaveToolStripMenuItem.PerformClick()
                Pump()
                Assert.Equal("New words", canvas.RichTextBox1.Text.Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub EditTextOnAButtonSetsItsCaptionAndColours()
        Run(Sub()
                ' With a button selected, the editor's save does five things: it sets the caption
                ' from the text, the fore colour from the selection's colour and the back colour
                ' from the editor box's own back colour, then writes temp/Button1.log and closes
                ' the editor.
                Dim canvas = StartWithSelectedButton()
                canvas.EditTextMenuItem.PerformClick()
                Dim editor = Opened(Of EdtTxt)()
                editor.RichTextBox1.Text = "Buy"
                editor.RichTextBox1.SelectAll()
                editor.RichTextBox1.SelectionColor = Color.Green
                editor.RichTextBox1.BackColor = Color.Yellow
                editor.ExitAndSaveToolStripMenuItem.PerformClick()
                Pump()
                Assert.Equal("Buy", canvas.Button1.Text)
                Assert.Equal(Color.Green.ToArgb(), canvas.Button1.ForeColor.ToArgb())
                Assert.Equal(Color.Yellow.ToArgb(), canvas.Button1.BackColor.ToArgb())
                Assert.True(File.Exists(StartupFile("temp", "Button1.log")))
                Assert.True(editor.IsDisposed)
            End Sub)
    End Sub
End Class
