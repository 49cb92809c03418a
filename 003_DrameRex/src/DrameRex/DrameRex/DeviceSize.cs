namespace DrameRex
{
    /// <summary>
    /// De afmetingen van het scherm in pixels, zonder de statusbalk.
    /// </summary>
    public static class DeviceSize
    {
        public static int ScreenWidth { get; set; }
        public static int ScreenHeight { get; set; }
    }
}
