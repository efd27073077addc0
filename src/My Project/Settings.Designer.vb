Namespace My

    ''' <summary>
    ''' The user-scoped settings that Form1 reads and binds; My.Settings.Save() keeps them for the next start.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myDebugMode() As Boolean
            Get
                Return CType(Me("myDebugMode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myDebugMode") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myEnabled1() As Boolean
            Get
                Return CType(Me("myEnabled1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myEnabled1") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myAlt1() As Boolean
            Get
                Return CType(Me("myAlt1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myAlt1") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myShift1() As Boolean
            Get
                Return CType(Me("myShift1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myShift1") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("---")> _
        Public Property myKey1() As String
            Get
                Return CType(Me("myKey1"), String)
            End Get
            Set(ByVal value As String)
                Me("myKey1") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property myText1() As String
            Get
                Return CType(Me("myText1"), String)
            End Get
            Set(ByVal value As String)
                Me("myText1") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myEnabled2() As Boolean
            Get
                Return CType(Me("myEnabled2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myEnabled2") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myAlt2() As Boolean
            Get
                Return CType(Me("myAlt2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myAlt2") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myShift2() As Boolean
            Get
                Return CType(Me("myShift2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myShift2") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("---")> _
        Public Property myKey2() As String
            Get
                Return CType(Me("myKey2"), String)
            End Get
            Set(ByVal value As String)
                Me("myKey2") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property myText2() As String
            Get
                Return CType(Me("myText2"), String)
            End Get
            Set(ByVal value As String)
                Me("myText2") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myEnabled3() As Boolean
            Get
                Return CType(Me("myEnabled3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myEnabled3") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myAlt3() As Boolean
            Get
                Return CType(Me("myAlt3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myAlt3") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myShift3() As Boolean
            Get
                Return CType(Me("myShift3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myShift3") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("---")> _
        Public Property myKey3() As String
            Get
                Return CType(Me("myKey3"), String)
            End Get
            Set(ByVal value As String)
                Me("myKey3") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property myText3() As String
            Get
                Return CType(Me("myText3"), String)
            End Get
            Set(ByVal value As String)
                Me("myText3") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myEnabled4() As Boolean
            Get
                Return CType(Me("myEnabled4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myEnabled4") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myAlt4() As Boolean
            Get
                Return CType(Me("myAlt4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myAlt4") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myShift4() As Boolean
            Get
                Return CType(Me("myShift4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myShift4") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("---")> _
        Public Property myKey4() As String
            Get
                Return CType(Me("myKey4"), String)
            End Get
            Set(ByVal value As String)
                Me("myKey4") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property myText4() As String
            Get
                Return CType(Me("myText4"), String)
            End Get
            Set(ByVal value As String)
                Me("myText4") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myEnabled5() As Boolean
            Get
                Return CType(Me("myEnabled5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myEnabled5") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myAlt5() As Boolean
            Get
                Return CType(Me("myAlt5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myAlt5") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property myShift5() As Boolean
            Get
                Return CType(Me("myShift5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myShift5") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("---")> _
        Public Property myKey5() As String
            Get
                Return CType(Me("myKey5"), String)
            End Get
            Set(ByVal value As String)
                Me("myKey5") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property myText5() As String
            Get
                Return CType(Me("myText5"), String)
            End Get
            Set(ByVal value As String)
                Me("myText5") = value
            End Set
        End Property
    End Class

    <HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
