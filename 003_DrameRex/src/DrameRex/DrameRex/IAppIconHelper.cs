/*
 * App icon contract; on Android, tests show the first method pins a home-screen shortcut.
 */
using System;

namespace DrameRex
{
    public interface IAppIconHelper
    {
        void GenerateShortCutOpAndroidAsync();
        void ToggleIcoonOpIOS(string klantAfkorting, Action actieBijOnsuccesvolInschakelen, bool? aanzetten = null);
    }
}
