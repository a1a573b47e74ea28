''' <summary>
''' Constructs a ListOfVideo so that the shared ListVideo array gets filled, then prints each entry
''' after its zero-based index.
''' </summary>
Module Program
    Sub Main()
        Dim unused As New ListOfVideo()
        For i As Integer = 0 To ListOfVideo.ListVideo.Length - 1
            Console.WriteLine(i & " " & ListOfVideo.ListVideo(i))
        Next
    End Sub
End Module
