Imports System.Runtime.CompilerServices
Imports System.Web
Public Module UriExtensions
    ''' <summary>
    ''' Voegt een parameter toe indien deze niet in de Querystring van de Uri
    ''' aanwezig is.
    ''' Overschrijft een parameter indien deze al bestaat.
    ''' </summary>
    <Extension()>
    Public Function AddOrUpdateParameter(url As Uri, paramName As String, paramValue As String) As Uri
        Dim uriBuilder = New UriBuilder(url)
        Dim query = HttpUtility.ParseQueryString(uriBuilder.Query)
        ' The assignment replaces every existing value of paramName, and adds it when absent.
        query(paramName) = paramValue
        ' ToString URL-encodes the whole query again, including parameters that were already
        ' there.
        uriBuilder.Query = query.ToString()
        Return uriBuilder.Uri
    End Function
End Module
