using System.ComponentModel;
using System.ComponentModel.Design;
using System.Configuration;
using System.Diagnostics;

namespace CargaDescarga.My
{
    [EditorBrowsable(EditorBrowsableState.Advanced)]
    [System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0")]
    internal sealed class MySettings : ApplicationSettingsBase
    {
        private static MySettings defaultInstance = (MySettings)SettingsBase.Synchronized(new MySettings());

        public MySettings()
        {
        }

        public static MySettings Default
        {
            get { return defaultInstance; }
        }

        [ApplicationScopedSetting]
        [DefaultSettingValue("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\\CargaDesc.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")]
        [SpecialSetting(SpecialSetting.ConnectionString)]
        [DebuggerNonUserCode]
        public string CargaDescConnectionString
        {
            get { return (string)this["CargaDescConnectionString"]; }
        }
    }

    [DebuggerNonUserCode]
    internal static class MySettingsProperty
    {
        [HelpKeyword("My.Settings")]
        internal static MySettings Settings
        {
            get { return MySettings.Default; }
        }
    }
}
