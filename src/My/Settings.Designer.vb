Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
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
        Public Property FixToolbar() As Boolean
            Get
                Return CType(Me("FixToolbar"),Boolean)
            End Get
            Set
                Me("FixToolbar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ToolbarNomalVisible() As Boolean
            Get
                Return CType(Me("ToolbarNomalVisible"),Boolean)
            End Get
            Set
                Me("ToolbarNomalVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ToolbarFormatVisible() As Boolean
            Get
                Return CType(Me("ToolbarFormatVisible"),Boolean)
            End Get
            Set
                Me("ToolbarFormatVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StatbarVisible() As Boolean
            Get
                Return CType(Me("StatbarVisible"),Boolean)
            End Get
            Set
                Me("StatbarVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8, 40")>  _
        Public Property ToolbarNomalPosition() As Global.System.Drawing.Point
            Get
                Dim ret As Object = Me("ToolbarNomalPosition")
                If (ret Is Nothing) Then
                    Return CType(Global.System.Activator.CreateInstance(GetType(Global.System.Drawing.Point)),Global.System.Drawing.Point)
                Else
                    Return CType(ret,Global.System.Drawing.Point)
                End If
            End Get
            Set
                Me("ToolbarNomalPosition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15, 49")>  _
        Public Property ToolbarFormatPositon() As Global.System.Drawing.Point
            Get
                Dim ret As Object = Me("ToolbarFormatPositon")
                If (ret Is Nothing) Then
                    Return CType(Global.System.Activator.CreateInstance(GetType(Global.System.Drawing.Point)),Global.System.Drawing.Point)
                Else
                    Return CType(ret,Global.System.Drawing.Point)
                End If
            End Get
            Set
                Me("ToolbarFormatPositon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EditControlWordWrap() As Boolean
            Get
                Return CType(Me("EditControlWordWrap"),Boolean)
            End Get
            Set
                Me("EditControlWordWrap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BrTagOnEnter() As Boolean
            Get
                Return CType(Me("BrTagOnEnter"),Boolean)
            End Get
            Set
                Me("BrTagOnEnter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ContentType() As Byte
            Get
                Return CType(Me("ContentType"),Byte)
            End Get
            Set
                Me("ContentType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SaveSettingsOnExit() As Boolean
            Get
                Return CType(Me("SaveSettingsOnExit"),Boolean)
            End Get
            Set
                Me("SaveSettingsOnExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableInternetAccess() As Boolean
            Get
                Return CType(Me("EnableInternetAccess"),Boolean)
            End Get
            Set
                Me("EnableInternetAccess") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property __Debugging() As Boolean
            Get
                Return CType(Me("__Debugging"),Boolean)
            End Get
            Set
                Me("__Debugging") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableFTPEdit() As Boolean
            Get
                Return CType(Me("EnableFTPEdit"),Boolean)
            End Get
            Set
                Me("EnableFTPEdit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Markup Lunguage Writer")>  _
        Public Property _ProjectName() As String
            Get
                Return CType(Me("_ProjectName"),String)
            End Get
            Set
                Me("_ProjectName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OptionWindowAlartVisible() As Boolean
            Get
                Return CType(Me("OptionWindowAlartVisible"),Boolean)
            End Get
            Set
                Me("OptionWindowAlartVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WindowsDefaultLocation")>  _
        Public Property WindowLocation() As Global.System.Windows.Forms.FormStartPosition
            Get
                Return CType(Me("WindowLocation"),Global.System.Windows.Forms.FormStartPosition)
            End Get
            Set
                Me("WindowLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("550, 360")>  _
        Public Property WindowSize() As Global.System.Drawing.Size
            Get
                Dim ret As Object = Me("WindowSize")
                If (ret Is Nothing) Then
                    Return CType(Global.System.Activator.CreateInstance(GetType(Global.System.Drawing.Size)),Global.System.Drawing.Size)
                Else
                    Return CType(ret,Global.System.Drawing.Size)
                End If
            End Get
            Set
                Me("WindowSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Beta2")>  _
        Public Property _ProjectVer() As String
            Get
                Return CType(Me("_ProjectVer"),String)
            End Get
            Set
                Me("_ProjectVer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OnErrorWaitExiting() As Boolean
            Get
                Return CType(Me("OnErrorWaitExiting"),Boolean)
            End Get
            Set
                Me("OnErrorWaitExiting") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MarkupLanguageNotepad.My.MySettings
            Get
                Return Global.MarkupLanguageNotepad.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
