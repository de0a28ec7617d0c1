Partial Class EdtTxt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EdtTxt))
        Me.MoseCntxt = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontColorMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontTypeMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectallMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnselectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitAndSaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.daleteMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PssteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnSelectLlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivFontMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrntFntMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.bckclrMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoldMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.chngefontMenuitem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FntcolorMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalicToolMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlainMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrikeoutTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderlineTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HyperlinkTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveHyperlinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerifyLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpTopMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.VerticalRuleLine1 = New VBVersion.VerticalRuleLine()
        Me.rempos = New System.Windows.Forms.TextBox()
        Me.plainLabel = New System.Windows.Forms.Label()
        Me.extTxtBox = New System.Windows.Forms.TextBox()
        Me.strikoutLabel = New System.Windows.Forms.Label()
        Me.UdrlineLabel = New System.Windows.Forms.Label()
        Me.ItlicLabel = New System.Windows.Forms.Label()
        Me.BoldLabel = New System.Windows.Forms.Label()
        Me.FntsComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.LastTag = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.xposBox = New System.Windows.Forms.TextBox()
        Me.yposBox = New System.Windows.Forms.TextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.ActvCntrolBox = New System.Windows.Forms.TextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.colrNmbrBox = New System.Windows.Forms.TextBox()
        Me.linkedCheckBox = New System.Windows.Forms.CheckBox()
        Me.remvelinkCheckBox = New System.Windows.Forms.CheckBox()
        Me.opnwindws = New System.Windows.Forms.TextBox()
        Me.lastRichTextBox = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.RtbLinkBox = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cnvrthexBox = New System.Windows.Forms.TextBox()
        Me.HorizontalRuleLine1 = New VBVersion.HorizontalRuleLine()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.bckcolorListBox = New System.Windows.Forms.ListBox()
        Me.fntcolorListBox = New System.Windows.Forms.ListBox()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.opnalreadyCheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.lmitRichTextBoxEx = New rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.hyperListBox = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.slctnstrtTextBox = New System.Windows.Forms.TextBox()
        Me.MoseCntxt.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MoseCntxt
        '
        Me.MoseCntxt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyMenuItem, Me.CutMenuItem, Me.DeleteToolStripMenuItem, Me.FontColorMenuItem3, Me.FontTypeMenuItem3, Me.PasteToolStripMenuItem, Me.RedoToolStripMenuItem, Me.SelectallMenuItem, Me.UndoMenuItem, Me.UnselectAllToolStripMenuItem})
        Me.MoseCntxt.Name = "MouseContextMenuStrip"
        Me.MoseCntxt.Size = New System.Drawing.Size(154, 224)
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = "CopyMenuItem"
        Me.CopyMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CopyMenuItem.Text = "Copy"
        '
        'CutMenuItem
        '
        Me.CutMenuItem.Name = "CutMenuItem"
        Me.CutMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CutMenuItem.Text = "Cut"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'FontColorMenuItem3
        '
        Me.FontColorMenuItem3.Name = "FontColorMenuItem3"
        Me.FontColorMenuItem3.Size = New System.Drawing.Size(153, 22)
        Me.FontColorMenuItem3.Text = "Font Color"
        '
        'FontTypeMenuItem3
        '
        Me.FontTypeMenuItem3.Name = "FontTypeMenuItem3"
        Me.FontTypeMenuItem3.Size = New System.Drawing.Size(153, 22)
        Me.FontTypeMenuItem3.Text = "Font Type, Size"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'SelectallMenuItem
        '
        Me.SelectallMenuItem.Name = "SelectallMenuItem"
        Me.SelectallMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.SelectallMenuItem.Text = "Select All"
        '
        'UndoMenuItem
        '
        Me.UndoMenuItem.Name = "UndoMenuItem"
        Me.UndoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.UndoMenuItem.Text = "Undo"
        '
        'UnselectAllToolStripMenuItem
        '
        Me.UnselectAllToolStripMenuItem.Name = "UnselectAllToolStripMenuItem"
        Me.UnselectAllToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.UnselectAllToolStripMenuItem.Text = "Unselect All"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.RestoreDirectory = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.FormatToolStripMenuItem, Me.LinkToolStripMenuItem, Me.HelpTopMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(5476, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripMenuItem1, Me.saveMenuItem3, Me.SaveAsFileToolStripMenuItem, Me.ExitAndSaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "Open File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem1.Text = "Print"
        '
        'saveMenuItem3
        '
        Me.saveMenuItem3.Name = "saveMenuItem3"
        Me.saveMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.saveMenuItem3.Text = "Save"
        '
        'SaveAsFileToolStripMenuItem
        '
        Me.SaveAsFileToolStripMenuItem.Name = "SaveAsFileToolStripMenuItem"
        Me.SaveAsFileToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveAsFileToolStripMenuItem.Text = "Save As File"
        '
        'ExitAndSaveToolStripMenuItem
        '
        Me.ExitAndSaveToolStripMenuItem.Name = "ExitAndSaveToolStripMenuItem"
        Me.ExitAndSaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitAndSaveToolStripMenuItem.Text = "Save and Exit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.CutToolStripMenuItem, Me.daleteMenuItem2, Me.PssteToolStripMenuItem, Me.UndoToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.UndoToolStripMenuItem1, Me.UnSelectLlToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'daleteMenuItem2
        '
        Me.daleteMenuItem2.Name = "daleteMenuItem2"
        Me.daleteMenuItem2.Size = New System.Drawing.Size(136, 22)
        Me.daleteMenuItem2.Text = "Delete"
        '
        'PssteToolStripMenuItem
        '
        Me.PssteToolStripMenuItem.Name = "PssteToolStripMenuItem"
        Me.PssteToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.PssteToolStripMenuItem.Text = "Paste"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.UndoToolStripMenuItem.Text = "ReDo"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'UnSelectLlToolStripMenuItem
        '
        Me.UnSelectLlToolStripMenuItem.Name = "UnSelectLlToolStripMenuItem"
        Me.UnSelectLlToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.UnSelectLlToolStripMenuItem.Text = "Unselect All"
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActivFontMenuItem, Me.bckclrMenuItem, Me.BoldMenuItem, Me.chngefontMenuitem, Me.FntcolorMenuItem, Me.ItalicToolMenuItem, Me.PlainMenuItem, Me.StrikeoutTextToolStripMenuItem, Me.UnderlineTextToolStripMenuItem})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.FormatToolStripMenuItem.Text = "Format"
        '
        'ActivFontMenuItem
        '
        Me.ActivFontMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CrntFntMenu})
        Me.ActivFontMenuItem.Name = "ActivFontMenuItem"
        Me.ActivFontMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ActivFontMenuItem.Text = "Active Font"
        '
        'CrntFntMenu
        '
        Me.CrntFntMenu.Name = "CrntFntMenu"
        Me.CrntFntMenu.Size = New System.Drawing.Size(67, 22)
        '
        'bckclrMenuItem
        '
        Me.bckclrMenuItem.Name = "bckclrMenuItem"
        Me.bckclrMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.bckclrMenuItem.Text = "Background Color"
        '
        'BoldMenuItem
        '
        Me.BoldMenuItem.Name = "BoldMenuItem"
        Me.BoldMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BoldMenuItem.Text = "Bold Text"
        '
        'chngefontMenuitem
        '
        Me.chngefontMenuitem.Name = "chngefontMenuitem"
        Me.chngefontMenuitem.Size = New System.Drawing.Size(170, 22)
        Me.chngefontMenuitem.Text = "Font "
        '
        'FntcolorMenuItem
        '
        Me.FntcolorMenuItem.Name = "FntcolorMenuItem"
        Me.FntcolorMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.FntcolorMenuItem.Text = "Font Color"
        '
        'ItalicToolMenuItem
        '
        Me.ItalicToolMenuItem.Name = "ItalicToolMenuItem"
        Me.ItalicToolMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ItalicToolMenuItem.Text = "Italic Text"
        '
        'PlainMenuItem
        '
        Me.PlainMenuItem.Name = "PlainMenuItem"
        Me.PlainMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PlainMenuItem.Text = "Plain Text"
        '
        'StrikeoutTextToolStripMenuItem
        '
        Me.StrikeoutTextToolStripMenuItem.Name = "StrikeoutTextToolStripMenuItem"
        Me.StrikeoutTextToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.StrikeoutTextToolStripMenuItem.Text = "Strikeout Text"
        '
        'UnderlineTextToolStripMenuItem
        '
        Me.UnderlineTextToolStripMenuItem.Name = "UnderlineTextToolStripMenuItem"
        Me.UnderlineTextToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.UnderlineTextToolStripMenuItem.Text = "Underline Text"
        '
        'LinkToolStripMenuItem
        '
        Me.LinkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HyperlinkTextToolStripMenuItem, Me.RemoveHyperlinkToolStripMenuItem, Me.VerifyLinkToolStripMenuItem})
        Me.LinkToolStripMenuItem.Name = "LinkToolStripMenuItem"
        Me.LinkToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.LinkToolStripMenuItem.Text = "Link"
        '
        'HyperlinkTextToolStripMenuItem
        '
        Me.HyperlinkTextToolStripMenuItem.Name = "HyperlinkTextToolStripMenuItem"
        Me.HyperlinkTextToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.HyperlinkTextToolStripMenuItem.Text = "Hyperlink Text"
        '
        'RemoveHyperlinkToolStripMenuItem
        '
        Me.RemoveHyperlinkToolStripMenuItem.Name = "RemoveHyperlinkToolStripMenuItem"
        Me.RemoveHyperlinkToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.RemoveHyperlinkToolStripMenuItem.Text = "Remove Hyperlink"
        '
        'VerifyLinkToolStripMenuItem
        '
        Me.VerifyLinkToolStripMenuItem.Name = "VerifyLinkToolStripMenuItem"
        Me.VerifyLinkToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.VerifyLinkToolStripMenuItem.Text = "Verify Link"
        '
        'HelpTopMenuItem
        '
        Me.HelpTopMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenuItem})
        Me.HelpTopMenuItem.Name = "HelpTopMenuItem"
        Me.HelpTopMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpTopMenuItem.Text = "Help"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Name = "HelpMenuItem"
        Me.HelpMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.HelpMenuItem.Text = "Help"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1, 295)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 19)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(686, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 15)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'VerticalRuleLine1
        '
        Me.VerticalRuleLine1.BackgroundImage = CType(resources.GetObject("VerticalRuleLine1.BackgroundImage"), System.Drawing.Image)
        Me.VerticalRuleLine1.Location = New System.Drawing.Point(0, 0)
        Me.VerticalRuleLine1.Name = "VerticalRuleLine1"
        Me.VerticalRuleLine1.Size = New System.Drawing.Size(17, 5363)
        Me.VerticalRuleLine1.TabIndex = 14
        '
        'rempos
        '
        Me.rempos.Location = New System.Drawing.Point(1042, 54)
        Me.rempos.Name = "rempos"
        Me.rempos.Size = New System.Drawing.Size(44, 20)
        Me.rempos.TabIndex = 320
        Me.rempos.Visible = False
        '
        'plainLabel
        '
        Me.plainLabel.AutoSize = True
        Me.plainLabel.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.plainLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plainLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.plainLabel.Location = New System.Drawing.Point(726, 3)
        Me.plainLabel.Name = "plainLabel"
        Me.plainLabel.Size = New System.Drawing.Size(19, 18)
        Me.plainLabel.TabIndex = 319
        Me.plainLabel.Text = "P"
        '
        'extTxtBox
        '
        Me.extTxtBox.Location = New System.Drawing.Point(985, 54)
        Me.extTxtBox.Name = "extTxtBox"
        Me.extTxtBox.Size = New System.Drawing.Size(44, 20)
        Me.extTxtBox.TabIndex = 318
        Me.extTxtBox.Visible = False
        '
        'strikoutLabel
        '
        Me.strikoutLabel.AutoSize = True
        Me.strikoutLabel.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.strikoutLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strikoutLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.strikoutLabel.Location = New System.Drawing.Point(683, 3)
        Me.strikoutLabel.Name = "strikoutLabel"
        Me.strikoutLabel.Size = New System.Drawing.Size(19, 18)
        Me.strikoutLabel.TabIndex = 317
        Me.strikoutLabel.Text = "S"
        '
        'UdrlineLabel
        '
        Me.UdrlineLabel.AutoSize = True
        Me.UdrlineLabel.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.UdrlineLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.UdrlineLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.UdrlineLabel.Location = New System.Drawing.Point(645, 3)
        Me.UdrlineLabel.Name = "UdrlineLabel"
        Me.UdrlineLabel.Size = New System.Drawing.Size(20, 18)
        Me.UdrlineLabel.TabIndex = 316
        Me.UdrlineLabel.Text = "U"
        '
        'ItlicLabel
        '
        Me.ItlicLabel.AutoSize = True
        Me.ItlicLabel.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ItlicLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.ItlicLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ItlicLabel.Location = New System.Drawing.Point(617, 2)
        Me.ItlicLabel.Name = "ItlicLabel"
        Me.ItlicLabel.Size = New System.Drawing.Size(12, 18)
        Me.ItlicLabel.TabIndex = 315
        Me.ItlicLabel.Text = "I"
        '
        'BoldLabel
        '
        Me.BoldLabel.AutoSize = True
        Me.BoldLabel.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BoldLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.BoldLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.BoldLabel.Location = New System.Drawing.Point(592, 3)
        Me.BoldLabel.Name = "BoldLabel"
        Me.BoldLabel.Size = New System.Drawing.Size(19, 18)
        Me.BoldLabel.TabIndex = 314
        Me.BoldLabel.Text = "B"
        '
        'FntsComboBox1
        '
        Me.FntsComboBox1.FormattingEnabled = True
        Me.FntsComboBox1.Location = New System.Drawing.Point(1009, 1)
        Me.FntsComboBox1.Name = "FntsComboBox1"
        Me.FntsComboBox1.Size = New System.Drawing.Size(174, 21)
        Me.FntsComboBox1.Sorted = True
        Me.FntsComboBox1.TabIndex = 313
        Me.FntsComboBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(1184, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 16)
        Me.Label1.TabIndex = 312
        Me.Label1.Text = "Font"
        Me.Label1.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(1102, 57)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 311
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'LastTag
        '
        Me.LastTag.Location = New System.Drawing.Point(1208, 144)
        Me.LastTag.Name = "LastTag"
        Me.LastTag.Size = New System.Drawing.Size(44, 20)
        Me.LastTag.TabIndex = 310
        Me.LastTag.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(124, 630)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1084, 52)
        Me.Panel1.TabIndex = 309
        Me.Panel1.Visible = False
        '
        'xposBox
        '
        Me.xposBox.Location = New System.Drawing.Point(1134, 80)
        Me.xposBox.Name = "xposBox"
        Me.xposBox.Size = New System.Drawing.Size(44, 20)
        Me.xposBox.TabIndex = 307
        Me.xposBox.Visible = False
        '
        'yposBox
        '
        Me.yposBox.Location = New System.Drawing.Point(1206, 319)
        Me.yposBox.Name = "yposBox"
        Me.yposBox.Size = New System.Drawing.Size(46, 20)
        Me.yposBox.TabIndex = 308
        Me.yposBox.Visible = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(1152, 204)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(100, 96)
        Me.RichTextBox3.TabIndex = 306
        Me.RichTextBox3.Text = ""
        Me.RichTextBox3.Visible = False
        '
        'ActvCntrolBox
        '
        Me.ActvCntrolBox.Location = New System.Drawing.Point(829, 54)
        Me.ActvCntrolBox.Name = "ActvCntrolBox"
        Me.ActvCntrolBox.Size = New System.Drawing.Size(150, 20)
        Me.ActvCntrolBox.TabIndex = 305
        Me.ActvCntrolBox.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.RichTextBox2.EnableAutoDragDrop = True
        Me.RichTextBox2.Location = New System.Drawing.Point(23, 345)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox2.Size = New System.Drawing.Size(800, 323)
        Me.RichTextBox2.TabIndex = 304
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.MoseCntxt
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox1.Location = New System.Drawing.Point(17, 47)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(806, 292)
        Me.RichTextBox1.TabIndex = 321
        Me.RichTextBox1.Text = " "
        '
        'colrNmbrBox
        '
        Me.colrNmbrBox.Location = New System.Drawing.Point(1164, 178)
        Me.colrNmbrBox.Name = "colrNmbrBox"
        Me.colrNmbrBox.Size = New System.Drawing.Size(100, 20)
        Me.colrNmbrBox.TabIndex = 322
        Me.colrNmbrBox.Visible = False
        '
        'linkedCheckBox
        '
        Me.linkedCheckBox.AutoSize = True
        Me.linkedCheckBox.Location = New System.Drawing.Point(892, 3)
        Me.linkedCheckBox.Name = "linkedCheckBox"
        Me.linkedCheckBox.Size = New System.Drawing.Size(103, 17)
        Me.linkedCheckBox.TabIndex = 324
        Me.linkedCheckBox.Text = "linkedCheckBox"
        Me.linkedCheckBox.UseVisualStyleBackColor = True
        Me.linkedCheckBox.Visible = False
        '
        'remvelinkCheckBox
        '
        Me.remvelinkCheckBox.AutoSize = True
        Me.remvelinkCheckBox.Location = New System.Drawing.Point(1187, 56)
        Me.remvelinkCheckBox.Name = "remvelinkCheckBox"
        Me.remvelinkCheckBox.Size = New System.Drawing.Size(77, 17)
        Me.remvelinkCheckBox.TabIndex = 326
        Me.remvelinkCheckBox.Text = "removelink"
        Me.remvelinkCheckBox.UseVisualStyleBackColor = True
        Me.remvelinkCheckBox.Visible = False
        '
        'opnwindws
        '
        Me.opnwindws.Location = New System.Drawing.Point(1228, 79)
        Me.opnwindws.Name = "opnwindws"
        Me.opnwindws.Size = New System.Drawing.Size(44, 20)
        Me.opnwindws.TabIndex = 327
        Me.opnwindws.Text = "0"
        Me.opnwindws.Visible = False
        '
        'lastRichTextBox
        '
        Me.lastRichTextBox.Location = New System.Drawing.Point(769, 450)
        Me.lastRichTextBox.Name = "lastRichTextBox"
        Me.lastRichTextBox.Size = New System.Drawing.Size(279, 292)
        Me.lastRichTextBox.TabIndex = 328
        Me.lastRichTextBox.Text = ""
        Me.lastRichTextBox.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(852, 310)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(162, 147)
        Me.ListBox1.TabIndex = 329
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(852, 467)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(143, 134)
        Me.ListBox2.TabIndex = 330
        Me.ListBox2.Visible = False
        '
        'RtbLinkBox
        '
        Me.RtbLinkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        Me.RtbLinkBox.Location = New System.Drawing.Point(699, 79)
        Me.RtbLinkBox.Name = "RtbLinkBox"
        Me.RtbLinkBox.Size = New System.Drawing.Size(592, 292)
        Me.RtbLinkBox.TabIndex = 325
        Me.RtbLinkBox.Text = " "
        Me.RtbLinkBox.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(748, 102)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 331
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'cnvrthexBox
        '
        Me.cnvrthexBox.Location = New System.Drawing.Point(1042, 336)
        Me.cnvrthexBox.Name = "cnvrthexBox"
        Me.cnvrthexBox.Size = New System.Drawing.Size(156, 20)
        Me.cnvrthexBox.TabIndex = 332
        Me.cnvrthexBox.Visible = False
        '
        'HorizontalRuleLine1
        '
        Me.HorizontalRuleLine1.BackgroundImage = CType(resources.GetObject("HorizontalRuleLine1.BackgroundImage"), System.Drawing.Image)
        Me.HorizontalRuleLine1.Location = New System.Drawing.Point(0, 22)
        Me.HorizontalRuleLine1.Name = "HorizontalRuleLine1"
        Me.HorizontalRuleLine1.Size = New System.Drawing.Size(5476, 26)
        Me.HorizontalRuleLine1.TabIndex = 15
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'bckcolorListBox
        '
        Me.bckcolorListBox.FormattingEnabled = True
        Me.bckcolorListBox.Location = New System.Drawing.Point(829, 102)
        Me.bckcolorListBox.Name = "bckcolorListBox"
        Me.bckcolorListBox.Size = New System.Drawing.Size(130, 212)
        Me.bckcolorListBox.TabIndex = 333
        Me.bckcolorListBox.Visible = False
        '
        'fntcolorListBox
        '
        Me.fntcolorListBox.FormattingEnabled = True
        Me.fntcolorListBox.Location = New System.Drawing.Point(985, 102)
        Me.fntcolorListBox.Name = "fntcolorListBox"
        Me.fntcolorListBox.Size = New System.Drawing.Size(130, 212)
        Me.fntcolorListBox.TabIndex = 334
        Me.fntcolorListBox.Visible = False
        '
        'ColorDialog2
        '
        Me.ColorDialog2.AnyColor = True
        Me.ColorDialog2.FullOpen = True
        '
        'opnalreadyCheckBox
        '
        Me.opnalreadyCheckBox.AutoSize = True
        Me.opnalreadyCheckBox.Location = New System.Drawing.Point(774, 2)
        Me.opnalreadyCheckBox.Name = "opnalreadyCheckBox"
        Me.opnalreadyCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.opnalreadyCheckBox.TabIndex = 335
        Me.opnalreadyCheckBox.Text = "CheckBox2"
        Me.opnalreadyCheckBox.UseVisualStyleBackColor = True
        Me.opnalreadyCheckBox.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckBox2.Location = New System.Drawing.Point(429, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(142, 17)
        Me.CheckBox2.TabIndex = 336
        Me.CheckBox2.Text = "Wrap Backcolor Feature"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'lmitRichTextBoxEx
        '
        Me.lmitRichTextBoxEx.Location = New System.Drawing.Point(1035, 394)
        Me.lmitRichTextBoxEx.Name = "lmitRichTextBoxEx"
        Me.lmitRichTextBoxEx.Size = New System.Drawing.Size(229, 292)
        Me.lmitRichTextBoxEx.TabIndex = 337
        Me.lmitRichTextBoxEx.Text = ""
        Me.lmitRichTextBoxEx.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(579, 249)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 341
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'hyperListBox
        '
        Me.hyperListBox.FormattingEnabled = True
        Me.hyperListBox.Location = New System.Drawing.Point(686, 345)
        Me.hyperListBox.Name = "hyperListBox"
        Me.hyperListBox.Size = New System.Drawing.Size(130, 212)
        Me.hyperListBox.TabIndex = 342
        Me.hyperListBox.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(358, 4)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(28, 20)
        Me.txtTime.TabIndex = 545
        Me.txtTime.Text = "0"
        Me.txtTime.Visible = False
        '
        'slctnstrtTextBox
        '
        Me.slctnstrtTextBox.Location = New System.Drawing.Point(313, 4)
        Me.slctnstrtTextBox.Name = "slctnstrtTextBox"
        Me.slctnstrtTextBox.Size = New System.Drawing.Size(28, 20)
        Me.slctnstrtTextBox.TabIndex = 546
        Me.slctnstrtTextBox.Text = "0"
        Me.slctnstrtTextBox.Visible = False
        '
        'EdtTxt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(0, 657)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(1284, 621)
        Me.Controls.Add(Me.slctnstrtTextBox)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.hyperListBox)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.fntcolorListBox)
        Me.Controls.Add(Me.lmitRichTextBoxEx)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.opnalreadyCheckBox)
        Me.Controls.Add(Me.cnvrthexBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.bckcolorListBox)
        Me.Controls.Add(Me.opnwindws)
        Me.Controls.Add(Me.remvelinkCheckBox)
        Me.Controls.Add(Me.linkedCheckBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.colrNmbrBox)
        Me.Controls.Add(Me.rempos)
        Me.Controls.Add(Me.extTxtBox)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.RtbLinkBox)
        Me.Controls.Add(Me.plainLabel)
        Me.Controls.Add(Me.BoldLabel)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.strikoutLabel)
        Me.Controls.Add(Me.UdrlineLabel)
        Me.Controls.Add(Me.ItlicLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LastTag)
        Me.Controls.Add(Me.FntsComboBox1)
        Me.Controls.Add(Me.xposBox)
        Me.Controls.Add(Me.yposBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ActvCntrolBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.VerticalRuleLine1)
        Me.Controls.Add(Me.HorizontalRuleLine1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.lastRichTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "EdtTxt"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Text"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MoseCntxt.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
