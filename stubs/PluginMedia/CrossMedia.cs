// Stand-in for the media plugin (namespace Plugin.Media), which is not served: MainActivity imports
// its namespace and calls nothing in it.
namespace Plugin.Media
{
    public static class CrossMedia { }
}
