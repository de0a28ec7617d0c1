Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Creates the temp folder that every dialog writes its logs to, lets a click select any
    ''' element of the canvas and brings each element up when it is shown, then shows the HTML
    ''' Objects palette over the canvas.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Directory.CreateDirectory(Application.StartupPath & "\temp")
        For Each slot As Control In Controls
            If slot IsNot MenuStrip1 Then
                AddHandler slot.Click, AddressOf Slot_Click
                AddHandler slot.VisibleChanged, AddressOf Slot_VisibleChanged
            End If
        Next
        HTMLObjectsMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Makes the clicked element the selected one, which the dialogs act on: its name, Left and
    ''' Top go to CurrntCntrl, xposBox and yposBox.
    ''' </summary>
    Private Sub Slot_Click(ByVal sender As Object, ByVal e As EventArgs)
        CurrntCntrl.Text = sender.Name
        xposBox.Text = sender.Left
        yposBox.Text = sender.Top
    End Sub

    ''' <summary>
    ''' Every element is shown at the same spot, so the one shown last comes up over the others.
    ''' </summary>
    Private Sub Slot_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
        If sender.Visible Then sender.BringToFront()
    End Sub

    Private Sub HTMLObjectsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTMLObjectsMenuItem.Click
        tools.myCaller = Me
        tools.Show(Me)
    End Sub

    ''' <summary>
    ''' Opens the text editor on the selected element, so that its Save and Exit writes back into it.
    ''' </summary>
    Private Sub EditTextMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditTextMenuItem.Click
        Dim etxt As New EdtTxt
        etxt.Show()
        etxt.ActvCntrolBox.Text = CurrntCntrl.Text
    End Sub

    Private Sub ButtonAttributesMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAttributesMenuItem.Click
        Dim attributes As New bttnattrbs With {.myCaller = Me}
        attributes.currntcntrol.Text = CurrntCntrl.Text
        attributes.Show()
    End Sub

    Private Sub XYAdjustMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XYAdjustMenuItem.Click
        Dim adjust As New finadjst With {.myCaller = Me}
        adjust.Show()
    End Sub

    Private Sub ResizeMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResizeMenuItem.Click
        Dim resize As New reesizer With {.myCaller = Me}
        resize.Show()
    End Sub

    Private Sub AddSoundMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSoundMenuItem.Click
        Dim sound As New sondplyer With {.myCaller = Me}
        sound.Show()
    End Sub

    Private Sub MetaTagMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetaTagMenuItem.Click
        Dim tags As New GenTag
        tags.Show()
    End Sub

    Private Sub UploadMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadMenuItem.Click
        Dim upload As New Uploder With {.myCaller = Me}
        upload.Show()
    End Sub

    Private Sub KeyEntryMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyEntryMenuItem.Click
        Dim key As New kyentr
        key.Show()
    End Sub
End Class
