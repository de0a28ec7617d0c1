' Lets the user attach an HTML page to the next free page frame on Form1. A click on the label
' counts the visible frame controls, picks the matching frame's start image and records that
' frame's name in Form1.CurrntCntrl. It then copies the chosen HTML file into a folder under the
' application directory and stamps the file name onto a copy of the image. Finally it writes a
' two-line log for the frame under the temp folder and shows the stamped image in the first hidden
' frame. All state lives on Form1: its twenty pagframeBox picture boxes, its OpenFileDialog1, the
' folder-name text box and CurrntCntrl, whose text must be set before the log path is built.
Imports System.IO

Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole embed flow in one pass, filling at most one frame per click. Once twenty
    ''' matching controls are visible, further clicks do nothing.
    ''' </summary>
    Private Sub hmltLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hmltLabel.Click
        ' Counts visible top-level Form1 controls whose name begins with pagframe. With frames 1
        ' to 3 showing, the count is 3, which selects pagframeBox4 below. Any other visible
        ' control with that prefix also raises the count.
        Dim intCt As Integer = 0
        For Each ctrl In Form1.Controls
            If ctrl.visible = True And Microsoft.VisualBasic.Left(ctrl.name, 8) = "pagframe" Then
                intCt += 1
            End If
        Next
        Application.DoEvents()
        Dim imgset As Image
        ' A count of n selects frame n+1: its InitialImage becomes the template, and its name goes
        ' into CurrntCntrl.Text, which later names the log file. Each single-line If runs both
        ' statements after the colon only when its test holds.
        If intCt = 0 Then imgset = Form1.pagframeBox1.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox1"
        If intCt = 1 Then imgset = Form1.pagframeBox2.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox2"
        If intCt = 2 Then imgset = Form1.pagframeBox3.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox3"
        If intCt = 3 Then imgset = Form1.pagframeBox4.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox4"
        If intCt = 4 Then imgset = Form1.pagframeBox5.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox5"
        If intCt = 5 Then imgset = Form1.pagframeBox6.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox6"
        If intCt = 6 Then imgset = Form1.pagframeBox7.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox7"
        If intCt = 7 Then imgset = Form1.pagframeBox8.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox8"
        If intCt = 8 Then imgset = Form1.pagframeBox9.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox9"
        If intCt = 9 Then imgset = Form1.pagframeBox10.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox10"
        If intCt = 10 Then imgset = Form1.pagframeBox11.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox11"
        If intCt = 11 Then imgset = Form1.pagframeBox12.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox12"
        If intCt = 12 Then imgset = Form1.pagframeBox13.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox13"
        If intCt = 13 Then imgset = Form1.pagframeBox14.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox14"
        If intCt = 14 Then imgset = Form1.pagframeBox15.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox15"
        If intCt = 15 Then imgset = Form1.pagframeBox16.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox16"
        If intCt = 16 Then imgset = Form1.pagframeBox17.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox17"
        If intCt = 17 Then imgset = Form1.pagframeBox18.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox18"
        If intCt = 18 Then imgset = Form1.pagframeBox19.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox19"
        If intCt = 19 Then imgset = Form1.pagframeBox20.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox20"
        ' With twenty frames visible, the empty branch ends the click without any dialog, copy or
        ' log.
        If intCt = 20 Then
        Else
            Application.DoEvents()
            Dim FolderLocA As String
            ' The target folder is the application directory plus the name typed in
            ' HTMLMenuItemTextBox, so About gives StartupPath\About. It is created on demand so
            ' that the copy below has somewhere to go.
            FolderLocA = Application.StartupPath + "\" + Form1.HTMLMenuItemTextBox.Text
            If Directory.Exists(FolderLocA) = False Then
                Directory.CreateDirectory(FolderLocA)
            End If
            Application.DoEvents()
            ' The dialog settings are set again on every click because OpenFileDialog1 is shared
            ' on Form1. The later Title assignment replaces this one, so the dialog shows Select
            ' HTML.
            Form1.OpenFileDialog1.ShowReadOnly = False
            Form1.OpenFileDialog1.Filter = "HTML Files(*.html)|*.html"
            Form1.OpenFileDialog1.FileName = ""
            Form1.OpenFileDialog1.Title = ("Embed HTML").ToString()
            Form1.OpenFileDialog1.RestoreDirectory = True
            ' Once the folder has been created above, this test holds, so browsing starts in the
            ' target folder.
            If Directory.Exists(FolderLocA) = True Then
                Form1.OpenFileDialog1.InitialDirectory = FolderLocA
            End If
            Form1.OpenFileDialog1.Title = "Select HTML"
            ' Cancelling the dialog leaves without copying anything.
            If Form1.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' An OK result with an empty name stops here with a message, before any file or
                ' image work.
                If Form1.OpenFileDialog1.FileName = "" Then
                    MsgBox("No html file selected")
                    Exit Sub
                End If
                Dim selfile1, selfile2 As String
                ' SafeFileName is the bare name with its extension, such as page.html. Joining it
                ' to the chosen file's directory rebuilds the full source path.
                selfile1 = Form1.OpenFileDialog1.SafeFileName.ToString()
                selfile2 = Path.GetDirectoryName(Form1.OpenFileDialog1.FileName) + "\" + selfile1
                Application.DoEvents()
                ' Copies only when no file of that name is already in the target folder, so an
                ' existing copy is kept unchanged and CopyFile, called here without overwrite, is
                ' never asked to replace it. Picking a file that already sits inside the folder
                ' skips the copy as well.
                If File.Exists(FolderLocA + "\" + selfile1) = False Then
                    My.Computer.FileSystem.CopyFile(selfile2, FolderLocA + "\" + selfile1)
                End If

                ' Drawing goes onto a new bitmap built from the template, so the frame's
                ' InitialImage itself stays unmarked for later clicks.
                Dim workImg As New Bitmap(imgset)
                Dim DrawArea As Graphics = Graphics.FromImage(workImg)
                Dim shoLen As Integer
                Dim shoName As String

                ' The file name is written in blue 10-point Arial at (14, 15) inside the image.
                Dim setFont As New Font("Arial", 10)
                Dim stringBrush As New SolidBrush(Drawing.Color.Blue)
                Dim stringPoint As New PointF(14, 15)
                Dim outtext As String
                outtext = Form1.OpenFileDialog1.SafeFileName.ToString()
                DrawArea.DrawString(outtext, setFont, stringBrush, stringPoint)
                ' The graphics, font and brush are released here. workImg is kept alive because a
                ' PictureBox takes it as its Image below.
                DrawArea.Dispose() : setFont.Dispose() : stringBrush.Dispose()
                Application.DoEvents()

                ' The log path follows the chosen frame, for example temp\pagframeBox4.log. The
                ' temp folder must already exist, since nothing here creates it. StreamWriter
                ' replaces any earlier log for that frame.
                Dim text As String = Application.StartupPath + "\temp\" + Form1.CurrntCntrl.Text + ".log"
                Dim sw As StreamWriter = New StreamWriter(text)
                ' The first line is the full source path with a trailing carriage return before
                ' WriteLine's own line break. The second line is the bare file name.
                sw.WriteLine(Form1.OpenFileDialog1.FileName + vbCr)
                Application.DoEvents()
                sw.WriteLine(outtext)
                sw.Close()
                Application.DoEvents()

                ' pagframeBox is 11 characters long, so this keeps only the frame's number. For
                ' example, pagframeBox12 has length 13, which gives 2 characters, and the result
                ' is 12.
                shoLen = Len(Form1.CurrntCntrl.Text) - 11
                shoName = Microsoft.VisualBasic.Right(Form1.CurrntCntrl.Text, shoLen)
                ' Shows the stamped image in the first hidden frame, checking frames in order from
                ' 1 to 20, and leaves after the first match. This box is the same one the count
                ' chose only while the visible frames are exactly 1 up to n. Every new frame is
                ' placed at (35, 45), so each one appears at the same spot.
                If Form1.pagframeBox1.Visible = False Then
                    Form1.pagframeBox1.Left = 35
                    Form1.pagframeBox1.Top = 45
                    Form1.pagframeBox1.Visible = True
                    Form1.pagframeBox1.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox2.Visible = False Then
                    Form1.pagframeBox2.Left = 35
                    Form1.pagframeBox2.Top = 45
                    Form1.pagframeBox2.Visible = True
                    Form1.pagframeBox2.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox3.Visible = False Then
                    Form1.pagframeBox3.Left = 35
                    Form1.pagframeBox3.Top = 45
                    Form1.pagframeBox3.Visible = True
                    Form1.pagframeBox3.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox4.Visible = False Then
                    Form1.pagframeBox4.Left = 35
                    Form1.pagframeBox4.Top = 45
                    Form1.pagframeBox4.Visible = True
                    Form1.pagframeBox4.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox5.Visible = False Then
                    Form1.pagframeBox5.Left = 35
                    Form1.pagframeBox5.Top = 45
                    Form1.pagframeBox5.Visible = True
                    Form1.pagframeBox5.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox6.Visible = False Then
                    Form1.pagframeBox6.Left = 35
                    Form1.pagframeBox6.Top = 45
                    Form1.pagframeBox6.Visible = True
                    Form1.pagframeBox6.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox7.Visible = False Then
                    Form1.pagframeBox7.Left = 35
                    Form1.pagframeBox7.Top = 45
                    Form1.pagframeBox7.Visible = True
                    Form1.pagframeBox7.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox8.Visible = False Then
                    Form1.pagframeBox8.Left = 35
                    Form1.pagframeBox8.Top = 45
                    Form1.pagframeBox8.Visible = True
                    Form1.pagframeBox8.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox9.Visible = False Then
                    Form1.pagframeBox9.Left = 35
                    Form1.pagframeBox9.Top = 45
                    Form1.pagframeBox9.Visible = True
                    Form1.pagframeBox9.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox10.Visible = False Then
                    Form1.pagframeBox10.Left = 35
                    Form1.pagframeBox10.Top = 45
                    Form1.pagframeBox10.Visible = True
                    Form1.pagframeBox10.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If


                If Form1.pagframeBox11.Visible = False Then
                    Form1.pagframeBox11.Left = 35
                    Form1.pagframeBox11.Top = 45
                    Form1.pagframeBox11.Visible = True
                    Form1.pagframeBox11.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox12.Visible = False Then
                    Form1.pagframeBox12.Left = 35
                    Form1.pagframeBox12.Top = 45
                    Form1.pagframeBox12.Visible = True
                    Form1.pagframeBox12.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox13.Visible = False Then
                    Form1.pagframeBox13.Left = 35
                    Form1.pagframeBox13.Top = 45
                    Form1.pagframeBox13.Visible = True
                    Form1.pagframeBox13.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox14.Visible = False Then
                    Form1.pagframeBox14.Left = 35
                    Form1.pagframeBox14.Top = 45
                    Form1.pagframeBox14.Visible = True
                    Form1.pagframeBox14.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                If Form1.pagframeBox15.Visible = False Then
                    Form1.pagframeBox15.Left = 35
                    Form1.pagframeBox15.Top = 45
                    Form1.pagframeBox15.Visible = True
                    Form1.pagframeBox15.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox16.Visible = False Then
                    Form1.pagframeBox16.Left = 35
                    Form1.pagframeBox16.Top = 45
                    Form1.pagframeBox16.Visible = True
                    Form1.pagframeBox16.Image = workImg
                    Application.DoEvents()
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox17.Visible = False Then
                    Form1.pagframeBox17.Left = 35
                    Form1.pagframeBox17.Top = 45
                    Form1.pagframeBox17.Visible = True
                    Form1.pagframeBox17.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox18.Visible = False Then
                    Form1.pagframeBox18.Left = 35
                    Form1.pagframeBox18.Top = 45
                    Form1.pagframeBox18.Visible = True
                    Form1.pagframeBox18.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox19.Visible = False Then
                    Form1.pagframeBox19.Left = 35
                    Form1.pagframeBox19.Top = 45
                    Form1.pagframeBox19.Visible = True
                    Form1.pagframeBox19.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If
                If Form1.pagframeBox20.Visible = False Then
                    Form1.pagframeBox20.Left = 35
                    Form1.pagframeBox20.Top = 45
                    Form1.pagframeBox20.Visible = True
                    Form1.pagframeBox20.Image = workImg
                    Application.DoEvents()
                    Exit Sub
                End If

                ' Reached only when none of the twenty frames is hidden. The dialog is shown
                ' again, its result is not acted on, and the selected file is opened and at once
                ' closed.
                If Form1.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                End If
                Form1.OpenFileDialog1.OpenFile.Close()

            End If

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    Private Sub txtAreaBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAreaBox.TextChanged

    End Sub

End Class
