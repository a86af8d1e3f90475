Public Class Form3

    ''' <summary>
    ''' Stores the typed key where form1_load reads it: HKCU\VMAE, value VMAE.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        key = Registry.CurrentUser.CreateSubKey("VMAE")
        key.SetValue("VMAE", TextBox1.Text)
        key.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Removes the stored key; nothing happens when none is stored.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        key = Registry.CurrentUser.CreateSubKey("VMAE")
        key.DeleteValue("VMAE", False)
        key.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        utilisateur.Enabled = True
        utilisateur.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Visible = False
    End Sub
End Class
