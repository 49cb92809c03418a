/*
 * Read-only device facts; tests expect the manifest version and the model.
 */
namespace DrameRex
{
    public interface IDeviceInfo
    {
        string AppVersie { get; }
        string DeviceModel { get; }
    }
}
