<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sondplyer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sondplyer))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.brwseButton = New System.Windows.Forms.Button
        Me.cnclButton = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.autostartCheckBox = New System.Windows.Forms.CheckBox
        Me.vsblityCheckBox = New System.Windows.Forms.CheckBox
        Me.crntcntrlBox = New System.Windows.Forms.TextBox
        Me.sondloopCheckBox = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(140, 71)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(380, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(137, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "File name:"
        '
        'brwseButton
        '
        Me.brwseButton.BackColor = System.Drawing.Color.DodgerBlue
        Me.brwseButton.Location = New System.Drawing.Point(445, 207)
        Me.brwseButton.Name = "brwseButton"
        Me.brwseButton.Size = New System.Drawing.Size(75, 23)
        Me.brwseButton.TabIndex = 3
        Me.brwseButton.Text = "Browse"
        Me.brwseButton.UseVisualStyleBackColor = False
        '
        'cnclButton
        '
        Me.cnclButton.BackColor = System.Drawing.Color.DodgerBlue
        Me.cnclButton.Location = New System.Drawing.Point(140, 207)
        Me.cnclButton.Name = "cnclButton"
        Me.cnclButton.Size = New System.Drawing.Size(75, 23)
        Me.cnclButton.TabIndex = 4
        Me.cnclButton.Text = "Close"
        Me.cnclButton.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'autostartCheckBox
        '
        Me.autostartCheckBox.AutoSize = True
        Me.autostartCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autostartCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.autostartCheckBox.Location = New System.Drawing.Point(232, 106)
        Me.autostartCheckBox.Name = "autostartCheckBox"
        Me.autostartCheckBox.Size = New System.Drawing.Size(187, 17)
        Me.autostartCheckBox.TabIndex = 5
        Me.autostartCheckBox.Text = "Start playing after page load"
        Me.autostartCheckBox.UseVisualStyleBackColor = True
        '
        'vsblityCheckBox
        '
        Me.vsblityCheckBox.AutoSize = True
        Me.vsblityCheckBox.Checked = True
        Me.vsblityCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.vsblityCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vsblityCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.vsblityCheckBox.Location = New System.Drawing.Point(232, 129)
        Me.vsblityCheckBox.Name = "vsblityCheckBox"
        Me.vsblityCheckBox.Size = New System.Drawing.Size(146, 17)
        Me.vsblityCheckBox.TabIndex = 6
        Me.vsblityCheckBox.Text = "Visible Player Control"
        Me.vsblityCheckBox.UseVisualStyleBackColor = True
        '
        'crntcntrlBox
        '
        Me.crntcntrlBox.Location = New System.Drawing.Point(458, 12)
        Me.crntcntrlBox.Name = "crntcntrlBox"
        Me.crntcntrlBox.Size = New System.Drawing.Size(25, 20)
        Me.crntcntrlBox.TabIndex = 7
        Me.crntcntrlBox.Text = "0"
        Me.crntcntrlBox.Visible = False
        '
        'sondloopCheckBox
        '
        Me.sondloopCheckBox.AutoSize = True
        Me.sondloopCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sondloopCheckBox.ForeColor = System.Drawing.Color.GhostWhite
        Me.sondloopCheckBox.Location = New System.Drawing.Point(232, 152)
        Me.sondloopCheckBox.Name = "sondloopCheckBox"
        Me.sondloopCheckBox.Size = New System.Drawing.Size(152, 17)
        Me.sondloopCheckBox.TabIndex = 8
        Me.sondloopCheckBox.Text = "Continuous play (loop)"
        Me.sondloopCheckBox.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"QuickTime", "ShockWave", "WindowsMedia"})
        Me.ComboBox1.Location = New System.Drawing.Point(247, 175)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(137, 21)
        Me.ComboBox1.TabIndex = 19
        Me.ComboBox1.Text = "   Sound Player Option"
        '
        'sondplyer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ClientSize = New System.Drawing.Size(639, 283)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.sondloopCheckBox)
        Me.Controls.Add(Me.crntcntrlBox)
        Me.Controls.Add(Me.vsblityCheckBox)
        Me.Controls.Add(Me.autostartCheckBox)
        Me.Controls.Add(Me.cnclButton)
        Me.Controls.Add(Me.brwseButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "sondplyer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Sound"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents brwseButton As System.Windows.Forms.Button
    Friend WithEvents cnclButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents autostartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents vsblityCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents crntcntrlBox As System.Windows.Forms.TextBox
    Friend WithEvents sondloopCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
