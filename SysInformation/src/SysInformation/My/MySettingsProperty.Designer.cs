namespace sysinformation.My {
    [Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal sealed class MySettingsProperty {
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::sysinformation.My.MySettings Settings {
            get {
                return global::sysinformation.My.MySettings.Default;
            }
        }
    }
}
