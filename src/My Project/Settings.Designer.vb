Namespace My

    ' User settings: every alert box and tick of frmGarmin, the working folder and the start-up flags.
    ' Reset brings back the DefaultSettingValue of each.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono saves a setting still at its DefaultSettingValue as empty, so each is set again first.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles MyBase.SettingsSaving
            For Each Setting As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Setting.PropertyValue = Setting.PropertyValue
            Next
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property WorkingDirectory() As String
            Get
                Return CType(Me("WorkingDirectory"), String)
            End Get
            Set(ByVal value As String)
                Me("WorkingDirectory") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PerformedUpgrade() As Boolean
            Get
                Return CType(Me("PerformedUpgrade"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PerformedUpgrade") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Default")> _
        Public Property DefaultsLoaded() As String
            Get
                Return CType(Me("DefaultsLoaded"), String)
            End Get
            Set(ByVal value As String)
                Me("DefaultsLoaded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lblProcessedDate() As String
            Get
                Return CType(Me("lblProcessedDate"), String)
            End Get
            Set(ByVal value As String)
                Me("lblProcessedDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lblProcessedTime() As String
            Get
                Return CType(Me("lblProcessedTime"), String)
            End Get
            Set(ByVal value As String)
                Me("lblProcessedTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UnknownChecked() As Boolean
            Get
                Return CType(Me("UnknownChecked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnknownChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DuplicatesEnabled() As Boolean
            Get
                Return CType(Me("DuplicatesEnabled"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DuplicatesEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property GatsoChecked() As Boolean
            Get
                Return CType(Me("GatsoChecked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GatsoChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SpecsChecked() As Boolean
            Get
                Return CType(Me("SpecsChecked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SpecsChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property MobileChecked() As Boolean
            Get
                Return CType(Me("MobileChecked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MobileChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PMobileChecked() As Boolean
            Get
                Return CType(Me("PMobileChecked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PMobileChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property RedLightChecked() As Boolean
            Get
                Return CType(Me("RedLightChecked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RedLightChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtGatsoApp20() As String
            Get
                Return CType(Me("txtGatsoApp20"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoApp20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtGatsoApp30() As String
            Get
                Return CType(Me("txtGatsoApp30"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoApp30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtGatsoApp40() As String
            Get
                Return CType(Me("txtGatsoApp40"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoApp40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtGatsoApp50() As String
            Get
                Return CType(Me("txtGatsoApp50"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoApp50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtGatsoApp60() As String
            Get
                Return CType(Me("txtGatsoApp60"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoApp60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtGatsoApp70() As String
            Get
                Return CType(Me("txtGatsoApp70"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoApp70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtGatsoAppVar() As String
            Get
                Return CType(Me("txtGatsoAppVar"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoAppVar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtGatsoOver20() As String
            Get
                Return CType(Me("txtGatsoOver20"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoOver20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtGatsoOver30() As String
            Get
                Return CType(Me("txtGatsoOver30"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoOver30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtGatsoOver40() As String
            Get
                Return CType(Me("txtGatsoOver40"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoOver40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtGatsoOver50() As String
            Get
                Return CType(Me("txtGatsoOver50"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoOver50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtGatsoOver60() As String
            Get
                Return CType(Me("txtGatsoOver60"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoOver60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtGatsoOver70() As String
            Get
                Return CType(Me("txtGatsoOver70"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoOver70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtGatsoOverVar() As String
            Get
                Return CType(Me("txtGatsoOverVar"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoOverVar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property txtGatsoVarDefault() As String
            Get
                Return CType(Me("txtGatsoVarDefault"), String)
            End Get
            Set(ByVal value As String)
                Me("txtGatsoVarDefault") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtSpecsApp20() As String
            Get
                Return CType(Me("txtSpecsApp20"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsApp20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtSpecsApp30() As String
            Get
                Return CType(Me("txtSpecsApp30"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsApp30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtSpecsApp40() As String
            Get
                Return CType(Me("txtSpecsApp40"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsApp40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtSpecsApp50() As String
            Get
                Return CType(Me("txtSpecsApp50"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsApp50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtSpecsApp60() As String
            Get
                Return CType(Me("txtSpecsApp60"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsApp60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtSpecsApp70() As String
            Get
                Return CType(Me("txtSpecsApp70"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsApp70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtSpecsAppVar() As String
            Get
                Return CType(Me("txtSpecsAppVar"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsAppVar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtSpecsOver20() As String
            Get
                Return CType(Me("txtSpecsOver20"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsOver20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtSpecsOver30() As String
            Get
                Return CType(Me("txtSpecsOver30"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsOver30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtSpecsOver40() As String
            Get
                Return CType(Me("txtSpecsOver40"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsOver40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtSpecsOver50() As String
            Get
                Return CType(Me("txtSpecsOver50"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsOver50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtSpecsOver60() As String
            Get
                Return CType(Me("txtSpecsOver60"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsOver60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtSpecsOver70() As String
            Get
                Return CType(Me("txtSpecsOver70"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsOver70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtSpecsOverVar() As String
            Get
                Return CType(Me("txtSpecsOverVar"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsOverVar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property txtSpecsVarDefault() As String
            Get
                Return CType(Me("txtSpecsVarDefault"), String)
            End Get
            Set(ByVal value As String)
                Me("txtSpecsVarDefault") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtMobileApp20() As String
            Get
                Return CType(Me("txtMobileApp20"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileApp20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtMobileApp30() As String
            Get
                Return CType(Me("txtMobileApp30"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileApp30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtMobileApp40() As String
            Get
                Return CType(Me("txtMobileApp40"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileApp40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtMobileApp50() As String
            Get
                Return CType(Me("txtMobileApp50"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileApp50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtMobileApp60() As String
            Get
                Return CType(Me("txtMobileApp60"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileApp60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtMobileApp70() As String
            Get
                Return CType(Me("txtMobileApp70"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileApp70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtMobileAppVar() As String
            Get
                Return CType(Me("txtMobileAppVar"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileAppVar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtMobileOver20() As String
            Get
                Return CType(Me("txtMobileOver20"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileOver20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtMobileOver30() As String
            Get
                Return CType(Me("txtMobileOver30"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileOver30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtMobileOver40() As String
            Get
                Return CType(Me("txtMobileOver40"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileOver40") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtMobileOver50() As String
            Get
                Return CType(Me("txtMobileOver50"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileOver50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtMobileOver60() As String
            Get
                Return CType(Me("txtMobileOver60"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileOver60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtMobileOver70() As String
            Get
                Return CType(Me("txtMobileOver70"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileOver70") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtMobileOverVar() As String
            Get
                Return CType(Me("txtMobileOverVar"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileOverVar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property txtMobileVarDefault() As String
            Get
                Return CType(Me("txtMobileVarDefault"), String)
            End Get
            Set(ByVal value As String)
                Me("txtMobileVarDefault") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property txtRedLightApp() As String
            Get
                Return CType(Me("txtRedLightApp"), String)
            End Get
            Set(ByVal value As String)
                Me("txtRedLightApp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property txtRedLightOver() As String
            Get
                Return CType(Me("txtRedLightOver"), String)
            End Get
            Set(ByVal value As String)
                Me("txtRedLightOver") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property txtRedLightDefault() As String
            Get
                Return CType(Me("txtRedLightDefault"), String)
            End Get
            Set(ByVal value As String)
                Me("txtRedLightDefault") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.GarminApplication.My.MySettings
            Get
                Return Global.GarminApplication.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
