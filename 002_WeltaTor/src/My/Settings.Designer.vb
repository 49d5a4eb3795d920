Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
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
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property History() As Global.System.Windows.Forms.AutoCompleteStringCollection
            Get
                Return CType(Me("History"),Global.System.Windows.Forms.AutoCompleteStringCollection)
            End Get
            Set
                Me("History") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectedSearchProvider() As String
            Get
                Return CType(Me("SelectedSearchProvider"),String)
            End Get
            Set
                Me("SelectedSearchProvider") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectedSearchProviderTermSeparator() As String
            Get
                Return CType(Me("SelectedSearchProviderTermSeparator"),String)
            End Get
            Set
                Me("SelectedSearchProviderTermSeparator") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TwitterDefaultUsername() As String
            Get
                Return CType(Me("TwitterDefaultUsername"),String)
            End Get
            Set
                Me("TwitterDefaultUsername") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TwitterDefaultPassword() As String
            Get
                Return CType(Me("TwitterDefaultPassword"),String)
            End Get
            Set
                Me("TwitterDefaultPassword") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TwitterURLsharingString() As String
            Get
                Return CType(Me("TwitterURLsharingString"),String)
            End Get
            Set
                Me("TwitterURLsharingString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FirstRun() As Boolean
            Get
                Return CType(Me("FirstRun"),Boolean)
            End Get
            Set
                Me("FirstRun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string>INITIALIZER_STRING</string>" & vbCrLf & _
            "  <string>3g2</string>" & vbCrLf & _
            "  <string>3gp</string>" & vbCrLf & _
            "  <string>7z</string>" & vbCrLf & _
            "  <string>dwg</string>" & vbCrLf & _
            "  <string>ace</string>" & vbCrLf & _
            "  <string>adf</string>" & vbCrLf & _
            "  <string>aiff</string>" & vbCrLf & _
            "  <string>ape</string>" & vbCrLf & _
            "  <string>apl</string>" & vbCrLf & _
            "  <string>app</string>" & vbCrLf & _
            "  <string>arc</string>" & vbCrLf & _
            "  <string>arj</string>" & vbCrLf & _
            "  <string>art</string>" & vbCrLf & _
            "  <string>au</string>" & vbCrLf & _
            "  <string>bak</string>" & vbCrLf & _
            "  <string>bat</string>" & vbCrLf & _
            "  <string>bin</string>" & vbCrLf & _
            "  <string>bkf</string>" & vbCrLf & _
            "  <string>bmp</string>" & vbCrLf & _
            "  <string>bsp</string>" & vbCrLf & _
            "  <string>bz2</string>" & vbCrLf & _
            "  <string>cab</string>" & vbCrLf & _
            "  <string>cbp</string>" & vbCrLf & _
            "  <string>ccd</string>" & vbCrLf & _
            "  <string>clb</string>" & vbCrLf & _
            "  <string>conf</string>" & vbCrLf & _
            "  <string>csv</string>" & vbCrLf & _
            "  <string>db</string>" & vbCrLf & _
            "  <string>dmg</string>" & vbCrLf & _
            "  <string>doc</string>" & vbCrLf & _
            "  <string>docx</string>" & vbCrLf & _
            "  <string>dream</string>" & vbCrLf & _
            "  <string>dxf</string>" & vbCrLf & _
            "  <string>ged</string>" & vbCrLf & _
            "  <string>gnumeric</string>" & vbCrLf & _
            "  <string>gpx</string>" & vbCrLf & _
            "  <string>gz</string>" & vbCrLf & _
            "  <string>hex</string>" & vbCrLf & _
            "  <string>iif</string>" & vbCrLf & _
            "  <string>img</string>" & vbCrLf & _
            "  <string>ini</string>" & vbCrLf & _
            "  <string>iso</string>" & vbCrLf & _
            "  <string>itlp</string>" & vbCrLf & _
            "  <string>jar</string>" & vbCrLf & _
            "  <string>kgb</string>" & vbCrLf & _
            "  <string>lbr</string>" & vbCrLf & _
            "  <string>lbxlls</string>" & vbCrLf & _
            "  <string>lha</string>" & vbCrLf & _
            "  <string>lqr</string>" & vbCrLf & _
            "  <string>lrc</string>" & vbCrLf & _
            "  <string>lzh</string>" & vbCrLf & _
            "  <string>m2ts</string>" & vbCrLf & _
            "  <string>MDX</string>" & vbCrLf & _
            "  <string>mif</string>" & vbCrLf & _
            "  <string>mno</string>" & vbCrLf & _
            "  <string>moi</string>" & vbCrLf & _
            "  <string>mp3</string>" & vbCrLf & _
            "  <string>mpq</string>" & vbCrLf & _
            "  <string>mxf</string>" & vbCrLf & _
            "  <string>nrg</string>" & vbCrLf & _
            "  <string>nsf</string>" & vbCrLf & _
            "  <string>nwc</string>" & vbCrLf & _
            "  <string>nzb</string>" & vbCrLf & _
            "  <string>odf</string>" & vbCrLf & _
            "  <string>ods</string>" & vbCrLf & _
            "  <string>opml</string>" & vbCrLf & _
            "  <string>oxps</string>" & vbCrLf & _
            "  <string>pak</string>" & vbCrLf & _
            "  <string>par</string>" & vbCrLf & _
            "  <string>pdf</string>" & vbCrLf & _
            "  <string>pdm</string>" & vbCrLf & _
            "  <string>pk3</string>" & vbCrLf & _
            "  <string>pk4</string>" & vbCrLf & _
            "  <string>pkg</string>" & vbCrLf & _
            "  <string>properties</string>" & vbCrLf & _
            "  <string>pub</string>" & vbCrLf & _
            "  <string>QXD</string>" & vbCrLf & _
            "  <string>rar</string>" & vbCrLf & _
            "  <string>ras</string>" & vbCrLf & _
            "  <string>rdo</string>" & vbCrLf & _
            "  <string>ris</string>" & vbCrLf & _
            "  <string>rtf</string>" & vbCrLf & _
            "  <string>sgf</string>" & vbCrLf & _
            "  <string>sit</string>" & vbCrLf & _
            "  <string>sitx</string>" & vbCrLf & _
            "  <string>svg</string>" & vbCrLf & _
            "  <string>swx</string>" & vbCrLf & _
            "  <string>tar</string>" & vbCrLf & _
            "  <string>tga</string>" & vbCrLf & _
            "  <string>trx</string>" & vbCrLf & _
            "  <string>txt</string>" & vbCrLf & _
            "  <string>wav</string>" & vbCrLf & _
            "  <string>xls</string>" & vbCrLf & _
            "  <string>xlsx</string>" & vbCrLf & _
            "  <string>xml</string>" & vbCrLf & _
            "  <string>zip</string>" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property FileTypesToDownload() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("FileTypesToDownload"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("FileTypesToDownload") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowThumbnails() As Boolean
            Get
                Return CType(Me("ShowThumbnails"),Boolean)
            End Get
            Set
                Me("ShowThumbnails") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250")>  _
        Public Property ThumbnailsTime() As Integer
            Get
                Return CType(Me("ThumbnailsTime"),Integer)
            End Get
            Set
                Me("ThumbnailsTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DefaultBrowserIsGecko() As Boolean
            Get
                Return CType(Me("DefaultBrowserIsGecko"),Boolean)
            End Get
            Set
                Me("DefaultBrowserIsGecko") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AllowDownloads() As Boolean
            Get
                Return CType(Me("AllowDownloads"),Boolean)
            End Get
            Set
                Me("AllowDownloads") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_CONSUMER_KEY")>  _
        Public ReadOnly Property ConsumerKey() As String
            Get
                Return CType(Me("ConsumerKey"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_CONSUMER_SECRET")>  _
        Public ReadOnly Property ConsumerKeySecure() As String
            Get
                Return CType(Me("ConsumerKeySecure"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TwitterFirstRun() As Boolean
            Get
                Return CType(Me("TwitterFirstRun"),Boolean)
            End Get
            Set
                Me("TwitterFirstRun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OAuthToken() As String
            Get
                Return CType(Me("OAuthToken"),String)
            End Get
            Set
                Me("OAuthToken") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OAuthTokenSecret() As String
            Get
                Return CType(Me("OAuthTokenSecret"),String)
            End Get
            Set
                Me("OAuthTokenSecret") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string>INITIALIZER_STRING</string>" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property HomePageURLs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("HomePageURLs"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("HomePageURLs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property UseInternalHomePage() As Boolean
            Get
                Return CType(Me("UseInternalHomePage"),Boolean)
            End Get
            Set
                Me("UseInternalHomePage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string>INITIALIZER_STRING</string>" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property SavedTabs() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("SavedTabs"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("SavedTabs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SavedTabsExist() As Boolean
            Get
                Return CType(Me("SavedTabsExist"),Boolean)
            End Get
            Set
                Me("SavedTabsExist") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(" via #weltator")>  _
        Public Property TwitterURLsharingAfterString() As String
            Get
                Return CType(Me("TwitterURLsharingAfterString"),String)
            End Get
            Set
                Me("TwitterURLsharingAfterString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property UseAeroEffects() As Boolean
            Get
                Return CType(Me("UseAeroEffects"),Boolean)
            End Get
            Set
                Me("UseAeroEffects") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OpenSavedTabsAndHomes() As Boolean
            Get
                Return CType(Me("OpenSavedTabsAndHomes"),Boolean)
            End Get
            Set
                Me("OpenSavedTabsAndHomes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AskToSaveTabs() As Boolean
            Get
                Return CType(Me("AskToSaveTabs"),Boolean)
            End Get
            Set
                Me("AskToSaveTabs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("AUTODETECT")>  _
        Public Property UILanguage() As String
            Get
                Return CType(Me("UILanguage"),String)
            End Get
            Set
                Me("UILanguage") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://updates.example/updater.xml")>  _
        Public ReadOnly Property XMLUrl() As String
            Get
                Return CType(Me("XMLUrl"),String)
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
        Friend ReadOnly Property Settings() As Global.WeltaTor.My.MySettings
            Get
                Return Global.WeltaTor.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
