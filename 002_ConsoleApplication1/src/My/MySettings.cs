using System.Configuration;
using System.Diagnostics;
using System.CodeDom.Compiler;
using System.ComponentModel;

namespace ConsoleApplication1.My
{
    [GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0")]
    [EditorBrowsable(EditorBrowsableState.Advanced)]
    sealed class MySettings : ApplicationSettingsBase
    {
        private static MySettings defaultInstance = ((MySettings)(SettingsBase.Synchronized(new MySettings())));

        [DebuggerNonUserCode()]
        public MySettings() : base() { }

        public static MySettings Default
        {
            get { return defaultInstance; }
        }
    }
}
