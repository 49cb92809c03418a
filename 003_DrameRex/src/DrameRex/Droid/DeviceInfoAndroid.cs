/*
 * Reports Android device details: the version name of the installed package, read from the package
 * manager, and the hardware model string from Build.
 */
using Android.OS;
using Xamarin.Essentials;

namespace DrameRex.Droid
{
    class DeviceInfoAndroid : IDeviceInfo
    {
        public string AppVersie
        {
            get
            {
                var packageManager = Platform.AppContext.PackageManager;
                var packageName = Platform.AppContext.PackageName;
                return packageManager.GetPackageInfo(packageName, 0).VersionName;
            }
        }

        public string DeviceModel
        {
            get
            {
                return Build.Model;
            }
        }
    }
}
