''' <summary>
''' Plays a recorded voice announcement, at most once per speed, whenever a shared speed value lands
''' exactly on one of the 151 tenths from 10 to 25 km/h. A caller stores the speed in
''' valeur_vitesse_pour_son and then calls jouer_son, which takes no parameters and returns nothing.
''' jouer_son reads My.Settings.langue to choose between files under resources/fr and resources/es,
''' and reads Form1.CheckBox1 to mute every tenth that is not a whole or half step. Each speed owns
''' one Integer flag that both languages share, and jouer_son raises it from 0 to 1 when that
''' speed's file starts, so a speed stays silent afterwards unless other code lowers its flag.
''' </summary>
Module vitesses
    Friend activation_son As String
    Friend activation_son_memoire As Integer
    ''' <summary>
    ''' The speed jouer_son compares against, in km/h. It is read once per block, so it should not
    ''' change while a call is running.
    ''' </summary>
    Friend valeur_vitesse_pour_son As Double
    ''' <summary>
    ''' Each memoire_son flag is named after its speed with the decimal point dropped: 12.3 becomes
    ''' memoire_son123 and 12 becomes memoire_son12. A value of 0 means not yet announced and 1
    ''' means already played. jouer_son only ever sets flags to 1; nothing here puts them back to 0.
    ''' </summary>
    Friend memoire_son75 As Integer
    ''' <summary>
    ''' Like every flag here, this Integer starts at 0 when the module's fields are first
    ''' initialized, so every speed begins as not yet announced.
    ''' </summary>
    Friend memoire_son76 As Integer
    ''' <summary>
    ''' The flags are Friend module fields, so any code in the same assembly can set one back to 0
    ''' and let that speed be announced again on its next exact match.
    ''' </summary>
    Friend memoire_son77 As Integer
    Friend memoire_son78 As Integer
    Friend memoire_son79 As Integer
    ''' <summary>
    ''' memoire_son8 stands for 8.0. A whole speed drops its decimal, which is why this name sits
    ''' between memoire_son79 and memoire_son81.
    ''' </summary>
    Friend memoire_son8 As Integer
    Friend memoire_son81 As Integer
    Friend memoire_son82 As Integer
    Friend memoire_son83 As Integer
    Friend memoire_son84 As Integer
    Friend memoire_son85 As Integer
    Friend memoire_son86 As Integer
    Friend memoire_son87 As Integer
    Friend memoire_son88 As Integer
    Friend memoire_son89 As Integer
    Friend memoire_son9 As Integer
    Friend memoire_son91 As Integer
    Friend memoire_son92 As Integer
    Friend memoire_son93 As Integer
    Friend memoire_son94 As Integer
    Friend memoire_son95 As Integer
    Friend memoire_son96 As Integer
    Friend memoire_son97 As Integer
    Friend memoire_son98 As Integer
    Friend memoire_son99 As Integer
    ''' <summary>
    ''' memoire_son10 through memoire_son25 cover 151 speeds, 10 to 25 in steps of 0.1. Each of them
    ''' is tested and set by exactly two blocks of jouer_son, one in the "FR" branch and one in the
    ''' "ES" branch.
    ''' </summary>
    Friend memoire_son10 As Integer
    ''' <summary>
    ''' A tenth flag such as memoire_son101 stays 0 for as long as CheckBox1 is checked whenever the
    ''' speed passes 10.1, so it records only announcements that actually started.
    ''' </summary>
    Friend memoire_son101 As Integer
    Friend memoire_son102 As Integer
    Friend memoire_son103 As Integer
    Friend memoire_son104 As Integer
    Friend memoire_son105 As Integer
    Friend memoire_son106 As Integer
    Friend memoire_son107 As Integer
    Friend memoire_son108 As Integer
    Friend memoire_son109 As Integer
    Friend memoire_son11 As Integer
    Friend memoire_son111 As Integer
    Friend memoire_son112 As Integer
    Friend memoire_son113 As Integer
    Friend memoire_son114 As Integer
    ''' <summary>
    ''' Half-step flags such as memoire_son115, for 11.5, can become 1 even while CheckBox1 is
    ''' checked, because their blocks never consult the box.
    ''' </summary>
    Friend memoire_son115 As Integer
    Friend memoire_son116 As Integer
    Friend memoire_son117 As Integer
    Friend memoire_son118 As Integer
    Friend memoire_son119 As Integer
    Friend memoire_son12 As Integer
    Friend memoire_son121 As Integer
    Friend memoire_son122 As Integer
    Friend memoire_son123 As Integer
    Friend memoire_son124 As Integer
    Friend memoire_son125 As Integer
    Friend memoire_son126 As Integer
    Friend memoire_son127 As Integer
    Friend memoire_son128 As Integer
    Friend memoire_son129 As Integer
    Friend memoire_son13 As Integer
    Friend memoire_son131 As Integer
    Friend memoire_son132 As Integer
    Friend memoire_son133 As Integer
    Friend memoire_son134 As Integer
    Friend memoire_son135 As Integer
    Friend memoire_son136 As Integer
    Friend memoire_son137 As Integer
    Friend memoire_son138 As Integer
    Friend memoire_son139 As Integer
    Friend memoire_son14 As Integer
    Friend memoire_son141 As Integer
    Friend memoire_son142 As Integer
    Friend memoire_son143 As Integer
    Friend memoire_son144 As Integer
    Friend memoire_son145 As Integer
    Friend memoire_son146 As Integer
    Friend memoire_son147 As Integer
    Friend memoire_son148 As Integer
    Friend memoire_son149 As Integer
    Friend memoire_son15 As Integer
    Friend memoire_son151 As Integer
    Friend memoire_son152 As Integer
    Friend memoire_son153 As Integer
    Friend memoire_son154 As Integer
    Friend memoire_son155 As Integer
    Friend memoire_son156 As Integer
    Friend memoire_son157 As Integer
    Friend memoire_son158 As Integer
    Friend memoire_son159 As Integer
    Friend memoire_son16 As Integer
    Friend memoire_son161 As Integer
    Friend memoire_son162 As Integer
    Friend memoire_son163 As Integer
    Friend memoire_son164 As Integer
    Friend memoire_son165 As Integer
    Friend memoire_son166 As Integer
    Friend memoire_son167 As Integer
    Friend memoire_son168 As Integer
    Friend memoire_son169 As Integer
    Friend memoire_son17 As Integer
    Friend memoire_son171 As Integer
    Friend memoire_son172 As Integer
    Friend memoire_son173 As Integer
    Friend memoire_son174 As Integer
    Friend memoire_son175 As Integer
    Friend memoire_son176 As Integer
    Friend memoire_son177 As Integer
    Friend memoire_son178 As Integer
    Friend memoire_son179 As Integer
    Friend memoire_son18 As Integer
    Friend memoire_son181 As Integer
    Friend memoire_son182 As Integer
    Friend memoire_son183 As Integer
    Friend memoire_son184 As Integer
    Friend memoire_son185 As Integer
    Friend memoire_son186 As Integer
    Friend memoire_son187 As Integer
    Friend memoire_son188 As Integer
    Friend memoire_son189 As Integer
    Friend memoire_son19 As Integer
    Friend memoire_son191 As Integer
    Friend memoire_son192 As Integer
    Friend memoire_son193 As Integer
    Friend memoire_son194 As Integer
    Friend memoire_son195 As Integer
    Friend memoire_son196 As Integer
    Friend memoire_son197 As Integer
    Friend memoire_son198 As Integer
    Friend memoire_son199 As Integer
    Friend memoire_son20 As Integer
    Friend memoire_son201 As Integer
    Friend memoire_son202 As Integer
    Friend memoire_son203 As Integer
    Friend memoire_son204 As Integer
    Friend memoire_son205 As Integer
    Friend memoire_son206 As Integer
    Friend memoire_son207 As Integer
    Friend memoire_son208 As Integer
    Friend memoire_son209 As Integer
    Friend memoire_son21 As Integer
    Friend memoire_son211 As Integer
    Friend memoire_son212 As Integer
    Friend memoire_son213 As Integer
    Friend memoire_son214 As Integer
    Friend memoire_son215 As Integer
    Friend memoire_son216 As Integer
    Friend memoire_son217 As Integer
    Friend memoire_son218 As Integer
    Friend memoire_son219 As Integer
    Friend memoire_son22 As Integer
    Friend memoire_son221 As Integer
    Friend memoire_son222 As Integer
    Friend memoire_son223 As Integer
    Friend memoire_son224 As Integer
    Friend memoire_son225 As Integer
    Friend memoire_son226 As Integer
    Friend memoire_son227 As Integer
    Friend memoire_son228 As Integer
    Friend memoire_son229 As Integer
    Friend memoire_son23 As Integer
    Friend memoire_son231 As Integer
    Friend memoire_son232 As Integer
    Friend memoire_son233 As Integer
    Friend memoire_son234 As Integer
    Friend memoire_son235 As Integer
    Friend memoire_son236 As Integer
    Friend memoire_son237 As Integer
    Friend memoire_son238 As Integer
    Friend memoire_son239 As Integer
    Friend memoire_son24 As Integer
    Friend memoire_son241 As Integer
    Friend memoire_son242 As Integer
    Friend memoire_son243 As Integer
    Friend memoire_son244 As Integer
    Friend memoire_son245 As Integer
    Friend memoire_son246 As Integer
    Friend memoire_son247 As Integer
    Friend memoire_son248 As Integer
    Friend memoire_son249 As Integer
    ''' <summary>
    ''' memoire_son25 is the highest flag. Nothing is declared for 25.1 or above, which matches the
    ''' last block of each language branch.
    ''' </summary>
    Friend memoire_son25 As Integer
    ''' <summary>
    ''' Plays the recorded announcement for the speed held in valeur_vitesse_pour_son, at most once
    ''' per speed. The speed and the language come from shared state, not parameters, so
    ''' valeur_vitesse_pour_son has to be set before each call. Whole and half steps (10, 10.5, 11
    ''' and so on up to 25) always play. The other tenths play only while Form1.CheckBox1 is
    ''' unchecked. A speed below 10, above 25, or between two tenths matches no block and plays
    ''' nothing.
    ''' </summary>
    Friend Sub jouer_son()
        ' langue is read on every call, so a change of setting applies from the next call on. Only
        ' "FR" and "ES" have a branch here. Any other value, including an empty setting, plays
        ' nothing and sets no flag.
        If My.Settings.langue = "FR" Then
            ' Matching is exact Double equality against the literal, so the speed must arrive as
            ' exactly the Double that the literal denotes. A value built by adding 0.1 step after
            ' step can differ from the literal in its last bit, and it then matches no block at
            ' all. Rounding to one decimal before the call gives the literal's own value.
            If valeur_vitesse_pour_son = 10 Then
                ' The flag is tested before playing and set only after Play returns. If Play
                ' throws, the flag stays 0 and the exception leaves jouer_son without reaching the
                ' remaining blocks. The next call then tries the same speed again.
                If memoire_son10 = 0 Then
                    ' The path is relative, so it resolves against the process's current working
                    ' directory, not necessarily the executable's folder. AudioPlayMode.Background
                    ' returns without waiting for the sound to finish, which is why the flag, not
                    ' the playback, prevents repeats.
                    My.Computer.Audio.Play("resources/fr/10.wav", AudioPlayMode.Background)
                    ' Setting the flag right after the call means that any later call at 10 plays
                    ' nothing, whichever language is active.
                    memoire_son10 = 1
                End If

            End If
            ' A tenth that is not .0 or .5 also needs CheckBox1 to be unchecked. While the box is
            ' checked, the block is skipped without setting memoire_son101. So if the box is
            ' cleared while the speed still reads 10.1, or if the speed comes back to 10.1 later,
            ' the announcement plays then. And is VB's non-short-circuit operator, so
            ' CheckBox1.Checked is read on every call, even when the speed does not match.
            If valeur_vitesse_pour_son = 10.1 And Form1.CheckBox1.Checked = False Then
                ' The test is = 0, not <> 1. A flag that other code has set to any nonzero value,
                ' 2 or -1 for instance, therefore also counts as already announced.
                If memoire_son101 = 0 Then
                    ' The file name follows the same rule as the flag: 10.1 becomes 101.wav. A
                    ' tenth under a whole speed never collides with another speed in this range.
                    ' For example, 10.1 is 101, and no speed between 10 and 25 is written 101
                    ' otherwise.
                    My.Computer.Audio.Play("resources/fr/101.wav", AudioPlayMode.Background)
                    ' The flag is set inside the checkbox-guarded block, so it marks only
                    ' announcements that were started, never a tenth skipped because the box was
                    ' checked.
                    memoire_son101 = 1
                End If
            End If
            ' Trace with CheckBox1 clear: calls at 10.1, 10.1 and 10.2 start 101.wav, then nothing
            ' because memoire_son101 is already 1, then 102.wav.
            If valeur_vitesse_pour_son = 10.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son102 = 0 Then
                    ' Only files under resources/fr are requested while langue is exactly "FR".
                    ' Under Option Compare Binary the comparison is case-sensitive, so a lowercase
                    ' "fr" reaches neither branch.
                    My.Computer.Audio.Play("resources/fr/102.wav", AudioPlayMode.Background)
                    memoire_son102 = 1
                End If
            End If
            ' 10.3 has no exact binary form, so the literal is the Double nearest to it.
            ' Double.Parse of the text "10.3" produces that same nearest Double and matches.
            If valeur_vitesse_pour_son = 10.3 And Form1.CheckBox1.Checked = False Then
                ' A reading held as a Single and widened to Double lands on a different Double
                ' from this literal, so a 10.3 that passed through a Single fails the speed test
                ' above.
                If memoire_son103 = 0 Then
                    My.Computer.Audio.Play("resources/fr/103.wav", AudioPlayMode.Background)
                    memoire_son103 = 1
                End If
            End If
            ' Muted trace: with the box checked and single calls at 10.0, 10.1 and so on up to
            ' 11.0, only 10.wav, 105.wav and 11.wav start, and the nine tenth flags in between
            ' stay 0.
            If valeur_vitesse_pour_son = 10.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son104 = 0 Then
                    ' The path uses forward slashes, which Windows file APIs accept as directory
                    ' separators just as they accept backslashes.
                    My.Computer.Audio.Play("resources/fr/104.wav", AudioPlayMode.Background)
                    memoire_son104 = 1
                End If
            End If
            ' Half steps have no checkbox condition, so 10.5 plays even while CheckBox1 is
            ' checked. This lets a muted run still hear every half kilometre per hour.
            If valeur_vitesse_pour_son = 10.5 Then
                ' When the speed jumps from 10.4 straight to 10.6 between calls, 10.5 is never
                ' equal at call time and is never announced. This flag then stays 0.
                If memoire_son105 = 0 Then
                    ' Unlike 10.1, 10.5 is exactly representable in binary. A speed computed as 21
                    ' / 2 or as 10 + 0.5 therefore equals this literal with no rounding.
                    My.Computer.Audio.Play("resources/fr/105.wav", AudioPlayMode.Background)
                    ' This flag is set even while CheckBox1 is checked, because the block ignores
                    ' the box. Clearing the box later does not bring 10.5 back.
                    memoire_son105 = 1
                End If
            End If
            ' Trace with the box clear: calls at 10.5 and then 10.6 start 105.wav and then
            ' 106.wav. In Background mode the second Play is issued without waiting for the first
            ' file to end.
            If valeur_vitesse_pour_son = 10.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son106 = 0 Then
                    My.Computer.Audio.Play("resources/fr/106.wav", AudioPlayMode.Background)
                    memoire_son106 = 1
                End If
            End If
            ' Form1 is the form's default instance, which Visual Basic keeps separately for each
            ' thread. From a worker thread, Form1.CheckBox1 can belong to another, unshown Form1
            ' whose box is unchecked, so jouer_son should run on the thread that shows the form.
            If valeur_vitesse_pour_son = 10.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son107 = 0 Then
                    My.Computer.Audio.Play("resources/fr/107.wav", AudioPlayMode.Background)
                    memoire_son107 = 1
                End If
            End If
            ' Direction does not matter. A speed falling from 10.9 to 10.8 starts 108.wav if 10.8
            ' was skipped or muted on the way up, and nothing if it was already announced.
            If valeur_vitesse_pour_son = 10.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son108 = 0 Then
                    My.Computer.Audio.Play("resources/fr/108.wav", AudioPlayMode.Background)
                    memoire_son108 = 1
                End If
            End If
            ' 10.9 maps to 109, and the next step is 11, not 110. No memoire_son110 or 110.wav
            ' exists, and none is needed.
            If valeur_vitesse_pour_son = 10.9 And Form1.CheckBox1.Checked = False Then
                ' A reading of 10.95 equals neither 10.9 nor 11, so it passes through every block
                ' of the branch without starting a sound or setting a flag.
                If memoire_son109 = 0 Then
                    My.Computer.Audio.Play("resources/fr/109.wav", AudioPlayMode.Background)
                    memoire_son109 = 1
                End If
            End If
            ' A whole speed drops its ".0": 11 maps to memoire_son11 and 11.wav, while 11.1 maps
            ' to memoire_son111. A speed stored as 11.0 is the same Double as 11, so it still
            ' matches here.
            If valeur_vitesse_pour_son = 11 Then
                ' Whole speeds are exact in binary. Any integer-valued reading, such as CDbl(11)
                ' or 22 / 2, matches this block without a rounding step.
                If memoire_son11 = 0 Then
                    My.Computer.Audio.Play("resources/fr/11.wav", AudioPlayMode.Background)
                    ' memoire_son11 and memoire_son111 are separate flags, so announcing 11 leaves
                    ' 11.1 eligible on a later call.
                    memoire_son11 = 1
                End If
            End If
            ' A NaN speed compares unequal to every literal, 11.1 included, so it plays nothing
            ' and changes no flag. The same holds for the infinities and for any negative speed.
            If valeur_vitesse_pour_son = 11.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son111 = 0 Then
                    My.Computer.Audio.Play("resources/fr/111.wav", AudioPlayMode.Background)
                    memoire_son111 = 1
                End If
            End If
            ' Only one literal can equal the speed. Once 11.2 matches here, the blocks after it
            ' still run their comparisons, but none of them passes.
            If valeur_vitesse_pour_son = 11.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son112 = 0 Then
                    My.Computer.Audio.Play("resources/fr/112.wav", AudioPlayMode.Background)
                    memoire_son112 = 1
                End If
            End If
            ' Trace: the box is checked at 11.3, then cleared while the speed has moved on to
            ' 11.4. 11.3 is never heard, and memoire_son113 stays 0 unless an exact 11.3 arrives
            ' again.
            If valeur_vitesse_pour_son = 11.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son113 = 0 Then
                    My.Computer.Audio.Play("resources/fr/113.wav", AudioPlayMode.Background)
                    memoire_son113 = 1
                End If
            End If
            ' Reset trace: after memoire_son114 is set back to 0 elsewhere, the next call at 11.4
            ' with the box clear starts 114.wav again and sets the flag to 1.
            If valeur_vitesse_pour_son = 11.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son114 = 0 Then
                    My.Computer.Audio.Play("resources/fr/114.wav", AudioPlayMode.Background)
                    memoire_son114 = 1
                End If
            End If
            ' 11.5 always plays. Its flag memoire_son115 is shared with the Spanish block for
            ' 11.5.
            If valeur_vitesse_pour_son = 11.5 Then
                ' When the speed stays at 11.5 for many calls, only the first one starts 115.wav.
                ' Every later call passes the outer test, finds 1 here, and only compares.
                If memoire_son115 = 0 Then
                    My.Computer.Audio.Play("resources/fr/115.wav", AudioPlayMode.Background)
                    memoire_son115 = 1
                End If
            End If
            ' The checkbox is part of the outer test, so a muted 11.6 never looks at
            ' memoire_son116 at all.
            If valeur_vitesse_pour_son = 11.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son116 = 0 Then
                    My.Computer.Audio.Play("resources/fr/116.wav", AudioPlayMode.Background)
                    memoire_son116 = 1
                End If
            End If
            ' 11.7 maps to memoire_son117 and resources/fr/117.wav. The Spanish block for 11.7
            ' uses the same flag with resources/es/117.wav, so a rename has to change all three
            ' together.
            If valeur_vitesse_pour_son = 11.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son117 = 0 Then
                    My.Computer.Audio.Play("resources/fr/117.wav", AudioPlayMode.Background)
                    memoire_son117 = 1
                End If
            End If
            ' Each branch holds 151 blocks, one per tenth from 10 to 25. A call whose speed
            ' matches early still performs all 151 comparisons of its branch.
            If valeur_vitesse_pour_son = 11.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son118 = 0 Then
                    My.Computer.Audio.Play("resources/fr/118.wav", AudioPlayMode.Background)
                    memoire_son118 = 1
                End If
            End If
            ' 120 of the 151 blocks in this branch carry the checkbox term. Because And evaluates
            ' both sides, every call that takes this branch reads CheckBox1.Checked 120 times.
            If valeur_vitesse_pour_son = 11.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son119 = 0 Then
                    My.Computer.Audio.Play("resources/fr/119.wav", AudioPlayMode.Background)
                    memoire_son119 = 1
                End If
            End If
            ' Blocks run in ascending order. Because the speed can equal only one literal per
            ' call, the order never changes which sound plays. At most one announcement starts per
            ' call.
            If valeur_vitesse_pour_son = 12 Then
                ' If the speed falls back to 12 after reaching 13, this flag is already 1 and 12
                ' is not repeated.
                If memoire_son12 = 0 Then
                    ' A whole speed has no checkbox term, so 12.wav starts with the box in either
                    ' state on the first call that reads exactly 12.
                    My.Computer.Audio.Play("resources/fr/12.wav", AudioPlayMode.Background)
                    memoire_son12 = 1
                End If
            End If
            ' A reading written 12.10 is the same Double as 12.1, so trailing zeros in a displayed
            ' value make no difference; only the numeric value counts.
            If valeur_vitesse_pour_son = 12.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son121 = 0 Then
                    My.Computer.Audio.Play("resources/fr/121.wav", AudioPlayMode.Background)
                    memoire_son121 = 1
                End If
            End If
            ' Trace with the box clear: readings 12.1, 12.2, 12.2 and 12.3 start 121.wav, 122.wav,
            ' nothing, and 123.wav, one file for each new tenth.
            If valeur_vitesse_pour_son = 12.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son122 = 0 Then
                    My.Computer.Audio.Play("resources/fr/122.wav", AudioPlayMode.Background)
                    memoire_son122 = 1
                End If
            End If
            ' 12.3 × 10 = 123 gives both the flag memoire_son123 and the file 123.wav. The routine
            ' never builds these names at run time; each one is written out in its own block.
            If valeur_vitesse_pour_son = 12.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son123 = 0 Then
                    My.Computer.Audio.Play("resources/fr/123.wav", AudioPlayMode.Background)
                    memoire_son123 = 1
                End If
            End If
            ' With the box checked, a call at 12.4 skips this block, while a call at 12.5 under
            ' the same box state still starts 125.wav.
            If valeur_vitesse_pour_son = 12.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son124 = 0 Then
                    My.Computer.Audio.Play("resources/fr/124.wav", AudioPlayMode.Background)
                    memoire_son124 = 1
                End If
            End If
            ' 12.5 is a half step and ignores CheckBox1. The file is resources/fr/125.wav.
            If valeur_vitesse_pour_son = 12.5 Then
                ' 12.5 is 25 / 2, exact in binary, so a sum of halves such as 12 + 0.5 reaches it
                ' without rounding error.
                If memoire_son125 = 0 Then
                    My.Computer.Audio.Play("resources/fr/125.wav", AudioPlayMode.Background)
                    memoire_son125 = 1
                End If
            End If
            ' Language trace: 12.6 is announced under "FR", then langue is set to "ES" and a call
            ' reads 12.6 again. The Spanish block finds memoire_son126 at 1 and stays silent.
            If valeur_vitesse_pour_son = 12.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son126 = 0 Then
                    My.Computer.Audio.Play("resources/fr/126.wav", AudioPlayMode.Background)
                    memoire_son126 = 1
                End If
            End If
            ' This block compares against 12.7 only. A reading of 127 or 1.27 does not match here,
            ' even though the file is named 127.wav.
            If valeur_vitesse_pour_son = 12.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son127 = 0 Then
                    My.Computer.Audio.Play("resources/fr/127.wav", AudioPlayMode.Background)
                    memoire_son127 = 1
                End If
            End If
            ' Each block tests its own literal. If one literal differed from its flag's speed, say
            ' 12.08 in place of 12.8, that tenth would lose its announcement while the other
            ' blocks kept working.
            If valeur_vitesse_pour_son = 12.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son128 = 0 Then
                    My.Computer.Audio.Play("resources/fr/128.wav", AudioPlayMode.Background)
                    memoire_son128 = 1
                End If
            End If
            ' Falling trace: after a climb that announced 13.0, 12.9 and 12.8, readings 13.0, 12.9
            ' and 12.8 on the way down start nothing, because all three flags are already 1.
            If valeur_vitesse_pour_son = 12.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son129 = 0 Then
                    My.Computer.Audio.Play("resources/fr/129.wav", AudioPlayMode.Background)
                    memoire_son129 = 1
                End If
            End If
            ' 13 maps to memoire_son13 and 13.wav. The tenths 13.1 to 13.9 map to 131 to 139.
            If valeur_vitesse_pour_son = 13 Then
                ' A reading that stays at 13 for many calls starts 13.wav only once. Each later
                ' call passes the outer test, fails here, and leaves the flag as it is.
                If memoire_son13 = 0 Then
                    My.Computer.Audio.Play("resources/fr/13.wav", AudioPlayMode.Background)
                    memoire_son13 = 1
                End If
            End If
            ' CheckBox1.Checked is read live on each call, so unchecking the box takes effect on
            ' the very next call, with no flag to reset and nothing to restart.
            If valeur_vitesse_pour_son = 13.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son131 = 0 Then
                    My.Computer.Audio.Play("resources/fr/131.wav", AudioPlayMode.Background)
                    memoire_son131 = 1
                End If
            End If
            ' 13.2 maps to 132: memoire_son132 is the flag here, and resources/fr/132.wav is the
            ' file.
            If valeur_vitesse_pour_son = 13.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son132 = 0 Then
                    My.Computer.Audio.Play("resources/fr/132.wav", AudioPlayMode.Background)
                    memoire_son132 = 1
                End If
            End If
            ' Trace with the box clear: readings 13.2 and then 13.4 on consecutive calls start
            ' 132.wav and 134.wav. memoire_son133 stays 0 until a reading of exactly 13.3 arrives.
            If valeur_vitesse_pour_son = 13.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son133 = 0 Then
                    My.Computer.Audio.Play("resources/fr/133.wav", AudioPlayMode.Background)
                    memoire_son133 = 1
                End If
            End If
            ' Muted trace: with the box checked and readings from 13.0 to 14.0 in steps of 0.1,
            ' only 13.wav, 135.wav and 14.wav start.
            If valeur_vitesse_pour_son = 13.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son134 = 0 Then
                    My.Computer.Audio.Play("resources/fr/134.wav", AudioPlayMode.Background)
                    memoire_son134 = 1
                End If
            End If
            ' 13.5 always plays, even when CheckBox1 is checked. The flag is memoire_son135.
            If valeur_vitesse_pour_son = 13.5 Then
                If memoire_son135 = 0 Then
                    My.Computer.Audio.Play("resources/fr/135.wav", AudioPlayMode.Background)
                    ' Because this flag is set even with the box checked, clearing the box later
                    ' cannot bring 13.5 back; only a reset of memoire_son135 to 0 can.
                    memoire_son135 = 1
                End If
            End If
            ' 13.6 × 10 = 136, which is the name used for both memoire_son136 and 136.wav.
            If valeur_vitesse_pour_son = 13.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son136 = 0 Then
                    My.Computer.Audio.Play("resources/fr/136.wav", AudioPlayMode.Background)
                    memoire_son136 = 1
                End If
            End If
            ' Under langue "FR", only resources/fr/137.wav is ever requested for 13.7. The Spanish
            ' file for the same speed plays no part in this branch.
            If valeur_vitesse_pour_son = 13.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son137 = 0 Then
                    My.Computer.Audio.Play("resources/fr/137.wav", AudioPlayMode.Background)
                    memoire_son137 = 1
                End If
            End If
            ' Trace with the box clear: readings 13.7, 13.8 and 13.7 start 137.wav, 138.wav, and
            ' then nothing, because memoire_son137 was set on the first call.
            If valeur_vitesse_pour_son = 13.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son138 = 0 Then
                    My.Computer.Audio.Play("resources/fr/138.wav", AudioPlayMode.Background)
                    memoire_son138 = 1
                End If
            End If
            ' 13.9 × 10 = 139 gives memoire_son139, while the next speed, 14, keeps the two-digit
            ' name memoire_son14.
            If valeur_vitesse_pour_son = 13.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son139 = 0 Then
                    My.Computer.Audio.Play("resources/fr/139.wav", AudioPlayMode.Background)
                    memoire_son139 = 1
                End If
            End If
            ' Whole speeds have no checkbox test. 14 plays once, on the first call where the speed
            ' equals exactly 14.
            If valeur_vitesse_pour_son = 14 Then
                ' memoire_son14 and memoire_son141 through memoire_son149 are ten distinct flags
                ' for the speeds 14.0 to 14.9, and each is set only by its own block.
                If memoire_son14 = 0 Then
                    My.Computer.Audio.Play("resources/fr/14.wav", AudioPlayMode.Background)
                    memoire_son14 = 1
                End If
            End If
            ' Trace with the box clear: readings 14.0 and 14.1 on consecutive calls start 14.wav
            ' and then 141.wav.
            If valeur_vitesse_pour_son = 14.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son141 = 0 Then
                    My.Computer.Audio.Play("resources/fr/141.wav", AudioPlayMode.Background)
                    memoire_son141 = 1
                End If
            End If
            ' 14.2 maps to memoire_son142 and 142.wav. The tenths digit becomes the last digit of
            ' the three-digit name.
            If valeur_vitesse_pour_son = 14.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son142 = 0 Then
                    My.Computer.Audio.Play("resources/fr/142.wav", AudioPlayMode.Background)
                    memoire_son142 = 1
                End If
            End If
            ' Trace with the box clear: readings 14.2, 14.4 and 14.3 start 142.wav, 144.wav, and
            ' then 143.wav. The order in which tenths arrive does not matter, only whether each
            ' flag is still 0.
            If valeur_vitesse_pour_son = 14.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son143 = 0 Then
                    My.Computer.Audio.Play("resources/fr/143.wav", AudioPlayMode.Background)
                    memoire_son143 = 1
                End If
            End If
            ' With the box checked, 14.4 is muted but 14.5 on the next call is not, so a rising
            ' speed still hears 145.wav.
            If valeur_vitesse_pour_son = 14.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son144 = 0 Then
                    My.Computer.Audio.Play("resources/fr/144.wav", AudioPlayMode.Background)
                    memoire_son144 = 1
                End If
            End If
            ' 14.5 maps to memoire_son145 and 145.wav. The half step sounds regardless of the
            ' checkbox.
            If valeur_vitesse_pour_son = 14.5 Then
                ' 14.5 equals 29 / 2 exactly, so a speed built up from halves reaches this literal
                ' without rounding.
                If memoire_son145 = 0 Then
                    My.Computer.Audio.Play("resources/fr/145.wav", AudioPlayMode.Background)
                    memoire_son145 = 1
                End If
            End If
            ' Language trace: 14.6 under "ES" sets memoire_son146, so a later "FR" call at 14.6
            ' finds 1 and plays nothing in French.
            If valeur_vitesse_pour_son = 14.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son146 = 0 Then
                    My.Computer.Audio.Play("resources/fr/146.wav", AudioPlayMode.Background)
                    memoire_son146 = 1
                End If
            End If
            ' Only an exact 14.7 counts. 14.70 is the same Double and matches, while 14.69 or
            ' 14.71 match no block in this branch.
            If valeur_vitesse_pour_son = 14.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son147 = 0 Then
                    My.Computer.Audio.Play("resources/fr/147.wav", AudioPlayMode.Background)
                    memoire_son147 = 1
                End If
            End If
            ' The flag test accepts only 0. While memoire_son148 holds 1, every call at 14.8 is
            ' silent whatever the checkbox and language.
            If valeur_vitesse_pour_son = 14.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son148 = 0 Then
                    My.Computer.Audio.Play("resources/fr/148.wav", AudioPlayMode.Background)
                    memoire_son148 = 1
                End If
            End If
            ' Trace with the box clear: readings 14.8, 14.9 and 15.0 start 148.wav, 149.wav and
            ' 15.wav on three consecutive calls.
            If valeur_vitesse_pour_son = 14.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son149 = 0 Then
                    My.Computer.Audio.Play("resources/fr/149.wav", AudioPlayMode.Background)
                    memoire_son149 = 1
                End If
            End If
            ' 15 maps to memoire_son15. Adding a speed means declaring its flag and adding a block
            ' in both language branches that uses the same flag.
            If valeur_vitesse_pour_son = 15 Then
                ' 15 is exact in binary, so an integer-valued reading such as 30 / 2 matches
                ' without any rounding step.
                If memoire_son15 = 0 Then
                    My.Computer.Audio.Play("resources/fr/15.wav", AudioPlayMode.Background)
                    memoire_son15 = 1
                End If
            End If
            ' 15.1 maps to 151. memoire_son151 and resources/fr/151.wav are the only names this
            ' block uses.
            If valeur_vitesse_pour_son = 15.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son151 = 0 Then
                    My.Computer.Audio.Play("resources/fr/151.wav", AudioPlayMode.Background)
                    memoire_son151 = 1
                End If
            End If
            ' With the box checked, this block is reduced to a comparison: the speed may equal
            ' 15.2, but Checked is True, so the inner test never runs.
            If valeur_vitesse_pour_son = 15.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son152 = 0 Then
                    My.Computer.Audio.Play("resources/fr/152.wav", AudioPlayMode.Background)
                    memoire_son152 = 1
                End If
            End If
            ' Trace: three calls at 15.3 with the box clear start 153.wav once. The second and
            ' third calls find memoire_son153 already at 1.
            If valeur_vitesse_pour_son = 15.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son153 = 0 Then
                    My.Computer.Audio.Play("resources/fr/153.wav", AudioPlayMode.Background)
                    memoire_son153 = 1
                End If
            End If
            ' Muted trace from 15.0 to 16.0 by tenths: only 15.wav, 155.wav and 16.wav start, and
            ' the flags for 15.1 to 15.4 and 15.6 to 15.9 stay 0.
            If valeur_vitesse_pour_son = 15.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son154 = 0 Then
                    My.Computer.Audio.Play("resources/fr/154.wav", AudioPlayMode.Background)
                    memoire_son154 = 1
                End If
            End If
            ' 15.5 always plays. Its file name 155.wav drops the decimal point like every other
            ' name here.
            If valeur_vitesse_pour_son = 15.5 Then
                ' With the box checked or clear, the first call at exactly 15.5 starts 155.wav,
                ' and memoire_son155 then blocks every repeat.
                If memoire_son155 = 0 Then
                    My.Computer.Audio.Play("resources/fr/155.wav", AudioPlayMode.Background)
                    memoire_son155 = 1
                End If
            End If
            ' This block runs only in the "FR" branch. With langue set to "ES", the same speed
            ' reaches the Spanish block for 15.6, which checks the same flag.
            If valeur_vitesse_pour_son = 15.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son156 = 0 Then
                    My.Computer.Audio.Play("resources/fr/156.wav", AudioPlayMode.Background)
                    memoire_son156 = 1
                End If
            End If
            ' 15.7 × 10 = 157, the name used for both memoire_son157 and 157.wav.
            If valeur_vitesse_pour_son = 15.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son157 = 0 Then
                    My.Computer.Audio.Play("resources/fr/157.wav", AudioPlayMode.Background)
                    memoire_son157 = 1
                End If
            End If
            ' Falling trace with the box clear, after a climb that announced 15.9 and skipped
            ' 15.8: readings 16.0, 15.9 and 15.8 start nothing, nothing, and then 158.wav.
            If valeur_vitesse_pour_son = 15.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son158 = 0 Then
                    My.Computer.Audio.Play("resources/fr/158.wav", AudioPlayMode.Background)
                    memoire_son158 = 1
                End If
            End If
            ' Only a speed of exactly 15.9, with the box clear and memoire_son159 at 0, starts
            ' 159.wav.
            If valeur_vitesse_pour_son = 15.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son159 = 0 Then
                    My.Computer.Audio.Play("resources/fr/159.wav", AudioPlayMode.Background)
                    memoire_son159 = 1
                End If
            End If
            ' 16 maps to memoire_son16 and resources/fr/16.wav. No checkbox condition applies.
            If valeur_vitesse_pour_son = 16 Then
                ' memoire_son16 is distinct from memoire_son161 through memoire_son169, so
                ' announcing 16 never blocks 16.1.
                If memoire_son16 = 0 Then
                    My.Computer.Audio.Play("resources/fr/16.wav", AudioPlayMode.Background)
                    memoire_son16 = 1
                End If
            End If
            ' Trace: the box is checked at 16.1, then cleared, and the next reading is 16.2. 16.1
            ' is never heard, and 162.wav plays.
            If valeur_vitesse_pour_son = 16.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son161 = 0 Then
                    My.Computer.Audio.Play("resources/fr/161.wav", AudioPlayMode.Background)
                    memoire_son161 = 1
                End If
            End If
            ' 16.2 maps to memoire_son162 and resources/fr/162.wav.
            If valeur_vitesse_pour_son = 16.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son162 = 0 Then
                    My.Computer.Audio.Play("resources/fr/162.wav", AudioPlayMode.Background)
                    memoire_son162 = 1
                End If
            End If
            ' Trace with the box clear: readings 16.2 and then 16.4 skip 16.3, whose flag stays 0
            ' until an exact 16.3 arrives.
            If valeur_vitesse_pour_son = 16.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son163 = 0 Then
                    My.Computer.Audio.Play("resources/fr/163.wav", AudioPlayMode.Background)
                    memoire_son163 = 1
                End If
            End If
            ' Setting memoire_son164 to any nonzero value from outside silences 16.4 without ever
            ' playing it, since the inner test accepts only 0.
            If valeur_vitesse_pour_son = 16.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son164 = 0 Then
                    My.Computer.Audio.Play("resources/fr/164.wav", AudioPlayMode.Background)
                    memoire_son164 = 1
                End If
            End If
            ' 16.5 is a half step. It plays even when the tenths are muted.
            If valeur_vitesse_pour_son = 16.5 Then
                ' 16.5 is 33 / 2, exact in binary, so a half-step reading matches here as soon as
                ' it is produced.
                If memoire_son165 = 0 Then
                    My.Computer.Audio.Play("resources/fr/165.wav", AudioPlayMode.Background)
                    memoire_son165 = 1
                End If
            End If
            ' 16.6 maps to memoire_son166 and 166.wav.
            If valeur_vitesse_pour_son = 16.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son166 = 0 Then
                    My.Computer.Audio.Play("resources/fr/166.wav", AudioPlayMode.Background)
                    memoire_son166 = 1
                End If
            End If
            ' Rising trace with the box clear: readings 16.6, 16.7 and 16.8 start 166.wav, 167.wav
            ' and 168.wav, one per call.
            If valeur_vitesse_pour_son = 16.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son167 = 0 Then
                    My.Computer.Audio.Play("resources/fr/167.wav", AudioPlayMode.Background)
                    memoire_son167 = 1
                End If
            End If
            ' Language trace: with langue "ES" at 16.8, the Spanish block sets memoire_son168, and
            ' this French block stays silent at 16.8 from then on.
            If valeur_vitesse_pour_son = 16.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son168 = 0 Then
                    My.Computer.Audio.Play("resources/fr/168.wav", AudioPlayMode.Background)
                    memoire_son168 = 1
                End If
            End If
            ' A reading of 16.95 sits between 16.9 and 17, matches neither block, and starts
            ' nothing.
            If valeur_vitesse_pour_son = 16.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son169 = 0 Then
                    My.Computer.Audio.Play("resources/fr/169.wav", AudioPlayMode.Background)
                    memoire_son169 = 1
                End If
            End If
            ' 17 plays once per flag. Sharing memoire_son17 with the Spanish branch means that
            ' switching language does not replay it.
            If valeur_vitesse_pour_son = 17 Then
                ' 17 is an exact Double, so a whole-number reading converted with CDbl matches
                ' this block directly.
                If memoire_son17 = 0 Then
                    My.Computer.Audio.Play("resources/fr/17.wav", AudioPlayMode.Background)
                    memoire_son17 = 1
                End If
            End If
            ' 17.1 maps to memoire_son171 and 171.wav. With the box checked this block is skipped,
            ' and the flag keeps its value.
            If valeur_vitesse_pour_son = 17.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son171 = 0 Then
                    My.Computer.Audio.Play("resources/fr/171.wav", AudioPlayMode.Background)
                    memoire_son171 = 1
                End If
            End If
            ' Trace with the box clear: readings 17.0, 17.2 and 17.1 start 17.wav, 172.wav and
            ' 171.wav, because each tenth has its own flag whatever the order.
            If valeur_vitesse_pour_son = 17.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son172 = 0 Then
                    My.Computer.Audio.Play("resources/fr/172.wav", AudioPlayMode.Background)
                    memoire_son172 = 1
                End If
            End If
            ' 17.3 has no exact binary form. A reading that reaches it through a different
            ' rounding path from this literal fails the comparison, and the call then plays
            ' nothing.
            If valeur_vitesse_pour_son = 17.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son173 = 0 Then
                    My.Computer.Audio.Play("resources/fr/173.wav", AudioPlayMode.Background)
                    memoire_son173 = 1
                End If
            End If
            ' With the box checked, 17.4 is muted, but the whole and half steps on either side of
            ' it, 17 and 17.5, still play.
            If valeur_vitesse_pour_son = 17.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son174 = 0 Then
                    My.Computer.Audio.Play("resources/fr/174.wav", AudioPlayMode.Background)
                    memoire_son174 = 1
                End If
            End If
            ' 17.5 maps to 175. Without the checkbox term, this block fires on the first exact
            ' match.
            If valeur_vitesse_pour_son = 17.5 Then
                ' 17.5 is 35 / 2, exact in binary. On the first exact match, 175.wav starts
                ' whatever the box state.
                If memoire_son175 = 0 Then
                    My.Computer.Audio.Play("resources/fr/175.wav", AudioPlayMode.Background)
                    memoire_son175 = 1
                End If
            End If
            ' 17.6 maps to memoire_son176. A reset of that flag alone re-arms 17.6 without
            ' affecting 17.5 or 17.7.
            If valeur_vitesse_pour_son = 17.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son176 = 0 Then
                    My.Computer.Audio.Play("resources/fr/176.wav", AudioPlayMode.Background)
                    memoire_son176 = 1
                End If
            End If
            ' Trace with the box clear: readings 17.7, 17.7 and 17.8 start 177.wav, nothing, and
            ' 178.wav.
            If valeur_vitesse_pour_son = 17.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son177 = 0 Then
                    My.Computer.Audio.Play("resources/fr/177.wav", AudioPlayMode.Background)
                    memoire_son177 = 1
                End If
            End If
            ' 17.8 × 10 = 178, which gives both memoire_son178 and resources/fr/178.wav.
            If valeur_vitesse_pour_son = 17.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son178 = 0 Then
                    My.Computer.Audio.Play("resources/fr/178.wav", AudioPlayMode.Background)
                    memoire_son178 = 1
                End If
            End If
            ' Falling trace with the box clear: a speed dropping from 18 to 17.9 starts 179.wav
            ' only if 17.9 was not announced on the way up.
            If valeur_vitesse_pour_son = 17.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son179 = 0 Then
                    My.Computer.Audio.Play("resources/fr/179.wav", AudioPlayMode.Background)
                    memoire_son179 = 1
                End If
            End If
            ' 18 maps to memoire_son18 and 18.wav.
            If valeur_vitesse_pour_son = 18 Then
                ' memoire_son18 guards 18 alone. A reading of 18 sitting unchanged for many calls
                ' starts 18.wav once.
                If memoire_son18 = 0 Then
                    My.Computer.Audio.Play("resources/fr/18.wav", AudioPlayMode.Background)
                    memoire_son18 = 1
                End If
            End If
            ' 18.1 maps to memoire_son181 and 181.wav, and this block is skipped while the box is
            ' checked.
            If valeur_vitesse_pour_son = 18.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son181 = 0 Then
                    My.Computer.Audio.Play("resources/fr/181.wav", AudioPlayMode.Background)
                    memoire_son181 = 1
                End If
            End If
            ' Trace: the box is checked at 18.1 and 18.2, then cleared at 18.3. Only 183.wav
            ' starts, and memoire_son181 and memoire_son182 stay 0.
            If valeur_vitesse_pour_son = 18.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son182 = 0 Then
                    My.Computer.Audio.Play("resources/fr/182.wav", AudioPlayMode.Background)
                    memoire_son182 = 1
                End If
            End If
            ' Only exact equality with 18.3 counts. 18.29 or 18.31 match no block in this branch.
            If valeur_vitesse_pour_son = 18.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son183 = 0 Then
                    My.Computer.Audio.Play("resources/fr/183.wav", AudioPlayMode.Background)
                    memoire_son183 = 1
                End If
            End If
            ' Language trace: 18.4 announced under "FR" sets memoire_son184, and a later "ES" call
            ' at 18.4 stays silent.
            If valeur_vitesse_pour_son = 18.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son184 = 0 Then
                    My.Computer.Audio.Play("resources/fr/184.wav", AudioPlayMode.Background)
                    memoire_son184 = 1
                End If
            End If
            ' 18.5 always plays. The half steps and whole steps together give an announcement
            ' every 0.5 km/h when the tenths are muted.
            If valeur_vitesse_pour_son = 18.5 Then
                ' With the box checked, a rise from 18 to 19 by tenths starts 18.wav, 185.wav and
                ' 19.wav, which is the 0.5 km/h spacing of a muted run.
                If memoire_son185 = 0 Then
                    My.Computer.Audio.Play("resources/fr/185.wav", AudioPlayMode.Background)
                    memoire_son185 = 1
                End If
            End If
            ' 18.6 maps to memoire_son186 and 186.wav.
            If valeur_vitesse_pour_son = 18.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son186 = 0 Then
                    My.Computer.Audio.Play("resources/fr/186.wav", AudioPlayMode.Background)
                    memoire_son186 = 1
                End If
            End If
            ' Trace with the box clear: readings 18.6 and 18.8 skip 18.7, whose flag stays 0 until
            ' an exact 18.7 arrives.
            If valeur_vitesse_pour_son = 18.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son187 = 0 Then
                    My.Computer.Audio.Play("resources/fr/187.wav", AudioPlayMode.Background)
                    memoire_son187 = 1
                End If
            End If
            ' Setting memoire_son188 to 0 elsewhere re-arms 18.8, and the next exact match with
            ' the box clear starts 188.wav again.
            If valeur_vitesse_pour_son = 18.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son188 = 0 Then
                    My.Computer.Audio.Play("resources/fr/188.wav", AudioPlayMode.Background)
                    memoire_son188 = 1
                End If
            End If
            ' 18.9 × 10 = 189. The block for 19 that follows uses the two-digit name
            ' memoire_son19.
            If valeur_vitesse_pour_son = 18.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son189 = 0 Then
                    My.Computer.Audio.Play("resources/fr/189.wav", AudioPlayMode.Background)
                    memoire_son189 = 1
                End If
            End If
            ' 19 maps to memoire_son19. A speed of 19.0 from any source matches, as long as it is
            ' exactly 19.
            If valeur_vitesse_pour_son = 19 Then
                ' Whole speeds are exact Doubles. 19 matches whether the reading came from an
                ' integer, from 38 / 2, or from parsing "19".
                If memoire_son19 = 0 Then
                    My.Computer.Audio.Play("resources/fr/19.wav", AudioPlayMode.Background)
                    memoire_son19 = 1
                End If
            End If
            ' 18.95 and 19.05 are not tenths, so neither this block nor its neighbours match them.
            If valeur_vitesse_pour_son = 19.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son191 = 0 Then
                    My.Computer.Audio.Play("resources/fr/191.wav", AudioPlayMode.Background)
                    memoire_son191 = 1
                End If
            End If
            ' 19.2 maps to memoire_son192 and resources/fr/192.wav.
            If valeur_vitesse_pour_son = 19.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son192 = 0 Then
                    My.Computer.Audio.Play("resources/fr/192.wav", AudioPlayMode.Background)
                    memoire_son192 = 1
                End If
            End If
            ' Trace with the box clear: readings 19.3, 19.3 and 19.3 start 193.wav once, and the
            ' later calls find memoire_son193 at 1.
            If valeur_vitesse_pour_son = 19.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son193 = 0 Then
                    My.Computer.Audio.Play("resources/fr/193.wav", AudioPlayMode.Background)
                    memoire_son193 = 1
                End If
            End If
            ' With the box checked, a call at 19.4 reads Checked, finds True, and skips;
            ' memoire_son194 keeps whatever value it had.
            If valeur_vitesse_pour_son = 19.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son194 = 0 Then
                    My.Computer.Audio.Play("resources/fr/194.wav", AudioPlayMode.Background)
                    memoire_son194 = 1
                End If
            End If
            ' 19.5 maps to 195.wav and ignores CheckBox1.
            If valeur_vitesse_pour_son = 19.5 Then
                ' 19.5 is 39 / 2, exact in binary, so half-step readings reach this literal
                ' without rounding.
                If memoire_son195 = 0 Then
                    My.Computer.Audio.Play("resources/fr/195.wav", AudioPlayMode.Background)
                    memoire_son195 = 1
                End If
            End If
            ' 19.6 × 10 = 196, the name used for both memoire_son196 and 196.wav.
            If valeur_vitesse_pour_son = 19.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son196 = 0 Then
                    My.Computer.Audio.Play("resources/fr/196.wav", AudioPlayMode.Background)
                    memoire_son196 = 1
                End If
            End If
            ' Language trace: 19.7 under "ES" sets memoire_son197, and a later call at 19.7 under
            ' "FR" plays nothing here.
            If valeur_vitesse_pour_son = 19.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son197 = 0 Then
                    My.Computer.Audio.Play("resources/fr/197.wav", AudioPlayMode.Background)
                    memoire_son197 = 1
                End If
            End If
            ' Falling trace with the box clear: readings 19.9 and then 19.8 start 198.wav only if
            ' the climb never produced an exact 19.8.
            If valeur_vitesse_pour_son = 19.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son198 = 0 Then
                    My.Computer.Audio.Play("resources/fr/198.wav", AudioPlayMode.Background)
                    memoire_son198 = 1
                End If
            End If
            ' 19.9 is the last tenth below 20. A reading of 19.95 matches neither this block nor
            ' the one for 20.
            If valeur_vitesse_pour_son = 19.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son199 = 0 Then
                    My.Computer.Audio.Play("resources/fr/199.wav", AudioPlayMode.Background)
                    memoire_son199 = 1
                End If
            End If
            ' 20 maps to 20.wav, and 20.1 maps to 201.wav. The dropped decimal point stays
            ' unambiguous because every speed here lies between 10 and 25.
            If valeur_vitesse_pour_son = 20 Then
                ' memoire_son20 and memoire_son201 to memoire_son209 are separate, so announcing
                ' 20 leaves 20.1 to 20.9 armed.
                If memoire_son20 = 0 Then
                    My.Computer.Audio.Play("resources/fr/20.wav", AudioPlayMode.Background)
                    memoire_son20 = 1
                End If
            End If
            ' 20.1 maps to 201. As a speed, 201 would lie far above 25 and has no block of its
            ' own, so the name cannot clash.
            If valeur_vitesse_pour_son = 20.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son201 = 0 Then
                    My.Computer.Audio.Play("resources/fr/201.wav", AudioPlayMode.Background)
                    memoire_son201 = 1
                End If
            End If
            ' 20.2 maps to memoire_son202 and 202.wav. This block is skipped while the box is
            ' checked.
            If valeur_vitesse_pour_son = 20.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son202 = 0 Then
                    My.Computer.Audio.Play("resources/fr/202.wav", AudioPlayMode.Background)
                    memoire_son202 = 1
                End If
            End If
            ' Trace with the box clear: readings 20.2, 20.4 and 20.3 start 202.wav, 204.wav and
            ' then 203.wav.
            If valeur_vitesse_pour_son = 20.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son203 = 0 Then
                    My.Computer.Audio.Play("resources/fr/203.wav", AudioPlayMode.Background)
                    memoire_son203 = 1
                End If
            End If
            ' With the box checked, 20.4 is muted, but the next call at 20.5 still starts 205.wav.
            If valeur_vitesse_pour_son = 20.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son204 = 0 Then
                    My.Computer.Audio.Play("resources/fr/204.wav", AudioPlayMode.Background)
                    memoire_son204 = 1
                End If
            End If
            ' 20.5 is a half step, played regardless of the checkbox.
            If valeur_vitesse_pour_son = 20.5 Then
                ' 20.5 is 41 / 2, exact in binary. The first exact match starts 205.wav and sets
                ' memoire_son205 whatever the box state.
                If memoire_son205 = 0 Then
                    My.Computer.Audio.Play("resources/fr/205.wav", AudioPlayMode.Background)
                    memoire_son205 = 1
                End If
            End If
            ' 20.6 maps to memoire_son206 and resources/fr/206.wav.
            If valeur_vitesse_pour_son = 20.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son206 = 0 Then
                    My.Computer.Audio.Play("resources/fr/206.wav", AudioPlayMode.Background)
                    memoire_son206 = 1
                End If
            End If
            ' Only exact equality with 20.7 counts. A reading displayed as 20.7 but stored one bit
            ' away plays nothing.
            If valeur_vitesse_pour_son = 20.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son207 = 0 Then
                    My.Computer.Audio.Play("resources/fr/207.wav", AudioPlayMode.Background)
                    memoire_son207 = 1
                End If
            End If
            ' Reset trace: memoire_son208 is set to 0 elsewhere, and the next call at 20.8 with
            ' the box clear starts 208.wav and sets the flag back to 1.
            If valeur_vitesse_pour_son = 20.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son208 = 0 Then
                    My.Computer.Audio.Play("resources/fr/208.wav", AudioPlayMode.Background)
                    memoire_son208 = 1
                End If
            End If
            ' Trace with the box clear: readings 20.8, 20.9 and 21.0 start 208.wav, 209.wav and
            ' 21.wav on three consecutive calls.
            If valeur_vitesse_pour_son = 20.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son209 = 0 Then
                    My.Computer.Audio.Play("resources/fr/209.wav", AudioPlayMode.Background)
                    memoire_son209 = 1
                End If
            End If
            ' 21 maps to memoire_son21 and 21.wav.
            If valeur_vitesse_pour_son = 21 Then
                ' A reading that sits at 21 for many calls starts 21.wav only once.
                If memoire_son21 = 0 Then
                    My.Computer.Audio.Play("resources/fr/21.wav", AudioPlayMode.Background)
                    memoire_son21 = 1
                End If
            End If
            ' 21.1 maps to memoire_son211 and 211.wav, so no flag is named memoire_son2110.
            If valeur_vitesse_pour_son = 21.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son211 = 0 Then
                    My.Computer.Audio.Play("resources/fr/211.wav", AudioPlayMode.Background)
                    memoire_son211 = 1
                End If
            End If
            ' Trace: the box is checked at 21.2 and cleared at 21.2 on a later call. That later
            ' call starts 212.wav, because the muted call left memoire_son212 at 0.
            If valeur_vitesse_pour_son = 21.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son212 = 0 Then
                    My.Computer.Audio.Play("resources/fr/212.wav", AudioPlayMode.Background)
                    memoire_son212 = 1
                End If
            End If
            ' 21.3 × 10 = 213, which gives both memoire_son213 and 213.wav.
            If valeur_vitesse_pour_son = 21.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son213 = 0 Then
                    My.Computer.Audio.Play("resources/fr/213.wav", AudioPlayMode.Background)
                    memoire_son213 = 1
                End If
            End If
            ' Language trace: 21.4 announced under "FR" sets memoire_son214, and a switch to "ES"
            ' does not replay it.
            If valeur_vitesse_pour_son = 21.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son214 = 0 Then
                    My.Computer.Audio.Play("resources/fr/214.wav", AudioPlayMode.Background)
                    memoire_son214 = 1
                End If
            End If
            ' 21.5 always plays. Its flag is memoire_son215.
            If valeur_vitesse_pour_son = 21.5 Then
                ' 21.5 is 43 / 2, exact in binary. The box state does not affect whether 215.wav
                ' starts.
                If memoire_son215 = 0 Then
                    My.Computer.Audio.Play("resources/fr/215.wav", AudioPlayMode.Background)
                    memoire_son215 = 1
                End If
            End If
            ' 21.6 maps to memoire_son216 and resources/fr/216.wav.
            If valeur_vitesse_pour_son = 21.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son216 = 0 Then
                    My.Computer.Audio.Play("resources/fr/216.wav", AudioPlayMode.Background)
                    memoire_son216 = 1
                End If
            End If
            ' Trace with the box clear: readings 21.6 and 21.8 skip 21.7, whose flag stays 0 until
            ' an exact 21.7 arrives.
            If valeur_vitesse_pour_son = 21.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son217 = 0 Then
                    My.Computer.Audio.Play("resources/fr/217.wav", AudioPlayMode.Background)
                    memoire_son217 = 1
                End If
            End If
            ' With the box checked, this block is skipped without touching memoire_son218.
            If valeur_vitesse_pour_son = 21.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son218 = 0 Then
                    My.Computer.Audio.Play("resources/fr/218.wav", AudioPlayMode.Background)
                    memoire_son218 = 1
                End If
            End If
            ' A reading of 21.95 lies between 21.9 and 22, matches no literal, and sets no flag.
            If valeur_vitesse_pour_son = 21.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son219 = 0 Then
                    My.Computer.Audio.Play("resources/fr/219.wav", AudioPlayMode.Background)
                    memoire_son219 = 1
                End If
            End If
            ' 22 maps to memoire_son22. The following tenths 22.1 to 22.9 map to 221 to 229.
            If valeur_vitesse_pour_son = 22 Then
                ' 22 is an exact Double, so 44 / 2 or CDbl(22) matches this block directly.
                If memoire_son22 = 0 Then
                    My.Computer.Audio.Play("resources/fr/22.wav", AudioPlayMode.Background)
                    memoire_son22 = 1
                End If
            End If
            ' 22.1 maps to memoire_son221 and 221.wav.
            If valeur_vitesse_pour_son = 22.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son221 = 0 Then
                    My.Computer.Audio.Play("resources/fr/221.wav", AudioPlayMode.Background)
                    memoire_son221 = 1
                End If
            End If
            ' Trace with the box clear: readings 22.1, 22.2 and 22.2 start 221.wav, 222.wav, and
            ' then nothing.
            If valeur_vitesse_pour_son = 22.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son222 = 0 Then
                    My.Computer.Audio.Play("resources/fr/222.wav", AudioPlayMode.Background)
                    memoire_son222 = 1
                End If
            End If
            ' 22.3 has no exact binary form, so the reading must be the same nearest Double as
            ' this literal; an approximation one bit away plays nothing.
            If valeur_vitesse_pour_son = 22.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son223 = 0 Then
                    My.Computer.Audio.Play("resources/fr/223.wav", AudioPlayMode.Background)
                    memoire_son223 = 1
                End If
            End If
            ' Muted trace: with the box checked, readings from 22.0 to 23.0 by tenths start only
            ' 22.wav, 225.wav and 23.wav.
            If valeur_vitesse_pour_son = 22.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son224 = 0 Then
                    My.Computer.Audio.Play("resources/fr/224.wav", AudioPlayMode.Background)
                    memoire_son224 = 1
                End If
            End If
            ' 22.5 ignores CheckBox1. It maps to 225.wav.
            If valeur_vitesse_pour_son = 22.5 Then
                ' 22.5 is 45 / 2, exact in binary, and this block starts 225.wav on the first
                ' exact match.
                If memoire_son225 = 0 Then
                    My.Computer.Audio.Play("resources/fr/225.wav", AudioPlayMode.Background)
                    memoire_son225 = 1
                End If
            End If
            ' 22.6 × 10 = 226, which gives memoire_son226 and 226.wav.
            If valeur_vitesse_pour_son = 22.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son226 = 0 Then
                    My.Computer.Audio.Play("resources/fr/226.wav", AudioPlayMode.Background)
                    memoire_son226 = 1
                End If
            End If
            ' Language trace: 22.7 under "ES" sets memoire_son227, so this French block stays
            ' silent at 22.7 afterwards.
            If valeur_vitesse_pour_son = 22.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son227 = 0 Then
                    My.Computer.Audio.Play("resources/fr/227.wav", AudioPlayMode.Background)
                    memoire_son227 = 1
                End If
            End If
            ' A flag holding any nonzero value, not just 1, keeps 22.8 silent here, since the
            ' inner test is = 0.
            If valeur_vitesse_pour_son = 22.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son228 = 0 Then
                    My.Computer.Audio.Play("resources/fr/228.wav", AudioPlayMode.Background)
                    memoire_son228 = 1
                End If
            End If
            ' Falling trace with the box clear: readings 23.0 and then 22.9 start 229.wav on the
            ' second call only if 22.9 was never announced.
            If valeur_vitesse_pour_son = 22.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son229 = 0 Then
                    My.Computer.Audio.Play("resources/fr/229.wav", AudioPlayMode.Background)
                    memoire_son229 = 1
                End If
            End If
            ' 23 maps to memoire_son23 and resources/fr/23.wav.
            If valeur_vitesse_pour_son = 23 Then
                ' memoire_son23 guards 23 alone and does not affect 23.1 to 23.9.
                If memoire_son23 = 0 Then
                    My.Computer.Audio.Play("resources/fr/23.wav", AudioPlayMode.Background)
                    memoire_son23 = 1
                End If
            End If
            ' 23.1 maps to memoire_son231 and resources/fr/231.wav.
            If valeur_vitesse_pour_son = 23.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son231 = 0 Then
                    My.Computer.Audio.Play("resources/fr/231.wav", AudioPlayMode.Background)
                    memoire_son231 = 1
                End If
            End If
            ' Trace with the box clear: readings 23.0, 23.1 and 23.2 start 23.wav, 231.wav and
            ' 232.wav, one per call.
            If valeur_vitesse_pour_son = 23.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son232 = 0 Then
                    My.Computer.Audio.Play("resources/fr/232.wav", AudioPlayMode.Background)
                    memoire_son232 = 1
                End If
            End If
            ' With the box checked, 23.3 is skipped and memoire_son233 stays 0, so a later exact
            ' 23.3 with the box clear still plays.
            If valeur_vitesse_pour_son = 23.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son233 = 0 Then
                    My.Computer.Audio.Play("resources/fr/233.wav", AudioPlayMode.Background)
                    memoire_son233 = 1
                End If
            End If
            ' 23.4 × 10 = 234, the name used for both memoire_son234 and 234.wav.
            If valeur_vitesse_pour_son = 23.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son234 = 0 Then
                    My.Computer.Audio.Play("resources/fr/234.wav", AudioPlayMode.Background)
                    memoire_son234 = 1
                End If
            End If
            ' 23.5 is a half step, played even with the tenths muted.
            If valeur_vitesse_pour_son = 23.5 Then
                ' 23.5 is 47 / 2, exact in binary, so a half-step reading matches without
                ' rounding.
                If memoire_son235 = 0 Then
                    My.Computer.Audio.Play("resources/fr/235.wav", AudioPlayMode.Background)
                    memoire_son235 = 1
                End If
            End If
            ' 23.6 maps to memoire_son236 and 236.wav.
            If valeur_vitesse_pour_son = 23.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son236 = 0 Then
                    My.Computer.Audio.Play("resources/fr/236.wav", AudioPlayMode.Background)
                    memoire_son236 = 1
                End If
            End If
            ' Trace with the box clear: readings 23.6 and 23.8 skip 23.7, whose flag stays 0 until
            ' an exact 23.7 arrives.
            If valeur_vitesse_pour_son = 23.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son237 = 0 Then
                    My.Computer.Audio.Play("resources/fr/237.wav", AudioPlayMode.Background)
                    memoire_son237 = 1
                End If
            End If
            ' Reset trace: memoire_son238 is set to 0 elsewhere, and the next exact 23.8 with the
            ' box clear starts 238.wav again.
            If valeur_vitesse_pour_son = 23.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son238 = 0 Then
                    My.Computer.Audio.Play("resources/fr/238.wav", AudioPlayMode.Background)
                    memoire_son238 = 1
                End If
            End If
            ' A reading of 23.95 matches neither 23.9 nor 24 and passes through the branch without
            ' a sound.
            If valeur_vitesse_pour_son = 23.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son239 = 0 Then
                    My.Computer.Audio.Play("resources/fr/239.wav", AudioPlayMode.Background)
                    memoire_son239 = 1
                End If
            End If
            ' 24 maps to memoire_son24.
            If valeur_vitesse_pour_son = 24 Then
                ' 24 is exact in binary, so an integer-valued reading matches this block without a
                ' rounding step.
                If memoire_son24 = 0 Then
                    My.Computer.Audio.Play("resources/fr/24.wav", AudioPlayMode.Background)
                    memoire_son24 = 1
                End If
            End If
            ' 24.1 maps to memoire_son241 and resources/fr/241.wav.
            If valeur_vitesse_pour_son = 24.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son241 = 0 Then
                    My.Computer.Audio.Play("resources/fr/241.wav", AudioPlayMode.Background)
                    memoire_son241 = 1
                End If
            End If
            ' Language trace: 24.2 announced in French sets memoire_son242, and a later "ES" call
            ' at 24.2 stays silent.
            If valeur_vitesse_pour_son = 24.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son242 = 0 Then
                    My.Computer.Audio.Play("resources/fr/242.wav", AudioPlayMode.Background)
                    memoire_son242 = 1
                End If
            End If
            ' Trace with the box clear: three calls at 24.3 start 243.wav once.
            If valeur_vitesse_pour_son = 24.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son243 = 0 Then
                    My.Computer.Audio.Play("resources/fr/243.wav", AudioPlayMode.Background)
                    memoire_son243 = 1
                End If
            End If
            ' With the box checked, 24.4 is muted, but the next call at 24.5 still starts 245.wav.
            If valeur_vitesse_pour_son = 24.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son244 = 0 Then
                    My.Computer.Audio.Play("resources/fr/244.wav", AudioPlayMode.Background)
                    memoire_son244 = 1
                End If
            End If
            ' 24.5 always plays and maps to 245.wav.
            If valeur_vitesse_pour_son = 24.5 Then
                ' 24.5 is 49 / 2, exact in binary. It is the last half step that can be announced.
                If memoire_son245 = 0 Then
                    My.Computer.Audio.Play("resources/fr/245.wav", AudioPlayMode.Background)
                    memoire_son245 = 1
                End If
            End If
            ' 24.6 × 10 = 246, which gives both memoire_son246 and 246.wav.
            If valeur_vitesse_pour_son = 24.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son246 = 0 Then
                    My.Computer.Audio.Play("resources/fr/246.wav", AudioPlayMode.Background)
                    memoire_son246 = 1
                End If
            End If
            ' 24.7 maps to memoire_son247, and this block is skipped while the box is checked.
            If valeur_vitesse_pour_son = 24.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son247 = 0 Then
                    My.Computer.Audio.Play("resources/fr/247.wav", AudioPlayMode.Background)
                    memoire_son247 = 1
                End If
            End If
            ' Falling trace with the box clear: readings 25 and then 24.8 start 248.wav only if
            ' 24.8 was skipped on the way up.
            If valeur_vitesse_pour_son = 24.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son248 = 0 Then
                    My.Computer.Audio.Play("resources/fr/248.wav", AudioPlayMode.Background)
                    memoire_son248 = 1
                End If
            End If
            ' 24.9 is the last tenth. The block for 25 that follows has no checkbox term, and no
            ' block exists for 25.1.
            If valeur_vitesse_pour_son = 24.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son249 = 0 Then
                    My.Computer.Audio.Play("resources/fr/249.wav", AudioPlayMode.Background)
                    memoire_son249 = 1
                End If
            End If
            ' 25 is the last block. Any speed above 25 matches nothing, so no announcement is ever
            ' made past this point.
            If valeur_vitesse_pour_son = 25 Then
                ' After 25 has played once, a further call plays nothing until the flags are set
                ' back to 0.
                If memoire_son25 = 0 Then
                    ' A reading of 25.0 or 50 / 2 is the same Double as 25 and reaches this Play
                    ' the first time.
                    My.Computer.Audio.Play("resources/fr/25.wav", AudioPlayMode.Background)
                    ' Once memoire_son25 is 1, every reading from 10 to 25 whose flag is also 1
                    ' leaves the whole routine silent.
                    memoire_son25 = 1
                End If
            End If
        End If
        ' The Spanish branch reuses the same memoire_son flags as the French branch. A speed
        ' already announced in French is not announced again after langue changes to "ES", and the
        ' reverse also holds. The two branches are separate Ifs rather than ElseIf. Since langue
        ' holds one value at a time, only one branch runs in a call.
        If My.Settings.langue = "ES" Then
            ' Same rule as the French block for 10, with files under resources/es/. A Spanish file
            ' is needed for every name the French branch uses.
            If valeur_vitesse_pour_son = 10 Then
                ' memoire_son10 may already be 1 from the French branch, and then nothing plays
                ' here.
                If memoire_son10 = 0 Then
                    ' Same traces as in French: the first call at exactly 10 under "ES" starts
                    ' resources/es/10.wav, and every later call at 10 finds the flag at 1.
                    My.Computer.Audio.Play("resources/es/10.wav", AudioPlayMode.Background)
                    ' Setting memoire_son10 here also silences 10 in the French branch if langue
                    ' later changes to "FR".
                    memoire_son10 = 1
                End If
            End If
            ' As in the French branch, a checked CheckBox1 skips this tenth without setting
            ' memoire_son101, so it can still play later.
            If valeur_vitesse_pour_son = 10.1 And Form1.CheckBox1.Checked = False Then
                ' Language trace: 10.1 announced under "FR" leaves memoire_son101 at 1, so this
                ' Spanish block stays silent at 10.1.
                If memoire_son101 = 0 Then
                    My.Computer.Audio.Play("resources/es/101.wav", AudioPlayMode.Background)
                    memoire_son101 = 1
                End If
            End If
            ' 10.2 maps to memoire_son102 and resources/es/102.wav, the same flag as the French
            ' block with a different folder.
            If valeur_vitesse_pour_son = 10.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son102 = 0 Then
                    My.Computer.Audio.Play("resources/es/102.wav", AudioPlayMode.Background)
                    memoire_son102 = 1
                End If
            End If
            ' With the box checked, this Spanish block for 10.3 is skipped just as the French one
            ' is.
            If valeur_vitesse_pour_son = 10.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son103 = 0 Then
                    My.Computer.Audio.Play("resources/es/103.wav", AudioPlayMode.Background)
                    memoire_son103 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 10.3 and 10.4 start es/103.wav and
            ' then es/104.wav.
            If valeur_vitesse_pour_son = 10.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son104 = 0 Then
                    My.Computer.Audio.Play("resources/es/104.wav", AudioPlayMode.Background)
                    memoire_son104 = 1
                End If
            End If
            ' 10.5 plays in Spanish regardless of the checkbox.
            If valeur_vitesse_pour_son = 10.5 Then
                ' 10.5 is exact in binary, so a half-step reading matches in this branch exactly
                ' as it does in French.
                If memoire_son105 = 0 Then
                    My.Computer.Audio.Play("resources/es/105.wav", AudioPlayMode.Background)
                    memoire_son105 = 1
                End If
            End If
            ' 10.6 maps to memoire_son106. A speed announced in either language sets this one
            ' flag.
            If valeur_vitesse_pour_son = 10.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son106 = 0 Then
                    My.Computer.Audio.Play("resources/es/106.wav", AudioPlayMode.Background)
                    memoire_son106 = 1
                End If
            End If
            ' Trace: "FR" announces 10.7 and then langue switches to "ES". The next call at 10.7
            ' plays nothing, while 10.8, not yet announced, still starts es/108.wav.
            If valeur_vitesse_pour_son = 10.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son107 = 0 Then
                    My.Computer.Audio.Play("resources/es/107.wav", AudioPlayMode.Background)
                    memoire_son107 = 1
                End If
            End If
            ' 10.8 maps to es/108.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 10.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son108 = 0 Then
                    My.Computer.Audio.Play("resources/es/108.wav", AudioPlayMode.Background)
                    memoire_son108 = 1
                End If
            End If
            ' A reading of 10.95 matches neither 10.9 nor 11 in this branch either.
            If valeur_vitesse_pour_son = 10.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son109 = 0 Then
                    My.Computer.Audio.Play("resources/es/109.wav", AudioPlayMode.Background)
                    memoire_son109 = 1
                End If
            End If
            ' 11 maps to es/11.wav. A speed already announced in French at 11 is not announced
            ' again here.
            If valeur_vitesse_pour_son = 11 Then
                ' 11 is exact in binary, so an integer-valued reading reaches es/11.wav on its
                ' first exact match.
                If memoire_son11 = 0 Then
                    My.Computer.Audio.Play("resources/es/11.wav", AudioPlayMode.Background)
                    memoire_son11 = 1
                End If
            End If
            ' 11.1 maps to memoire_son111 and resources/es/111.wav.
            If valeur_vitesse_pour_son = 11.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son111 = 0 Then
                    My.Computer.Audio.Play("resources/es/111.wav", AudioPlayMode.Background)
                    memoire_son111 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 11.1, 11.2 and 11.2 start es/111.wav,
            ' es/112.wav, and then nothing.
            If valeur_vitesse_pour_son = 11.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son112 = 0 Then
                    My.Computer.Audio.Play("resources/es/112.wav", AudioPlayMode.Background)
                    memoire_son112 = 1
                End If
            End If
            ' With the box checked, 11.3 is skipped here and its flag stays 0 for either language.
            If valeur_vitesse_pour_son = 11.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son113 = 0 Then
                    My.Computer.Audio.Play("resources/es/113.wav", AudioPlayMode.Background)
                    memoire_son113 = 1
                End If
            End If
            ' 11.4 maps to memoire_son114, the same flag the French block uses for 11.4.
            If valeur_vitesse_pour_son = 11.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son114 = 0 Then
                    My.Computer.Audio.Play("resources/es/114.wav", AudioPlayMode.Background)
                    memoire_son114 = 1
                End If
            End If
            ' 11.5 always plays. Its flag memoire_son115 is also used by the French block.
            If valeur_vitesse_pour_son = 11.5 Then
                ' A half step ignores the box, so a muted run under "ES" still hears es/115.wav at
                ' 11.5.
                If memoire_son115 = 0 Then
                    My.Computer.Audio.Play("resources/es/115.wav", AudioPlayMode.Background)
                    memoire_son115 = 1
                End If
            End If
            ' 11.6 maps to es/116.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 11.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son116 = 0 Then
                    My.Computer.Audio.Play("resources/es/116.wav", AudioPlayMode.Background)
                    memoire_son116 = 1
                End If
            End If
            ' Language trace: 11.7 under "ES" sets memoire_son117, so the French block stays
            ' silent at 11.7 after a switch.
            If valeur_vitesse_pour_son = 11.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son117 = 0 Then
                    My.Computer.Audio.Play("resources/es/117.wav", AudioPlayMode.Background)
                    memoire_son117 = 1
                End If
            End If
            ' 11.8 × 10 = 118 gives both memoire_son118 and es/118.wav.
            If valeur_vitesse_pour_son = 11.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son118 = 0 Then
                    My.Computer.Audio.Play("resources/es/118.wav", AudioPlayMode.Background)
                    memoire_son118 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 11.8, 11.9 and 12.0 start es/118.wav,
            ' es/119.wav and es/12.wav.
            If valeur_vitesse_pour_son = 11.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son119 = 0 Then
                    My.Computer.Audio.Play("resources/es/119.wav", AudioPlayMode.Background)
                    memoire_son119 = 1
                End If
            End If
            ' 12 maps to memoire_son12 and es/12.wav.
            If valeur_vitesse_pour_son = 12 Then
                ' A reading that stays at 12 starts es/12.wav once, on its first exact match.
                If memoire_son12 = 0 Then
                    My.Computer.Audio.Play("resources/es/12.wav", AudioPlayMode.Background)
                    memoire_son12 = 1
                End If
            End If
            ' 12.1 maps to memoire_son121 and resources/es/121.wav.
            If valeur_vitesse_pour_son = 12.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son121 = 0 Then
                    My.Computer.Audio.Play("resources/es/121.wav", AudioPlayMode.Background)
                    memoire_son121 = 1
                End If
            End If
            ' With the box checked, this Spanish 12.2 block is skipped without touching
            ' memoire_son122.
            If valeur_vitesse_pour_son = 12.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son122 = 0 Then
                    My.Computer.Audio.Play("resources/es/122.wav", AudioPlayMode.Background)
                    memoire_son122 = 1
                End If
            End If
            ' 12.3 has no exact binary form, so the same exact-match rule as in French applies
            ' here.
            If valeur_vitesse_pour_son = 12.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son123 = 0 Then
                    My.Computer.Audio.Play("resources/es/123.wav", AudioPlayMode.Background)
                    memoire_son123 = 1
                End If
            End If
            ' Trace under "ES" with the box checked: readings 12.4 and then 12.5 start nothing and
            ' then es/125.wav.
            If valeur_vitesse_pour_son = 12.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son124 = 0 Then
                    My.Computer.Audio.Play("resources/es/124.wav", AudioPlayMode.Background)
                    memoire_son124 = 1
                End If
            End If
            ' 12.5 is a half step, played even when the tenths are muted.
            If valeur_vitesse_pour_son = 12.5 Then
                ' 12.5 is 25 / 2, exact in binary, so the first exact reading starts es/125.wav.
                If memoire_son125 = 0 Then
                    My.Computer.Audio.Play("resources/es/125.wav", AudioPlayMode.Background)
                    memoire_son125 = 1
                End If
            End If
            ' 12.6 maps to memoire_son126, shared with the French block for 12.6.
            If valeur_vitesse_pour_son = 12.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son126 = 0 Then
                    My.Computer.Audio.Play("resources/es/126.wav", AudioPlayMode.Background)
                    memoire_son126 = 1
                End If
            End If
            ' The comparison is against 12.7 only; the name 127 does not mean a speed of 127.
            If valeur_vitesse_pour_son = 12.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son127 = 0 Then
                    My.Computer.Audio.Play("resources/es/127.wav", AudioPlayMode.Background)
                    memoire_son127 = 1
                End If
            End If
            ' Reset trace: memoire_son128 is set to 0 elsewhere, and the next exact 12.8 under
            ' "ES" with the box clear starts es/128.wav again.
            If valeur_vitesse_pour_son = 12.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son128 = 0 Then
                    My.Computer.Audio.Play("resources/es/128.wav", AudioPlayMode.Background)
                    memoire_son128 = 1
                End If
            End If
            ' A reading of 12.95 lies between 12.9 and 13 and starts nothing in this branch.
            If valeur_vitesse_pour_son = 12.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son129 = 0 Then
                    My.Computer.Audio.Play("resources/es/129.wav", AudioPlayMode.Background)
                    memoire_son129 = 1
                End If
            End If
            ' 13 maps to es/13.wav.
            If valeur_vitesse_pour_son = 13 Then
                ' memoire_son13 is shared, so 13 already announced in French is silent here.
                If memoire_son13 = 0 Then
                    My.Computer.Audio.Play("resources/es/13.wav", AudioPlayMode.Background)
                    memoire_son13 = 1
                End If
            End If
            ' 13.1 maps to memoire_son131 and es/131.wav, and the block is skipped while CheckBox1
            ' is checked.
            If valeur_vitesse_pour_son = 13.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son131 = 0 Then
                    My.Computer.Audio.Play("resources/es/131.wav", AudioPlayMode.Background)
                    memoire_son131 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 13.1 and 13.2 start es/131.wav and
            ' then es/132.wav.
            If valeur_vitesse_pour_son = 13.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son132 = 0 Then
                    My.Computer.Audio.Play("resources/es/132.wav", AudioPlayMode.Background)
                    memoire_son132 = 1
                End If
            End If
            ' 13.3 maps to es/133.wav. With the box checked, the block is passed over and
            ' memoire_son133 stays 0.
            If valeur_vitesse_pour_son = 13.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son133 = 0 Then
                    My.Computer.Audio.Play("resources/es/133.wav", AudioPlayMode.Background)
                    memoire_son133 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 13.3 and then 13.5 skip 13.4, whose
            ' flag stays 0.
            If valeur_vitesse_pour_son = 13.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son134 = 0 Then
                    My.Computer.Audio.Play("resources/es/134.wav", AudioPlayMode.Background)
                    memoire_son134 = 1
                End If
            End If
            ' 13.5 ignores CheckBox1.
            If valeur_vitesse_pour_son = 13.5 Then
                ' A half step ignores the box, so es/135.wav starts on the first exact 13.5 either
                ' way.
                If memoire_son135 = 0 Then
                    My.Computer.Audio.Play("resources/es/135.wav", AudioPlayMode.Background)
                    memoire_son135 = 1
                End If
            End If
            ' 13.6 × 10 = 136 gives both memoire_son136 and es/136.wav.
            If valeur_vitesse_pour_son = 13.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son136 = 0 Then
                    My.Computer.Audio.Play("resources/es/136.wav", AudioPlayMode.Background)
                    memoire_son136 = 1
                End If
            End If
            ' Language trace: 13.7 under "FR" sets memoire_son137, and this Spanish block then
            ' stays silent at 13.7.
            If valeur_vitesse_pour_son = 13.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son137 = 0 Then
                    My.Computer.Audio.Play("resources/es/137.wav", AudioPlayMode.Background)
                    memoire_son137 = 1
                End If
            End If
            ' 13.8 maps to memoire_son138 and resources/es/138.wav.
            If valeur_vitesse_pour_son = 13.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son138 = 0 Then
                    My.Computer.Audio.Play("resources/es/138.wav", AudioPlayMode.Background)
                    memoire_son138 = 1
                End If
            End If
            ' Falling trace under "ES": readings 14 and then 13.9 start es/139.wav only if 13.9
            ' was not announced in either language before.
            If valeur_vitesse_pour_son = 13.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son139 = 0 Then
                    My.Computer.Audio.Play("resources/es/139.wav", AudioPlayMode.Background)
                    memoire_son139 = 1
                End If
            End If
            ' 14 plays once, on an exact match.
            If valeur_vitesse_pour_son = 14 Then
                ' 14 is an exact Double, so 28 / 2 or CDbl(14) matches this block.
                If memoire_son14 = 0 Then
                    My.Computer.Audio.Play("resources/es/14.wav", AudioPlayMode.Background)
                    memoire_son14 = 1
                End If
            End If
            ' 14.1 maps to memoire_son141 and es/141.wav.
            If valeur_vitesse_pour_son = 14.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son141 = 0 Then
                    My.Computer.Audio.Play("resources/es/141.wav", AudioPlayMode.Background)
                    memoire_son141 = 1
                End If
            End If
            ' With the box checked, this block is skipped and memoire_son142 keeps its value.
            If valeur_vitesse_pour_son = 14.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son142 = 0 Then
                    My.Computer.Audio.Play("resources/es/142.wav", AudioPlayMode.Background)
                    memoire_son142 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: three calls at 14.3 start es/143.wav once.
            If valeur_vitesse_pour_son = 14.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son143 = 0 Then
                    My.Computer.Audio.Play("resources/es/143.wav", AudioPlayMode.Background)
                    memoire_son143 = 1
                End If
            End If
            ' 14.4 maps to es/144.wav. A muted run skips it and still hears es/145.wav at 14.5.
            If valeur_vitesse_pour_son = 14.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son144 = 0 Then
                    My.Computer.Audio.Play("resources/es/144.wav", AudioPlayMode.Background)
                    memoire_son144 = 1
                End If
            End If
            ' 14.5 always plays. The file is es/145.wav.
            If valeur_vitesse_pour_son = 14.5 Then
                ' A speed built from halves reaches 14.5 exactly, so es/145.wav starts on the
                ' first such call.
                If memoire_son145 = 0 Then
                    My.Computer.Audio.Play("resources/es/145.wav", AudioPlayMode.Background)
                    memoire_son145 = 1
                End If
            End If
            ' Language trace: 14.6 under "FR" sets memoire_son146, so a later call under "ES" at
            ' 14.6 is silent.
            If valeur_vitesse_pour_son = 14.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son146 = 0 Then
                    My.Computer.Audio.Play("resources/es/146.wav", AudioPlayMode.Background)
                    memoire_son146 = 1
                End If
            End If
            ' 14.7 × 10 = 147 gives both memoire_son147 and es/147.wav.
            If valeur_vitesse_pour_son = 14.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son147 = 0 Then
                    My.Computer.Audio.Play("resources/es/147.wav", AudioPlayMode.Background)
                    memoire_son147 = 1
                End If
            End If
            ' A nonzero memoire_son148 blocks es/148.wav, whichever branch set it.
            If valeur_vitesse_pour_son = 14.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son148 = 0 Then
                    My.Computer.Audio.Play("resources/es/148.wav", AudioPlayMode.Background)
                    memoire_son148 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 14.8, 14.9 and 15 start es/148.wav,
            ' es/149.wav and es/15.wav.
            If valeur_vitesse_pour_son = 14.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son149 = 0 Then
                    My.Computer.Audio.Play("resources/es/149.wav", AudioPlayMode.Background)
                    memoire_son149 = 1
                End If
            End If
            ' 15 maps to memoire_son15, the same flag as the French block for 15.
            If valeur_vitesse_pour_son = 15 Then
                ' An integer-valued reading of 15 matches this block directly, because 15 is exact
                ' in binary.
                If memoire_son15 = 0 Then
                    My.Computer.Audio.Play("resources/es/15.wav", AudioPlayMode.Background)
                    memoire_son15 = 1
                End If
            End If
            ' 15.1 maps to memoire_son151 and resources/es/151.wav.
            If valeur_vitesse_pour_son = 15.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son151 = 0 Then
                    My.Computer.Audio.Play("resources/es/151.wav", AudioPlayMode.Background)
                    memoire_son151 = 1
                End If
            End If
            ' With the box checked, 15.2 is skipped here just as in the French branch.
            If valeur_vitesse_pour_son = 15.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son152 = 0 Then
                    My.Computer.Audio.Play("resources/es/152.wav", AudioPlayMode.Background)
                    memoire_son152 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 15.2 and then 15.4 skip 15.3, whose
            ' flag stays 0.
            If valeur_vitesse_pour_son = 15.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son153 = 0 Then
                    My.Computer.Audio.Play("resources/es/153.wav", AudioPlayMode.Background)
                    memoire_son153 = 1
                End If
            End If
            ' 15.4 maps to es/154.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 15.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son154 = 0 Then
                    My.Computer.Audio.Play("resources/es/154.wav", AudioPlayMode.Background)
                    memoire_son154 = 1
                End If
            End If
            ' 15.5 is a half step, played regardless of the checkbox.
            If valeur_vitesse_pour_son = 15.5 Then
                ' The first exact 15.5 starts es/155.wav whatever the box state, and
                ' memoire_son155 then blocks it in both languages.
                If memoire_son155 = 0 Then
                    My.Computer.Audio.Play("resources/es/155.wav", AudioPlayMode.Background)
                    memoire_son155 = 1
                End If
            End If
            ' 15.6 × 10 = 156 gives memoire_son156 and es/156.wav.
            If valeur_vitesse_pour_son = 15.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son156 = 0 Then
                    My.Computer.Audio.Play("resources/es/156.wav", AudioPlayMode.Background)
                    memoire_son156 = 1
                End If
            End If
            ' Language trace: 15.7 announced under "ES" leaves the French block silent at 15.7
            ' after a switch back.
            If valeur_vitesse_pour_son = 15.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son157 = 0 Then
                    My.Computer.Audio.Play("resources/es/157.wav", AudioPlayMode.Background)
                    memoire_son157 = 1
                End If
            End If
            ' 15.8 maps to memoire_son158 and resources/es/158.wav.
            If valeur_vitesse_pour_son = 15.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son158 = 0 Then
                    My.Computer.Audio.Play("resources/es/158.wav", AudioPlayMode.Background)
                    memoire_son158 = 1
                End If
            End If
            ' A reading of 15.95 matches neither 15.9 nor 16 in this branch.
            If valeur_vitesse_pour_son = 15.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son159 = 0 Then
                    My.Computer.Audio.Play("resources/es/159.wav", AudioPlayMode.Background)
                    memoire_son159 = 1
                End If
            End If
            ' 16 maps to es/16.wav.
            If valeur_vitesse_pour_son = 16 Then
                ' memoire_son16 is shared, so es/16.wav never follows an earlier French
                ' announcement of 16.
                If memoire_son16 = 0 Then
                    My.Computer.Audio.Play("resources/es/16.wav", AudioPlayMode.Background)
                    memoire_son16 = 1
                End If
            End If
            ' 16.1 maps to memoire_son161 and es/161.wav, and the block is skipped while CheckBox1
            ' is checked.
            If valeur_vitesse_pour_son = 16.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son161 = 0 Then
                    My.Computer.Audio.Play("resources/es/161.wav", AudioPlayMode.Background)
                    memoire_son161 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 16.1 and 16.2 start es/161.wav and
            ' then es/162.wav.
            If valeur_vitesse_pour_son = 16.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son162 = 0 Then
                    My.Computer.Audio.Play("resources/es/162.wav", AudioPlayMode.Background)
                    memoire_son162 = 1
                End If
            End If
            ' 16.3 has no exact binary form, so only a reading equal to this literal's Double
            ' starts es/163.wav.
            If valeur_vitesse_pour_son = 16.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son163 = 0 Then
                    My.Computer.Audio.Play("resources/es/163.wav", AudioPlayMode.Background)
                    memoire_son163 = 1
                End If
            End If
            ' With the box checked, 16.4 is skipped and its flag stays 0 for both languages.
            If valeur_vitesse_pour_son = 16.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son164 = 0 Then
                    My.Computer.Audio.Play("resources/es/164.wav", AudioPlayMode.Background)
                    memoire_son164 = 1
                End If
            End If
            ' 16.5 always plays.
            If valeur_vitesse_pour_son = 16.5 Then
                ' 16.5 is exact in binary, so half-step readings reach es/165.wav without
                ' rounding.
                If memoire_son165 = 0 Then
                    My.Computer.Audio.Play("resources/es/165.wav", AudioPlayMode.Background)
                    memoire_son165 = 1
                End If
            End If
            ' 16.6 maps to memoire_son166, shared with the French block.
            If valeur_vitesse_pour_son = 16.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son166 = 0 Then
                    My.Computer.Audio.Play("resources/es/166.wav", AudioPlayMode.Background)
                    memoire_son166 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 16.7, 16.7 and 16.8 start es/167.wav,
            ' nothing, and es/168.wav.
            If valeur_vitesse_pour_son = 16.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son167 = 0 Then
                    My.Computer.Audio.Play("resources/es/167.wav", AudioPlayMode.Background)
                    memoire_son167 = 1
                End If
            End If
            ' 16.8 × 10 = 168 gives both memoire_son168 and es/168.wav.
            If valeur_vitesse_pour_son = 16.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son168 = 0 Then
                    My.Computer.Audio.Play("resources/es/168.wav", AudioPlayMode.Background)
                    memoire_son168 = 1
                End If
            End If
            ' Falling trace under "ES": readings 17 and then 16.9 start es/169.wav only if 16.9
            ' was never announced.
            If valeur_vitesse_pour_son = 16.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son169 = 0 Then
                    My.Computer.Audio.Play("resources/es/169.wav", AudioPlayMode.Background)
                    memoire_son169 = 1
                End If
            End If
            ' 17 maps to memoire_son17.
            If valeur_vitesse_pour_son = 17 Then
                ' A reading that stays at 17 starts es/17.wav only on the first call.
                If memoire_son17 = 0 Then
                    My.Computer.Audio.Play("resources/es/17.wav", AudioPlayMode.Background)
                    memoire_son17 = 1
                End If
            End If
            ' 17.1 maps to memoire_son171 and resources/es/171.wav.
            If valeur_vitesse_pour_son = 17.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son171 = 0 Then
                    My.Computer.Audio.Play("resources/es/171.wav", AudioPlayMode.Background)
                    memoire_son171 = 1
                End If
            End If
            ' With the box checked, this 17.2 block is skipped without changing memoire_son172.
            If valeur_vitesse_pour_son = 17.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son172 = 0 Then
                    My.Computer.Audio.Play("resources/es/172.wav", AudioPlayMode.Background)
                    memoire_son172 = 1
                End If
            End If
            ' Language trace: 17.3 under "FR" sets memoire_son173, so the Spanish block stays
            ' silent at 17.3.
            If valeur_vitesse_pour_son = 17.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son173 = 0 Then
                    My.Computer.Audio.Play("resources/es/173.wav", AudioPlayMode.Background)
                    memoire_son173 = 1
                End If
            End If
            ' 17.4 maps to es/174.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 17.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son174 = 0 Then
                    My.Computer.Audio.Play("resources/es/174.wav", AudioPlayMode.Background)
                    memoire_son174 = 1
                End If
            End If
            ' 17.5 ignores CheckBox1 and maps to es/175.wav.
            If valeur_vitesse_pour_son = 17.5 Then
                ' A muted run under "ES" between 17 and 18 hears es/17.wav, es/175.wav and
                ' es/18.wav only.
                If memoire_son175 = 0 Then
                    My.Computer.Audio.Play("resources/es/175.wav", AudioPlayMode.Background)
                    memoire_son175 = 1
                End If
            End If
            ' 17.6 × 10 = 176 gives memoire_son176 and es/176.wav.
            If valeur_vitesse_pour_son = 17.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son176 = 0 Then
                    My.Computer.Audio.Play("resources/es/176.wav", AudioPlayMode.Background)
                    memoire_son176 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 17.6 and 17.8 skip 17.7, whose flag
            ' stays 0.
            If valeur_vitesse_pour_son = 17.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son177 = 0 Then
                    My.Computer.Audio.Play("resources/es/177.wav", AudioPlayMode.Background)
                    memoire_son177 = 1
                End If
            End If
            ' 17.8 maps to memoire_son178 and resources/es/178.wav.
            If valeur_vitesse_pour_son = 17.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son178 = 0 Then
                    My.Computer.Audio.Play("resources/es/178.wav", AudioPlayMode.Background)
                    memoire_son178 = 1
                End If
            End If
            ' A reading of 17.95 lies between 17.9 and 18 and starts nothing.
            If valeur_vitesse_pour_son = 17.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son179 = 0 Then
                    My.Computer.Audio.Play("resources/es/179.wav", AudioPlayMode.Background)
                    memoire_son179 = 1
                End If
            End If
            ' 18 maps to es/18.wav.
            If valeur_vitesse_pour_son = 18 Then
                ' 18 is an exact Double, so an integer-valued reading matches this block directly.
                If memoire_son18 = 0 Then
                    My.Computer.Audio.Play("resources/es/18.wav", AudioPlayMode.Background)
                    memoire_son18 = 1
                End If
            End If
            ' 18.1 maps to memoire_son181 and es/181.wav.
            If valeur_vitesse_pour_son = 18.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son181 = 0 Then
                    My.Computer.Audio.Play("resources/es/181.wav", AudioPlayMode.Background)
                    memoire_son181 = 1
                End If
            End If
            ' With the box checked, 18.2 is passed over and memoire_son182 keeps its value.
            If valeur_vitesse_pour_son = 18.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son182 = 0 Then
                    My.Computer.Audio.Play("resources/es/182.wav", AudioPlayMode.Background)
                    memoire_son182 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: three calls at 18.3 start es/183.wav once.
            If valeur_vitesse_pour_son = 18.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son183 = 0 Then
                    My.Computer.Audio.Play("resources/es/183.wav", AudioPlayMode.Background)
                    memoire_son183 = 1
                End If
            End If
            ' 18.4 maps to es/184.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 18.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son184 = 0 Then
                    My.Computer.Audio.Play("resources/es/184.wav", AudioPlayMode.Background)
                    memoire_son184 = 1
                End If
            End If
            ' 18.5 is a half step that always plays.
            If valeur_vitesse_pour_son = 18.5 Then
                ' The first exact 18.5 starts es/185.wav whatever the box state.
                If memoire_son185 = 0 Then
                    My.Computer.Audio.Play("resources/es/185.wav", AudioPlayMode.Background)
                    memoire_son185 = 1
                End If
            End If
            ' 18.6 × 10 = 186 gives both memoire_son186 and es/186.wav.
            If valeur_vitesse_pour_son = 18.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son186 = 0 Then
                    My.Computer.Audio.Play("resources/es/186.wav", AudioPlayMode.Background)
                    memoire_son186 = 1
                End If
            End If
            ' Language trace: 18.7 under "ES" sets memoire_son187, and the French block stays
            ' silent at 18.7.
            If valeur_vitesse_pour_son = 18.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son187 = 0 Then
                    My.Computer.Audio.Play("resources/es/187.wav", AudioPlayMode.Background)
                    memoire_son187 = 1
                End If
            End If
            ' Reset trace: memoire_son188 set back to 0 lets the next exact 18.8 with the box
            ' clear start es/188.wav again.
            If valeur_vitesse_pour_son = 18.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son188 = 0 Then
                    My.Computer.Audio.Play("resources/es/188.wav", AudioPlayMode.Background)
                    memoire_son188 = 1
                End If
            End If
            ' 18.9 maps to memoire_son189 and resources/es/189.wav.
            If valeur_vitesse_pour_son = 18.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son189 = 0 Then
                    My.Computer.Audio.Play("resources/es/189.wav", AudioPlayMode.Background)
                    memoire_son189 = 1
                End If
            End If
            ' 19 maps to memoire_son19.
            If valeur_vitesse_pour_son = 19 Then
                ' memoire_son19 is shared, so 19 announced in French is silent here.
                If memoire_son19 = 0 Then
                    My.Computer.Audio.Play("resources/es/19.wav", AudioPlayMode.Background)
                    memoire_son19 = 1
                End If
            End If
            ' 19.1 maps to memoire_son191 and es/191.wav, and the block is skipped while CheckBox1
            ' is checked.
            If valeur_vitesse_pour_son = 19.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son191 = 0 Then
                    My.Computer.Audio.Play("resources/es/191.wav", AudioPlayMode.Background)
                    memoire_son191 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 19.1 and 19.2 start es/191.wav and
            ' then es/192.wav.
            If valeur_vitesse_pour_son = 19.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son192 = 0 Then
                    My.Computer.Audio.Play("resources/es/192.wav", AudioPlayMode.Background)
                    memoire_son192 = 1
                End If
            End If
            ' 19.3 maps to es/193.wav. With the box checked, memoire_son193 stays 0.
            If valeur_vitesse_pour_son = 19.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son193 = 0 Then
                    My.Computer.Audio.Play("resources/es/193.wav", AudioPlayMode.Background)
                    memoire_son193 = 1
                End If
            End If
            ' Trace under "ES" with the box checked: readings 19.4 and 19.5 start nothing and then
            ' es/195.wav.
            If valeur_vitesse_pour_son = 19.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son194 = 0 Then
                    My.Computer.Audio.Play("resources/es/194.wav", AudioPlayMode.Background)
                    memoire_son194 = 1
                End If
            End If
            ' 19.5 always plays, even with the tenths muted.
            If valeur_vitesse_pour_son = 19.5 Then
                ' 19.5 is exact in binary, so a half-step reading matches this block without
                ' rounding.
                If memoire_son195 = 0 Then
                    My.Computer.Audio.Play("resources/es/195.wav", AudioPlayMode.Background)
                    memoire_son195 = 1
                End If
            End If
            ' 19.6 × 10 = 196 gives memoire_son196 and es/196.wav.
            If valeur_vitesse_pour_son = 19.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son196 = 0 Then
                    My.Computer.Audio.Play("resources/es/196.wav", AudioPlayMode.Background)
                    memoire_son196 = 1
                End If
            End If
            ' Language trace: 19.7 under "FR" sets memoire_son197, so this block is silent at
            ' 19.7.
            If valeur_vitesse_pour_son = 19.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son197 = 0 Then
                    My.Computer.Audio.Play("resources/es/197.wav", AudioPlayMode.Background)
                    memoire_son197 = 1
                End If
            End If
            ' 19.8 maps to memoire_son198 and resources/es/198.wav.
            If valeur_vitesse_pour_son = 19.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son198 = 0 Then
                    My.Computer.Audio.Play("resources/es/198.wav", AudioPlayMode.Background)
                    memoire_son198 = 1
                End If
            End If
            ' A reading of 19.95 matches neither 19.9 nor 20 in this branch.
            If valeur_vitesse_pour_son = 19.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son199 = 0 Then
                    My.Computer.Audio.Play("resources/es/199.wav", AudioPlayMode.Background)
                    memoire_son199 = 1
                End If
            End If
            ' 20 maps to es/20.wav, and 20.1 maps to es/201.wav.
            If valeur_vitesse_pour_son = 20 Then
                ' An integer-valued reading of 20 matches directly, since 20 is exact in binary.
                If memoire_son20 = 0 Then
                    My.Computer.Audio.Play("resources/es/20.wav", AudioPlayMode.Background)
                    memoire_son20 = 1
                End If
            End If
            ' 20.1 maps to 201, which has no block of its own as a speed, so the name is
            ' unambiguous.
            If valeur_vitesse_pour_son = 20.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son201 = 0 Then
                    My.Computer.Audio.Play("resources/es/201.wav", AudioPlayMode.Background)
                    memoire_son201 = 1
                End If
            End If
            ' With the box checked, 20.2 is skipped and memoire_son202 keeps its value.
            If valeur_vitesse_pour_son = 20.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son202 = 0 Then
                    My.Computer.Audio.Play("resources/es/202.wav", AudioPlayMode.Background)
                    memoire_son202 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 20.2 and then 20.4 skip 20.3, whose
            ' flag stays 0.
            If valeur_vitesse_pour_son = 20.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son203 = 0 Then
                    My.Computer.Audio.Play("resources/es/203.wav", AudioPlayMode.Background)
                    memoire_son203 = 1
                End If
            End If
            ' 20.4 maps to es/204.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 20.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son204 = 0 Then
                    My.Computer.Audio.Play("resources/es/204.wav", AudioPlayMode.Background)
                    memoire_son204 = 1
                End If
            End If
            ' 20.5 ignores CheckBox1.
            If valeur_vitesse_pour_son = 20.5 Then
                ' The first exact 20.5 starts es/205.wav, and memoire_son205 then blocks it in
                ' both languages.
                If memoire_son205 = 0 Then
                    My.Computer.Audio.Play("resources/es/205.wav", AudioPlayMode.Background)
                    memoire_son205 = 1
                End If
            End If
            ' 20.6 × 10 = 206 gives memoire_son206 and es/206.wav.
            If valeur_vitesse_pour_son = 20.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son206 = 0 Then
                    My.Computer.Audio.Play("resources/es/206.wav", AudioPlayMode.Background)
                    memoire_son206 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: three calls at 20.7 start es/207.wav once.
            If valeur_vitesse_pour_son = 20.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son207 = 0 Then
                    My.Computer.Audio.Play("resources/es/207.wav", AudioPlayMode.Background)
                    memoire_son207 = 1
                End If
            End If
            ' Language trace: 20.8 announced in Spanish leaves the French block silent at 20.8
            ' after a switch.
            If valeur_vitesse_pour_son = 20.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son208 = 0 Then
                    My.Computer.Audio.Play("resources/es/208.wav", AudioPlayMode.Background)
                    memoire_son208 = 1
                End If
            End If
            ' 20.9 maps to memoire_son209 and resources/es/209.wav.
            If valeur_vitesse_pour_son = 20.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son209 = 0 Then
                    My.Computer.Audio.Play("resources/es/209.wav", AudioPlayMode.Background)
                    memoire_son209 = 1
                End If
            End If
            ' 21 maps to memoire_son21.
            If valeur_vitesse_pour_son = 21 Then
                ' A reading that stays at 21 starts es/21.wav only on the first call.
                If memoire_son21 = 0 Then
                    My.Computer.Audio.Play("resources/es/21.wav", AudioPlayMode.Background)
                    memoire_son21 = 1
                End If
            End If
            ' 21.1 maps to memoire_son211 and es/211.wav.
            If valeur_vitesse_pour_son = 21.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son211 = 0 Then
                    My.Computer.Audio.Play("resources/es/211.wav", AudioPlayMode.Background)
                    memoire_son211 = 1
                End If
            End If
            ' With the box checked, this 21.2 block is skipped without changing memoire_son212.
            If valeur_vitesse_pour_son = 21.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son212 = 0 Then
                    My.Computer.Audio.Play("resources/es/212.wav", AudioPlayMode.Background)
                    memoire_son212 = 1
                End If
            End If
            ' 21.3 has no exact binary form, so only a reading equal to this literal's Double
            ' starts es/213.wav.
            If valeur_vitesse_pour_son = 21.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son213 = 0 Then
                    My.Computer.Audio.Play("resources/es/213.wav", AudioPlayMode.Background)
                    memoire_son213 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 21.4 and 21.5 start es/214.wav and
            ' then es/215.wav.
            If valeur_vitesse_pour_son = 21.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son214 = 0 Then
                    My.Computer.Audio.Play("resources/es/214.wav", AudioPlayMode.Background)
                    memoire_son214 = 1
                End If
            End If
            ' 21.5 always plays.
            If valeur_vitesse_pour_son = 21.5 Then
                ' 21.5 is exact in binary, and the box state does not affect this block.
                If memoire_son215 = 0 Then
                    My.Computer.Audio.Play("resources/es/215.wav", AudioPlayMode.Background)
                    memoire_son215 = 1
                End If
            End If
            ' 21.6 × 10 = 216 gives both memoire_son216 and es/216.wav.
            If valeur_vitesse_pour_son = 21.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son216 = 0 Then
                    My.Computer.Audio.Play("resources/es/216.wav", AudioPlayMode.Background)
                    memoire_son216 = 1
                End If
            End If
            ' Language trace: 21.7 under "FR" sets memoire_son217, so the Spanish block stays
            ' silent at 21.7.
            If valeur_vitesse_pour_son = 21.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son217 = 0 Then
                    My.Computer.Audio.Play("resources/es/217.wav", AudioPlayMode.Background)
                    memoire_son217 = 1
                End If
            End If
            ' 21.8 maps to es/218.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 21.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son218 = 0 Then
                    My.Computer.Audio.Play("resources/es/218.wav", AudioPlayMode.Background)
                    memoire_son218 = 1
                End If
            End If
            ' Falling trace under "ES": readings 22 and then 21.9 start es/219.wav only if 21.9
            ' was never announced.
            If valeur_vitesse_pour_son = 21.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son219 = 0 Then
                    My.Computer.Audio.Play("resources/es/219.wav", AudioPlayMode.Background)
                    memoire_son219 = 1
                End If
            End If
            ' 22 maps to es/22.wav.
            If valeur_vitesse_pour_son = 22 Then
                ' 22 is an exact Double, so 44 / 2 matches this block.
                If memoire_son22 = 0 Then
                    My.Computer.Audio.Play("resources/es/22.wav", AudioPlayMode.Background)
                    memoire_son22 = 1
                End If
            End If
            ' 22.1 maps to memoire_son221 and resources/es/221.wav.
            If valeur_vitesse_pour_son = 22.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son221 = 0 Then
                    My.Computer.Audio.Play("resources/es/221.wav", AudioPlayMode.Background)
                    memoire_son221 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 22.1, 22.2 and 22.2 start es/221.wav,
            ' es/222.wav, and then nothing.
            If valeur_vitesse_pour_son = 22.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son222 = 0 Then
                    My.Computer.Audio.Play("resources/es/222.wav", AudioPlayMode.Background)
                    memoire_son222 = 1
                End If
            End If
            ' With the box checked, 22.3 is passed over and memoire_son223 stays 0.
            If valeur_vitesse_pour_son = 22.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son223 = 0 Then
                    My.Computer.Audio.Play("resources/es/223.wav", AudioPlayMode.Background)
                    memoire_son223 = 1
                End If
            End If
            ' 22.4 maps to es/224.wav. A muted run skips it and still hears es/225.wav.
            If valeur_vitesse_pour_son = 22.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son224 = 0 Then
                    My.Computer.Audio.Play("resources/es/224.wav", AudioPlayMode.Background)
                    memoire_son224 = 1
                End If
            End If
            ' 22.5 is a half step, played regardless of the checkbox.
            If valeur_vitesse_pour_son = 22.5 Then
                ' The first exact 22.5 starts es/225.wav whatever the box state.
                If memoire_son225 = 0 Then
                    My.Computer.Audio.Play("resources/es/225.wav", AudioPlayMode.Background)
                    memoire_son225 = 1
                End If
            End If
            ' 22.6 × 10 = 226 gives memoire_son226 and es/226.wav.
            If valeur_vitesse_pour_son = 22.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son226 = 0 Then
                    My.Computer.Audio.Play("resources/es/226.wav", AudioPlayMode.Background)
                    memoire_son226 = 1
                End If
            End If
            ' Language trace: 22.7 under "ES" sets memoire_son227, and the French block stays
            ' silent at 22.7.
            If valeur_vitesse_pour_son = 22.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son227 = 0 Then
                    My.Computer.Audio.Play("resources/es/227.wav", AudioPlayMode.Background)
                    memoire_son227 = 1
                End If
            End If
            ' A nonzero memoire_son228 blocks es/228.wav, whichever branch set it.
            If valeur_vitesse_pour_son = 22.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son228 = 0 Then
                    My.Computer.Audio.Play("resources/es/228.wav", AudioPlayMode.Background)
                    memoire_son228 = 1
                End If
            End If
            ' 22.9 maps to memoire_son229 and resources/es/229.wav.
            If valeur_vitesse_pour_son = 22.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son229 = 0 Then
                    My.Computer.Audio.Play("resources/es/229.wav", AudioPlayMode.Background)
                    memoire_son229 = 1
                End If
            End If
            ' 23 maps to memoire_son23.
            If valeur_vitesse_pour_son = 23 Then
                ' memoire_son23 is shared, so 23 already announced in French is silent here.
                If memoire_son23 = 0 Then
                    My.Computer.Audio.Play("resources/es/23.wav", AudioPlayMode.Background)
                    memoire_son23 = 1
                End If
            End If
            ' 23.1 maps to memoire_son231 and es/231.wav, and the block is skipped while CheckBox1
            ' is checked.
            If valeur_vitesse_pour_son = 23.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son231 = 0 Then
                    My.Computer.Audio.Play("resources/es/231.wav", AudioPlayMode.Background)
                    memoire_son231 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 23.1 and 23.2 start es/231.wav and
            ' then es/232.wav.
            If valeur_vitesse_pour_son = 23.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son232 = 0 Then
                    My.Computer.Audio.Play("resources/es/232.wav", AudioPlayMode.Background)
                    memoire_son232 = 1
                End If
            End If
            ' With the box checked, 23.3 is skipped and its flag stays 0 for both languages.
            If valeur_vitesse_pour_son = 23.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son233 = 0 Then
                    My.Computer.Audio.Play("resources/es/233.wav", AudioPlayMode.Background)
                    memoire_son233 = 1
                End If
            End If
            ' 23.4 maps to es/234.wav and memoire_son234.
            If valeur_vitesse_pour_son = 23.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son234 = 0 Then
                    My.Computer.Audio.Play("resources/es/234.wav", AudioPlayMode.Background)
                    memoire_son234 = 1
                End If
            End If
            ' 23.5 always plays.
            If valeur_vitesse_pour_son = 23.5 Then
                ' 23.5 is exact in binary, so half-step readings reach es/235.wav without
                ' rounding.
                If memoire_son235 = 0 Then
                    My.Computer.Audio.Play("resources/es/235.wav", AudioPlayMode.Background)
                    memoire_son235 = 1
                End If
            End If
            ' 23.6 × 10 = 236 gives both memoire_son236 and es/236.wav.
            If valeur_vitesse_pour_son = 23.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son236 = 0 Then
                    My.Computer.Audio.Play("resources/es/236.wav", AudioPlayMode.Background)
                    memoire_son236 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: readings 23.6 and 23.8 skip 23.7, whose flag
            ' stays 0.
            If valeur_vitesse_pour_son = 23.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son237 = 0 Then
                    My.Computer.Audio.Play("resources/es/237.wav", AudioPlayMode.Background)
                    memoire_son237 = 1
                End If
            End If
            ' Reset trace: memoire_son238 set back to 0 lets the next exact 23.8 with the box
            ' clear start es/238.wav again.
            If valeur_vitesse_pour_son = 23.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son238 = 0 Then
                    My.Computer.Audio.Play("resources/es/238.wav", AudioPlayMode.Background)
                    memoire_son238 = 1
                End If
            End If
            ' A reading of 23.95 matches neither 23.9 nor 24 in this branch.
            If valeur_vitesse_pour_son = 23.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son239 = 0 Then
                    My.Computer.Audio.Play("resources/es/239.wav", AudioPlayMode.Background)
                    memoire_son239 = 1
                End If
            End If
            ' 24 maps to es/24.wav.
            If valeur_vitesse_pour_son = 24 Then
                ' An integer-valued reading of 24 matches this block directly.
                If memoire_son24 = 0 Then
                    My.Computer.Audio.Play("resources/es/24.wav", AudioPlayMode.Background)
                    memoire_son24 = 1
                End If
            End If
            ' 24.1 maps to memoire_son241 and resources/es/241.wav.
            If valeur_vitesse_pour_son = 24.1 And Form1.CheckBox1.Checked = False Then
                If memoire_son241 = 0 Then
                    My.Computer.Audio.Play("resources/es/241.wav", AudioPlayMode.Background)
                    memoire_son241 = 1
                End If
            End If
            ' With the box checked, this 24.2 block is skipped and memoire_son242 keeps its value.
            If valeur_vitesse_pour_son = 24.2 And Form1.CheckBox1.Checked = False Then
                If memoire_son242 = 0 Then
                    My.Computer.Audio.Play("resources/es/242.wav", AudioPlayMode.Background)
                    memoire_son242 = 1
                End If
            End If
            ' Trace under "ES" with the box clear: three calls at 24.3 start es/243.wav once.
            If valeur_vitesse_pour_son = 24.3 And Form1.CheckBox1.Checked = False Then
                If memoire_son243 = 0 Then
                    My.Computer.Audio.Play("resources/es/243.wav", AudioPlayMode.Background)
                    memoire_son243 = 1
                End If
            End If
            ' 24.4 maps to es/244.wav, and the block is skipped while CheckBox1 is checked.
            If valeur_vitesse_pour_son = 24.4 And Form1.CheckBox1.Checked = False Then
                If memoire_son244 = 0 Then
                    My.Computer.Audio.Play("resources/es/244.wav", AudioPlayMode.Background)
                    memoire_son244 = 1
                End If
            End If
            ' 24.5 ignores CheckBox1.
            If valeur_vitesse_pour_son = 24.5 Then
                ' 24.5 is the last half step. The first exact match starts es/245.wav whatever the
                ' box state.
                If memoire_son245 = 0 Then
                    My.Computer.Audio.Play("resources/es/245.wav", AudioPlayMode.Background)
                    memoire_son245 = 1
                End If
            End If
            ' 24.6 × 10 = 246 gives memoire_son246 and es/246.wav.
            If valeur_vitesse_pour_son = 24.6 And Form1.CheckBox1.Checked = False Then
                If memoire_son246 = 0 Then
                    My.Computer.Audio.Play("resources/es/246.wav", AudioPlayMode.Background)
                    memoire_son246 = 1
                End If
            End If
            ' Language trace: 24.7 under "FR" sets memoire_son247, so this block stays silent at
            ' 24.7.
            If valeur_vitesse_pour_son = 24.7 And Form1.CheckBox1.Checked = False Then
                If memoire_son247 = 0 Then
                    My.Computer.Audio.Play("resources/es/247.wav", AudioPlayMode.Background)
                    memoire_son247 = 1
                End If
            End If
            ' 24.8 maps to memoire_son248 and resources/es/248.wav.
            If valeur_vitesse_pour_son = 24.8 And Form1.CheckBox1.Checked = False Then
                If memoire_son248 = 0 Then
                    My.Computer.Audio.Play("resources/es/248.wav", AudioPlayMode.Background)
                    memoire_son248 = 1
                End If
            End If
            ' 24.9 is the last tenth in the Spanish branch. The block for 25 that follows has no
            ' checkbox term.
            If valeur_vitesse_pour_son = 24.9 And Form1.CheckBox1.Checked = False Then
                If memoire_son249 = 0 Then
                    My.Computer.Audio.Play("resources/es/249.wav", AudioPlayMode.Background)
                    memoire_son249 = 1
                End If
            End If
            ' 25 is the last Spanish block. Speeds above 25 play nothing in either language.
            If valeur_vitesse_pour_son = 25 Then
                ' memoire_son25 is shared with the French block, so 25 is announced at most once
                ' across both languages.
                If memoire_son25 = 0 Then
                    ' A reading of exactly 25 under "ES" with memoire_son25 at 0 starts
                    ' resources/es/25.wav.
                    My.Computer.Audio.Play("resources/es/25.wav", AudioPlayMode.Background)
                    ' Once this flag is 1, no call at 25 plays anything in either branch until
                    ' other code sets it back to 0.
                    memoire_son25 = 1
                End If
            End If
        End If
    End Sub
End Module
