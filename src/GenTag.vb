' Keeps a meta description and a tag list between sessions in a log file under the application's
' temp folder. Load fills the two boxes from that file, the generate button checks both boxes and
' rewrites the file, and the two TextChanged handlers strip double quotes as they are typed. Load
' reads the same line layout that the generate button writes, so the two must change together.
Imports System.IO

Public Class GenTag
    Private Const quote As String = """"
    Private Sub canclButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canclButton.Click
        Close()
    End Sub

    Private Sub genButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genButton.Click
        Dim tmdsclg As String = Application.StartupPath & "\temp\tg.log"
        Dim writemtdesc As StreamWriter
        Dim m_tg As String
        Dim m_td As String
        
        ' The description is checked first, so when both boxes are empty only its message appears.
        If TextBox1.Text = "" Then
            MsgBox("Description field is empty")
            Exit Sub
        Else

            If TextBox2.Text = "" Then
                MsgBox("Tags field is empty")
                Exit Sub
            Else

                m_td = TextBox1.Text
                m_tg = TextBox2.Text
                
                ' The writer replaces any existing file, and the temp folder must already exist
                ' because this constructor does not create it.
                writemtdesc = New StreamWriter(tmdsclg)
                ' Windows line breaks on every system, so that Load finds the blank lines it skips.
                writemtdesc.NewLine = vbCrLf
                ' Each value ends with a bare carriage return before the CrLf, so ReadLine sees
                ' the lines description, empty, tags, empty.
                writemtdesc.WriteLine(m_td & vbCr)
                Application.DoEvents()
                writemtdesc.WriteLine(m_tg & vbCr)
                Application.DoEvents()
                writemtdesc.Close()
                Application.DoEvents()
                MsgBox("Meta Description and MetaTags generated sucessfully!")
                Application.DoEvents()
                Close()
            End If
        End If


    End Sub



    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text.Contains(quote) Then
            MsgBox("Not allowed  - "" -")
            Application.DoEvents()
            ' Assigning Text raises TextChanged again, but the quote is gone by then, so the
            ' handler does nothing more.
            TextBox1.Text = Replace(TextBox1.Text, quote, "")
        End If

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Text.Contains(quote) Then
            MsgBox("Not allowed  - "" -")
            Application.DoEvents()
            TextBox2.Text = Replace(TextBox2.Text, quote, "")
        End If
    End Sub

    Private Sub GenTag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmdsclg As String = Application.StartupPath & "\temp\tg.log"
        Dim setmtdsc As StreamReader

        If System.IO.File.Exists(tmdsclg) = True Then
            setmtdsc = New StreamReader(tmdsclg)
            TextBox1.Text = setmtdsc.ReadLine
            Application.DoEvents()
            ' Skips the empty line after the description; a shorter file makes ReadLine return
            ' Nothing, which leaves the box empty.
            setmtdsc.ReadLine()
            TextBox2.Text = setmtdsc.ReadLine
            Application.DoEvents()
            setmtdsc.Close()

        Else

            Exit Sub

        End If
    End Sub
End Class
