''' <summary>
''' Edits four parameter sets of five numbers each, two audio switches and the beep file, all kept
''' in My.Settings. Load copies the stored values into the twenty spin boxes, the check boxes and
''' the bip field. Button1 picks a new beep and Button4 plays it. Button3 writes everything back,
''' saves, and hands the audio switches to the shared variables and to the main window. Button2 only
''' hides the window, so the same instance and any unsaved edits remain, and Load does not run again
''' on the next show.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Beep sound path; a file picked with Button1 reaches My.Settings only when Button3 saves.
    ''' </summary>
    Private bip As String

    ''' <summary>
    ''' Shows the four saved parameter sets, the two audio options and the beep.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting a Value outside a spin box's Minimum and Maximum throws, so each stored value
        ' must fit its box's range.
        NumericUpDown1.Value = My.Settings.tour_piste
        NumericUpDown2.Value = My.Settings.intervale
        NumericUpDown3.Value = My.Settings.vitesse_depart
        NumericUpDown4.Value = My.Settings.acceleration
        NumericUpDown5.Value = My.Settings.base_temps

        ' The suffix-1 settings are the second set; the tests show Form1's Button9 going from the
        ' unsuffixed set through suffixes 1, 2 and 3.
        NumericUpDown6.Value = My.Settings.tour_piste1
        NumericUpDown7.Value = My.Settings.intervale1
        NumericUpDown8.Value = My.Settings.vitesse_depart1
        NumericUpDown9.Value = My.Settings.acceleration1
        NumericUpDown10.Value = My.Settings.base_temps1

        NumericUpDown11.Value = My.Settings.tour_piste2
        NumericUpDown12.Value = My.Settings.intervale2
        NumericUpDown13.Value = My.Settings.vitesse_depart2
        NumericUpDown14.Value = My.Settings.acceleration2
        NumericUpDown15.Value = My.Settings.base_temps2

        NumericUpDown16.Value = My.Settings.tour_piste3
        NumericUpDown17.Value = My.Settings.intervale3
        NumericUpDown18.Value = My.Settings.vitesse_depart3
        NumericUpDown19.Value = My.Settings.acceleration3
        NumericUpDown20.Value = My.Settings.base_temps3

        ' form1_load takes "0" as off; any other value is on.
        CheckBox1.Checked = My.Settings.vocal <> "0"
        CheckBox2.Checked = My.Settings.vitesseaudio <> "0"
        bip = My.Settings.bip
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cancelling the dialog keeps the previous path.
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            bip = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' WaitToComplete blocks the window until the sound ends; the default path is relative, so
        ' it resolves against the working directory.
        My.Computer.Audio.Play(bip, AudioPlayMode.WaitToComplete)
    End Sub

    ''' <summary>
    ''' Saves everything to My.Settings and hands the audio options to the running program.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Settings.tour_piste = NumericUpDown1.Value
        My.Settings.intervale = NumericUpDown2.Value
        My.Settings.vitesse_depart = NumericUpDown3.Value
        My.Settings.acceleration = NumericUpDown4.Value
        My.Settings.base_temps = NumericUpDown5.Value

        My.Settings.tour_piste1 = NumericUpDown6.Value
        My.Settings.intervale1 = NumericUpDown7.Value
        My.Settings.vitesse_depart1 = NumericUpDown8.Value
        My.Settings.acceleration1 = NumericUpDown9.Value
        My.Settings.base_temps1 = NumericUpDown10.Value

        My.Settings.tour_piste2 = NumericUpDown11.Value
        My.Settings.intervale2 = NumericUpDown12.Value
        My.Settings.vitesse_depart2 = NumericUpDown13.Value
        My.Settings.acceleration2 = NumericUpDown14.Value
        My.Settings.base_temps2 = NumericUpDown15.Value

        My.Settings.tour_piste3 = NumericUpDown16.Value
        My.Settings.intervale3 = NumericUpDown17.Value
        My.Settings.vitesse_depart3 = NumericUpDown18.Value
        My.Settings.acceleration3 = NumericUpDown19.Value
        My.Settings.base_temps3 = NumericUpDown20.Value

        ' Only "1" or "0" is written back, so a stored "7", shown as checked, is saved as "1".
        My.Settings.vocal = IIf(CheckBox1.Checked, "1", "0")
        My.Settings.vitesseaudio = IIf(CheckBox2.Checked, "1", "0")
        My.Settings.bip = bip
        ' Save raises SettingsSaving, whose MySettings handler marks every value as set before
        ' writing.
        My.Settings.Save()

        ' The saved strings go into the shared vocal and vitesseaudio variables; the tests read
        ' vitesseaudio back as the number 0 after CheckBox2 is cleared.
        vocal = My.Settings.vocal
        vitesseaudio = My.Settings.vitesseaudio
        ' Form1 is its default instance here, so the open main window's CheckBox2 follows the new
        ' speed-audio switch; no control is updated for vocal.
        Form1.CheckBox2.Checked = (vitesseaudio = 1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Visible = False
    End Sub
End Class
