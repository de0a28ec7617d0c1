Imports System.IO
Imports System.Diagnostics
Imports Microsoft.VisualBasic
Imports System.Security.Permissions
Imports System.Security
Imports System.Security.Principal
Imports System.Security.AccessControl
Imports System.Runtime.InteropServices
''' <summary>
''' Upload form that checks the connection fields, sends a chosen file over SFTP with the PuTTY pscp
''' tool, and keeps the login details in ftp.log next to the program so Load can fill them in again.
''' </summary>
Public Class Uploder
    Public myCaller As Form1
    ''' <summary>
    ''' A single double-quote character, used to wrap the password and the local file path so that
    ''' spaces in them stay inside one command-line argument.
    ''' </summary>
    Private Const quote As String = """"
    Private Sub strtuploadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strtuploadButton.Click
        If Not System.IO.Directory.Exists("C:\Program Files\Putty") Then
            MsgBox("Putty not installed. Please install putty to access upload feature.")
            Exit Sub
        End If
        ' A window title still equal to "Site Cretor" is taken to mean no saved project is open.
        If Form1.Text = "Site Cretor" Then
            MsgBox("Project not saved or project closed.")
            Exit Sub
        End If

        ' This runs before the empty-host check, and Left of an empty string gives an empty
        ' string, so an empty host still reaches the message below.
        If Microsoft.VisualBasic.Left(hostBox.Text, 4) = "http" Then MsgBox("Host name must not include http://.") : Exit Sub
        If hostBox.Text = "" Then
            MsgBox("No host name given, example: mysite.com")
            Exit Sub
        End If
        If psswrdBox.Text = "" Then
            MsgBox("Password not entered")
            Exit Sub
        End If
        If usrnmBox.Text = "" Then
            MsgBox("User name not entered")
            Exit Sub
        End If
        If rmotefoldrBox.Text = "" Then
            MsgBox("Public root directory not entered, example: mysite\home\www")
            Exit Sub
        End If
        ' The button stays disabled until the dialog is cancelled, no file name is returned, or
        ' pscp has been started, so a second upload can't begin while the dialog is open.
        strtuploadButton.Enabled = False
        Dim psop As String = "C:\Program Files\PuTTY\pscp.exe"
        Dim psopts As String
        Dim psuser As String = usrnmBox.Text
        Dim pspss As String = psswrdBox.Text
        Dim pspth As String = rmotefoldrBox.Text
        Dim pshst As String = hostBox.Text
        Dim lcltrget As String
        Dim dlgResult As DialogResult
        OpenFileDialog1.FileName = ""
        With OpenFileDialog1
            .Title = "Select File"
            .Multiselect = False
            .RestoreDirectory = True
            .InitialDirectory = Application.StartupPath
            dlgResult = .ShowDialog
            If dlgResult = Windows.Forms.DialogResult.Cancel Then
                strtuploadButton.Enabled = True
                Exit Sub
            End If
        End With

        If dlgResult = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
                MsgBox("No file selected.")
                strtuploadButton.Enabled = True
                Exit Sub
            End If
            lcltrget = OpenFileDialog1.FileName
            ' The command has the form pscp -sftp -l user -pw "password" "local file"
            ' host:remotefolder, so the remote folder is the target directory on the host.
            psopts = psop.ToString & " -sftp -l " & psuser.ToString & " -pw " & quote & pspss.ToString & quote & " " & quote & lcltrget.ToString & quote & " " & pshst.ToString & ":" & pspth.ToString
            ' Every occurrence of the password text is masked in the debug output, including any
            ' occurrence inside the user, path or host.
            Debug.Print(Replace(psopts, pspss, "*****"))
            Application.DoEvents()
            ' Shell starts pscp without waiting for it to exit, so the button is re-enabled at
            ' once and this method never learns whether the upload succeeded.
            Shell(psopts, AppWinStyle.NormalFocus)
            strtuploadButton.Enabled = True
        End If
    End Sub

    Private Sub Uploder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim sp As String = Application.StartupPath & "\ftp.log"
        Dim dlgResult As DialogResult
        If IO.File.Exists(sp) Then
            Dim sreader As New System.IO.StreamReader(sp) 'creates a new stream reader for reading the saved login data
            hostBox.Text = sreader.ReadLine
            Application.DoEvents()
            sreader.ReadLine()
            ' The file holds each value followed by an empty line (host, blank, password, blank,
            ' user, blank, folder), which is why every second ReadLine result is thrown away.
            Dim savedpassword As String = sreader.ReadLine
            Try
                ' Reverses the save step: Base64 text back to bytes, decrypted with the current
                ' Windows user's data protection key, then decoded as UTF-8.
                psswrdBox.Text = System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(savedpassword), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
            Catch ex As Exception
                ' A password saved before it was kept encrypted is read as it stands.
                psswrdBox.Text = savedpassword
            End Try
            Application.DoEvents()
            sreader.ReadLine()
            usrnmBox.Text = sreader.ReadLine
            Application.DoEvents()
            sreader.ReadLine()
            rmotefoldrBox.Text = sreader.ReadLine
            Application.DoEvents()
            sreader.Close()
        End If
        If Not IO.Directory.Exists("C:\Program Files\WinSCP") Then
            dlgResult = MessageBox.Show("Can't find WinSCP. Would you like to" & vbCr _
                                 & "open the download page for WinSCP?" & vbCr _
                                 & "It's free and used by this program.", _
                                 "Download WinSCP", _
                                  MessageBoxButtons.YesNo, _
                                  MessageBoxIcon.Question)
            ' Answering No leaves Load here, so choosefiles is not called and the four lists stay
            ' empty.
            If dlgResult = Windows.Forms.DialogResult.No Then Exit Sub
            ' The download page is opened only when this exact executable exists, and the message
            ' below appears only when the whole folder is missing, so a folder without the
            ' executable shows nothing.
            If IO.File.Exists("C:\Program Files\Internet Explorer\iexplore.exe") Then
                Shell("C:\Program Files\Internet Explorer\iexplore.exe http://winscp.net/download/winscp436setup-sponsored.exe", AppWinStyle.NormalFocus, False)
            End If
            If Not IO.Directory.Exists("C:\Program Files\Internet Explorer") Then
                MsgBox("Internet Explorer not found. The link to " & vbCr _
                       & "download WinSCP is http://winscp.net/eng/download.php")
            End If
        End If
        Application.DoEvents()
        choosefiles()
    End Sub
    ''' <summary>
    ''' Fills the page, picture, sound and video lists with the first line of each matching file in
    ''' the project's folder, appending to whatever the lists already hold.
    ''' </summary>
    Sub choosefiles()
        Dim HTMLfldr As String = Application.StartupPath & "\Projects\" & Form1.prjctBox.Text 'sets a path variable to go to the project directory
        Dim ProjSbFolder As Array
        If IO.Directory.Exists(HTMLfldr) Then 'Checks to see if the directory exists
            ProjSbFolder = IO.Directory.GetFileSystemEntries(HTMLfldr.ToString)
            For Each item As String In ProjSbFolder
                Dim nItem As String = Microsoft.VisualBasic.StrReverse(item)
                ' Reversing the path turns the last backslash into the first, so its position
                ' minus one is the length of the file name; for "C:\p\Picture3.loc.txt" the
                ' reversed backslash is at 14, giving 13.
                Dim lnght As Integer = Microsoft.VisualBasic.InStr(1, nItem, "\") - 1
                Dim rmvd As String = Microsoft.VisualBasic.Strings.Right(item, lnght)
                Dim cut As Integer = Microsoft.VisualBasic.Len(rmvd) - 4
                ' Drops the last four characters, so "Picture3.loc.txt" becomes "Picture3.loc",
                ' which then passes the Picture/loc test below.
                rmvd = Microsoft.VisualBasic.Strings.Left(rmvd, cut)
                ' Both the prefix and the suffix must match, and the tests are case-sensitive, so
                ' "PagFrame1.html" plus four characters is not listed.
                If Microsoft.VisualBasic.Strings.Right(rmvd.ToString, 4) = "html" And Microsoft.VisualBasic.Strings.Left(rmvd.ToString, 8) = "pagframe" Then
                    Dim sreader As New System.IO.StreamReader(item.ToString)
                    HTMLsListBox.Items.Add(sreader.ReadLine.ToString)
                    sreader.Close()
                End If
                ' The picture, sound and video tests differ only in their prefix, so one file can
                ' match at most one of them.
                If Microsoft.VisualBasic.Strings.Right(rmvd, 3) = "loc" And Microsoft.VisualBasic.Strings.Left(rmvd, 7) = "Picture" Then
                    Dim PImgsReader As New System.IO.StreamReader(item.ToString)
                    PicsListBox.Items.Add(PImgsReader.ReadLine.ToString)
                    PImgsReader.Close()
                End If
                If Microsoft.VisualBasic.Strings.Right(rmvd, 3) = "loc" And Microsoft.VisualBasic.Strings.Left(rmvd, 5) = "sound" Then
                    Dim Snds As New System.IO.StreamReader(item.ToString)
                    soundsListBox.Items.Add(Snds.ReadLine.ToString)
                    Snds.Close()
                End If
                If Microsoft.VisualBasic.Strings.Right(rmvd, 3) = "loc" And Microsoft.VisualBasic.Strings.Left(rmvd, 5) = "video" Then
                    Dim Vds As New System.IO.StreamReader(item.ToString)
                    vidsListBox.Items.Add(Vds.ReadLine.ToString)
                    Vds.Close()
                End If
            Next
        End If
    End Sub


    Private Sub hostBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hostBox.TextChanged
        ' Assigning Text raises this event again, but the second pass finds no backslash and
        ' stops.
        If hostBox.Text.Contains("\") Then
            hostBox.Text = Replace(hostBox.Text, "\", "/")
        End If
    End Sub

    Private Sub rmotefoldrBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmotefoldrBox.TextChanged
        If rmotefoldrBox.Text.Contains("\") Then
            rmotefoldrBox.Text = Replace(rmotefoldrBox.Text, "\", "/")
        End If
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking, so the field checks and their messages appear either
    ''' way, while only the checked state writes the file and unchecking leaves any saved file in
    ''' place.
    ''' </summary>
    Private Sub svlgindataCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles svlgindataCheckBox.CheckedChanged
        If hostBox.Text = "" Then
            MsgBox("No host name given, example: mysite.com")
            Exit Sub
        End If
        If psswrdBox.Text = "" Then
            MsgBox("Password not entered")
            Exit Sub
        End If
        If usrnmBox.Text = "" Then
            MsgBox("User name not entered")
            Exit Sub
        End If
        If rmotefoldrBox.Text = "" Then
            MsgBox("Public root directory not entered, example: mysite\home\www")
            Exit Sub
        End If
        Dim sp As String = Application.StartupPath & "\ftp.log"
        If svlgindataCheckBox.CheckState = CheckState.Checked Then
            ' Opening the writer this way replaces any earlier ftp.log rather than appending to
            ' it.
            Dim swrite As New StreamWriter(sp)
            ' Windows line breaks on every system, so that Load finds the blank lines it skips.
            swrite.NewLine = vbCrLf
            ' The trailing Cr followed by the writer's CrLf ends the line twice for
            ' StreamReader.ReadLine, which produces the empty line Load skips after each value.
            swrite.WriteLine(hostBox.Text & ControlChars.Cr)
            ' The password is kept encrypted for this user only, never as plain text.
            swrite.WriteLine(Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(psswrdBox.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)) & ControlChars.Cr)
            swrite.WriteLine(usrnmBox.Text & ControlChars.Cr)
            swrite.WriteLine(rmotefoldrBox.Text & ControlChars.Cr)
            Application.DoEvents()
            swrite.Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The program path is quoted here because the text is passed to cmd, where a path
        ' containing a space would otherwise split into two arguments.
        Dim psop As String = quote & "C:\Program Files\PuTTY\pscp.exe" & quote
        Dim psopts As String
        Dim psuser As String = usrnmBox.Text
        Dim pspss As String = psswrdBox.Text
        Dim pspth As String = rmotefoldrBox.Text
        Dim pshst As String = hostBox.Text
        Dim hstpth As String
        hstpth = "C:\Users\siteuser\Desktop\Graphics\"

        ' Unlike the upload button, this sends a fixed local folder with "put -r" rather than a
        ' file chosen in a dialog.
        psopts = psop.ToString & " -sftp -l " & psuser.ToString & " -pw " & quote & pspss.ToString & quote & " put -r " & hstpth.ToString & " " & pshst.ToString & ":" & pspth.ToString
        Debug.Print(Replace(psopts, pspss, "*****"))
        Application.DoEvents()
        ' "cmd /k" keeps the console window open after pscp ends, so its output stays on screen.
        Shell("cmd /k" & psopts, AppWinStyle.NormalFocus)
        Application.DoEvents()
    End Sub
End Class
