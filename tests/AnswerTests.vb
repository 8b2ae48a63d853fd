''' <summary>A slot and a grade, the answers shown, the full window back, and Alt+A.</summary>
Public Class AnswerTests
    ''' <summary>
    ''' A grade page with its answer between the two marker comments, served at the address that a
    ''' grade's click should request.
    ''' </summary>
    Private Const Grade As String = "<html><!--答案开始--><p>1. A</p><!--答案结束--></html>"

    <Fact>
    Public Sub AGradeShowsThatPageOfTheSlotsAnswers()
        Run(Sub(form, site)
                ' The page is selected first because the ribbon stub makes item buttons only for
                ' the selected page, and ClickRibbon finds a button by name among those made.
                ClickRibbon(form, "RibbonPage2")
                ClickRibbon(form, "a初中一年级")
                ' Width and picture change as soon as the click is handled. The browser shows only
                ' after the fetch, so that part is waited for.
                Assert.Equal(315, form.Width)
                Assert.True(form.PictureEdit1.Visible)
                Assert.True(Wait(Function() form.WebBrowser1.Visible AndAlso form.a初中一年级.Enabled))
                ' The grade's page is Day's 1930.shtml link with _7 before .shtml, and it is
                ' fetched exactly once.
                Assert.True(Wait(Function() site.Saw("200 a.example/t/1930_7.shtml") = 1))
            End Sub, StartTests.DayList, StartTests.Day, "a.example/t/1930_7.shtml", Grade)
    End Sub

    <Fact>
    Public Sub GradeOneOfThe1300SlotIsItsFirstPage()
        Run(Sub(form, site)
                ClickRibbon(form, "RibbonPage1")
                ClickRibbon(form, "小学一年级")
                Assert.True(Wait(Function() form.WebBrowser1.Visible AndAlso form.小学一年级.Enabled))
                ' Unlike the grade above, grade one requests the slot's own link unchanged.
                Assert.True(Wait(Function() site.Saw("200 a.example/t/1300.shtml") = 1))
            End Sub, StartTests.DayList, StartTests.Day, "a.example/t/1300.shtml", Grade)
    End Sub

    <Fact>
    Public Sub AMissingGradeIsReportedAndThePictureGivesTheWindowBack()
        Run(Sub(form, site)
                ClickRibbon(form, "a小学三年级")
                ' Only DayList and Day are served, so this grade page gets a 404. The caption
                ' reports it and the item is enabled again.
                Assert.True(Wait(Function() form.tz.Caption = "该年级的答案暂时没有,请稍后再试" AndAlso form.a小学三年级.Enabled))
                Assert.False(form.WebBrowser1.Visible)
                Click(form.PictureEdit1)
                Assert.Equal(550, form.Width)
                Assert.False(form.PictureEdit1.Visible)
            End Sub, StartTests.DayList, StartTests.Day)
    End Sub

    <Fact>
    Public Sub AltAInTheAnswerViewFetchesTheListAgainUnlessItIsRunning()
        Run(Sub(form, site)
                Dim altA = Sub() GetType(Control).GetMethod("OnPreviewKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.WebBrowser1, {New PreviewKeyDownEventArgs(Keys.Alt Or Keys.A)})
                altA()
                Assert.True(Wait(Function() site.Saw(StartTests.DayList) = 2 AndAlso form.SimpleButton1.Enabled))
                form.SimpleButton1.Enabled = False
                altA()
                ' This wait is meant to time out after one second. It only gives a third request
                ' time to arrive.
                Wait(Function() site.Saw(StartTests.DayList) > 2, 1)
                Assert.Equal(2, site.Saw(StartTests.DayList))
            End Sub, StartTests.DayList, StartTests.Day)
    End Sub
End Class
