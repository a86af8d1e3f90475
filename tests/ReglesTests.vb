''' <summary>
''' The rules the jobs rest on.
''' </summary>
Public Class ReglesTests

    ''' <summary>
    ''' Worked cases: 3725 is 3600 + 120 + 5, giving "1h2mn5s"; 90061 adds one day of 86400; 60
    ''' leaves out the zero seconds; 0 gives "0 Seconde(s)".
    ''' </summary>
    <Theory>
    <InlineData(3725, "1h2mn5s")>
    <InlineData(60, "1mn")>
    <InlineData(90061, "1Jour(s)1h1mn1s")>
    <InlineData(0, "0 Seconde(s)")>
    Sub ConvertirSecondes_ecrit_les_parties_non_nulles(ByVal secondes As Double, ByVal attendu As String)
        Sur(Sub() Assert.Equal(attendu, Forms.Form1.ConvertirSecondes(secondes)))
    End Sub

    <Fact>
    Sub Les_options_audio_valent_1_ou_0_et_toute_autre_valeur_vaut_1()
        Sur(Sub()
                Settings.vocal = "0"
                ' Any value other than "0" counts as on, so "7" gives vitesseaudio 1, and saving
                ' through Form4 rewrites it as "1".
                Settings.vitesseaudio = "7"
                Demarrer()
                Assert.Equal(0, vocal)
                Assert.Equal(1, vitesseaudio)
                Assert.True(Forms.Form1.CheckBox2.Checked)

                Forms.Form1.PréferencesToolStripMenuItem.PerformClick()
                Assert.False(Forms.Form4.CheckBox1.Checked)
                Assert.True(Forms.Form4.CheckBox2.Checked)
                Forms.Form4.Button3.PerformClick()
                Assert.Equal("0", Settings.vocal)
                Assert.Equal("1", Settings.vitesseaudio)
            End Sub)
    End Sub
End Class
