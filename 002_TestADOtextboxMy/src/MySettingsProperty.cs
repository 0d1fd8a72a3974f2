/*
 * Exposes the one shared, synchronized MySettings instance through a static Settings property, so
 * callers reach the same object as MySettings.Default.
 */
namespace TestADOtextbox.My {
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal sealed class MySettingsProperty {
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static MySettings Settings {
            get {
                // No new settings object is built per call.
                return MySettings.Default;
            }
        }
    }
}
