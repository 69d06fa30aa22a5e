Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono's settings class ignores <connectionStrings> for a connection string setting, while the program
        ' writes the chosen database only there (MDIMain.FileEditWindowMenus.vb, MDIMain.DatabaseAndPages.vb): so that entry is read first.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Data\DemoStore6.mdb")> _
        Public ReadOnly Property DemoStore6ConnectionString() As String
            Get
                Dim vEntry As Global.System.Configuration.ConnectionStringSettings = Global.System.Configuration.ConfigurationManager.ConnectionStrings("VALVOFEN.My.MySettings.DemoStore6ConnectionString")
                If vEntry IsNot Nothing AndAlso CStr(Me("DemoStore6ConnectionString")) = CStr(Me.Properties("DemoStore6ConnectionString").DefaultValue) Then Return vEntry.ConnectionString
                Return CType(Me("DemoStore6ConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace
