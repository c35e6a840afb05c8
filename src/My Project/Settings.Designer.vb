Namespace My

    'The program's user settings, kept for each user and written by Save().
    Partial Friend NotInheritable Class MySettings
        Inherits ApplicationSettingsBase

        <UserScopedSetting(), DefaultSettingValue("0")> _
        Public Property SMSremaining() As String
            Get
                Return CType(Me("SMSremaining"), String)
            End Get
            Set(value As String)
                Me("SMSremaining") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property UIN() As String
            Get
                Return CType(Me("UIN"), String)
            End Get
            Set(value As String)
                Me("UIN") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property edition() As String
            Get
                Return CType(Me("edition"), String)
            End Get
            Set(value As String)
                Me("edition") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("false")> _
        Public Property setup() As String
            Get
                Return CType(Me("setup"), String)
            End Get
            Set(value As String)
                Me("setup") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("false")> _
        Public Property PhoneNumberBuy() As String
            Get
                Return CType(Me("PhoneNumberBuy"), String)
            End Get
            Set(value As String)
                Me("PhoneNumberBuy") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("false")> _
        Public Property PhoneNumberActivated() As String
            Get
                Return CType(Me("PhoneNumberActivated"), String)
            End Get
            Set(value As String)
                Me("PhoneNumberActivated") = value
            End Set
        End Property
    End Class
End Namespace
