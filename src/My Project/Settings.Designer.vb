Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property once() As Boolean
            Get
                Return CType(Me("once"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("once") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property google() As Boolean
            Get
                Return CType(Me("google"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("google") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property bing() As Boolean
            Get
                Return CType(Me("bing"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("bing") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property yahoo() As Boolean
            Get
                Return CType(Me("yahoo"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("yahoo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property youtube() As Boolean
            Get
                Return CType(Me("youtube"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("youtube") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property firstrun2() As Boolean
            Get
                Return CType(Me("firstrun2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("firstrun2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property openbookmarksinnewtab() As Boolean
            Get
                Return CType(Me("openbookmarksinnewtab"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("openbookmarksinnewtab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property openbookmarksinsamewindow() As Boolean
            Get
                Return CType(Me("openbookmarksinsamewindow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("openbookmarksinsamewindow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property homepage() As String
            Get
                Return CType(Me("homepage"), String)
            End Get
            Set(ByVal value As String)
                Me("homepage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property bookmarks() As String
            Get
                Return CType(Me("bookmarks"), String)
            End Get
            Set(ByVal value As String)
                Me("bookmarks") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property mail() As String
            Get
                Return CType(Me("mail"), String)
            End Get
            Set(ByVal value As String)
                Me("mail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianbookmarkscheck() As String
            Get
                Return CType(Me("romanianbookmarkscheck"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianbookmarkscheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianbuttonremove() As String
            Get
                Return CType(Me("romanianbuttonremove"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianbuttonremove") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianchooseasearchenginelabel() As String
            Get
                Return CType(Me("romanianchooseasearchenginelabel"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianchooseasearchenginelabel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianchooseautocompleteoptionslabel() As String
            Get
                Return CType(Me("romanianchooseautocompleteoptionslabel"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianchooseautocompleteoptionslabel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianclearbutton() As String
            Get
                Return CType(Me("romanianclearbutton"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianclearbutton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianfirstokbutton() As String
            Get
                Return CType(Me("romanianfirstokbutton"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianfirstokbutton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianhistorycheck() As String
            Get
                Return CType(Me("romanianhistorycheck"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianhistorycheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianhomepagesettingslabel() As String
            Get
                Return CType(Me("romanianhomepagesettingslabel"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianhomepagesettingslabel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianlabel6hint() As String
            Get
                Return CType(Me("romanianlabel6hint"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianlabel6hint") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romaniannewtabcheck() As String
            Get
                Return CType(Me("romaniannewtabcheck"), String)
            End Get
            Set(ByVal value As String)
                Me("romaniannewtabcheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romaniannobookmarksaddedlabel() As String
            Get
                Return CType(Me("romaniannobookmarksaddedlabel"), String)
            End Get
            Set(ByVal value As String)
                Me("romaniannobookmarksaddedlabel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romaniannohistorytodisplaylabel8() As String
            Get
                Return CType(Me("romaniannohistorytodisplaylabel8"), String)
            End Get
            Set(ByVal value As String)
                Me("romaniannohistorytodisplaylabel8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianopenbookmarksinlabel() As String
            Get
                Return CType(Me("romanianopenbookmarksinlabel"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianopenbookmarksinlabel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianoptimizebutton() As String
            Get
                Return CType(Me("romanianoptimizebutton"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianoptimizebutton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianresetbutton() As String
            Get
                Return CType(Me("romanianresetbutton"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianresetbutton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romaniansearchbutton() As String
            Get
                Return CType(Me("romaniansearchbutton"), String)
            End Get
            Set(ByVal value As String)
                Me("romaniansearchbutton") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romaniansetwebrunasdefaultbrowser() As String
            Get
                Return CType(Me("romaniansetwebrunasdefaultbrowser"), String)
            End Get
            Set(ByVal value As String)
                Me("romaniansetwebrunasdefaultbrowser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianusecurrentpage() As String
            Get
                Return CType(Me("romanianusecurrentpage"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianusecurrentpage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romanianwelcometoapplicationcoresettings() As String
            Get
                Return CType(Me("romanianwelcometoapplicationcoresettings"), String)
            End Get
            Set(ByVal value As String)
                Me("romanianwelcometoapplicationcoresettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property romniansametabcheck() As String
            Get
                Return CType(Me("romniansametabcheck"), String)
            End Get
            Set(ByVal value As String)
                Me("romniansametabcheck") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.webrunwebbrowser.My.MySettings
            Get
                Return Global.webrunwebbrowser.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
