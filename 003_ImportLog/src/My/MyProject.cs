namespace ImportLog.My {
    // The My members that Module1 and MySettingsProperty name: the plain form of the generated MyProject,
    // and the settings class of 006_SQLInstallMy/src/MySettings.Designer.cs under this program's namespace
    // (a console program: no Shutdown event to save settings on, so only Default).
    internal static class MyProject {
        internal static MyApplication Application { get; } = new MyApplication();
        internal static MyComputer Computer { get; } = new MyComputer();
    }

    internal sealed partial class MySettings : global::System.Configuration.ApplicationSettingsBase {
        public static MySettings Default { get; } = (MySettings)Synchronized(new MySettings());
    }
}
