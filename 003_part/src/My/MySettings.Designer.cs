using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Configuration;
using System.Diagnostics;
using System.Runtime.CompilerServices;

// The Microsoft.VisualBasic.ApplicationServices namespace requires a reference outside of the standard framework libraries.
// For a no-reference alternative, use System.Diagnostics instead
using Microsoft.VisualBasic.ApplicationServices;

// The Microsoft.VisualBasic.CompilerServices namespace requires a reference outside of the standard framework libraries.
// For a no-reference alternative, use System.Runtime.CompilerServices instead.
using Microsoft.VisualBasic.CompilerServices;

namespace プロジェクト例_着陸_.My
{
    [GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), EditorBrowsable(EditorBrowsableState.Advanced)]
    sealed class MySettings : ApplicationSettingsBase
    {
        static bool addedHandler;

        static MySettings defaultInstance = (MySettings)Synchronized(new MySettings());

        static object addedHandlerLockObject = new object();

        [DebuggerNonUserCode()]
        public MySettings()
        {
        }

        [DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Advanced)]
        private static void AutoSaveSettings(object sender, EventArgs e)
        {
            if (MyProject.Application.SaveMySettingsOnExit)
            {
                MySettingsProperty.Settings.Save();
            }
        }

        public static MySettings Default
        {
            get
            {
                if (!addedHandler)
                {
                    lock (addedHandlerLockObject)
                    {
                        if (!addedHandler)
                        {
                            MyProject.Application.Shutdown += AutoSaveSettings;
                            addedHandler = true;
                        }
                    }
                }

                return defaultInstance;
            }
        }
    }
}

namespace プロジェクト例_着陸_.My
{
    [DebuggerNonUserCode(), CompilerGenerated()]
    internal static class MySettingsProperty
    {
        [System.ComponentModel.Design.HelpKeyword("My.Settings")]
        internal static MySettings Settings
        {
            get
            {
                return MySettings.Default;
            }
        }
    }
}
