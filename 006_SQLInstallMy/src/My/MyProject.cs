namespace SQLInstall.My {
    // The My members that MySettings.Designer.cs names (MyProject.Application, MySettingsProperty.Settings).
    internal static class MyProject {
        internal static global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase Application { get; } = new global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase();
    }

    internal static class MySettingsProperty {
        internal static MySettings Settings => MySettings.Default;
    }
}
