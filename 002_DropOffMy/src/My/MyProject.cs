namespace DropOff.My {

    /// <summary>
    /// The application object My.Settings saves through (MySettings.Designer.cs): a library has no
    /// Shutdown of its own, so the manager window saves the settings when it closes.
    /// </summary>
    internal static class MyProject {
        internal static readonly MyApplication Application = new MyApplication();
    }

    internal sealed class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase {
        public MyApplication() {
            this.SaveMySettingsOnExit = true;
        }
    }
}
