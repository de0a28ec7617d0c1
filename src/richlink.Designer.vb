<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class richlink
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(richlink))
        Me.frgetitButton = New System.Windows.Forms.Button()
        Me.confirmButton = New System.Windows.Forms.Button()
        Me.HyperlinkText = New System.Windows.Forms.TextBox()
        Me.PageAddressText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.selLengthBox = New System.Windows.Forms.TextBox()
        Me.startposBox = New System.Windows.Forms.TextBox()
        Me.activcntrolBox = New System.Windows.Forms.TextBox()
        Me.nwwndowCheckBox = New System.Windows.Forms.CheckBox()
        Me.RichTextBox2 = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.linkedCheckBox = New System.Windows.Forms.CheckBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.linnmbrTextBox = New System.Windows.Forms.TextBox()
        Me.hyperListBox = New System.Windows.Forms.ListBox()
        Me.slctnstrtTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'frgetitButton
        '
        Me.frgetitButton.Location = New System.Drawing.Point(118, 177)
        Me.frgetitButton.Name = "frgetitButton"
        Me.frgetitButton.Size = New System.Drawing.Size(75, 23)
        Me.frgetitButton.TabIndex = 0
        Me.frgetitButton.Text = "Cancel"
        Me.frgetitButton.UseVisualStyleBackColor = True
        '
        'confirmButton
        '
        Me.confirmButton.Location = New System.Drawing.Point(338, 177)
        Me.confirmButton.Name = "confirmButton"
        Me.confirmButton.Size = New System.Drawing.Size(75, 23)
        Me.confirmButton.TabIndex = 1
        Me.confirmButton.Text = "Save"
        Me.confirmButton.UseVisualStyleBackColor = True
        '
        'HyperlinkText
        '
        Me.HyperlinkText.Location = New System.Drawing.Point(112, 71)
        Me.HyperlinkText.Name = "HyperlinkText"
        Me.HyperlinkText.ReadOnly = True
        Me.HyperlinkText.Size = New System.Drawing.Size(301, 20)
        Me.HyperlinkText.TabIndex = 2
        '
        'PageAddressText
        '
        Me.PageAddressText.Location = New System.Drawing.Point(114, 125)
        Me.PageAddressText.Name = "PageAddressText"
        Me.PageAddressText.Size = New System.Drawing.Size(299, 20)
        Me.PageAddressText.TabIndex = 3
        Me.PageAddressText.Text = "http://www.google.com"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(115, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Hyperlink Text:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(115, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Page Address:"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(84, 250)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(1038, 261)
        Me.RichTextBox1.TabIndex = 306
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'selLengthBox
        '
        Me.selLengthBox.Location = New System.Drawing.Point(265, 12)
        Me.selLengthBox.Name = "selLengthBox"
        Me.selLengthBox.Size = New System.Drawing.Size(36, 20)
        Me.selLengthBox.TabIndex = 307
        Me.selLengthBox.Visible = False
        '
        'startposBox
        '
        Me.startposBox.Location = New System.Drawing.Point(338, 12)
        Me.startposBox.Name = "startposBox"
        Me.startposBox.Size = New System.Drawing.Size(36, 20)
        Me.startposBox.TabIndex = 308
        Me.startposBox.Visible = False
        '
        'activcntrolBox
        '
        Me.activcntrolBox.Location = New System.Drawing.Point(47, 12)
        Me.activcntrolBox.Name = "activcntrolBox"
        Me.activcntrolBox.Size = New System.Drawing.Size(131, 20)
        Me.activcntrolBox.TabIndex = 309
        Me.activcntrolBox.Visible = False
        '
        'nwwndowCheckBox
        '
        Me.nwwndowCheckBox.AutoSize = True
        Me.nwwndowCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nwwndowCheckBox.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.nwwndowCheckBox.Location = New System.Drawing.Point(118, 215)
        Me.nwwndowCheckBox.Name = "nwwndowCheckBox"
        Me.nwwndowCheckBox.Size = New System.Drawing.Size(163, 17)
        Me.nwwndowCheckBox.TabIndex = 310
        Me.nwwndowCheckBox.Text = "Open link in new windiw"
        Me.nwwndowCheckBox.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(47, 517)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(1057, 209)
        Me.RichTextBox2.TabIndex = 311
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.Visible = False
        Me.RichTextBox2.WordWrap = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(419, 1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(766, 82)
        Me.ListBox1.TabIndex = 312
        Me.ListBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(256, 177)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 313
        Me.Button1.Text = "Remove"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'linkedCheckBox
        '
        Me.linkedCheckBox.AutoSize = True
        Me.linkedCheckBox.Location = New System.Drawing.Point(256, 48)
        Me.linkedCheckBox.Name = "linkedCheckBox"
        Me.linkedCheckBox.Size = New System.Drawing.Size(103, 17)
        Me.linkedCheckBox.TabIndex = 325
        Me.linkedCheckBox.Text = "linkedCheckBox"
        Me.linkedCheckBox.UseVisualStyleBackColor = True
        Me.linkedCheckBox.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(419, 89)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(766, 82)
        Me.ListBox2.TabIndex = 326
        Me.ListBox2.Visible = False
        '
        'linnmbrTextBox
        '
        Me.linnmbrTextBox.Location = New System.Drawing.Point(32, 55)
        Me.linnmbrTextBox.Name = "linnmbrTextBox"
        Me.linnmbrTextBox.Size = New System.Drawing.Size(24, 20)
        Me.linnmbrTextBox.TabIndex = 327
        Me.linnmbrTextBox.Text = "0"
        Me.linnmbrTextBox.Visible = False
        '
        'hyperListBox
        '
        Me.hyperListBox.FormattingEnabled = True
        Me.hyperListBox.Location = New System.Drawing.Point(591, 177)
        Me.hyperListBox.Name = "hyperListBox"
        Me.hyperListBox.Size = New System.Drawing.Size(130, 212)
        Me.hyperListBox.TabIndex = 343
        Me.hyperListBox.Visible = False
        '
        'slctnstrtTextBox
        '
        Me.slctnstrtTextBox.Location = New System.Drawing.Point(32, 125)
        Me.slctnstrtTextBox.Name = "slctnstrtTextBox"
        Me.slctnstrtTextBox.Size = New System.Drawing.Size(28, 20)
        Me.slctnstrtTextBox.TabIndex = 547
        Me.slctnstrtTextBox.Text = "0"
        Me.slctnstrtTextBox.Visible = False
        '
        'richlink
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Highlight
        Me.ClientSize = New System.Drawing.Size(556, 237)
        Me.Controls.Add(Me.slctnstrtTextBox)
        Me.Controls.Add(Me.hyperListBox)
        Me.Controls.Add(Me.linnmbrTextBox)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.linkedCheckBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.nwwndowCheckBox)
        Me.Controls.Add(Me.activcntrolBox)
        Me.Controls.Add(Me.startposBox)
        Me.Controls.Add(Me.selLengthBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PageAddressText)
        Me.Controls.Add(Me.HyperlinkText)
        Me.Controls.Add(Me.confirmButton)
        Me.Controls.Add(Me.frgetitButton)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "richlink"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hyperlink Selected Text"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents frgetitButton As System.Windows.Forms.Button
    Friend WithEvents confirmButton As System.Windows.Forms.Button
    Friend WithEvents HyperlinkText As System.Windows.Forms.TextBox
    Friend WithEvents PageAddressText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents selLengthBox As System.Windows.Forms.TextBox
    Friend WithEvents startposBox As System.Windows.Forms.TextBox
    Friend WithEvents activcntrolBox As System.Windows.Forms.TextBox
    Friend WithEvents nwwndowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox2 As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents linkedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents linnmbrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents hyperListBox As System.Windows.Forms.ListBox
    Friend WithEvents slctnstrtTextBox As System.Windows.Forms.TextBox
End Class
