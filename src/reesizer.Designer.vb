<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reesizer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reesizer))
        Me.hghtminusPicture = New System.Windows.Forms.PictureBox
        Me.wdthminusPicture = New System.Windows.Forms.PictureBox
        Me.hghtplusPicture = New System.Windows.Forms.PictureBox
        Me.wdthplusPicture = New System.Windows.Forms.PictureBox
        Me.hghtBox = New System.Windows.Forms.TextBox
        Me.wdthBox = New System.Windows.Forms.TextBox
        Me.YLabel = New System.Windows.Forms.Label
        Me.xLabel = New System.Windows.Forms.Label
        Me.hidnwidthbox = New System.Windows.Forms.TextBox
        Me.hidnheightbox = New System.Windows.Forms.TextBox
        CType(Me.hghtminusPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wdthminusPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hghtplusPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wdthplusPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'hghtminusPicture
        '
        Me.hghtminusPicture.Image = CType(resources.GetObject("hghtminusPicture.Image"), System.Drawing.Image)
        Me.hghtminusPicture.Location = New System.Drawing.Point(138, 67)
        Me.hghtminusPicture.Name = "hghtminusPicture"
        Me.hghtminusPicture.Size = New System.Drawing.Size(23, 16)
        Me.hghtminusPicture.TabIndex = 15
        Me.hghtminusPicture.TabStop = False
        '
        'wdthminusPicture
        '
        Me.wdthminusPicture.Image = CType(resources.GetObject("wdthminusPicture.Image"), System.Drawing.Image)
        Me.wdthminusPicture.Location = New System.Drawing.Point(138, 33)
        Me.wdthminusPicture.Name = "wdthminusPicture"
        Me.wdthminusPicture.Size = New System.Drawing.Size(23, 16)
        Me.wdthminusPicture.TabIndex = 14
        Me.wdthminusPicture.TabStop = False
        '
        'hghtplusPicture
        '
        Me.hghtplusPicture.Image = CType(resources.GetObject("hghtplusPicture.Image"), System.Drawing.Image)
        Me.hghtplusPicture.Location = New System.Drawing.Point(138, 53)
        Me.hghtplusPicture.Name = "hghtplusPicture"
        Me.hghtplusPicture.Size = New System.Drawing.Size(23, 16)
        Me.hghtplusPicture.TabIndex = 13
        Me.hghtplusPicture.TabStop = False
        '
        'wdthplusPicture
        '
        Me.wdthplusPicture.Image = CType(resources.GetObject("wdthplusPicture.Image"), System.Drawing.Image)
        Me.wdthplusPicture.Location = New System.Drawing.Point(138, 19)
        Me.wdthplusPicture.Name = "wdthplusPicture"
        Me.wdthplusPicture.Size = New System.Drawing.Size(23, 16)
        Me.wdthplusPicture.TabIndex = 12
        Me.wdthplusPicture.TabStop = False
        '
        'hghtBox
        '
        Me.hghtBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.hghtBox.Location = New System.Drawing.Point(92, 58)
        Me.hghtBox.Name = "hghtBox"
        Me.hghtBox.Size = New System.Drawing.Size(46, 18)
        Me.hghtBox.TabIndex = 11
        Me.hghtBox.Text = "50"
        '
        'wdthBox
        '
        Me.wdthBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.wdthBox.Location = New System.Drawing.Point(92, 24)
        Me.wdthBox.Name = "wdthBox"
        Me.wdthBox.Size = New System.Drawing.Size(46, 18)
        Me.wdthBox.TabIndex = 9
        Me.wdthBox.Text = "25"
        '
        'YLabel
        '
        Me.YLabel.AutoSize = True
        Me.YLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YLabel.ForeColor = System.Drawing.Color.SaddleBrown
        Me.YLabel.Location = New System.Drawing.Point(50, 61)
        Me.YLabel.Name = "YLabel"
        Me.YLabel.Size = New System.Drawing.Size(44, 13)
        Me.YLabel.TabIndex = 10
        Me.YLabel.Text = "Height"
        '
        'xLabel
        '
        Me.xLabel.AutoSize = True
        Me.xLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xLabel.ForeColor = System.Drawing.Color.SaddleBrown
        Me.xLabel.Location = New System.Drawing.Point(54, 27)
        Me.xLabel.Name = "xLabel"
        Me.xLabel.Size = New System.Drawing.Size(40, 13)
        Me.xLabel.TabIndex = 8
        Me.xLabel.Text = "Width"
        '
        'hidnwidthbox
        '
        Me.hidnwidthbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.hidnwidthbox.Location = New System.Drawing.Point(12, 6)
        Me.hidnwidthbox.Name = "hidnwidthbox"
        Me.hidnwidthbox.Size = New System.Drawing.Size(46, 18)
        Me.hidnwidthbox.TabIndex = 16
        Me.hidnwidthbox.Text = "25"
        Me.hidnwidthbox.Visible = False
        '
        'hidnheightbox
        '
        Me.hidnheightbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold)
        Me.hidnheightbox.Location = New System.Drawing.Point(12, 43)
        Me.hidnheightbox.Name = "hidnheightbox"
        Me.hidnheightbox.Size = New System.Drawing.Size(46, 18)
        Me.hidnheightbox.TabIndex = 17
        Me.hidnheightbox.Text = "25"
        Me.hidnheightbox.Visible = False
        '
        'reesizer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BurlyWood
        Me.ClientSize = New System.Drawing.Size(225, 102)
        Me.Controls.Add(Me.hidnheightbox)
        Me.Controls.Add(Me.hidnwidthbox)
        Me.Controls.Add(Me.hghtminusPicture)
        Me.Controls.Add(Me.wdthminusPicture)
        Me.Controls.Add(Me.hghtplusPicture)
        Me.Controls.Add(Me.wdthplusPicture)
        Me.Controls.Add(Me.hghtBox)
        Me.Controls.Add(Me.wdthBox)
        Me.Controls.Add(Me.YLabel)
        Me.Controls.Add(Me.xLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "reesizer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resize"
        CType(Me.hghtminusPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wdthminusPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hghtplusPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wdthplusPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents hghtminusPicture As System.Windows.Forms.PictureBox
    Friend WithEvents wdthminusPicture As System.Windows.Forms.PictureBox
    Friend WithEvents hghtplusPicture As System.Windows.Forms.PictureBox
    Friend WithEvents wdthplusPicture As System.Windows.Forms.PictureBox
    Friend WithEvents hghtBox As System.Windows.Forms.TextBox
    Friend WithEvents wdthBox As System.Windows.Forms.TextBox
    Friend WithEvents YLabel As System.Windows.Forms.Label
    Friend WithEvents xLabel As System.Windows.Forms.Label
    Friend WithEvents hidnwidthbox As System.Windows.Forms.TextBox
    Friend WithEvents hidnheightbox As System.Windows.Forms.TextBox
End Class
