<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EdtTxt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Private instance As ArrayList

    Friend WithEvents MoseCntxt As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontColorMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontTypeMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectallMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnselectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents saveMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitAndSaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents daleteMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PssteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnSelectLlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivFontMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrntFntMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoldMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chngefontMenuitem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalicToolMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlainMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrikeoutTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnderlineTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HyperlinkTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpTopMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents VerticalRuleLine1 As VBVersion.VerticalRuleLine
    Friend WithEvents rempos As System.Windows.Forms.TextBox
    Friend WithEvents plainLabel As System.Windows.Forms.Label
    Friend WithEvents extTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents strikoutLabel As System.Windows.Forms.Label
    Friend WithEvents UdrlineLabel As System.Windows.Forms.Label
    Friend WithEvents ItlicLabel As System.Windows.Forms.Label
    Friend WithEvents BoldLabel As System.Windows.Forms.Label
    Friend WithEvents FntsComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents LastTag As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents xposBox As System.Windows.Forms.TextBox
    Friend WithEvents yposBox As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents ActvCntrolBox As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents colrNmbrBox As System.Windows.Forms.TextBox
    Friend WithEvents linkedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RemoveHyperlinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerifyLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents remvelinkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents opnwindws As System.Windows.Forms.TextBox
    Friend WithEvents lastRichTextBox As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents RtbLinkBox As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents bckclrMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cnvrthexBox As System.Windows.Forms.TextBox
    Friend WithEvents FntcolorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorizontalRuleLine1 As VBVersion.HorizontalRuleLine
    Friend WithEvents bckcolorListBox As System.Windows.Forms.ListBox
    Friend WithEvents fntcolorListBox As System.Windows.Forms.ListBox
    Friend WithEvents opnalreadyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents lmitRichTextBoxEx As rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents hyperListBox As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents slctnstrtTextBox As System.Windows.Forms.TextBox

End Class
