' An editor form whose menu handlers act directly on RichTextBox1, and whose public save routines
' write the editor's state into files under the application's temp folder, each named from
' ActvCntrolBox.Text. The two tagging routines walk a rich text box one character at a time. They
' read each character's font style by selecting it, and rebuild the text in RichTextBox2 with <B>,
' <I>, <U> and <R> tags, carrying state between characters in the LastTag control and CheckBox1
' and using closetags to end each run. saverichtextbx then writes RichTextBox1's plain lines to
' <name>.log. savertbandlinks instead writes RichTextBox2's tagged lines plus the rest of
' RichTextBox1, and copies hyperListBox into Form1's list. savbckcolor and savfntcolor write the
' background colour and cnvrthexBox's text to <name>bc.log and <name>ft.log.
Imports System
Imports System.IO
Imports System.Globalization.CultureInfo
Partial Public Class EdtTxt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the hidden font list with the installed font families, which Font looks the chosen
    ''' font up in.
    ''' </summary>
    Private Sub EdtTxt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each family As FontFamily In FontFamily.Families
            FntsComboBox1.Items.Add(family.Name)
        Next
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click

        RichTextBox1.Undo()

    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        RichTextBox1.SelectAll()

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.DeselectAll()

    End Sub

  
    Private Sub UnSelectLlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnSelectLlToolStripMenuItem.Click
        RichTextBox1.DeselectAll()
    End Sub

  Private Sub daleteMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles daleteMenuItem2.Click
    ' Assigning an empty string replaces the current selection, deleting it; with nothing selected
    ' the text is unchanged.
    RichTextBox1.SelectedText = ""
  End Sub

 
    Private Sub SaveAsFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsFileToolStripMenuItem.Click
        ' fpos is the length of the title after its last backslash: "C:\x\a.rtf" reversed is
        ' "ftr.a\x\:C", InStr gives 6, so fpos is 5, the length of "a.rtf". With no backslash it
        ' is -1.
        Dim a As String = StrReverse(Me.Text)
        Dim fpos As Integer = (InStr(a, "\")) - 1
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing elsewhere does not change where relative paths resolve.
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.Filter = "Rich Text files(*.rtf)|*.rtf|Text Files(*.txt)|*.txt"
        SaveFileDialog1.InitialDirectory = Application.StartupPath
        SaveFileDialog1.FilterIndex = 1
        ' An empty FileName and FilterIndex 1 start every save with a blank name and the rich text
        ' filter selected.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Title = "Save as File"
        Dim dlgResult As Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog()
        ' Only the first filter saves as RTF; RichNoOleObjs writes embedded OLE objects as spaces.
        If dlgResult = Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName <> "" And SaveFileDialog1.FilterIndex = 1 Then
            Me.RichTextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichNoOleObjs)
        End If
        ' Any filter but the second ends the method here, cancelled dialogs included, so for
        ' filter 1 the RTF save above is the whole work.
        If SaveFileDialog1.FilterIndex = 2 Then
        Else
            Exit Sub
        End If

        ' The text filter also needs the chosen name to end in "txt"; under that filter a name
        ' with any other ending saves nothing. PlainText drops all formatting.
        If dlgResult = Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName <> "" And Microsoft.VisualBasic.Right(SaveFileDialog1.FileName, 3) = "txt" Then

            Me.RichTextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
        End If

    End Sub

    ' The closing tags of a run that opentags opened, innermost first: "<B><I>" gives "</I></B>".
    ' "<R>" and styles with no tag have none, so they give "".
    Private Function closetags(ByVal opentags As String) As String
        If opentags = "<B>" Then Return "</B>"
        If opentags = "<B><I>" Then Return "</I></B>"
        If opentags = "<B><I><U>" Then Return "</U></I></B>"
        If opentags = "<I>" Then Return "</I>"
        Return ""
    End Function

    ''' <summary>
    ''' Builds a tagged copy of RichTextBox1 in RichTextBox2, for example
    ''' "&lt;R&gt;a&lt;B&gt;b&lt;/B&gt;" for a regular "a" followed by a bold "b". It then writes
    ''' RichTextBox1's own lines to temp\&lt;ActvCntrolBox.Text&gt;.log. RichTextBox2, LastTag and
    ''' CheckBox1 are shared with savertbandlinks, so each run replaces the other's tagged result.
    ''' </summary>
    Public Sub saverichtextbx()
        RichTextBox2.Clear()
        Dim Lastag As String

        Dim tabchk As Integer
        Dim SourceStr, newtag, filename As String
        Dim selstart As Integer = 0
        Dim I, myLength, session_offset As Integer
        Dim myChar As Char
        SourceStr = Me.RichTextBox1.Text
        session_offset = 0
        myLength = SourceStr.Length
        ' With empty text the loop never runs, so RichTextBox2 ends holding only the closing tags
        ' of whatever LastTag kept from an earlier call.
        While session_offset < myLength
            myChar = SourceStr.Chars(session_offset)
            Me.RichTextBox1.SelectionStart = selstart
            Me.RichTextBox1.SelectionLength = 1
            ' A one-character selection makes SelectionFont that character's font. FontStyle flags
            ' print as names joined by ", ". Any combination not mapped below, such as Underline
            ' alone or Bold with Strikeout, keeps that printed name and is used as the tag text.
            newtag = Me.RichTextBox1.SelectionFont.Style.ToString
            If newtag.ToString = "Bold" Then
                newtag = "<B>"
            End If
            If newtag.ToString = "Bold, Italic" Then
                newtag = "<B><I>"
            End If
            If newtag.ToString = "Bold, Italic, Underline" Then
                newtag = "<B><I><U>"
            End If
            If newtag.ToString = "Italic" Then
                newtag = "<I>"
            End If
            If newtag.ToString = "Regular" Then
                newtag = "<R>"
            End If

            ' Lastag closes the previous character's run: after "<B>a", a regular "b" gives Lastag
            ' "</B>" and the text becomes "<B>a</B><R>b".
            Lastag = closetags(LastTag.Text)
            Me.RichTextBox1.SelectionStart = selstart
            ' The first character replaces whatever RichTextBox2 holds and starts LastTag and
            ' CheckBox1 afresh.
            If selstart = 0 Then
                Me.RichTextBox2.Text = newtag.ToString & myChar.ToString
                Me.LastTag.Text = newtag.ToString
                Me.CheckBox1.Checked = (newtag.ToString = "<B><I><U>")
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString <> "<B><I><U>" And newtag.ToString = LastTag.Text Then
                Me.RichTextBox1.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Me.RichTextBox1.SelectedText
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString <> LastTag.Text And newtag.ToString = "<B><I><U>" And Me.CheckBox1.CheckState = CheckState.Unchecked Then

                Me.RichTextBox1.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Lastag.ToString & newtag.ToString & Me.RichTextBox1.SelectedText
                Me.RichTextBox1.SelectionStart = selstart
                Me.LastTag.Text = newtag.ToString
                Me.CheckBox1.CheckState = CheckState.Checked
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString = LastTag.Text And LastTag.Text = "<B><I><U>" And Me.CheckBox1.CheckState = CheckState.Checked Then

                Me.RichTextBox1.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Me.RichTextBox1.SelectedText
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString <> "<B><I><U>" And Me.CheckBox1.CheckState = CheckState.Checked Then
                Me.RichTextBox1.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Lastag.ToString & newtag.ToString & Me.RichTextBox1.SelectedText
                Me.LastTag.Text = newtag.ToString
                Me.CheckBox1.CheckState = CheckState.Unchecked
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And LastTag.Text <> "<B><I><U>" And newtag.ToString <> LastTag.Text Then
                Me.RichTextBox1.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Lastag.ToString & newtag.ToString & Me.RichTextBox1.SelectedText
                Me.LastTag.Text = newtag.ToString
                System.Windows.Forms.Application.DoEvents()
            End If

            ' Both counters advance together, so the character read from SourceStr and the one
            ' selected in the box always share an index.
            selstart += 1
            session_offset += 1

        End While
        ' The last run is closed after the final character.
        Me.RichTextBox2.Text = Me.RichTextBox2.Text & closetags(LastTag.Text)
        System.Windows.Forms.Application.DoEvents()

        ' The StreamWriter overwrites any existing file of this name and throws if the temp folder
        ' does not exist.
        filename = Application.StartupPath & "\temp\" & Me.ActvCntrolBox.Text & ".log"
        Using sw As New System.IO.StreamWriter(filename)
            ' The log gets RichTextBox1's plain lines, not the tagged text built in RichTextBox2.
            For Each Str As String In Me.RichTextBox1.Lines()
                ' Every line gains a trailing space if it lacks one, so an empty line is written
                ' as " ".
                If Not Microsoft.VisualBasic.Right(Str, 1) = " " Then Str &= " "
                If Not Str.StartsWith(" ") Then sw.WriteLine(Str)
                If Str.StartsWith(" ") Then
                ' RTrim removes only the trailing spaces and Trim removes both ends, so the
                ' difference is the count of leading spaces: "  x " gives 3 - 1 = 2. A line of
                ' spaces only gives 0.
                tabchk = Len(RTrim(Str)) - Len(Trim(Str))
                    I = tabchk

                    ' The matching number of "&nbsp;" entities is put in front and the original
                    ' spaces stay, so "  x " is written as "&nbsp;&nbsp;  x ". Lines with more
                    ' than 30 leading spaces, or 0, get no prefix.
                    If I = 1 Then Str = "&nbsp;" & Str
                    If I = 2 Then Str = "&nbsp;&nbsp;" & Str
                    If I = 3 Then Str = "&nbsp;&nbsp;&nbsp;" & Str


                    If I = 4 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;" & Str


                    If I = 5 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 6 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 7 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 8 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 9 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 10 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 11 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 12 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 13 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 14 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 15 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 16 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 17 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 18 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 19 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 20 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 21 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 22 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 23 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 24 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 25 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 26 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 27 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 28 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 29 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str
                    If I = 30 Then Str = "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Str

                    sw.WriteLine(Str)
                End If

            Next
        End Using

        System.Windows.Forms.Application.DoEvents()
        ' savrchtxtbox1 runs only after the Using block has closed the log file.
        Me.savrchtxtbox1()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Tags RtbLinkBox the same way into RichTextBox2, reusing LastTag and CheckBox1. It then
    ''' writes the tagged lines followed by RichTextBox1's remaining lines to
    ''' temp\&lt;ActvCntrolBox.Text&gt;.log, and copies hyperListBox's items into Form1's list.
    ''' </summary>
    Public Sub savertbandlinks()
        RichTextBox2.Clear()
        Dim Lastag As String
        Dim newitemnum As Integer
        Dim SourceStr, newtag, filename As String
        Dim selstart As Integer = 0
        Dim myLength, session_offset As Integer
        Dim myChar As Char
        SourceStr = Me.RtbLinkBox.Text
        session_offset = 0
        myLength = SourceStr.Length
        While session_offset < myLength
            myChar = SourceStr.Chars(session_offset)
            Me.RtbLinkBox.SelectionStart = selstart
            Me.RtbLinkBox.SelectionLength = 1
            newtag = Me.RtbLinkBox.SelectionFont.Style.ToString
            If newtag.ToString = "Bold" Then
                newtag = "<B>"
            End If
            If newtag.ToString = "Bold, Italic" Then
                newtag = "<B><I>"
            End If
            If newtag.ToString = "Bold, Italic, Underline" Then
                newtag = "<B><I><U>"
            End If
            If newtag.ToString = "Italic" Then
                newtag = "<I>"
            End If
            If newtag.ToString = "Regular" Then
                newtag = "<R>"
            End If

            Lastag = closetags(LastTag.Text)
            Me.RtbLinkBox.SelectionStart = selstart
            ' The branches match saverichtextbx's one for one, with RtbLinkBox as the box read and
            ' selected.
            If selstart = 0 Then
                Me.RichTextBox2.Text = newtag.ToString & myChar.ToString
                Me.LastTag.Text = newtag.ToString
                Me.CheckBox1.Checked = (newtag.ToString = "<B><I><U>")
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString <> "<B><I><U>" And newtag.ToString = LastTag.Text Then
                Me.RtbLinkBox.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Me.RtbLinkBox.SelectedText
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString <> LastTag.Text And newtag.ToString = "<B><I><U>" And Me.CheckBox1.CheckState = CheckState.Unchecked Then

                Me.RtbLinkBox.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Lastag.ToString & newtag.ToString & Me.RtbLinkBox.SelectedText
                Me.RtbLinkBox.SelectionStart = selstart
                Me.LastTag.Text = newtag.ToString
                Me.CheckBox1.CheckState = CheckState.Checked
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString = LastTag.Text And LastTag.Text = "<B><I><U>" And Me.CheckBox1.CheckState = CheckState.Checked Then

                Me.RtbLinkBox.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Me.RtbLinkBox.SelectedText
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And newtag.ToString <> "<B><I><U>" And Me.CheckBox1.CheckState = CheckState.Checked Then
                Me.RtbLinkBox.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Lastag.ToString & newtag.ToString & Me.RtbLinkBox.SelectedText
                Me.LastTag.Text = newtag.ToString
                Me.CheckBox1.CheckState = CheckState.Unchecked
                System.Windows.Forms.Application.DoEvents()
            ElseIf selstart >= 1 And LastTag.Text <> "<B><I><U>" And newtag.ToString <> LastTag.Text Then
                Me.RtbLinkBox.SelectionStart = selstart
                Me.RichTextBox2.Text = Me.RichTextBox2.Text & Lastag.ToString & newtag.ToString & Me.RtbLinkBox.SelectedText
                Me.LastTag.Text = newtag.ToString
                System.Windows.Forms.Application.DoEvents()
            End If

            selstart += 1
            session_offset += 1

        End While

        Me.RichTextBox2.Text = Me.RichTextBox2.Text & closetags(LastTag.Text)
        System.Windows.Forms.Application.DoEvents()


        Dim i As Integer = 0, tag As String
        filename = Application.StartupPath & "\temp\" & Me.ActvCntrolBox.Text & ".log"
        i = 0
        tag = RichTextBox2.Text
        Using sw As New System.IO.StreamWriter(filename)
            For Each tag In RichTextBox2.Lines()
                sw.WriteLine(Me.RichTextBox2.Lines(i).ToString)
                i += 1
            Next

            ' RichTextBox1 lines continue from index i, so its first i lines are left out. The
            ' loop ends at its line count, or at once when i is already past it.
            While (i < Me.RichTextBox1.Lines.Count)
                sw.WriteLine(Me.RichTextBox1.Lines(i))
                i += 1
            End While
            sw.Close()
        End Using

        System.Windows.Forms.Application.DoEvents()
        ' Items go to Form1's default instance, and each call appends every item again, so
        ' repeated calls repeat entries there. Add returns the new item's index.
        For Each litem In hyperListBox.Items

            newitemnum = Form1.hyperListBox.Items.Add(litem)
            newitemnum.ToString()
        Next
        System.Windows.Forms.Application.DoEvents()


        Me.savrchtxtbox1()
        System.Windows.Forms.Application.DoEvents()


    End Sub
    ''' <summary>
    ''' Writes RichTextBox1's BackColor to temp\&lt;ActvCntrolBox.Text&gt;bc.log as four numbers
    ''' from 0 to 255, one per line, in the order A, R, G, B; opaque white gives 255 four times.
    ''' </summary>
    Public Sub savbckcolor()
        Dim A, R, G, B As Integer
        Dim filename As String
        filename = Application.StartupPath & "\temp\" & Me.ActvCntrolBox.Text & "bc.log"
        Dim sw As New System.IO.StreamWriter(filename)


        A = Me.RichTextBox1.BackColor.A
        ' The first three lines end with vbCr before WriteLine's own line end, so a reader must
        ' strip that extra carriage return before parsing.
        sw.WriteLine(A.ToString & vbCr)

        System.Windows.Forms.Application.DoEvents()

        R = Me.RichTextBox1.BackColor.R
        System.Windows.Forms.Application.DoEvents()

        sw.WriteLine(R.ToString & vbCr)

        G = Me.RichTextBox1.BackColor.G
        System.Windows.Forms.Application.DoEvents()

        sw.WriteLine(G.ToString & vbCr)

        B = Me.RichTextBox1.BackColor.B
        System.Windows.Forms.Application.DoEvents()

        sw.WriteLine(B.ToString)

        sw.Close()
        System.Windows.Forms.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Writes cnvrthexBox's text unchanged as the only line of
    ''' temp\&lt;ActvCntrolBox.Text&gt;ft.log, replacing any earlier file of that name.
    ''' </summary>
    Public Sub savfntcolor()
        Dim fntcolor As String
        Dim filename As String
        filename = Application.StartupPath & "\temp\" & Me.ActvCntrolBox.Text & "ft.log"
        Dim sw As New System.IO.StreamWriter(filename)
        fntcolor = Me.cnvrthexBox.Text
        sw.WriteLine(fntcolor)
        sw.Close()
        System.Windows.Forms.Application.DoEvents()

    End Sub

End Class
