' Lets the user pick one of Form1's visible buttons and restyle it, using RichTextBox1 as a
' preview. Font, text, back color and text color chosen in dialogs are first applied to the
' preview, then copied to every Form1 control whose name matches. Back colors are saved as four
' ARGB lines in files under Application.StartupPath\temp, named after Form1.currntCntrl.Text, and
' the preview text is saved as RTF. Past color picks are kept in mnbtnbck.log and mnbtnfnt.log:
' each file is loaded into a list box before a pick and rewritten after it. ComboBox1 names the
' target for the font button and text color, while the font menu item and the back color actions
' match on currntcntrol.Text.
Imports System.Drawing

Public Class bttnattrbs
    Public myCaller As Form1

    Private Sub bttnattrbs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only Form1's top-level Controls collection is scanned, so buttons inside panels or other
        ' containers are not offered. A button hidden at load time is left out and stays out until
        ' the form is loaded again.
        For Each ctrl In Form1.Controls
            If TypeOf (ctrl) Is Button And (ctrl.visible = True) Then
                ComboBox1.Items.Add(ctrl.name.ToString)

            End If
        Next

    End Sub

    Private Sub widthplusPicturebox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim wdthplintr As Integer

        Application.DoEvents()

        wdthplintr = wdthplintr + 1

        Application.DoEvents()

        For Each ctrol In Form1.Controls

        Next

        Application.DoEvents()


    End Sub

    Private Sub widthminusPicturebox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim lpintr As Integer

        Application.DoEvents()

        lpintr = lpintr - 1

        Application.DoEvents()

        For Each ctrl In Form1.Controls

        Next

        Application.DoEvents()


    End Sub

    Private Sub HeightplusPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim hgtpuintr As Integer

        Application.DoEvents()

        hgtpuintr = hgtpuintr + 1

        Application.DoEvents()

        For Each ctrl In Form1.Controls
        Next

        Application.DoEvents()


    End Sub

    Private Sub heightminusPicturebox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim hgtmnintr As Integer


        Application.DoEvents()

        hgtmnintr = hgtmnintr - 1

        Application.DoEvents()

        For Each ctrl In Form1.Controls
        Next

        Application.DoEvents()


    End Sub

    Private Sub wdthBox_KeyDown(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then

            For Each ctrl In Form1.Controls

            Next

            Application.DoEvents()
        End If
    End Sub

    Private Sub hghtBox_KeyDown(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then

            For Each ctrl In Form1.Controls

            Next

            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Uses a new FontDialog on each click, so the dialog opens with its defaults rather than the
    ''' target's current font. Cancel resets it and returns before any control is touched.
    ''' </summary>
    Private Sub FontToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem1.Click
        Dim myfontdctool As New FontDialog

        Application.DoEvents()

        If (myfontdctool.ShowDialog = Windows.Forms.DialogResult.OK) Then

        Else

            myfontdctool.Reset()
            Exit Sub
        End If

        For Each ctrol In Form1.Controls

            ' Every control on Form1 whose name equals currntcntrol.Text gets the font. If no name
            ' matches, nothing changes and no error is raised.
            If ctrol.name = currntcntrol.Text Then
                ctrol.Font = myfontdctool.Font
            End If

        Next

    End Sub

    ''' <summary>
    ''' Both buttons only close this form. Changes already pushed to Form1 or written to disk are
    ''' not undone.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub


    ''' <summary>
    ''' On Cancel the font dialog resets, but the method still goes on. The preview's current back
    ''' color, font and full text are copied to the selected button, and both the bc.log and mn.rtf
    ''' files are written either way.
    ''' </summary>
    Private Sub fntslctButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fntslctButton.Click

        Dim Backcolor As New System.Drawing.Color
        Dim bkcolorA As String
        Dim bkcolorG As String
        Dim bkcolorB As String
        Dim bkcolorR As String
        Dim myStreamWrtrOTpflOG As System.IO.StreamWriter
        Dim savefilepathog As String

        ' "Select Button" is compared against ComboBox1.Text, so no target is chosen while that
        ' text is still shown.
        If ComboBox1.Text = "Select Button" Then

            MsgBox("No button selected")
        Else

            ' The dialog opens on the preview's current selection font, so pressing OK without
            ' changes keeps that font.
            FontDialog1.Font = RichTextBox1.SelectionFont

            If (FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then

                RichTextBox1.SelectAll()

                RichTextBox1.SelectionFont = FontDialog1.Font

            Else

                FontDialog1.Reset()

            End If
            ' Selecting everything makes SelectedText at the copy step the whole preview text, so
            ' the target button's Text becomes the full box contents.
            RichTextBox1.SelectAll()



            Application.DoEvents()


            Backcolor = RichTextBox1.BackColor
            ' The file name comes from Form1.currntCntrl.Text, not from ComboBox1. If that text is
            ' "Button3", the path is StartupPath\temp\Button3bc.log. The temp folder must already
            ' exist, or the StreamWriter constructor throws.
            savefilepathog = Application.StartupPath + "\temp\" + Form1.currntCntrl.Text + "bc.log"

            Application.DoEvents()

            ' The three separate checks use the same name test, so each matching control gets the
            ' back color, then the font, then the text.
            For Each ctrol In Form1.Controls

                If ctrol.name.ToString = ComboBox1.Text Then
                    ctrol.backcolor = RichTextBox1.BackColor

                End If


                If ctrol.name.ToString = ComboBox1.Text Then
                    ctrol.Font = RichTextBox1.SelectionFont

                End If
                If ctrol.name.ToString = ComboBox1.Text Then
                    ctrol.Text = RichTextBox1.SelectedText
                Else
                End If

            Next

            Application.DoEvents()

            bkcolorA = Backcolor.A
            bkcolorR = Backcolor.R
            bkcolorG = Backcolor.G
            bkcolorB = Backcolor.B
            myStreamWrtrOTpflOG = New System.IO.StreamWriter(savefilepathog)

            Using myStreamWrtrOTpflOG

                ' WriteLine already ends each line, so the appended vbCr leaves an extra carriage
                ' return at the end of the first three lines. Readers of this file must trim it.
                myStreamWrtrOTpflOG.WriteLine(bkcolorA.ToString + vbCr)
                myStreamWrtrOTpflOG.WriteLine(bkcolorR.ToString + vbCr)
                myStreamWrtrOTpflOG.WriteLine(bkcolorG.ToString + vbCr)
                myStreamWrtrOTpflOG.WriteLine(bkcolorB.ToString)
                Application.DoEvents()
                myStreamWrtrOTpflOG.Close()

            End Using


            Application.DoEvents()


            Call savrchtxtbox1()


            Application.DoEvents()


        End If

    End Sub

    ''' <summary>
    ''' Saves the whole preview as RTF to temp\&lt;Form1.currntCntrl.Text&gt;mn.rtf, replacing any
    ''' earlier file, with OLE objects left out. It is called only after the font button's changes
    ''' have been applied.
    ''' </summary>
    Sub savrchtxtbox1()
        Dim txtpth As String
        txtpth = Application.StartupPath + "\temp\" + Form1.CurrntCntrl.Text + "mn.rtf"
        RichTextBox1.SaveFile(txtpth, RichTextBoxStreamType.RichNoOleObjs)

        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' A fresh ColorDialog is used here, so no custom colors carry over, and this path does not
    ''' touch the back color history list.
    ''' </summary>
    Private Sub BckColorMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BckColorMenuItem.Click
        Dim myackcolor As New System.Drawing.Color
        Dim sbackcolorA As String
        Dim sbackcolorRED As String
        Dim sbackcolorGreen As String
        Dim sbackcolorblue As String
        Dim myColorDialog As New ColorDialog
        Dim savefileplBCog As String
        Dim myStreamWrtrOTpflBCog As System.IO.StreamWriter

        If myColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            myackcolor = myColorDialog.Color
            RichTextBox1.BackColor = (myackcolor)

        Else
            Exit Sub
        End If


        Application.DoEvents()


        For Each ctrol In Form1.Controls

            If ctrol.name.ToString = currntcntrol.Text Then
                ctrol.backcolor = RichTextBox1.BackColor

            End If
        Next

        sbackcolorA = myackcolor.A
        sbackcolorRED = myackcolor.R
        sbackcolorGreen = myackcolor.G
        sbackcolorblue = myackcolor.B
        ' This writes the same bc.log file the font button writes, in the same four-line ARGB
        ' layout, so the later of the two calls wins.
        savefileplBCog = Application.StartupPath + "\temp\" + Form1.currntCntrl.Text + "bc.log"


        myStreamWrtrOTpflBCog = New System.IO.StreamWriter(savefileplBCog)

        Using myStreamWrtrOTpflBCog

            myStreamWrtrOTpflBCog.WriteLine(sbackcolorA.ToString + vbCr)
            myStreamWrtrOTpflBCog.WriteLine(sbackcolorRED.ToString + vbCr)
            myStreamWrtrOTpflBCog.WriteLine(sbackcolorGreen.ToString + vbCr)
            myStreamWrtrOTpflBCog.WriteLine(sbackcolorblue.ToString)
            Application.DoEvents()
            myStreamWrtrOTpflBCog.Close()

        End Using

    End Sub

    ''' <summary>
    ''' Unlike the menu item, this reuses ColorDialog1, keeps a history in mnbtnbck.log, and writes
    ''' the ARGB lines to temp\&lt;name&gt;.log with no bc suffix.
    ''' </summary>
    Private Sub bckcolrButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bckcolrButton.Click
        Dim mypth As String
        Dim mybackcolor As New System.Drawing.Color
        Dim filledAfter As Integer
        Dim colorindx As Integer
        Dim filledBefore As Integer
        Dim logReader As System.IO.StreamReader
        Dim sbackcolorA As String
        Dim sbackcolorRED As String
        Dim sbackcolorGreen As String
        Dim sbackcolorblue As String
        Dim bckgrndcolrog As Integer
        Dim savefileplog As String
        Dim myStreamWrtrOTpfl As System.IO.StreamWriter
        Dim myStreamWrtrIOpfl As System.IO.StreamWriter
        Dim i As Integer


        ' Cancel here leaves everything as it was. After OK the chosen color is applied and
        ' written.
        If (ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel) Then


        Else

            ' The list is cleared and rebuilt from the file on each click, so it mirrors
            ' mnbtnbck.log, not earlier in-memory state.
            If btnbackcolorListBox.Items.Count > 0 Then

                btnbackcolorListBox.Items.Clear()
            End If

            colorindx = 0
            '*****************************************************
            mypth = Application.StartupPath + "\" + "mnbtnbck.log"
            If Not IO.File.Exists(mypth) = True Then

            Else

                logReader = New System.IO.StreamReader(mypth)
                Do While logReader.EndOfStream = False
                    ' Inserting at a rising index keeps the file's line order, so the first line
                    ' stays at the top.
                    btnbackcolorListBox.Items.Insert(colorindx, logReader.ReadLine())
                    colorindx = colorindx + 1
                Loop
                logReader.Close()
            End If

            mybackcolor = ColorDialog1.Color
            RichTextBox1.BackColor = (mybackcolor)

            Application.DoEvents()


            For Each ctrol In Form1.Controls

                If ctrol.name.ToString = currntcntrol.Text Then
                    ctrol.backcolor = RichTextBox1.BackColor

                End If
            Next

            sbackcolorA = mybackcolor.A
            sbackcolorRED = mybackcolor.R
            sbackcolorGreen = mybackcolor.G
            sbackcolorblue = mybackcolor.B

            ' ToWin32 packs the color as R + G*256 + B*65536. R=10, G=20, B=30 gives 10 + 5120 +
            ' 1966080 = 1971210. This is the value added to the history, not the ARGB lines.
            bckgrndcolrog = System.Drawing.ColorTranslator.ToWin32(mybackcolor)
            For Each forecolors As Integer In ColorDialog1.CustomColors
                '--*****this is to avoid the windows default custom colors*****-------

                bckgrndcolrog = System.Drawing.ColorTranslator.ToWin32(ColorDialog1.Color)

                ' 16777215 is the ToWin32 value with R, G and B all 255 (255 + 65280 + 16711680).
                ' Only custom slots holding any other value are counted.
                If forecolors <> 16777215 Then
                    filledAfter = filledAfter + 1
                End If
            Next

            ' filledBefore is never assigned and stays 0, so the new value goes to the top of the list
            ' whenever any custom slot differs from 16777215 and the list does not hold exactly 16
            ' entries.
            If filledAfter > filledBefore And btnbackcolorListBox.Items.Count <> 16 Then
                'this is to setmaximum of 16 colors in listbox from user 
                btnbackcolorListBox.Items.Insert(filledBefore, bckgrndcolrog)
            End If
            ' Known named colors are never pushed by this step. With 16 entries, adding a custom
            ' color inserts it at index 0 and drops the last one, so the count stays 16.
            If btnbackcolorListBox.Items.Count >= 16 And mybackcolor.IsKnownColor = False Then
                'because 16_custom colors max in ListBox
                btnbackcolorListBox.Items.Insert(0, bckgrndcolrog)
                ' The oldest entry goes, so the list keeps its size.
                btnbackcolorListBox.Items.RemoveAt(btnbackcolorListBox.Items.Count - 1)
            End If

            ' Overwrites any earlier file for the same Form1.currntCntrl.Text, and the temp folder
            ' must already exist.
            savefileplog = Application.StartupPath + "\temp\" + Form1.currntCntrl.Text + ".log"
            myStreamWrtrOTpfl = New System.IO.StreamWriter(savefileplog)

            Using myStreamWrtrOTpfl

                myStreamWrtrOTpfl.WriteLine(sbackcolorA.ToString + vbCr)
                myStreamWrtrOTpfl.WriteLine(sbackcolorRED.ToString + vbCr)
                myStreamWrtrOTpfl.WriteLine(sbackcolorGreen.ToString + vbCr)

                myStreamWrtrOTpfl.WriteLine(sbackcolorblue.ToString)

                Application.DoEvents()
                myStreamWrtrOTpfl.Close()

            End Using

            ' With an empty list, mnbtnbck.log is neither deleted nor rewritten, so an old file
            ' stays as it was.
            If btnbackcolorListBox.Items.Count > 0 Then
            Else
                Exit Sub
            End If

            '*****************************************************

            i = 0
            ' The history file is deleted and written again from the list, one entry per line in
            ' list order. This is the format the loading loop above reads back.
            mypth = Application.StartupPath + "\" + "mnbtnbck.log"
            If IO.File.Exists(mypth) = True Then
                IO.File.Delete(mypth)
            End If
            Application.DoEvents()

            myStreamWrtrIOpfl = New System.IO.StreamWriter(mypth)
            For Each MnfnLst As Object In btnbackcolorListBox.Items

                ' i runs in step with the For Each, so each item is written once, in order.
                myStreamWrtrIOpfl.WriteLine(btnbackcolorListBox.Items.Item(i).ToString)

                i = i + 1

            Next
            myStreamWrtrIOpfl.Close()

        End If

    End Sub

    ''' <summary>
    ''' Loads the text color history into fntcolorListBox and seeds ColorDialog2's custom colors
    ''' from it. After the user picks, it colors the preview text, shows the hex code, recolors the
    ''' selected button's ForeColor, then rewrites mnbtnfnt.log.
    ''' </summary>
    Private Sub fntcolrButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fntcolrButton.Click
        Dim colorindx As Integer
        Dim filledAfter As Integer
        Dim win32Color As Integer
        Dim myhexcolor As System.Drawing.Color
        Dim logReader As System.IO.StreamReader
        Dim mypth As String
        Dim savedColor As Integer
        Dim myoldelements() As Integer
        Dim listIndex As Integer
        Dim lastIndex As Integer
        Dim myStreamWrtrIOpfl As System.IO.StreamWriter
        Dim myForecolor() As Color

        Dim filledBefore As Integer

        If ComboBox1.Text = "Select Button" Then

            MsgBox("No button selected")
        Else

            If fntcolorListBox.Items.Count > 0 Then

                fntcolorListBox.Items.Clear()

            End If
            '*****************************************************
            colorindx = 0
            mypth = Application.StartupPath + "\" + "mnbtnfnt.log"
            If Not IO.File.Exists(mypth) = True Then

            Else

                logReader = New System.IO.StreamReader(mypth)
                Do While logReader.EndOfStream = False
                    fntcolorListBox.Items.Insert(colorindx, logReader.ReadLine())
                    colorindx = colorindx + 1
                Loop
                logReader.Close()
            End If


            '*****************************************************

            filledAfter = 0
            filledBefore = 0
            ' filledBefore is counted here, before CustomColors is replaced from the list below.
            ' It reflects the slots ColorDialog2 kept from its last use in this session.
            For Each forbitcolors As Integer In ColorDialog2.CustomColors
                '--*****this is to avoid the windows default custom colors*****-------


                win32Color = System.Drawing.ColorTranslator.ToWin32(ColorDialog2.Color)
                If forbitcolors <> 16777215 Then
                    filledBefore = filledBefore + 1

                End If

            Next
            listIndex = 0
            ' lastIndex is Count - 1, and ReDim takes an upper bound, so both arrays hold exactly
            ' Count elements. A list of 3 gives indices 0 to 2.
            lastIndex = fntcolorListBox.Items.Count - 1

            ' With an empty list lastIndex is -1, so both arrays get zero length and the If
            ' below leaves the dialog's custom colors as they were.
            ReDim myForecolor(lastIndex)
            ReDim myoldelements((myForecolor.Length - 1))
            If fntcolorListBox.Items.Count >= 1 Then
                For myowncolors As Integer = 0 To myForecolor.Length - 1

                    ' List items read from the file are strings, and this assignment converts each
                    ' one to Integer. A line that is not a number throws here.
                    savedColor = fntcolorListBox.Items(listIndex)
                    myoldelements(myowncolors) = savedColor

                    listIndex = listIndex + 1

                Next
                ColorDialog2.CustomColors = myoldelements
            End If


            ColorDialog2.AllowFullOpen = True


            RichTextBox1.SelectAll()
            Application.DoEvents()


            ' Cancel exits and leaves the text color as it was. Otherwise the chosen color is applied.
            If ColorDialog2.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
            End If
            Application.DoEvents()
            ' The preview text was fully selected before the dialog opened, so the chosen color
            ' applies to all of it.
            RichTextBox1.SelectionColor = (ColorDialog2.Color)
            ' The hex string is worked out from RichTextBox1.SelectionColor, which was set on the
            ' line above. The returned value is ignored; the result appears in cnvrthexBox.
            Call ColorToHexDecimal(myhexcolor)
            Application.DoEvents()

            win32Color = System.Drawing.ColorTranslator.ToWin32(ColorDialog2.Color)

            Application.DoEvents()


            For Each forbitcolors As Integer In ColorDialog2.CustomColors
                win32Color = System.Drawing.ColorTranslator.ToWin32(ColorDialog2.Color)
                '--*****this is to avoid the windows default custom colors*****-------
                If forbitcolors <> 16777215 Then
                    filledAfter = filledAfter + 1
                End If


            Next

            ' filledBefore was counted before the dialog and filledAfter after it, so a value is
            ' added only when the user filled more custom slots than before.
            If filledAfter > filledBefore And fntcolorListBox.Items.Count <> 16 Then
                'this is to setmaximum of 16 colors in listbox from user's forecolor additions
                fntcolorListBox.Items.Insert(filledBefore, win32Color)
            End If
            If fntcolorListBox.Items.Count >= 16 And myhexcolor.IsKnownColor = False Then
                'because 16_custom colors max in ListBox
                fntcolorListBox.Items.Insert(0, win32Color)
                ' The oldest entry goes, so the list keeps its size.
                fntcolorListBox.Items.RemoveAt(fntcolorListBox.Items.Count - 1)
            End If


            ' Only controls named exactly as ComboBox1.Text get the new ForeColor, read back from
            ' the preview's SelectionColor.
            For Each ctrol In Form1.Controls

                If ctrol.name.ToString = ComboBox1.Text Then
                    ctrol.ForeColor = RichTextBox1.SelectionColor
                End If
            Next

            Application.DoEvents()
            '*****************************************************

            If fntcolorListBox.Items.Count > 0 Then
            Else
                Exit Sub
            End If

            listIndex = 0
            ' As with the back color history, an empty list skips this, and the file is deleted
            ' and then rewritten one Win32 color value per line.
            mypth = Application.StartupPath + "\" + "mnbtnfnt.log"
            If IO.File.Exists(mypth) = True Then
                IO.File.Delete(mypth)
            End If
            Application.DoEvents()
            myStreamWrtrIOpfl = New System.IO.StreamWriter(mypth)

            For Each MnfnLst As Object In fntcolorListBox.Items
                myStreamWrtrIOpfl.WriteLine(fntcolorListBox.Items.Item(listIndex).ToString)
                Application.DoEvents()
                listIndex = listIndex + 1
            Next
            myStreamWrtrIOpfl.Close()

            '*****************************************************

        End If

    End Sub
    ''' <summary>
    ''' The color parameter is not read. Each channel of RichTextBox1.SelectionColor becomes two hex
    ''' digits: the high digit is the value \ 16 and the low digit is the value Mod 16.
    ''' </summary>
    Private Function ColorToHexDecimal(ByVal color As Color) As String
        Dim hexvalue As String
        Dim cnvrtstr As String
        Dim MyHex() As String = {"0", "1", "2", "3", _
            "4", "5", "6", "7", _
            "8", "9", "A", "B", _
            "C", "D", "E", "F"}
        Dim hexbse As Integer = 16
        Dim RHex As Integer = RichTextBox1.SelectionColor.R
        Dim GHex As Integer = RichTextBox1.SelectionColor.G
        Dim BHex As Integer = RichTextBox1.SelectionColor.B

        ' Example: R=200 gives 12 and 8, so "C8"; G=16 gives "10"; B=255 gives "FF". The box then
        ' shows #C810FF. Each channel is 0 to 255, so both indexes stay within 0 to 15.
        hexvalue = MyHex(RHex \ hexbse) & MyHex(RHex Mod hexbse) & MyHex(GHex \ hexbse) & MyHex(GHex Mod hexbse) & MyHex(BHex \ hexbse) & MyHex(BHex Mod hexbse)
        Application.DoEvents()
        cnvrtstr = "#" & hexvalue.ToString
        Application.DoEvents()

        ' The function reports its result only by setting cnvrthexBox.Text, and callers read it
        ' from there.
        cnvrthexBox.Text = cnvrtstr
        Application.DoEvents()

    End Function


End Class
