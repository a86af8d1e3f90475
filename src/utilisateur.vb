''' <summary>
''' Collects nine contact details, keeps them in My.Settings, and builds a labelled text from them
''' that can be copied to the clipboard. Load fills the fields from the saved values. Button2 saves
''' them, and Button4 empties the fields and then saves through Button2, so the stored copy is
''' emptied too. Button3 writes the summary into TextBox10, Button6 copies it and Button5 clears it.
''' </summary>
Public Class utilisateur

    ''' <summary>
    ''' Shows the details saved by Button2 in an earlier run.
    ''' </summary>
    Private Sub utilisateur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs once per form instance; the tests set the default instance to Nothing to make
        ' it read the settings again.
        TextBox1.Text = My.Settings.nom
        TextBox2.Text = My.Settings.prenom
        TextBox3.Text = My.Settings.adresse
        TextBox4.Text = My.Settings.pays
        TextBox5.Text = My.Settings.sport
        TextBox6.Text = My.Settings.club
        TextBox7.Text = My.Settings.diplome
        TextBox8.Text = My.Settings.pratiquant
        TextBox9.Text = My.Settings.email
    End Sub

    ''' <summary>
    ''' One line for each detail, after its label's caption, in the text to send.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Captions are read from the labels at click time, so the text follows the current
        ' language; the label order is 4, 5, 6, 14, 7, 11, 9, 8, 10, so in French the fourth line
        ' is "Pays : " followed by TextBox4.
        TextBox10.Text = Label4.Text & " : " & TextBox1.Text & vbCrLf &
            Label5.Text & " : " & TextBox2.Text & vbCrLf &
            Label6.Text & " : " & TextBox3.Text & vbCrLf &
            Label14.Text & " : " & TextBox4.Text & vbCrLf &
            Label7.Text & " : " & TextBox5.Text & vbCrLf &
            Label11.Text & " : " & TextBox6.Text & vbCrLf &
            Label9.Text & " : " & TextBox7.Text & vbCrLf &
            Label8.Text & " : " & TextBox8.Text & vbCrLf &
            Label10.Text & " : " & TextBox9.Text
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Copy takes only the selected text, so selecting all first puts the whole summary on the
        ' clipboard.
        TextBox10.SelectAll()
        TextBox10.Copy()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox10.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.nom = TextBox1.Text
        My.Settings.prenom = TextBox2.Text
        My.Settings.adresse = TextBox3.Text
        My.Settings.pays = TextBox4.Text
        My.Settings.sport = TextBox5.Text
        My.Settings.club = TextBox6.Text
        My.Settings.diplome = TextBox7.Text
        My.Settings.pratiquant = TextBox8.Text
        My.Settings.email = TextBox9.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Empties the fields and the saved copy.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        ' Saving the emptied fields through Button2 is what clears the stored copy; a Reload
        ' afterwards gives empty strings.
        Button2.PerformClick()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Visible = False
    End Sub
End Class
