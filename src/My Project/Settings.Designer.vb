Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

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

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ADPCM_LF() As Boolean
            Get
                Return CType(Me("ADPCM_LF"),Boolean)
            End Get
            Set
                Me("ADPCM_LF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property ADPCM_VOLUME() As Integer
            Get
                Return CType(Me("ADPCM_VOLUME"),Integer)
            End Get
            Set
                Me("ADPCM_VOLUME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C")>  _
        Public Property ASPECT_RATIO() As String
            Get
                Return CType(Me("ASPECT_RATIO"),String)
            End Get
            Set
                Me("ASPECT_RATIO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property AUTOFIRE() As Integer
            Get
                Return CType(Me("AUTOFIRE"),Integer)
            End Get
            Set
                Me("AUTOFIRE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AUTOSAVE() As Boolean
            Get
                Return CType(Me("AUTOSAVE"),Boolean)
            End Get
            Set
                Me("AUTOSAVE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property A_BLUR() As Integer
            Get
                Return CType(Me("A_BLUR"),Integer)
            End Get
            Set
                Me("A_BLUR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property BILINEAR() As String
            Get
                Return CType(Me("BILINEAR"),String)
            End Get
            Set
                Me("BILINEAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BLUR() As Boolean
            Get
                Return CType(Me("BLUR"),Boolean)
            End Get
            Set
                Me("BLUR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property CDDA_VOLUME() As Integer
            Get
                Return CType(Me("CDDA_VOLUME"),Integer)
            End Get
            Set
                Me("CDDA_VOLUME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CONSOLE_IMG() As String
            Get
                Return CType(Me("CONSOLE_IMG"),String)
            End Get
            Set
                Me("CONSOLE_IMG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CUSTOM_PAR() As String
            Get
                Return CType(Me("CUSTOM_PAR"),String)
            End Get
            Set
                Me("CUSTOM_PAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property C_XRES() As String
            Get
                Return CType(Me("C_XRES"),String)
            End Get
            Set
                Me("C_XRES") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property C_YRES() As String
            Get
                Return CType(Me("C_YRES"),String)
            End Get
            Set
                Me("C_YRES") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DEF_ROM() As Boolean
            Get
                Return CType(Me("DEF_ROM"),Boolean)
            End Get
            Set
                Me("DEF_ROM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lime")>  _
        Public Property EMU_LOCK() As Global.System.Drawing.Color
            Get
                Return CType(Me("EMU_LOCK"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EMU_LOCK") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ENABLE_SOUND() As Boolean
            Get
                Return CType(Me("ENABLE_SOUND"),Boolean)
            End Get
            Set
                Me("ENABLE_SOUND") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property FILTERS() As String
            Get
                Return CType(Me("FILTERS"),String)
            End Get
            Set
                Me("FILTERS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FORCE_MONO() As Boolean
            Get
                Return CType(Me("FORCE_MONO"),Boolean)
            End Get
            Set
                Me("FORCE_MONO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FRAMESKIP() As Boolean
            Get
                Return CType(Me("FRAMESKIP"),Boolean)
            End Get
            Set
                Me("FRAMESKIP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FULL_SCREEN() As Boolean
            Get
                Return CType(Me("FULL_SCREEN"),Boolean)
            End Get
            Set
                Me("FULL_SCREEN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("auto")>  _
        Public Property GB_SYS() As String
            Get
                Return CType(Me("GB_SYS"),String)
            End Get
            Set
                Me("GB_SYS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LAST_ROM() As String
            Get
                Return CType(Me("LAST_ROM"),String)
            End Get
            Set
                Me("LAST_ROM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LINK_ROM() As String
            Get
                Return CType(Me("LINK_ROM"),String)
            End Get
            Set
                Me("LINK_ROM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MIN_AT_LAUNCH() As Boolean
            Get
                Return CType(Me("MIN_AT_LAUNCH"),Boolean)
            End Get
            Set
                Me("MIN_AT_LAUNCH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MS_NOME_ROM() As String
            Get
                Return CType(Me("MS_NOME_ROM"),String)
            End Get
            Set
                Me("MS_NOME_ROM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("44100")>  _
        Public Property PLAYBACK_RATE() As String
            Get
                Return CType(Me("PLAYBACK_RATE"),String)
            End Get
            Set
                Me("PLAYBACK_RATE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property PSG_VOLUME() As Integer
            Get
                Return CType(Me("PSG_VOLUME"),Integer)
            End Get
            Set
                Me("PSG_VOLUME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property P_AUTOFIRE() As Boolean
            Get
                Return CType(Me("P_AUTOFIRE"),Boolean)
            End Get
            Set
                Me("P_AUTOFIRE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property P_BEST() As Boolean
            Get
                Return CType(Me("P_BEST"),Boolean)
            End Get
            Set
                Me("P_BEST") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property P_CUSTOM() As Boolean
            Get
                Return CType(Me("P_CUSTOM"),Boolean)
            End Get
            Set
                Me("P_CUSTOM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_DEF() As String
            Get
                Return CType(Me("P_DEF"),String)
            End Get
            Set
                Me("P_DEF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_GB() As String
            Get
                Return CType(Me("P_GB"),String)
            End Get
            Set
                Me("P_GB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_GBA() As String
            Get
                Return CType(Me("P_GBA"),String)
            End Get
            Set
                Me("P_GBA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_GG() As String
            Get
                Return CType(Me("P_GG"),String)
            End Get
            Set
                Me("P_GG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property P_LOW() As Boolean
            Get
                Return CType(Me("P_LOW"),Boolean)
            End Get
            Set
                Me("P_LOW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_LYNX() As String
            Get
                Return CType(Me("P_LYNX"),String)
            End Get
            Set
                Me("P_LYNX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property P_MEDIUM() As Boolean
            Get
                Return CType(Me("P_MEDIUM"),Boolean)
            End Get
            Set
                Me("P_MEDIUM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_NES() As String
            Get
                Return CType(Me("P_NES"),String)
            End Get
            Set
                Me("P_NES") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_NGP() As String
            Get
                Return CType(Me("P_NGP"),String)
            End Get
            Set
                Me("P_NGP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_PCE() As String
            Get
                Return CType(Me("P_PCE"),String)
            End Get
            Set
                Me("P_PCE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_SMS() As String
            Get
                Return CType(Me("P_SMS"),String)
            End Get
            Set
                Me("P_SMS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property P_WSW() As String
            Get
                Return CType(Me("P_WSW"),String)
            End Get
            Set
                Me("P_WSW") = value
            End Set
        End Property

        ' Saved as XML: under Mono a value saved as a string comes back without its leading and trailing spaces.
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<string> 800X600 </string>"),  _
         Global.System.Configuration.SettingsSerializeAsAttribute(Global.System.Configuration.SettingsSerializeAs.Xml)>  _
        Public Property RES_PRESETS() As String
            Get
                Return CType(Me("RES_PRESETS"),String)
            End Get
            Set
                Me("RES_PRESETS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SCANLINES() As Integer
            Get
                Return CType(Me("SCANLINES"),Integer)
            End Get
            Set
                Me("SCANLINES") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SET_CRES() As Boolean
            Get
                Return CType(Me("SET_CRES"),Boolean)
            End Get
            Set
                Me("SET_CRES") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property SHADERS() As String
            Get
                Return CType(Me("SHADERS"),String)
            End Get
            Set
                Me("SHADERS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("52")>  _
        Public Property SOUND_BUFFER() As Integer
            Get
                Return CType(Me("SOUND_BUFFER"),Integer)
            End Get
            Set
                Me("SOUND_BUFFER") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75")>  _
        Public Property SOUND_VOLUME() As Integer
            Get
                Return CType(Me("SOUND_VOLUME"),Integer)
            End Get
            Set
                Me("SOUND_VOLUME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("aspect")>  _
        Public Property STRETCH() As String
            Get
                Return CType(Me("STRETCH"),String)
            End Get
            Set
                Me("STRETCH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property S_FACTORY_X() As String
            Get
                Return CType(Me("S_FACTORY_X"),String)
            End Get
            Set
                Me("S_FACTORY_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property S_FACTORY_X_F() As String
            Get
                Return CType(Me("S_FACTORY_X_F"),String)
            End Get
            Set
                Me("S_FACTORY_X_F") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property S_FACTORY_Y() As String
            Get
                Return CType(Me("S_FACTORY_Y"),String)
            End Get
            Set
                Me("S_FACTORY_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property S_FACTORY_Y_F() As String
            Get
                Return CType(Me("S_FACTORY_Y_F"),String)
            End Get
            Set
                Me("S_FACTORY_Y_F") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("nes")>  _
        Public Property System() As String
            Get
                Return CType(Me("System"),String)
            End Get
            Set
                Me("System") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VSYNC() As Boolean
            Get
                Return CType(Me("VSYNC"),Boolean)
            End Get
            Set
                Me("VSYNC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Opengl")>  _
        Public Property V_DRIVER() As String
            Get
                Return CType(Me("V_DRIVER"),String)
            End Get
            Set
                Me("V_DRIVER") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LOG_TEXT() As Boolean
            Get
                Return CType(Me("LOG_TEXT"),Boolean)
            End Get
            Set
                Me("LOG_TEXT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SEARCH_UPDATE() As Boolean
            Get
                Return CType(Me("SEARCH_UPDATE"),Boolean)
            End Get
            Set
                Me("SEARCH_UPDATE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NO_SLIDE() As Boolean
            Get
                Return CType(Me("NO_SLIDE"),Boolean)
            End Get
            Set
                Me("NO_SLIDE") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MedGui.My.MySettings
            Get
                Return Global.MedGui.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
