''' <summary>
''' Turns a word in the page text into an HTML anchor, or turns such an anchor back into the plain
''' word, then hands the result to a new EdtTxt form and closes itself. addlink rewrites the text in
''' RichTextBox2 and adds the anchor to ListBox1 and the address to ListBox2 at the same index, and
''' removelink relies on that pairing to drop both entries together. Each button handler copies
''' RichTextBox1 into the new EdtTxt through the clipboard, copies the other text boxes and the
''' lists across, and then closes this form. The clipboard is cleared before and after each
''' transfer.
''' </summary>
Public Class richlink
    ''' <summary>
    ''' A doubled quote inside a string literal gives one double-quote character, which wraps the
    ''' href and target values.
    ''' </summary>
    Const quote = """"
    Private Sub confirmButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles confirmButton.Click
        Me.WindowState = FormWindowState.Minimized
        Application.DoEvents()
        ' Only a completely empty address is refused; an address of spaces passes this check.
        If PageAddressText.Text = "" Then
            Me.WindowState = FormWindowState.Normal
            MsgBox("No Internet Provider address entered.")
            Exit Sub
        Else
        End If
        ' addlink must run first so that the rewritten RichTextBox2 text and the new list entries
        ' are what the new form receives.
        Call addlink()

        Application.DoEvents()

        hyperListBox.Items.Add(Trim(HyperlinkText.Text))

        Clipboard.Clear()
        Application.DoEvents()

        RichTextBox1.SelectAll()
        Application.DoEvents()
        ' RichTextBox1 goes to the new form through the clipboard rather than its Text property,
        ' so its formatting is kept when pasted below.
        RichTextBox1.Copy()
        Application.DoEvents()

        Dim xEdtTxt As EdtTxt
        xEdtTxt = New EdtTxt

        xEdtTxt.Show()
        xEdtTxt.ActvCntrolBox.Text = activcntrolBox.Text
        Application.DoEvents()
        xEdtTxt.RichTextBox1.Width = RichTextBox1.Width
        xEdtTxt.RichTextBox1.Height = RichTextBox1.Height
        Application.DoEvents()
        xEdtTxt.linkedCheckBox.CheckState = CheckState.Checked

        Application.DoEvents()
        RichTextBox2.SelectAll()

        Application.DoEvents()
        RichTextBox1.Copy()
        Application.DoEvents()
        xEdtTxt.RichTextBox1.Paste()

        ' At this point the clipboard still holds the RichTextBox1 copy from the line above, while
        ' lastRichTextBox takes RichTextBox2's plain text.
        xEdtTxt.RtbLinkBox.Paste()
        xEdtTxt.lastRichTextBox.Text = RichTextBox2.Text

        Application.DoEvents()
        Application.DoEvents()

        ' The lists are copied in order, so in the new form each anchor in ListBox1 still lines up
        ' with its address in ListBox2.
        For Each itm In ListBox1.Items
            If ListBox1.Items.Count > 0 Then
                xEdtTxt.ListBox1.Items.Add(itm.ToString)
            Else
            End If

        Next

        Application.DoEvents()

        For Each itm In ListBox2.Items
            If ListBox2.Items.Count > 0 Then
                xEdtTxt.ListBox2.Items.Add(itm.ToString)
            Else
            End If

        Next

        Application.DoEvents()

        For Each itm In hyperListBox.Items
            If hyperListBox.Items.Count > 0 Then
                xEdtTxt.hyperListBox.Items.Add(itm.ToString)
            Else
            End If

        Next

        Application.DoEvents()

        Clipboard.Clear()
        Application.DoEvents()
        xEdtTxt.Timer1.Enabled = True
        xEdtTxt.Timer1.Start()

        ' The EdtTxt instance has already been shown, so it stays open after this form closes.
        Me.Close()

    End Sub

    ''' <summary>
    ''' For address "a.html" and link text "Home", the anchor is &lt;a
    ''' href="a.html"&gt;Home&lt;/a&gt;; with the new-window box checked, it becomes &lt;a
    ''' href="a.html" target="_blank"&gt;Home&lt;/a&gt;.
    ''' </summary>
    Public Sub addlink()

        Dim recs As String

        Dim stringHrLinkText As String = Trim(HyperlinkText.Text)

        Dim linklink = "<a href=" & quote & PageAddressText.Text & quote & ">" _
              & stringHrLinkText.ToString & "</a>"

        ' Find returns the character index of the first whole-word match, or -1 if there is none;
        ' the index is stored as a String and converted back to a number in the comparisons below.
        recs = RichTextBox2.Find(stringHrLinkText, RichTextBoxFinds.WholeWord)

        Select Case nwwndowCheckBox.CheckState

            Case CheckState.Unchecked

                ' Only the first whole-word match found above is rewritten in the page text.
                If recs >= 0 Then RichTextBox2.Select(recs, stringHrLinkText.Length) : RichTextBox2.SelectedText = linklink

            Case CheckState.Checked

                linklink = "<a href=" _
                & quote & PageAddressText.Text & quote & " target=" & quote & "_blank" & quote & ">" _
                & stringHrLinkText.ToString _
                & "</a>"
                If recs >= 0 Then RichTextBox2.Select(recs, stringHrLinkText.Length) : RichTextBox2.SelectedText = linklink

        End Select

        ' ListBox1 gets the anchor as written, with the target when the new-window box is
        ' checked. removelink looks for both forms.
        ListBox1.Items.Add(linklink.ToString)
        ' Both entries are added even when no match was found, which keeps the two lists the same
        ' length.
        ListBox2.Items.Add(PageAddressText.Text)

    End Sub

    ''' <summary>
    ''' Rebuilds both anchor forms from the current address and link text, matches the first
    ''' ListBox1 entry against either form, removes that entry and its paired address, and then puts
    ''' the plain word back in the text.
    ''' </summary>
    Public Sub removelink()
        Dim stringHrLinkText As String = Trim(HyperlinkText.Text)

        Dim linklink As String = "<a href=" & quote & PageAddressText.Text & quote & ">" _
              & stringHrLinkText.ToString & "</a>"

        Dim targlinklink As String = "<a href=" & quote & PageAddressText.Text _
             & quote & " target=" & quote & "_blank" & quote & ">" _
            & stringHrLinkText.ToString & "</a>"

        'remove the link
        'remove link from ListBox1
        Dim x As Integer = 0
        ' x counts positions as the loop runs. The GoTo leaves the loop at the first match, right
        ' after the removal. If no entry matches, the sub exits at the next Exit Sub without
        ' changing anything, and the form stays open.
        For Each itm In ListBox1.Items
            If itm.ToString = linklink.ToString Then
                stringHrLinkText = ListBox1.Items(x).ToString
            End If

            If itm.ToString = targlinklink.ToString Then
                stringHrLinkText = ListBox1.Items(x).ToString
            End If

            If itm.ToString = linklink.ToString Then
                ListBox1.Items.RemoveAt(x)
                GoTo removeuri
            End If

            If itm.ToString = targlinklink.ToString Then
                ListBox1.Items.RemoveAt(x)
                GoTo removeuri
            End If

            Application.DoEvents()
            x = x + 1
        Next

        Exit Sub

removeuri:

        ' x still holds the index of the matched anchor, and this relies on addlink having added
        ' to both lists together.
        ListBox2.Items.RemoveAt(x)
        Dim recs As String

        recs = RichTextBox2.Find(stringHrLinkText, RichTextBoxFinds.WholeWord)

        ' Replace changes every occurrence of the anchor text, not only the first one, so <a
        ' href="a.html">Home</a> becomes Home wherever it appears.
        RichTextBox2.Text = RichTextBox2.Text.Replace(stringHrLinkText.ToString, Trim(HyperlinkText.Text))

        Clipboard.Clear()
        Application.DoEvents()
        RichTextBox1.SelectAll()
        Application.DoEvents()
        RichTextBox1.Copy()
        Application.DoEvents()

        Dim d As System.Windows.Forms.IDataObject
        d = Clipboard.GetDataObject()

        Application.DoEvents()

        Dim xEdtTxt As EdtTxt
        xEdtTxt = New EdtTxt
        ' Unlike the confirm path, the paste happens here before the new form is shown.
        xEdtTxt.RichTextBox1.Paste()

        xEdtTxt.Show()
        xEdtTxt.ActvCntrolBox.Text = activcntrolBox.Text
        xEdtTxt.RichTextBox1.Width = RichTextBox1.Width
        xEdtTxt.RichTextBox1.Height = RichTextBox1.Height
        Application.DoEvents()
        Clipboard.Clear()

        ' linkedCheckBox is left checked only if at least one anchor remains in the list.
        If ListBox1.Items.Count < 1 Then
            xEdtTxt.linkedCheckBox.CheckState = CheckState.Unchecked
        End If

        For Each itm In ListBox1.Items
            If ListBox1.Items.Count > 0 Then

                xEdtTxt.ListBox1.Items.Add(itm.ToString)
                xEdtTxt.linkedCheckBox.CheckState = CheckState.Checked
            Else
            End If

        Next

        For Each itm In ListBox2.Items
            If ListBox2.Items.Count > 0 Then
                xEdtTxt.ListBox2.Items.Add(itm.ToString)
            Else
            End If
        Next

        Application.DoEvents()
        RichTextBox2.SelectAll()
        RichTextBox2.Copy()
        Application.DoEvents()
        ' In this path both boxes get RichTextBox2's content through the clipboard instead of
        ' through a Text assignment.
        xEdtTxt.lastRichTextBox.Paste()
        xEdtTxt.RtbLinkBox.Paste()
        Application.DoEvents()
        Clipboard.Clear()

        Me.Close()

    End Sub
    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        removelink()
    End Sub

    Private Sub richlink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frgetitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frgetitButton.Click
        ' The box texts are converted to Integer implicitly, so non-numeric input throws an
        ' exception before anything is transferred.
        Dim startposition As Integer = (startposBox.Text)
        Dim selectlength As Integer = (selLengthBox.Text)
       
        Application.DoEvents()
        Clipboard.Clear()
        Application.DoEvents()
        RichTextBox1.SelectAll()
        Application.DoEvents()
        RichTextBox1.Copy()
        Application.DoEvents()

        Dim xEdtTxt As EdtTxt
        xEdtTxt = New EdtTxt

        xEdtTxt.Show()
        xEdtTxt.ActvCntrolBox.Text = activcntrolBox.Text

        xEdtTxt.RichTextBox1.Width = RichTextBox1.Width
        xEdtTxt.RichTextBox1.Height = RichTextBox1.Height
        Application.DoEvents()

        xEdtTxt.RichTextBox1.Paste()
        Application.DoEvents()

        If ListBox1.Items.Count > 0 Then xEdtTxt.linkedCheckBox.CheckState = CheckState.Checked
        Application.DoEvents()
        RichTextBox2.SelectAll()
        Application.DoEvents()

        RichTextBox2.Copy()
        Application.DoEvents()

        ' Here both boxes get RichTextBox2's plain text directly, and no anchor or list entry is
        ' changed before the transfer.
        xEdtTxt.lastRichTextBox.Text = RichTextBox2.Text
        Application.DoEvents()

        xEdtTxt.RtbLinkBox.Text = RichTextBox2.Text
        Application.DoEvents()

        For Each itm In ListBox1.Items
            If ListBox1.Items.Count > 0 Then
                xEdtTxt.ListBox1.Items.Add(itm.ToString)
            Else
            End If
        Next

        For Each itm In ListBox2.Items
            If ListBox2.Items.Count > 0 Then
                xEdtTxt.ListBox2.Items.Add(itm.ToString)
            Else
            End If
        Next

        Application.DoEvents()
        Clipboard.Clear()

        Me.Close()

    End Sub


End Class
