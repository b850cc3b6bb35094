''' <summary>
''' Fetches the home page from a locally running server and asserts that the welcome text, menu,
''' banner, history phrase and footer each appear in the markup.
''' </summary>
Public Class HomePageTest
    <Fact>
    Public Async Function ServesTheWholePage() As Task
        ' An unset PORT variable leaves the URL ending in a bare colon.
        Dim html = Await New Net.Http.HttpClient().GetStringAsync("http://127.0.0.1:" & Environment.GetEnvironmentVariable("PORT"))
        ' Each check is a plain substring match, so neither the order of the fragments nor the
        ' markup between them is verified.
        For Each part In {"Welcome to ZENNENIA Leather Pvt. Ltd.", "<nav id=""menu""><ul><li><a href=""Default.aspx"">Home</a>", "<div class=""banner"">ZENNENIA Leather Pvt. Ltd.</div>", "42 long years", "<footer>ZENNENIA Leather Pvt. Ltd. &copy;"}
            Assert.Contains(part, html)
        Next
    End Function
End Class
