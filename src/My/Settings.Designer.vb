Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("70")>  _
        Public Property User_Teza() As Decimal
            Get
                Return CType(Me("User_Teza"),Decimal)
            End Get
            Set
                Me("User_Teza") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property User_Spol() As Boolean
            Get
                Return CType(Me("User_Spol"),Boolean)
            End Get
            Set
                Me("User_Spol") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prog_Jezik_Ime() As String
            Get
                Return CType(Me("Prog_Jezik_Ime"),String)
            End Get
            Set
                Me("Prog_Jezik_Ime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Prog_Jezik_Datoteka() As String
            Get
                Return CType(Me("Prog_Jezik_Datoteka"),String)
            End Get
            Set
                Me("Prog_Jezik_Datoteka") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.5")>  _
        Public Property Prog_Dovoljen_Alkohol_Kri() As Decimal
            Get
                Return CType(Me("Prog_Dovoljen_Alkohol_Kri"),Decimal)
            End Get
            Set
                Me("Prog_Dovoljen_Alkohol_Kri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("41,5")>  _
        Public Property Prog_Drzavno_Povprecje_Vino() As String
            Get
                Return CType(Me("Prog_Drzavno_Povprecje_Vino"),String)
            End Get
            Set
                Me("Prog_Drzavno_Povprecje_Vino") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("70")>  _
        Public Property Prog_Drzavno_Povprecje_Pivo() As String
            Get
                Return CType(Me("Prog_Drzavno_Povprecje_Pivo"),String)
            End Get
            Set
                Me("Prog_Drzavno_Povprecje_Pivo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2,2")>  _
        Public Property Prog_Drzavno_Povprecje_Zgano() As String
            Get
                Return CType(Me("Prog_Drzavno_Povprecje_Zgano"),String)
            End Get
            Set
                Me("Prog_Drzavno_Povprecje_Zgano") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Prog_Metricni_Sistem() As Boolean
            Get
                Return CType(Me("Prog_Metricni_Sistem"),Boolean)
            End Get
            Set
                Me("Prog_Metricni_Sistem") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("150")>  _
        Public Property User_Pijaca_Vino_Kolicina() As Decimal
            Get
                Return CType(Me("User_Pijaca_Vino_Kolicina"),Decimal)
            End Get
            Set
                Me("User_Pijaca_Vino_Kolicina") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("big bambus")>  _
        Public Property User_Pijaca_Vino_Ime() As String
            Get
                Return CType(Me("User_Pijaca_Vino_Ime"),String)
            End Get
            Set
                Me("User_Pijaca_Vino_Ime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property User_Pijaca_Pivo_Kolicina() As Decimal
            Get
                Return CType(Me("User_Pijaca_Pivo_Kolicina"),Decimal)
            End Get
            Set
                Me("User_Pijaca_Pivo_Kolicina") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("large beer")>  _
        Public Property User_Pijaca_Pivo_Ime() As String
            Get
                Return CType(Me("User_Pijaca_Pivo_Ime"),String)
            End Get
            Set
                Me("User_Pijaca_Pivo_Ime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property User_Pijaca_Zgano_Kolicina() As Decimal
            Get
                Return CType(Me("User_Pijaca_Zgano_Kolicina"),Decimal)
            End Get
            Set
                Me("User_Pijaca_Zgano_Kolicina") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("juice-vodka")>  _
        Public Property User_Pijaca_Zgano_Ime() As String
            Get
                Return CType(Me("User_Pijaca_Zgano_Ime"),String)
            End Get
            Set
                Me("User_Pijaca_Zgano_Ime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12.7")>  _
        Public Property Prog_Standardna_Pijaca() As Decimal
            Get
                Return CType(Me("Prog_Standardna_Pijaca"),Decimal)
            End Get
            Set
                Me("Prog_Standardna_Pijaca") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Drink_Prog.My.MySettings
            Get
                Return Global.Drink_Prog.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
