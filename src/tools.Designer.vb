<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class tools
    Inherits System.Windows.Forms.Form

    ''# makes the instance of form 1 avilable
    Public myCaller As Form1

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tools))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.adPictureBox = New System.Windows.Forms.PictureBox()
        Me.addtextLabel = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.FakeInptBox = New System.Windows.Forms.TextBox()
        Me.txtAreaBox = New System.Windows.Forms.TextBox()
        Me.codblocTextBox = New System.Windows.Forms.TextBox()
        Me.advidPictureBox = New System.Windows.Forms.PictureBox()
        Me.prgrssPictureBox = New System.Windows.Forms.PictureBox()
        Me.fakpsswrdBox = New System.Windows.Forms.TextBox()
        Me.hmltLabel = New System.Windows.Forms.Label()
        Me.Cntcntrols = New System.Windows.Forms.TextBox()
        CType(Me.adPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.advidPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prgrssPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Navy
        Me.Button2.Location = New System.Drawing.Point(127, -1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(77, 20)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Button"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CheckBox2.Location = New System.Drawing.Point(360, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "CheckBox"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'adPictureBox
        '
        Me.adPictureBox.Image = CType(resources.GetObject("adPictureBox.Image"), System.Drawing.Image)
        Me.adPictureBox.Location = New System.Drawing.Point(703, 0)
        Me.adPictureBox.Name = "adPictureBox"
        Me.adPictureBox.Size = New System.Drawing.Size(45, 34)
        Me.adPictureBox.TabIndex = 2
        Me.adPictureBox.TabStop = False
        '
        'addtextLabel
        '
        Me.addtextLabel.AutoSize = True
        Me.addtextLabel.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.addtextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addtextLabel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.addtextLabel.Location = New System.Drawing.Point(26, 2)
        Me.addtextLabel.Name = "addtextLabel"
        Me.addtextLabel.Size = New System.Drawing.Size(58, 13)
        Me.addtextLabel.TabIndex = 3
        Me.addtextLabel.Text = "Add Text"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.MediumVioletRed
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.RadioButton2.Location = New System.Drawing.Point(1000, 2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'FakeInptBox
        '
        Me.FakeInptBox.BackColor = System.Drawing.Color.OrangeRed
        Me.FakeInptBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FakeInptBox.ForeColor = System.Drawing.SystemColors.Info
        Me.FakeInptBox.Location = New System.Drawing.Point(591, 1)
        Me.FakeInptBox.Name = "FakeInptBox"
        Me.FakeInptBox.Size = New System.Drawing.Size(77, 20)
        Me.FakeInptBox.TabIndex = 5
        Me.FakeInptBox.Text = "Input Box"
        '
        'txtAreaBox
        '
        Me.txtAreaBox.BackColor = System.Drawing.Color.Plum
        Me.txtAreaBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaBox.ForeColor = System.Drawing.Color.Indigo
        Me.txtAreaBox.Location = New System.Drawing.Point(1132, 1)
        Me.txtAreaBox.Name = "txtAreaBox"
        Me.txtAreaBox.Size = New System.Drawing.Size(81, 20)
        Me.txtAreaBox.TabIndex = 6
        Me.txtAreaBox.Text = "TextAreaBox"
        '
        'codblocTextBox
        '
        Me.codblocTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codblocTextBox.Location = New System.Drawing.Point(252, 0)
        Me.codblocTextBox.Name = "codblocTextBox"
        Me.codblocTextBox.Size = New System.Drawing.Size(70, 20)
        Me.codblocTextBox.TabIndex = 7
        Me.codblocTextBox.Text = "Code Block"
        '
        'advidPictureBox
        '
        Me.advidPictureBox.Image = CType(resources.GetObject("advidPictureBox.Image"), System.Drawing.Image)
        Me.advidPictureBox.Location = New System.Drawing.Point(1246, 2)
        Me.advidPictureBox.Name = "advidPictureBox"
        Me.advidPictureBox.Size = New System.Drawing.Size(41, 32)
        Me.advidPictureBox.TabIndex = 8
        Me.advidPictureBox.TabStop = False
        '
        'prgrssPictureBox
        '
        Me.prgrssPictureBox.Image = CType(resources.GetObject("prgrssPictureBox.Image"), System.Drawing.Image)
        Me.prgrssPictureBox.Location = New System.Drawing.Point(895, 1)
        Me.prgrssPictureBox.Name = "prgrssPictureBox"
        Me.prgrssPictureBox.Size = New System.Drawing.Size(75, 16)
        Me.prgrssPictureBox.TabIndex = 9
        Me.prgrssPictureBox.TabStop = False
        '
        'fakpsswrdBox
        '
        Me.fakpsswrdBox.BackColor = System.Drawing.Color.GreenYellow
        Me.fakpsswrdBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!)
        Me.fakpsswrdBox.ForeColor = System.Drawing.Color.MidnightBlue
        Me.fakpsswrdBox.Location = New System.Drawing.Point(785, 0)
        Me.fakpsswrdBox.Name = "fakpsswrdBox"
        Me.fakpsswrdBox.Size = New System.Drawing.Size(67, 19)
        Me.fakpsswrdBox.TabIndex = 10
        Me.fakpsswrdBox.Text = "Password*****"
        '
        'hmltLabel
        '
        Me.hmltLabel.AutoSize = True
        Me.hmltLabel.BackColor = System.Drawing.Color.Maroon
        Me.hmltLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hmltLabel.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.hmltLabel.Location = New System.Drawing.Point(476, 2)
        Me.hmltLabel.Name = "hmltLabel"
        Me.hmltLabel.Size = New System.Drawing.Size(79, 13)
        Me.hmltLabel.TabIndex = 11
        Me.hmltLabel.Text = "HTML Frame"
        '
        'Cntcntrols
        '
        Me.Cntcntrols.Location = New System.Drawing.Point(252, 30)
        Me.Cntcntrols.Name = "Cntcntrols"
        Me.Cntcntrols.Size = New System.Drawing.Size(22, 20)
        Me.Cntcntrols.TabIndex = 12
        Me.Cntcntrols.Text = "0"
        Me.Cntcntrols.Visible = False
        '
        'tools
        '
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1322, 43)
        Me.Controls.Add(Me.Cntcntrols)
        Me.Controls.Add(Me.hmltLabel)
        Me.Controls.Add(Me.fakpsswrdBox)
        Me.Controls.Add(Me.prgrssPictureBox)
        Me.Controls.Add(Me.advidPictureBox)
        Me.Controls.Add(Me.codblocTextBox)
        Me.Controls.Add(Me.txtAreaBox)
        Me.Controls.Add(Me.FakeInptBox)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.addtextLabel)
        Me.Controls.Add(Me.adPictureBox)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "tools"
        Me.Text = "HTML Objects"
        CType(Me.adPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.advidPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prgrssPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CntrlsCnt As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TxtareeaBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Labelfrhtml As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents codblockBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents adPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents addtextLabel As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents FakeInptBox As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaBox As System.Windows.Forms.TextBox
    Friend WithEvents codblocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents advidPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents prgrssPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents fakpsswrdBox As System.Windows.Forms.TextBox
    Friend WithEvents hmltLabel As System.Windows.Forms.Label
    Friend WithEvents Cntcntrols As System.Windows.Forms.TextBox
End Class
