<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uploder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uploder))
        Me.strtuploadButton = New System.Windows.Forms.Button
        Me.uplodesngleCheckBox = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.rmotefoldrBox = New System.Windows.Forms.TextBox
        Me.PicsListBox = New System.Windows.Forms.ListBox
        Me.HTMLsListBox = New System.Windows.Forms.ListBox
        Me.vidsListBox = New System.Windows.Forms.ListBox
        Me.soundsListBox = New System.Windows.Forms.ListBox
        Me.clipartListBox = New System.Windows.Forms.ListBox
        Me.psswrdBox = New System.Windows.Forms.TextBox
        Me.usrnmBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.svlgindataCheckBox = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.hostBox = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'strtuploadButton
        '
        Me.strtuploadButton.Location = New System.Drawing.Point(192, 255)
        Me.strtuploadButton.Name = "strtuploadButton"
        Me.strtuploadButton.Size = New System.Drawing.Size(136, 23)
        Me.strtuploadButton.TabIndex = 0
        Me.strtuploadButton.Text = "Start Upload"
        Me.strtuploadButton.UseVisualStyleBackColor = True
        '
        'uplodesngleCheckBox
        '
        Me.uplodesngleCheckBox.AutoSize = True
        Me.uplodesngleCheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.uplodesngleCheckBox.Checked = True
        Me.uplodesngleCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.uplodesngleCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uplodesngleCheckBox.ForeColor = System.Drawing.Color.OliveDrab
        Me.uplodesngleCheckBox.Location = New System.Drawing.Point(11, 234)
        Me.uplodesngleCheckBox.Name = "uplodesngleCheckBox"
        Me.uplodesngleCheckBox.Size = New System.Drawing.Size(129, 17)
        Me.uplodesngleCheckBox.TabIndex = 1
        Me.uplodesngleCheckBox.TabStop = False
        Me.uplodesngleCheckBox.Text = "Upload Single File"
        Me.uplodesngleCheckBox.UseVisualStyleBackColor = False
        Me.uplodesngleCheckBox.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.OliveDrab
        Me.Label1.Location = New System.Drawing.Point(173, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Public Directory:"
        '
        'rmotefoldrBox
        '
        Me.rmotefoldrBox.Location = New System.Drawing.Point(172, 101)
        Me.rmotefoldrBox.Name = "rmotefoldrBox"
        Me.rmotefoldrBox.Size = New System.Drawing.Size(195, 20)
        Me.rmotefoldrBox.TabIndex = 2
        Me.rmotefoldrBox.Text = "/home/siteowner/public_html/videos/"
        '
        'PicsListBox
        '
        Me.PicsListBox.FormattingEnabled = True
        Me.PicsListBox.Location = New System.Drawing.Point(12, 190)
        Me.PicsListBox.Name = "PicsListBox"
        Me.PicsListBox.Size = New System.Drawing.Size(139, 30)
        Me.PicsListBox.TabIndex = 6
        Me.PicsListBox.TabStop = False
        Me.PicsListBox.Visible = False
        '
        'HTMLsListBox
        '
        Me.HTMLsListBox.FormattingEnabled = True
        Me.HTMLsListBox.Location = New System.Drawing.Point(377, 221)
        Me.HTMLsListBox.Name = "HTMLsListBox"
        Me.HTMLsListBox.Size = New System.Drawing.Size(153, 30)
        Me.HTMLsListBox.TabIndex = 7
        Me.HTMLsListBox.TabStop = False
        Me.HTMLsListBox.Visible = False
        '
        'vidsListBox
        '
        Me.vidsListBox.FormattingEnabled = True
        Me.vidsListBox.Location = New System.Drawing.Point(8, 82)
        Me.vidsListBox.Name = "vidsListBox"
        Me.vidsListBox.Size = New System.Drawing.Size(143, 43)
        Me.vidsListBox.TabIndex = 8
        Me.vidsListBox.TabStop = False
        Me.vidsListBox.Visible = False
        '
        'soundsListBox
        '
        Me.soundsListBox.FormattingEnabled = True
        Me.soundsListBox.Location = New System.Drawing.Point(8, 131)
        Me.soundsListBox.Name = "soundsListBox"
        Me.soundsListBox.Size = New System.Drawing.Size(143, 30)
        Me.soundsListBox.TabIndex = 9
        Me.soundsListBox.TabStop = False
        Me.soundsListBox.Visible = False
        '
        'clipartListBox
        '
        Me.clipartListBox.FormattingEnabled = True
        Me.clipartListBox.Location = New System.Drawing.Point(377, 101)
        Me.clipartListBox.Name = "clipartListBox"
        Me.clipartListBox.Size = New System.Drawing.Size(162, 30)
        Me.clipartListBox.TabIndex = 10
        Me.clipartListBox.TabStop = False
        Me.clipartListBox.Visible = False
        '
        'psswrdBox
        '
        Me.psswrdBox.Location = New System.Drawing.Point(172, 177)
        Me.psswrdBox.Name = "psswrdBox"
        Me.psswrdBox.Size = New System.Drawing.Size(195, 20)
        Me.psswrdBox.TabIndex = 4
        '
        'usrnmBox
        '
        Me.usrnmBox.Location = New System.Drawing.Point(172, 141)
        Me.usrnmBox.Name = "usrnmBox"
        Me.usrnmBox.Size = New System.Drawing.Size(195, 20)
        Me.usrnmBox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OliveDrab
        Me.Label2.Location = New System.Drawing.Point(173, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "User name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.OliveDrab
        Me.Label3.Location = New System.Drawing.Point(173, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Password:"
        '
        'svlgindataCheckBox
        '
        Me.svlgindataCheckBox.AutoSize = True
        Me.svlgindataCheckBox.BackColor = System.Drawing.Color.PaleGreen
        Me.svlgindataCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.svlgindataCheckBox.ForeColor = System.Drawing.Color.OliveDrab
        Me.svlgindataCheckBox.Location = New System.Drawing.Point(172, 203)
        Me.svlgindataCheckBox.Name = "svlgindataCheckBox"
        Me.svlgindataCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.svlgindataCheckBox.TabIndex = 15
        Me.svlgindataCheckBox.TabStop = False
        Me.svlgindataCheckBox.Text = "Save login data"
        Me.svlgindataCheckBox.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.OliveDrab
        Me.Label4.Location = New System.Drawing.Point(173, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Host Address:"
        '
        'hostBox
        '
        Me.hostBox.Location = New System.Drawing.Point(172, 62)
        Me.hostBox.Name = "hostBox"
        Me.hostBox.Size = New System.Drawing.Size(195, 20)
        Me.hostBox.TabIndex = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Uploder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(542, 309)
        Me.Controls.Add(Me.hostBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.svlgindataCheckBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.usrnmBox)
        Me.Controls.Add(Me.psswrdBox)
        Me.Controls.Add(Me.clipartListBox)
        Me.Controls.Add(Me.soundsListBox)
        Me.Controls.Add(Me.vidsListBox)
        Me.Controls.Add(Me.HTMLsListBox)
        Me.Controls.Add(Me.PicsListBox)
        Me.Controls.Add(Me.rmotefoldrBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.uplodesngleCheckBox)
        Me.Controls.Add(Me.strtuploadButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Uploder"
        Me.Text = "SFTP Upload "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents strtuploadButton As System.Windows.Forms.Button
    Friend WithEvents uplodesngleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rmotefoldrBox As System.Windows.Forms.TextBox
    Friend WithEvents PicsListBox As System.Windows.Forms.ListBox
    Friend WithEvents HTMLsListBox As System.Windows.Forms.ListBox
    Friend WithEvents vidsListBox As System.Windows.Forms.ListBox
    Friend WithEvents soundsListBox As System.Windows.Forms.ListBox
    Friend WithEvents clipartListBox As System.Windows.Forms.ListBox
    Friend WithEvents psswrdBox As System.Windows.Forms.TextBox
    Friend WithEvents usrnmBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents svlgindataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents hostBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
