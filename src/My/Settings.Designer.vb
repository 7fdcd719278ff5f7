Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Fonction d'enregistrement automatique My.Settings"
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
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property affich1() As Global.System.Drawing.Color
            Get
                Return CType(Me("affich1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("affich1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Transparent")>  _
        Public Property affich2() As Global.System.Drawing.Color
            Get
                Return CType(Me("affich2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("affich2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Transparent")>  _
        Public Property carton1() As Global.System.Drawing.Color
            Get
                Return CType(Me("carton1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("carton1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property carton2() As Global.System.Drawing.Color
            Get
                Return CType(Me("carton2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("carton2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property tableau1() As Global.System.Drawing.Color
            Get
                Return CType(Me("tableau1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("tableau1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property manu1() As Boolean
            Get
                Return CType(Me("manu1"),Boolean)
            End Get
            Set
                Me("manu1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property auto1() As Boolean
            Get
                Return CType(Me("auto1"),Boolean)
            End Get
            Set
                Me("auto1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property pleinecr() As Boolean
            Get
                Return CType(Me("pleinecr"),Boolean)
            End Get
            Set
                Me("pleinecr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property boul1() As String
            Get
                Return CType(Me("boul1"),String)
            End Get
            Set
                Me("boul1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property boul2() As String
            Get
                Return CType(Me("boul2"),String)
            End Get
            Set
                Me("boul2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property boul3() As String
            Get
                Return CType(Me("boul3"),String)
            End Get
            Set
                Me("boul3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property bouton() As String
            Get
                Return CType(Me("bouton"),String)
            End Get
            Set
                Me("bouton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property colortext1() As Global.System.Drawing.Color
            Get
                Return CType(Me("colortext1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colortext1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property colortext2() As Global.System.Drawing.Color
            Get
                Return CType(Me("colortext2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colortext2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property colortextauto() As Global.System.Drawing.Color
            Get
                Return CType(Me("colortextauto"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colortextauto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property colortextbouton() As Global.System.Drawing.Color
            Get
                Return CType(Me("colortextbouton"),Global.System.Drawing.Color)
            End Get
            Set
                Me("colortextbouton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property affich3() As String
            Get
                Return CType(Me("affich3"),String)
            End Get
            Set
                Me("affich3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property affichboule() As Boolean
            Get
                Return CType(Me("affichboule"),Boolean)
            End Get
            Set
                Me("affichboule") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Nom() As String
            Get
                Return CType(Me("Nom"),String)
            End Get
            Set
                Me("Nom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontNom() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontNom"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontNom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowText")>  _
        Public Property ColorNom() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorNom"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorNom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ligne() As Boolean
            Get
                Return CType(Me("ligne"),Boolean)
            End Get
            Set
                Me("ligne") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property quine() As Boolean
            Get
                Return CType(Me("quine"),Boolean)
            End Get
            Set
                Me("quine") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Nom2() As String
            Get
                Return CType(Me("Nom2"),String)
            End Get
            Set
                Me("Nom2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Nom3() As String
            Get
                Return CType(Me("Nom3"),String)
            End Get
            Set
                Me("Nom3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property contrat0() As Boolean
            Get
                Return CType(Me("contrat0"),Boolean)
            End Get
            Set
                Me("contrat0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property contrat1() As Boolean
            Get
                Return CType(Me("contrat1"),Boolean)
            End Get
            Set
                Me("contrat1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property contrat2() As Boolean
            Get
                Return CType(Me("contrat2"),Boolean)
            End Get
            Set
                Me("contrat2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property contratcp() As Boolean
            Get
                Return CType(Me("contratcp"),Boolean)
            End Get
            Set
                Me("contratcp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Merci a nos partenaires")>  _
        Public Property Sponsor1() As String
            Get
                Return CType(Me("Sponsor1"),String)
            End Get
            Set
                Me("Sponsor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor2() As String
            Get
                Return CType(Me("Sponsor2"),String)
            End Get
            Set
                Me("Sponsor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor3() As String
            Get
                Return CType(Me("Sponsor3"),String)
            End Get
            Set
                Me("Sponsor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor4() As String
            Get
                Return CType(Me("Sponsor4"),String)
            End Get
            Set
                Me("Sponsor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor5() As String
            Get
                Return CType(Me("Sponsor5"),String)
            End Get
            Set
                Me("Sponsor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor6() As String
            Get
                Return CType(Me("Sponsor6"),String)
            End Get
            Set
                Me("Sponsor6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor7() As String
            Get
                Return CType(Me("Sponsor7"),String)
            End Get
            Set
                Me("Sponsor7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor8() As String
            Get
                Return CType(Me("Sponsor8"),String)
            End Get
            Set
                Me("Sponsor8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor9() As String
            Get
                Return CType(Me("Sponsor9"),String)
            End Get
            Set
                Me("Sponsor9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor10() As String
            Get
                Return CType(Me("Sponsor10"),String)
            End Get
            Set
                Me("Sponsor10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor11() As String
            Get
                Return CType(Me("Sponsor11"),String)
            End Get
            Set
                Me("Sponsor11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor12() As String
            Get
                Return CType(Me("Sponsor12"),String)
            End Get
            Set
                Me("Sponsor12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor13() As String
            Get
                Return CType(Me("Sponsor13"),String)
            End Get
            Set
                Me("Sponsor13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sponsor14() As String
            Get
                Return CType(Me("Sponsor14"),String)
            End Get
            Set
                Me("Sponsor14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Site web :  http://projet-soiree.example/")>  _
        Public Property Sponsor15() As String
            Get
                Return CType(Me("Sponsor15"),String)
            End Get
            Set
                Me("Sponsor15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Purple")>  _
        Public Property Colorsponsors() As Global.System.Drawing.Color
            Get
                Return CType(Me("Colorsponsors"),Global.System.Drawing.Color)
            End Get
            Set
                Me("Colorsponsors") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("       Merci a nos partenaires")>  _
        Public Property merci_sponsors() As String
            Get
                Return CType(Me("merci_sponsors"),String)
            End Get
            Set
                Me("merci_sponsors") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property Colortextsponsors() As Global.System.Drawing.Color
            Get
                Return CType(Me("Colortextsponsors"),Global.System.Drawing.Color)
            End Get
            Set
                Me("Colortextsponsors") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("GreenYellow")>  _
        Public Property Colorfondtext() As Global.System.Drawing.Color
            Get
                Return CType(Me("Colorfondtext"),Global.System.Drawing.Color)
            End Get
            Set
                Me("Colorfondtext") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor1() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor1"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor2() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor2"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor3() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor3"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor4() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor4"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor5() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor5"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor6() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor6"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor7() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor7"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor8() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor8"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor9() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor9"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor10() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor10"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor11() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor11"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor12() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor12"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor13() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor13"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor14() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor14"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt")>  _
        Public Property FontSponsor15() As Global.System.Drawing.Font
            Get
                Return CType(Me("FontSponsor15"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FontSponsor15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 200.25pt, style=Bold")>  _
        Public Property Fontaffich3() As Global.System.Drawing.Font
            Get
                Return CType(Me("Fontaffich3"),Global.System.Drawing.Font)
            End Get
            Set
                Me("Fontaffich3") = value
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
        Friend ReadOnly Property Settings() As Global.Loto_associatif.My.MySettings
            Get
                Return Global.Loto_associatif.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
