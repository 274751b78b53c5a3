Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The user-scoped settings that the report and the edit dialog read and write. frmMain saves
    ''' them to the user's config when Generate / Edit Slips returns OK, and they are read back at
    ''' the next start; a setting never saved has the default given here.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If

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
         Global.System.Configuration.DefaultSettingValueAttribute("8.5")>  _
        Public Property PageSizeWidth() As Single
            Get
                Return CType(Me("PageSizeWidth"), Single)
            End Get
            Set
                Me("PageSizeWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property PageSizeHeight() As Single
            Get
                Return CType(Me("PageSizeHeight"), Single)
            End Get
            Set
                Me("PageSizeHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.25")>  _
        Public Property PageMarginTop() As Single
            Get
                Return CType(Me("PageMarginTop"), Single)
            End Get
            Set
                Me("PageMarginTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.25")>  _
        Public Property PageMarginBottom() As Single
            Get
                Return CType(Me("PageMarginBottom"), Single)
            End Get
            Set
                Me("PageMarginBottom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.25")>  _
        Public Property PageMarginLeft() As Single
            Get
                Return CType(Me("PageMarginLeft"), Single)
            End Get
            Set
                Me("PageMarginLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.25")>  _
        Public Property PageMarginRight() As Single
            Get
                Return CType(Me("PageMarginRight"), Single)
            End Get
            Set
                Me("PageMarginRight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property ColumnCount() As Integer
            Get
                Return CType(Me("ColumnCount"), Integer)
            End Get
            Set
                Me("ColumnCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property RowCount() As Integer
            Get
                Return CType(Me("RowCount"), Integer)
            End Get
            Set
                Me("RowCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property BorderStyle() As Integer
            Get
                Return CType(Me("BorderStyle"), Integer)
            End Get
            Set
                Me("BorderStyle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseSafetyGap() As Boolean
            Get
                Return CType(Me("UseSafetyGap"), Boolean)
            End Get
            Set
                Me("UseSafetyGap") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowKeyChange() As Boolean
            Get
                Return CType(Me("ShowKeyChange"), Boolean)
            End Get
            Set
                Me("ShowKeyChange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LogoPath() As String
            Get
                Return CType(Me("LogoPath"), String)
            End Get
            Set
                Me("LogoPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SONG REQUEST")>  _
        Public Property TextTitle() As String
            Get
                Return CType(Me("TextTitle"), String)
            End Get
            Set
                Me("TextTitle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Song")>  _
        Public Property Text1() As String
            Get
                Return CType(Me("Text1"), String)
            End Get
            Set
                Me("Text1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Artist")>  _
        Public Property Text2() As String
            Get
                Return CType(Me("Text2"), String)
            End Get
            Set
                Me("Text2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Name")>  _
        Public Property Text3() As String
            Get
                Return CType(Me("Text3"), String)
            End Get
            Set
                Me("Text3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Dedication")>  _
        Public Property Text4() As String
            Get
                Return CType(Me("Text4"), String)
            End Get
            Set
                Me("Text4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Thank you!")>  _
        Public Property TextFooter() As String
            Get
                Return CType(Me("TextFooter"), String)
            End Get
            Set
                Me("TextFooter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial Black, 9pt")>  _
        Public Property fontTitle() As Global.System.Drawing.Font
            Get
                Return CType(Me("fontTitle"), Global.System.Drawing.Font)
            End Get
            Set
                Me("fontTitle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 9pt")>  _
        Public Property fontLines() As Global.System.Drawing.Font
            Get
                Return CType(Me("fontLines"), Global.System.Drawing.Font)
            End Get
            Set
                Me("fontLines") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial, 9pt, style=Italic")>  _
        Public Property fontFooter() As Global.System.Drawing.Font
            Get
                Return CType(Me("fontFooter"), Global.System.Drawing.Font)
            End Get
            Set
                Me("fontFooter") = value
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
        Friend ReadOnly Property Settings() As Global.Request_Slip_Generator.My.MySettings
            Get
                Return Global.Request_Slip_Generator.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
