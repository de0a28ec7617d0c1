' Stand-ins for the outside ruler controls VBVersion.VerticalRuleLine and
' VBVersion.HorizontalRuleLine, which no package registry serves. They are plain controls that
' show their background image; the editor reads their mouse events.
Namespace VBVersion
    Public Class VerticalRuleLine
        Inherits System.Windows.Forms.Control
    End Class

    Public Class HorizontalRuleLine
        Inherits System.Windows.Forms.Control
    End Class
End Namespace
