''' <summary>
''' Runs the tests on one window thread, as the program runs: Visual Basic keeps one default
''' instance of each form per thread, and the forms reach each other through them.
''' </summary>
Module Ecran
    Private porte As Control
    Private ReadOnly pret As New ManualResetEvent(False)

    Private Sub Boucle()
        porte = New Control()
        porte.CreateControl()
        pret.Set()
        System.Windows.Forms.Application.Run()
    End Sub

    ''' <summary>
    ''' Runs the test's body on the window thread, with new default forms, in the folder where the
    ''' sounds are, as the README starts the program.
    ''' </summary>
    Sub Sur(ByVal corps As Action)
        If porte Is Nothing Then
            Dim fil As New Thread(AddressOf Boucle)
            fil.IsBackground = True
            fil.SetApartmentState(ApartmentState.STA)
            fil.Start()
            pret.WaitOne()
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                porte.Invoke(Sub() System.Windows.Forms.Application.ExitThread())
                                                                fil.Join()
                                                            End Sub
            Environment.CurrentDirectory = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
        End If
        porte.Invoke(Sub()
                         Forms.Form1 = Nothing
                         Forms.Form3 = Nothing
                         Forms.Form4 = Nothing
                         Forms.utilisateur = Nothing
                         Forms.Informations = Nothing
                         corps()
                     End Sub)
    End Sub

    ''' <summary>
    ''' Starts the program the way My.Application does, and shows its main form.
    ''' </summary>
    Sub Demarrer()
        Dim application As New vmae2012.My.MyApplication()
        GetType(vmae2012.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
        Forms.Form1.Show()
    End Sub

    ''' <summary>
    ''' Raises a timer's Tick, as the clock does when its interval has passed.
    ''' </summary>
    Sub Tic(ByVal minuterie As Windows.Forms.Timer, Optional ByVal fois As Integer = 1)
        Dim methode = GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For n = 1 To fois
            methode.Invoke(minuterie, New Object() {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>
    ''' The text of the last message box that Repondre answered, as Mono's box holds it.
    ''' </summary>
    Friend Question As String

    ''' <summary>
    ''' Clicks a button and answers the message box it opens; gives back the box's title.
    ''' </summary>
    Function Repondre(ByVal bouton As Button, ByVal reponse As DialogResult) As String
        Dim titre As String = Nothing
        Dim guetteur As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler guetteur.Tick, Sub()
                                      For Each fenetre As Form In System.Windows.Forms.Application.OpenForms
                                          If fenetre.Modal Then
                                              guetteur.Stop()
                                              titre = fenetre.Text
                                              Question = fenetre.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fenetre)
                                              fenetre.DialogResult = reponse
                                              Exit For
                                          End If
                                      Next
                                  End Sub
        guetteur.Start()
        bouton.PerformClick()
        guetteur.Dispose()
        Return titre
    End Function
End Module
