''' <summary>
''' The preferences, activation, registration and information windows, opened from the main window.
''' </summary>
Public Class FenetresTests

    <Fact>
    Sub Les_preferences_appliquees_servent_au_programme_et_aux_demarrages_suivants()
        Sur(Sub()
                ' The language from before is kept, to check below that saving preferences does
                ' not wipe it.
                Dim langue = Settings.langue
                Demarrer()
                ' The menu item shows Form4's default instance, whose Load copies the second set
                ' into NumericUpDown6 to 10.
                Forms.Form1.PréferencesToolStripMenuItem.PerformClick()
                Dim p = Forms.Form4
                Assert.True(p.Visible)
                Assert.Equal(Settings.tour_piste1, p.NumericUpDown6.Value)
                ' New values for the suffix-1 settings, in the order tour_piste1, intervale1,
                ' vitesse_depart1, acceleration1, base_temps1.
                p.NumericUpDown6.Value = 200
                p.NumericUpDown7.Value = 10
                p.NumericUpDown8.Value = 9
                p.NumericUpDown9.Value = 1
                p.NumericUpDown10.Value = 30
                p.CheckBox2.Checked = False
                ' Button3 saves and passes the cleared speed-audio switch on, so vitesseaudio then
                ' reads 0.
                p.Button3.PerformClick()
                p.Button2.PerformClick()
                Assert.False(p.Visible)
                Assert.Equal(0, vitesseaudio)
                Assert.Equal(0, activation_son_memoire)

                ' From the start state the first Button9 click shows set 1 and the second shows
                ' set 2, which holds the values just saved.
                Forms.Form1.Button9.PerformClick()
                Forms.Form1.Button9.PerformClick()
                ' Form1 shows the starting speed in NumericUpDown6, hence the order 1, 2, 6, 4, 5.
                Assert.Equal(New Decimal() {200, 10, 9, 1, 30}, New Decimal() {Forms.Form1.NumericUpDown1.Value, Forms.Form1.NumericUpDown2.Value, Forms.Form1.NumericUpDown6.Value, Forms.Form1.NumericUpDown4.Value, Forms.Form1.NumericUpDown5.Value})
                ' Reload rereads the stored values, so these checks prove Save wrote the new set
                ' and left langue intact.
                Settings.Reload()
                Assert.Equal(200D, Settings.tour_piste1)
                Assert.Equal("0", Settings.vitesseaudio)
                Assert.Equal(langue, Settings.langue)
            End Sub)
    End Sub

    <Fact>
    Sub La_clef_validee_est_rangee_ou_Form1_la_lit_et_RAZ_l_enleve()
        Sur(Sub()
                Demarrer()
                Forms.Form1.ToolStripMenuItem3.PerformClick()
                Dim a = Forms.Form3
                Assert.True(a.Visible)
                a.TextBox1.Text = "CLE-2012"
                a.Button1.PerformClick()
                Assert.Equal("CLE-2012", Registry.CurrentUser.OpenSubKey("VMAE").GetValue("VMAE"))
                ' Button5 only empties the text box; the stored value stays until Button4.
                a.Button5.PerformClick()
                Assert.Equal("", a.TextBox1.Text)
                a.Button4.PerformClick()
                ' After Button4 the value is gone, so GetValue returns Nothing.
                Assert.Null(Registry.CurrentUser.OpenSubKey("VMAE").GetValue("VMAE"))
                a.Button3.PerformClick()
                Assert.True(Forms.utilisateur.Visible)
                a.Button2.PerformClick()
                Assert.False(a.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub Les_coordonnees_sont_validees_copiees_sauvegardees_et_reprises()
        Sur(Sub()
                ' French captions give the exact line texts compared below.
                Settings.langue = "FR"
                Demarrer()
                Forms.Form1.ToolStripMenuItem3.PerformClick()
                Forms.Form3.Button3.PerformClick()
                Dim u = Forms.utilisateur
                Dim champs = {u.TextBox1, u.TextBox2, u.TextBox3, u.TextBox4, u.TextBox5, u.TextBox6, u.TextBox7, u.TextBox8, u.TextBox9}
                For n = 0 To 8
                    ' Each field gets "a" plus its index, so each line shows which box it came
                    ' from; "a3" after "Pays" shows that Label14 comes fourth.
                    champs(n).Text = "a" & n
                Next
                u.Button3.PerformClick()
                Assert.Equal("Nom : a0" & vbCrLf & "Prénom : a1" & vbCrLf & "Adresse : a2" & vbCrLf & "Pays : a3" & vbCrLf & "Sport(s) : a4" & vbCrLf &
                             "Club : a5" & vbCrLf & "Diplôme Fédéral ou universitaire (précisez le ou lesquels) : a6" & vbCrLf &
                             "Vous êtes  pratiquant  ou Entraîneur? : a7" & vbCrLf & "Adresse Email : a8", u.TextBox10.Text)
                u.TextBox1.Text = "Dupont"
                u.Button3.PerformClick()
                u.Button6.PerformClick()
                ' StartsWith, since the clipboard holds all nine lines.
                Assert.StartsWith("Nom : Dupont" & vbCrLf, Clipboard.GetText())
                u.Button5.PerformClick()
                Assert.Equal("", u.TextBox10.Text)

                u.Button2.PerformClick()
                ' Dropping the default instance makes the next show create a new form whose Load
                ' reads the saved details.
                Forms.utilisateur = Nothing
                Forms.Form3.Button3.PerformClick()
                Assert.Equal("Dupont", Forms.utilisateur.TextBox1.Text)
                Assert.Equal("a8", Forms.utilisateur.TextBox9.Text)
                Forms.utilisateur.Button4.PerformClick()
                Assert.Equal("", Forms.utilisateur.TextBox1.Text)
                ' Reload proves that Button4's save emptied the stored name too.
                Settings.Reload()
                Assert.Equal("", Settings.nom)
                Forms.utilisateur.Button1.PerformClick()
                Assert.False(Forms.utilisateur.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub La_fenetre_d_information_montre_la_version()
        Sur(Sub()
                Demarrer()
                Forms.Form1.VersionToolStripMenuItem.PerformClick()
                Assert.True(Forms.Informations.Visible)
                ' ProductName, a space, then the assembly version.
                Assert.Equal("VMAE2012 " & GetType(Form1).Assembly.GetName().Version.ToString, Forms.Informations.Label1.Text)
                Forms.Informations.Button1.PerformClick()
                Assert.False(Forms.Informations.Visible)
            End Sub)
    End Sub
End Class
