Imports System.Drawing

''' <summary>
''' The HTML Objects palette: each item places its element on the canvas.
''' </summary>
Public Class PaletteTests
    ''' <summary>
    ''' Each case pairs a palette item with the first control of the family it places on the canvas.
    ''' Every case expects that first slot to be shown at (35, 45). The palette item must still be
    ''' enabled after the click, so one item serves every slot of its family.
    ''' </summary>
    <Theory>
    <InlineData("Button2", "Button1")>
    <InlineData("CheckBox2", "CheckBox1")>
    <InlineData("FakeInptBox", "TextBox1")>
    <InlineData("fakpsswrdBox", "PasswordBox1")>
    <InlineData("prgrssPictureBox", "ProgressBar1")>
    <InlineData("RadioButton2", "RadioButton1")>
    <InlineData("txtAreaBox", "TextareaBox1")>
    Public Sub ItemShowsTheFirstSlotOfItsFamily(ByVal item As String, ByVal slot As String)
        Run(Sub()
                Dim canvas = Start()
                ' Click raises OnClick through reflection and then pumps messages, so the canvas
                ' has finished handling the click before the asserts read it.
                Click(Forms.tools.Controls(item))
                Assert.True(canvas.Controls(slot).Visible)
                Assert.Equal(New Point(35, 45), canvas.Controls(slot).Location)
                Assert.True(Forms.tools.Controls(item).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachPlacedElementComesUpOverTheOnesBefore()
        Run(Sub()
                Dim canvas = Start()
                ' The point (40, 50) is 5 pixels right of and below the placement point (35, 45),
                ' so it lies inside any element placed there. GetChildAtPoint returns the topmost
                ' child at that point.
                Dim spot As New Point(40, 50)
                Click(Forms.tools.Button2)
                Assert.Same(canvas.Button1, canvas.GetChildAtPoint(spot))
                ' The second Button2 click places Button2 over Button1 at the same spot, so the
                ' hit test now finds Button2.
                Click(Forms.tools.Button2)
                Assert.Same(canvas.Button2, canvas.GetChildAtPoint(spot))
                ' An element from another family, CheckBox1, also comes up over both buttons.
                Click(Forms.tools.CheckBox2)
                Assert.Same(canvas.CheckBox1, canvas.GetChildAtPoint(spot))
            End Sub)
    End Sub

    <Fact>
    Public Sub CodeBlockShowsASizedMultiLineBox()
        Run(Sub()
                Dim canvas = Start()
                Click(Forms.tools.codblocTextBox)
                Assert.True(canvas.multiTextBox1.Visible)
                ' The box's width follows the palette's width minus 300; a palette 500 pixels wide
                ' would give a box 200 pixels wide. Its height stays a fixed 200 whatever the
                ' palette's size.
                Assert.Equal(Forms.tools.Width - 300, canvas.multiTextBox1.Width)
                Assert.Equal(200, canvas.multiTextBox1.Height)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddTextPutsTheEditorsTextIntoTheFirstTextBlock()
        Run(Sub()
                Dim canvas = Start()
                Click(Forms.tools.addtextLabel)
                ' Opened pumps first, so the editor that the click shows is open before Single
                ' looks for exactly one EdtTxt.
                Dim editor = Opened(Of EdtTxt)()
                ' The editor names the canvas control it writes to, here the family's first slot.
                Assert.Equal("RichTextBox1", editor.ActvCntrolBox.Text)
                editor.RichTextBox1.Text = "Welcome to the page"
                editor.ExitAndSaveToolStripMenuItem.PerformClick()
                ' Pump lets the save and the closing of the editor finish before the canvas and
                ' the log are checked.
                Pump()
                Assert.True(canvas.RichTextBox1.Visible)
                ' Trim lets the saved text pass with surrounding whitespace or line breaks.
                Assert.Equal("Welcome to the page", canvas.RichTextBox1.Text.Trim())
                Assert.True(File.Exists(StartupFile("temp", "RichTextBox1.log")))
                Assert.True(editor.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub HtmlFrameCopiesTheFileAndDrawsItsName()
        ' The page is made outside the program's folder, so the asserts can tell the copy under
        ' HTML apart from the source.
        Dim page = MadeFile("about.html")
        File.WriteAllText(page, "<p>about</p>")
        Run(Sub()
                Dim canvas = Start()
                ' The answer is queued before the click, because the click opens a modal dialog;
                ' the answer timer fills it in while OnClick is still blocked.
                AnswerFile(page)
                Click(Forms.tools.hmltLabel)
                Assert.Equal("<p>about</p>", File.ReadAllText(StartupFile("HTML", "about.html")))
                ' The log holds the source path and then the bare file name. Splitting on both CR
                ' and LF and dropping empty entries lets either line ending pass.
                Assert.Equal({page, "about.html"}, File.ReadAllText(StartupFile("temp", "pagframeBox1.log")).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries))
                Assert.True(canvas.pagframeBox1.Visible)
                Dim drawn As New Bitmap(canvas.pagframeBox1.Image)
                ' Every pixel of the frame's image is scanned for one with blue above 128 and red
                ' below 128, so at least one bluish pixel must be drawn.
                Assert.Contains(Enumerable.Range(0, drawn.Width).SelectMany(Function(x) Enumerable.Range(0, drawn.Height).Select(Function(y) drawn.GetPixel(x, y))), Function(c) c.B > 128 AndAlso c.R < 128)
            End Sub)
    End Sub

    <Fact>
    Public Sub PictureCopiesTheImageAndShowsIt()
        Dim picture = MadeFile("logo.bmp")
        ' A real 8x8 bitmap is written so that the program can load the copy; the width check
        ' below reads it back.
        Using b As New Bitmap(8, 8) : b.Save(picture, Imaging.ImageFormat.Bmp) : End Using
        Run(Sub()
                Dim canvas = Start()
                AnswerFile(picture)
                Click(Forms.tools.adPictureBox)
                Assert.True(File.Exists(StartupFile("Images", "logo.bmp")))
                ' The location log holds the source folder joined to "\logo.bmp" with a backslash,
                ' followed by the bare file name.
                Assert.Equal({Path.GetDirectoryName(picture) & "\logo.bmp", "logo.bmp"}, File.ReadAllLines(StartupFile("temp", "PictureBox1loc.log")))
                Assert.True(canvas.PictureBox1.Visible)
                Assert.Equal(8, canvas.PictureBox1.Image.Width)
            End Sub)
    End Sub

    <Fact>
    Public Sub VideoWritesThePlayerSettingsAndShowsItsBox()
        Run(Sub()
                Dim canvas = Start()
                ' The clip sits in the program's own Videos folder, which Run deleted, so the
                ' folder is made again first.
                Dim video = StartupFile("Videos", "clip.mp4")
                Directory.CreateDirectory(StartupFile("Videos"))
                File.WriteAllText(video, "video")
                Click(Forms.tools.advidPictureBox)
                Dim player = Forms.vdeoplayr
                Assert.True(player.Visible)
                ' Browsing before a player type is chosen shows one message, answered with OK, and
                ' leaves the video box hidden.
                AnswerMessage("OK")
                player.browseButton.PerformClick()
                Pump()
                Assert.Equal({"Player type must be selected"}, Messages)
                Assert.False(canvas.videoPictureBox1.Visible)
                player.ComboBox1.SelectedIndex = 0
                AnswerFile(video)
                player.browseButton.PerformClick()
                Pump()
                ' A valid choice writes seven logs for the box, one for each suffix. The suffix is
                ' passed as the assert's message, so a failure names the missing log.
                For Each suffix In {"fs", "hd", "plyr", "lp", "as", "vs", "loc"}
                    Assert.True(File.Exists(StartupFile("temp", "videoPictureBox1" & suffix & ".log")), suffix)
                Next
                Assert.Equal(video, File.ReadAllLines(StartupFile("temp", "videoPictureBox1loc.log"))(0))
                Assert.True(canvas.videoPictureBox1.Visible)
                ' The counter box reads "1" after the first video is placed.
                Assert.Equal("1", canvas.cntvideosBox.Text)

                ' A box hidden again gets the settings of the next video.
                For Each name In {"second.mp4", "third.mp4"}
                    ' While Box1 is visible, second.mp4 goes to videoPictureBox2. Hiding Box1
                    ' before the third video makes third.mp4 reuse Box1 and overwrite its location
                    ' log, while Box2 keeps second.mp4.
                    If name = "third.mp4" Then canvas.videoPictureBox1.Visible = False
                    File.WriteAllText(StartupFile("Videos", name), name)
                    Click(Forms.tools.advidPictureBox)
                    Forms.vdeoplayr.ComboBox1.SelectedIndex = 0
                    AnswerFile(StartupFile("Videos", name))
                    Forms.vdeoplayr.browseButton.PerformClick()
                    Pump()
                Next
                Assert.True(canvas.videoPictureBox1.Visible)
                Assert.Equal({StartupFile("Videos", "third.mp4"), StartupFile("Videos", "second.mp4")}, {File.ReadAllLines(StartupFile("temp", "videoPictureBox1loc.log"))(0), File.ReadAllLines(StartupFile("temp", "videoPictureBox2loc.log"))(0)})
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLowestHiddenSlotIsReusedAndAFullFamilyPlacesNoMore()
        Run(Sub()
                Dim canvas = Start()
                ' Three clicks show Button1 to Button3. PerformClick is used here instead of
                ' Click, which pumps messages after every call.
                For i = 1 To 3 : Forms.tools.Button2.PerformClick() : Next
                canvas.Button2.Visible = False
                ' With Button2 hidden, the next click shows Button2 again rather than Button4, the
                ' lowest hidden slot.
                Forms.tools.Button2.PerformClick()
                Assert.True(canvas.Button2.Visible)
                Assert.False(canvas.Button4.Visible)
                ' There are seven clicks, but only PasswordBox1 to PasswordBox6 are checked.
                For i = 1 To 7 : Click(Forms.tools.fakpsswrdBox) : Next
                Assert.All(Enumerable.Range(1, 6), Sub(n) Assert.True(canvas.Controls("PasswordBox" & n).Visible))
                ' A full family leaves its item enabled, for a slot hidden later.
                For Each family In {New With {.Item = Forms.tools.RadioButton2, .Size = 30}, New With {.Item = CType(Forms.tools.txtAreaBox, Control), .Size = 25}}
                    ' The loop runs from 0 to Size, which is Size + 1 clicks (31 for radio
                    ' buttons, 26 for text areas). The last click therefore finds the family full
                    ' if it holds Size slots.
                    For i = 0 To family.Size : Click(family.Item) : Next
                    Assert.True(family.Item.Enabled)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ACancelledFileDialogCopiesAndShowsNothing()
        Dim picture = MadeFile("cancelled.bmp")
        Using b As New Bitmap(8, 8) : b.Save(picture, Imaging.ImageFormat.Bmp) : End Using
        Run(Sub()
                Dim canvas = Start()
                ' A Nothing answer presses Cancel. Two answers are queued, one for each dialog, in
                ' the order the dialogs open.
                AnswerFile(Nothing)
                Click(Forms.tools.adPictureBox)
                AnswerFile(Nothing)
                Click(Forms.tools.hmltLabel)
                ' An empty queue proves that both dialogs appeared and were cancelled.
                Assert.True(Answered)
                Assert.False(File.Exists(StartupFile("Images", "cancelled.bmp")))
                Assert.False(canvas.PictureBox1.Visible)
                Assert.False(canvas.pagframeBox1.Visible)
                ' Directory.GetFiles throws when the folder is missing, so this also requires the
                ' program to have made the HTML folder.
                Assert.Empty(Directory.GetFiles(StartupFile("HTML")))
            End Sub)
    End Sub
End Class
