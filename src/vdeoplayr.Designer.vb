<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vdeoplayr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vdeoplayr))
        Me.sondonlyCheckBox = New System.Windows.Forms.CheckBox()
        Me.fullscrnCheckBox = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Labl1 = New System.Windows.Forms.Label()
        Me.videoloopCheckBox = New System.Windows.Forms.CheckBox()
        Me.visblityCheckBox = New System.Windows.Forms.CheckBox()
        Me.autostrtCheckBox = New System.Windows.Forms.CheckBox()
        Me.browseButton = New System.Windows.Forms.Button()
        Me.canclButton = New System.Windows.Forms.Button()
        Me.TxtBox1 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.crntcntrlBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'sondonlyCheckBox
        '
        Me.sondonlyCheckBox.AutoSize = True
        Me.sondonlyCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sondonlyCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.sondonlyCheckBox.Location = New System.Drawing.Point(453, 300)
        Me.sondonlyCheckBox.Name = "sondonlyCheckBox"
        Me.sondonlyCheckBox.Size = New System.Drawing.Size(162, 17)
        Me.sondonlyCheckBox.TabIndex = 30
        Me.sondonlyCheckBox.Text = "Hide Player -Sound only"
        Me.sondonlyCheckBox.UseVisualStyleBackColor = True
        '
        'fullscrnCheckBox
        '
        Me.fullscrnCheckBox.AutoSize = True
        Me.fullscrnCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fullscrnCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.fullscrnCheckBox.Location = New System.Drawing.Point(453, 317)
        Me.fullscrnCheckBox.Name = "fullscrnCheckBox"
        Me.fullscrnCheckBox.Size = New System.Drawing.Size(90, 17)
        Me.fullscrnCheckBox.TabIndex = 29
        Me.fullscrnCheckBox.Text = "Full Screen"
        Me.fullscrnCheckBox.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"QuickTime ", "ShockWave", "Windows Media "})
        Me.ComboBox1.Location = New System.Drawing.Point(435, 223)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(218, 21)
        Me.ComboBox1.TabIndex = 28
        Me.ComboBox1.Text = "   Video Player Option"
        '
        'Labl1
        '
        Me.Labl1.AutoSize = True
        Me.Labl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labl1.ForeColor = System.Drawing.Color.GhostWhite
        Me.Labl1.Location = New System.Drawing.Point(326, 181)
        Me.Labl1.Name = "Labl1"
        Me.Labl1.Size = New System.Drawing.Size(65, 13)
        Me.Labl1.TabIndex = 27
        Me.Labl1.Text = "File name:"
        '
        'videoloopCheckBox
        '
        Me.videoloopCheckBox.AutoSize = True
        Me.videoloopCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.videoloopCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.videoloopCheckBox.Location = New System.Drawing.Point(453, 266)
        Me.videoloopCheckBox.Name = "videoloopCheckBox"
        Me.videoloopCheckBox.Size = New System.Drawing.Size(152, 17)
        Me.videoloopCheckBox.TabIndex = 26
        Me.videoloopCheckBox.Text = "Continuous play (loop)"
        Me.videoloopCheckBox.UseVisualStyleBackColor = True
        '
        'visblityCheckBox
        '
        Me.visblityCheckBox.AutoSize = True
        Me.visblityCheckBox.Checked = True
        Me.visblityCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.visblityCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.visblityCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.visblityCheckBox.Location = New System.Drawing.Point(453, 283)
        Me.visblityCheckBox.Name = "visblityCheckBox"
        Me.visblityCheckBox.Size = New System.Drawing.Size(152, 17)
        Me.visblityCheckBox.TabIndex = 25
        Me.visblityCheckBox.Text = "Visible Player Controls"
        Me.visblityCheckBox.UseVisualStyleBackColor = True
        '
        'autostrtCheckBox
        '
        Me.autostrtCheckBox.AutoSize = True
        Me.autostrtCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autostrtCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.autostrtCheckBox.Location = New System.Drawing.Point(453, 250)
        Me.autostrtCheckBox.Name = "autostrtCheckBox"
        Me.autostrtCheckBox.Size = New System.Drawing.Size(175, 17)
        Me.autostrtCheckBox.TabIndex = 24
        Me.autostrtCheckBox.Text = "Start playing on page load"
        Me.autostrtCheckBox.UseVisualStyleBackColor = True
        '
        'browseButton
        '
        Me.browseButton.BackColor = System.Drawing.Color.GhostWhite
        Me.browseButton.ForeColor = System.Drawing.Color.SaddleBrown
        Me.browseButton.Location = New System.Drawing.Point(685, 388)
        Me.browseButton.Name = "browseButton"
        Me.browseButton.Size = New System.Drawing.Size(87, 23)
        Me.browseButton.TabIndex = 22
        Me.browseButton.Text = "Browse"
        Me.browseButton.UseVisualStyleBackColor = False
        '
        'canclButton
        '
        Me.canclButton.BackColor = System.Drawing.Color.GhostWhite
        Me.canclButton.ForeColor = System.Drawing.Color.SaddleBrown
        Me.canclButton.Location = New System.Drawing.Point(329, 386)
        Me.canclButton.Name = "canclButton"
        Me.canclButton.Size = New System.Drawing.Size(87, 23)
        Me.canclButton.TabIndex = 23
        Me.canclButton.Text = "Close"
        Me.canclButton.UseVisualStyleBackColor = False
        '
        'TxtBox1
        '
        Me.TxtBox1.Location = New System.Drawing.Point(329, 197)
        Me.TxtBox1.Name = "TxtBox1"
        Me.TxtBox1.ReadOnly = True
        Me.TxtBox1.Size = New System.Drawing.Size(443, 20)
        Me.TxtBox1.TabIndex = 21
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'crntcntrlBox
        '
        Me.crntcntrlBox.Location = New System.Drawing.Point(991, 35)
        Me.crntcntrlBox.Name = "crntcntrlBox"
        Me.crntcntrlBox.Size = New System.Drawing.Size(28, 20)
        Me.crntcntrlBox.TabIndex = 31
        Me.crntcntrlBox.Text = "0"
        Me.crntcntrlBox.Visible = False
        '
        'vdeoplayr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Chocolate
        Me.ClientSize = New System.Drawing.Size(1099, 592)
        Me.Controls.Add(Me.crntcntrlBox)
        Me.Controls.Add(Me.sondonlyCheckBox)
        Me.Controls.Add(Me.fullscrnCheckBox)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Labl1)
        Me.Controls.Add(Me.videoloopCheckBox)
        Me.Controls.Add(Me.visblityCheckBox)
        Me.Controls.Add(Me.autostrtCheckBox)
        Me.Controls.Add(Me.browseButton)
        Me.Controls.Add(Me.canclButton)
        Me.Controls.Add(Me.TxtBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "vdeoplayr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "vdeoplayr"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sondonlyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents fullscrnCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Labl1 As System.Windows.Forms.Label
    Friend WithEvents videoloopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents visblityCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents autostrtCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents browseButton As System.Windows.Forms.Button
    Friend WithEvents canclButton As System.Windows.Forms.Button
    Friend WithEvents TxtBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents crntcntrlBox As System.Windows.Forms.TextBox
End Class
