''' <summary>
''' Holds state shared across the program: document name, header and footer text that export and
''' print code fill in, and paths under the roaming ApplicationData folder. runden rounds half up by
''' scaling, adding 0.5 and flooring, so 7.25 at one digit gives 72.5, then 73, then 7.3. ALrunden
''' floors to thousands, so 12345 becomes 12000. The resource manager for Gewerbesteuer.Resources is
''' built on first access and cached. The default MySettings getter adds its Shutdown handler once,
''' rechecking the flag inside the lock, and that handler saves settings only when
''' SaveMySettingsOnExit is set.
''' </summary>
Module Module1
    Public Programmname As String = " - Syvibex-Soft"
    Public appdatapath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Gewerbesteuer_Rechner")
    Public Excel_Speicherort As String = appdatapath & "\Gewerbesteuerrechner"

    Public abbrech, existiert As Boolean
    Public mindate As Date
    Public maxdate As Date

    Public Kopfzeile As String

    Public docname As String
    Public Extra_Headline As String

    'Change to your company name that appears in the footers.
    Public Fußzeile = "© Syvibex-Soft GmbH"
    Public Fußtext As String = "© Syvibex-Soft GmbH"

    Public dateiVerwaltung As String = appdatapath & "\VerwAQX"
    Public fehlertext As String = "Fehler: Prüfen Sie bitte Ihre Eingaben."
    Public Vollversion As Boolean = True
    Public Reg(7)
    Public Vers As Integer = 225
    Public mistake As Boolean
    Public Dateifehler As Integer
    Public fehlerindex As Integer

    Public Sub runden(ByRef zahl As Double, ByVal Kommastellen As Integer)
        Dim schritt As Single
        schritt = 10 ^ Kommastellen
        zahl = zahl * schritt
        zahl = zahl + 0.5 'kaufmännisches runden
        zahl = Int(zahl)
        zahl = zahl / schritt
    End Sub
    Public Sub ALrunden(ByRef zahl As Double)
        'Tauseende abschneiden
        zahl = zahl / 1000
        zahl = Int(zahl)
        zahl = zahl * 1000
    End Sub ' Ende runden
End Module

Namespace My.Resources
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Gewerbesteuer.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region " My.Settings Auto-Save Functionality "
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
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Gewerbesteuer.My.MySettings
            Get
                Return Global.Gewerbesteuer.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
