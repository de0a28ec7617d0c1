' Adds one sound playback placeholder to the main form and saves its settings as small one-line
' text files in the application's startup folder. The browse click finds the lowest-numbered
' hidden soundPictureBox on Form1 and takes its number N. It then lets the user pick a file and
' writes four files named soundPictureBoxN followed by lp, as, vs or loc and ".log": the loop,
' autostart and visibility check boxes as True or False, and the chosen path. The writers take N
' from crntcntrlBox, which must hold N minus one before they run, and they write nothing back to
' that box. After the writes, Form1.cntsoundsBox is set to N, placeholder N is made visible at a
' fixed position and size, and the dialog closes.
Imports System.IO

Public Class sondplyer
    ''' <summary>
    ''' Nothing in this class reads or sets this field; the code below reaches the main form through
    ''' the default instance Form1 instead.
    ''' </summary>
    Public myCaller As Form1

    ''' <summary>
    ''' Closes the dialog without writing any settings file or showing a placeholder.
    ''' </summary>
    Private Sub cnclButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnclButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs the whole add sequence: limit check, choose N, pick a file, write the four settings
    ''' files, then show placeholder N on Form1. Each early Exit Sub leaves Form1 and the files
    ''' unchanged.
    ''' </summary>
    Private Sub brwseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brwseButton.Click


        ' Declared as Object so visible and name are read late-bound from whatever control type
        ' the collection yields.
        Dim ctrl As Object
        Dim cnt As String
        ' Counts placeholders already shown, for the page limit below.
        cnt = 0
        ' Form1.Controls lists only the controls placed directly on the form, so a sound control
        ' inside a panel or group box is not counted here.
        For Each ctrl In Form1.Controls

            ' Any visible control whose name begins with sound counts, not only the picture boxes;
            ' And evaluates both sides, so every control's name is read.
            If ctrl.visible = True And Strings.Left(ctrl.name.ToString, 5) = "sound" Then cnt = cnt + 1
        Next ctrl

        ' Forty equals the number of placeholder blocks below, soundPictureBox1 to
        ' soundPictureBox40; the test is for exactly 40 matching visible controls, and when it
        ' holds the click ends before anything is written.
        If cnt = 40 Then
            MsgBox("Page limit reached for sound playback controls")
            Exit Sub
        End If
        ' This replaces the value set in Load: the file number is that of the lowest hidden
        ' placeholder, the one shown below, rather than the visible count or cntsoundsBox.
        cnt = 0
        ' Controls looks each placeholder up by name. With boxes 1 and 2 visible and 3 hidden, cnt
        ' goes 0, 1, 2 and stops, so crntcntrlBox gets 2 and N is 3.
        Do While Form1.Controls("soundPictureBox" & (cnt + 1)).Visible
            cnt = cnt + 1
        Loop
        ' Every writer method reads this box and adds one, so it must hold N minus one before they
        ' are called.
        Me.crntcntrlBox.Text = cnt
        ' Clearing the name keeps the dialog from offering the previous choice as its default.
        Me.OpenFileDialog1.FileName = ""
        Dim dlgResult As Windows.Forms.DialogResult = OpenFileDialog1.ShowDialog
        ' Cancel returns before any file is written, so no placeholder is shown without its
        ' settings files; the dialog stays open.
        If dlgResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Only OK copies the chosen path into TextBox1, which is the text writfilpathtofile later
        ' saves.
        If dlgResult = Windows.Forms.DialogResult.OK Then
            Me.TextBox1.Text = OpenFileDialog1.FileName
            Application.DoEvents()
        End If
        ' All four writers derive the same N from crntcntrlBox, so their order among themselves
        ' does not change the file names; each DoEvents processes pending window messages between
        ' the writes.
        writautolooptofile()
        Application.DoEvents()
        writautostrttofile()
        Application.DoEvents()
        writvisibilitytofile()
        Application.DoEvents()
        writfilpathtofile()
        Dim cnt2 As Integer
        Application.DoEvents()
        ' Recomputes N the same way as the writers and stores it in Form1.cntsoundsBox, the value
        ' writvisibilitytofile and writfilpathtofile have already put there.
        cnt2 = CInt(Me.crntcntrlBox.Text)
        cnt2 = cnt2 + 1
        Form1.cntsoundsBox.Text = cnt2

        ' Each block below shows the lowest-numbered hidden placeholder at (5, 25), 200 by 100,
        ' then closes the dialog. It finds the same placeholder that gave the file number N.
        If Form1.soundPictureBox1.Visible = False Then
            ' Every placeholder gets the same position and size, so each new one appears at that
            ' spot, 200 pixels wide and 100 high.
            Form1.soundPictureBox1.Visible = True
            Form1.soundPictureBox1.Left = 5
            Form1.soundPictureBox1.Top = 25
            Form1.soundPictureBox1.Height = 100
            Form1.soundPictureBox1.Width = 200
            ' Closing and leaving here means one click shows one placeholder; later blocks run
            ' only when every lower-numbered box is already visible.
            Me.Close()
            Exit Sub
        End If

        ' Reached only when soundPictureBox1 is visible. For example, with only box 1 visible, N
        ' was 2 and the files written were soundPictureBox2 with each suffix.
        If Form1.soundPictureBox2.Visible = False Then
            Form1.soundPictureBox2.Visible = True
            Form1.soundPictureBox2.Left = 5
            Form1.soundPictureBox2.Top = 25
            Form1.soundPictureBox2.Height = 100
            Form1.soundPictureBox2.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox3.Visible = False Then
            Form1.soundPictureBox3.Visible = True
            Form1.soundPictureBox3.Left = 5
            Form1.soundPictureBox3.Top = 25
            Form1.soundPictureBox3.Height = 100
            Form1.soundPictureBox3.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox4.Visible = False Then
            Form1.soundPictureBox4.Visible = True
            Form1.soundPictureBox4.Left = 5
            Form1.soundPictureBox4.Top = 25
            Form1.soundPictureBox4.Height = 100
            Form1.soundPictureBox4.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox5.Visible = False Then
            Form1.soundPictureBox5.Visible = True
            Form1.soundPictureBox5.Left = 5
            Form1.soundPictureBox5.Top = 25
            Form1.soundPictureBox5.Height = 100
            Form1.soundPictureBox5.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox6.Visible = False Then
            Form1.soundPictureBox6.Visible = True
            Form1.soundPictureBox6.Left = 5
            Form1.soundPictureBox6.Top = 25
            Form1.soundPictureBox6.Height = 100
            Form1.soundPictureBox6.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox7.Visible = False Then
            Form1.soundPictureBox7.Visible = True
            Form1.soundPictureBox7.Left = 5
            Form1.soundPictureBox7.Top = 25
            Form1.soundPictureBox7.Height = 100
            Form1.soundPictureBox7.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox8.Visible = False Then
            Form1.soundPictureBox8.Visible = True
            Form1.soundPictureBox8.Left = 5
            Form1.soundPictureBox8.Top = 25
            Form1.soundPictureBox8.Height = 100
            Form1.soundPictureBox8.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox9.Visible = False Then
            Form1.soundPictureBox9.Visible = True
            Form1.soundPictureBox9.Left = 5
            Form1.soundPictureBox9.Top = 25
            Form1.soundPictureBox9.Height = 100
            Form1.soundPictureBox9.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox10.Visible = False Then
            Form1.soundPictureBox10.Visible = True
            Form1.soundPictureBox10.Left = 5
            Form1.soundPictureBox10.Top = 25
            Form1.soundPictureBox10.Height = 100
            Form1.soundPictureBox10.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox11.Visible = False Then
            Form1.soundPictureBox11.Visible = True
            Form1.soundPictureBox11.Left = 5
            Form1.soundPictureBox11.Top = 25
            Form1.soundPictureBox11.Height = 100
            Form1.soundPictureBox11.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox12.Visible = False Then
            Form1.soundPictureBox12.Visible = True
            Form1.soundPictureBox12.Left = 5
            Form1.soundPictureBox12.Top = 25
            Form1.soundPictureBox12.Height = 100
            Form1.soundPictureBox12.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox13.Visible = False Then
            Form1.soundPictureBox13.Visible = True
            Form1.soundPictureBox13.Left = 5
            Form1.soundPictureBox13.Top = 25
            Form1.soundPictureBox13.Height = 100
            Form1.soundPictureBox13.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox14.Visible = False Then
            Form1.soundPictureBox14.Visible = True
            Form1.soundPictureBox14.Left = 5
            Form1.soundPictureBox14.Top = 25
            Form1.soundPictureBox14.Height = 100
            Form1.soundPictureBox14.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox15.Visible = False Then
            Form1.soundPictureBox15.Visible = True
            Form1.soundPictureBox15.Left = 5
            Form1.soundPictureBox15.Top = 25
            Form1.soundPictureBox15.Height = 100
            Form1.soundPictureBox15.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox16.Visible = False Then
            Form1.soundPictureBox16.Visible = True
            Form1.soundPictureBox16.Left = 5
            Form1.soundPictureBox16.Top = 25
            Form1.soundPictureBox16.Height = 100
            Form1.soundPictureBox16.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox17.Visible = False Then
            Form1.soundPictureBox17.Visible = True
            Form1.soundPictureBox17.Left = 5
            Form1.soundPictureBox17.Top = 25
            Form1.soundPictureBox17.Height = 100
            Form1.soundPictureBox17.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox18.Visible = False Then
            Form1.soundPictureBox18.Visible = True
            Form1.soundPictureBox18.Left = 5
            Form1.soundPictureBox18.Top = 25
            Form1.soundPictureBox18.Height = 100
            Form1.soundPictureBox18.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox19.Visible = False Then
            Form1.soundPictureBox19.Visible = True
            Form1.soundPictureBox19.Left = 5
            Form1.soundPictureBox19.Top = 25
            Form1.soundPictureBox19.Height = 100
            Form1.soundPictureBox19.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox20.Visible = False Then
            Form1.soundPictureBox20.Visible = True
            Form1.soundPictureBox20.Left = 5
            Form1.soundPictureBox20.Top = 25
            Form1.soundPictureBox20.Height = 100
            Form1.soundPictureBox20.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox21.Visible = False Then
            Form1.soundPictureBox21.Visible = True
            Form1.soundPictureBox21.Left = 5
            Form1.soundPictureBox21.Top = 25
            Form1.soundPictureBox21.Height = 100
            Form1.soundPictureBox21.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox22.Visible = False Then
            Form1.soundPictureBox22.Visible = True
            Form1.soundPictureBox22.Left = 5
            Form1.soundPictureBox22.Top = 25
            Form1.soundPictureBox22.Height = 100
            Form1.soundPictureBox22.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox23.Visible = False Then
            Form1.soundPictureBox23.Visible = True
            Form1.soundPictureBox23.Left = 5
            Form1.soundPictureBox23.Top = 25
            Form1.soundPictureBox23.Height = 100
            Form1.soundPictureBox23.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox24.Visible = False Then
            Form1.soundPictureBox24.Visible = True
            Form1.soundPictureBox24.Left = 5
            Form1.soundPictureBox24.Top = 25
            Form1.soundPictureBox24.Height = 100
            Form1.soundPictureBox24.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox25.Visible = False Then
            Form1.soundPictureBox25.Visible = True
            Form1.soundPictureBox25.Left = 5
            Form1.soundPictureBox25.Top = 25
            Form1.soundPictureBox25.Height = 100
            Form1.soundPictureBox25.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox26.Visible = False Then
            Form1.soundPictureBox26.Visible = True
            Form1.soundPictureBox26.Left = 5
            Form1.soundPictureBox26.Top = 25
            Form1.soundPictureBox26.Height = 100
            Form1.soundPictureBox26.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox27.Visible = False Then
            Form1.soundPictureBox27.Visible = True
            Form1.soundPictureBox27.Left = 5
            Form1.soundPictureBox27.Top = 25
            Form1.soundPictureBox27.Height = 100
            Form1.soundPictureBox27.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox28.Visible = False Then
            Form1.soundPictureBox28.Visible = True
            Form1.soundPictureBox28.Left = 5
            Form1.soundPictureBox28.Top = 25
            Form1.soundPictureBox28.Height = 100
            Form1.soundPictureBox28.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox29.Visible = False Then
            Form1.soundPictureBox29.Visible = True
            Form1.soundPictureBox29.Left = 5
            Form1.soundPictureBox29.Top = 25
            Form1.soundPictureBox29.Height = 100
            Form1.soundPictureBox29.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox30.Visible = False Then
            Form1.soundPictureBox30.Visible = True
            Form1.soundPictureBox30.Left = 5
            Form1.soundPictureBox30.Top = 25
            Form1.soundPictureBox30.Height = 100
            Form1.soundPictureBox30.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox31.Visible = False Then
            Form1.soundPictureBox31.Visible = True
            Form1.soundPictureBox31.Left = 5
            Form1.soundPictureBox31.Top = 25
            Form1.soundPictureBox31.Height = 100
            Form1.soundPictureBox31.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox32.Visible = False Then
            Form1.soundPictureBox32.Visible = True
            Form1.soundPictureBox32.Left = 5
            Form1.soundPictureBox32.Top = 25
            Form1.soundPictureBox32.Height = 100
            Form1.soundPictureBox32.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox33.Visible = False Then
            Form1.soundPictureBox33.Visible = True
            Form1.soundPictureBox33.Left = 5
            Form1.soundPictureBox33.Top = 25
            Form1.soundPictureBox33.Height = 100
            Form1.soundPictureBox33.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox34.Visible = False Then
            Form1.soundPictureBox34.Visible = True
            Form1.soundPictureBox34.Left = 5
            Form1.soundPictureBox34.Top = 25
            Form1.soundPictureBox34.Height = 100
            Form1.soundPictureBox34.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox35.Visible = False Then
            Form1.soundPictureBox35.Visible = True
            Form1.soundPictureBox35.Left = 5
            Form1.soundPictureBox35.Top = 25
            Form1.soundPictureBox35.Height = 100
            Form1.soundPictureBox35.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox36.Visible = False Then
            Form1.soundPictureBox36.Visible = True
            Form1.soundPictureBox36.Left = 5
            Form1.soundPictureBox36.Top = 25
            Form1.soundPictureBox36.Height = 100
            Form1.soundPictureBox36.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox37.Visible = False Then
            Form1.soundPictureBox37.Visible = True
            Form1.soundPictureBox37.Left = 5
            Form1.soundPictureBox37.Top = 25
            Form1.soundPictureBox37.Height = 100
            Form1.soundPictureBox37.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox38.Visible = False Then
            Form1.soundPictureBox38.Visible = True
            Form1.soundPictureBox38.Left = 5
            Form1.soundPictureBox38.Top = 25
            Form1.soundPictureBox38.Height = 100
            Form1.soundPictureBox38.Width = 200
            Me.Close()
            Exit Sub
        End If

        If Form1.soundPictureBox39.Visible = False Then
            Form1.soundPictureBox39.Visible = True
            Form1.soundPictureBox39.Left = 5
            Form1.soundPictureBox39.Top = 25
            Form1.soundPictureBox39.Height = 100
            Form1.soundPictureBox39.Width = 200
            Me.Close()
            Exit Sub
        End If

        ' The last block: when boxes 1 to 39 are visible, N is 40 and this one is shown.
        If Form1.soundPictureBox40.Visible = False Then
            Form1.soundPictureBox40.Visible = True
            Form1.soundPictureBox40.Left = 5
            Form1.soundPictureBox40.Top = 25
            Form1.soundPictureBox40.Height = 100
            Form1.soundPictureBox40.Width = 200
            Me.Close()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Saves the path in TextBox1 as one line in soundPictureBoxN loc.log under the startup folder,
    ''' then records N in Form1.cntsoundsBox.
    ''' </summary>
    Public Sub writfilpathtofile()

        Dim outputStream1 As FileStream 'declares an output stream which can be attached to a file
        Dim cntns As Integer
        ' N is crntcntrlBox plus one; with crntcntrlBox at 2 the file is soundPictureBox3loc.log.
        ' Text that is not numeric makes CInt throw an InvalidCastException.
        cntns = CInt(Me.crntcntrlBox.Text)
        cntns = cntns + 1
        ' FileMode.Create below creates the file or empties an existing one, so choosing a file
        ' again for the same N replaces the old path.
        Dim file1 As String 'a string to hold the file path

        'the file path for storing the text box contents
        
        file1 = Application.StartupPath & "\soundPictureBox" & cntns & "loc.log"

        ' the stuff to write the contents to the file:

        outputStream1 = New FileStream(file1, FileMode.Create)
        ' a new output stream to write to the file
        Dim writer1 As New StreamWriter(outputStream1)
        ' the file to be written by its output stream
        writer1.WriteLine(Me.TextBox1.Text) ' writes the text box contents to the file
        ' Closing the writer flushes the buffered line and also closes the FileStream under it, so
        ' the following Close has nothing left to do.
        writer1.Close()
        outputStream1.Close()
        Application.DoEvents()

        ' Stores N as the count on Form1, which the next dialog's Load adds one to.
        Form1.cntsoundsBox.Text = cntns
     
    End Sub
    ''' <summary>
    ''' Writes True or False for the visibility check box to soundPictureBoxN vs.log, overwriting
    ''' any earlier file for that N.
    ''' </summary>
    Public Sub writvisibilitytofile()

        Dim outputStream1 As FileStream 'declares an output stream which can be attached to a file
        Dim cntns As Integer
        ' Uses the same N as the other writers, crntcntrlBox plus one.
        cntns = CInt(Me.crntcntrlBox.Text)
        cntns = cntns + 1
        Dim file1 As String 'a string to hold the file path
        Dim file1txt As String   ' a string to hold the contents of the text box

        'the file path for storing the text box contents

        file1 = Application.StartupPath & "\soundPictureBox" & cntns & "vs.log"
        ' the contents of the text box to be stored

        If vsblityCheckBox.CheckState = CheckState.Checked Then file1txt = "True"
        ' Only the Checked and Unchecked states assign a value, so the line written is True or
        ' False.
        If vsblityCheckBox.CheckState = CheckState.Unchecked Then file1txt = "False"
        ' the stuff to write the contents to the file:

        outputStream1 = New FileStream(file1, FileMode.Create)
        ' a new output stream to write to the file
        Dim writer1 As New StreamWriter(outputStream1)
        ' the file to be written by its output stream
        writer1.WriteLine(file1txt.ToString) ' writes the text box contents to the file
        ' The writer is closed before the stream so its buffered line reaches the file.
        writer1.Close()
        outputStream1.Close()
        Application.DoEvents()

        ' Sets Form1.cntsoundsBox to N, as writfilpathtofile also does; the browse click sets it
        ' once more after both have run.
        Form1.cntsoundsBox.Text = cntns
     

    End Sub
    ''' <summary>
    ''' Writes the autostart check box as True or False to soundPictureBoxN as.log; unlike the
    ''' visibility and path writers it leaves Form1.cntsoundsBox alone.
    ''' </summary>
    Public Sub writautostrttofile()

        Dim outputStream1 As FileStream 'declares an output stream which can be attached to a file
        Dim cntns As Integer
        ' With crntcntrlBox at 0 on an empty page, N is 1 and the file is soundPictureBox1as.log.
        cntns = CInt(Me.crntcntrlBox.Text)
        cntns = cntns + 1
        Application.DoEvents()

        Dim file1 As String 'a string to hold the file path
        Dim file1txt As String   ' a string to hold the contents of the text box

        'the file path for storing the text box contents

        file1 = Application.StartupPath & "\soundPictureBox" & cntns & "as.log"
        ' the contents of the text box to be stored

        If autostartCheckBox.CheckState = CheckState.Checked Then file1txt = "True"
        ' Same two-state mapping as the visibility writer: Checked gives True, Unchecked gives
        ' False.
        If autostartCheckBox.CheckState = CheckState.Unchecked Then file1txt = "False"

        ' the stuff to write the contents to the file:

        outputStream1 = New FileStream(file1, FileMode.Create)
        ' a new output stream to write to the file
        Dim writer1 As New StreamWriter(outputStream1)
        ' the file to be written by its output stream
        writer1.WriteLine(file1txt.ToString) ' writes the text box contents to the file
        ' Closing releases the file, so a later write to the same name with FileMode.Create can
        ' open it again.
        writer1.Close()
        outputStream1.Close()
        Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Writes the loop check box as True or False to soundPictureBoxN lp.log; the browse click
    ''' calls it first of the four.
    ''' </summary>
    Public Sub writautolooptofile()

        Dim outputStream1 As FileStream 'declares an output stream which can be attached to a file
        Dim cntns As Integer
        ' N comes from crntcntrlBox plus one, so this must run after the browse click has set that
        ' box.
        cntns = CInt(Me.crntcntrlBox.Text)
        cntns = cntns + 1
        Application.DoEvents()
        Dim file1 As String 'a string to hold the file path
        Dim file1txt As String   ' a string to hold the contents of the text box

        'the file path for storing the text box contents

        file1 = Application.StartupPath & "\soundPictureBox" & cntns & "lp.log"
        ' the contents of the text box to be stored

        If sondloopCheckBox.CheckState = CheckState.Checked Then file1txt = "True"
        ' Checked maps to True and Unchecked to False, matching the other check box writers.
        If sondloopCheckBox.CheckState = CheckState.Unchecked Then file1txt = "False"

        ' the stuff to write the contents to the file:

        outputStream1 = New FileStream(file1, FileMode.Create)
        ' a new output stream to write to the file
        Dim writer1 As New StreamWriter(outputStream1)
        ' the file to be written by its output stream
        writer1.WriteLine(file1txt.ToString) ' writes the text box contents to the file
        ' Closing the writer first flushes the line into the stream before the stream itself is
        ' closed.
        writer1.Close()
        outputStream1.Close()
        Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Fills crntcntrlBox from Form1.cntsoundsBox plus one when the dialog opens; the browse click
    ''' overwrites it before any file is written.
    ''' </summary>
    Private Sub sondplyer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cnt2 As Integer
        ' The implicit conversion from Form1's text to Integer throws if that text is not numeric.
        cnt2 = Form1.cntsoundsBox.Text
        cnt2 = cnt2 + 1
        ' With cntsoundsBox at 3 the box shows 4, which the writers would turn into N of 5 if they
        ' were called before the browse click resets it.
        crntcntrlBox.Text = cnt2


    End Sub
End Class
