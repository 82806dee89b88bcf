''' <summary>
''' Fetches each page from a local server and checks that Welcome. appears between its top and
''' footer frame sources, at the site root and one folder down; each test first gets a board folder
''' holding Default.aspx copied as list.aspx, and Dispose deletes that folder.
''' </summary>
Public Class PageTests
    Implements IDisposable
    Private ReadOnly board As String = IO.Path.Combine(AppContext.BaseDirectory, "../../../../src/board")

    Public Sub New()
        IO.Directory.CreateDirectory(board)
        ' Overwrites any existing list.aspx, so a copy left from an earlier run does not make this
        ' fail.
        IO.File.Copy(board & "/../Default.aspx", board & "/list.aspx", True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(board, True)
    End Sub

    <Theory>
    <InlineData("Default.aspx", "")>
    <InlineData("TPWBBS/Default.aspx", "")>
    <InlineData("board/list.aspx", "../")>
    <InlineData("TPWBBS/board/list.aspx", "../")>
    Public Sub PageShowsItsTextBetweenTheFrames(page As String, prefix As String)
        Dim html = New Net.Http.HttpClient().GetStringAsync("http://127.0.0.1:8080/" & page).Result
        ' (?s) lets .* cross line breaks, so the three parts need only appear in this order.
        Assert.Matches("(?s)src=""" & prefix & "top.aspx"".*Welcome\..*src=""" & prefix & "footer.aspx""", html)
    End Sub
End Class
