''' <summary>
''' Collects the settings for one video playback control on Form1 and saves each setting as a
''' one-line log file, then reveals the next free picture box on that form. On load, the number
''' field crntcntrlBox is seeded from Form1.cntvideosBox. Browsing then recomputes it from the
''' lowest-numbered hidden videoPictureBox, and every write method reads that field and adds one to
''' build its file name under the temp folder beside the executable. After a file is chosen, the
''' handler runs the seven writers, copies the new number back into Form1.cntvideosBox, shows the
''' matching picture box at a fixed place and size, and closes the dialog. The writers depend on
''' crntcntrlBox holding a whole number and on the temp folder already existing.
''' </summary>
Public Class vdeoplayr

    Public myCaller As Form1

    ''' <summary>
    ''' Closing here writes no files and leaves Form1's counter and picture boxes as they were.
    ''' </summary>
    Private Sub canclButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles canclButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks the player choice, picks the number for the new control, asks for a media file and,
    ''' on OK, writes all settings and reveals the matching picture box. Nothing is written unless a
    ''' player type is chosen, the visible count is under the cap and a file name comes back.
    ''' </summary>
    Private Sub browseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles browseButton.Click

        ' SelectedIndex is -1 when nothing is chosen, and writTyptofile looks up Items with that
        ' index, so this guard has to stay ahead of the writers.
        If ComboBox1.SelectedIndex = -1 Then MsgBox("Player type must be selected") : Exit Sub

        ' The dialog starts in the folder named by Form1's vidsMenuItemtextbox under the startup
        ' folder; when that folder does not exist, InitialDirectory is left as it was.
        Dim pth As String = Application.StartupPath & "\" & Form1.vidsMenuItemtextbox.Text
        If System.IO.Directory.Exists(pth) Then
            OpenFileDialog1.InitialDirectory = pth
        End If

        'checks how many video player controls already exist
        Dim crl As Object
        ' The count is held as text; under Visual Basic's loose conversions each addition and the
        ' comparison with 40 are done as numbers, so after three matches it holds "3".
        Dim cntr As String = 0
        ' Each control on Form1 is read through late binding on crl, which works because every
        ' Control has Visible and Name.
        For Each crl In Form1.Controls
            ' Any visible control whose name begins with video is counted, not only the
            ' videoPictureBox ones, so other controls named that way use up part of the cap.
            If crl.visible = True And Strings.Left(crl.name.ToString, 5) = "video" Then
                cntr = cntr + 1
            End If
        Next
        'forty allowed max same as pictureboxes
        If cntr = 40 Then
            ' Reaching the cap returns before the file dialog opens, so no files are written and
            ' nothing on Form1 changes.
            MsgBox("Page limit reached for video playback controls.")
            Return
        End If
        ' This overwrites the value set in Load with the number of the lowest hidden picture box,
        ' the one shown below, less one. Every writer below adds one to this value to name its
        ' file, so with videoPictureBox1 to 3 visible the files are named videoPictureBox4 with a
        ' suffix such as fs, hd or loc and the extension .log.
        cntr = 0
        ' The name is rebuilt from cntr plus one on each pass, so the loop walks videoPictureBox1,
        ' 2, 3 and stops at the first hidden one; a gap counts, so with box 2 hidden and box 3
        ' visible cntr ends at 1 and the new control takes number 2.
        Do While Form1.Controls("videoPictureBox" & (cntr + 1)).Visible
            cntr = cntr + 1
        Loop
        ' Every writer and the counter update below read this field, so it must be set before they
        ' run and left unchanged until they finish.
        crntcntrlBox.Text = cntr
        ' Clearing the name keeps a path chosen on an earlier browse from coming back as the
        ' result, which the empty-name check below relies on.
        OpenFileDialog1.FileName = ""
        ' ShowDialog blocks until the user closes the file dialog.
        Dim dlgRslt As System.Windows.Forms.DialogResult = OpenFileDialog1.ShowDialog()
        ' Cancel writes no files, but crntcntrlBox keeps the number just computed.
        If dlgRslt = Windows.Forms.DialogResult.Cancel Then Return
        ' Any result other than OK or Cancel falls to the final Else and exits without writing.
        If dlgRslt = Windows.Forms.DialogResult.OK Then

            'incase of no file selected
            If OpenFileDialog1.FileName = "" Then MsgBox("No file selected.") : Exit Sub
            'show file path and write others to file
            TxtBox1.Text = OpenFileDialog1.FileName
            ' DoEvents between the steps lets this window repaint and handle pending messages
            ' while the files are written.
            System.Windows.Forms.Application.DoEvents()
            ' Each writer creates or overwrites its own file with FileMode.Create, so running
            ' again for the same number replaces the earlier settings; the order of the writers
            ' does not change what ends up in any file.
            Me.writfstofile()
            System.Windows.Forms.Application.DoEvents()
            Me.writsondonlytofile()
            System.Windows.Forms.Application.DoEvents()
            Me.writTyptofile()
            System.Windows.Forms.Application.DoEvents()
            Me.writautolooptofile()
            System.Windows.Forms.Application.DoEvents()
            Me.writautostrttofile()
            System.Windows.Forms.Application.DoEvents()
            Me.writcntrlvisibilitytofile()
            System.Windows.Forms.Application.DoEvents()
            ' The chosen path goes into the loc file, read from TxtBox1, which was filled just
            ' above.
            Me.writfilpathtofile()
            System.Windows.Forms.Application.DoEvents()
            ' With crntcntrlBox at 3 this gives 4, the same number the files just used. That
            ' number becomes Form1's cntvideosBox value, and it equals the count of visible boxes
            ' only when no gap lies below the new box.
            Dim cntrlsSoFar As Integer = crntcntrlBox.Text
            cntrlsSoFar = cntrlsSoFar + 1
            ' The next time this dialog loads, it seeds crntcntrlBox from this value plus one,
            ' before browsing recomputes it.
            Form1.cntvideosBox.Text = cntrlsSoFar

            'find next available picturebox & close player
            If Form1.videoPictureBox1.Visible = False Then
                ' The chain picks the first hidden box from 1 to 40, the same box the loop above
                ' found, so the box shown carries the number used in the file names. Each box is
                ' placed at 35,45 with a size of 320 by 240, so a new box appears at the same spot
                ' as earlier ones until it is moved, and the dialog then closes.
                Form1.videoPictureBox1.Visible = True : Form1.videoPictureBox1.Left = 35 _
                : Form1.videoPictureBox1.Top = 45 : Form1.videoPictureBox1.Width = 320 _
                : Form1.videoPictureBox1.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox2.Visible = False Then
                Form1.videoPictureBox2.Visible = True : Form1.videoPictureBox2.Left = 35 _
                : Form1.videoPictureBox2.Top = 45 : Form1.videoPictureBox2.Width = 320 _
                : Form1.videoPictureBox2.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox3.Visible = False Then
                Form1.videoPictureBox3.Visible = True : Form1.videoPictureBox3.Left = 35 _
                : Form1.videoPictureBox3.Top = 45 : Form1.videoPictureBox3.Width = 320 _
                : Form1.videoPictureBox3.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox4.Visible = False Then
                Form1.videoPictureBox4.Visible = True : Form1.videoPictureBox4.Left = 35 _
                : Form1.videoPictureBox4.Top = 45 : Form1.videoPictureBox4.Width = 320 _
                : Form1.videoPictureBox4.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox5.Visible = False Then
                Form1.videoPictureBox5.Visible = True : Form1.videoPictureBox5.Left = 35 _
                : Form1.videoPictureBox5.Top = 45 : Form1.videoPictureBox5.Width = 320 _
                : Form1.videoPictureBox5.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox6.Visible = False Then
                Form1.videoPictureBox6.Visible = True : Form1.videoPictureBox6.Left = 35 _
                : Form1.videoPictureBox6.Top = 45 : Form1.videoPictureBox6.Width = 320 _
                : Form1.videoPictureBox6.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox7.Visible = False Then
                Form1.videoPictureBox7.Visible = True : Form1.videoPictureBox7.Left = 35 _
                : Form1.videoPictureBox7.Top = 45 : Form1.videoPictureBox7.Width = 320 _
                : Form1.videoPictureBox7.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox8.Visible = False Then
                Form1.videoPictureBox8.Visible = True : Form1.videoPictureBox8.Left = 35 _
                : Form1.videoPictureBox8.Top = 45 : Form1.videoPictureBox8.Width = 320 _
                : Form1.videoPictureBox8.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox9.Visible = False Then
                Form1.videoPictureBox9.Visible = True : Form1.videoPictureBox9.Left = 35 _
                : Form1.videoPictureBox9.Top = 45 : Form1.videoPictureBox9.Width = 320 _
                : Form1.videoPictureBox9.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox10.Visible = False Then
                Form1.videoPictureBox10.Visible = True : Form1.videoPictureBox10.Left = 35 _
                : Form1.videoPictureBox10.Top = 45 : Form1.videoPictureBox10.Width = 320 _
                : Form1.videoPictureBox10.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox11.Visible = False Then
                Form1.videoPictureBox11.Visible = True : Form1.videoPictureBox11.Left = 35 _
                : Form1.videoPictureBox11.Top = 45 : Form1.videoPictureBox11.Width = 320 _
                : Form1.videoPictureBox11.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox12.Visible = False Then
                Form1.videoPictureBox12.Visible = True : Form1.videoPictureBox12.Left = 35 _
                : Form1.videoPictureBox12.Top = 45 : Form1.videoPictureBox12.Width = 320 _
                : Form1.videoPictureBox12.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox13.Visible = False Then
                Form1.videoPictureBox13.Visible = True : Form1.videoPictureBox13.Left = 35 _
                : Form1.videoPictureBox13.Top = 45 : Form1.videoPictureBox13.Width = 320 _
                : Form1.videoPictureBox13.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox14.Visible = False Then
                Form1.videoPictureBox14.Visible = True : Form1.videoPictureBox14.Left = 35 _
                : Form1.videoPictureBox14.Top = 45 : Form1.videoPictureBox14.Width = 320 _
                : Form1.videoPictureBox14.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox15.Visible = False Then
                Form1.videoPictureBox15.Visible = True : Form1.videoPictureBox15.Left = 35 _
                : Form1.videoPictureBox15.Top = 45 : Form1.videoPictureBox15.Width = 320 _
                : Form1.videoPictureBox15.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox16.Visible = False Then
                Form1.videoPictureBox16.Visible = True : Form1.videoPictureBox16.Left = 35 _
                : Form1.videoPictureBox16.Top = 45 : Form1.videoPictureBox16.Width = 320 _
                : Form1.videoPictureBox16.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox17.Visible = False Then
                Form1.videoPictureBox17.Visible = True : Form1.videoPictureBox17.Left = 35 _
                : Form1.videoPictureBox17.Top = 45 : Form1.videoPictureBox17.Width = 320 _
                : Form1.videoPictureBox17.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox18.Visible = False Then
                Form1.videoPictureBox18.Visible = True : Form1.videoPictureBox18.Left = 35 _
                : Form1.videoPictureBox18.Top = 45 : Form1.videoPictureBox18.Width = 320 _
                : Form1.videoPictureBox18.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox19.Visible = False Then
                Form1.videoPictureBox19.Visible = True : Form1.videoPictureBox19.Left = 35 _
                : Form1.videoPictureBox19.Top = 45 : Form1.videoPictureBox19.Width = 320 _
                : Form1.videoPictureBox19.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox20.Visible = False Then
                Form1.videoPictureBox20.Visible = True : Form1.videoPictureBox20.Left = 35 _
                : Form1.videoPictureBox20.Top = 45 : Form1.videoPictureBox20.Width = 320 _
                : Form1.videoPictureBox20.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox21.Visible = False Then
                Form1.videoPictureBox21.Visible = True : Form1.videoPictureBox21.Left = 35 _
                : Form1.videoPictureBox21.Top = 45 : Form1.videoPictureBox21.Width = 320 _
                : Form1.videoPictureBox21.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox22.Visible = False Then
                Form1.videoPictureBox22.Visible = True : Form1.videoPictureBox22.Left = 35 _
                : Form1.videoPictureBox22.Top = 45 : Form1.videoPictureBox22.Width = 320 _
                : Form1.videoPictureBox22.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox23.Visible = False Then
                Form1.videoPictureBox23.Visible = True : Form1.videoPictureBox23.Left = 35 _
                : Form1.videoPictureBox23.Top = 45 : Form1.videoPictureBox23.Width = 320 _
                : Form1.videoPictureBox23.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox24.Visible = False Then
                Form1.videoPictureBox24.Visible = True : Form1.videoPictureBox24.Left = 35 _
                : Form1.videoPictureBox24.Top = 45 : Form1.videoPictureBox24.Width = 320 _
                : Form1.videoPictureBox24.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox25.Visible = False Then
                Form1.videoPictureBox25.Visible = True : Form1.videoPictureBox25.Left = 35 _
                : Form1.videoPictureBox25.Top = 45 : Form1.videoPictureBox25.Width = 320 _
                : Form1.videoPictureBox25.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox26.Visible = False Then
                Form1.videoPictureBox26.Visible = True : Form1.videoPictureBox26.Left = 35 _
                : Form1.videoPictureBox26.Top = 45 : Form1.videoPictureBox26.Width = 320 _
                : Form1.videoPictureBox26.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox27.Visible = False Then
                Form1.videoPictureBox27.Visible = True : Form1.videoPictureBox27.Left = 35 _
                : Form1.videoPictureBox27.Top = 45 : Form1.videoPictureBox27.Width = 320 _
                : Form1.videoPictureBox27.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox28.Visible = False Then
                Form1.videoPictureBox28.Visible = True : Form1.videoPictureBox28.Left = 35 _
                : Form1.videoPictureBox28.Top = 45 : Form1.videoPictureBox28.Width = 320 _
                : Form1.videoPictureBox28.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox29.Visible = False Then
                Form1.videoPictureBox29.Visible = True : Form1.videoPictureBox29.Left = 35 _
                : Form1.videoPictureBox29.Top = 45 : Form1.videoPictureBox29.Width = 320 _
                : Form1.videoPictureBox29.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox30.Visible = False Then
                Form1.videoPictureBox30.Visible = True : Form1.videoPictureBox30.Left = 35 _
                : Form1.videoPictureBox30.Top = 45 : Form1.videoPictureBox30.Width = 320 _
                : Form1.videoPictureBox30.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox31.Visible = False Then
                Form1.videoPictureBox31.Visible = True : Form1.videoPictureBox31.Left = 35 _
                : Form1.videoPictureBox31.Top = 45 : Form1.videoPictureBox31.Width = 320 _
                : Form1.videoPictureBox31.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox32.Visible = False Then
                Form1.videoPictureBox32.Visible = True : Form1.videoPictureBox32.Left = 35 _
                : Form1.videoPictureBox32.Top = 45 : Form1.videoPictureBox32.Width = 320 _
                : Form1.videoPictureBox32.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox33.Visible = False Then
                Form1.videoPictureBox33.Visible = True : Form1.videoPictureBox33.Left = 35 _
                : Form1.videoPictureBox33.Top = 45 : Form1.videoPictureBox33.Width = 320 _
                : Form1.videoPictureBox33.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox34.Visible = False Then
                Form1.videoPictureBox34.Visible = True : Form1.videoPictureBox34.Left = 35 _
                : Form1.videoPictureBox34.Top = 45 : Form1.videoPictureBox34.Width = 320 _
                : Form1.videoPictureBox34.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox35.Visible = False Then
                Form1.videoPictureBox35.Visible = True : Form1.videoPictureBox35.Left = 35 _
                : Form1.videoPictureBox35.Top = 45 : Form1.videoPictureBox35.Width = 320 _
                : Form1.videoPictureBox35.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox36.Visible = False Then
                Form1.videoPictureBox36.Visible = True : Form1.videoPictureBox36.Left = 35 _
                : Form1.videoPictureBox36.Top = 45 : Form1.videoPictureBox36.Width = 320 _
                : Form1.videoPictureBox36.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox37.Visible = False Then
                Form1.videoPictureBox37.Visible = True : Form1.videoPictureBox37.Left = 35 _
                : Form1.videoPictureBox37.Top = 45 : Form1.videoPictureBox37.Width = 320 _
                : Form1.videoPictureBox37.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox38.Visible = False Then
                Form1.videoPictureBox38.Visible = True : Form1.videoPictureBox38.Left = 35 _
                : Form1.videoPictureBox38.Top = 45 : Form1.videoPictureBox38.Width = 320 _
                : Form1.videoPictureBox38.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox39.Visible = False Then
                Form1.videoPictureBox39.Visible = True : Form1.videoPictureBox39.Left = 35 _
                : Form1.videoPictureBox39.Top = 45 : Form1.videoPictureBox39.Width = 320 _
                : Form1.videoPictureBox39.Height = 240 : Me.Close() : Exit Sub
            ElseIf Form1.videoPictureBox40.Visible = False Then
                Form1.videoPictureBox40.Visible = True : Form1.videoPictureBox40.Left = 35 _
                : Form1.videoPictureBox40.Top = 45 : Form1.videoPictureBox40.Width = 320 _
                : Form1.videoPictureBox40.Height = 240 : Me.Close() : Exit Sub
            Else
                ' When boxes 1 to 40 are all visible, nothing is shown and the dialog stays open.
                Exit Sub
            End If
        Else : Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Writes True or False for the sound only box to the hd file for number n, where n is
    ''' crntcntrlBox plus one; with crntcntrlBox at 3 the file is videoPictureBox4hd.log.
    ''' FileMode.Create replaces an existing file and needs the temp folder to exist already.
    ''' </summary>
    Public Sub writsondonlytofile()
        'check if selected for sound only 
        Dim ps As Integer = crntcntrlBox.Text
        ps = ps + 1
        Dim myString As String
        Dim myfilestream As System.IO.FileStream
        Dim mystreamwriter As System.IO.StreamWriter
        Dim strmpath As String
        Dim str1 As String

        ' Only the Checked and Unchecked states are turned into text.
        If sondonlyCheckBox.CheckState = CheckState.Checked Then str1 = "True"
        If sondonlyCheckBox.CheckState = CheckState.Unchecked Then str1 = "False"

        ' With ps at 4, the path is StartupPath\temp\videoPictureBox4hd.log.
        strmpath = System.Windows.Forms.Application.StartupPath + "\temp\" + "videoPictureBox" & ps & "hd" & ".log"
        myfilestream = New System.IO.FileStream(strmpath, System.IO.FileMode.Create)
        mystreamwriter = New System.IO.StreamWriter(myfilestream)
        myString = str1.ToString
        mystreamwriter.WriteLine(myString)
        ' Closing the writer flushes the buffered line and also closes the underlying stream, so
        ' the next Close has nothing left to do.
        mystreamwriter.Close()
        myfilestream.Close()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Writes the text of the selected player type to the plyr file for the same number. It relies
    ''' on the guard in browseButton_Click, because a SelectedIndex of -1 would make the Items
    ''' lookup throw.
    ''' </summary>
    Public Sub writTyptofile()
        Dim ps As Integer = crntcntrlBox.Text
        ps = ps + 1
        Dim indx As Integer = ComboBox1.SelectedIndex
        Dim myfilestream As System.IO.FileStream
        Dim mystreamwriter As System.IO.StreamWriter
        Dim strmpath As String
        strmpath = System.Windows.Forms.Application.StartupPath + "\temp\" + "videoPictureBox" & ps & "plyr" & ".log"
        myfilestream = New System.IO.FileStream(strmpath, System.IO.FileMode.Create)
        mystreamwriter = New System.IO.StreamWriter(myfilestream)
        ' The item's text is stored rather than its index.
        mystreamwriter.WriteLine(ComboBox1.Items(indx).ToString)
        mystreamwriter.Close()
        myfilestream.Close()
        System.Windows.Forms.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Writes the chosen media path to the loc file, so TxtBox1 must be filled before this runs; an
    ''' empty TxtBox1 would store an empty line.
    ''' </summary>
    Public Sub writfilpathtofile()
        Dim ps As Integer = crntcntrlBox.Text
        ps = ps + 1
        Dim myfilestream As System.IO.FileStream
        Dim mystreamwriter As System.IO.StreamWriter
        Dim strmpath As String

        strmpath = System.Windows.Forms.Application.StartupPath + "\temp\" + "videoPictureBox" & ps & "loc" & ".log"
        myfilestream = New System.IO.FileStream(strmpath, System.IO.FileMode.Create)
        mystreamwriter = New System.IO.StreamWriter(myfilestream)
        mystreamwriter.WriteLine(TxtBox1.Text)
        mystreamwriter.Close()
        myfilestream.Close()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Stores the full screen choice as True or False in the fs file, following the same path
    ''' pattern and number as the other writers.
    ''' </summary>
    Public Sub writfstofile()
        'check if selected for full screen
        Dim ps As Integer = crntcntrlBox.Text
        ps = ps + 1
        Dim myString As String
        Dim myfilestream As System.IO.FileStream
        Dim mystreamwriter As System.IO.StreamWriter
        Dim strmpath As String
        Dim str1 As String

        If fullscrnCheckBox.CheckState = CheckState.Checked Then str1 = "True"
        If fullscrnCheckBox.CheckState = CheckState.Unchecked Then str1 = "False"

        ' The fs suffix separates this file from the hd, plyr, loc, vs, as and lp files that share
        ' the same number.
        strmpath = System.Windows.Forms.Application.StartupPath + "\temp\" + "videoPictureBox" & ps & "fs" & ".log"
        myfilestream = New System.IO.FileStream(strmpath, System.IO.FileMode.Create)
        'create a StreamWriter to write to the file
        mystreamwriter = New System.IO.StreamWriter(myfilestream)
        myString = str1.ToString
        mystreamwriter.WriteLine(myString)
        mystreamwriter.Close()
        myfilestream.Close()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Stores the visibility choice in the vs file for the same number; when sound only is checked,
    ''' the handler at the end has already cleared this box, so the file gets False.
    ''' </summary>
    Public Sub writcntrlvisibilitytofile()
        'write state of player control visibility to file
        Dim ps As Integer = crntcntrlBox.Text
        ps = ps + 1
        Dim myString As String
        Dim myfilestream As System.IO.FileStream
        Dim mystreamwriter As System.IO.StreamWriter
        Dim strmpath As String
        Dim str1 As String

        If visblityCheckBox.CheckState = CheckState.Checked Then str1 = "True"
        If visblityCheckBox.CheckState = CheckState.Unchecked Then str1 = "False"
        ' For crntcntrlBox at 3 this is videoPictureBox4vs.log in the temp folder.
        strmpath = System.Windows.Forms.Application.StartupPath + "\temp\" + "videoPictureBox" & ps & "vs" & ".log"
        myfilestream = New System.IO.FileStream(strmpath, System.IO.FileMode.Create)
        'create a StreamWriter to write to the file
        mystreamwriter = New System.IO.StreamWriter(myfilestream)
        myString = str1.ToString
        mystreamwriter.WriteLine(myString)
        mystreamwriter.Close()
        myfilestream.Close()
        System.Windows.Forms.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Stores the autostart choice in the as file for the same number as the other writers.
    ''' </summary>
    Public Sub writautostrttofile()
        Dim ps As Integer = crntcntrlBox.Text
        ps = ps + 1
        System.Windows.Forms.Application.DoEvents()
        Dim colorstr As String
        Dim myfilestream As System.IO.FileStream
        Dim mystreamwriter As System.IO.StreamWriter
        ' The path is built before the check state is read; the order makes no difference because
        ' nothing here changes the box.
        Dim strmpath As String = System.Windows.Forms.Application.StartupPath + "\temp\" + "videoPictureBox" & ps & "as" & ".log"
        Dim str1 As String
        'write autostart to file
        If autostrtCheckBox.CheckState = CheckState.Checked Then str1 = "True"
        If autostrtCheckBox.CheckState = CheckState.Unchecked Then str1 = "False"
        myfilestream = New System.IO.FileStream(strmpath, System.IO.FileMode.Create)
        'create a StreamWriter to write to the file
        mystreamwriter = New System.IO.StreamWriter(myfilestream)
        colorstr = str1.ToString
        mystreamwriter.WriteLine(colorstr)
        mystreamwriter.Close()
        myfilestream.Close()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Stores the loop choice in the lp file, one of the seven files written for each control
    ''' number.
    ''' </summary>
    Public Sub writautolooptofile()
        'write loop to file
        Dim ps As Integer = crntcntrlBox.Text
        ps = ps + 1
        System.Windows.Forms.Application.DoEvents()
        Dim colorstr As String
        Dim myfilestream As System.IO.FileStream
        Dim mystreamwriter As System.IO.StreamWriter
        ' For crntcntrlBox at 3 this is videoPictureBox4lp.log in the temp folder.
        Dim strmpath As String = System.Windows.Forms.Application.StartupPath + "\temp\" + "videoPictureBox" & ps & "lp" & ".log"
        Dim str1 As String

        If videoloopCheckBox.CheckState = CheckState.Checked Then str1 = "True"
        If videoloopCheckBox.CheckState = CheckState.Unchecked Then str1 = "False"

        myfilestream = New System.IO.FileStream(strmpath, System.IO.FileMode.Create)
        'create a StreamWriter to write to the file
        mystreamwriter = New System.IO.StreamWriter(myfilestream)
        colorstr = str1.ToString
        mystreamwriter.WriteLine(colorstr)
        mystreamwriter.Close()
        myfilestream.Close()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Seeds crntcntrlBox with Form1's count plus one, so "2" gives 3; browsing replaces this with
    ''' the number of the lowest hidden box before any file is written. Form1.cntvideosBox must hold
    ''' an integer, or the conversion throws.
    ''' </summary>
    Private Sub vdeoplayr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'call number of video controls
        Dim cntrlsSoFar As Integer = Form1.cntvideosBox.Text
        cntrlsSoFar = cntrlsSoFar + 1
        crntcntrlBox.Text = cntrlsSoFar
    End Sub
    ''' <summary>
    ''' Checking sound only clears full screen and visibility, so the fs and vs files written later
    ''' store False next to True in the hd file. Unchecking sound only leaves both boxes as they
    ''' are, and this handler runs only when the sound only box changes.
    ''' </summary>
    Private Sub sondonlyCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sondonlyCheckBox.CheckedChanged
        'if sound control on and full screen then turn off full screen
        If sondonlyCheckBox.CheckState = CheckState.Checked And fullscrnCheckBox.CheckState = CheckState.Checked Then
            fullscrnCheckBox.CheckState = CheckState.Unchecked

        End If
        'if sound only and visible player control on then turn off
        If sondonlyCheckBox.CheckState = CheckState.Checked And visblityCheckBox.CheckState = CheckState.Checked Then
            visblityCheckBox.CheckState = CheckState.Unchecked

        End If
    End Sub
End Class
