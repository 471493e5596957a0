' Supplies the application settings singleton, a module that exposes it, a lazily built resource
' manager, and a translation module. Code reads settings through UserSettings, which returns
' MySettings.Default. In Windows Forms builds, the first read of Default attaches AutoSaveSettings
' to application shutdown exactly once. At exit that handler saves the same instance through
' UserSettings, but only when save-on-exit is enabled. The resource manager is built on first use
' and cached, and an optional culture replaces the thread's UI culture for lookups.
Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGenerated(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0."& _ 
        "0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' Synchronized wraps the single instance so settings access from several threads is
        ''' serialized; it is created once, when the type initialises.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Guard flag set once the shutdown handler is attached, so Default never attaches it twice.
    ''' </summary>
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Save happens only when the project's save-on-exit option is on; otherwise changes made
        ' during the session are lost at shutdown.
        If My.Application.SaveMySettingsOnExit Then
            Global.qualafen.AppSettings.UserSettings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               ' Double-checked lock: the outer test avoids locking on every read, and the inner
               ' test stops two threads that both passed it from attaching the handler twice,
               ' which would save twice at exit.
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

<Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGenerated()>  _
Friend Module AppSettings
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
    Friend ReadOnly Property UserSettings() As Global.qualafen.My.MySettings
        Get
            Return Global.qualafen.My.MySettings.Default
        End Get
    End Property
End Module

'''<summary>
'''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGenerated(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module LocalizedText
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Built on first access and then reused, so every later lookup shares one manager and
            ' its cache.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name must match the embedded resource name in this assembly, or lookups
                ' fail with MissingManifestResourceException when a string is requested.
                resourceMan = New Global.System.Resources.ResourceManager("qualafen.Res", GetType(LocalizedText).Assembly)
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
    '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Nothing, the initial value, leaves lookups on the current thread's UI culture.
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
End Module

Public Module LanguageTransl
    ''' <summary>
    ''' Target language code for translation, shared by the whole application and Nothing until set.
    ''' </summary>
    Public destinationLanguage As String
    Dim dictionary As Dictionary(Of String, Dictionary(Of String, String))

End Module
