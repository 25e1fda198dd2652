''' <summary>
''' The program's own settings: the union's values that Module1 starts from and the Benzing Live
''' address, which VelriRel.exe.config's applicationSettings can set, and IncludeJuniors, which the
''' menu changes and saves for the user.
''' </summary>
Partial Friend NotInheritable Class Settings1
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Public Shared ReadOnly Property [Default] As Settings1 = CType(Synchronized(New Settings1()), Settings1)

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property IncludeJuniors As Boolean
        Get
            Return Me("IncludeJuniors")
        End Get
        Set(ByVal value As Boolean)
            Me("IncludeJuniors") = value
        End Set
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("https://mypigeons.benzing.live/api/calculators/v2/")>
    Public ReadOnly Property BenzingLiveAddress As String
        Get
            Return Me("BenzingLiveAddress")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("R1")>
    Public ReadOnly Property Pools1 As String
        Get
            Return Me("Pools1")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("R2")>
    Public ReadOnly Property Pools2 As String
        Get
            Return Me("Pools2")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("R5")>
    Public ReadOnly Property Pools3 As String
        Get
            Return Me("Pools3")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("R10")>
    Public ReadOnly Property Pools4 As String
        Get
            Return Me("Pools4")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("R20")>
    Public ReadOnly Property Pools5 As String
        Get
            Return Me("Pools5")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")>
    Public ReadOnly Property UTCadjustment As Double
        Get
            Return Me("UTCadjustment")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")>
    Public ReadOnly Property MinutesAfterSunset As Integer
        Get
            Return Me("MinutesAfterSunset")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")>
    Public ReadOnly Property MinutesBeforeSunrise As Integer
        Get
            Return Me("MinutesBeforeSunrise")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("-26.2041")>
    Public ReadOnly Property DarkHoursLocationLat As Decimal
        Get
            Return Me("DarkHoursLocationLat")
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("28.0473")>
    Public ReadOnly Property DarkHoursLocationLong As Decimal
        Get
            Return Me("DarkHoursLocationLong")
        End Get
    End Property
End Class
