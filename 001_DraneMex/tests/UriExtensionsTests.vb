''' <summary>
''' Fixes AddOrUpdateParameter. A new name is added after the existing query with "&amp;". An
''' existing name is kept only once, with the new value, at the place of its first occurrence, so
''' "?a=1&amp;b=2&amp;a=3#top" becomes "?a=9&amp;b=2#top".
''' </summary>
Public Class UriExtensionsTests
    <Fact>
    Public Sub AddOrUpdateParameter_AddsParameter()
        Dim url = New Uri("https://example.org/p?a=1").AddOrUpdateParameter("c", "3")
        Assert.Equal("https://example.org/p?a=1&c=3", url.AbsoluteUri)
    End Sub

    ' An existing name is replaced, repeats included; other parameters and the fragment stay.
    <Theory>
    <InlineData("https://example.org/?a=1&b=2", "https://example.org/?a=9&b=2")>
    <InlineData("https://example.org/?a=1&b=2&a=3#top", "https://example.org/?a=9&b=2#top")>
    Public Sub AddOrUpdateParameter_ReplacesAndKeepsOthers(invoer As String, verwacht As String)
        Assert.Equal(verwacht, New Uri(invoer).AddOrUpdateParameter("a", "9").AbsoluteUri)
    End Sub
End Class
