Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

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
        Public Property TineMinte() As Boolean
            Get
                Return CType(Me("TineMinte"),Boolean)
            End Get
            Set
                Me("TineMinte") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DeschideFolder() As Boolean
            Get
                Return CType(Me("DeschideFolder"),Boolean)
            End Get
            Set
                Me("DeschideFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IgnoraRegionalSettings() As Boolean
            Get
                Return CType(Me("IgnoraRegionalSettings"),Boolean)
            End Get
            Set
                Me("IgnoraRegionalSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AutoSalvare() As Boolean
            Get
                Return CType(Me("AutoSalvare"),Boolean)
            End Get
            Set
                Me("AutoSalvare") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LocatieSuplimentara() As Boolean
            Get
                Return CType(Me("LocatieSuplimentara"),Boolean)
            End Get
            Set
                Me("LocatieSuplimentara") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PermiteDubluri() As Boolean
            Get
                Return CType(Me("PermiteDubluri"),Boolean)
            End Get
            Set
                Me("PermiteDubluri") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property incarcaIdFisiereF2() As Boolean
            Get
                Return CType(Me("incarcaIdFisiereF2"),Boolean)
            End Get
            Set
                Me("incarcaIdFisiereF2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AscundePrimulPas() As Boolean
            Get
                Return CType(Me("AscundePrimulPas"),Boolean)
            End Get
            Set
                Me("AscundePrimulPas") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GenereazaFisierDebug() As Boolean
            Get
                Return CType(Me("GenereazaFisierDebug"),Boolean)
            End Get
            Set
                Me("GenereazaFisierDebug") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property inchideFaraConfirmare() As Boolean
            Get
                Return CType(Me("inchideFaraConfirmare"),Boolean)
            End Get
            Set
                Me("inchideFaraConfirmare") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AscundeIntrerupe() As Boolean
            Get
                Return CType(Me("AscundeIntrerupe"),Boolean)
            End Get
            Set
                Me("AscundeIntrerupe") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property exportNumaiSumeMaiMariCaZero() As Boolean
            Get
                Return CType(Me("exportNumaiSumeMaiMariCaZero"),Boolean)
            End Get
            Set
                Me("exportNumaiSumeMaiMariCaZero") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property stergeIstoricFaraConfirmare() As Boolean
            Get
                Return CType(Me("stergeIstoricFaraConfirmare"),Boolean)
            End Get
            Set
                Me("stergeIstoricFaraConfirmare") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CallSettingsUpgrade() As Boolean
            Get
                Return CType(Me("CallSettingsUpgrade"),Boolean)
            End Get
            Set
                Me("CallSettingsUpgrade") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Nume Societate")>  _
        Public Property Societate() As String
            Get
                Return CType(Me("Societate"),String)
            End Get
            Set
                Me("Societate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("000000")>  _
        Public Property IdConventie() As String
            Get
                Return CType(Me("IdConventie"),String)
            End Get
            Set
                Me("IdConventie") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RON")>  _
        Public Property Valuta() As String
            Get
                Return CType(Me("Valuta"),String)
            End Get
            Set
                Me("Valuta") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightSteelBlue")>  _
        Public Property culoareSelectieMeniu() As Global.System.Drawing.Color
            Get
                Return CType(Me("culoareSelectieMeniu"),Global.System.Drawing.Color)
            End Get
            Set
                Me("culoareSelectieMeniu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property istoricIdConventii() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("istoricIdConventii"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("istoricIdConventii") = value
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
        Friend ReadOnly Property Settings() As Global.TeldaTec.My.MySettings
            Get
                Return Global.TeldaTec.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
