' Handles the editor form's style labels, file menu, colour chooser and clipboard items, all
' acting on RichTextBox1. Two controls are kept in step: CrntFntMenu shows the selection's font
' after a style change, and extTxtBox holds the path that opening records and that saving writes
' back to. Each style label toggles one FontStyle flag on the selection by matching the style's
' text name and building a new Font with the same family and size. Saved custom colours come from
' "color choices.txt" in the startup folder, and the chosen colour's number is written back there
' through writethecolortofile.
Imports System.IO


Partial Public Class EdtTxt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles Underline on the selection. SelectionFont is Nothing when the selection spans more
    ''' than one font, and then no style changes. The style is matched by its enum text, which lists
    ''' flags in value order (Bold 1, Italic 2, Underline 4, Strikeout 8). So "Bold" becomes Bold +
    ''' Underline = 5; adding distinct flags gives the same value as Or.
    ''' </summary>
    Private Sub UdrlineLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UdrlineLabel.Click

        If Me.RichTextBox1.SelectionFont Is Nothing Then GoTo lab1

        Dim font15 As Drawing.Font = Me.RichTextBox1.SelectionFont

        If Me.RichTextBox1.SelectionFont.Style.ToString = "Bold" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Underline + FontStyle.Bold)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Italic + FontStyle.Underline)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Bold, Strikeout" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Underline + FontStyle.Strikeout + FontStyle.Bold)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Italic + FontStyle.Underline + FontStyle.Strikeout)
            Exit Sub
        End If
        ' Styles that already hold Underline lose it: "Bold, Italic, Underline" (7) becomes Bold +
        ' Italic (3).
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Italic)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Underline + FontStyle.Italic)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic + FontStyle.Underline + FontStyle.Strikeout)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Underline)
            Exit Sub
        End If
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Underline + FontStyle.Strikeout)
            Exit Sub
        End If
        ' Plain Underline (4) goes back to Regular (0), so two clicks return the original style.
        If Me.RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
            Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Regular)
            Exit Sub
        End If
        ' Styles with no case above, such as "Underline, Strikeout", have Underline flipped and the
        ' rest kept.
        Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, Me.RichTextBox1.SelectionFont.Style Xor FontStyle.Underline)

        ' Each listed case exits early, so the menu text below is refreshed only for the other
        ' styles or when the font was Nothing.
        System.Windows.Forms.Application.DoEvents()
lab1:
        If Not Me.RichTextBox1.SelectionFont Is Nothing Then Me.CrntFntMenu.Text = Me.RichTextBox1.SelectionFont.ToString

    End Sub


    ''' <summary>
    ''' Toggles Italic by the same text matching as the Underline label. Because every listed case
    ''' exits at once, CrntFntMenu is refreshed only after the Case Else branch. A Nothing font
    ''' skips both the change and the refresh.
    ''' </summary>
    Private Sub ItlicLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItlicLabel.Click
        If Not Me.RichTextBox1.SelectionFont Is Nothing Then

            Dim font15 As Drawing.Font = Me.RichTextBox1.SelectionFont

            Select Case Me.RichTextBox1.SelectionFont.Style.ToString

                ' Bold (1) plus Italic (2) gives 3, which reads back as "Bold, Italic" on the next
                ' click and is then turned back to Bold.
                Case Is = "Bold"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Italic)
                    Exit Sub

                Case Is = "Bold, Italic"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold)
                    Exit Sub

                Case Is = "Bold, Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Italic + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Bold, Italic, Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Bold, Italic, Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Underline)
                    Exit Sub

                Case Is = "Bold, Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Italic + FontStyle.Underline)
                    Exit Sub

                Case Is = "Italic"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Regular)
                    Exit Sub

                Case Is = "Italic, Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Italic, Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Underline)
                    Exit Sub

                Case Is = "Regular"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic)
                    Exit Sub

                Case Is = "Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic + FontStyle.Underline)
                    Exit Sub

                ' Case Else catches combinations holding Underline and Strikeout together. For
                ' example, "Underline, Strikeout" (12) Xor Italic (2) gives 14.
                Case Else
                    ' Any other style has Italic flipped and the rest kept.
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, Me.RichTextBox1.SelectionFont.Style Xor FontStyle.Italic)

            End Select

            Application.DoEvents()
        End If

        If Not Me.RichTextBox1.SelectionFont Is Nothing Then Me.CrntFntMenu.Text = Me.RichTextBox1.SelectionFont.ToString

    End Sub

    ''' <summary>
    ''' Toggles Strikeout in the same way as the other two labels. The menu text is again refreshed
    ''' only when no listed case matched.
    ''' </summary>
    Private Sub strikoutLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strikoutLabel.Click
        If Not Me.RichTextBox1.SelectionFont Is Nothing Then

            Dim font15 As Drawing.Font = Me.RichTextBox1.SelectionFont

            Select Case Me.RichTextBox1.SelectionFont.Style.ToString

                Case Is = "Bold"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Bold, Italic"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Italic + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Bold, Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold)
                    Exit Sub

                Case Is = "Bold, Italic, Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic + FontStyle.Bold)
                    Exit Sub

                ' "Bold, Italic, Underline" (7) gains Strikeout and becomes all four flags, 15.
                Case Is = "Bold, Italic, Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Strikeout + FontStyle.Underline + FontStyle.Italic)
                    Exit Sub

                Case Is = "Bold, Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Bold + FontStyle.Underline + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Italic"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Italic, Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic)
                    Exit Sub

                Case Is = "Italic, Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Italic + FontStyle.Underline + FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Regular"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Strikeout)
                    Exit Sub

                Case Is = "Strikeout"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Regular)
                    Exit Sub

                Case Is = "Underline"
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, FontStyle.Underline + FontStyle.Strikeout)
                    Exit Sub

                ' For example, "Bold, Italic, Underline, Strikeout" (15) Xor Strikeout (8) gives
                ' 7.
                Case Else
                    ' Any other style has Strikeout flipped and the rest kept.
                    Me.RichTextBox1.SelectionFont = New Drawing.Font(Me.RichTextBox1.SelectionFont, Me.RichTextBox1.SelectionFont.Style Xor FontStyle.Strikeout)

            End Select

            Application.DoEvents()
        End If

        If Not Me.RichTextBox1.SelectionFont Is Nothing Then Me.CrntFntMenu.Text = Me.RichTextBox1.SelectionFont.ToString

    End Sub


    ''' <summary>
    ''' Lets the user pick an .rtf or .txt file and loads it into the editor, choosing the stream
    ''' type from the last three characters of the path.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        ' The title is cleared first and then appended to at the end. A cancelled dialog therefore
        ' leaves " - Open File - " with an empty name.
        Me.Text = ""
        Dim openedFileName As String = ""

        Me.OpenFileDialog1.ShowReadOnly = True
        Me.OpenFileDialog1.Filter = "Rich Text Files (*.rtf)|*.rtf|Text Files(*.txt)|*.txt"
        Me.OpenFileDialog1.FileName = ""
        If Me.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            openedFileName = Me.OpenFileDialog1.FileName

            ' The extension test ignores case, so "RTF" and "TXT" load too.
            If LCase(Microsoft.VisualBasic.Right(openedFileName, 3)) = "rtf" Then
                ' FilterIndex is set after the dialog has closed, so it only picks the filter
                ' shown the next time the dialog opens.
                Me.OpenFileDialog1.FilterIndex = 1
                Me.RichTextBox1.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
            End If
            If LCase(Microsoft.VisualBasic.Right(openedFileName, 3)) = "txt" Then
                Me.OpenFileDialog1.FilterIndex = 2
                Me.RichTextBox1.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            End If
            ' The path is recorded even when its extension matched neither test.
            ' saveMenuItem3_Click later writes to whatever this box holds.
            Me.extTxtBox.Text = Me.OpenFileDialog1.FileName

        Else
            Me.OpenFileDialog1.Dispose()
        End If


        Me.Text = Me.Text & " - Open File - " & openedFileName.ToString

    End Sub

    ''' <summary>
    ''' Prints the editor's text by first writing it as plain lines to Print.txt in the startup
    ''' folder. Only the characters are written, so fonts and colours are not printed.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click



        Dim line As String

        ' An empty editor only shows a message. No file is written and nothing is sent to print.
        If Me.RichTextBox1.TextLength = 0 Then
            MsgBox("Nothing to print.")
        Else
            ' ... Get document path.
            Dim path As String = System.Windows.Forms.Application.StartupPath & "\" & "Print" & ".txt"
            ' This StreamWriter constructor overwrites any earlier Print.txt. The Using block
            ' closes the file before PrintFile hands it on.
            Dim writer As New StreamWriter(path)
            Using writer
                ' ... Loop through each line in textbox.
                For Each line In Me.RichTextBox1.Lines
                    ' ... Write into the document.
                    writer.WriteLine(line)
                Next
            End Using
            System.Windows.Forms.Application.DoEvents()

            PrintFile(path)


        End If

    End Sub




    ''' <summary>
    ''' Asks the shell to run the "print" verb registered for the file's type, with a hidden window.
    ''' The call returns once the process starts, not when printing ends.
    ''' </summary>
    Sub PrintFile(ByVal Filename As String)
        'Let the application print the file with help from windows.
        Dim ps As New ProcessStartInfo
        With ps
            .FileName = Filename
            .Verb = "print"
            .WindowStyle = ProcessWindowStyle.Hidden
        End With
        Process.Start(ps)

    End Sub

    ''' <summary>
    ''' Closes the form only after the user answers Yes.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Dim closeAnswer As DialogResult = MessageBox.Show("Do you to close the editor now?", "Close Editor?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If closeAnswer = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else

            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Lets the user colour the highlighted text. The dialog's custom colours are preloaded from
    ''' the saved file, and a colour that is not a known colour is stored as a number.
    ''' </summary>
    Private Sub FontColrMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Dim fileName As String = Application.StartupPath + "\" + "color choices.txt"
        Application.DoEvents()

        ' The reader is opened before the selection check, so a missing file throws even when
        ' nothing is selected. Every other path ends at lab1, where the reader is closed.
        Dim myStreamReader As New StreamReader(fileName)

        Dim txtData = ""

        Dim row As Integer = 0

        Dim mylastcutomcolors1 As Integer
        Dim mylastcutomcolors() As Integer = {}

        Dim hcolor As String
        Dim gcolor As String
        Dim bcolor As String

        If Me.RichTextBox1.SelectedText.Length = 0 Then
            MsgBox("Text not highlighted.")
            GoTo lab1

        End If

        Dim MyColorDialog As New ColorDialog()

        'count the number of colors in the text file and bump up by last color to add custom color files if necesary 
        Do While Not myStreamReader.EndOfStream


            ' Each line must hold a number that CInt can convert; a blank or non-numeric line
            ' throws.
            mylastcutomcolors1 = CInt(myStreamReader.ReadLine)
            ' Each saved colour joins the ones read before it.
            ReDim Preserve mylastcutomcolors(row)
            mylastcutomcolors(row) = mylastcutomcolors1
            ' CustomColors is reassigned on every pass with the grown array, so after the loop it
            ' holds every line read.
            MyColorDialog.CustomColors = mylastcutomcolors


            row = row + 1

        Loop

        If MyColorDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then


            ' The reader is closed here and again at lab1; closing a StreamReader a second time
            ' has no effect.
            myStreamReader.Close()

            Dim rcolor As Color

            rcolor = MyColorDialog.Color

            ' The names do not match the channels: bcolor receives red and hcolor receives blue.
            bcolor = rcolor.R
            gcolor = rcolor.G
            hcolor = rcolor.B


            ' The string is built as blue, green, red, each padded to two hex digits, the order the
            ' dialog's custom colours take it back in. For example, R=255, G=128, B=0 gives
            ' "0080FF", which parses to 33023.
            bcolor = Hex(bcolor).PadLeft(2, "0"c)
            gcolor = Hex(gcolor).PadLeft(2, "0"c)
            hcolor = Hex(hcolor).PadLeft(2, "0"c)

            Dim c As String = hcolor & gcolor & bcolor
            txtData = c.ToString


            Dim RGB_Color As Integer = Integer.Parse(txtData, Globalization.NumberStyles.HexNumber)


            ' The selection takes the Color itself. The hex number is used only for storage.
            Me.RichTextBox1.SelectionColor = rcolor

            ' Only a colour that is not a known colour is shown in colrNmbrBox and saved to the
            ' file.
            If MyColorDialog.Color.IsKnownColor = False Then

                Me.colrNmbrBox.Text = RGB_Color
                writethecolortofile()

            End If
            Application.DoEvents()

        End If


lab1:
        myStreamReader.Close()

    End Sub
    ''' <summary>
    ''' Writes colrNmbrBox's number to "color choices.txt". This StreamWriter constructor truncates
    ''' the file, so afterwards it holds only that one line. It is left empty when the box is empty.
    ''' </summary>
    Public Sub writethecolortofile()


        Dim fileName As String = Application.StartupPath + "\" + "color choices.txt"
        Dim myStreamWriter As New StreamWriter(fileName)

        If colrNmbrBox.Text <> "" Then myStreamWriter.WriteLine(colrNmbrBox.Text)

        myStreamWriter.Close()

    End Sub

    ''' <summary>
    ''' Saves the editor to the path held in extTxtBox, asking first when that file already exists.
    ''' </summary>
    Private Sub saveMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveMenuItem3.Click
        Dim Tfile As DialogResult
        Dim ChkCase As String = Me.extTxtBox.Text

        ' With no recorded path, the Save As item's handler takes over and the rest of this method
        ' is skipped.
        If ChkCase = "" Then Me.SaveAsFileToolStripMenuItem.PerformClick() : GoTo lab1

        'test file exists and trim the file path if it does exist:
        Dim mystringholder As String = StrReverse(ChkCase)
        ' Reversing the recorded path turns the last backslash into the first, so InStr minus 1 is
        ' the length of the file name. For "C:\a\b.rtf" InStr gives 6, so Right takes the 5
        ' characters "b.rtf".
        Dim locofdot As Integer = InStr(mystringholder, Path.DirectorySeparatorChar) - 1         'get location of file name from the last folder separator in the recorded path
        ' A path with no separator gives InStr 0, so this length is -1, which Right rejects with
        ' an ArgumentException.
        Dim locofdot_length_given_reversed As Integer = locofdot 'set return from instr() as the length of the desired string
        Dim revchars As String
        revchars = Microsoft.VisualBasic.Right(ChkCase, locofdot_length_given_reversed)

        ' Tfile stays at its default (None) when the file does not exist, so the file is written
        ' without asking.
        If File.Exists(ChkCase.ToString) Then
            ' Chr(13) puts the question on a second line of the message box.
            Tfile = MessageBox.Show("The file: " & revchars & " already exists." & Chr(13) & "Do you wish to replace it?", "File confirm replace: " & revchars.ToString, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End If

        ' Any answer other than No saves. A path ending in "txt" in any case is saved as plain
        ' text; every other path is saved as RTF without OLE objects.
        If Tfile <> Windows.Forms.DialogResult.No Then Me.RichTextBox1.SaveFile(ChkCase, If(LCase(Microsoft.VisualBasic.Right(ChkCase, 3)) = "txt", RichTextBoxStreamType.PlainText, RichTextBoxStreamType.RichNoOleObjs)) : GoTo lab1
        If Tfile = Windows.Forms.DialogResult.No Then
            MsgBox("save cancelled.")
        End If


lab1:
    End Sub


    ''' <summary>
    ''' Copy and Cut each serve both a menu item and a tool strip item.
    ''' </summary>
    Private Sub CopyMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyMenuItem.Click, CopyToolStripMenuItem.Click
        Me.RichTextBox1.Copy()
    End Sub
    Private Sub CutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutMenuItem.Click, CutToolStripMenuItem.Click

        Me.RichTextBox1.Cut()
    End Sub
    ''' <summary>
    ''' Setting SelectedText to an empty string removes the selection without touching the
    ''' clipboard, unlike Cut.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Me.RichTextBox1.SelectedText = ""

    End Sub



    ''' <summary>
    ''' Applies a font chosen in a FontDialog to the selection and moves FntsComboBox1 and
    ''' CrntFntMenu to match.
    ''' </summary>
    Private Sub FontTypeMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontTypeMenuItem3.Click, chngefontMenuitem.Click
        Dim clickedFntDlg As New FontDialog

        Dim mystyle As String = Me.RichTextBox1.Font.Style.ToString

        Dim FntPick As Integer
        Dim fntResult As DialogResult = clickedFntDlg.ShowDialog()
        System.Windows.Forms.Application.DoEvents()

        If fntResult = System.Windows.Forms.DialogResult.OK Then

            Me.RichTextBox1.SelectionFont = clickedFntDlg.Font
            If FntsComboBox1.Items.Contains(clickedFntDlg.Font.Name) = True Then
            End If
            ' IndexOf gives -1 when the font's name is not in the list. SelectedIndex -1 then
            ' leaves the combo box with nothing selected.
            FntPick = Me.FntsComboBox1.Items.IndexOf(clickedFntDlg.Font.Name)
            Me.FntsComboBox1.SelectedIndex = FntPick
            Me.CrntFntMenu.Text = clickedFntDlg.Font.ToString
            Me.RichTextBox1.SelectionFont = clickedFntDlg.Font

            ' Shows the dialog's Color property as text after the font is applied.
            MsgBox(clickedFntDlg.Color.ToString)


        Else
        End If
        ' After a cancel, Reset returns the dialog's options to their defaults.
        If fntResult = System.Windows.Forms.DialogResult.Cancel Then clickedFntDlg.Reset()

    End Sub

End Class
