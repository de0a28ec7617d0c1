' Unlocks the program with a fixed key typed into a form and counts every attempt. A matching key
' disables both buttons and starts Timer1, whose ticks count up in txtTime. txtTime's change
' handler writes the user's name to the registry at count 1 and ends the sequence at count 5.
' txtTime and counttries hold their counts as text, so both must contain whole numbers for CInt.
Imports Microsoft.Win32

Public Class kyentr


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Sub saveinfo()
        Dim n1cnt As Integer
        Dim n2cnt As Integer
        Dim ncnt As Integer

        n1cnt = Len(firstnamebox.Text)
        n2cnt = Len(secndnambox.Text)

        ncnt = n1cnt + n2cnt

        Dim usen As String
        Dim nle As String

        usen = CStr(ncnt)
        ' The names are joined with no separator, so "Ann" and "Lee" give "AnnLee".
        nle = firstnamebox.Text.ToString & secndnambox.Text.ToString


        Dim LastChoiceRegKey As RegistryKey

        LastChoiceRegKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Site Creator\\Username", True)

        ' The name is written only when the key is newly created, so an existing key keeps its old
        ' value, and the message below still appears.
        If LastChoiceRegKey Is Nothing Then
            LastChoiceRegKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Site Creator\\Username")
            LastChoiceRegKey.SetValue("useris", nle)
        End If

        LastChoiceRegKey.Close()

        MsgBox("Program unlocked. Congratulations" & vbCr & "Please restart the progam.")

    End Sub
    Private Sub txtTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTime.TextChanged
        Dim down As String
        Dim su As Integer

        down = txtTime.Text
        su = CInt(down)
        
            If su = 1 Then
                saveinfo()


            End If

            If su = 5 Then
                Timer1.Stop()
                ' Resetting the box to zero runs this handler again, and zero matches neither
                ' case.
                txtTime.Text = "0"
                Button2.Enabled = True
            End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim down As String
        Dim sdf As Integer

        down = txtTime.Text
        sdf = CInt(down)

        sdf = sdf + 1

        txtTime.Text = CStr(sdf)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dwncunt As String
        Dim nt As Integer

        dwncunt = counttries.Text
        nt = CInt(dwncunt)


        nt = nt + 1


        counttries.Text = CStr(nt)

        ' The count is checked before the key, so every click counts, and the fifth one logs the
        ' Windows session off at once.
        If nt = 5 Then
            Process.Start("shutdown", "-l -t 00")
        End If

        If TextBox1.Text = "6509*^#0^#@868ey%%29kSn*qEW$7*" Then
            Button1.Enabled = False
            Button2.Enabled = False
            Timer1.Start()
        End If

    End Sub

End Class
