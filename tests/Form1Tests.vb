''' <summary>
''' The main window's jobs, through Form1's own handlers as the program joins them.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub Le_demarrage_applique_la_langue_enregistree_et_calcule_l_ecart()
        Sur(Sub()
                ' Spanish is stored before start, so the main form's texts come up in Spanish.
                Settings.langue = "ES"
                Demarrer()
                Assert.Equal("Empezar la prueba", Forms.Form1.Button2.Text)
                ' Label13 shows the first set's tour_piste divided by intervale, formatted "##.#",
                ' as the parameter-set test checks; the stored defaults give 20.
                Assert.Equal("20", Forms.Form1.Label13.Text)
                Assert.False(Forms.Form1.Button7.Visible)
                ' One Timer1 tick writes the current time into the status bar; the check allows
                ' five seconds of lag.
                Tic(Forms.Form1.Timer1)
                Assert.InRange(CDate(Forms.Form1.ToolStripStatusLabel3.Text), Now.AddSeconds(-5), Now)

                Forms.Form1.NumericUpDown1.Value = 300
                Forms.Form1.NumericUpDown2.Value = 12
                ' Button11 recomputes Label13: 300 divided by 12 gives 25.
                Forms.Form1.Button11.PerformClick()
                Assert.Equal("25", Forms.Form1.Label13.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Le_test_VMA_accelere_a_chaque_base_de_temps_et_ajoute_un_ecart_a_chaque_bip()
        Sur(Sub()
                Settings.langue = "FR"
                Demarrer()
                Dim f = Forms.Form1
                ' Button1 selects the VMA test, which shows the acceleration box.
                f.Button1.PerformClick()
                Assert.Equal("Test VMA selectionné", f.GroupBox6.Text)
                Assert.True(f.NumericUpDown4.Visible)
                ' Starting disables Button2 and sets Timer4 to 9000 ms and Timer3 to 6000 ms for
                ' the default first set.
                f.Button2.PerformClick()
                Assert.False(f.Button2.Enabled)
                Assert.Equal(9000, f.Timer4.Interval)
                Assert.Equal(6000, f.Timer3.Interval)

                ' Timer2 counts seconds: 61 ticks make Label16 read "1mn1s" and Label22 read 8.5
                ' in the current culture's format.
                Tic(f.Timer2, 61)
                Assert.Equal(Format(8.5, "##.#"), f.Label22.Text)
                Assert.Equal("1mn1s", f.Label16.Text)
                ' Each Timer4 tick adds 20 to Label15, so two ticks give "40", while Label14 still
                ' shows the starting speed 9.
                Tic(f.Timer4, 2)
                Assert.Equal("40", f.Label15.Text)
                Assert.Equal("9", f.Label14.Text)
                ' After ten Timer3 ticks the next Timer4 tick brings Label15 to 60 and Label14 to
                ' 8.47, formatted "##.##" so the decimal separator follows the culture.
                Tic(f.Timer3, 10)
                Tic(f.Timer4)
                Assert.Equal("60", f.Label15.Text)
                Assert.Equal(Format(8.47, "##.##"), f.Label14.Text)
                ' Three Timer6 ticks bring the progress bar to 15.
                Tic(f.Timer6, 3)
                Assert.Equal(15, f.ToolStripProgressBar1.Value)
            End Sub)
    End Sub

    <Fact>
    Sub Le_test_TMI_garde_la_vitesse_de_depart()
        Sur(Sub()
                Settings.langue = "FR"
                Demarrer()
                Dim f = Forms.Form1
                ' Button10 selects the TMI test and hides both the acceleration and base-time
                ' boxes.
                f.Button10.PerformClick()
                Assert.Equal("Test TMI selectionné", f.GroupBox6.Text)
                Assert.False(f.NumericUpDown4.Visible)
                Assert.False(f.NumericUpDown5.Visible)
                f.Button2.PerformClick()
                Tic(f.Timer2, 61)
                ' After the same 61 seconds as the VMA test, Label22 reads "8" instead of 8.5.
                Assert.Equal("8", f.Label22.Text)
                Tic(f.Timer3, 10)
                ' After the same ten Timer3 ticks Label14 keeps the starting speed 9, unlike in
                ' the VMA test.
                Tic(f.Timer4)
                Assert.Equal("9", f.Label14.Text)
            End Sub)
    End Sub

    <Fact>
    Sub L_arret_demande_confirmation_puis_remet_tout_a_zero()
        Sur(Sub()
                Settings.langue = "FR"
                Settings.vocal = "0"
                Demarrer()
                Dim f = Forms.Form1
                f.Button2.PerformClick()
                Tic(f.Timer2, 3)
                Tic(f.Timer4)

                ' With No the run goes on: Timer2 keeps running and Label15 keeps the 20 from one
                ' beep.
                Assert.Equal("Attention", Repondre(f.Button3, DialogResult.No))
                Assert.Equal("Voulez vous arreter le test", Question)
                Assert.True(f.Timer2.Enabled)
                Assert.Equal("20", f.Label15.Text)

                ' Yes stops Timer2 and Timer4, zeroes the counters, re-enables Button2 and the
                ' inputs, and sets the shared test value to 0.
                Assert.Equal("Attention", Repondre(f.Button3, DialogResult.Yes))
                Assert.False(f.Timer2.Enabled)
                Assert.False(f.Timer4.Enabled)
                Assert.Equal("0", f.Label15.Text)
                Assert.Equal("0", f.Label16.Text)
                Assert.True(f.Button2.Enabled)
                Assert.True(f.NumericUpDown1.Enabled)
                Assert.Equal(0, test)

                ' Changing langue after start still changes the question, so its text is taken
                ' from Settings at click time.
                Settings.langue = "EN"
                f.Button2.PerformClick()
                Repondre(f.Button3, DialogResult.No)
                Assert.Equal("Do you want to stop the test?", Question)
            End Sub)
    End Sub

    <Fact>
    Sub Quitter_demande_confirmation()
        Sur(Sub()
                Settings.langue = "EN"
                Demarrer()
                ' No on the quit box leaves the main window open.
                Assert.Equal("Attention", Repondre(Forms.Form1.Button5, DialogResult.No))
                Assert.True(Forms.Form1.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub Les_jeux_de_parametres_se_suivent_de_1_a_4()
        Sur(Sub()
                Demarrer()
                Dim f = Forms.Form1
                Dim jeux = {New Decimal() {Settings.tour_piste, Settings.intervale, Settings.vitesse_depart, Settings.acceleration, Settings.base_temps},
                            New Decimal() {Settings.tour_piste1, Settings.intervale1, Settings.vitesse_depart1, Settings.acceleration1, Settings.base_temps1},
                            New Decimal() {Settings.tour_piste2, Settings.intervale2, Settings.vitesse_depart2, Settings.acceleration2, Settings.base_temps2},
                            New Decimal() {Settings.tour_piste3, Settings.intervale3, Settings.vitesse_depart3, Settings.acceleration3, Settings.base_temps3}}
                ' Four clicks cycle through sets 1 to 4 and a fifth wraps back to set 1; each
                ' click also updates Label13 as tour_piste over intervale.
                For Each n In {0, 1, 2, 3, 0}
                    f.Button9.PerformClick()
                    Assert.Equal(" Jeux de paramètres " & (n + 1), f.Button9.Text)
                    Assert.Equal(jeux(n), New Decimal() {f.NumericUpDown1.Value, f.NumericUpDown2.Value, f.NumericUpDown6.Value, f.NumericUpDown4.Value, f.NumericUpDown5.Value})
                    Assert.Equal(Format(jeux(n)(0) / jeux(n)(1), "##.#"), f.Label13.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub La_langue_choisie_est_enregistree_et_recrit_les_fenetres()
        Sur(Sub()
                ' Reload drops settings left in memory by earlier tests, since Sur renews the
                ' forms but not the settings.
                Settings.Reload()
                Settings.langue = "EN"
                Demarrer()
                ' The French menu rewrites the texts of the other windows too, not only Form1's.
                Forms.Form1.FrançaisToolStripMenuItem.PerformClick()
                Assert.Equal("Départ du test", Forms.Form1.Button2.Text)
                Assert.Equal("Valider", Forms.Form3.Button1.Text)
                Assert.Equal("Jeu de paramètres 1", Forms.Form4.GroupBox1.Text)
                Assert.Equal("(3) Copier les informations dans le presse papier", Forms.utilisateur.Button6.Text)

                Forms.Form1.EspañolToolStripMenuItem.PerformClick()
                Assert.Equal("Empezar la prueba", Forms.Form1.Button2.Text)
                Assert.Equal("Validar", Forms.Form3.Button1.Text)
                Assert.Equal("Juego de parámetros 1", Forms.Form4.GroupBox1.Text)
                Assert.Equal("(3) Copiar las informaciones en prensa papel", Forms.utilisateur.Button6.Text)
                ' Reload proves the choice was saved, and bip kept its relative default path.
                Settings.Reload()
                Assert.Equal("ES", Settings.langue)
                Assert.Equal("resources/bip.wav", Settings.bip)
            End Sub)
    End Sub

    <Fact>
    Sub Chaque_vitesse_est_annoncee_une_fois_et_la_case_1_ne_garde_que_les_demis()
        Sur(Sub()
                Settings.langue = "FR"
                ' vitesseaudio "1" turns speed announcements on, which CheckBox2 reflects.
                Settings.vitesseaudio = "1"
                Demarrer()
                Dim f = Forms.Form1
                ' Starting speed 10; with CheckBox1 checked, the first beep sets memoire_son10 to
                ' 1.
                f.NumericUpDown6.Value = 10
                f.CheckBox1.Checked = True
                f.Button2.PerformClick()
                Tic(f.Timer2)
                Tic(f.Timer4)
                Assert.Equal(1, memoire_son10)

                ' Twelve seconds later memoire_son101 stays 0 while CheckBox1 is checked, and the
                ' next beep after clearing it sets the flag.
                Tic(f.Timer2, 12)
                Tic(f.Timer4)
                Assert.Equal(0, memoire_son101)
                f.CheckBox1.Checked = False
                Tic(f.Timer4)
                Assert.Equal(1, memoire_son101)

                ' After 48 more seconds with CheckBox1 checked again, the next beep sets
                ' memoire_son105.
                Tic(f.Timer2, 48)
                f.CheckBox1.Checked = True
                Tic(f.Timer4)
                Assert.Equal(1, memoire_son105)

                ' Clearing CheckBox2 stops the announcements, so memoire_son106 stays 0.
                f.CheckBox2.Checked = False
                Tic(f.Timer2, 12)
                Tic(f.Timer4)
                Assert.Equal(0, memoire_son106)
            End Sub)
    End Sub

    <Fact>
    Sub L_aide_et_le_lien_Stridelab_ouvrent_le_navigateur()
        Sur(Sub()
                ' The temporary file named by VMAE_BROWSER_LOG collects the addresses the program
                ' opens.
                Dim journal = IO.Path.GetTempFileName()
                Environment.SetEnvironmentVariable("VMAE_BROWSER_LOG", journal)
                Demarrer()
                Forms.Form1.GarvanocomToolStripMenuItem.PerformClick()
                Forms.Form1.AideToolStripMenuItem.PerformClick()
                Dim attente = Now.AddSeconds(10)
                ' Waits up to ten seconds for both lines, since they may be written after the
                ' clicks return.
                Do While IO.File.ReadAllLines(journal).Length < 2 And Now < attente
                    Threading.Thread.Sleep(100)
                Loop
                Dim adresses = IO.File.ReadAllLines(journal)
                Assert.Contains("http://www.running-coach.example/courseapied/entrainement/vmae-logiciel-de-test-de-vma.html#activation", adresses)
                Assert.Contains("file:///C:/Program%20Files/VMAE2011/aide_VMAE_fichiers/aide_VMAE.htm", adresses)
            End Sub)
    End Sub
End Class
