Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the new instance so that reading and writing settings through it is
        ''' serialized across threads, and every use of Default goes through this single wrapper.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        ''' <summary>
        ''' Callers share this one instance rather than creating their own, so all of them see the
        ''' same loaded values.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'Read from the host's config as connectionStrings "OTIISDBLib.My.MySettings.TELTELIN_OTIISConnectionString".
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,14330;Initial Catalog=TELTELIN_OTIIS;User ID=otiis;Password=otiis"),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)>  _
        Public ReadOnly Property TELTELIN_OTIISConnectionString() As String
            Get
                ' The indexer looks the setting up by key and returns an Object, which is cast to
                ' String; when the host supplies no entry, the DefaultSettingValue above is
                ' returned.
                Return CType(Me("TELTELIN_OTIISConnectionString"),String)
            End Get
        End Property
    End Class
End Namespace
