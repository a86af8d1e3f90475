Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("FR")> _
        Public Property langue() As String
            Get
                Return CType(Me("langue"), String)
            End Get
            Set(ByVal value As String)
                Me("langue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property vocal() As String
            Get
                Return CType(Me("vocal"), String)
            End Get
            Set(ByVal value As String)
                Me("vocal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property vitesseaudio() As String
            Get
                Return CType(Me("vitesseaudio"), String)
            End Get
            Set(ByVal value As String)
                Me("vitesseaudio") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("resources/bip.wav")> _
        Public Property bip() As String
            Get
                Return CType(Me("bip"), String)
            End Get
            Set(ByVal value As String)
                Me("bip") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("400")> _
        Public Property tour_piste() As Decimal
            Get
                Return CType(Me("tour_piste"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("tour_piste") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property intervale() As Decimal
            Get
                Return CType(Me("intervale"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("intervale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property vitesse_depart() As Decimal
            Get
                Return CType(Me("vitesse_depart"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("vitesse_depart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
        Public Property acceleration() As Decimal
            Get
                Return CType(Me("acceleration"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("acceleration") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("60")> _
        Public Property base_temps() As Decimal
            Get
                Return CType(Me("base_temps"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("base_temps") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("400")> _
        Public Property tour_piste1() As Decimal
            Get
                Return CType(Me("tour_piste1"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("tour_piste1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property intervale1() As Decimal
            Get
                Return CType(Me("intervale1"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("intervale1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property vitesse_depart1() As Decimal
            Get
                Return CType(Me("vitesse_depart1"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("vitesse_depart1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property acceleration1() As Decimal
            Get
                Return CType(Me("acceleration1"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("acceleration1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("120")> _
        Public Property base_temps1() As Decimal
            Get
                Return CType(Me("base_temps1"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("base_temps1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("200")> _
        Public Property tour_piste2() As Decimal
            Get
                Return CType(Me("tour_piste2"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("tour_piste2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property intervale2() As Decimal
            Get
                Return CType(Me("intervale2"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("intervale2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8.5")> _
        Public Property vitesse_depart2() As Decimal
            Get
                Return CType(Me("vitesse_depart2"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("vitesse_depart2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
        Public Property acceleration2() As Decimal
            Get
                Return CType(Me("acceleration2"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("acceleration2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("60")> _
        Public Property base_temps2() As Decimal
            Get
                Return CType(Me("base_temps2"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("base_temps2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("400")> _
        Public Property tour_piste3() As Decimal
            Get
                Return CType(Me("tour_piste3"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("tour_piste3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("16")> _
        Public Property intervale3() As Decimal
            Get
                Return CType(Me("intervale3"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("intervale3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property vitesse_depart3() As Decimal
            Get
                Return CType(Me("vitesse_depart3"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("vitesse_depart3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property acceleration3() As Decimal
            Get
                Return CType(Me("acceleration3"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("acceleration3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("120")> _
        Public Property base_temps3() As Decimal
            Get
                Return CType(Me("base_temps3"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("base_temps3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property nom() As String
            Get
                Return CType(Me("nom"), String)
            End Get
            Set(ByVal value As String)
                Me("nom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property prenom() As String
            Get
                Return CType(Me("prenom"), String)
            End Get
            Set(ByVal value As String)
                Me("prenom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property adresse() As String
            Get
                Return CType(Me("adresse"), String)
            End Get
            Set(ByVal value As String)
                Me("adresse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property pays() As String
            Get
                Return CType(Me("pays"), String)
            End Get
            Set(ByVal value As String)
                Me("pays") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property sport() As String
            Get
                Return CType(Me("sport"), String)
            End Get
            Set(ByVal value As String)
                Me("sport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property club() As String
            Get
                Return CType(Me("club"), String)
            End Get
            Set(ByVal value As String)
                Me("club") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property diplome() As String
            Get
                Return CType(Me("diplome"), String)
            End Get
            Set(ByVal value As String)
                Me("diplome") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property pratiquant() As String
            Get
                Return CType(Me("pratiquant"), String)
            End Get
            Set(ByVal value As String)
                Me("pratiquant") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property email() As String
            Get
                Return CType(Me("email"), String)
            End Get
            Set(ByVal value As String)
                Me("email") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.vmae2012.My.MySettings
            Get
                Return Global.vmae2012.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
