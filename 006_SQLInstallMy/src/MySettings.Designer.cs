namespace SQLInstall.My
{
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.6.0.0")]
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class MySettings : global::System.Configuration.ApplicationSettingsBase {
        private static bool addedHandler;

        private static MySettings defaultInstance = (MySettings)global::System.Configuration.SettingsBase.Synchronized(new MySettings());

        private static object addedHandlerLockObject = new object();

        public MySettings() {
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        private static void AutoSaveSettings(global::System.Object sender, global::System.EventArgs e) {
            if (global::SQLInstall.My.MyProject.Application.SaveMySettingsOnExit) {
                global::SQLInstall.My.MySettingsProperty.Settings.Save();
            }
        }

        public static MySettings Default {
            get {
                if ((MySettings.addedHandler == false)) {
                    object settingsSavingLockObject = MySettings.addedHandlerLockObject;
                    bool lockTaken = false;
                    try {
                        global::System.Threading.Monitor.Enter(settingsSavingLockObject, ref lockTaken);
                        if ((MySettings.addedHandler == false)) {
                            global::SQLInstall.My.MyProject.Application.Shutdown += AutoSaveSettings;
                            MySettings.addedHandler = true;
                        }
                    }
                    finally {
                        if (lockTaken) {
                            global::System.Threading.Monitor.Exit(settingsSavingLockObject);
                        }
                    }
                }
                return defaultInstance;
            }
        }
    }
}
