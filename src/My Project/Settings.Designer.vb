Namespace My
    
    '''<summary>
    '''The project's settings: SI_DBConnectionString names the SQL Server that holds SI_DB.
    '''</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=localhost;Initial Catalog=SI_DB;User ID=sa;Password=sa")>  _
        Public ReadOnly Property SI_DBConnectionString() As String
            Get
                Return CType(Me("SI_DBConnectionString"),String)
            End Get
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MySettingsProperty
        
        Friend ReadOnly Property Settings() As Global.Sales_and_Inventory_System.My.MySettings
            Get
                Return Global.Sales_and_Inventory_System.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
