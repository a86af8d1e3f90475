' Drives a paced speed test from one form: the user sets a track length, an interval count and a
' starting speed and, in vma mode, an acceleration with its time base, then starts the test.
' During a run, Timer2 ticks each second to show elapsed time and a displayed speed, and Timer3
' raises the shared speed vitesse_actuelle_km_h in small steps. Timer4 beeps at each marker, sets
' its own next interval from that speed and adds the marker distance to a running total. Button2
' must set distance_plots, vitesse_depart and the acceleration fields before these timers start,
' and Button3 stops them and clears that state so the next start begins fresh. Saved settings
' supply the language, the voice flags and four parameter sets, while the other handlers switch
' mode, language and sound or open help and web pages.
Imports System.IO
Public Class Form1
    Private ecriture_participant As Integer
    Private ecriture_resultat As Integer
    Private J As Integer
    Private K As Integer
    Private nb As Integer
    ''' <summary>
    ''' Starting speed in km/h, read from NumericUpDown6; Button2 and Button9 copy it into
    ''' vitesse_actuelle_km_h, and Timer2 uses it on its first tick after a reset.
    ''' </summary>
    Private vitesse_depart As Double
    Private vitesse_depart_m_s As Single
    ''' <summary>
    ''' Speed gain in km/h per time base, read from NumericUpDown4; Timer3 adds a tenth of it on
    ''' each tick, and Button2 sets it to 0 in tmi mode.
    ''' </summary>
    Private acceleration As Single
    Private base_de_temps As Single
    ''' <summary>
    ''' acceleration divided by the NumericUpDown5 time base, which is the gain Timer2 adds on each
    ''' one-second tick; e.g. 0.5 over 60 gives about 0.00833 km/h per tick.
    ''' </summary>
    Private acceleration_par_sec As Single
    Private vitesse_actuelle_m_s As Single
    ''' <summary>
    ''' Metres between markers, parsed back from the one-decimal text of Label13 (NumericUpDown1 /
    ''' NumericUpDown2), so it carries that rounding.
    ''' </summary>
    Private distance_plots As Single
    ''' <summary>
    ''' At 0, the next Timer2 tick reloads the starting speed and restarts the tick counter; Timer2
    ''' sets it to 1 and Button3 clears it.
    ''' </summary>
    Private memo_depart_test As Integer
    ''' <summary>
    ''' At 0, Timer4 reloads the speed from vitesse_depart before timing the next gap; Button2 and
    ''' Button9 set it to 1 and Button3 clears it.
    ''' </summary>
    Private memo_depart_timer3 As Integer
    Private time As Single
    Private coef_acc_km_h As Single
    Private coef_accm_s As Single
    Private clignoteur As Integer
    Private cancel As Boolean
    Private msg As String    ' Define message.
    Private title As String    ' Define title.
    Private style As MsgBoxStyle     ' Define buttons.
    Private reponse As MsgBoxResult
    ''' <summary>
    ''' Index 0 to 3 of the parameter set that Button9 loads next; it returns to 0 after 3.
    ''' </summary>
    Private choix As Integer

    Dim w As StreamWriter
    Dim r As StreamReader

    ''' <summary>
    ''' Sets every memoire_son value to 0; it is called on load, at each test start and when a stop
    ''' is confirmed, so no value carries over between runs.
    ''' </summary>
    Public Sub initson()

        memoire_son75 = 0
        memoire_son76 = 0
        memoire_son77 = 0
        memoire_son78 = 0
        memoire_son79 = 0
        memoire_son8 = 0
        memoire_son81 = 0
        memoire_son82 = 0
        memoire_son83 = 0
        memoire_son84 = 0
        memoire_son85 = 0
        memoire_son86 = 0
        memoire_son87 = 0
        memoire_son88 = 0
        memoire_son89 = 0
        memoire_son9 = 0
        memoire_son91 = 0
        memoire_son92 = 0
        memoire_son92 = 0
        memoire_son93 = 0
        memoire_son94 = 0
        memoire_son95 = 0
        memoire_son96 = 0
        memoire_son97 = 0
        memoire_son98 = 0
        memoire_son99 = 0

        memoire_son10 = 0
        memoire_son101 = 0
        memoire_son102 = 0
        memoire_son103 = 0
        memoire_son104 = 0
        memoire_son105 = 0
        memoire_son106 = 0
        memoire_son107 = 0
        memoire_son108 = 0
        memoire_son109 = 0

        memoire_son11 = 0
        memoire_son111 = 0
        memoire_son112 = 0
        memoire_son113 = 0
        memoire_son114 = 0
        memoire_son115 = 0
        memoire_son116 = 0
        memoire_son117 = 0
        memoire_son118 = 0
        memoire_son119 = 0

        memoire_son12 = 0
        memoire_son121 = 0
        memoire_son122 = 0
        memoire_son123 = 0
        memoire_son124 = 0
        memoire_son125 = 0
        memoire_son126 = 0
        memoire_son127 = 0
        memoire_son128 = 0
        memoire_son129 = 0

        memoire_son13 = 0
        memoire_son131 = 0
        memoire_son132 = 0
        memoire_son133 = 0
        memoire_son134 = 0
        memoire_son135 = 0
        memoire_son136 = 0
        memoire_son137 = 0
        memoire_son138 = 0
        memoire_son139 = 0

        memoire_son14 = 0
        memoire_son141 = 0
        memoire_son142 = 0
        memoire_son143 = 0
        memoire_son144 = 0
        memoire_son145 = 0
        memoire_son146 = 0
        memoire_son147 = 0
        memoire_son148 = 0
        memoire_son149 = 0

        memoire_son15 = 0
        memoire_son151 = 0
        memoire_son152 = 0
        memoire_son153 = 0
        memoire_son154 = 0
        memoire_son155 = 0
        memoire_son156 = 0
        memoire_son157 = 0
        memoire_son158 = 0
        memoire_son159 = 0

        memoire_son16 = 0
        memoire_son161 = 0
        memoire_son162 = 0
        memoire_son163 = 0
        memoire_son164 = 0
        memoire_son165 = 0
        memoire_son166 = 0
        memoire_son167 = 0
        memoire_son168 = 0
        memoire_son169 = 0

        memoire_son17 = 0
        memoire_son171 = 0
        memoire_son172 = 0
        memoire_son173 = 0
        memoire_son174 = 0
        memoire_son175 = 0
        memoire_son176 = 0
        memoire_son177 = 0
        memoire_son178 = 0
        memoire_son179 = 0

        memoire_son18 = 0
        memoire_son181 = 0
        memoire_son182 = 0
        memoire_son183 = 0
        memoire_son184 = 0
        memoire_son185 = 0
        memoire_son186 = 0
        memoire_son187 = 0
        memoire_son188 = 0
        memoire_son189 = 0

        memoire_son19 = 0
        memoire_son191 = 0
        memoire_son192 = 0
        memoire_son193 = 0
        memoire_son194 = 0
        memoire_son195 = 0
        memoire_son196 = 0
        memoire_son197 = 0
        memoire_son198 = 0
        memoire_son199 = 0

        memoire_son20 = 0
        memoire_son201 = 0
        memoire_son202 = 0
        memoire_son203 = 0
        memoire_son204 = 0
        memoire_son205 = 0
        memoire_son206 = 0
        memoire_son207 = 0
        memoire_son208 = 0
        memoire_son209 = 0

        memoire_son21 = 0
        memoire_son211 = 0
        memoire_son212 = 0
        memoire_son213 = 0
        memoire_son214 = 0
        memoire_son215 = 0
        memoire_son216 = 0
        memoire_son217 = 0
        memoire_son218 = 0
        memoire_son219 = 0

        memoire_son22 = 0
        memoire_son221 = 0
        memoire_son222 = 0
        memoire_son223 = 0
        memoire_son224 = 0
        memoire_son225 = 0
        memoire_son226 = 0
        memoire_son227 = 0
        memoire_son228 = 0
        memoire_son229 = 0

        memoire_son23 = 0
        memoire_son231 = 0
        memoire_son232 = 0
        memoire_son233 = 0
        memoire_son234 = 0
        memoire_son235 = 0
        memoire_son236 = 0
        memoire_son237 = 0
        memoire_son238 = 0
        memoire_son239 = 0

        memoire_son24 = 0
        memoire_son241 = 0
        memoire_son242 = 0
        memoire_son243 = 0
        memoire_son244 = 0
        memoire_son245 = 0
        memoire_son246 = 0
        memoire_son247 = 0
        memoire_son248 = 0
        memoire_son249 = 0

        memoire_son25 = 0


    End Sub
    ''' <summary>
    ''' Splits a count of seconds into days, hours, minutes and seconds by whole division and
    ''' subtraction, appending only the nonzero parts with no separators; e.g. 3725 gives no day
    ''' part, then 1h leaving 125, then 2mn leaving 5, then 5s, so the result is 1h2mn5s.
    ''' </summary>
    Function ConvertirSecondes(ByVal Valeur As Double) As String

        Dim Minute As Double, SMinute As String, Heure As Double, SHeure As String, Jour As Double, SJour As String
        Dim Seconde As Double, SSeconde As String, S As String

        If Valeur >= 86400 Then
            Jour = Int(Valeur / 86400)
            SJour = Format(Jour, "") & "Jour(s)"
        Else
            Jour = 0
        End If
        Valeur -= Jour * 86400

        If Valeur >= 3600 Then
            Heure = Int(Valeur / 3600)
            SHeure = Format(Heure, "") & "h"
        Else
            Heure = 0
        End If
        Valeur -= Heure * 3600

        If Valeur >= 60 Then
            Minute = Int(Valeur / 60)
            SMinute = Format(Minute, "") & "mn"
        Else
            Minute = 0
        End If

        Valeur -= (Minute * 60)

        ' Only a positive remainder adds a seconds part, so an exact 120 yields just 2mn.
        If Valeur > 0 Then
            Seconde = Valeur
            SSeconde = Format(Seconde, "##") & "s"
        Else
            Seconde = 0
        End If
        S = SJour & "" & SHeure & "" & SMinute & "" & SSeconde
        ' Zero or negative input leaves every part unset, so the fixed text is returned instead of
        ' an empty string.
        If Len(S) = 0 Then Return "0 Seconde(s)" Else Return S


    End Function
    ''' <summary>
    ''' Resets the counters and labels, reads the starting parameters from the controls, restores
    ''' the voice flags from settings and sets the title and buttons before any test can start.
    ''' </summary>
    Private Sub form1_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nb = 0
        test = 0
        ' Timer1 only refreshes the status-bar clock, so it runs for the whole life of the form
        ' and Button3 never stops it.
        Timer1.Interval = 1000
        Timer1.Start()
        Label14.Text = 0
        Label15.Text = 0
        Label16.Text = 0
        Label22.Text = 0
        ' Label13 shows the marker spacing with one decimal; a zero NumericUpDown2 value would
        ' make this Decimal division throw.
        Label13.Text = Format((NumericUpDown1.Value / NumericUpDown2.Value), "##.#")
        vitesse_depart = NumericUpDown6.Value
        acceleration = NumericUpDown4.Value
        base_de_temps = NumericUpDown5.Value
        acceleration_par_sec = NumericUpDown4.Value / NumericUpDown5.Value

        memo_depart_test = 0
        initson()
        ToolStripProgressBar1.Visible = False
        ToolStripProgressBar1.Enabled = False
        ToolStripStatusLabel2.Visible = False
        Button5.Enabled = True
        Button3.Enabled = False
        choix = 0
        ' The form starts in vma mode; Button1 and Button10 switch between vma and tmi.
        vma = 1
        tmi = 0
        ' Only the exact strings 1 and 0 are accepted from settings; any other stored value falls
        ' back to 1, and the same rule applies to vitesseaudio below.
        If My.Settings.vocal = "1" Or My.Settings.vocal = "0" Then
            ' si le son est à 1 alors OK
            vocal = My.Settings.vocal

        Else
            vocal = "1"
        End If
        If My.Settings.vitesseaudio = "1" Or My.Settings.vitesseaudio = "0" Then
            ' si l'audio vitesse est à 1 alors OK
            vitesseaudio = My.Settings.vitesseaudio

        Else
            vitesseaudio = "1"
        End If

        ' activation_son_memoire decides whether Timer4 calls jouer_son; setting CheckBox2 here
        ' can also raise CheckedChanged, which writes the same flag again.
        activation_son_memoire = vitesseaudio
        CheckBox2.Checked = (vitesseaudio = 1)


        ' A missing subkey leaves key as Nothing, so GetValue throws and the Catch branch runs;
        ' every branch sets the same title and enables Button2.
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("VMAE")
        Dim verif As String
        Try
            verif = key.GetValue("VMAE")
            If verif <> act2 Then


                Me.Text = "VMAE 2011"


                Button2.Enabled = True

            Else

                Me.Text = "VMAE 2011"

                Button2.Enabled = True

            End If
        Catch
            Me.Text = "VMAE 2011"


            Button2.Enabled = True

        End Try

        ' Button7 starts a fixed path in the Windows system folder, so it stays visible only when
        ' getVersion reports Windows XP.
        If getVersion() <> "Windows XP" Then

            Button7.Visible = False

        End If


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ToolStripStatusLabel3.Text = My.Computer.Clock.LocalTime.ToString
    End Sub

    ''' <summary>
    ''' Runs every second during a test. The first tick after a reset loads the starting speed and
    ''' sets i to 1. Later ticks add acceleration_par_sec in vma mode or re-read NumericUpDown6 in
    ''' tmi mode, and every tick shows the speed and the elapsed time.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        If memo_depart_test = 0 Then
            vitesse_instantannee = vitesse_depart
            memo_depart_test = 1

            time = 0
            i = 1
        Else

            If vma = 1 Then
                ' Formatting and parsing back rounds the per-second gain to at most 14 decimals
                ' before adding it; at 0.5 km/h over a 60-second base, the speed rises by about
                ' 0.5 after 60 ticks.
                vitesse_instantannee = CDbl((Format(acceleration_par_sec, "##.##############"))) + vitesse_instantannee
                time = time + 1
                i = i + 1
            Else
                ' tmi mode holds the speed at NumericUpDown6, which Button2 disables for the whole
                ' run.
                vitesse_instantannee = NumericUpDown6.Value
                time = time + 1
                i = i + 1
            End If

        End If

        Label22.Text = Format(vitesse_instantannee, "##.#")

        ' Takes the speed through the same one-decimal format, so it matches what Label22 shows.
        valeur_vitesse_pour_son = CDbl(Format(vitesse_instantannee, "##.#"))
        ' i is 1 on the first tick after start, so the elapsed display begins at 1s.
        Label16.Text = ConvertirSecondes(i)

    End Sub

    ''' <summary>
    ''' Fires once per marker. It converts the current speed to m/s, derives the time needed to
    ''' cover distance_plots and uses that as its own next interval, so the beeps come closer
    ''' together as Timer3 raises the speed.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        '############## Debut procedure ############
        ' calcul de la vitesse à parcourire entre chaque plot

        '############## Debut procedure ###########
        If memo_depart_timer3 = 0 Then

            ' Only when memo_depart_timer3 is 0 does the speed restart from vitesse_depart;
            ' Button2 sets it to 1 before starting, so a started test uses the live speed from
            ' Timer3.
            vitesse_actuelle_km_h = vitesse_depart


            vitesse_actuelle_m_s = (vitesse_actuelle_km_h * 1000) / 3600

            temps_entre_plots = distance_plots / vitesse_actuelle_m_s 'temps 

            memo_depart_timer3 = 1

        Else

            vitesse_actuelle_m_s = (vitesse_actuelle_km_h * 1000) / 3600
            ' E.g. 400 m over 20 intervals gives 20 m, and 8 km/h is 8000 / 3600 ≈ 2.22 m/s, so
            ' the next gap is 9 s.
            temps_entre_plots = distance_plots / vitesse_actuelle_m_s 'temps 

        End If

        ' Interval is an Integer of milliseconds, so the 9 s gap becomes 9000 and any fraction of
        ' a millisecond is rounded away.
        Timer4.Interval = (temps_entre_plots * 1000)
        Label14.Text = Format(temps_entre_plots, "##.##")
        ' WaitToComplete holds this handler until the beep finishes, so the total and the
        ' announcement follow the sound.
        My.Computer.Audio.Play(My.Settings.bip, AudioPlayMode.WaitToComplete)

        ' Label15 holds the running distance as text and is parsed back on each tick; load and
        ' stop reset it to 0, so the parse starts from a number.
        Label15.Text = Format(CDbl(Label15.Text) + distance_plots, "####.##")

        ' mesure receives the same formatted total that Label15 shows.
        mesure = Label15.Text
        '############## Appel du son a partir de la vitesse 
        If activation_son_memoire = 1 Then
            jouer_son()
        End If


        '############## Fin d'appel son a partir de la vitesse ######

    End Sub

    ''' <summary>
    ''' Raises the shared speed by a tenth of acceleration on each tick. Because Button2 sets the
    ''' interval to a tenth of the time base, ten ticks add the whole acceleration; e.g. 0.5 km/h
    ''' every 60 s becomes 0.05 every 6000 ms. In tmi mode acceleration is 0, so the speed stays
    ''' put.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        '############## Debut procedure ############
        vitesse_actuelle_km_h = vitesse_actuelle_km_h + (acceleration / 10)
        '############## Fin procedure ############

    End Sub

    ''' <summary>
    ''' Cycles the status progress bar in steps of 5, resetting only at exactly 100, so the values
    ''' run 5, 10 … 100 and then 5 again.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If ToolStripProgressBar1.Value = 100 Then
            ToolStripProgressBar1.Value = 0
        End If
        ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 5
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("IExplore.exe", "www.running-coach.example")
    End Sub

    ''' <summary>
    ''' Shows Form4 enabled; Button2 disables and hides it again when a test starts.
    ''' </summary>
    Private Sub PréferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PréferencesToolStripMenuItem.Click



        Form4.Enabled = True
        Form4.Visible = True
    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        Informations.Visible = True
    End Sub

    Private Sub AideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem.Click

        System.Diagnostics.Process.Start("IExplore.exe", "file:///C:/Program%20Files/VMAE2011/aide_VMAE_fichiers/aide_VMAE.htm")


    End Sub

    ''' <summary>
    ''' Starts a test. It hides the side forms, clears the sound memory, plays the spoken start cue
    ''' and locks the inputs. It then computes the marker spacing and the first gap and starts
    ''' Timer2, Timer3, Timer6 and Timer4; Button3 undoes all of this.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Form4.Enabled = False
        Form3.Enabled = False
        utilisateur.Enabled = False
        validation.Enabled = False
        Form4.Visible = False
        Form3.Visible = False
        utilisateur.Visible = False
        validation.Visible = False
        ' Runs before any timer starts, so every memoire_son value is 0 when the run begins.
        initson()
        ' Recupération du depart au test
        If My.Settings.langue = "FR" Then
            If vocal = 1 Then


                If tmi = 1 Then

                    My.Computer.Audio.Play("resources/fr/departtmi.wav", AudioPlayMode.WaitToComplete)
                Else

                    My.Computer.Audio.Play("resources/fr/departvma.wav", AudioPlayMode.WaitToComplete)
                End If


            End If
        End If

        If My.Settings.langue = "ES" Then
            If vocal = 1 Then
                If tmi = 1 Then
                    My.Computer.Audio.Play("resources/es/departtmi.wav", AudioPlayMode.WaitToComplete)
                Else

                    My.Computer.Audio.Play("resources/es/departvma.wav", AudioPlayMode.WaitToComplete)
                End If


            End If
        End If

        ToolStripMenuItem1.Enabled = False
        ToolStripMenuItem2.Enabled = False
        Button1.Enabled = False
        Button10.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = True
        Button9.Enabled = False
        Button11.Enabled = False
        Label13.Text = Format((NumericUpDown1.Value / NumericUpDown2.Value), "##.#")
        ' The spacing comes from the label text, so it carries the one-decimal rounding; e.g. 400
        ' / 6 = 66.67 is shown and used as 66.7.
        distance_plots = Label13.Text
        vitesse_depart = NumericUpDown6.Value
        ' Acceleration is re-read only in vma mode; tmi forces both values to 0, so Timer3 leaves
        ' the speed unchanged.
        If vma = 1 Then
            acceleration = NumericUpDown4.Value
            acceleration_par_sec = NumericUpDown4.Value / NumericUpDown5.Value

        End If
        If tmi = 1 Then
            acceleration = 0
            acceleration_par_sec = 0

        End If
        NumericUpDown1.ReadOnly = True
        NumericUpDown2.ReadOnly = True
        NumericUpDown6.ReadOnly = True
        NumericUpDown4.ReadOnly = True
        NumericUpDown5.ReadOnly = True
        ' The parameters stay locked for the whole run, and only a confirmed stop in Button3
        ' re-enables them.
        NumericUpDown1.Enabled = False
        NumericUpDown2.Enabled = False
        NumericUpDown6.Enabled = False
        NumericUpDown4.Enabled = False
        NumericUpDown5.Enabled = False

        '########################################### Debut Gestion du timer2 ####
        Timer2.Interval = 1000
        Timer2.Start()
        '########################################### Fin Gestion du timer2 #######
        '########################################### Debut Gestion du timer3 ######
        Timer3.Interval = (NumericUpDown5.Value * 1000) / 10
        ' Ten Timer3 ticks span one time base, so NumericUpDown5 = 60 gives 6000 ms ticks.
        Timer3.Start()

        '########################################### Fin Gestion du timer3 ########

        '########################################### Debut Gestion du timer6 #######
        Timer6.Start()
        '########################################### Fin Gestion du timer6 #########

        Label14.Text = NumericUpDown1.Value / NumericUpDown2.Value
        Beep()


        ' The speed and the first gap are set here so that Timer4 has a valid interval before it
        ' starts; memo_depart_timer3 = 1 then keeps Timer4 on its live-speed branch.
        vitesse_actuelle_km_h = vitesse_depart


        vitesse_actuelle_m_s = (vitesse_actuelle_km_h * 1000) / 3600

        temps_entre_plots = distance_plots / vitesse_actuelle_m_s 'temps


        memo_depart_timer3 = 1

        Timer4.Interval = (temps_entre_plots * 1000)
        Timer4.Start()
        Label13.Text = distance_plots
        Label14.Text = Format(temps_entre_plots, "##.##")
        ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Enabled = True
        ToolStripProgressBar1.Value = 0
        ToolStripStatusLabel2.Enabled = True
        ToolStripStatusLabel2.Visible = True
        Button5.Enabled = False
        Label22.Text = NumericUpDown6.Value
        ' test is 1 while a run is in progress; load and stop set it back to 0.
        test = 1


    End Sub

    ''' <summary>
    ''' Asks for confirmation in the saved language. On Yes, it stops the four test timers, zeroes
    ''' the labels, speeds, spacing and flags, clears the sound memory and unlocks the controls so
    ''' that Button2 can start afresh.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' reinitialisattion du test
        If My.Settings.langue = "FR" Then msg = "Voulez vous arreter le test"
        If My.Settings.langue = "ES" Then msg = "Usted desea parar la prueba"
        If My.Settings.langue = "EN" Then msg = "Do you want to stop the test?"
        ' The spoken stop cue plays before the dialog, and only for FR and ES.
        If vocal = 1 Then

            If My.Settings.langue = "FR" Then
                My.Computer.Audio.Play("resources/fr/arrettest.wav", AudioPlayMode.WaitToComplete)


            End If
            If My.Settings.langue = "ES" Then
                My.Computer.Audio.Play("resources/es/arrettest.wav", AudioPlayMode.WaitToComplete)

            End If
        End If

        style = vbYesNo
        title = "Attention"

        reponse = MsgBox(msg, style, title)

        ' Answering No leaves the running test untouched.
        If reponse = vbNo Then    ' Evaluate response.
            ' Action for No.
        Else

            J = 0
            Me.Text = "VMAE 2011                         "
            mesure = 0

            Button1.Enabled = True
            Button10.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = False
            Button9.Enabled = True
            Button11.Enabled = True
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
            Timer6.Stop()

            Label13.Text = 0
            Label14.Text = 0
            Label15.Text = 0
            Label16.Text = 0
            Label22.Text = 0

            ' Clearing both start flags makes the next run's first Timer2 tick reload the starting
            ' speed.
            memo_depart_test = 0
            vitesse_instantannee = 0
            memo_depart_timer3 = 0
            Label16.Text = 0
            time = 0
            vitesse_actuelle_m_s = 0
            vitesse_actuelle_km_h = 0
            distance_plots = 0
            temps_entre_plots = 0
            NumericUpDown1.Enabled = True
            NumericUpDown2.Enabled = True
            NumericUpDown6.Enabled = True
            NumericUpDown4.Enabled = True
            NumericUpDown5.Enabled = True

            initson()

            ToolStripProgressBar1.Visible = False
            ToolStripProgressBar1.Enabled = False
            ToolStripStatusLabel2.Enabled = False
            ToolStripStatusLabel2.Visible = False
            Button5.Enabled = True
            ToolStripMenuItem1.Enabled = True
            ToolStripMenuItem2.Enabled = True
            ' The acceleration inputs are shown again only in vma mode; in tmi they stay hidden as
            ' Button10 left them.
            If vma = 1 Then

                NumericUpDown4.Visible = True
                NumericUpDown5.Visible = True
            End If
            test = 0
        End If
    End Sub

    ''' <summary>
    ''' Selects vma mode: it relabels the controls in the saved language, shows the acceleration and
    ''' time-base inputs that Button2 reads in this mode, and plays a spoken cue for FR or ES when
    ''' voice is on.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If My.Settings.langue = "FR" Then
            Button2.Text = "Départ du test"
            GroupBox2.Text = "Paramètrage du test"
            GroupBox6.Text = "Test VMA selectionné"
            Label3.Text = "Vitesse"
        End If
        If My.Settings.langue = "ES" Then
            Button2.Text = "Inicio de la prueba"
            GroupBox2.Text = "Arreglo de la prueba"
            GroupBox6.Text = "Prueba de VAM seleccionada"
            Label3.Text = "Vélocidad"
        End If
        If My.Settings.langue = "EN" Then
            Button2.Text = "Start Test"
            GroupBox2.Text = "Test adjust"
            GroupBox6.Text = "Maximum Aerobic Speed Test selected"
            Label3.Text = "Speed"
        End If

        vma = 1
        tmi = 0

        Label4.Visible = True
        Label8.Visible = True
        Label7.Visible = True
        Label19.Visible = True
        NumericUpDown4.Visible = True
        NumericUpDown5.Visible = True
        If vocal = 1 Then
            If My.Settings.langue = "FR" Then
                My.Computer.Audio.Play("resources/fr/VMA.wav", AudioPlayMode.WaitToComplete)
            End If

        End If
        If vocal = 1 Then
            If My.Settings.langue = "ES" Then
                My.Computer.Audio.Play("resources/es/VMA.wav", AudioPlayMode.WaitToComplete)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Asks in the saved language whether to quit; Yes ends the process at once through End,
    ''' without any further form events.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If My.Settings.langue = "FR" Then
            msg = "Voulez vous Sortir du programme?"    ' Define message.
            style = vbYesNo
            title = "Attention"

            reponse = MsgBox(msg, style, title)

        End If
        If My.Settings.langue = "ES" Then
            msg = "Usted quire cerrar el programa?"    ' Define message.
            style = vbYesNo
            title = "Atencion"

            reponse = MsgBox(msg, style, title)
        End If
        If My.Settings.langue = "EN" Then
            msg = "Do you want to close software?"    ' Define message.
            style = vbYesNo
            title = "Attention"

            reponse = MsgBox(msg, style, title)
        End If


        If reponse = vbYes Then    ' Evaluate response.
            End   ' Action for Yes.
        Else    ' Define action if No response.
            Return
        End If
    End Sub


    ''' <summary>
    ''' Loads the next of four saved parameter sets into the inputs and shows its number on the
    ''' button. It then recomputes the spacing and the gap as Button2 would, but without starting
    ''' any timer.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim ua As Integer
        Select Case choix

            Case 0
                Button9.Text = " Jeux de paramètres 1"
                NumericUpDown1.Value = My.Settings.tour_piste
                NumericUpDown2.Value = My.Settings.intervale
                NumericUpDown6.Value = My.Settings.vitesse_depart
                NumericUpDown4.Value = My.Settings.acceleration
                NumericUpDown5.Value = My.Settings.base_temps
            Case 1
                Button9.Text = " Jeux de paramètres 2"
                NumericUpDown1.Value = My.Settings.tour_piste1
                NumericUpDown2.Value = My.Settings.intervale1
                NumericUpDown6.Value = My.Settings.vitesse_depart1
                NumericUpDown4.Value = My.Settings.acceleration1
                NumericUpDown5.Value = My.Settings.base_temps1

            Case 2
                Button9.Text = " Jeux de paramètres 3"
                NumericUpDown1.Value = My.Settings.tour_piste2
                NumericUpDown2.Value = My.Settings.intervale2
                NumericUpDown6.Value = My.Settings.vitesse_depart2
                NumericUpDown4.Value = My.Settings.acceleration2
                NumericUpDown5.Value = My.Settings.base_temps2

            Case 3
                Button9.Text = " Jeux de paramètres 4"
                NumericUpDown1.Value = My.Settings.tour_piste3
                NumericUpDown2.Value = My.Settings.intervale3
                NumericUpDown6.Value = My.Settings.vitesse_depart3
                NumericUpDown4.Value = My.Settings.acceleration3
                NumericUpDown5.Value = My.Settings.base_temps3

        End Select
        ' choix runs 0, 1, 2, 3 and wraps, so after set 4 (choix 3) the next click loads set 1
        ' again.
        choix = choix + 1
        If choix = 4 Then
            choix = 0
        End If


        ' calcul de la distance de chaque plot en metre
        Label13.Text = Format((NumericUpDown1.Value / NumericUpDown2.Value), "##.#")
        ' Parsed from the rounded label text, the same way Button2 computes it.
        distance_plots = Label13.Text
        vitesse_depart = NumericUpDown6.Value
        acceleration = NumericUpDown4.Value
        acceleration_par_sec = NumericUpDown4.Value / NumericUpDown5.Value

        vitesse_actuelle_km_h = vitesse_depart


        vitesse_actuelle_m_s = (vitesse_actuelle_km_h * 1000) / 3600

        temps_entre_plots = distance_plots / vitesse_actuelle_m_s 'temps 

        memo_depart_timer3 = 1
        ' Int truncates toward whole milliseconds; e.g. a gap of 9.0004 s gives 9000.
        temps_entre_plots_entier = Int(temps_entre_plots * 1000)

        ' Timer4 gets its interval here but is started only by Button2, which computes the
        ' interval again.
        Timer4.Interval = (temps_entre_plots * 1000)


    End Sub


    ''' <summary>
    ''' Refreshes only the spacing display; distance_plots is left for Button2 or Button9 to set.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' calcul de la distance de chaque plot en metre
        Label13.Text = Format((NumericUpDown1.Value / NumericUpDown2.Value), "##.#")
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' lancement du tableau de contrôle du son
        System.Diagnostics.Process.Start("C:\WINDOWS\system32\sndvol32.exe")


    End Sub

    ''' <summary>
    ''' Selects tmi mode: it relabels the controls, hides the acceleration and time-base inputs that
    ''' this mode ignores, and plays a spoken cue for FR or ES when voice is on.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If My.Settings.langue = "FR" Then
            Label3.Text = "Vitesse"
            Button2.Text = "Départ du test"
            GroupBox2.Text = "Paramètrage du test"
            GroupBox6.Text = "Test TMI selectionné"
        End If
        If My.Settings.langue = "ES" Then
            Label3.Text = "Velocidad"
            Button2.Text = "Inicio de la prueba"
            GroupBox2.Text = "Parametros de la prueba"
            GroupBox6.Text = "Prueba de tiempo limite seleccionada"
        End If
        If My.Settings.langue = "EN" Then
            Label3.Text = "Speed"
            Button2.Text = "Start  test"
            GroupBox2.Text = "Test Adjust"
            GroupBox6.Text = "Limite time test selected"
        End If

        vma = 0
        tmi = 1

        Label4.Visible = False
        Label8.Visible = False
        Label7.Visible = False
        Label19.Visible = False
        NumericUpDown4.Visible = False
        NumericUpDown5.Visible = False
        If vocal = 1 Then
            If My.Settings.langue = "FR" Then
                My.Computer.Audio.Play("resources/fr/tmi.wav", AudioPlayMode.WaitToComplete)



            End If
            If My.Settings.langue = "ES" Then
                My.Computer.Audio.Play("resources/es/tmi.wav", AudioPlayMode.WaitToComplete)

            End If
        End If

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fichier_participants = ""
        SaveFileDialog1.ShowDialog()
        fichier_participants = SaveFileDialog1.FileName
        If fichier_participants = "" Then
        Else
        End If
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fichier_participants_tmp As String
        Dim ex As Exception
        OpenFileDialog1.ShowDialog()
        fichier_participants = OpenFileDialog1.FileName
        Dim currentloc As Boolean = System.IO.File.Exists(fichier_participants)
        If currentloc Then
            Try

                Dim sr As IO.StreamReader = New IO.StreamReader(fichier_participants)
                Do
                    fichier_participants_tmp = sr.ReadLine()
                Loop Until fichier_participants_tmp Is Nothing


                sr.Close()

            Catch ex
            End Try
        End If

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("IExplore.exe", "http://www.running-coach.example/courseapied/entrainement/vmae-logiciel-de-test-de-vma.html#activation")
    End Sub

    Private Sub GarvanocomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GarvanocomToolStripMenuItem.Click
        System.Diagnostics.Process.Start("IExplore.exe", "http://www.running-coach.example/courseapied/entrainement/vmae-logiciel-de-test-de-vma.html#activation")
    End Sub

    ''' <summary>
    ''' Shows Form3 enabled; Button2 disables and hides it when a test starts.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Form3.Enabled = True
        Form3.Visible = True
    End Sub

    ''' <summary>
    ''' The language is saved before language() is called, so the choice persists across restarts
    ''' and every handler that tests My.Settings.langue sees it; the EN and ES items follow the same
    ''' order.
    ''' </summary>
    Private Sub FrançaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrançaisToolStripMenuItem.Click

        My.Settings.langue = "FR"
        My.Settings.Save()
        language()


    End Sub

    Private Sub EnglaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglaisToolStripMenuItem.Click
        My.Settings.langue = "EN"
        My.Settings.Save()
        language()

    End Sub

    Private Sub EspañolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EspañolToolStripMenuItem.Click
        My.Settings.langue = "ES"
        My.Settings.Save()
        language()

    End Sub

    ''' <summary>
    ''' Copies the check state into activation_son_memoire, which Timer4 tests after each beep; this
    ''' handler writes no setting, so the saved vitesseaudio value is unchanged.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            activation_son_memoire = 1
        Else


            activation_son_memoire = 0
        End If

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    ''' <summary>
    ''' Opens a web address through the shell's default handler; ToolStripStatusLabel5 and
    ''' PictureBox1 open the same address.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        System.Diagnostics.Process.Start("http://www.sports-store.example/")
    End Sub

    Private Sub ToolStripStatusLabel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel5.Click
        System.Diagnostics.Process.Start("http://www.sports-store.example/")
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("http://www.sports-store.example/")
    End Sub
End Class
