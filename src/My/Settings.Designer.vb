Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.8.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Automatische My.Settings-Speicherfunktion"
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
         Global.System.Configuration.DefaultSettingValueAttribute("Spieler1")>  _
        Public Property Spieler1() As String
            Get
                Return CType(Me("Spieler1"),String)
            End Get
            Set
                Me("Spieler1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Spieler2")>  _
        Public Property Spieler2() As String
            Get
                Return CType(Me("Spieler2"),String)
            End Get
            Set
                Me("Spieler2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Spieler3")>  _
        Public Property Spieler3() As String
            Get
                Return CType(Me("Spieler3"),String)
            End Get
            Set
                Me("Spieler3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Spieler4")>  _
        Public Property Spieler4() As String
            Get
                Return CType(Me("Spieler4"),String)
            End Get
            Set
                Me("Spieler4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property Spielanzahl() As Integer
            Get
                Return CType(Me("Spielanzahl"),Integer)
            End Get
            Set
                Me("Spielanzahl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AktuellesSpiel() As Integer
            Get
                Return CType(Me("AktuellesSpiel"),Integer)
            End Get
            Set
                Me("AktuellesSpiel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property _01_Trischaken() As Integer
            Get
                Return CType(Me("_01_Trischaken"),Integer)
            End Get
            Set
                Me("_01_Trischaken") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property _02_Normales() As Integer
            Get
                Return CType(Me("_02_Normales"),Integer)
            End Get
            Set
                Me("_02_Normales") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property _03_Piccolo() As Integer
            Get
                Return CType(Me("_03_Piccolo"),Integer)
            End Get
            Set
                Me("_03_Piccolo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property _04_Solo() As Integer
            Get
                Return CType(Me("_04_Solo"),Integer)
            End Get
            Set
                Me("_04_Solo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property _05_Bettler() As Integer
            Get
                Return CType(Me("_05_Bettler"),Integer)
            End Get
            Set
                Me("_05_Bettler") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property _06_Pagatrufer() As Integer
            Get
                Return CType(Me("_06_Pagatrufer"),Integer)
            End Get
            Set
                Me("_06_Pagatrufer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property _07_Dreier() As Integer
            Get
                Return CType(Me("_07_Dreier"),Integer)
            End Get
            Set
                Me("_07_Dreier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property _08_Sechserdreier() As Integer
            Get
                Return CType(Me("_08_Sechserdreier"),Integer)
            End Get
            Set
                Me("_08_Sechserdreier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("70")>  _
        Public Property _09_Bettellouvert() As Integer
            Get
                Return CType(Me("_09_Bettellouvert"),Integer)
            End Get
            Set
                Me("_09_Bettellouvert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property _10_Farbensolo() As Integer
            Get
                Return CType(Me("_10_Farbensolo"),Integer)
            End Get
            Set
                Me("_10_Farbensolo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property _11_Solodreier() As Integer
            Get
                Return CType(Me("_11_Solodreier"),Integer)
            End Get
            Set
                Me("_11_Solodreier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property _12_Farbendreier() As Integer
            Get
                Return CType(Me("_12_Farbendreier"),Integer)
            End Get
            Set
                Me("_12_Farbendreier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property _13_Uhurufer() As Integer
            Get
                Return CType(Me("_13_Uhurufer"),Integer)
            End Get
            Set
                Me("_13_Uhurufer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property _14_Kakadurufer() As Integer
            Get
                Return CType(Me("_14_Kakadurufer"),Integer)
            End Get
            Set
                Me("_14_Kakadurufer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("80")>  _
        Public Property _15_Quapilrufer() As Integer
            Get
                Return CType(Me("_15_Quapilrufer"),Integer)
            End Get
            Set
                Me("_15_Quapilrufer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property _016_() As Integer
            Get
                Return CType(Me("_016_"),Integer)
            End Get
            Set
                Me("_016_") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property _017_() As Integer
            Get
                Return CType(Me("_017_"),Integer)
            End Get
            Set
                Me("_017_") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property _018_() As Integer
            Get
                Return CType(Me("_018_"),Integer)
            End Get
            Set
                Me("_018_") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Trul() As Integer
            Get
                Return CType(Me("Trul"),Integer)
            End Get
            Set
                Me("Trul") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Königstrul() As Integer
            Get
                Return CType(Me("Königstrul"),Integer)
            End Get
            Set
                Me("Königstrul") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property KönigUltimo() As Integer
            Get
                Return CType(Me("KönigUltimo"),Integer)
            End Get
            Set
                Me("KönigUltimo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property Pagat() As Integer
            Get
                Return CType(Me("Pagat"),Integer)
            End Get
            Set
                Me("Pagat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property Valat() As Integer
            Get
                Return CType(Me("Valat"),Integer)
            End Get
            Set
                Me("Valat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property Valat_angesagt() As Integer
            Get
                Return CType(Me("Valat_angesagt"),Integer)
            End Get
            Set
                Me("Valat_angesagt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property Mondfang() As Integer
            Get
                Return CType(Me("Mondfang"),Integer)
            End Get
            Set
                Me("Mondfang") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Mondfang_Partner() As Integer
            Get
                Return CType(Me("Mondfang_Partner"),Integer)
            End Get
            Set
                Me("Mondfang_Partner") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Tarock")>  _
        Public Property Arbeitsverzeichnis() As String
            Get
                Return CType(Me("Arbeitsverzeichnis"),String)
            End Get
            Set
                Me("Arbeitsverzeichnis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DruckerVorwahl() As String
            Get
                Return CType(Me("DruckerVorwahl"),String)
            End Get
            Set
                Me("DruckerVorwahl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property REG() As Boolean
            Get
                Return CType(Me("REG"),Boolean)
            End Get
            Set
                Me("REG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SpielNr() As Integer
            Get
                Return CType(Me("SpielNr"),Integer)
            End Get
            Set
                Me("SpielNr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TarokFile() As String
            Get
                Return CType(Me("TarokFile"),String)
            End Get
            Set
                Me("TarokFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property WindowsLocationForm1() As Global.System.Drawing.Point
            Get
                Return CType(Me("WindowsLocationForm1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("WindowsLocationForm1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Reserve() As String
            Get
                Return CType(Me("Reserve"),String)
            End Get
            Set
                Me("Reserve") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Geber() As Integer
            Get
                Return CType(Me("Geber"),Integer)
            End Get
            Set
                Me("Geber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SpielerReihenfolge1() As Integer
            Get
                Return CType(Me("SpielerReihenfolge1"),Integer)
            End Get
            Set
                Me("SpielerReihenfolge1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property SpielerReihenfolge2() As Integer
            Get
                Return CType(Me("SpielerReihenfolge2"),Integer)
            End Get
            Set
                Me("SpielerReihenfolge2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property SpielerReihenfolge3() As Integer
            Get
                Return CType(Me("SpielerReihenfolge3"),Integer)
            End Get
            Set
                Me("SpielerReihenfolge3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property SpielerReihenfolge4() As Integer
            Get
                Return CType(Me("SpielerReihenfolge4"),Integer)
            End Get
            Set
                Me("SpielerReihenfolge4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property Timer() As Integer
            Get
                Return CType(Me("Timer"),Integer)
            End Get
            Set
                Me("Timer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TimerJN() As Boolean
            Get
                Return CType(Me("TimerJN"),Boolean)
            End Get
            Set
                Me("TimerJN") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD1Spieler1() As String
            Get
                Return CType(Me("RD1Spieler1"),String)
            End Get
            Set
                Me("RD1Spieler1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD1Spieler2() As String
            Get
                Return CType(Me("RD1Spieler2"),String)
            End Get
            Set
                Me("RD1Spieler2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD1Spieler3() As String
            Get
                Return CType(Me("RD1Spieler3"),String)
            End Get
            Set
                Me("RD1Spieler3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD1Spieler4() As String
            Get
                Return CType(Me("RD1Spieler4"),String)
            End Get
            Set
                Me("RD1Spieler4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD2Spieler1() As String
            Get
                Return CType(Me("RD2Spieler1"),String)
            End Get
            Set
                Me("RD2Spieler1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD2Spieler2() As String
            Get
                Return CType(Me("RD2Spieler2"),String)
            End Get
            Set
                Me("RD2Spieler2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD2Spieler3() As String
            Get
                Return CType(Me("RD2Spieler3"),String)
            End Get
            Set
                Me("RD2Spieler3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD2Spieler4() As String
            Get
                Return CType(Me("RD2Spieler4"),String)
            End Get
            Set
                Me("RD2Spieler4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD3Spieler1() As String
            Get
                Return CType(Me("RD3Spieler1"),String)
            End Get
            Set
                Me("RD3Spieler1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD3Spieler2() As String
            Get
                Return CType(Me("RD3Spieler2"),String)
            End Get
            Set
                Me("RD3Spieler2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD3Spieler3() As String
            Get
                Return CType(Me("RD3Spieler3"),String)
            End Get
            Set
                Me("RD3Spieler3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RD3Spieler4() As String
            Get
                Return CType(Me("RD3Spieler4"),String)
            End Get
            Set
                Me("RD3Spieler4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property PrämUHU() As Integer
            Get
                Return CType(Me("PrämUHU"),Integer)
            End Get
            Set
                Me("PrämUHU") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property PrämKAKADU() As Integer
            Get
                Return CType(Me("PrämKAKADU"),Integer)
            End Get
            Set
                Me("PrämKAKADU") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("80")>  _
        Public Property PrämQUAPIL() As Integer
            Get
                Return CType(Me("PrämQUAPIL"),Integer)
            End Get
            Set
                Me("PrämQUAPIL") = value
            End Set
        End Property
        
        Property WindowsSizeForm1 As Size
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Tarock_2.My.MySettings
            Get
                Return Global.Tarock_2.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
