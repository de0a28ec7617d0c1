' Stand-in for the outside control rtb_hyperlinks.RichTextBoxLinks.RichTextBoxEx, which no
' package registry serves. The editor calls only RichTextBox's own members on it.
Namespace rtb_hyperlinks.RichTextBoxLinks
    Public Class RichTextBoxEx
        Inherits System.Windows.Forms.RichTextBox
    End Class
End Namespace
