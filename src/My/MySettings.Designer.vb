Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedServerName() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828876)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828876)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedDatabaseName() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828917)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828917)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedImportFile() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828952)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828952)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUsedCredentials() As Boolean
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828929)),Boolean)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828929)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedSQLScript() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828971)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828971)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedUserName() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828499)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828499)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedPassword() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828538)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828538)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedWebConfig() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828513)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828513)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUsedServerType() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828553)),String)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828553)) = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastUsedUserInstanceChecked() As Boolean
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828594)),Boolean)
            End Get
            Set
                Me(NorlaZo.StringLookup.ars(639828594)) = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=LOCALHOST\SQLEXPRESS;Initial Catalog=norleviaSQL_1.4;Integrated Security=SSPI;")>  _
        Public ReadOnly Property norleviaSQLConnectionString1() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828620)),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=norleviaSQL;User ID=sa")>  _
        Public ReadOnly Property norleviaSQLConnectionString() As String
            Get
                Return CType(Me(NorlaZo.StringLookup.ars(639828654)),String)
            End Get
        End Property
    End Class
End Namespace
