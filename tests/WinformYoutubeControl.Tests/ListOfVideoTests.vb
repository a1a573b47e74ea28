''' <summary>
''' Checks that constructing a ListOfVideo fills the shared ListVideo array with 47 entries in
''' written order. It pins the first and last entries and requires every entry to start with the
''' YouTube search-results query prefix.
''' </summary>
Public Class ListOfVideoTests
    <Fact>
    Public Sub ConstructingFillsSharedListInWrittenOrder()
        Dim unused As New ListOfVideo()

        Assert.Equal(47, ListOfVideo.ListVideo.Length)
        Assert.Equal("https://www.youtube.com/results?search_query=satusehat+pengiriman+metode+bundle+petirs", ListOfVideo.ListVideo(0))
        Assert.Equal("https://www.youtube.com/results?search_query=konsep+rekammedik+elektronik+waduh+terjadi+downtime+nyata+saat+pembahasan", ListOfVideo.ListVideo(46))
        Assert.All(ListOfVideo.ListVideo, Sub(url) Assert.StartsWith("https://www.youtube.com/results?search_query=", url))
    End Sub
End Class
