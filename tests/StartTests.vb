Imports 小CQQ炫舞学堂答案获取精灵.My

''' <summary>The start, the announcement, the day's answer list and the close.</summary>
Public Class StartTests
    Public Const Announcement As String = "blog.example/item/e848e4de3e08940b485403d0.html"
    Public Const DayList As String = "www.xw.example/dati/index.html"
    ''' <summary>A day's page with the 13:00 and 19:30 slots and no 21:00 slot.</summary>
    Public Const Day As String = "<p>点击收藏</p><a target=""_blank"" href=""http://a.example/t/1300.shtml"">13点</a><p>温馨提示</p><p>19：30～20：30<a target=""_blank"" href=""http://a.example/t/1930.shtml"">19点半</a>大学</p>"

    <Fact>
    Public Sub OpensFadesInShowsTheTimeAndFadesOutOnClose()
        Run(Sub(form, site)
                ' Opacity reaches 1 only once the fade-in has run, so it is waited for together
                ' with the first clock text.
                Assert.True(Wait(Function() form.Opacity = 1 AndAlso form.时间.Caption <> ""))
                Assert.Matches("^当前时间是.*\d:\d\d:\d\d", form.时间.Caption)
                Assert.True(form.TopMost)
                Click(form.ts)
                Assert.False(form.ts.Visible)
                ' Close leaves the form visible with 淡出 enabled, so closing waits on that timer.
                form.Close()
                Assert.True(form.Visible)
                Assert.True(form.淡出.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnnouncementPopsUpWithItsLinesAndClosesOnAClick()
        Run(Sub(form, site)
                ' This is the default instance. Once it is disposed, reading
                ' MyProject.Forms.RibbonForm2 again makes a new one, which is what fading gets
                ' below.
                Dim popup = MyProject.Forms.RibbonForm2
                Assert.True(Wait(Function() popup.Opacity = 1 AndAlso popup.TopMost))
                ' As served, AAA in the content becomes a line break and &nbsp; becomes a space.
                Assert.Equal("第一行" & vbCrLf & "第二 行", popup.tz.Text)
                ' 置顶 stays disabled while the popup is up and is enabled again once the popup is
                ' gone.
                Assert.False(form.置顶.Enabled)
                Click(popup.LabelControl2)
                Assert.True(Wait(Function() popup.IsDisposed))
                Assert.True(form.置顶.Enabled)
                Dim fading = MyProject.Forms.RibbonForm2
                fading.Show()
                Click(fading.LabelControl1)
                Assert.True(Wait(Function() fading.IsDisposed))
            End Sub, Announcement, "答题精灵弹出消息提示[1]答题精灵弹出消息内容[第一行AAA第二&nbsp;行]")
    End Sub

    <Fact>
    Public Sub NoPopupUnlessTheMarkerSaysOne()
        Run(Sub(form, site)
                ' The bracketed flag after the first marker is 0, so the popup is never shown.
                Assert.False(MyProject.Forms.RibbonForm2.Visible)
                Assert.True(form.置顶.Enabled)
            End Sub, Announcement, "答题精灵弹出消息提示[0]答题精灵弹出消息内容[内容]")
    End Sub

    <Fact>
    Public Sub EnablesTheSlotsOfTheDaysPageAndReports()
        Run(Sub(form, site)
                Assert.True(form.小学一年级.Enabled)
                Assert.True(form.a大学毕业.Enabled)
                ' With Day's two links, s小学一年级 stays disabled while items such as 小学一年级 and a大学毕业
                ' are enabled.
                Assert.False(form.s小学一年级.Enabled)
                Assert.Equal("今日答案获取成功,请选择答题时段和年级", form.tz.Caption)
            End Sub, DayList, Day)
    End Sub

    <Fact>
    Public Sub ReportsAFailedFetchAndLetsItBeTriedAgain()
        Using New Site()
        End Using
        Dim form = Start()
        Try
            Assert.Equal("答案获取失败,请点击重新获取再试", form.tz.Caption)
            Assert.False(form.a小学一年级.Enabled)
        Finally
            Finish()
        End Try
    End Sub
End Class
