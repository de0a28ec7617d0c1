' The tools form lets the user pick an image file and shows it on the lowest-numbered hidden
' picture box of Form1, out of thirty numbered slots. The click handler makes sure an image folder
' exists under the application's startup directory, named from Form1's imgmenutextBox text, and
' copies the chosen file there unless a file of that name is already present. It then picks a
' slot, records the slot name in Form1.CurrntCntrl.Text, and writes a two-line log for that slot
' in the temp folder before showing and loading the box. The slot is picked twice by two identical
' chains of visibility checks, so both chains must keep the same order for the log and the loaded
' box to match. All state is shared through Form1's controls and its OpenFileDialog1.
Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each click of adPictureBox and does nothing more than reset the dialog when it is
    ''' cancelled. When a file is chosen, the order is copy, pick slot, write log, then show and
    ''' load, and each later step relies on the slot chosen before it.
    ''' </summary>
    Private Sub adPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adPictureBox.Click
        Dim mdir As String
        mdir = Application.StartupPath & "\" & Form1.imgmenutextBox.Text
        ' CreateDirectory also creates any missing parent folders, so a nested name typed in
        ' imgmenutextBox still yields a usable folder.
        If Not IO.Directory.Exists(mdir) Then IO.Directory.CreateDirectory(mdir)
        Form1.OpenFileDialog1.ShowReadOnly = True
        ' Five description and pattern pairs separated by bars; the dialog shows one pair at a
        ' time, so the user switches between them to see files of another type.
        Form1.OpenFileDialog1.Filter = "Bitmap Files(*.bmp)|*.bmp|Icon Files(*.ico)|*.ico|GIF Files(.gif)|*.gif|Jpeg files(*.jpg)|*.jpg|PNG Files(*.png)|*.png"
        Form1.OpenFileDialog1.FileName = ""
        If IO.Directory.Exists(mdir) Then Form1.OpenFileDialog1.InitialDirectory = mdir
        ' This lets the form repaint before more work runs on the UI thread.
        Application.DoEvents()
        Form1.OpenFileDialog1.Title = "Open Picture"
        ' The dialog's result decides whether anything is copied, logged or placed.
        If Form1.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            ' Reset returns every dialog property to its default, which also affects any other
            ' code in Form1 that uses this same dialog.
            Form1.OpenFileDialog1.Reset()
        Else
            ' Guards against an OK result that carries no file name; only a message is shown and
            ' nothing is copied or logged.
            If Form1.OpenFileDialog1.FileName = "" Then
                MsgBox("No image selected")
            Else
                ' Each DoEvents processes pending window messages, so queued input and repaints
                ' can run other handlers between the steps of this method.
                Application.DoEvents()
                ' SafeFileName is the name and extension only; for C:\pics\cat.png it gives
                ' cat.png, which is also the name used inside mdir.
                Dim fname As String = Form1.OpenFileDialog1.SafeFileName.ToString
                ' Rebuilds the full source path from its folder and file name, so for
                ' C:\pics\cat.png, s is C:\pics\cat.png again; this is the path written to the
                ' log.
                Dim s As String = IO.Path.GetDirectoryName(Form1.OpenFileDialog1.FileName) & "\" & fname
                Application.DoEvents()
                ' CopyFile without an overwrite flag raises an error when the target exists, so
                ' this test prevents that. It also means an existing file of the same name in mdir
                ' is kept, even if its content differs from the chosen file.
                If Not IO.File.Exists(mdir & "\" & fname) Then
                    My.Computer.FileSystem.CopyFile(s, mdir & "\" & fname)
                End If
                Application.DoEvents()
                If Not Form1.PictureBox1.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox1"
                ElseIf Not Form1.PictureBox2.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox2"
                ElseIf Not Form1.PictureBox3.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox3"
                ElseIf Not Form1.PictureBox4.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox4"
                ElseIf Not Form1.PictureBox5.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox5"
                ElseIf Not Form1.PictureBox6.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox6"
                ElseIf Not Form1.PictureBox7.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox7"
                ElseIf Not Form1.PictureBox8.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox8"
                ElseIf Not Form1.PictureBox9.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox9"
                ElseIf Not Form1.PictureBox10.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox10"
                ElseIf Not Form1.PictureBox11.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox11"
                ElseIf Not Form1.PictureBox12.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox12"
                ElseIf Not Form1.PictureBox13.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox13"
                ElseIf Not Form1.PictureBox14.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox14"
                ElseIf Not Form1.PictureBox15.Visible Then
                    ' Slots are tested in numeric order, so a box hidden elsewhere in Form1 is
                    ' refilled before any higher-numbered one.
                    Form1.CurrntCntrl.Text = "PictureBox15"
                ElseIf Not Form1.PictureBox16.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox16"
                ElseIf Not Form1.PictureBox17.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox17"
                ElseIf Not Form1.PictureBox18.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox18"
                ElseIf Not Form1.PictureBox19.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox19"
                ElseIf Not Form1.PictureBox20.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox20"
                ElseIf Not Form1.PictureBox21.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox21"
                ElseIf Not Form1.PictureBox22.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox22"
                ElseIf Not Form1.PictureBox23.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox23"
                ElseIf Not Form1.PictureBox24.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox24"
                ElseIf Not Form1.PictureBox25.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox25"
                ElseIf Not Form1.PictureBox26.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox26"
                ElseIf Not Form1.PictureBox27.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox27"
                ElseIf Not Form1.PictureBox28.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox28"
                ElseIf Not Form1.PictureBox29.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox29"
                ElseIf Not Form1.PictureBox30.Visible Then
                    Form1.CurrntCntrl.Text = "PictureBox30"
                Else
                    ' With every slot shown, no slot's log is written over.
                    Exit Sub
                End If
                Dim recfname As String = Application.StartupPath & "\temp\" & Form1.CurrntCntrl.Text & "loc.log"
                Application.DoEvents()
                ' This StreamWriter constructor replaces any existing file, so a slot that is
                ' reused drops its earlier log instead of adding to it.
                Dim reader As New IO.StreamWriter(recfname)
                ' The first log line is the original source path, not the copy in mdir.
                reader.WriteLine(s)
                ' The second log line is the bare file name, which matches the name of the copy
                ' inside mdir.
                reader.WriteLine(fname)
                ' Closing flushes and releases the file before the image loads, so the log is
                ' complete even if loading fails later.
                reader.Close()
                If Not Form1.PictureBox1.Visible Then
                    ' Every slot is placed at the same point, 35 by 45, so each new picture
                    ' appears on top of the same spot until it is moved elsewhere.
                    Form1.PictureBox1.Left = 35
                    Form1.PictureBox1.Top = 45
                    ' Visible is set before Load, so a file that cannot be read as an image leaves
                    ' the box shown without a picture, and its log has already been written.
                    Form1.PictureBox1.Visible = True
                    ' The image is loaded from the file the user chose, not from the copy in mdir.
                    Form1.PictureBox1.Load(Form1.OpenFileDialog1.FileName)
                    ' Lets the newly shown box repaint before the handler returns.
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox2.Visible Then
                    Form1.PictureBox2.Left = 35
                    Form1.PictureBox2.Top = 45
                    Form1.PictureBox2.Visible = True
                    Form1.PictureBox2.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox3.Visible Then
                    Form1.PictureBox3.Left = 35
                    Form1.PictureBox3.Top = 45
                    Form1.PictureBox3.Visible = True
                    Form1.PictureBox3.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox4.Visible Then
                    Form1.PictureBox4.Left = 35
                    Form1.PictureBox4.Top = 45
                    Form1.PictureBox4.Visible = True
                    Form1.PictureBox4.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox5.Visible Then
                    Form1.PictureBox5.Left = 35
                    Form1.PictureBox5.Top = 45
                    Form1.PictureBox5.Visible = True
                    Form1.PictureBox5.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox6.Visible Then
                    Form1.PictureBox6.Left = 35
                    Form1.PictureBox6.Top = 45
                    Form1.PictureBox6.Visible = True
                    Form1.PictureBox6.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox7.Visible Then
                    Form1.PictureBox7.Left = 35
                    Form1.PictureBox7.Top = 45
                    Form1.PictureBox7.Visible = True
                    Form1.PictureBox7.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox8.Visible Then
                    Form1.PictureBox8.Left = 35
                    Form1.PictureBox8.Top = 45
                    Form1.PictureBox8.Visible = True
                    Form1.PictureBox8.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox9.Visible Then
                    Form1.PictureBox9.Left = 35
                    Form1.PictureBox9.Top = 45
                    Form1.PictureBox9.Visible = True
                    Form1.PictureBox9.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox10.Visible Then
                    Form1.PictureBox10.Left = 35
                    Form1.PictureBox10.Top = 45
                    Form1.PictureBox10.Visible = True
                    Form1.PictureBox10.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox11.Visible Then
                    Form1.PictureBox11.Left = 35
                    Form1.PictureBox11.Top = 45
                    Form1.PictureBox11.Visible = True
                    Form1.PictureBox11.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox12.Visible Then
                    Form1.PictureBox12.Left = 35
                    Form1.PictureBox12.Top = 45
                    Form1.PictureBox12.Visible = True
                    Form1.PictureBox12.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox13.Visible Then
                    Form1.PictureBox13.Left = 35
                    Form1.PictureBox13.Top = 45
                    Form1.PictureBox13.Visible = True
                    Form1.PictureBox13.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox14.Visible Then
                    Form1.PictureBox14.Left = 35
                    Form1.PictureBox14.Top = 45
                    Form1.PictureBox14.Visible = True
                    Form1.PictureBox14.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox15.Visible Then
                    Form1.PictureBox15.Left = 35
                    Form1.PictureBox15.Top = 45
                    Form1.PictureBox15.Visible = True
                    Form1.PictureBox15.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox16.Visible Then
                    Form1.PictureBox16.Left = 35
                    Form1.PictureBox16.Top = 45
                    Form1.PictureBox16.Visible = True
                    Form1.PictureBox16.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox17.Visible Then
                    Form1.PictureBox17.Left = 35
                    Form1.PictureBox17.Top = 45
                    Form1.PictureBox17.Visible = True
                    Form1.PictureBox17.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox18.Visible Then
                    Form1.PictureBox18.Left = 35
                    Form1.PictureBox18.Top = 45
                    Form1.PictureBox18.Visible = True
                    Form1.PictureBox18.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox19.Visible Then
                    Form1.PictureBox19.Left = 35
                    Form1.PictureBox19.Top = 45
                    Form1.PictureBox19.Visible = True
                    Form1.PictureBox19.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox20.Visible Then
                    Form1.PictureBox20.Left = 35
                    Form1.PictureBox20.Top = 45
                    Form1.PictureBox20.Visible = True
                    Form1.PictureBox20.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox21.Visible Then
                    Form1.PictureBox21.Left = 35
                    Form1.PictureBox21.Top = 45
                    Form1.PictureBox21.Visible = True
                    Form1.PictureBox21.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox22.Visible Then
                    Form1.PictureBox22.Left = 35
                    Form1.PictureBox22.Top = 45
                    Form1.PictureBox22.Visible = True
                    Form1.PictureBox22.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox23.Visible Then
                    Form1.PictureBox23.Left = 35
                    Form1.PictureBox23.Top = 45
                    Form1.PictureBox23.Visible = True
                    Form1.PictureBox23.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox24.Visible Then
                    Form1.PictureBox24.Left = 35
                    Form1.PictureBox24.Top = 45
                    Form1.PictureBox24.Visible = True
                    Form1.PictureBox24.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox25.Visible Then
                    Form1.PictureBox25.Left = 35
                    Form1.PictureBox25.Top = 45
                    Form1.PictureBox25.Visible = True
                    Form1.PictureBox25.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox26.Visible Then
                    Form1.PictureBox26.Left = 35
                    Form1.PictureBox26.Top = 45
                    Form1.PictureBox26.Visible = True
                    Form1.PictureBox26.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox27.Visible Then
                    Form1.PictureBox27.Left = 35
                    Form1.PictureBox27.Top = 45
                    Form1.PictureBox27.Visible = True
                    Form1.PictureBox27.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox28.Visible Then
                    Form1.PictureBox28.Left = 35
                    Form1.PictureBox28.Top = 45
                    Form1.PictureBox28.Visible = True
                    Form1.PictureBox28.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox29.Visible Then
                    Form1.PictureBox29.Left = 35
                    Form1.PictureBox29.Top = 45
                    Form1.PictureBox29.Visible = True
                    Form1.PictureBox29.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                ElseIf Not Form1.PictureBox30.Visible Then
                    Form1.PictureBox30.Left = 35
                    Form1.PictureBox30.Top = 45
                    Form1.PictureBox30.Visible = True
                    ' Last slot: after this box is shown, a later click finds every box visible
                    ' and returns before logging or loading.
                    Form1.PictureBox30.Load(Form1.OpenFileDialog1.FileName)
                    Application.DoEvents()
                End If
            End If
        End If
    End Sub
End Class
