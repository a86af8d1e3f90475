''' <summary>
''' Sets the captions of the main window, the activation window, the preferences window and the
''' registration window from a language code stored in the application settings. For "FR" or "ES" it
''' writes one fixed string into the Text property of each named control, and any other value writes
''' nothing. The forms are reached through their Visual Basic default instances, so the captions
''' land only on those instances. A form opened with New, or a default instance created again after
''' being disposed, shows its designer captions until this procedure runs again.
''' </summary>
Module langue
    ''' <summary>
    ''' It takes no arguments and its only input is My.Settings.langue, so the setting must hold the
    ''' wanted code before the call. Calling it again with the same code only rewrites the same
    ''' strings.
    ''' </summary>
    Sub language()
        ' The three tests are separate If blocks rather than ElseIf, but each compares the same
        ' setting against a different literal, so at most one block's assignments run per call. An
        ' empty or unrecognised setting matches none of them.
        If My.Settings.langue = "FR" Then

            ' The main form's window title is written again by the "ES" branch, so whichever
            ' branch ran last decides it.
            Form1.Text = "Stridelab et Pacefield présentent: VMAE2012, logiciel de test de VMA"

            ' The language menu's caption names two languages and is written identically in the
            ' "ES" branch, so this entry looks the same whichever language is active.
            Form1.LangueToolStripMenuItem.Text = "Idioma/Langue"
            Form1.ToolStripMenuItem1.Text = "Configuration"
            Form1.PréferencesToolStripMenuItem.Text = "Préférences"
            Form1.ToolStripMenuItem2.Text = "Aide"
            Form1.AideToolStripMenuItem.Text = "Aide"
            Form1.VersionToolStripMenuItem.Text = "Information"
            Form1.GarvanocomToolStripMenuItem.Text = "Stridelab"
            Form1.ToolStripMenuItem3.Text = "Enregistrement"

            ' Only TabPage1 of the main form is renamed, so any other tab keeps its designer
            ' caption.
            Form1.TabPage1.Text = "Test"
            Form1.GroupBox2.Text = "Parametrage du test de VMA"

            ' Label1 to Label4 caption the four test parameters: track length, number of
            ' intervals, start speed and acceleration.
            Form1.Label1.Text = "Longueur de la piste"
            Form1.Label2.Text = "Nombre d'intervales"
            Form1.Label3.Text = "Vitesse de départ"
            Form1.Label4.Text = "Accélération de"
            Form1.Button9.Text = "Choix du jeu de paramètres"
            ' Label8 and Label25 both get the seconds unit. Read together with Label4 and Label7
            ' they form the phrase "acceleration of ... every ... seconds", so rewording one of
            ' them usually means rewording its neighbours too.
            Form1.Label8.Text = "secondes"
            Form1.Label25.Text = "secondes"
            Form1.Label7.Text = "toutes les"
            ' Button2 and Button3 get the start and stop captions. Only their text is set here,
            ' not their enabled state.
            Form1.Button2.Text = "Départ du test"
            Form1.Button3.Text = "Arrêt du test"
            Form1.GroupBox6.Text = "Test VMA sélectionné"
            Form1.Button1.Text = "Test VMA"
            Form1.Button10.Text = "Test TMI"
            ' GroupBox4 frames the live readouts captioned next: distance and time between markers
            ' (Label9, Label10), distance covered (Label11) and elapsed time (Label12).
            Form1.GroupBox4.Text = "Vitesse actuelle"
            Form1.Label9.Text = "Distance entre les plots"
            Form1.Label10.Text = "Temps entre les plots"
            Form1.Label11.Text = "Distance effectuée"
            Form1.Label12.Text = "Test en cours depuis"
            Form1.Button11.Text = "Calculer la distance entre les plots"
            Form1.Button7.Text = "Réglage du volume"
            ' CheckBox1 gets the caption that limits speed announcements to 0.5 km/h steps.
            ' CheckBox2, a few lines below, gets the caption that turns announcements on at all.
            Form1.CheckBox1.Text = "Ennoncé des vitesses seulement tous les 0.5km/h"
            Form1.Button5.Text = "Quittez VMAE2012"
            ' This status text is assigned once here, whatever state the test is in when the
            ' procedure runs.
            Form1.ToolStripStatusLabel2.Text = "Test en cours"
            Form1.GroupBox1.Text = "Réglage du son"
            Form1.CheckBox2.Text = "Activation de l'énoncé des vitesses"
            Form1.Button4.Text = "Rejoins nous sur STRIDELAB"

            'modifs form 3
            Form3.Text = "VMAE2012. Activation du logiciel"
            ' Label4 of the activation window quotes Button3's caption between << >>. In both
            ' languages the quoted words match that caption apart from its leading space, so the
            ' two strings must change together.
            Form3.Label4.Text = "VMAE ne peut fonctionner pleinement sans une clef d'activation. Afin de vous la  procurer, cliquez sur le bouton <<Demander votre clef>>"
            Form3.Button3.Text = " Demander votre clef"
            Form3.Label5.Text = "Une fois celle-ci obtenue, rentrez la dans la zone texte suivante et validez."
            Form3.Button5.Text = "Effacer"
            Form3.Button1.Text = "Valider"
            ' Label6 quotes Button4's caption in the same << >> way.
            Form3.Button4.Text = "RAZ Clef"
            Form3.Label6.Text = "Si vous désirez initialiser la clef cliquez sur <<RAZ clef>>"
            Form3.Button2.Text = "Quittez"

            'modifs form 4
            Form4.Text = " VMAE2012 préférences"
            ' In the preferences window, Button1 and Button4 are captioned for choosing and
            ' listening to the beep sound.
            Form4.Button1.Text = "Choix du beep"
            Form4.Button4.Text = "Ecouter"
            ' The four parameter sets repeat one layout of five labels: lap distance, interval
            ' count, start speed, acceleration, and acceleration period in seconds. Set 1 uses
            ' Label1 to Label5, set 2 uses Label6 to Label10 and set 3 uses Label11 to Label15.
            Form4.GroupBox1.Text = "Jeu de paramètres 1"
            Form4.Label1.Text = "Distance du tour de piste"
            Form4.Label2.Text = "Nombre d'intervales"
            Form4.Label3.Text = "Vitesse de départ du test (km/h)"
            Form4.Label4.Text = "Accélération (km/h)"
            Form4.Label5.Text = "Accélération toutes les (sec.):"
            Form4.GroupBox2.Text = "Jeu de paramètres 2"
            Form4.Label6.Text = "Distance du tour de piste"
            Form4.Label7.Text = "Nombre d'intervales"
            Form4.Label8.Text = "Vitesse de départ du test (km/h)"
            Form4.Label9.Text = "Accélération (km/h)"
            Form4.Label10.Text = "Accélération toutes les (sec.):"
            Form4.GroupBox3.Text = "Jeu de paramètres 3"
            Form4.Label11.Text = "Distance du tour de piste"
            Form4.Label12.Text = "Nombre d'intervales"
            Form4.Label13.Text = "Vitesse de départ du test (km/h)"
            Form4.Label14.Text = "Accélération (km/h)"
            Form4.Label15.Text = "Accélération toutes les (sec.):"
            ' Set 4 uses Label16 to Label19 plus Label20, which this branch assigns after the
            ' check boxes and buttons. Each line writes one independent property, so the order of
            ' these assignments has no effect.
            Form4.GroupBox4.Text = "Jeu de paramètres 4"
            Form4.Label16.Text = "Distance du tour de piste"
            Form4.Label17.Text = "Nombre d'intervales"
            Form4.Label18.Text = "Vitesse de départ du test (km/h)"
            Form4.Label19.Text = "Accélération (km/h)"
            ' These two check boxes caption the audio warning messages and the spoken speed
            ' announcements in the preferences window.
            Form4.CheckBox1.Text = "Messages audio d'avertissement"
            Form4.CheckBox2.Text = "Annonce audio des vitesses"
            Form4.Button2.Text = "Fermer la fenêtre"
            Form4.Button3.Text = "Appliquer"
            Form4.Label20.Text = "Accélération toutes les (sec.):"

            'form enregistrement

            utilisateur.Text = "VMAE2012 Formulaire d'enregistrement "
            ' The registration window's labels spell out the steps for getting the activation key.
            ' Their numbering matches the "(1)", "(2)" and "(3)" prefixes set below on GroupBox2,
            ' Button3 and Button6, so renumbering a step means editing both places.
            utilisateur.GroupBox1.Text = "Important"
            utilisateur.Label1.Text = "Afin d’utiliser  VMAE, vous devez demander par Email la clef d’activation du logiciel."
            utilisateur.Label2.Text = "Veuillez remplir le formulaire suivant et joindre le contenu intégral par Email."
            utilisateur.Label3.Text = "Aucune clef d’activation ne pourra être délivrée sans ces informations."
            ' Label19 heads the procedure, and Label15, Label21, Label16 and Label18 hold steps 1
            ' to 4 in that order. The label numbers therefore do not follow the step numbers.
            utilisateur.Label19.Text = "Procédure d'obtention du code d'activation."
            utilisateur.Label15.Text = "1 : Saisissez toutes les informations."
            utilisateur.Label21.Text = "2 : Validez avec le bouton sous le formulaire"
            utilisateur.Label16.Text = "3 : Dans la partie droite de la fenêtre cliquez sur « Copier …. »."
            ' Label17 begins with four spaces so that it reads as an indented continuation of step
            ' 3.
            utilisateur.Label17.Text = "    Collez par la suite l’intégralité du texte sans le modifier dans votre logiciel de messagerie."
            ' Step 4 is split over three labels. Label18 ends just before the address, Label22
            ' holds the address alone, and Label20 opens with " ." to close the sentence, so all
            ' three are edited together.
            utilisateur.Label18.Text = "4 : Envoyez le mail à"
            utilisateur.Label22.Text = "activation@vmae.example"
            utilisateur.Label20.Text = " . Vous recevrez le code d’activation dans les 24h."
            utilisateur.GroupBox2.Text = "(1) Formulaire"
            utilisateur.Label4.Text = "Nom"
            utilisateur.Label5.Text = "Prénom"
            utilisateur.Label6.Text = "Adresse"
            utilisateur.Label14.Text = "Pays"
            utilisateur.Label7.Text = "Sport(s)"
            utilisateur.Label11.Text = "Club"
            utilisateur.Label9.Text = "Diplôme Fédéral ou universitaire (précisez le ou lesquels)"
            utilisateur.Label8.Text = "Vous êtes  pratiquant  ou Entraîneur?"
            utilisateur.Label10.Text = "Adresse Email"
            ' The six buttons caption, in this order: validate (step 2), quit, save, reset the
            ' entered information, clear the window, and copy to the clipboard (step 3).
            utilisateur.Button3.Text = "(2) Valider"
            utilisateur.Button1.Text = "Quitter"
            utilisateur.Button2.Text = "Sauvegarder les informations"
            utilisateur.Button4.Text = "Initialiser les informations"
            utilisateur.Button5.Text = "Effacer la fenêtre"
            utilisateur.Button6.Text = "(3) Copier les informations dans le presse papier"

        End If

        If My.Settings.langue = "EN" Then

            'anglais

        End If

        ' This branch writes exactly the controls the French branch writes. Nothing resets
        ' captions between calls, so a control added to only one branch would keep the previous
        ' language's caption after a switch.
        If My.Settings.langue = "ES" Then

            ' The Spanish main title replaces the French one written by the branch above.
            Form1.Text = "Stridelab y pacefield.example presentan: VMAE2012, programa de prueba VAM"

            Form1.LangueToolStripMenuItem.Text = "Idioma/Langue"
            Form1.ToolStripMenuItem1.Text = "Configuración"
            Form1.PréferencesToolStripMenuItem.Text = "Preferencias"
            Form1.ToolStripMenuItem2.Text = "Ayuda"
            Form1.AideToolStripMenuItem.Text = "Ayuda"
            Form1.VersionToolStripMenuItem.Text = "Información"
            Form1.GarvanocomToolStripMenuItem.Text = "STRIDELAB"
            Form1.ToolStripMenuItem3.Text = "Activación VMAE"

            Form1.TabPage1.Text = "Prueba"

            Form1.GroupBox2.Text = "Configuración de la prueba de VAM"
            ' As in French, Label4 ends with a preposition that leads into the acceleration value,
            ' and Label7 and Label8 finish the phrase.
            Form1.Label1.Text = "Longitud de la pista"
            Form1.Label2.Text = "Número de intervales"
            Form1.Label3.Text = "Velocidad de inicio"
            Form1.Label4.Text = "Accéléración de"
            Form1.Label8.Text = "segundos"
            Form1.Label25.Text = "segundos"
            Form1.Button9.Text = "Seleción del juego de parámetros"
            Form1.Label7.Text = "todas las"
            Form1.Button2.Text = "Empezar la prueba"
            Form1.Button3.Text = "Fin de la prueba"
            Form1.GroupBox6.Text = "Prueba VAM Seleccionada"
            Form1.Button1.Text = "Prueba VAM"
            Form1.Button10.Text = "Prueba Tiempo limite"
            Form1.GroupBox4.Text = "Velocidad actual"
            Form1.Label9.Text = "Distancia entre los conos"
            Form1.Label10.Text = "Tiempo entre los conos"
            Form1.Label11.Text = "Distancia efectuada"
            Form1.Label12.Text = "Prueba empezada desde"
            Form1.Button11.Text = "Calcular la distancia entre los conos"
            Form1.Button7.Text = "Arreglo del volumen"
            Form1.CheckBox1.Text = "Anuncio de la velocidad todos los 0.5km/h"
            Form1.Button5.Text = "Salir de VMAE2012"
            Form1.ToolStripStatusLabel2.Text = "Prueba empezada"
            Form1.GroupBox1.Text = "Arreglo del volumen"
            Form1.CheckBox2.Text = "Activar Anuncio de la velocidad "
            Form1.Button4.Text = "STRIDELAB"

            'spanish form 3
            Form3.Text = "VMAE2012. Activación del software"
            ' The same quoting rule as the French Label4 applies: "<<Pedir su clave>>" matches
            ' Button3's caption apart from the leading space.
            Form3.Label4.Text = "VMAE  no puede funcionar sin una clave de activación. Haga un clic en el botón <<Pedir su clave>>"
            Form3.Button3.Text = " Pedir su clave"
            Form3.Label5.Text = "Una vez ésta obtenida, vuelva a la zona texto siguiente y valida la."
            Form3.Button5.Text = "Borrar"
            Form3.Button1.Text = "Validar"
            Form3.Button4.Text = "Iniciar la clave"
            ' Label6 quotes "Iniciar la clave", which is exactly Button4's caption two lines
            ' above.
            Form3.Label6.Text = "Si usted desea inicializar la clave haga clic sobre <<Iniciar la clave>>"
            Form3.Button2.Text = "Salir"

            'spanish form 4
            Form4.Text = " VMAE2012 Preferencias"
            Form4.Button1.Text = "Selección del sonido"
            Form4.Button4.Text = "Escuchar"
            ' The Spanish parameter-set labels follow the same five-label pattern per set as the
            ' French ones, with Label20 closing set 4.
            Form4.GroupBox1.Text = "Juego de parámetros 1"
            Form4.Label1.Text = "Distancia de la vuelta de pista"
            Form4.Label2.Text = "Número de intervales"
            Form4.Label3.Text = "Velocidad de inicio de la prueba (km/h)"
            Form4.Label4.Text = "Aceleración (km/h)"
            Form4.Label5.Text = "Aceleración todas las (sec.):"
            Form4.GroupBox2.Text = "Juego de parámetros 2"
            Form4.Label6.Text = "Distancia de la vuelta de pista"
            Form4.Label7.Text = "Número de intervales"
            Form4.Label8.Text = "Velocidad de inicio de la prueba (km/h)"
            Form4.Label9.Text = "Aceleración (km/h)"
            Form4.Label10.Text = "Aceleración todas las(sec.):"
            Form4.GroupBox3.Text = "Juego de parámetros 3"
            Form4.Label11.Text = "Distancia de la vuelta de pista"
            Form4.Label12.Text = "Número de intervales"
            Form4.Label13.Text = "Velocidad de inicio de la prueba (km/h)"
            Form4.Label14.Text = "Aceleración (km/h)"
            Form4.Label15.Text = "Aceleración todas las (sec.):"
            Form4.GroupBox4.Text = "Juego de parámetros 4"
            Form4.Label16.Text = "Distancia de la vuelta de pista"
            Form4.Label17.Text = "Número de intervales"
            Form4.Label18.Text = "Velocidad de inicio de la prueba (km/h)"
            Form4.Label19.Text = "Aceleración (km/h)"
            ' Here Label20 is assigned right after Label19, which changes nothing, because each
            ' assignment is independent of the others.
            Form4.Label20.Text = "Aceleración todas las (sec.):"
            Form4.CheckBox1.Text = "Mensajes audio de advertencia"
            Form4.CheckBox2.Text = "Anuncio audio de la velocidades"
            Form4.Button2.Text = "Cerrar"
            Form4.Button3.Text = "Aplicar"

            'spanish form enregistrement

            utilisateur.Text = "VMAE2012 Formulario de registracion "
            utilisateur.GroupBox1.Text = "Importante"
            utilisateur.Label1.Text = "Para utilizar VMAE, usted debe mandar un Correo electrónico para recibir la clave de activacion."
            utilisateur.Label2.Text = "Por favor, cumpla el formulario siguiente y junte el contenido íntegro por Correo electrónico."
            utilisateur.Label3.Text = "La clave de activación no podrá ser librada sin estas informaciones."
            ' The Spanish steps keep the same label-to-step mapping as the French block: Label15,
            ' Label21, Label16 and Label18 hold steps 1 to 4.
            utilisateur.Label19.Text = "Procedimiento de obtención del código de activación."
            utilisateur.Label15.Text = "1 : Escribir todas las informaciones."
            utilisateur.Label21.Text = "2 : Validar con botón bajo el formulario"
            utilisateur.Label16.Text = "3 : En la parte derecha de la ventana haga clic sobre « Copiar …. »."
            utilisateur.Label17.Text = "    Pegue más tarde la integridad del texto sin modificarlo en su software de mensajería"
            utilisateur.Label18.Text = "4 : Envíe el e-mail a"
            utilisateur.Label22.Text = "activation@vmae.example"
            ' Label20 again starts with " ." so that the sentence resumes after the address shown
            ' in Label22.
            utilisateur.Label20.Text = " . Usted recibirá el código de activación en las las 24 horas."
            utilisateur.GroupBox2.Text = "(1) Formulario"
            utilisateur.Label4.Text = "Nombre"
            utilisateur.Label5.Text = "Apellido"
            utilisateur.Label6.Text = "Dirección"
            utilisateur.Label14.Text = "País"
            utilisateur.Label7.Text = "Deporte(s)"
            utilisateur.Label11.Text = "Club"
            utilisateur.Label9.Text = "Diploma federal o universitario (precisar  cuales)"
            utilisateur.Label8.Text = "¿ Es practicante o Entrenador?"
            utilisateur.Label10.Text = "Correo electrónico"
            utilisateur.Button3.Text = "(2) Validar"
            utilisateur.Button1.Text = "Salir"
            utilisateur.Button2.Text = "Salvar las informaciones"
            utilisateur.Button4.Text = "Inicializar las informaciones"
            utilisateur.Button5.Text = "Borrar"
            ' Button6 keeps the "(3)" prefix that matches step 3 in Label16, which refers to the
            ' button by its opening word, « Copiar …. ».
            utilisateur.Button6.Text = "(3) Copiar las informaciones en prensa papel"

        End If

    End Sub
End Module
