' Saves the editor's state for the control named in ActvCntrolBox to files in a temp folder under
' the application folder, and handles mouse-driven resizing of the editing area. savbutton copies
' the editor's back colour, font, colour and text onto the same-named control on Form1, writes the
' back colour's ARGB values to a .log file, saves the RTF and closes the form. The other save
' routines write the link box and both list boxes to files named after the same control. MouseMove
' handlers store the pointer position in xposBox and yposBox, and the MouseDown handlers read it
' back to place the context panel or move the rule lines.
Imports System.Drawing
Imports System.IO
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging.ImageAttributes
Imports System.Drawing.Point
Imports System.Drawing.Imaging
Imports System.Drawing.Size
Imports System.Windows.Forms
Imports System.Drawing.SystemColors
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D.HatchStyle
Imports rtb_hyperlinks.RichTextBoxLinks

Partial Public Class EdtTxt
    Inherits System.Windows.Forms.Form

    Public Sub savbutton()

        ' Selecting everything makes SelectionFont, SelectionColor and SelectedText below describe
        ' the whole text rather than the caret position.
        RichTextBox1.SelectAll()
        Application.DoEvents()

        Dim tbx As String
        Dim tbg As String
        Dim tbb As String
        Dim tbr As String

        Dim bcolor As Color = RichTextBox1.BackColor

        ' The temp folder must already exist, because StreamWriter does not create folders and
        ' throws if the path is missing; for the name "Box1" the file is Box1.log.
        Dim fpath As String = ((Application.StartupPath & "\temp\" & ActvCntrolBox.Text & ".log"))

        Application.DoEvents()

        ' Only Form1's top-level Controls collection is searched, so a control nested inside a
        ' container is not matched, and each matching control gets all four properties.
        For Each dbtext In Form1.Controls
            If dbtext.name.ToString = ActvCntrolBox.Text Then
                dbtext.backcolor = RichTextBox1.BackColor
            End If
            If dbtext.name.ToString = ActvCntrolBox.Text Then
                dbtext.Font = RichTextBox1.SelectionFont
            End If
            If dbtext.name.ToString = ActvCntrolBox.Text Then
                dbtext.ForeColor = RichTextBox1.SelectionColor
            End If
            If dbtext.name.ToString = ActvCntrolBox.Text Then
                dbtext.Text = RichTextBox1.SelectedText
            End If
        Next
        Application.DoEvents()
        ' Each component is written as decimal text from 0 to 255, in the order A, R, G, B.
        tbx = CStr(bcolor.A)
        tbr = CStr(bcolor.R)
        tbg = CStr(bcolor.G)
        tbb = CStr(bcolor.B)

        Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(fpath)

            ' WriteLine already ends each line, so the first three lines also carry an extra
            ' carriage return; for alpha 255 the line is "255" + CR + CR LF, and a reader must
            ' trim it.
            sw.WriteLine(tbx.ToString & Chr(13))
            sw.WriteLine(tbr.ToString & Chr(13))
            sw.WriteLine(tbg.ToString & Chr(13))
            sw.WriteLine(tbb.ToString)

            Application.DoEvents()
            sw.Close()
        End Using
        Application.DoEvents()

        ' The form closes only after both the .log and the RTF file have been written.
        savrchtxtbox1()
        Application.DoEvents()
        Me.Close()
    End Sub

    Public Sub savrchtxtbox1()
        ' The suffix is joined to the name with no separator, giving for example Box1mn.rtf;
        ' RichNoOleObjs writes RTF with spaces in place of embedded OLE objects.
        Dim fpath As String = ((Application.StartupPath & "\temp\" & ActvCntrolBox.Text & "mn.rtf"))

        RichTextBox1.SaveFile(fpath, RichTextBoxStreamType.RichNoOleObjs)

        Application.DoEvents()
    End Sub

    Public Sub savlastrchlinks()
        Dim fpath As String = ((Application.StartupPath & "\temp\" & ActvCntrolBox.Text & "last.rtf"))

        ' The link box is saved the same way, under the control name plus "last.rtf".
        RtbLinkBox.SaveFile(fpath, RichTextBoxStreamType.RichNoOleObjs)

        Application.DoEvents()
    End Sub

    Public Sub savlstbxone()

        ' Each item is written through ToString on its own line, and an empty list still
        ' overwrites the file with an empty one.
        Dim fpathone As String = ((Application.StartupPath & "\temp\" & ActvCntrolBox.Text & "one.log"))

        Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(fpathone)
            For Each dbItems In ListBox1.Items
                sw.WriteLine(dbItems.ToString)
            Next
        End Using

    End Sub

    Public Sub savlstbxtwo()
        Dim fpath As String

        ' Same as savlstbxone, but for ListBox2 and the suffix "two.log".
        fpath = ((Application.StartupPath & "\temp\" & ActvCntrolBox.Text & "two.log"))

        Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(fpath)
            For Each dbItems In ListBox2.Items
                sw.WriteLine(dbItems.ToString)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The panel position comes from xposBox and yposBox, which hold the last point reported by any
    ''' MouseMove handler in that control's coordinates, not from e; empty or non-numeric text there
    ''' throws on the implicit conversion.
    ''' </summary>
    Private Sub RichTextBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim xpos, ypos As Integer

        Dim visl = MoseCntxt.Visible

        ' The panel is hidden on every press and shown again only on a right press, so a left
        ' click dismisses it.
        If visl = True Then
            MoseCntxt.Visible = False
        End If

        Application.DoEvents()

        xpos = xposBox.Text
        ypos = yposBox.Text

        If e.Button = Windows.Forms.MouseButtons.Right Then
            MoseCntxt.Show()
            MoseCntxt.Left = xpos
            MoseCntxt.Top = ypos
        End If

    End Sub

    Private Sub RichTextBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim xpos, ypos As Integer
        ' e.Location is relative to RichTextBox1's client area, and the stored text is read back
        ' by the MouseDown handlers.
        xpos = e.Location.X
        ypos = e.Location.Y

        xposBox.Text = xpos
        yposBox.Text = ypos

    End Sub

    Private Sub BoldToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mystyle As FontStyle = FontStyle.Regular
        mystyle = mystyle Or FontStyle.Bold

    End Sub

    ''' <summary>
    ''' Same logic as RichTextBox1_MouseDown, for presses on the form itself.
    ''' </summary>
    Private Sub EdtTxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Dim xpos, ypos As Integer
        Dim visl = MoseCntxt.Visible
        If visl = True Then
            MoseCntxt.Visible = False
        End If
        Application.DoEvents()
        xpos = xposBox.Text
        ypos = yposBox.Text
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MoseCntxt.Show()
            MoseCntxt.Left = xpos
            MoseCntxt.Top = ypos
        End If

    End Sub

    Private Sub EdtTxt_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        Dim xpos, ypos As Integer
        xpos = e.Location.X
        ypos = e.Location.Y

        xposBox.Text = xpos
        yposBox.Text = ypos

    End Sub

    ''' <summary>
    ''' The last move position is used; for example, xpos "200" puts PictureBox1 at left 190 and
    ''' makes both rich text boxes 183 wide.
    ''' </summary>
    Private Sub HorizontalRuleLine1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HorizontalRuleLine1.MouseDown
        Dim xpos As String
        xpos = xposBox.Text

        PictureBox1.Left = CDbl(xpos) - 10
        RichTextBox1.Width = CDbl(xpos) - 17
        RichTextBox2.Width = RichTextBox1.Width

    End Sub

    ''' <summary>
    ''' Supplies the position that HorizontalRuleLine1_MouseDown reads.
    ''' </summary>
    Private Sub HorizontalRuleLine1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HorizontalRuleLine1.MouseMove
        Dim xpos, ypos As Integer

        xpos = e.Location.X
        ypos = e.Location.Y

        xposBox.Text = xpos
        yposBox.Text = ypos

    End Sub

    ''' <summary>
    ''' Example: with a form height of 500 the threshold is 450, so a RichTextBox1 of 450 or taller
    ''' makes the form 600 high; each click adds at most 100.
    ''' </summary>
    Private Sub VerticalRuleLine1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VerticalRuleLine1.MouseClick
        Dim winheit As Integer
        winheit = RichTextBox1.Height

        If winheit >= MyBase.Height * 0.9 Then
            MyBase.Height = MyBase.Height + 100
        End If
    End Sub

    ''' <summary>
    ''' Example: ypos "300" moves PictureBox2 to top 301 and makes RichTextBox1 265 high.
    ''' </summary>
    Private Sub VerticalRuleLine1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VerticalRuleLine1.MouseDown
        Dim ypos As String

        ypos = yposBox.Text

        PictureBox2.Top = CDbl(ypos) + 1
        RichTextBox1.Height = CDbl(ypos) - 35
    End Sub

    Private Sub VerticalRuleLine1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VerticalRuleLine1.MouseMove
        Dim xpos, ypos As Integer

        xpos = e.Location.X
        ypos = e.Location.Y

        xposBox.Text = xpos
        yposBox.Text = ypos

    End Sub

    ''' <summary>
    ''' Rebuilds RichTextBox1's text in RichTextBox2 with style tags, one character at a time;
    ''' LastTag holds the current run's tag and CheckBox1 marks whether that run is bold, italic and
    ''' underline.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox2.Clear()
        Dim j As Integer = 0
        Dim totext As String
        Dim stext As String

        For Each charct In RichTextBox1.Text
            RichTextBox1.SelectionStart = j
            RichTextBox1.SelectionLength = 1
            ' Style names with no mapping below, such as "Underline" or "Bold, Underline", pass
            ' through as their enum text and are used as the tag itself.
            totext = RichTextBox1.SelectionFont.Style.ToString
            If totext.ToString = "Bold" Then
                totext = "<B>"
            End If
            If totext.ToString = "Bold, Italic" Then
                totext = "<B><I>"
            End If
            If totext.ToString = "Bold, Italic, Underline" Then
                totext = "<B><I><U>"
            End If
            If totext.ToString = "Italic" Then
                totext = "<I>"
            End If

            If totext.ToString = "Regular" Then
                totext = "<R>"
            End If
            ' This is computed before any branch and put in front of a new tag only when the run
            ' changes.
            stext = closetags(LastTag.Text)

            RichTextBox1.SelectionStart = j

            ' The first character opens its tag with nothing to close; example: "ab" with a bold,
            ' b regular gives "<B>a", then at j=1 the last branch adds closetags("<B>") + "<R>" +
            ' "b".
            If j = 0 Then
                RichTextBox2.Text = totext.ToString + charct.ToString
                LastTag.Text = totext.ToString
                CheckBox1.Checked = (totext.ToString = "<B><I><U>")
                Application.DoEvents()

            ElseIf j >= 1 And Not totext.ToString = "<B><I><U>" And totext.ToString = LastTag.Text Then
                RichTextBox1.SelectionStart = j
                RichTextBox2.Text += RichTextBox1.SelectedText
                Application.DoEvents()
            ElseIf j >= 1 And Not totext.ToString = LastTag.Text And totext.ToString = "<B><I><U>" And CheckBox1.CheckState = CheckState.Unchecked Then
                RichTextBox1.SelectionStart = j
                RichTextBox2.Text += stext.ToString + totext.ToString + RichTextBox1.SelectedText

                RichTextBox1.SelectionStart = j
                LastTag.Text = totext.ToString
                CheckBox1.CheckState = CheckState.Checked
                Application.DoEvents()

            ElseIf j >= 1 And totext.ToString = LastTag.Text And LastTag.Text = "<B><I><U>" And CheckBox1.CheckState = CheckState.Checked Then
                RichTextBox1.SelectionStart = j
                RichTextBox2.Text += RichTextBox1.SelectedText
                Application.DoEvents()

            ElseIf j >= 1 And Not totext.ToString = "<B><I><U>" And CheckBox1.CheckState = CheckState.Checked Then
                RichTextBox1.SelectionStart = j
                RichTextBox2.Text += stext.ToString + totext.ToString + RichTextBox1.SelectedText
                LastTag.Text = totext.ToString
                CheckBox1.CheckState = CheckState.Unchecked
                Application.DoEvents()

            ElseIf j >= 1 And Not LastTag.Text = "<B><I><U>" And Not totext.ToString = LastTag.Text Then
                RichTextBox1.SelectionStart = j
                RichTextBox2.Text += stext.ToString + totext.ToString + RichTextBox1.SelectedText
                LastTag.Text = totext.ToString
                Application.DoEvents()

            End If

            j = j + 1
        Next
        ' The last run is closed, followed by a CR LF.
        RichTextBox2.Text += closetags(LastTag.Text) + Chr(13) + Chr(10)

    End Sub

    ''' <summary>
    ''' Mirrors the font combo's text into the CrntFntMenu label.
    ''' </summary>
    Private Sub FntsComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FntsComboBox1.TextChanged

        CrntFntMenu.Text = FntsComboBox1.Text

    End Sub

    Private Sub BoldLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoldLabel.Click
        Dim RTBoxFont As Font

        ' SelectionFont is Nothing when the selection spans more than one font, so nothing changes
        ' and the label is not refreshed.
        If Not RichTextBox1.SelectionFont Is Nothing Then

            RTBoxFont = RichTextBox1.SelectionFont
            ' This toggles Bold and keeps the other flags by matching the style text exactly.
            ' "Italic" becomes Bold with Italic, and "Bold, Underline" becomes Underline.
            ' Combinations not listed, such as all four flags, take the Else.
            If RichTextBox1.SelectionFont.Style.ToString = "Bold" Then

                ' The Font(prototype, style) constructor keeps the family and size and replaces
                ' only the style.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Regular)
                Exit Sub
            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Italic)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Italic Or Drawing.FontStyle.Underline)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Italic Or Drawing.FontStyle.Strikeout)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Strikeout)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Underline)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Bold, Underline, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Underline Or Drawing.FontStyle.Strikeout)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Bold Or Drawing.FontStyle.Italic)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Bold Or Drawing.FontStyle.Italic Or Drawing.FontStyle.Strikeout)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Italic, Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Bold Or Drawing.FontStyle.Italic Or Drawing.FontStyle.Underline)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Regular" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Bold)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Strikeout" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Bold Or Drawing.FontStyle.Strikeout)
                Exit Sub

            ElseIf RichTextBox1.SelectionFont.Style.ToString = "Underline" Then
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline)
                Exit Sub
            Else
                ' Any other combination has Bold flipped and the rest kept.
                RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Xor Drawing.FontStyle.Bold)
            End If
            Application.DoEvents()
        End If
        ' Every listed case exits early, so the menu label is refreshed only for the other
        ' combinations.
        If Not RichTextBox1.SelectionFont Is Nothing Then
            ' Font.ToString gives a text description of the font's name, size and other
            ' attributes.
            CrntFntMenu.Text = RichTextBox1.SelectionFont.ToString
        End If
    End Sub
End Class
