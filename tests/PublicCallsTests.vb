Imports System.Drawing

''' <summary>The public calls of RibbonForm1.</summary>
Public Class PublicCallsTests
    <Fact>
    Public Sub GetStringTakesTheTextBetweenTwoMarkers()
        Using form As New RibbonForm1()
            ' Only the first pair counts: the text after the first [ up to the next ].
            Assert.Equal("1", form.GetString("ab[1]c[2]", "[", "]"))
            Assert.Equal("", form.GetString("ab1]c", "[", "]"))
            ' An end marker that comes before the start marker does not count. A missing marker or
            ' Nothing gives an empty string, not Nothing.
            Assert.Equal("", form.GetString("a]b[1c", "[", "]"))
            Assert.Equal("", form.GetString(Nothing, "[", "]"))
        End Using
    End Sub

    <Fact>
    Public Sub FetchesGiveThePageOrImageAndNothingOnFailure()
        Using site As New Site(), form As New RibbonForm1()
            site.Page("b.example/page.html", "答案")
            Using image As New Bitmap(3, 2)
                image.Save(site.File("b.example/a.png"), Imaging.ImageFormat.Png)
            End Using
            Assert.Equal("答案", form.GET_SITE_DATA("http://b.example/page.html", "", "*/*", "", True, Nothing))
            Assert.Null(form.GET_SITE_DATA("http://b.example/none.html", "", "*/*", "", True, Nothing))
            Assert.Equal(3, form.DownBitmap("http://b.example/a.png", "", "*/*", "", True, Nothing).Width)
            Assert.Null(form.DownBitmap("http://b.example/none.png", "", "*/*", "", True, Nothing))
        End Using
    End Sub
End Class
