<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.HTMLObjectsMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditTextMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonAttributesMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XYAdjustMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResizeMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddSoundMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MetaTagMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UploadMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KeyEntryMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.PasswordBox1 = New System.Windows.Forms.TextBox
        Me.PasswordBox2 = New System.Windows.Forms.TextBox
        Me.PasswordBox3 = New System.Windows.Forms.TextBox
        Me.PasswordBox4 = New System.Windows.Forms.TextBox
        Me.PasswordBox5 = New System.Windows.Forms.TextBox
        Me.PasswordBox6 = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar9 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar10 = New System.Windows.Forms.ProgressBar
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.TextareaBox1 = New System.Windows.Forms.TextBox
        Me.TextareaBox2 = New System.Windows.Forms.TextBox
        Me.TextareaBox3 = New System.Windows.Forms.TextBox
        Me.TextareaBox4 = New System.Windows.Forms.TextBox
        Me.TextareaBox5 = New System.Windows.Forms.TextBox
        Me.TextareaBox6 = New System.Windows.Forms.TextBox
        Me.TextareaBox7 = New System.Windows.Forms.TextBox
        Me.TextareaBox8 = New System.Windows.Forms.TextBox
        Me.TextareaBox9 = New System.Windows.Forms.TextBox
        Me.TextareaBox10 = New System.Windows.Forms.TextBox
        Me.TextareaBox11 = New System.Windows.Forms.TextBox
        Me.TextareaBox12 = New System.Windows.Forms.TextBox
        Me.TextareaBox13 = New System.Windows.Forms.TextBox
        Me.TextareaBox14 = New System.Windows.Forms.TextBox
        Me.TextareaBox15 = New System.Windows.Forms.TextBox
        Me.TextareaBox16 = New System.Windows.Forms.TextBox
        Me.TextareaBox17 = New System.Windows.Forms.TextBox
        Me.TextareaBox18 = New System.Windows.Forms.TextBox
        Me.TextareaBox19 = New System.Windows.Forms.TextBox
        Me.TextareaBox20 = New System.Windows.Forms.TextBox
        Me.TextareaBox21 = New System.Windows.Forms.TextBox
        Me.TextareaBox22 = New System.Windows.Forms.TextBox
        Me.TextareaBox23 = New System.Windows.Forms.TextBox
        Me.TextareaBox24 = New System.Windows.Forms.TextBox
        Me.TextareaBox25 = New System.Windows.Forms.TextBox
        Me.multiTextBox1 = New System.Windows.Forms.TextBox
        Me.multiTextBox2 = New System.Windows.Forms.TextBox
        Me.multiTextBox3 = New System.Windows.Forms.TextBox
        Me.multiTextBox4 = New System.Windows.Forms.TextBox
        Me.multiTextBox5 = New System.Windows.Forms.TextBox
        Me.multiTextBox6 = New System.Windows.Forms.TextBox
        Me.multiTextBox7 = New System.Windows.Forms.TextBox
        Me.multiTextBox8 = New System.Windows.Forms.TextBox
        Me.multiTextBox9 = New System.Windows.Forms.TextBox
        Me.multiTextBox10 = New System.Windows.Forms.TextBox
        Me.multiTextBox11 = New System.Windows.Forms.TextBox
        Me.multiTextBox12 = New System.Windows.Forms.TextBox
        Me.multiTextBox13 = New System.Windows.Forms.TextBox
        Me.multiTextBox14 = New System.Windows.Forms.TextBox
        Me.multiTextBox15 = New System.Windows.Forms.TextBox
        Me.multiTextBox16 = New System.Windows.Forms.TextBox
        Me.multiTextBox17 = New System.Windows.Forms.TextBox
        Me.multiTextBox18 = New System.Windows.Forms.TextBox
        Me.multiTextBox19 = New System.Windows.Forms.TextBox
        Me.multiTextBox20 = New System.Windows.Forms.TextBox
        Me.multiTextBox21 = New System.Windows.Forms.TextBox
        Me.multiTextBox22 = New System.Windows.Forms.TextBox
        Me.multiTextBox23 = New System.Windows.Forms.TextBox
        Me.multiTextBox24 = New System.Windows.Forms.TextBox
        Me.multiTextBox25 = New System.Windows.Forms.TextBox
        Me.multiTextBox26 = New System.Windows.Forms.TextBox
        Me.multiTextBox27 = New System.Windows.Forms.TextBox
        Me.multiTextBox28 = New System.Windows.Forms.TextBox
        Me.multiTextBox29 = New System.Windows.Forms.TextBox
        Me.multiTextBox30 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.pagframeBox1 = New System.Windows.Forms.PictureBox
        Me.pagframeBox2 = New System.Windows.Forms.PictureBox
        Me.pagframeBox3 = New System.Windows.Forms.PictureBox
        Me.pagframeBox4 = New System.Windows.Forms.PictureBox
        Me.pagframeBox5 = New System.Windows.Forms.PictureBox
        Me.pagframeBox6 = New System.Windows.Forms.PictureBox
        Me.pagframeBox7 = New System.Windows.Forms.PictureBox
        Me.pagframeBox8 = New System.Windows.Forms.PictureBox
        Me.pagframeBox9 = New System.Windows.Forms.PictureBox
        Me.pagframeBox10 = New System.Windows.Forms.PictureBox
        Me.pagframeBox11 = New System.Windows.Forms.PictureBox
        Me.pagframeBox12 = New System.Windows.Forms.PictureBox
        Me.pagframeBox13 = New System.Windows.Forms.PictureBox
        Me.pagframeBox14 = New System.Windows.Forms.PictureBox
        Me.pagframeBox15 = New System.Windows.Forms.PictureBox
        Me.pagframeBox16 = New System.Windows.Forms.PictureBox
        Me.pagframeBox17 = New System.Windows.Forms.PictureBox
        Me.pagframeBox18 = New System.Windows.Forms.PictureBox
        Me.pagframeBox19 = New System.Windows.Forms.PictureBox
        Me.pagframeBox20 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox29 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox30 = New System.Windows.Forms.RichTextBox
        Me.videoPictureBox1 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox2 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox3 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox4 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox5 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox6 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox7 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox8 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox9 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox10 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox11 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox12 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox13 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox14 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox15 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox16 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox17 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox18 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox19 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox20 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox21 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox22 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox23 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox24 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox25 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox26 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox27 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox28 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox29 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox30 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox31 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox32 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox33 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox34 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox35 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox36 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox37 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox38 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox39 = New System.Windows.Forms.PictureBox
        Me.videoPictureBox40 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox1 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox2 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox3 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox4 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox5 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox6 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox7 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox8 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox9 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox10 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox11 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox12 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox13 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox14 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox15 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox16 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox17 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox18 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox19 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox20 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox21 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox22 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox23 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox24 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox25 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox26 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox27 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox28 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox29 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox30 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox31 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox32 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox33 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox34 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox35 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox36 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox37 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox38 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox39 = New System.Windows.Forms.PictureBox
        Me.soundPictureBox40 = New System.Windows.Forms.PictureBox
        Me.CurrntCntrl = New System.Windows.Forms.TextBox
        Me.xposBox = New System.Windows.Forms.TextBox
        Me.yposBox = New System.Windows.Forms.TextBox
        Me.cntsoundsBox = New System.Windows.Forms.TextBox
        Me.cntvideosBox = New System.Windows.Forms.TextBox
        Me.HTMLMenuItemTextBox = New System.Windows.Forms.TextBox
        Me.imgmenutextBox = New System.Windows.Forms.TextBox
        Me.vidsMenuItemtextbox = New System.Windows.Forms.TextBox
        Me.prjctBox = New System.Windows.Forms.TextBox
        Me.picpathTxt = New System.Windows.Forms.TextBox
        Me.hyperListBox = New System.Windows.Forms.ListBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagframeBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoPictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundPictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLObjectsMenuItem, Me.EditTextMenuItem, Me.ButtonAttributesMenuItem, Me.XYAdjustMenuItem, Me.ResizeMenuItem, Me.AddSoundMenuItem, Me.MetaTagMenuItem, Me.UploadMenuItem, Me.KeyEntryMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1300, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HTMLObjectsMenuItem
        '
        Me.HTMLObjectsMenuItem.Name = "HTMLObjectsMenuItem"
        Me.HTMLObjectsMenuItem.Text = "HTML Objects"
        '
        'EditTextMenuItem
        '
        Me.EditTextMenuItem.Name = "EditTextMenuItem"
        Me.EditTextMenuItem.Text = "Edit Text"
        '
        'ButtonAttributesMenuItem
        '
        Me.ButtonAttributesMenuItem.Name = "ButtonAttributesMenuItem"
        Me.ButtonAttributesMenuItem.Text = "Button Attributes"
        '
        'XYAdjustMenuItem
        '
        Me.XYAdjustMenuItem.Name = "XYAdjustMenuItem"
        Me.XYAdjustMenuItem.Text = "XY Adjust"
        '
        'ResizeMenuItem
        '
        Me.ResizeMenuItem.Name = "ResizeMenuItem"
        Me.ResizeMenuItem.Text = "Resize"
        '
        'AddSoundMenuItem
        '
        Me.AddSoundMenuItem.Name = "AddSoundMenuItem"
        Me.AddSoundMenuItem.Text = "Add Sound"
        '
        'MetaTagMenuItem
        '
        Me.MetaTagMenuItem.Name = "MetaTagMenuItem"
        Me.MetaTagMenuItem.Text = "MetaTag Generator"
        '
        'UploadMenuItem
        '
        Me.UploadMenuItem.Name = "UploadMenuItem"
        Me.UploadMenuItem.Text = "SFTP Upload"
        '
        'KeyEntryMenuItem
        '
        Me.KeyEntryMenuItem.Name = "KeyEntryMenuItem"
        Me.KeyEntryMenuItem.Text = "Key Entry"
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Button5"
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Button6"
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        Me.Button8.Visible = False
        '
        'Button9
        '
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        Me.Button9.Visible = False
        '
        'Button10
        '
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Button10"
        Me.Button10.Visible = False
        '
        'Button11
        '
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "Button11"
        Me.Button11.Visible = False
        '
        'Button12
        '
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Button12"
        Me.Button12.Visible = False
        '
        'Button13
        '
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Button13"
        Me.Button13.Visible = False
        '
        'Button14
        '
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "Button14"
        Me.Button14.Visible = False
        '
        'Button15
        '
        Me.Button15.Name = "Button15"
        Me.Button15.Text = "Button15"
        Me.Button15.Visible = False
        '
        'Button16
        '
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "Button16"
        Me.Button16.Visible = False
        '
        'Button17
        '
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "Button17"
        Me.Button17.Visible = False
        '
        'Button18
        '
        Me.Button18.Name = "Button18"
        Me.Button18.Text = "Button18"
        Me.Button18.Visible = False
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Text = "Button19"
        Me.Button19.Visible = False
        '
        'Button20
        '
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "Button20"
        Me.Button20.Visible = False
        '
        'Button21
        '
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "Button21"
        Me.Button21.Visible = False
        '
        'Button22
        '
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "Button22"
        Me.Button22.Visible = False
        '
        'Button23
        '
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "Button23"
        Me.Button23.Visible = False
        '
        'Button24
        '
        Me.Button24.Name = "Button24"
        Me.Button24.Text = "Button24"
        Me.Button24.Visible = False
        '
        'Button25
        '
        Me.Button25.Name = "Button25"
        Me.Button25.Text = "Button25"
        Me.Button25.Visible = False
        '
        'Button26
        '
        Me.Button26.Name = "Button26"
        Me.Button26.Text = "Button26"
        Me.Button26.Visible = False
        '
        'Button27
        '
        Me.Button27.Name = "Button27"
        Me.Button27.Text = "Button27"
        Me.Button27.Visible = False
        '
        'Button28
        '
        Me.Button28.Name = "Button28"
        Me.Button28.Text = "Button28"
        Me.Button28.Visible = False
        '
        'Button29
        '
        Me.Button29.Name = "Button29"
        Me.Button29.Text = "Button29"
        Me.Button29.Visible = False
        '
        'Button30
        '
        Me.Button30.Name = "Button30"
        Me.Button30.Text = "Button30"
        Me.Button30.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.Visible = False
        '
        'CheckBox10
        '
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.Visible = False
        '
        'CheckBox11
        '
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.Visible = False
        '
        'CheckBox12
        '
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox12.Visible = False
        '
        'CheckBox13
        '
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.Visible = False
        '
        'CheckBox14
        '
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Text = "CheckBox14"
        Me.CheckBox14.Visible = False
        '
        'CheckBox15
        '
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Text = "CheckBox15"
        Me.CheckBox15.Visible = False
        '
        'CheckBox16
        '
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Visible = False
        '
        'CheckBox17
        '
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Text = "CheckBox17"
        Me.CheckBox17.Visible = False
        '
        'CheckBox18
        '
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.Visible = False
        '
        'CheckBox19
        '
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.Visible = False
        '
        'CheckBox20
        '
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Text = "CheckBox20"
        Me.CheckBox20.Visible = False
        '
        'CheckBox21
        '
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Text = "CheckBox21"
        Me.CheckBox21.Visible = False
        '
        'CheckBox22
        '
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Text = "CheckBox22"
        Me.CheckBox22.Visible = False
        '
        'CheckBox23
        '
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Text = "CheckBox23"
        Me.CheckBox23.Visible = False
        '
        'CheckBox24
        '
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Text = "CheckBox24"
        Me.CheckBox24.Visible = False
        '
        'CheckBox25
        '
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Text = "CheckBox25"
        Me.CheckBox25.Visible = False
        '
        'CheckBox26
        '
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Text = "CheckBox26"
        Me.CheckBox26.Visible = False
        '
        'CheckBox27
        '
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Text = "CheckBox27"
        Me.CheckBox27.Visible = False
        '
        'CheckBox28
        '
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Text = "CheckBox28"
        Me.CheckBox28.Visible = False
        '
        'CheckBox29
        '
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Text = "CheckBox29"
        Me.CheckBox29.Visible = False
        '
        'CheckBox30
        '
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Text = "CheckBox30"
        Me.CheckBox30.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Visible = False
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Visible = False
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Visible = False
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Visible = False
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Visible = False
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Visible = False
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Visible = False
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Visible = False
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Visible = False
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Visible = False
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Visible = False
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Visible = False
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Visible = False
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Visible = False
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Visible = False
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Visible = False
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Visible = False
        '
        'PasswordBox1
        '
        Me.PasswordBox1.Name = "PasswordBox1"
        Me.PasswordBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox1.Visible = False
        '
        'PasswordBox2
        '
        Me.PasswordBox2.Name = "PasswordBox2"
        Me.PasswordBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox2.Visible = False
        '
        'PasswordBox3
        '
        Me.PasswordBox3.Name = "PasswordBox3"
        Me.PasswordBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox3.Visible = False
        '
        'PasswordBox4
        '
        Me.PasswordBox4.Name = "PasswordBox4"
        Me.PasswordBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox4.Visible = False
        '
        'PasswordBox5
        '
        Me.PasswordBox5.Name = "PasswordBox5"
        Me.PasswordBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox5.Visible = False
        '
        'PasswordBox6
        '
        Me.PasswordBox6.Name = "PasswordBox6"
        Me.PasswordBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox6.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Visible = False
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Visible = False
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Visible = False
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Visible = False
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Visible = False
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Visible = False
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Visible = False
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Visible = False
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.Visible = False
        '
        'RadioButton6
        '
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Text = "RadioButton6"
        Me.RadioButton6.Visible = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Text = "RadioButton7"
        Me.RadioButton7.Visible = False
        '
        'RadioButton8
        '
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Text = "RadioButton8"
        Me.RadioButton8.Visible = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Text = "RadioButton9"
        Me.RadioButton9.Visible = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Text = "RadioButton10"
        Me.RadioButton10.Visible = False
        '
        'RadioButton11
        '
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Text = "RadioButton11"
        Me.RadioButton11.Visible = False
        '
        'RadioButton12
        '
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Text = "RadioButton12"
        Me.RadioButton12.Visible = False
        '
        'RadioButton13
        '
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Text = "RadioButton13"
        Me.RadioButton13.Visible = False
        '
        'RadioButton14
        '
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Text = "RadioButton14"
        Me.RadioButton14.Visible = False
        '
        'RadioButton15
        '
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Text = "RadioButton15"
        Me.RadioButton15.Visible = False
        '
        'RadioButton16
        '
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Text = "RadioButton16"
        Me.RadioButton16.Visible = False
        '
        'RadioButton17
        '
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Text = "RadioButton17"
        Me.RadioButton17.Visible = False
        '
        'RadioButton18
        '
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Text = "RadioButton18"
        Me.RadioButton18.Visible = False
        '
        'RadioButton19
        '
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Text = "RadioButton19"
        Me.RadioButton19.Visible = False
        '
        'RadioButton20
        '
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Text = "RadioButton20"
        Me.RadioButton20.Visible = False
        '
        'RadioButton21
        '
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Text = "RadioButton21"
        Me.RadioButton21.Visible = False
        '
        'RadioButton22
        '
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Text = "RadioButton22"
        Me.RadioButton22.Visible = False
        '
        'RadioButton23
        '
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Text = "RadioButton23"
        Me.RadioButton23.Visible = False
        '
        'RadioButton24
        '
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Text = "RadioButton24"
        Me.RadioButton24.Visible = False
        '
        'RadioButton25
        '
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Text = "RadioButton25"
        Me.RadioButton25.Visible = False
        '
        'RadioButton26
        '
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Text = "RadioButton26"
        Me.RadioButton26.Visible = False
        '
        'RadioButton27
        '
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Text = "RadioButton27"
        Me.RadioButton27.Visible = False
        '
        'RadioButton28
        '
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Text = "RadioButton28"
        Me.RadioButton28.Visible = False
        '
        'RadioButton29
        '
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Text = "RadioButton29"
        Me.RadioButton29.Visible = False
        '
        'RadioButton30
        '
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Text = "RadioButton30"
        Me.RadioButton30.Visible = False
        '
        'TextareaBox1
        '
        Me.TextareaBox1.Name = "TextareaBox1"
        Me.TextareaBox1.Multiline = True
        Me.TextareaBox1.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox1.Visible = False
        '
        'TextareaBox2
        '
        Me.TextareaBox2.Name = "TextareaBox2"
        Me.TextareaBox2.Multiline = True
        Me.TextareaBox2.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox2.Visible = False
        '
        'TextareaBox3
        '
        Me.TextareaBox3.Name = "TextareaBox3"
        Me.TextareaBox3.Multiline = True
        Me.TextareaBox3.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox3.Visible = False
        '
        'TextareaBox4
        '
        Me.TextareaBox4.Name = "TextareaBox4"
        Me.TextareaBox4.Multiline = True
        Me.TextareaBox4.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox4.Visible = False
        '
        'TextareaBox5
        '
        Me.TextareaBox5.Name = "TextareaBox5"
        Me.TextareaBox5.Multiline = True
        Me.TextareaBox5.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox5.Visible = False
        '
        'TextareaBox6
        '
        Me.TextareaBox6.Name = "TextareaBox6"
        Me.TextareaBox6.Multiline = True
        Me.TextareaBox6.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox6.Visible = False
        '
        'TextareaBox7
        '
        Me.TextareaBox7.Name = "TextareaBox7"
        Me.TextareaBox7.Multiline = True
        Me.TextareaBox7.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox7.Visible = False
        '
        'TextareaBox8
        '
        Me.TextareaBox8.Name = "TextareaBox8"
        Me.TextareaBox8.Multiline = True
        Me.TextareaBox8.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox8.Visible = False
        '
        'TextareaBox9
        '
        Me.TextareaBox9.Name = "TextareaBox9"
        Me.TextareaBox9.Multiline = True
        Me.TextareaBox9.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox9.Visible = False
        '
        'TextareaBox10
        '
        Me.TextareaBox10.Name = "TextareaBox10"
        Me.TextareaBox10.Multiline = True
        Me.TextareaBox10.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox10.Visible = False
        '
        'TextareaBox11
        '
        Me.TextareaBox11.Name = "TextareaBox11"
        Me.TextareaBox11.Multiline = True
        Me.TextareaBox11.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox11.Visible = False
        '
        'TextareaBox12
        '
        Me.TextareaBox12.Name = "TextareaBox12"
        Me.TextareaBox12.Multiline = True
        Me.TextareaBox12.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox12.Visible = False
        '
        'TextareaBox13
        '
        Me.TextareaBox13.Name = "TextareaBox13"
        Me.TextareaBox13.Multiline = True
        Me.TextareaBox13.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox13.Visible = False
        '
        'TextareaBox14
        '
        Me.TextareaBox14.Name = "TextareaBox14"
        Me.TextareaBox14.Multiline = True
        Me.TextareaBox14.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox14.Visible = False
        '
        'TextareaBox15
        '
        Me.TextareaBox15.Name = "TextareaBox15"
        Me.TextareaBox15.Multiline = True
        Me.TextareaBox15.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox15.Visible = False
        '
        'TextareaBox16
        '
        Me.TextareaBox16.Name = "TextareaBox16"
        Me.TextareaBox16.Multiline = True
        Me.TextareaBox16.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox16.Visible = False
        '
        'TextareaBox17
        '
        Me.TextareaBox17.Name = "TextareaBox17"
        Me.TextareaBox17.Multiline = True
        Me.TextareaBox17.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox17.Visible = False
        '
        'TextareaBox18
        '
        Me.TextareaBox18.Name = "TextareaBox18"
        Me.TextareaBox18.Multiline = True
        Me.TextareaBox18.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox18.Visible = False
        '
        'TextareaBox19
        '
        Me.TextareaBox19.Name = "TextareaBox19"
        Me.TextareaBox19.Multiline = True
        Me.TextareaBox19.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox19.Visible = False
        '
        'TextareaBox20
        '
        Me.TextareaBox20.Name = "TextareaBox20"
        Me.TextareaBox20.Multiline = True
        Me.TextareaBox20.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox20.Visible = False
        '
        'TextareaBox21
        '
        Me.TextareaBox21.Name = "TextareaBox21"
        Me.TextareaBox21.Multiline = True
        Me.TextareaBox21.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox21.Visible = False
        '
        'TextareaBox22
        '
        Me.TextareaBox22.Name = "TextareaBox22"
        Me.TextareaBox22.Multiline = True
        Me.TextareaBox22.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox22.Visible = False
        '
        'TextareaBox23
        '
        Me.TextareaBox23.Name = "TextareaBox23"
        Me.TextareaBox23.Multiline = True
        Me.TextareaBox23.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox23.Visible = False
        '
        'TextareaBox24
        '
        Me.TextareaBox24.Name = "TextareaBox24"
        Me.TextareaBox24.Multiline = True
        Me.TextareaBox24.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox24.Visible = False
        '
        'TextareaBox25
        '
        Me.TextareaBox25.Name = "TextareaBox25"
        Me.TextareaBox25.Multiline = True
        Me.TextareaBox25.Size = New System.Drawing.Size(200, 100)
        Me.TextareaBox25.Visible = False
        '
        'multiTextBox1
        '
        Me.multiTextBox1.Name = "multiTextBox1"
        Me.multiTextBox1.Multiline = True
        Me.multiTextBox1.Visible = False
        '
        'multiTextBox2
        '
        Me.multiTextBox2.Name = "multiTextBox2"
        Me.multiTextBox2.Multiline = True
        Me.multiTextBox2.Visible = False
        '
        'multiTextBox3
        '
        Me.multiTextBox3.Name = "multiTextBox3"
        Me.multiTextBox3.Multiline = True
        Me.multiTextBox3.Visible = False
        '
        'multiTextBox4
        '
        Me.multiTextBox4.Name = "multiTextBox4"
        Me.multiTextBox4.Multiline = True
        Me.multiTextBox4.Visible = False
        '
        'multiTextBox5
        '
        Me.multiTextBox5.Name = "multiTextBox5"
        Me.multiTextBox5.Multiline = True
        Me.multiTextBox5.Visible = False
        '
        'multiTextBox6
        '
        Me.multiTextBox6.Name = "multiTextBox6"
        Me.multiTextBox6.Multiline = True
        Me.multiTextBox6.Visible = False
        '
        'multiTextBox7
        '
        Me.multiTextBox7.Name = "multiTextBox7"
        Me.multiTextBox7.Multiline = True
        Me.multiTextBox7.Visible = False
        '
        'multiTextBox8
        '
        Me.multiTextBox8.Name = "multiTextBox8"
        Me.multiTextBox8.Multiline = True
        Me.multiTextBox8.Visible = False
        '
        'multiTextBox9
        '
        Me.multiTextBox9.Name = "multiTextBox9"
        Me.multiTextBox9.Multiline = True
        Me.multiTextBox9.Visible = False
        '
        'multiTextBox10
        '
        Me.multiTextBox10.Name = "multiTextBox10"
        Me.multiTextBox10.Multiline = True
        Me.multiTextBox10.Visible = False
        '
        'multiTextBox11
        '
        Me.multiTextBox11.Name = "multiTextBox11"
        Me.multiTextBox11.Multiline = True
        Me.multiTextBox11.Visible = False
        '
        'multiTextBox12
        '
        Me.multiTextBox12.Name = "multiTextBox12"
        Me.multiTextBox12.Multiline = True
        Me.multiTextBox12.Visible = False
        '
        'multiTextBox13
        '
        Me.multiTextBox13.Name = "multiTextBox13"
        Me.multiTextBox13.Multiline = True
        Me.multiTextBox13.Visible = False
        '
        'multiTextBox14
        '
        Me.multiTextBox14.Name = "multiTextBox14"
        Me.multiTextBox14.Multiline = True
        Me.multiTextBox14.Visible = False
        '
        'multiTextBox15
        '
        Me.multiTextBox15.Name = "multiTextBox15"
        Me.multiTextBox15.Multiline = True
        Me.multiTextBox15.Visible = False
        '
        'multiTextBox16
        '
        Me.multiTextBox16.Name = "multiTextBox16"
        Me.multiTextBox16.Multiline = True
        Me.multiTextBox16.Visible = False
        '
        'multiTextBox17
        '
        Me.multiTextBox17.Name = "multiTextBox17"
        Me.multiTextBox17.Multiline = True
        Me.multiTextBox17.Visible = False
        '
        'multiTextBox18
        '
        Me.multiTextBox18.Name = "multiTextBox18"
        Me.multiTextBox18.Multiline = True
        Me.multiTextBox18.Visible = False
        '
        'multiTextBox19
        '
        Me.multiTextBox19.Name = "multiTextBox19"
        Me.multiTextBox19.Multiline = True
        Me.multiTextBox19.Visible = False
        '
        'multiTextBox20
        '
        Me.multiTextBox20.Name = "multiTextBox20"
        Me.multiTextBox20.Multiline = True
        Me.multiTextBox20.Visible = False
        '
        'multiTextBox21
        '
        Me.multiTextBox21.Name = "multiTextBox21"
        Me.multiTextBox21.Multiline = True
        Me.multiTextBox21.Visible = False
        '
        'multiTextBox22
        '
        Me.multiTextBox22.Name = "multiTextBox22"
        Me.multiTextBox22.Multiline = True
        Me.multiTextBox22.Visible = False
        '
        'multiTextBox23
        '
        Me.multiTextBox23.Name = "multiTextBox23"
        Me.multiTextBox23.Multiline = True
        Me.multiTextBox23.Visible = False
        '
        'multiTextBox24
        '
        Me.multiTextBox24.Name = "multiTextBox24"
        Me.multiTextBox24.Multiline = True
        Me.multiTextBox24.Visible = False
        '
        'multiTextBox25
        '
        Me.multiTextBox25.Name = "multiTextBox25"
        Me.multiTextBox25.Multiline = True
        Me.multiTextBox25.Visible = False
        '
        'multiTextBox26
        '
        Me.multiTextBox26.Name = "multiTextBox26"
        Me.multiTextBox26.Multiline = True
        Me.multiTextBox26.Visible = False
        '
        'multiTextBox27
        '
        Me.multiTextBox27.Name = "multiTextBox27"
        Me.multiTextBox27.Multiline = True
        Me.multiTextBox27.Visible = False
        '
        'multiTextBox28
        '
        Me.multiTextBox28.Name = "multiTextBox28"
        Me.multiTextBox28.Multiline = True
        Me.multiTextBox28.Visible = False
        '
        'multiTextBox29
        '
        Me.multiTextBox29.Name = "multiTextBox29"
        Me.multiTextBox29.Multiline = True
        Me.multiTextBox29.Visible = False
        '
        'multiTextBox30
        '
        Me.multiTextBox30.Name = "multiTextBox30"
        Me.multiTextBox30.Multiline = True
        Me.multiTextBox30.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox24.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Visible = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Visible = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Visible = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.Visible = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox30.Visible = False
        '
        'pagframeBox1
        '
        Me.pagframeBox1.Name = "pagframeBox1"
        Me.pagframeBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox1.InitialImage = CType(resources.GetObject("pagframeBox1.InitialImage"), System.Drawing.Image)
        Me.pagframeBox1.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox1.Visible = False
        '
        'pagframeBox2
        '
        Me.pagframeBox2.Name = "pagframeBox2"
        Me.pagframeBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox2.InitialImage = CType(resources.GetObject("pagframeBox2.InitialImage"), System.Drawing.Image)
        Me.pagframeBox2.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox2.Visible = False
        '
        'pagframeBox3
        '
        Me.pagframeBox3.Name = "pagframeBox3"
        Me.pagframeBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox3.InitialImage = CType(resources.GetObject("pagframeBox3.InitialImage"), System.Drawing.Image)
        Me.pagframeBox3.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox3.Visible = False
        '
        'pagframeBox4
        '
        Me.pagframeBox4.Name = "pagframeBox4"
        Me.pagframeBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox4.InitialImage = CType(resources.GetObject("pagframeBox4.InitialImage"), System.Drawing.Image)
        Me.pagframeBox4.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox4.Visible = False
        '
        'pagframeBox5
        '
        Me.pagframeBox5.Name = "pagframeBox5"
        Me.pagframeBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox5.InitialImage = CType(resources.GetObject("pagframeBox5.InitialImage"), System.Drawing.Image)
        Me.pagframeBox5.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox5.Visible = False
        '
        'pagframeBox6
        '
        Me.pagframeBox6.Name = "pagframeBox6"
        Me.pagframeBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox6.InitialImage = CType(resources.GetObject("pagframeBox6.InitialImage"), System.Drawing.Image)
        Me.pagframeBox6.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox6.Visible = False
        '
        'pagframeBox7
        '
        Me.pagframeBox7.Name = "pagframeBox7"
        Me.pagframeBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox7.InitialImage = CType(resources.GetObject("pagframeBox7.InitialImage"), System.Drawing.Image)
        Me.pagframeBox7.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox7.Visible = False
        '
        'pagframeBox8
        '
        Me.pagframeBox8.Name = "pagframeBox8"
        Me.pagframeBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox8.InitialImage = CType(resources.GetObject("pagframeBox8.InitialImage"), System.Drawing.Image)
        Me.pagframeBox8.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox8.Visible = False
        '
        'pagframeBox9
        '
        Me.pagframeBox9.Name = "pagframeBox9"
        Me.pagframeBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox9.InitialImage = CType(resources.GetObject("pagframeBox9.InitialImage"), System.Drawing.Image)
        Me.pagframeBox9.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox9.Visible = False
        '
        'pagframeBox10
        '
        Me.pagframeBox10.Name = "pagframeBox10"
        Me.pagframeBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox10.InitialImage = CType(resources.GetObject("pagframeBox10.InitialImage"), System.Drawing.Image)
        Me.pagframeBox10.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox10.Visible = False
        '
        'pagframeBox11
        '
        Me.pagframeBox11.Name = "pagframeBox11"
        Me.pagframeBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox11.InitialImage = CType(resources.GetObject("pagframeBox11.InitialImage"), System.Drawing.Image)
        Me.pagframeBox11.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox11.Visible = False
        '
        'pagframeBox12
        '
        Me.pagframeBox12.Name = "pagframeBox12"
        Me.pagframeBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox12.InitialImage = CType(resources.GetObject("pagframeBox12.InitialImage"), System.Drawing.Image)
        Me.pagframeBox12.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox12.Visible = False
        '
        'pagframeBox13
        '
        Me.pagframeBox13.Name = "pagframeBox13"
        Me.pagframeBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox13.InitialImage = CType(resources.GetObject("pagframeBox13.InitialImage"), System.Drawing.Image)
        Me.pagframeBox13.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox13.Visible = False
        '
        'pagframeBox14
        '
        Me.pagframeBox14.Name = "pagframeBox14"
        Me.pagframeBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox14.InitialImage = CType(resources.GetObject("pagframeBox14.InitialImage"), System.Drawing.Image)
        Me.pagframeBox14.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox14.Visible = False
        '
        'pagframeBox15
        '
        Me.pagframeBox15.Name = "pagframeBox15"
        Me.pagframeBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox15.InitialImage = CType(resources.GetObject("pagframeBox15.InitialImage"), System.Drawing.Image)
        Me.pagframeBox15.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox15.Visible = False
        '
        'pagframeBox16
        '
        Me.pagframeBox16.Name = "pagframeBox16"
        Me.pagframeBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox16.InitialImage = CType(resources.GetObject("pagframeBox16.InitialImage"), System.Drawing.Image)
        Me.pagframeBox16.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox16.Visible = False
        '
        'pagframeBox17
        '
        Me.pagframeBox17.Name = "pagframeBox17"
        Me.pagframeBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox17.InitialImage = CType(resources.GetObject("pagframeBox17.InitialImage"), System.Drawing.Image)
        Me.pagframeBox17.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox17.Visible = False
        '
        'pagframeBox18
        '
        Me.pagframeBox18.Name = "pagframeBox18"
        Me.pagframeBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox18.InitialImage = CType(resources.GetObject("pagframeBox18.InitialImage"), System.Drawing.Image)
        Me.pagframeBox18.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox18.Visible = False
        '
        'pagframeBox19
        '
        Me.pagframeBox19.Name = "pagframeBox19"
        Me.pagframeBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox19.InitialImage = CType(resources.GetObject("pagframeBox19.InitialImage"), System.Drawing.Image)
        Me.pagframeBox19.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox19.Visible = False
        '
        'pagframeBox20
        '
        Me.pagframeBox20.Name = "pagframeBox20"
        Me.pagframeBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pagframeBox20.InitialImage = CType(resources.GetObject("pagframeBox20.InitialImage"), System.Drawing.Image)
        Me.pagframeBox20.Size = New System.Drawing.Size(160, 40)
        Me.pagframeBox20.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Visible = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Visible = False
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.Visible = False
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox5.ReadOnly = True
        Me.RichTextBox5.Visible = False
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox6.ReadOnly = True
        Me.RichTextBox6.Visible = False
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox7.ReadOnly = True
        Me.RichTextBox7.Visible = False
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox8.ReadOnly = True
        Me.RichTextBox8.Visible = False
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox9.ReadOnly = True
        Me.RichTextBox9.Visible = False
        '
        'RichTextBox10
        '
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox10.ReadOnly = True
        Me.RichTextBox10.Visible = False
        '
        'RichTextBox11
        '
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.Visible = False
        '
        'RichTextBox12
        '
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox12.ReadOnly = True
        Me.RichTextBox12.Visible = False
        '
        'RichTextBox13
        '
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox13.ReadOnly = True
        Me.RichTextBox13.Visible = False
        '
        'RichTextBox14
        '
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox14.ReadOnly = True
        Me.RichTextBox14.Visible = False
        '
        'RichTextBox15
        '
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox15.ReadOnly = True
        Me.RichTextBox15.Visible = False
        '
        'RichTextBox16
        '
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox16.ReadOnly = True
        Me.RichTextBox16.Visible = False
        '
        'RichTextBox17
        '
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox17.ReadOnly = True
        Me.RichTextBox17.Visible = False
        '
        'RichTextBox18
        '
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox18.ReadOnly = True
        Me.RichTextBox18.Visible = False
        '
        'RichTextBox19
        '
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox19.ReadOnly = True
        Me.RichTextBox19.Visible = False
        '
        'RichTextBox20
        '
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox20.ReadOnly = True
        Me.RichTextBox20.Visible = False
        '
        'RichTextBox21
        '
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox21.ReadOnly = True
        Me.RichTextBox21.Visible = False
        '
        'RichTextBox22
        '
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox22.ReadOnly = True
        Me.RichTextBox22.Visible = False
        '
        'RichTextBox23
        '
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox23.ReadOnly = True
        Me.RichTextBox23.Visible = False
        '
        'RichTextBox24
        '
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox24.ReadOnly = True
        Me.RichTextBox24.Visible = False
        '
        'RichTextBox25
        '
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox25.ReadOnly = True
        Me.RichTextBox25.Visible = False
        '
        'RichTextBox26
        '
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox26.ReadOnly = True
        Me.RichTextBox26.Visible = False
        '
        'RichTextBox27
        '
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox27.ReadOnly = True
        Me.RichTextBox27.Visible = False
        '
        'RichTextBox28
        '
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox28.ReadOnly = True
        Me.RichTextBox28.Visible = False
        '
        'RichTextBox29
        '
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox29.ReadOnly = True
        Me.RichTextBox29.Visible = False
        '
        'RichTextBox30
        '
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.Location = New System.Drawing.Point(35, 45)
        Me.RichTextBox30.ReadOnly = True
        Me.RichTextBox30.Visible = False
        '
        'videoPictureBox1
        '
        Me.videoPictureBox1.Name = "videoPictureBox1"
        Me.videoPictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox1.Visible = False
        '
        'videoPictureBox2
        '
        Me.videoPictureBox2.Name = "videoPictureBox2"
        Me.videoPictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox2.Visible = False
        '
        'videoPictureBox3
        '
        Me.videoPictureBox3.Name = "videoPictureBox3"
        Me.videoPictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox3.Visible = False
        '
        'videoPictureBox4
        '
        Me.videoPictureBox4.Name = "videoPictureBox4"
        Me.videoPictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox4.Visible = False
        '
        'videoPictureBox5
        '
        Me.videoPictureBox5.Name = "videoPictureBox5"
        Me.videoPictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox5.Visible = False
        '
        'videoPictureBox6
        '
        Me.videoPictureBox6.Name = "videoPictureBox6"
        Me.videoPictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox6.Visible = False
        '
        'videoPictureBox7
        '
        Me.videoPictureBox7.Name = "videoPictureBox7"
        Me.videoPictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox7.Visible = False
        '
        'videoPictureBox8
        '
        Me.videoPictureBox8.Name = "videoPictureBox8"
        Me.videoPictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox8.Visible = False
        '
        'videoPictureBox9
        '
        Me.videoPictureBox9.Name = "videoPictureBox9"
        Me.videoPictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox9.Visible = False
        '
        'videoPictureBox10
        '
        Me.videoPictureBox10.Name = "videoPictureBox10"
        Me.videoPictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox10.Visible = False
        '
        'videoPictureBox11
        '
        Me.videoPictureBox11.Name = "videoPictureBox11"
        Me.videoPictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox11.Visible = False
        '
        'videoPictureBox12
        '
        Me.videoPictureBox12.Name = "videoPictureBox12"
        Me.videoPictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox12.Visible = False
        '
        'videoPictureBox13
        '
        Me.videoPictureBox13.Name = "videoPictureBox13"
        Me.videoPictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox13.Visible = False
        '
        'videoPictureBox14
        '
        Me.videoPictureBox14.Name = "videoPictureBox14"
        Me.videoPictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox14.Visible = False
        '
        'videoPictureBox15
        '
        Me.videoPictureBox15.Name = "videoPictureBox15"
        Me.videoPictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox15.Visible = False
        '
        'videoPictureBox16
        '
        Me.videoPictureBox16.Name = "videoPictureBox16"
        Me.videoPictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox16.Visible = False
        '
        'videoPictureBox17
        '
        Me.videoPictureBox17.Name = "videoPictureBox17"
        Me.videoPictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox17.Visible = False
        '
        'videoPictureBox18
        '
        Me.videoPictureBox18.Name = "videoPictureBox18"
        Me.videoPictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox18.Visible = False
        '
        'videoPictureBox19
        '
        Me.videoPictureBox19.Name = "videoPictureBox19"
        Me.videoPictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox19.Visible = False
        '
        'videoPictureBox20
        '
        Me.videoPictureBox20.Name = "videoPictureBox20"
        Me.videoPictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox20.Visible = False
        '
        'videoPictureBox21
        '
        Me.videoPictureBox21.Name = "videoPictureBox21"
        Me.videoPictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox21.Visible = False
        '
        'videoPictureBox22
        '
        Me.videoPictureBox22.Name = "videoPictureBox22"
        Me.videoPictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox22.Visible = False
        '
        'videoPictureBox23
        '
        Me.videoPictureBox23.Name = "videoPictureBox23"
        Me.videoPictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox23.Visible = False
        '
        'videoPictureBox24
        '
        Me.videoPictureBox24.Name = "videoPictureBox24"
        Me.videoPictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox24.Visible = False
        '
        'videoPictureBox25
        '
        Me.videoPictureBox25.Name = "videoPictureBox25"
        Me.videoPictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox25.Visible = False
        '
        'videoPictureBox26
        '
        Me.videoPictureBox26.Name = "videoPictureBox26"
        Me.videoPictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox26.Visible = False
        '
        'videoPictureBox27
        '
        Me.videoPictureBox27.Name = "videoPictureBox27"
        Me.videoPictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox27.Visible = False
        '
        'videoPictureBox28
        '
        Me.videoPictureBox28.Name = "videoPictureBox28"
        Me.videoPictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox28.Visible = False
        '
        'videoPictureBox29
        '
        Me.videoPictureBox29.Name = "videoPictureBox29"
        Me.videoPictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox29.Visible = False
        '
        'videoPictureBox30
        '
        Me.videoPictureBox30.Name = "videoPictureBox30"
        Me.videoPictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox30.Visible = False
        '
        'videoPictureBox31
        '
        Me.videoPictureBox31.Name = "videoPictureBox31"
        Me.videoPictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox31.Visible = False
        '
        'videoPictureBox32
        '
        Me.videoPictureBox32.Name = "videoPictureBox32"
        Me.videoPictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox32.Visible = False
        '
        'videoPictureBox33
        '
        Me.videoPictureBox33.Name = "videoPictureBox33"
        Me.videoPictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox33.Visible = False
        '
        'videoPictureBox34
        '
        Me.videoPictureBox34.Name = "videoPictureBox34"
        Me.videoPictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox34.Visible = False
        '
        'videoPictureBox35
        '
        Me.videoPictureBox35.Name = "videoPictureBox35"
        Me.videoPictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox35.Visible = False
        '
        'videoPictureBox36
        '
        Me.videoPictureBox36.Name = "videoPictureBox36"
        Me.videoPictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox36.Visible = False
        '
        'videoPictureBox37
        '
        Me.videoPictureBox37.Name = "videoPictureBox37"
        Me.videoPictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox37.Visible = False
        '
        'videoPictureBox38
        '
        Me.videoPictureBox38.Name = "videoPictureBox38"
        Me.videoPictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox38.Visible = False
        '
        'videoPictureBox39
        '
        Me.videoPictureBox39.Name = "videoPictureBox39"
        Me.videoPictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox39.Visible = False
        '
        'videoPictureBox40
        '
        Me.videoPictureBox40.Name = "videoPictureBox40"
        Me.videoPictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.videoPictureBox40.Visible = False
        '
        'soundPictureBox1
        '
        Me.soundPictureBox1.Name = "soundPictureBox1"
        Me.soundPictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox1.Visible = False
        '
        'soundPictureBox2
        '
        Me.soundPictureBox2.Name = "soundPictureBox2"
        Me.soundPictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox2.Visible = False
        '
        'soundPictureBox3
        '
        Me.soundPictureBox3.Name = "soundPictureBox3"
        Me.soundPictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox3.Visible = False
        '
        'soundPictureBox4
        '
        Me.soundPictureBox4.Name = "soundPictureBox4"
        Me.soundPictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox4.Visible = False
        '
        'soundPictureBox5
        '
        Me.soundPictureBox5.Name = "soundPictureBox5"
        Me.soundPictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox5.Visible = False
        '
        'soundPictureBox6
        '
        Me.soundPictureBox6.Name = "soundPictureBox6"
        Me.soundPictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox6.Visible = False
        '
        'soundPictureBox7
        '
        Me.soundPictureBox7.Name = "soundPictureBox7"
        Me.soundPictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox7.Visible = False
        '
        'soundPictureBox8
        '
        Me.soundPictureBox8.Name = "soundPictureBox8"
        Me.soundPictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox8.Visible = False
        '
        'soundPictureBox9
        '
        Me.soundPictureBox9.Name = "soundPictureBox9"
        Me.soundPictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox9.Visible = False
        '
        'soundPictureBox10
        '
        Me.soundPictureBox10.Name = "soundPictureBox10"
        Me.soundPictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox10.Visible = False
        '
        'soundPictureBox11
        '
        Me.soundPictureBox11.Name = "soundPictureBox11"
        Me.soundPictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox11.Visible = False
        '
        'soundPictureBox12
        '
        Me.soundPictureBox12.Name = "soundPictureBox12"
        Me.soundPictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox12.Visible = False
        '
        'soundPictureBox13
        '
        Me.soundPictureBox13.Name = "soundPictureBox13"
        Me.soundPictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox13.Visible = False
        '
        'soundPictureBox14
        '
        Me.soundPictureBox14.Name = "soundPictureBox14"
        Me.soundPictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox14.Visible = False
        '
        'soundPictureBox15
        '
        Me.soundPictureBox15.Name = "soundPictureBox15"
        Me.soundPictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox15.Visible = False
        '
        'soundPictureBox16
        '
        Me.soundPictureBox16.Name = "soundPictureBox16"
        Me.soundPictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox16.Visible = False
        '
        'soundPictureBox17
        '
        Me.soundPictureBox17.Name = "soundPictureBox17"
        Me.soundPictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox17.Visible = False
        '
        'soundPictureBox18
        '
        Me.soundPictureBox18.Name = "soundPictureBox18"
        Me.soundPictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox18.Visible = False
        '
        'soundPictureBox19
        '
        Me.soundPictureBox19.Name = "soundPictureBox19"
        Me.soundPictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox19.Visible = False
        '
        'soundPictureBox20
        '
        Me.soundPictureBox20.Name = "soundPictureBox20"
        Me.soundPictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox20.Visible = False
        '
        'soundPictureBox21
        '
        Me.soundPictureBox21.Name = "soundPictureBox21"
        Me.soundPictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox21.Visible = False
        '
        'soundPictureBox22
        '
        Me.soundPictureBox22.Name = "soundPictureBox22"
        Me.soundPictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox22.Visible = False
        '
        'soundPictureBox23
        '
        Me.soundPictureBox23.Name = "soundPictureBox23"
        Me.soundPictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox23.Visible = False
        '
        'soundPictureBox24
        '
        Me.soundPictureBox24.Name = "soundPictureBox24"
        Me.soundPictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox24.Visible = False
        '
        'soundPictureBox25
        '
        Me.soundPictureBox25.Name = "soundPictureBox25"
        Me.soundPictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox25.Visible = False
        '
        'soundPictureBox26
        '
        Me.soundPictureBox26.Name = "soundPictureBox26"
        Me.soundPictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox26.Visible = False
        '
        'soundPictureBox27
        '
        Me.soundPictureBox27.Name = "soundPictureBox27"
        Me.soundPictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox27.Visible = False
        '
        'soundPictureBox28
        '
        Me.soundPictureBox28.Name = "soundPictureBox28"
        Me.soundPictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox28.Visible = False
        '
        'soundPictureBox29
        '
        Me.soundPictureBox29.Name = "soundPictureBox29"
        Me.soundPictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox29.Visible = False
        '
        'soundPictureBox30
        '
        Me.soundPictureBox30.Name = "soundPictureBox30"
        Me.soundPictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox30.Visible = False
        '
        'soundPictureBox31
        '
        Me.soundPictureBox31.Name = "soundPictureBox31"
        Me.soundPictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox31.Visible = False
        '
        'soundPictureBox32
        '
        Me.soundPictureBox32.Name = "soundPictureBox32"
        Me.soundPictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox32.Visible = False
        '
        'soundPictureBox33
        '
        Me.soundPictureBox33.Name = "soundPictureBox33"
        Me.soundPictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox33.Visible = False
        '
        'soundPictureBox34
        '
        Me.soundPictureBox34.Name = "soundPictureBox34"
        Me.soundPictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox34.Visible = False
        '
        'soundPictureBox35
        '
        Me.soundPictureBox35.Name = "soundPictureBox35"
        Me.soundPictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox35.Visible = False
        '
        'soundPictureBox36
        '
        Me.soundPictureBox36.Name = "soundPictureBox36"
        Me.soundPictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox36.Visible = False
        '
        'soundPictureBox37
        '
        Me.soundPictureBox37.Name = "soundPictureBox37"
        Me.soundPictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox37.Visible = False
        '
        'soundPictureBox38
        '
        Me.soundPictureBox38.Name = "soundPictureBox38"
        Me.soundPictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox38.Visible = False
        '
        'soundPictureBox39
        '
        Me.soundPictureBox39.Name = "soundPictureBox39"
        Me.soundPictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox39.Visible = False
        '
        'soundPictureBox40
        '
        Me.soundPictureBox40.Name = "soundPictureBox40"
        Me.soundPictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soundPictureBox40.Visible = False
        '
        'CurrntCntrl
        '
        Me.CurrntCntrl.Name = "CurrntCntrl"
        Me.CurrntCntrl.Visible = False
        '
        'xposBox
        '
        Me.xposBox.Name = "xposBox"
        Me.xposBox.Visible = False
        '
        'yposBox
        '
        Me.yposBox.Name = "yposBox"
        Me.yposBox.Visible = False
        '
        'cntsoundsBox
        '
        Me.cntsoundsBox.Name = "cntsoundsBox"
        Me.cntsoundsBox.Text = "0"
        Me.cntsoundsBox.Visible = False
        '
        'cntvideosBox
        '
        Me.cntvideosBox.Name = "cntvideosBox"
        Me.cntvideosBox.Text = "0"
        Me.cntvideosBox.Visible = False
        '
        'HTMLMenuItemTextBox
        '
        Me.HTMLMenuItemTextBox.Name = "HTMLMenuItemTextBox"
        Me.HTMLMenuItemTextBox.Text = "HTML"
        Me.HTMLMenuItemTextBox.Visible = False
        '
        'imgmenutextBox
        '
        Me.imgmenutextBox.Name = "imgmenutextBox"
        Me.imgmenutextBox.Text = "Images"
        Me.imgmenutextBox.Visible = False
        '
        'vidsMenuItemtextbox
        '
        Me.vidsMenuItemtextbox.Name = "vidsMenuItemtextbox"
        Me.vidsMenuItemtextbox.Text = "Videos"
        Me.vidsMenuItemtextbox.Visible = False
        '
        'prjctBox
        '
        Me.prjctBox.Name = "prjctBox"
        Me.prjctBox.Visible = False
        '
        'picpathTxt
        '
        Me.picpathTxt.Name = "picpathTxt"
        Me.picpathTxt.Visible = False
        '
        'hyperListBox
        '
        Me.hyperListBox.Name = "hyperListBox"
        Me.hyperListBox.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1300, 700)
        Me.Location = New System.Drawing.Point(0, 100)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.CheckBox28)
        Me.Controls.Add(Me.CheckBox29)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.PasswordBox1)
        Me.Controls.Add(Me.PasswordBox2)
        Me.Controls.Add(Me.PasswordBox3)
        Me.Controls.Add(Me.PasswordBox4)
        Me.Controls.Add(Me.PasswordBox5)
        Me.Controls.Add(Me.PasswordBox6)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ProgressBar3)
        Me.Controls.Add(Me.ProgressBar4)
        Me.Controls.Add(Me.ProgressBar5)
        Me.Controls.Add(Me.ProgressBar6)
        Me.Controls.Add(Me.ProgressBar7)
        Me.Controls.Add(Me.ProgressBar8)
        Me.Controls.Add(Me.ProgressBar9)
        Me.Controls.Add(Me.ProgressBar10)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.RadioButton9)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.RadioButton11)
        Me.Controls.Add(Me.RadioButton12)
        Me.Controls.Add(Me.RadioButton13)
        Me.Controls.Add(Me.RadioButton14)
        Me.Controls.Add(Me.RadioButton15)
        Me.Controls.Add(Me.RadioButton16)
        Me.Controls.Add(Me.RadioButton17)
        Me.Controls.Add(Me.RadioButton18)
        Me.Controls.Add(Me.RadioButton19)
        Me.Controls.Add(Me.RadioButton20)
        Me.Controls.Add(Me.RadioButton21)
        Me.Controls.Add(Me.RadioButton22)
        Me.Controls.Add(Me.RadioButton23)
        Me.Controls.Add(Me.RadioButton24)
        Me.Controls.Add(Me.RadioButton25)
        Me.Controls.Add(Me.RadioButton26)
        Me.Controls.Add(Me.RadioButton27)
        Me.Controls.Add(Me.RadioButton28)
        Me.Controls.Add(Me.RadioButton29)
        Me.Controls.Add(Me.RadioButton30)
        Me.Controls.Add(Me.TextareaBox1)
        Me.Controls.Add(Me.TextareaBox2)
        Me.Controls.Add(Me.TextareaBox3)
        Me.Controls.Add(Me.TextareaBox4)
        Me.Controls.Add(Me.TextareaBox5)
        Me.Controls.Add(Me.TextareaBox6)
        Me.Controls.Add(Me.TextareaBox7)
        Me.Controls.Add(Me.TextareaBox8)
        Me.Controls.Add(Me.TextareaBox9)
        Me.Controls.Add(Me.TextareaBox10)
        Me.Controls.Add(Me.TextareaBox11)
        Me.Controls.Add(Me.TextareaBox12)
        Me.Controls.Add(Me.TextareaBox13)
        Me.Controls.Add(Me.TextareaBox14)
        Me.Controls.Add(Me.TextareaBox15)
        Me.Controls.Add(Me.TextareaBox16)
        Me.Controls.Add(Me.TextareaBox17)
        Me.Controls.Add(Me.TextareaBox18)
        Me.Controls.Add(Me.TextareaBox19)
        Me.Controls.Add(Me.TextareaBox20)
        Me.Controls.Add(Me.TextareaBox21)
        Me.Controls.Add(Me.TextareaBox22)
        Me.Controls.Add(Me.TextareaBox23)
        Me.Controls.Add(Me.TextareaBox24)
        Me.Controls.Add(Me.TextareaBox25)
        Me.Controls.Add(Me.multiTextBox1)
        Me.Controls.Add(Me.multiTextBox2)
        Me.Controls.Add(Me.multiTextBox3)
        Me.Controls.Add(Me.multiTextBox4)
        Me.Controls.Add(Me.multiTextBox5)
        Me.Controls.Add(Me.multiTextBox6)
        Me.Controls.Add(Me.multiTextBox7)
        Me.Controls.Add(Me.multiTextBox8)
        Me.Controls.Add(Me.multiTextBox9)
        Me.Controls.Add(Me.multiTextBox10)
        Me.Controls.Add(Me.multiTextBox11)
        Me.Controls.Add(Me.multiTextBox12)
        Me.Controls.Add(Me.multiTextBox13)
        Me.Controls.Add(Me.multiTextBox14)
        Me.Controls.Add(Me.multiTextBox15)
        Me.Controls.Add(Me.multiTextBox16)
        Me.Controls.Add(Me.multiTextBox17)
        Me.Controls.Add(Me.multiTextBox18)
        Me.Controls.Add(Me.multiTextBox19)
        Me.Controls.Add(Me.multiTextBox20)
        Me.Controls.Add(Me.multiTextBox21)
        Me.Controls.Add(Me.multiTextBox22)
        Me.Controls.Add(Me.multiTextBox23)
        Me.Controls.Add(Me.multiTextBox24)
        Me.Controls.Add(Me.multiTextBox25)
        Me.Controls.Add(Me.multiTextBox26)
        Me.Controls.Add(Me.multiTextBox27)
        Me.Controls.Add(Me.multiTextBox28)
        Me.Controls.Add(Me.multiTextBox29)
        Me.Controls.Add(Me.multiTextBox30)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.pagframeBox1)
        Me.Controls.Add(Me.pagframeBox2)
        Me.Controls.Add(Me.pagframeBox3)
        Me.Controls.Add(Me.pagframeBox4)
        Me.Controls.Add(Me.pagframeBox5)
        Me.Controls.Add(Me.pagframeBox6)
        Me.Controls.Add(Me.pagframeBox7)
        Me.Controls.Add(Me.pagframeBox8)
        Me.Controls.Add(Me.pagframeBox9)
        Me.Controls.Add(Me.pagframeBox10)
        Me.Controls.Add(Me.pagframeBox11)
        Me.Controls.Add(Me.pagframeBox12)
        Me.Controls.Add(Me.pagframeBox13)
        Me.Controls.Add(Me.pagframeBox14)
        Me.Controls.Add(Me.pagframeBox15)
        Me.Controls.Add(Me.pagframeBox16)
        Me.Controls.Add(Me.pagframeBox17)
        Me.Controls.Add(Me.pagframeBox18)
        Me.Controls.Add(Me.pagframeBox19)
        Me.Controls.Add(Me.pagframeBox20)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.RichTextBox5)
        Me.Controls.Add(Me.RichTextBox6)
        Me.Controls.Add(Me.RichTextBox7)
        Me.Controls.Add(Me.RichTextBox8)
        Me.Controls.Add(Me.RichTextBox9)
        Me.Controls.Add(Me.RichTextBox10)
        Me.Controls.Add(Me.RichTextBox11)
        Me.Controls.Add(Me.RichTextBox12)
        Me.Controls.Add(Me.RichTextBox13)
        Me.Controls.Add(Me.RichTextBox14)
        Me.Controls.Add(Me.RichTextBox15)
        Me.Controls.Add(Me.RichTextBox16)
        Me.Controls.Add(Me.RichTextBox17)
        Me.Controls.Add(Me.RichTextBox18)
        Me.Controls.Add(Me.RichTextBox19)
        Me.Controls.Add(Me.RichTextBox20)
        Me.Controls.Add(Me.RichTextBox21)
        Me.Controls.Add(Me.RichTextBox22)
        Me.Controls.Add(Me.RichTextBox23)
        Me.Controls.Add(Me.RichTextBox24)
        Me.Controls.Add(Me.RichTextBox25)
        Me.Controls.Add(Me.RichTextBox26)
        Me.Controls.Add(Me.RichTextBox27)
        Me.Controls.Add(Me.RichTextBox28)
        Me.Controls.Add(Me.RichTextBox29)
        Me.Controls.Add(Me.RichTextBox30)
        Me.Controls.Add(Me.videoPictureBox1)
        Me.Controls.Add(Me.videoPictureBox2)
        Me.Controls.Add(Me.videoPictureBox3)
        Me.Controls.Add(Me.videoPictureBox4)
        Me.Controls.Add(Me.videoPictureBox5)
        Me.Controls.Add(Me.videoPictureBox6)
        Me.Controls.Add(Me.videoPictureBox7)
        Me.Controls.Add(Me.videoPictureBox8)
        Me.Controls.Add(Me.videoPictureBox9)
        Me.Controls.Add(Me.videoPictureBox10)
        Me.Controls.Add(Me.videoPictureBox11)
        Me.Controls.Add(Me.videoPictureBox12)
        Me.Controls.Add(Me.videoPictureBox13)
        Me.Controls.Add(Me.videoPictureBox14)
        Me.Controls.Add(Me.videoPictureBox15)
        Me.Controls.Add(Me.videoPictureBox16)
        Me.Controls.Add(Me.videoPictureBox17)
        Me.Controls.Add(Me.videoPictureBox18)
        Me.Controls.Add(Me.videoPictureBox19)
        Me.Controls.Add(Me.videoPictureBox20)
        Me.Controls.Add(Me.videoPictureBox21)
        Me.Controls.Add(Me.videoPictureBox22)
        Me.Controls.Add(Me.videoPictureBox23)
        Me.Controls.Add(Me.videoPictureBox24)
        Me.Controls.Add(Me.videoPictureBox25)
        Me.Controls.Add(Me.videoPictureBox26)
        Me.Controls.Add(Me.videoPictureBox27)
        Me.Controls.Add(Me.videoPictureBox28)
        Me.Controls.Add(Me.videoPictureBox29)
        Me.Controls.Add(Me.videoPictureBox30)
        Me.Controls.Add(Me.videoPictureBox31)
        Me.Controls.Add(Me.videoPictureBox32)
        Me.Controls.Add(Me.videoPictureBox33)
        Me.Controls.Add(Me.videoPictureBox34)
        Me.Controls.Add(Me.videoPictureBox35)
        Me.Controls.Add(Me.videoPictureBox36)
        Me.Controls.Add(Me.videoPictureBox37)
        Me.Controls.Add(Me.videoPictureBox38)
        Me.Controls.Add(Me.videoPictureBox39)
        Me.Controls.Add(Me.videoPictureBox40)
        Me.Controls.Add(Me.soundPictureBox1)
        Me.Controls.Add(Me.soundPictureBox2)
        Me.Controls.Add(Me.soundPictureBox3)
        Me.Controls.Add(Me.soundPictureBox4)
        Me.Controls.Add(Me.soundPictureBox5)
        Me.Controls.Add(Me.soundPictureBox6)
        Me.Controls.Add(Me.soundPictureBox7)
        Me.Controls.Add(Me.soundPictureBox8)
        Me.Controls.Add(Me.soundPictureBox9)
        Me.Controls.Add(Me.soundPictureBox10)
        Me.Controls.Add(Me.soundPictureBox11)
        Me.Controls.Add(Me.soundPictureBox12)
        Me.Controls.Add(Me.soundPictureBox13)
        Me.Controls.Add(Me.soundPictureBox14)
        Me.Controls.Add(Me.soundPictureBox15)
        Me.Controls.Add(Me.soundPictureBox16)
        Me.Controls.Add(Me.soundPictureBox17)
        Me.Controls.Add(Me.soundPictureBox18)
        Me.Controls.Add(Me.soundPictureBox19)
        Me.Controls.Add(Me.soundPictureBox20)
        Me.Controls.Add(Me.soundPictureBox21)
        Me.Controls.Add(Me.soundPictureBox22)
        Me.Controls.Add(Me.soundPictureBox23)
        Me.Controls.Add(Me.soundPictureBox24)
        Me.Controls.Add(Me.soundPictureBox25)
        Me.Controls.Add(Me.soundPictureBox26)
        Me.Controls.Add(Me.soundPictureBox27)
        Me.Controls.Add(Me.soundPictureBox28)
        Me.Controls.Add(Me.soundPictureBox29)
        Me.Controls.Add(Me.soundPictureBox30)
        Me.Controls.Add(Me.soundPictureBox31)
        Me.Controls.Add(Me.soundPictureBox32)
        Me.Controls.Add(Me.soundPictureBox33)
        Me.Controls.Add(Me.soundPictureBox34)
        Me.Controls.Add(Me.soundPictureBox35)
        Me.Controls.Add(Me.soundPictureBox36)
        Me.Controls.Add(Me.soundPictureBox37)
        Me.Controls.Add(Me.soundPictureBox38)
        Me.Controls.Add(Me.soundPictureBox39)
        Me.Controls.Add(Me.soundPictureBox40)
        Me.Controls.Add(Me.CurrntCntrl)
        Me.Controls.Add(Me.xposBox)
        Me.Controls.Add(Me.yposBox)
        Me.Controls.Add(Me.cntsoundsBox)
        Me.Controls.Add(Me.cntvideosBox)
        Me.Controls.Add(Me.HTMLMenuItemTextBox)
        Me.Controls.Add(Me.imgmenutextBox)
        Me.Controls.Add(Me.vidsMenuItemtextbox)
        Me.Controls.Add(Me.prjctBox)
        Me.Controls.Add(Me.picpathTxt)
        Me.Controls.Add(Me.hyperListBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Site Creator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagframeBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoPictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soundPictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HTMLObjectsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditTextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonAttributesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XYAdjustMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResizeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddSoundMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetaTagMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyEntryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar5 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar9 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar10 As System.Windows.Forms.ProgressBar
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents TextareaBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextareaBox25 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents multiTextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents pagframeBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox17 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox18 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox19 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox20 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox21 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox22 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox23 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox24 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox25 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox26 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox27 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox28 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox29 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox30 As System.Windows.Forms.RichTextBox
    Friend WithEvents videoPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents videoPictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents soundPictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents CurrntCntrl As System.Windows.Forms.TextBox
    Friend WithEvents xposBox As System.Windows.Forms.TextBox
    Friend WithEvents yposBox As System.Windows.Forms.TextBox
    Friend WithEvents cntsoundsBox As System.Windows.Forms.TextBox
    Friend WithEvents cntvideosBox As System.Windows.Forms.TextBox
    Friend WithEvents HTMLMenuItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents imgmenutextBox As System.Windows.Forms.TextBox
    Friend WithEvents vidsMenuItemtextbox As System.Windows.Forms.TextBox
    Friend WithEvents prjctBox As System.Windows.Forms.TextBox
    Friend WithEvents picpathTxt As System.Windows.Forms.TextBox
    Friend WithEvents hyperListBox As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
