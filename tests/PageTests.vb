''' <summary>
''' Checks against the running site that each help page returns exactly one byte slice of
''' src/WebAdminHelp.txt, and that a query holding markup is refused. The slices are contiguous, so
''' 2297+2380 gives the next offset 4677.
''' </summary>
Public Class PageTests
    Implements IClassFixture(Of Site)

    <Theory>
    <InlineData("WebAdminHelp_Security.aspx", 0, 2297)>
    <InlineData("WebAdminHelp_Provider.aspx", 2297, 2380)>
    <InlineData("WebAdminHelp.aspx", 4677, 2062)>
    <InlineData("WebAdminHelp_Application.aspx", 6739, 2852)>
    Public Sub PageServesItsRangeOfTheText(ByVal page As String, ByVal offset As Integer, ByVal length As Integer)
        Dim text As Byte() = File.ReadAllBytes(Path.Combine(Site.Root, "src", "WebAdminHelp.txt"))
        Dim body As Byte() = New WebClient().DownloadData(Site.Folder & page)
        ' The whole body must match byte for byte, so WebAdminHelp.aspx returns bytes 4677 through
        ' 6738 only.
        Assert.Equal(text.Skip(offset).Take(length).ToArray(), body)
    End Sub

    <Fact>
    Public Sub MarkupInTheQueryIsRefused()
        Dim client As New WebClient()
        ' A plain query succeeding first shows the later refusal comes from the markup itself.
        Assert.NotEmpty(client.DownloadData(Site.Folder & "WebAdminHelp.aspx?q=x"))
        Dim refused As WebException = Assert.Throws(Of WebException)(Sub() client.DownloadData(Site.Folder & "WebAdminHelp.aspx?q=<b>x</b>"))
        Dim response As HttpWebResponse = CType(refused.Response, HttpWebResponse)
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
        ' DownloadData throws on the error status, so the body is read from the exception's
        ' response.
        Assert.Contains("HttpRequestValidationException", New StreamReader(response.GetResponseStream()).ReadToEnd())
    End Sub
End Class
