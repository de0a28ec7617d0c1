Partial Class EdtTxt
    Inherits System.Windows.Forms.Form

    Public WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
