<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class finadjst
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(finadjst))
        Me.xLabel = New System.Windows.Forms.Label()
        Me.YLabel = New System.Windows.Forms.Label()
        Me.XposBox = New System.Windows.Forms.TextBox()
        Me.YposBox = New System.Windows.Forms.TextBox()
        Me.XupPicture = New System.Windows.Forms.PictureBox()
        Me.YupPicture = New System.Windows.Forms.PictureBox()
        Me.XdownPicture = New System.Windows.Forms.PictureBox()
        Me.YdownPicture = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hidnypos = New System.Windows.Forms.TextBox()
        Me.hidnxpos = New System.Windows.Forms.TextBox()
        CType(Me.XupPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YupPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XdownPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YdownPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xLabel
        '
        Me.xLabel.AutoSize = True
        Me.xLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.xLabel.Location = New System.Drawing.Point(21, 28)
        Me.xLabel.Name = "xLabel"
        Me.xLabel.Size = New System.Drawing.Size(64, 13)
        Me.xLabel.TabIndex = 0
        Me.xLabel.Text = "X Position"
        '
        'YLabel
        '
        Me.YLabel.AutoSize = True
        Me.YLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.YLabel.Location = New System.Drawing.Point(17, 61)
        Me.YLabel.Name = "YLabel"
        Me.YLabel.Size = New System.Drawing.Size(68, 13)
        Me.YLabel.TabIndex = 1
        Me.YLabel.Text = " Y Position"
        '
        'XposBox
        '
        Me.XposBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.XposBox.Location = New System.Drawing.Point(85, 25)
        Me.XposBox.Name = "XposBox"
        Me.XposBox.Size = New System.Drawing.Size(46, 18)
        Me.XposBox.TabIndex = 1
        Me.XposBox.Text = "25"
        '
        'YposBox
        '
        Me.YposBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.YposBox.Location = New System.Drawing.Point(85, 59)
        Me.YposBox.Name = "YposBox"
        Me.YposBox.Size = New System.Drawing.Size(46, 18)
        Me.YposBox.TabIndex = 2
        Me.YposBox.Text = "50"
        '
        'XupPicture
        '
        Me.XupPicture.Image = CType(resources.GetObject("XupPicture.Image"), System.Drawing.Image)
        Me.XupPicture.Location = New System.Drawing.Point(131, 20)
        Me.XupPicture.Name = "XupPicture"
        Me.XupPicture.Size = New System.Drawing.Size(23, 16)
        Me.XupPicture.TabIndex = 4
        Me.XupPicture.TabStop = False
        '
        'YupPicture
        '
        Me.YupPicture.Image = CType(resources.GetObject("YupPicture.Image"), System.Drawing.Image)
        Me.YupPicture.Location = New System.Drawing.Point(131, 54)
        Me.YupPicture.Name = "YupPicture"
        Me.YupPicture.Size = New System.Drawing.Size(23, 16)
        Me.YupPicture.TabIndex = 5
        Me.YupPicture.TabStop = False
        '
        'XdownPicture
        '
        Me.XdownPicture.Image = CType(resources.GetObject("XdownPicture.Image"), System.Drawing.Image)
        Me.XdownPicture.Location = New System.Drawing.Point(131, 34)
        Me.XdownPicture.Name = "XdownPicture"
        Me.XdownPicture.Size = New System.Drawing.Size(23, 16)
        Me.XdownPicture.TabIndex = 6
        Me.XdownPicture.TabStop = False
        '
        'YdownPicture
        '
        Me.YdownPicture.Image = CType(resources.GetObject("YdownPicture.Image"), System.Drawing.Image)
        Me.YdownPicture.Location = New System.Drawing.Point(131, 68)
        Me.YdownPicture.Name = "YdownPicture"
        Me.YdownPicture.Size = New System.Drawing.Size(23, 16)
        Me.YdownPicture.TabIndex = 7
        Me.YdownPicture.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(171, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(21, 20)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.TabStop = False
        Me.TextBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(43, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'hidnypos
        '
        Me.hidnypos.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.hidnypos.Location = New System.Drawing.Point(24, 40)
        Me.hidnypos.Name = "hidnypos"
        Me.hidnypos.Size = New System.Drawing.Size(46, 18)
        Me.hidnypos.TabIndex = 19
        Me.hidnypos.Text = "25"
        Me.hidnypos.Visible = False
        '
        'hidnxpos
        '
        Me.hidnxpos.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.hidnxpos.Location = New System.Drawing.Point(24, 3)
        Me.hidnxpos.Name = "hidnxpos"
        Me.hidnxpos.Size = New System.Drawing.Size(46, 18)
        Me.hidnxpos.TabIndex = 18
        Me.hidnxpos.Text = "25"
        Me.hidnxpos.Visible = False
        '
        'finadjst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.ClientSize = New System.Drawing.Size(194, 104)
        Me.Controls.Add(Me.hidnypos)
        Me.Controls.Add(Me.hidnxpos)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.YdownPicture)
        Me.Controls.Add(Me.XdownPicture)
        Me.Controls.Add(Me.YupPicture)
        Me.Controls.Add(Me.XupPicture)
        Me.Controls.Add(Me.YposBox)
        Me.Controls.Add(Me.XposBox)
        Me.Controls.Add(Me.YLabel)
        Me.Controls.Add(Me.xLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "finadjst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XY Adjust"
        Me.TopMost = True
        CType(Me.XupPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YupPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XdownPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YdownPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents xLabel As System.Windows.Forms.Label
    Friend WithEvents YLabel As System.Windows.Forms.Label
    Friend WithEvents XposBox As System.Windows.Forms.TextBox
    Friend WithEvents YposBox As System.Windows.Forms.TextBox
    Friend WithEvents XupPicture As System.Windows.Forms.PictureBox
    Friend WithEvents YupPicture As System.Windows.Forms.PictureBox
    Friend WithEvents XdownPicture As System.Windows.Forms.PictureBox
    Friend WithEvents YdownPicture As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hidnypos As System.Windows.Forms.TextBox
    Friend WithEvents hidnxpos As System.Windows.Forms.TextBox
End Class
