namespace HardMetalForm1.My {

    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    internal sealed class MySettingsProperty {
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::MacTextBox.My.MySettings Settings {
            get {
                return global::MacTextBox.My.MySettings.Default;
            }
        }
    }
}
