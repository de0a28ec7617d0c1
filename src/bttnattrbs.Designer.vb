<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bttnattrbs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(bttnattrbs))
        Me.currntcntrol = New System.Windows.Forms.TextBox
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BckColorMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.fntslctButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.bckcolrButton = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.btnbackcolorListBox = New System.Windows.Forms.ListBox
        Me.fntcolorListBox = New System.Windows.Forms.ListBox
        Me.fntcolrButton = New System.Windows.Forms.Button
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.cnvrthexBox = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'currntcntrol
        '
        Me.currntcntrol.Location = New System.Drawing.Point(145, 27)
        Me.currntcntrol.Name = "currntcntrol"
        Me.currntcntrol.Size = New System.Drawing.Size(113, 20)
        Me.currntcntrol.TabIndex = 0
        Me.currntcntrol.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(540, 24)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BckColorMenuItem, Me.FontToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'BckColorMenuItem
        '
        Me.BckColorMenuItem.Name = "BckColorMenuItem"
        Me.BckColorMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.BckColorMenuItem.Text = "Backcolor"
        '
        'FontToolStripMenuItem1
        '
        Me.FontToolStripMenuItem1.Name = "FontToolStripMenuItem1"
        Me.FontToolStripMenuItem1.Size = New System.Drawing.Size(126, 22)
        Me.FontToolStripMenuItem1.Text = "Font"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(307, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(221, 20)
        Me.TextBox1.TabIndex = 17
        Me.TextBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(379, 244)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Okay"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(83, 244)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(203, 110)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(115, 22)
        Me.RichTextBox1.TabIndex = 21
        Me.RichTextBox1.Text = ""
        '
        'fntslctButton
        '
        Me.fntslctButton.BackColor = System.Drawing.Color.SaddleBrown
        Me.fntslctButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fntslctButton.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.fntslctButton.Location = New System.Drawing.Point(212, 160)
        Me.fntslctButton.Name = "fntslctButton"
        Me.fntslctButton.Size = New System.Drawing.Size(97, 20)
        Me.fntslctButton.TabIndex = 22
        Me.fntslctButton.Text = "Font "
        Me.fntslctButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label1.Location = New System.Drawing.Point(200, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Edit Text:"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'bckcolrButton
        '
        Me.bckcolrButton.BackColor = System.Drawing.Color.SaddleBrown
        Me.bckcolrButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bckcolrButton.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.bckcolrButton.Location = New System.Drawing.Point(212, 138)
        Me.bckcolrButton.Name = "bckcolrButton"
        Me.bckcolrButton.Size = New System.Drawing.Size(97, 20)
        Me.bckcolrButton.TabIndex = 24
        Me.bckcolrButton.Text = "Backcolor"
        Me.bckcolrButton.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(203, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(115, 21)
        Me.ComboBox1.TabIndex = 25
        Me.ComboBox1.Text = "Select Button"
        '
        'btnbackcolorListBox
        '
        Me.btnbackcolorListBox.FormattingEnabled = True
        Me.btnbackcolorListBox.Location = New System.Drawing.Point(379, 64)
        Me.btnbackcolorListBox.Name = "btnbackcolorListBox"
        Me.btnbackcolorListBox.Size = New System.Drawing.Size(123, 160)
        Me.btnbackcolorListBox.TabIndex = 631
        Me.btnbackcolorListBox.Visible = False
        '
        'fntcolorListBox
        '
        Me.fntcolorListBox.FormattingEnabled = True
        Me.fntcolorListBox.Location = New System.Drawing.Point(12, 64)
        Me.fntcolorListBox.Name = "fntcolorListBox"
        Me.fntcolorListBox.Size = New System.Drawing.Size(123, 160)
        Me.fntcolorListBox.TabIndex = 632
        Me.fntcolorListBox.Visible = False
        '
        'fntcolrButton
        '
        Me.fntcolrButton.BackColor = System.Drawing.Color.SaddleBrown
        Me.fntcolrButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fntcolrButton.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.fntcolrButton.Location = New System.Drawing.Point(212, 181)
        Me.fntcolrButton.Name = "fntcolrButton"
        Me.fntcolrButton.Size = New System.Drawing.Size(97, 20)
        Me.fntcolrButton.TabIndex = 633
        Me.fntcolrButton.Text = "Font color"
        Me.fntcolrButton.UseVisualStyleBackColor = False
        '
        'ColorDialog2
        '
        Me.ColorDialog2.AnyColor = True
        Me.ColorDialog2.FullOpen = True
        '
        'cnvrthexBox
        '
        Me.cnvrthexBox.Location = New System.Drawing.Point(36, 27)
        Me.cnvrthexBox.Name = "cnvrthexBox"
        Me.cnvrthexBox.Size = New System.Drawing.Size(99, 20)
        Me.cnvrthexBox.TabIndex = 634
        Me.cnvrthexBox.Visible = False
        '
        'bttnattrbs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BurlyWood
        Me.ClientSize = New System.Drawing.Size(540, 290)
        Me.Controls.Add(Me.cnvrthexBox)
        Me.Controls.Add(Me.fntcolrButton)
        Me.Controls.Add(Me.fntcolorListBox)
        Me.Controls.Add(Me.btnbackcolorListBox)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.bckcolrButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.fntslctButton)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.currntcntrol)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "bttnattrbs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Button Attributes"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents currntcntrol As System.Windows.Forms.TextBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents fntslctButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BckColorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents bckcolrButton As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnbackcolorListBox As System.Windows.Forms.ListBox
    Friend WithEvents fntcolorListBox As System.Windows.Forms.ListBox
    Friend WithEvents fntcolrButton As System.Windows.Forms.Button
    Public WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents cnvrthexBox As System.Windows.Forms.TextBox
End Class
