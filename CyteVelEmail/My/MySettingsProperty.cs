/*
 * Exposes the project's settings object through the static Settings property, which returns
 * MySettings.Default on each read.
 */
namespace CyteVelEmail.My
{
    [Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute(), System.Diagnostics.DebuggerNonUserCodeAttribute(), Microsoft.VisualBasic.HideModuleNameAttribute()]
    internal sealed class MySettingsProperty
    {
        [System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::CyteVelEmail.My.MySettings Settings
        {
            get { return global::CyteVelEmail.My.MySettings.Default; }
        }
    }
}
