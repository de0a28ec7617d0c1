' Handles a click on the frame label by placing a labelled frame for an HTML file on Form1, which
' holds twenty pagframeBox picture boxes, a CurrntCntrl text box, an HTMLMenuItemTextBox and a
' shared OpenFileDialog1 that this handler reconfigures. It counts the visible pagframe controls
' to decide which box comes next, then lets the user pick an .html file and copies it into a
' folder under the startup path named by HTMLMenuItemTextBox. It then stamps the file name onto a
' copy of that box's initial image and records the choice in a per-box log under temp. Finally it
' shows the first hidden box with that image.
Imports System.IO

Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every step runs on the UI thread, and the repeated Application.DoEvents calls let Form1
    ''' repaint and handle pending messages between steps.
    ''' </summary>
    Private Sub Labelfrhtml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labelfrhtml.Click

        Dim I, J As Integer
        I = 0

        Dim im As Image
        For Each VBcontrol In Form1.Controls
            If VBcontrol.visible = True And Microsoft.VisualBasic.Left(VBcontrol.name, 8) = "pagframe" Then
                I = I + 1
            End If
        Next
        Application.DoEvents()
        If I = 0 Then im = Form1.pagframeBox1.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox1"

        If I = 1 Then im = Form1.pagframeBox2.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox2"
        If I = 2 Then im = Form1.pagframeBox3.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox3"
        If I = 3 Then im = Form1.pagframeBox4.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox4"
        If I = 4 Then im = Form1.pagframeBox5.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox5"
        If I = 5 Then im = Form1.pagframeBox6.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox6"
        If I = 6 Then im = Form1.pagframeBox7.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox7"
        If I = 7 Then im = Form1.pagframeBox8.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox8"
        If I = 8 Then im = Form1.pagframeBox9.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox9"
        If I = 9 Then im = Form1.pagframeBox10.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox10"
        If I = 10 Then im = Form1.pagframeBox11.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox11"
        If I = 11 Then im = Form1.pagframeBox12.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox12"
        If I = 12 Then im = Form1.pagframeBox13.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox13"
        If I = 13 Then im = Form1.pagframeBox14.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox14"
        If I = 14 Then im = Form1.pagframeBox15.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox15"
        If I = 15 Then im = Form1.pagframeBox16.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox16"
        If I = 16 Then im = Form1.pagframeBox17.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox17"
        If I = 17 Then im = Form1.pagframeBox18.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox18"
        If I = 18 Then im = Form1.pagframeBox19.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox19"
        If I = 19 Then im = Form1.pagframeBox20.InitialImage : Form1.CurrntCntrl.Text = "pagframeBox20"
        ' Twenty visible frames means every box is in use, so the handler stops before touching
        ' the file system or the dialog.
        If I = 20 Then
            Exit Sub

        Else
        End If

        Application.DoEvents()


        ' The target folder for copied HTML files is the startup folder plus the text of
        ' HTMLMenuItemTextBox. It is created on first use, so the later Exists check passes and
        ' the dialog can open there.
        Dim PagIgDir As String = Application.StartupPath & "\" & Form1.HTMLMenuItemTextBox.Text

        If Directory.Exists(PagIgDir) = False Then
            Directory.CreateDirectory(PagIgDir)
        End If
        Application.DoEvents()
        ' OpenFileDialog1 belongs to Form1 and is reconfigured here, so every property this
        ' handler relies on is set each time rather than assumed from an earlier use.
        Form1.OpenFileDialog1.ShowReadOnly = False
        Form1.OpenFileDialog1.Filter = "HTML Files(*.html)|*.html"
        Form1.OpenFileDialog1.FileName = ""
        Form1.OpenFileDialog1.Title = "Embed HTML"
        Form1.OpenFileDialog1.RestoreDirectory = True

        If Directory.Exists(PagIgDir) Then

            Form1.OpenFileDialog1.InitialDirectory = PagIgDir

        End If
        ' This replaces the title set a few lines above, so the dialog shows Select HTML.
        Form1.OpenFileDialog1.Title = "Select HTML"

        If Form1.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' This covers OK with an empty file name: the handler ends with a message, and nothing
            ' is copied, drawn or logged.
            If Form1.OpenFileDialog1.FileName = "" Then
                MsgBox("No html file selected")
                Exit Sub

            End If

            ' SafeFileName is the name and extension without the folder, and joining it to the
            ' folder of FileName rebuilds the full source path. For example, docs\page.html gives
            ' page.html and then docs\page.html again.
            Dim OrgPic As String = Form1.OpenFileDialog1.SafeFileName.ToString
            Dim SaveToDest As String = System.IO.Path.GetDirectoryName(Form1.OpenFileDialog1.FileName) & "\" & OrgPic
            Application.DoEvents()


            ' A file of the same name already in the target folder is left as it is; the copy runs
            ' only when no such file exists, so nothing is overwritten.
            If IO.File.Exists(PagIgDir & "\" & OrgPic) = False Then

                My.Computer.FileSystem.CopyFile(SaveToDest, PagIgDir & "\" & OrgPic)

            End If

            ' Drawing goes onto a new Bitmap built from the template, so the box's InitialImage
            ' stays unchanged and each placed frame gets its own image.
            Dim PictureBox1 As New Bitmap(im)

            Dim graphicImage As Graphics = Graphics.FromImage(PictureBox1)


            Dim TextToDraw As String = Form1.OpenFileDialog1.SafeFileName.ToString


            Dim drawFont As New Font("Arial", 10)

            Dim drawBrush As New SolidBrush(Color.Blue)


            ' The file name is drawn in blue 10-point Arial, with its top-left corner 14 pixels
            ' right and 15 pixels down from the image corner.
            Dim drawPoint As New PointF(14, 15)

            graphicImage.DrawString(TextToDraw, drawFont, drawBrush, drawPoint)
            ' The Graphics, Font and Brush hold GDI resources, so they are released as soon as the
            ' text is drawn. The bitmap is kept because it becomes a box's Image.
            graphicImage.Dispose() : drawFont.Dispose() : drawBrush.Dispose()


            Application.DoEvents()
            ' There is one log per box: with CurrntCntrl reading pagframeBox3, the path is
            ' temp\pagframeBox3html.log under the startup folder. The temp folder must already
            ' exist, because StreamWriter does not create folders, and an existing log of that
            ' name is overwritten.
            Dim LogPath As String = Application.StartupPath & "\temp\" & Form1.CurrntCntrl.Text & "html.log"
            Dim logFile As New System.IO.StreamWriter(LogPath)

            ' The log holds two lines: the full path of the chosen file followed by a carriage
            ' return, then the bare file name.
            logFile.WriteLine(Form1.OpenFileDialog1.FileName & vbCr)
            Application.DoEvents()
            logFile.WriteLine(TextToDraw)
            logFile.Close()

            Application.DoEvents()


            ' pagframeBox has 11 characters, so J is the length of the number after it. For
            ' pagframeBox12 the length is 13, J is 2 and filenme is 12, and PagIgDir is then
            ' reused to hold temp\pagframeBox12.log.
            J = Len(Form1.CurrntCntrl.Text) - 11
            Dim filenme As String = Microsoft.VisualBasic.Right(Form1.CurrntCntrl.Text, J)
            PagIgDir = Application.StartupPath & "\temp\" & "pagframeBox" & filenme.ToString & ".log"


            ' Boxes are tested in order from 1 to 20. The first hidden one is moved to (35, 45)
            ' and shown with the labelled bitmap, and then the handler ends. This box matches the
            ' name stored in CurrntCntrl and the log only when the visible frames are exactly
            ' boxes 1 through I.
            If Form1.pagframeBox1.Visible = False Then

                Form1.pagframeBox1.Left = 35
                Form1.pagframeBox1.Top = 45
                Form1.pagframeBox1.Visible = True

                Form1.pagframeBox1.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox2.Visible = False Then

                Form1.pagframeBox2.Left = 35
                Form1.pagframeBox2.Top = 45
                Form1.pagframeBox2.Visible = True

                Form1.pagframeBox2.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox3.Visible = False Then

                Form1.pagframeBox3.Left = 35
                Form1.pagframeBox3.Top = 45
                Form1.pagframeBox3.Visible = True

                Form1.pagframeBox3.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox4.Visible = False Then


                Form1.pagframeBox4.Left = 35
                Form1.pagframeBox4.Top = 45
                Form1.pagframeBox4.Visible = True

                Form1.pagframeBox4.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If
            If Form1.pagframeBox5.Visible = False Then


                Form1.pagframeBox5.Left = 35
                Form1.pagframeBox5.Top = 45
                Form1.pagframeBox5.Visible = True

                Form1.pagframeBox5.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox6.Visible = False Then


                Form1.pagframeBox6.Left = 35
                Form1.pagframeBox6.Top = 45
                Form1.pagframeBox6.Visible = True


                Form1.pagframeBox6.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If
            If Form1.pagframeBox7.Visible = False Then

                Form1.pagframeBox7.Left = 35
                Form1.pagframeBox7.Top = 45
                Form1.pagframeBox7.Visible = True

                Form1.pagframeBox7.Image = PictureBox1

                Application.DoEvents()

                Exit Sub
            End If
            If Form1.pagframeBox8.Visible = False Then


                Form1.pagframeBox8.Left = 35
                Form1.pagframeBox8.Top = 45
                Form1.pagframeBox8.Visible = True

                Form1.pagframeBox8.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If


            If Form1.pagframeBox9.Visible = False Then


                Form1.pagframeBox9.Left = 35
                Form1.pagframeBox9.Top = 45
                Form1.pagframeBox9.Visible = True


                Form1.pagframeBox9.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If
            If Form1.pagframeBox10.Visible = False Then


                Form1.pagframeBox10.Left = 35
                Form1.pagframeBox10.Top = 45
                Form1.pagframeBox10.Visible = True

                Form1.pagframeBox10.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If
            If Form1.pagframeBox11.Visible = False Then
                Form1.pagframeBox11.Left = 35
                Form1.pagframeBox11.Top = 45
                Form1.pagframeBox11.Visible = True

                Form1.pagframeBox11.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox12.Visible = False Then
                Form1.pagframeBox12.Left = 35
                Form1.pagframeBox12.Top = 45
                Form1.pagframeBox12.Visible = True
                Form1.pagframeBox12.Image = PictureBox1

                Application.DoEvents()

                Exit Sub
            End If

            If Form1.pagframeBox13.Visible = False Then
                Form1.pagframeBox13.Left = 35
                Form1.pagframeBox13.Top = 45
                Form1.pagframeBox13.Visible = True

                Form1.pagframeBox13.Image = PictureBox1

                Application.DoEvents()

                Exit Sub
            End If
            If Form1.pagframeBox14.Visible = False Then
                Form1.pagframeBox14.Left = 35
                Form1.pagframeBox14.Top = 45
                Form1.pagframeBox14.Visible = True

                Form1.pagframeBox14.Image = PictureBox1

                Application.DoEvents()

                Exit Sub
            End If

            If Form1.pagframeBox15.Visible = False Then
                Form1.pagframeBox15.Left = 35
                Form1.pagframeBox15.Top = 45
                Form1.pagframeBox15.Visible = True
                Form1.pagframeBox15.Image = PictureBox1

                Application.DoEvents()

                Exit Sub
            End If

            If Form1.pagframeBox16.Visible = False Then

                Form1.pagframeBox16.Left = 35
                Form1.pagframeBox16.Top = 45
                Form1.pagframeBox16.Visible = True
                Form1.pagframeBox16.Image = PictureBox1


                Application.DoEvents()
                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox17.Visible = False Then

                Form1.pagframeBox17.Left = 35
                Form1.pagframeBox17.Top = 45
                Form1.pagframeBox17.Visible = True

                Form1.pagframeBox17.Image = PictureBox1


                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox18.Visible = False Then

                Form1.pagframeBox18.Left = 35
                Form1.pagframeBox18.Top = 45
                Form1.pagframeBox18.Visible = True

                Form1.pagframeBox18.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If

            If Form1.pagframeBox19.Visible = False Then

                Form1.pagframeBox19.Left = 35
                Form1.pagframeBox19.Top = 45
                Form1.pagframeBox19.Visible = True

                Form1.pagframeBox19.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If
            If Form1.pagframeBox20.Visible = False Then

                Form1.pagframeBox20.Left = 35
                Form1.pagframeBox20.Top = 45
                Form1.pagframeBox20.Visible = True

                Form1.pagframeBox20.Image = PictureBox1

                Application.DoEvents()
                Exit Sub
            End If
            ' This is reached only when none of the twenty boxes is hidden; the dialog is shown
            ' again, and its result is not acted on.
            If Form1.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            End If

            ' OpenFile opens the file currently named in the dialog for reading, and the returned
            ' stream is closed at once.
            Form1.OpenFileDialog1.OpenFile.Close()


        End If

    End Sub

End Class
