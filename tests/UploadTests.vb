Imports System.Diagnostics

''' <summary>
''' SFTP Upload, through Debian's pscp to the SSH server that stubs/sftp-server.sh starts on
''' loopback (its variables name the user, password and folder).
''' </summary>
Public Class UploadTests
    ''' <summary>Opens the uploader from the canvas menu, in a folder where stubs/lay-putty.sh has laid PuTTY.</summary>
    Private Shared Function OpenUploader() As Uploder
        ' The script runs through sh from a path four folders above the tests' build folder. It
        ' runs in the current directory that Run set, and WaitForExit keeps the uploader from
        ' opening before the files are laid.
        Dim lay As New ProcessStartInfo("sh", """" & Path.GetFullPath(Path.Combine(TestsFolder(), "../../../../stubs/lay-putty.sh")) & """") With {.UseShellExecute = False, .WorkingDirectory = Directory.GetCurrentDirectory()}
        Process.Start(lay).WaitForExit()
        Dim canvas = Start()
        ' The No answer is queued first, because opening the uploader asks whether to open a
        ' download page.
        AnswerMessage("No")
        canvas.UploadMenuItem.PerformClick()
        Return Opened(Of Uploder)()
    End Function

    <Fact>
    Public Sub UploadPutsTheChosenFileOnTheServer()
        Dim folder = Environment.GetEnvironmentVariable("SITECREATOR_SFTP_FOLDER")
        Assert.NotNull(folder)
        ' A fresh Guid in the name keeps a file left on the server by an earlier run from passing
        ' the test.
        Dim page = MadeFile("upload-" & Guid.NewGuid().ToString("N") & ".html")
        File.WriteAllText(page, "<p>uploaded</p>")
        Run(Sub()
                Dim upload = OpenUploader()
                Assert.Equal({"Can't find WinSCP. Would you like to" & vbCr & "open the download page for WinSCP?" & vbCr & "It's free and used by this program."}, Messages)
                upload.hostBox.Text = "localhost"
                upload.usrnmBox.Text = Environment.GetEnvironmentVariable("SITECREATOR_SFTP_USER")
                upload.psswrdBox.Text = Environment.GetEnvironmentVariable("SITECREATOR_SFTP_PASSWORD")
                upload.rmotefoldrBox.Text = folder
                AnswerFile(page)
                upload.strtuploadButton.PerformClick()
                Dim arrived = Path.Combine(folder, Path.GetFileName(page))
                ' Polling stops once the file exists and is non-empty, since it may exist while
                ' still being written. There are at most 300 rounds of Pump(1), each sleeping 20
                ' ms, so the wait is about six seconds plus the time the events take.
                For i = 1 To 300
                    If File.Exists(arrived) AndAlso File.ReadAllText(arrived) <> "" Then Exit For
                    Pump(1)
                Next
                Assert.Equal("<p>uploaded</p>", File.ReadAllText(arrived))
            End Sub)
    End Sub

    <Fact>
    Public Sub SavedLoginDataFillsANewUploader()
        Run(Sub()
                Dim upload = OpenUploader()
                upload.hostBox.Text = "example.org"
                upload.psswrdBox.Text = "secret"
                upload.usrnmBox.Text = "site"
                upload.rmotefoldrBox.Text = "www\public"
                upload.svlgindataCheckBox.Checked = True
                ' Checking the box writes ftp.log beside the program, and the plain password must
                ' not appear in it.
                Assert.DoesNotContain("secret", File.ReadAllText(StartupFile("ftp.log")))
                upload.Close()
                Dim reopened = OpenUploader()
                ' A new uploader reads the saved data back, with the folder's backslash turned
                ' into a slash.
                Assert.Equal({"example.org", "secret", "site", "www/public"}, {reopened.hostBox.Text, reopened.psswrdBox.Text, reopened.usrnmBox.Text, reopened.rmotefoldrBox.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub EachEmptyFieldIsRefusedAndBackslashesTurnToSlashes()
        Run(Sub()
                Dim upload = OpenUploader()
                ' This drops the startup message that OpenUploader answered, so only the refusals
                ' are compared.
                Messages.Clear()
                upload.rmotefoldrBox.Text = ""
                Dim expected = {"No host name given, example: mysite.com", "Password not entered", "User name not entered", "Public root directory not entered, example: mysite\home\www"}
                ' Each round clicks Start while one more field is still empty and then fills that
                ' field. The four messages therefore arrive in the order host, password, user,
                ' folder.
                For Each fill In New Action() {Sub() upload.hostBox.Text = "my\site.com", Sub() upload.psswrdBox.Text = "pw", Sub() upload.usrnmBox.Text = "me", Sub() upload.rmotefoldrBox.Text = "home\www"}
                    AnswerMessage("OK")
                    upload.strtuploadButton.PerformClick()
                    fill()
                Next
                Assert.Equal(expected, Messages)
                ' The host and the folder come out with their backslashes turned into slashes.
                Assert.Equal({"my/site.com", "home/www"}, {upload.hostBox.Text, upload.rmotefoldrBox.Text})
                ' The button stays enabled after each refusal.
                Assert.True(upload.strtuploadButton.Enabled)
            End Sub)
    End Sub
End Class
