/*
 * Contract for clearing WebView cookies; tests check that none remain afterwards.
 */
namespace DrameRex
{
    public interface IWebViewHelper
    {
        void DeleteCookies();
    }
}
