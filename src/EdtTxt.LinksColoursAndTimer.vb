' Handles the editor form's menu actions for removing a hyperlink, choosing background and text
' colours, and a timer that re-applies link text. Both colour handlers follow one pattern. They
' load saved Win32 colour integers from a log beside the executable into a hidden list box, feed
' them to the dialog as custom colours and show the dialog. They then push the new colour into the
' list and write the list back. Timer1 raises txtTime by one per tick, and txtTime's TextChanged
' handler calls fixrtbboxlinks at count 2 and stops the timer at count 3.
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Imports rtb_hyperlinks.RichTextBoxLinks
Imports System.Runtime.CompilerServices
Imports System.Security.Permissions

Partial Public Class EdtTxt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the text colour handler uses this dialog, so its custom palette stays apart from
    ''' ColorDialog1's background palette.
    ''' </summary>
    Public WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog

    ''' <summary>
    ''' Opens a richlink form preloaded with this editor's whole text, both link lists and the
    ''' address matching the highlighted text, then closes this form; it needs a selection and at
    ''' least one entry in ListBox1.
    ''' </summary>
    Private Sub RemoveHyperlinkToolStripMenuItem_Click( _
ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveHyperlinkToolStripMenuItem.Click
        If RichTextBox1.SelectedText = "" Then
            MsgBox(" Hyperlink text must be highlighted to remove hyperlink")
            Exit Sub
        End If
        If ListBox1.Items.Count < 1 Then
            MsgBox("No links associated with the current text")
            Exit Sub
        End If

        Dim hyperText As String
        ' Trimming keeps spaces caught at the edges of the selection from defeating the Contains
        ' match against ListBox1 entries below.
        hyperText = Trim(RichTextBox1.SelectedText)

        Dim i As Integer = 0
        Dim Dlinkform As New richlink
        Dlinkform.Show()
        ' The clipboard carries the formatted text into the new form; clearing it first and
        ' letting DoEvents run between copy and read keeps an older clipboard item from being
        ' pasted.
        Clipboard.Clear()
        Application.DoEvents()
        RichTextBox1.SelectAll()
        RichTextBox1.Copy()
        Application.DoEvents()
        Dim iData As IDataObject = Clipboard.GetDataObject()
        If iData.GetDataPresent(DataFormats.Text) Then
            Dlinkform.RichTextBox1.Paste()
        End If
        Application.DoEvents()
        Clipboard.Clear()
        Application.DoEvents()
        ' lastRichTextBox's content goes onto the clipboard for the paste into
        ' Dlinkform.RichTextBox2 further down; when it is empty the clipboard stays cleared from
        ' the step above.
        If lastRichTextBox.Text <> "" Then
            lastRichTextBox.SelectAll()

        End If
        Application.DoEvents()
        If lastRichTextBox.Text <> "" Then
            lastRichTextBox.Copy()

        End If
        Application.DoEvents()

        ' ListBox1 and ListBox2 run in parallel, so index i holds link text in one and its page
        ' address in the other; each match overwrites, so the last containing entry wins, e.g.
        ' entries "home page" and "page" with selection "page" take the address at index 1.
        For Each objects In ListBox1.Items
            If objects.ToString.Contains(hyperText.ToString) Then

                Dlinkform.PageAddressText.Text = ListBox2.Items(i).ToString
            End If
            i += 1
        Next objects
        Application.DoEvents()
        For Each objects In ListBox2.Items
            If ListBox2.Items.Count > 0 Then
                Dlinkform.ListBox2.Items.Add(objects.ToString)
            End If
        Next objects
        Dlinkform.activcntrolBox.Text = ActvCntrolBox.Text
        Dlinkform.HyperlinkText.ReadOnly = True
        Application.DoEvents()
        Dlinkform.RichTextBox2.Paste()
        ' Copies the link texts across too, so richlink holds both parallel lists in the same
        ' order.
        For Each objects In ListBox1.Items

            Dim z As Integer = Dlinkform.ListBox1.Items.Add(objects)
            z.ToString()
            i += 1

        Next objects

        ' Button1 takes the confirm button's place and the text is marked linked and made
        ' read-only, setting richlink up for this removal rather than for creating a link.
        Dlinkform.confirmButton.Visible = False
        Dlinkform.Button1.Location = Dlinkform.confirmButton.Location

        Dlinkform.Button1.Visible = True
        Dlinkform.linkedCheckBox.CheckState = CheckState.Checked
        Dlinkform.HyperlinkText.Text = (hyperText.ToString)
        Application.DoEvents()
        Clipboard.Clear()
        Me.Close()

    End Sub

    Private Sub VerifyLinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerifyLinkToolStripMenuItem.Click
        MsgBox("To verify the word hyperlink you've created just click on it" + Chr(13) + "It will have a blue text color for hyperlinked text.")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

 
    ''' <summary>
    ''' Lets the user pick RichTextBox1's background colour, keeping a list of recent custom colours
    ''' in Edtbck.log and the chosen colour in a per-document temp file.
    ''' </summary>
    Private Sub bckclrMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bckclrMenuItem.Click

        Dim storepos As Integer
        Dim totbackcount As Integer
        Dim returncolor As Integer
        Dim ClrCounter As Integer
        Dim rtbfgcolor As Color

        Dim listfileload As String
        Dim fileListStream As StreamReader

        Dim listposit As Integer
        Dim listfilestore As String
        Dim fileListStra As StreamWriter

        Dim custcolor As Integer

        Dim drectcount As Integer
        ' The list is rebuilt from the file on each call, so the file, not the list box, is what
        ' lasts between uses.
        If bckcolorListBox.Items.Count > 0 Then
            bckcolorListBox.Items.Clear()
        End If
        drectcount = 0
        listfileload = Application.StartupPath + "\" + ("Edtbck.log").ToString
        If File.Exists(listfileload) Then
            fileListStream = New StreamReader(listfileload)
            Do While Not fileListStream.EndOfStream
                ' Each line holds one Win32 colour integer as text, in the form this handler
                ' writes at its end.
                bckcolorListBox.Items.Insert(drectcount, fileListStream.ReadLine)

                drectcount += 1
            Loop
            fileListStream.Close()
        End If

        storepos = 0
        ClrCounter = 0

        ' ClrCounter counts custom slots other than 16777215 before the dialog opens; storepos
        ' counts them again afterwards, and the two are compared to see whether a custom colour
        ' was added.
        For Each custoutclr In ColorDialog1.CustomColors

            returncolor = ColorTranslator.ToWin32(ColorDialog1.Color)

            If custoutclr <> 16777215 Then
                ClrCounter += 1
            End If
        Next custoutclr

        listposit = 0
        totbackcount = bckcolorListBox.Items.Count - 1
        ' Sized to the list, so an empty list gives totbackcount -1 and zero-length arrays, and
        ' the load below is skipped.
        Dim arraybackgrndfont(totbackcount) As Color
        Dim LoadcstmColor(arraybackgrndfont.Length - 1) As Integer
        If bckcolorListBox.Items.Count >= 1 Then
            For listfileno = 0 To arraybackgrndfont.Length - 1
                ' Each stored string is converted implicitly to Integer, so a log line that is not
                ' a whole number raises an exception here.
                custcolor = bckcolorListBox.Items(listposit)
                LoadcstmColor(listfileno) = custcolor
                listposit += 1
            Next listfileno
            ColorDialog1.CustomColors = LoadcstmColor
        End If
        ' Cancelling here leaves the back colour untouched.
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A, R, G and B are taken as decimal strings for the temp file written below.
            rtbfgcolor = ColorDialog1.Color
            Dim alphaText As String = CStr(rtbfgcolor.A)
            Dim redText As String = CStr(rtbfgcolor.R)
            Dim greenText As String = CStr(rtbfgcolor.G)
            Dim blueText As String = CStr(rtbfgcolor.B)
            ''load present color in next line
            returncolor = ColorTranslator.ToWin32(rtbfgcolor)

            For Each custoutclr In ColorDialog1.CustomColors
                returncolor = ColorTranslator.ToWin32(ColorDialog1.Color)
                If custoutclr <> 16777215 Then
                    storepos += 1
                End If


            Next custoutclr

            ' The new colour is inserted just after the previously counted slots, e.g. 3 slots
            ' before and 4 after with 3 list entries puts it at index 3.
            If storepos > ClrCounter And bckcolorListBox.Items.Count <> 16 Then
                bckcolorListBox.Items.Insert(ClrCounter, returncolor)
            End If
            ' At 16 or more entries a colour that is not a named known colour goes to the front;
            ' with 16 entries the insert makes 17 and RemoveAt brings it back to 16.
            If bckcolorListBox.Items.Count >= 16 And Not rtbfgcolor.IsKnownColor Then
                bckcolorListBox.Items.Insert(0, returncolor)
                ' The oldest entry goes, so the list keeps its size.
                bckcolorListBox.Items.RemoveAt(bckcolorListBox.Items.Count - 1)
            End If
            RichTextBox1.BackColor = rtbfgcolor


            Dim tclrstoragefile As String
            ' Named from ActvCntrolBox's text plus "bc.log" inside a temp folder under the startup
            ' path; StreamWriter throws if that folder is absent.
            tclrstoragefile = Application.StartupPath + "\" + "temp\" + ActvCntrolBox.Text + _
           "bc" + ".log"
            Dim tclrstorgfilestream As StreamWriter = New StreamWriter(tclrstoragefile)
            Try
                ' Four lines, A, R, G, B, each 0 to 255; the first three carry an extra vbCr
                ' before WriteLine's own line ending.
                tclrstorgfilestream.WriteLine(alphaText.ToString + vbCr)
                tclrstorgfilestream.WriteLine(redText.ToString + vbCr)
                tclrstorgfilestream.WriteLine(greenText.ToString + vbCr)
                tclrstorgfilestream.WriteLine(blueText.ToString)
                Application.DoEvents()

                tclrstorgfilestream.Close()
            Finally
                If Not tclrstorgfilestream Is Nothing Then
                    tclrstorgfilestream.Dispose()
                End If
            End Try
        End If

        ' Even after a cancel the list is written back, so the file is rewritten with the same
        ' entries it was loaded from.
        If bckcolorListBox.Items.Count <= 0 Then
            Exit Sub
        End If

        listposit = 0

        listfilestore = Application.StartupPath + "\" + "Edtbck.log"
        If File.Exists(listfilestore) Then
            File.Delete(listfilestore)
        End If
        Application.DoEvents()

        fileListStra = New StreamWriter(listfilestore)

        ' One value per line, index 0 first, the same order the reader above inserts them.
        For Each objects In bckcolorListBox.Items
            fileListStra.WriteLine(bckcolorListBox.Items(listposit).ToString)
            listposit += 1
        Next objects
        fileListStra.Close()
    End Sub

    Private Sub ActivFontMenuItem_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles ActivFontMenuItem.Click
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ColorToHexDecimal(RichTextBox1.SelectionColor)


    End Sub

    ''' <summary>
    ''' Builds "#RRGGBB" from RichTextBox1's current selection colour, shows it in cnvrthexBox and
    ''' returns it; each byte splits by integer division and Mod 16 into two digits, e.g. R 200, G
    ''' 0, B 255 gives C8, 00, FF and "#C800FF".
    ''' </summary>
    Private Function ColorToHexDecimal(ByVal color As Color) As String
        Dim base As Integer = 16
        Dim RHex As Integer
        Dim GHex As Integer
        Dim BHex As Integer
        Dim hexdigits As String() = New String(15) { _
       "0", "1", "2", "3", "4", "5", "6", "7", _
       "8", "9", "A", "B", "C", "D", "E", "F"}


        RHex = RichTextBox1.SelectionColor.R()
        GHex = RichTextBox1.SelectionColor.G()
        BHex = RichTextBox1.SelectionColor.B()

        Dim fullHex As String
        fullHex = hexdigits(RHex \ base) & hexdigits(RHex Mod base) & _
            hexdigits(GHex \ base) & hexdigits(GHex Mod base) & _
            hexdigits(BHex \ base) & hexdigits(BHex Mod base)
        Application.DoEvents()
        Dim convrtvlu As String = "#" + fullHex
        Application.DoEvents()
        cnvrthexBox.Text = convrtvlu
        Application.DoEvents()
        Return convrtvlu

    End Function

    ''' <summary>
    ''' Runs the same palette routine as the background handler with EdtFnt.log and ColorDialog2,
    ''' but colours all of RichTextBox1's text and writes no temp file.
    ''' </summary>
    Private Sub FntcolorMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FntcolorMenuItem.Click

        Dim storepos As Integer

        Dim totbackcount As Integer
        Dim ClrCounter As Integer


        Dim listfileload As String
        Dim fileListStream As StreamReader

        Dim dsplaControl As Color
        Dim returncolor2 As Integer

        Dim listposit As Integer

        Dim listfilestore As String
        Dim fileListStra As StreamWriter



        Dim custcolor As Integer

        Dim fntcolorcount As Integer

        If fntcolorListBox.Items.Count > 0 Then
            fntcolorListBox.Items.Clear()
        End If
        fntcolorcount = 0


        listfileload = Application.StartupPath + "\" + "EdtFnt.log"
        If File.Exists(listfileload) Then
            fileListStream = New StreamReader(listfileload)
            Do While Not fileListStream.EndOfStream
                fntcolorListBox.Items.Insert(fntcolorcount, fileListStream.ReadLine)

                fntcolorcount += 1
            Loop

            fileListStream.Close()
        End If

        storepos = 0
        ClrCounter = 0

        For Each custoutclr In ColorDialog2.CustomColors


            returncolor2 = ColorTranslator.ToWin32(ColorDialog2.Color)

            If custoutclr <> 16777215 Then
                ClrCounter += 1
            End If
        Next custoutclr

        listposit = 0

        totbackcount = fntcolorListBox.Items.Count - 1
        Dim arraybackgrndfont(totbackcount) As Color
        Dim LoadcstmColor(arraybackgrndfont.Length - 1) As Integer

        If fntcolorListBox.Items.Count >= 1 Then
            For listfileno = 0 To arraybackgrndfont.Length - 1

                custcolor = fntcolorListBox.Items(listposit)

                LoadcstmColor(listfileno) = custcolor

                listposit += 1
            Next listfileno

            ColorDialog2.CustomColors = LoadcstmColor
        End If
        ColorDialog2.AllowFullOpen = True
        ' Selecting everything before the dialog means the SelectionColor set below recolours the
        ' whole document.
        RichTextBox1.SelectAll()


        Application.DoEvents()

        ' Cancelling leaves the text colour and the saved palette untouched.
        If ColorDialog2.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If
        RichTextBox1.SelectionColor = ColorDialog2.Color

        ' Runs after SelectionColor is set, so cnvrthexBox shows the hex form of the colour just
        ' chosen.
        ColorToHexDecimal(dsplaControl)
        Application.DoEvents()

        returncolor2 = ColorTranslator.ToWin32(ColorDialog2.Color)
        Application.DoEvents()

        For Each custoutclr In ColorDialog2.CustomColors
            returncolor2 = ColorTranslator.ToWin32(ColorDialog2.Color)
            If custoutclr <> 16777215 Then
                storepos += 1
            End If


        Next custoutclr
        ' Same insert-after-counted-slots and front-insert with trim to 16 as the background
        ' handler.
        If storepos > ClrCounter And fntcolorListBox.Items.Count <> 16 Then
            fntcolorListBox.Items.Insert(ClrCounter, returncolor2)
        End If
        If fntcolorListBox.Items.Count >= 16 And Not ColorDialog2.Color.IsKnownColor Then
            fntcolorListBox.Items.Insert(0, returncolor2)
            ' The oldest entry goes, so the list keeps its size.
            fntcolorListBox.Items.RemoveAt(fntcolorListBox.Items.Count - 1)
        End If
        ' With an empty list EdtFnt.log is left as it was.
        If fntcolorListBox.Items.Count <= 0 Then
            Exit Sub
        End If

        listposit = 0
        listfilestore = Application.StartupPath + "\" + "EdtFnt.log"
        If File.Exists(listfilestore) Then

            File.Delete(listfilestore)
        End If

        Application.DoEvents()
        fileListStra = New StreamWriter(listfilestore)
        For Each objects In fntcolorListBox.Items
            fileListStra.WriteLine(fntcolorListBox.Items(listposit).ToString)
            Application.DoEvents()
            listposit += 1
        Next objects
        fileListStra.Close()

    End Sub

    Private Sub HelpTopMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpTopMenuItem.Click

    End Sub

    Private Sub RtbLinkBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkToolStripMenuItem.Click

    End Sub

    Private Sub HelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuItem.Click
        Dim helplist As New zhelp
        helplist.Show()
    End Sub

    ''' <summary>
    ''' Whether spbc.log exists in the temp folder records this checkbox per document: checking
    ''' writes "Checked", unchecking deletes the file, and an indeterminate state does neither.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Dim switchon As String = Application.StartupPath + "\temp\" + ActvCntrolBox.Text + "spbc.log"

        If CheckBox2.CheckState = CheckState.Checked Then
            Dim chckswitch As StreamWriter = New StreamWriter(switchon)
            chckswitch.WriteLine("Checked")
            chckswitch.Close()
        End If
        If CheckBox2.CheckState = CheckState.Unchecked Then
            If File.Exists(switchon) Then
                My.Computer.FileSystem.DeleteFile(switchon)
            End If

        End If
    End Sub
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("missing code")
    End Sub

    Private Sub lastRichTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub hyperListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub hyperListBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' txtTime is the counter Timer1_Tick advances; CInt throws if its text is not numeric.
    ''' Resetting to "0" raises this handler again, and 0 matches neither branch.
    ''' </summary>
    Private Sub txtTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTime.TextChanged
        Dim timer2 As String = txtTime.Text
        Dim timerCount As Integer = CInt(timer2)
        If timerCount = 2 And hyperListBox.Items.Count > 0 Then
            fixrtbboxlinks()
        End If
        If timerCount = 3 Then
            Timer1.Stop()
            Timer1.Enabled = False
            txtTime.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' hyperListBox and ListBox1 run in parallel: entry n of hyperListBox is looked up in
    ''' RtbLinkBox and its first whole-word occurrence replaced with ListBox1 entry n, e.g. "docs"
    ''' at index 0 becomes ListBox1's entry 0.
    ''' </summary>
    Public Sub fixrtbboxlinks()
        Dim repllstitemno As Integer = 0
        For Each repllist In hyperListBox.Items


            Dim repllcvalue As String = repllist
            ' Find gives where the first whole-word match starts; that match is selected, so one
            ' occurrence is replaced per entry, and an entry not found replaces nothing.
            Dim found As Integer = RtbLinkBox.Find(repllist.ToString(), RichTextBoxFinds.WholeWord)
            RtbLinkBox.Select()
            If found >= 0 Then RtbLinkBox.Select(found, repllcvalue.Length) : RtbLinkBox.SelectedText = ListBox1.Items(repllstitemno)
            ' The index moves on whether or not the entry was found, keeping the two lists
            ' aligned.
            repllstitemno += 1

        Next repllist
    End Sub
    ''' <summary>
    ''' Each tick adds one to txtTime; setting Text raises txtTime_TextChanged, so from 0 the second
    ''' tick fixes the links and the third stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim tmercnt As String = txtTime.Text
        Dim curcnt As Integer = tmercnt
        Dim newcnt As Integer = curcnt + 1
        txtTime.Text = CType(newcnt, String)

    End Sub

    Private Sub slctnstrtTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
