Public Class PageTests
    <Fact>
    Public Sub DefaultPageShowsItsTextBetweenTheFrames()
        Dim html = New Net.Http.HttpClient().GetStringAsync("http://127.0.0.1:8080/Default.aspx").Result
        Assert.Matches("(?s)src=""top.aspx"".*Welcome\..*src=""footer.aspx""", html)
    End Sub
End Class
