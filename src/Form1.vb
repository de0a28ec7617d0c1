Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Creates the temp folder that every dialog writes its logs to, then shows the HTML Objects
    ''' palette over the canvas.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Directory.Exists(Application.StartupPath & "\temp") Then Directory.CreateDirectory(Application.StartupPath & "\temp")
        tools.myCaller = Me
        tools.Show(Me)
    End Sub
End Class
