' Tool window whose handlers change the default instance of Form1 rather than this form's own
' controls. Visibility of Form1's controls marks which slots are in use: a hidden PictureBox,
' PasswordBox or RichTextBox is free, and each action takes the lowest-numbered or first-found
' hidden one. Images come from the shared OpenFileDialog1. Text is edited in a new EdtTxt window,
' which is told which RichTextBox to target. Nothing is shared between calls except Form1's
' control state, so handlers may run in any order.
Partial Public Class tools
    Inherits System.Windows.Forms.Form

    Private Sub tools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Places the window at fixed screen coordinates (20 from the top, 0 from the left) each
        ' time it loads.
        Me.Top = 20
        Me.Left = 0
    End Sub

    Private Sub photolabel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim PicPath As String = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            PicPath = OpenFileDialog1.FileName
        End If
        ' This runs even after Cancel, so the path box is then overwritten and any previous path
        ' is lost.
        Form1.picpathTxt.Text = PicPath.ToString()
    End Sub

    Sub openthefile()
        ' CInt throws if CntrlsCnt holds text that is not numeric.
        Dim a As Integer = CInt(CntrlsCnt.Text)
        Dim ofdealog = New OpenFileDialog()

        ' The dialog is shown once; Cancel places nothing.
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
        Else

            ' Only Form1's direct children are searched, so a PictureBox nested inside a panel is
            ' never found. Photos is typed Object, so Visible and Load are bound at run time.
            For Each Photos As Object In Form1.Controls
                ' With And rather than AndAlso, Visible is read on every control, but every
                ' Control has that property.
                If TypeOf (Photos) Is PictureBox And Photos.Visible = False Then
                    Photos.visible = True
                    Photos.load(OpenFileDialog1.FileName)
                    ' Leaving here fills one box per dialog, so the file is never placed twice.
                    Exit Sub
                End If
            Next
            ' This is reached only when no hidden PictureBox exists. The file is then opened and
            ' closed without being shown, which throws if it can't be read.
            Application.DoEvents()
            OpenFileDialog1.OpenFile().Close()

        End If
    End Sub

    Private Sub PasswordBox_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordBox.Click
        ' The four boxes are tried in order 1 to 4, and the first hidden one is placed at (35,
        ' 45). With all four already visible the click does nothing. DoEvents lets Form1 repaint
        ' before returning.
        If Not Form1.PasswordBox1.Visible = True Then
            Form1.PasswordBox1.Left = 35
            Form1.PasswordBox1.Top = 45
            Form1.PasswordBox1.Visible = True
            Application.DoEvents()
            PasswordBox.Enabled = True

        ElseIf Not Form1.PasswordBox2.Visible = True Then
            Form1.PasswordBox2.Left = 35
            Form1.PasswordBox2.Top = 45
            Form1.PasswordBox2.Visible = True
            Application.DoEvents()
            PasswordBox.Enabled = True

        ElseIf Not Form1.PasswordBox3.Visible = True Then
            Form1.PasswordBox3.Left = 35
            Form1.PasswordBox3.Top = 45
            Form1.PasswordBox3.Visible = True
            Application.DoEvents()
            PasswordBox.Enabled = True

        ElseIf Not Form1.PasswordBox4.Visible = True Then
            Form1.PasswordBox4.Left = 35
            Form1.PasswordBox4.Top = 45
            Form1.PasswordBox4.Visible = True
            Application.DoEvents()
            PasswordBox.Enabled = True

        End If

    End Sub

    Private Sub addtextLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtextLabel.Click
        ' The tool window is minimized so the new editor isn't covered. A separate EdtTxt is
        ' created on every click.
        Me.WindowState = FormWindowState.Minimized
        Dim etxt As New EdtTxt
        etxt.Show()
        etxt.RichTextBox1.Focus()
        Application.DoEvents()
        ' Visibility is checked after the editor opens, using Form1's state at that moment. For
        ' example, if boxes 1 and 2 are visible and 3 is hidden, ActvCntrolBox receives
        ' "RichTextBox3".
        If Not Form1.RichTextBox1.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox1"
        ElseIf Not Form1.RichTextBox2.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox2"
        ElseIf Not Form1.RichTextBox3.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox3"
        ElseIf Not Form1.RichTextBox4.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox4"
        ElseIf Not Form1.RichTextBox5.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox5"
        ElseIf Not Form1.RichTextBox6.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox6"
        ElseIf Not Form1.RichTextBox7.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox7"
        ElseIf Not Form1.RichTextBox8.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox8"
        ElseIf Not Form1.RichTextBox9.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox9"
        ElseIf Not Form1.RichTextBox10.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox10"
        ElseIf Not Form1.RichTextBox11.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox11"
        ElseIf Not Form1.RichTextBox12.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox12"
        ElseIf Not Form1.RichTextBox13.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox13"
        ElseIf Not Form1.RichTextBox14.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox14"
        ElseIf Not Form1.RichTextBox15.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox15"
        ElseIf Not Form1.RichTextBox16.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox16"
        ElseIf Not Form1.RichTextBox17.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox17"
        ElseIf Not Form1.RichTextBox18.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox18"
        ElseIf Not Form1.RichTextBox19.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox19"
        ElseIf Not Form1.RichTextBox20.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox20"
        ElseIf Not Form1.RichTextBox21.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox21"
        ElseIf Not Form1.RichTextBox22.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox22"
        ElseIf Not Form1.RichTextBox23.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox23"
        ElseIf Not Form1.RichTextBox24.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox24"
        ElseIf Not Form1.RichTextBox25.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox25"
        ElseIf Not Form1.RichTextBox26.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox26"
        ElseIf Not Form1.RichTextBox27.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox27"
        ElseIf Not Form1.RichTextBox28.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox28"
        ElseIf Not Form1.RichTextBox29.Visible = True Then
            etxt.ActvCntrolBox.Text = "RichTextBox29"
        ElseIf Not Form1.RichTextBox30.Visible = True Then
            ' If all thirty boxes are visible, no branch matches and ActvCntrolBox keeps whatever
            ' text EdtTxt gave it.
            etxt.ActvCntrolBox.Text = "RichTextBox30"
        End If

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each click opens another non-modal vdeoplayr window. Earlier ones stay open.
        Dim vd As New vdeoplayr
        vd.Show()
    End Sub
End Class
