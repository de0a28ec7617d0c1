''' <summary>
''' The text editor's help window: one line for each of its menus.
''' </summary>
Public Class zhelp
End Class
