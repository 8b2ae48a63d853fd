Imports System.IO.Compression
Imports System.IO
Imports System.Text
''' <summary>
''' Form logic for the answer helper. The ribbon pages for the 13:00, 19:30 and 21:00 slots each
''' hold one button per grade, and the background threads started here fill in the answers. The form
''' starts at Opacity 0 with the 淡入 timer running, so it fades in on startup.
''' </summary>
Public Class RibbonForm1
    Private shuju As String
    Private shuju2 As String
    Private url As String
    Private url2 As String
    ''' <summary>
    ''' Text of the page that RibbonControl_Click slices for answer links; until something loads it,
    ''' every slice taken from it comes back empty.
    ''' </summary>
    Private qsshuju As String
    ''' <summary>
    ''' Set to "1", "2" or "3" by RibbonControl_Click, for the first, second or third ribbon page,
    ''' whenever the ribbon is clicked.
    ''' </summary>
    Private pd As String
    ''' <summary>
    ''' Body of the announcement page fetched in RibbonForm1_Load; it stays Nothing if that fetch
    ''' fails.
    ''' </summary>
    Private linshi As String
    Private rq As String
    ''' <summary>
    ''' Opacity as a percentage, shared by the fade-in and fade-out timers; it moves in steps of 10.
    ''' </summary>
    Private tm As Integer = 0
    Public Sub New()
        InitializeComponent()
        ' This must follow InitializeComponent, because WebBrowser1 is Nothing until the designer
        ' code creates it and AddHandler on it would throw.
        AddHandler WebBrowser1.PreviewKeyDown, AddressOf WebBrowser1_PreviewKeyDown
    End Sub
    ''' <summary>
    ''' Sends a plain GET with the given Referer, Accept, User-Agent, keep-alive and cookie
    ''' container, and returns the whole body as text. Any exception is swallowed, so the result is
    ''' Nothing for a malformed URL, a network failure or an HTTP error status that makes
    ''' GetResponse throw.
    ''' </summary>
    Public Function GET_SITE_DATA(ByVal URL_Post As String, ByVal Referer_Post As String, ByVal Accept_Post As String, ByVal UserAgent_Post As String, ByVal KeepAlive_Post As Boolean, ByVal CookieContainer_Post As System.Net.CookieContainer) As String
        Try
            Dim webaddr As New Uri(URL_Post)
            Dim httpWReq As System.Net.HttpWebRequest = DirectCast(Net.WebRequest.Create(webaddr), Net.HttpWebRequest)
            httpWReq.Method = "GET"
            httpWReq.Referer = Referer_Post
            httpWReq.Accept = Accept_Post
            httpWReq.UserAgent = UserAgent_Post
            httpWReq.KeepAlive = KeepAlive_Post
            httpWReq.CookieContainer = CookieContainer_Post

            Using httpWResp As Net.HttpWebResponse = DirectCast(httpWReq.GetResponse(), Net.HttpWebResponse)

                Dim strmsr As System.IO.StreamReader
                ' The body is decoded with the system's ANSI code page (Encoding.Default), whatever
                ' charset the server declares.
                strmsr = New System.IO.StreamReader(httpWResp.GetResponseStream, System.Text.Encoding.Default)
                Dim html As String = strmsr.ReadToEnd


                Return html
            End Using
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Returns the text strictly between the first StartString and the first EndString after it,
    ''' and "" if either is absent. Example: for "ab[1]c" with "[" and "]", pos is 3, _pos is 5, and
    ''' Mid(…, 4, 5-3-1) gives "1". A Nothing PostString makes InStr return 0, so failed fetches
    ''' fall through to "".
    ''' </summary>
    Public Function GetString(ByVal PostString As String, ByVal StartString As String, ByVal EndString As String) As String
        ' Pumps pending window messages for the calling thread before each search.
        Application.DoEvents()
        Dim pos As Integer = InStr(PostString, StartString)
        ' The search for EndString starts just past StartString, so an EndString inside or before
        ' the start marker is never matched.
        Dim _pos As Integer = InStr(pos + Len(StartString), PostString, EndString)
        If pos <> 0 And _pos <> 0 Then
            Return Mid(PostString, pos + Len(StartString), _pos - pos - Len(StartString))
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Same request as GET_SITE_DATA, but decodes the response stream as a Bitmap; it returns
    ''' Nothing on any failure, including data that is not an image.
    ''' </summary>
    Public Function DownBitmap(ByVal URL_Post As String, ByVal Referer_Post As String, ByVal Accept_Post As String, ByVal UserAgent_Post As String, ByVal KeepAlive_Post As Boolean, ByVal CookieContainer_Post As System.Net.CookieContainer) As System.Drawing.Bitmap
        Try
            Dim webaddr As New Uri(URL_Post)
            Dim httpWReq As System.Net.HttpWebRequest = DirectCast(Net.WebRequest.Create(webaddr), Net.HttpWebRequest)
            httpWReq.Method = "GET"
            httpWReq.Referer = Referer_Post
            httpWReq.Accept = Accept_Post
            httpWReq.UserAgent = UserAgent_Post
            httpWReq.KeepAlive = KeepAlive_Post
            httpWReq.CookieContainer = CookieContainer_Post

            Using httpWResp As Net.WebResponse = httpWReq.GetResponse()

                Dim Bit As New Bitmap(httpWResp.GetResponseStream)
                Return Bit
            End Using
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Runs every 1000 ms; concatenating TimeOfDay turns the current time of day into text in the
    ''' local format.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            时间.Caption = "当前时间是" & TimeOfDay & "请注意答题时间"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Startup sequence: tray balloon, optional announcement popup, slot banner, then the worker
    ''' thread. Everything sits in one Try, so an exception at any step silently skips every later
    ''' step, the worker thread included.
    ''' </summary>
    Private Sub RibbonForm1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            NotifyIcon1.ShowBalloonTip(1000)
            ' This turns off the debug-time check on cross-thread control access, so worker
            ' threads can set control properties without raising an exception.
            Control.CheckForIllegalCrossThreadCalls = False
            linshi = GET_SITE_DATA("http://blog.example/item/e848e4de3e08940b485403d0.html", "http:/baidu.com", "*/*", "Mozilla/4.0 (compatible; MSIE 8.0; Windows NT 6.0)", True, New System.Net.CookieContainer())
            ' The announcement pops up only when the fetched page carries the marker text with
            ' exactly "1" in its brackets. A failed fetch yields "" and shows nothing.
            If GetString(linshi, "答题精灵弹出消息提示[", "]") = "1" Then
                置顶.Enabled = False
                ' Stopping 置顶 and clearing TopMost keeps this form from being raised over
                ' RibbonForm2 every tick.
                Me.TopMost = False
                ' In the announcement text, "AAA" stands for a line break and "&nbsp;" is turned
                ' back into a space.
                RibbonForm2.tz.Text = GetString(linshi, "答题精灵弹出消息内容[", "]").Replace("AAA", vbCrLf).Replace("&nbsp;", " ")
                RibbonForm2.Show()
            End If
            ' The clock becomes an hhmm number; 19:45 gives 1945, which falls only inside the
            ' second range. The comparisons are strict, so exactly 13:00 (1300) or 20:30 (2030)
            ' shows no banner.
            Dim rq As Integer = Date.Now.Hour * 100 + Date.Now.Minute
            If rq > 1300 And rq < 1400 Then
                ts.Text = "现在正是13:00~14:00答题时间,祝你好运！"
            End If
            If rq > 1930 And rq < 2030 Then
                ts.Text = "现在正是19:30~20:30答题时间,祝你好运！"
            End If
            If rq > 2100 And rq < 2200 Then
                ts.Text = "现在正是21:00~22:00答题时间,祝你好运！"
            End If
            ' 开始 runs on its own thread so that the Load handler returns without waiting for it.
            Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf 开始)
            thread.Start()
            NotifyIcon1.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the day's answer page into qsshuju, enables the grade buttons of each slot that it
    ''' holds and disables the others, reports in tz, and enables 重新获取 again.
    ''' </summary>
    Private Sub 开始()
        qsshuju = GET_SITE_DATA("http://www.xw.example/dati/index.html", "http:/baidu.com", "*/*", "Mozilla/4.0 (compatible; MSIE 8.0; Windows NT 6.0)", True, New System.Net.CookieContainer())
        If InStr(qsshuju, "点击收藏") > 0 Then 启用按钮1() Else 禁用按钮1()
        If InStr(qsshuju, "19：30～20：30") > 0 Then 启用按钮2() Else 禁用按钮2()
        If InStr(qsshuju, "21：00～22：00") > 0 Then 启用按钮3() Else 禁用按钮3()
        If qsshuju Is Nothing Then
            tz.Caption = "答案获取失败,请点击重新获取再试"
        Else
            tz.Caption = "今日答案获取成功,请选择答题时段和年级"
        End If
        SimpleButton1.Enabled = True
    End Sub
    ''' <summary>
    ''' Disables all 17 grade buttons on the 13:00~14:00 page; 启用按钮1 below is its exact inverse.
    ''' </summary>
    Private Sub 禁用按钮1()
        小学二年级.Enabled = False
        小学六年级.Enabled = False
        小学三年级.Enabled = False
        小学四年级.Enabled = False
        小学五年级.Enabled = False
        小学一年级.Enabled = False
        初中二年级.Enabled = False
        初中三年级.Enabled = False
        初中一年级.Enabled = False
        大学二年级.Enabled = False
        大学三年级.Enabled = False
        大学一年级.Enabled = False
        大学毕业.Enabled = False
        大学四年级.Enabled = False
        高中二年级.Enabled = False
        高中三年级.Enabled = False
        高中一年级.Enabled = False
    End Sub
    Private Sub 启用按钮1()
        小学二年级.Enabled = True
        小学六年级.Enabled = True
        小学三年级.Enabled = True
        小学四年级.Enabled = True
        小学五年级.Enabled = True
        小学一年级.Enabled = True
        初中二年级.Enabled = True
        初中三年级.Enabled = True
        初中一年级.Enabled = True
        大学二年级.Enabled = True
        大学三年级.Enabled = True
        大学一年级.Enabled = True
        大学毕业.Enabled = True
        大学四年级.Enabled = True
        高中二年级.Enabled = True
        高中三年级.Enabled = True
        高中一年级.Enabled = True
    End Sub
    ''' <summary>
    ''' Same toggle for the 19:30~20:30 page (the "a" buttons).
    ''' </summary>
    Private Sub 禁用按钮2()
        a小学二年级.Enabled = False
        a小学六年级.Enabled = False
        a小学三年级.Enabled = False
        a小学四年级.Enabled = False
        a小学五年级.Enabled = False
        a小学一年级.Enabled = False
        a初中二年级.Enabled = False
        a初中三年级.Enabled = False
        a初中一年级.Enabled = False
        a大学二年级.Enabled = False
        a大学三年级.Enabled = False
        a大学一年级.Enabled = False
        a大学毕业.Enabled = False
        a大学四年级.Enabled = False
        a高中二年级.Enabled = False
        a高中三年级.Enabled = False
        a高中一年级.Enabled = False
    End Sub
    Private Sub 启用按钮2()
        a小学二年级.Enabled = True
        a小学六年级.Enabled = True
        a小学三年级.Enabled = True
        a小学四年级.Enabled = True
        a小学五年级.Enabled = True
        a小学一年级.Enabled = True
        a初中二年级.Enabled = True
        a初中三年级.Enabled = True
        a初中一年级.Enabled = True
        a大学二年级.Enabled = True
        a大学三年级.Enabled = True
        a大学一年级.Enabled = True
        a大学毕业.Enabled = True
        a大学四年级.Enabled = True
        a高中二年级.Enabled = True
        a高中三年级.Enabled = True
        a高中一年级.Enabled = True
    End Sub
    ''' <summary>
    ''' Same toggle for the 21:00~22:00 page (the "s" buttons).
    ''' </summary>
    Private Sub 禁用按钮3()
        s小学二年级.Enabled = False
        s小学六年级.Enabled = False
        s小学三年级.Enabled = False
        s小学四年级.Enabled = False
        s小学五年级.Enabled = False
        s小学一年级.Enabled = False
        s初中二年级.Enabled = False
        s初中三年级.Enabled = False
        s初中一年级.Enabled = False
        s大学二年级.Enabled = False
        s大学三年级.Enabled = False
        s大学一年级.Enabled = False
        s大学毕业.Enabled = False
        s大学四年级.Enabled = False
        s高中二年级.Enabled = False
        s高中三年级.Enabled = False
        s高中一年级.Enabled = False
    End Sub
    Private Sub 启用按钮3()
        s小学二年级.Enabled = True
        s小学六年级.Enabled = True
        s小学三年级.Enabled = True
        s小学四年级.Enabled = True
        s小学五年级.Enabled = True
        s小学一年级.Enabled = True
        s初中二年级.Enabled = True
        s初中三年级.Enabled = True
        s初中一年级.Enabled = True
        s大学二年级.Enabled = True
        s大学三年级.Enabled = True
        s大学一年级.Enabled = True
        s大学毕业.Enabled = True
        s大学四年级.Enabled = True
        s高中二年级.Enabled = True
        s高中三年级.Enabled = True
        s高中一年级.Enabled = True


    End Sub
    ''' <summary>
    ''' Sends the Ctrl+U keystroke to whichever window has the focus.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SendKeys.Send("^{u}")
    End Sub
    ''' <summary>
    ''' 置顶 keeps its default 100 ms interval, so it re-applies TopMost ten times a second until Load
    ''' stops it.
    ''' </summary>
    Private Sub 置顶_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 置顶.Tick
        Me.TopMost = True
    End Sub
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' The button is disabled before the thread starts, so repeated clicks cannot launch a
        ' second 开始 run until something re-enables it.
        SimpleButton1.Enabled = False
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf 开始)
        thread.Start()
    End Sub
    Private Sub BarButtonItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    ''' <summary>
    ''' Each grade handler serves the same grade on all three slot pages (the plain, "a" and "s"
    ''' buttons). It narrows the form to 315 px, shows PictureEdit1, and runs the fetch on a new
    ''' thread. Routines are numbered by overall grade from 1 to 17: junior high 1 maps to 7, senior
    ''' high 1 to 10, university 1 to 13, and graduation to 17.
    ''' </summary>
    Private Sub 小学一年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 小学一年级.ItemClick, a小学一年级.ItemClick, s小学一年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学1年级)
        thread.Start()
    End Sub
    Private Sub 小学二年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 小学二年级.ItemClick, a小学二年级.ItemClick, s小学二年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学2年级)
        thread.Start()
    End Sub
    Private Sub 小学三年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 小学三年级.ItemClick, a小学三年级.ItemClick, s小学三年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学3年级)
        thread.Start()
    End Sub
    Private Sub 小学四年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 小学四年级.ItemClick, a小学四年级.ItemClick, s小学四年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学4年级)
        thread.Start()
    End Sub
    Private Sub 小学五年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 小学五年级.ItemClick, a小学五年级.ItemClick, s小学五年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学5年级)
        thread.Start()
    End Sub
    Private Sub 小学六年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 小学六年级.ItemClick, a小学六年级.ItemClick, s小学六年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学6年级)
        thread.Start()
    End Sub
    Private Sub 初中一年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 初中一年级.ItemClick, a初中一年级.ItemClick, s初中一年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学7年级)
        thread.Start()
    End Sub
    Private Sub 初中二年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 初中二年级.ItemClick, a初中二年级.ItemClick, s初中二年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学8年级)
        thread.Start()
    End Sub
    Private Sub 初中三年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 初中三年级.ItemClick, a初中三年级.ItemClick, s初中三年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学9年级)
        thread.Start()
    End Sub
    Private Sub 大学一年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 大学一年级.ItemClick, a大学一年级.ItemClick, s大学一年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学13年级)
        thread.Start()
    End Sub
    Private Sub 大学二年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 大学二年级.ItemClick, a大学二年级.ItemClick, s大学二年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学14年级)
        thread.Start()
    End Sub
    Private Sub 大学三年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 大学三年级.ItemClick, a大学三年级.ItemClick, s大学三年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学15年级)
        thread.Start()
    End Sub
    Private Sub 大学四年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 大学四年级.ItemClick, a大学四年级.ItemClick, s大学四年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学16年级)
        thread.Start()
    End Sub
    Private Sub 大学毕业_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 大学毕业.ItemClick, a大学毕业.ItemClick, s大学毕业.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学17年级)
        thread.Start()
    End Sub
    Private Sub 高中一年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 高中一年级.ItemClick, a高中一年级.ItemClick, s高中一年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学10年级)
        thread.Start()
    End Sub
    Private Sub 高中二年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 高中二年级.ItemClick, a高中二年级.ItemClick, s高中二年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学11年级)
        thread.Start()
    End Sub
    Private Sub 高中三年级_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles 高中三年级.ItemClick, a高中三年级.ItemClick, s高中三年级.ItemClick
        Me.Size = New System.Drawing.Size(315, 678)
        PictureEdit1.Visible = True
        Dim thread As System.Threading.Thread = New System.Threading.Thread(AddressOf d小学12年级)
        thread.Start()
    End Sub
    ''' <summary>
    ''' Fetches grade n's page of the slot's answer article (url2 with ".shtml" for grade 1, with
    ''' "_n.shtml" for the grades after it) while the page's buttons are disabled, and shows its
    ''' answers in WebBrowser1 under tou.Text.
    ''' </summary>
    Private Sub 年级答案(ByVal n As Integer)
        Dim ym As String = pd
        If ym = "1" Then 禁用按钮1()
        If ym = "2" Then 禁用按钮2()
        If ym = "3" Then 禁用按钮3()
        url = url2 & IIf(n = 1, "", "_" & n) & ".shtml"
        shuju = GET_SITE_DATA(url, "http:/baidu.com", "*/*", "Mozilla/4.0 (compatible; MSIE 8.0; Windows NT 6.0)", True, New System.Net.CookieContainer())
        Dim da As String = GetString(shuju, "<!--答案开始-->", "<!--答案结束-->")
        If da = "" Then
            tz.Caption = "该年级的答案暂时没有,请稍后再试"
        Else
            WebBrowser1.DocumentText = tou.Text & da & "</body></html>"
            WebBrowser1.Visible = True
        End If
        If ym = "1" Then 启用按钮1()
        If ym = "2" Then 启用按钮2()
        If ym = "3" Then 启用按钮3()
    End Sub
    Private Sub d小学1年级()
        年级答案(1)
    End Sub
    Private Sub d小学2年级()
        年级答案(2)
    End Sub
    Private Sub d小学3年级()
        年级答案(3)
    End Sub
    Private Sub d小学4年级()
        年级答案(4)
    End Sub
    Private Sub d小学5年级()
        年级答案(5)
    End Sub
    Private Sub d小学6年级()
        年级答案(6)
    End Sub
    Private Sub d小学7年级()
        年级答案(7)
    End Sub
    Private Sub d小学8年级()
        年级答案(8)
    End Sub
    Private Sub d小学9年级()
        年级答案(9)
    End Sub
    Private Sub d小学10年级()
        年级答案(10)
    End Sub
    Private Sub d小学11年级()
        年级答案(11)
    End Sub
    Private Sub d小学12年级()
        年级答案(12)
    End Sub
    Private Sub d小学13年级()
        年级答案(13)
    End Sub
    Private Sub d小学14年级()
        年级答案(14)
    End Sub
    Private Sub d小学15年级()
        年级答案(15)
    End Sub
    Private Sub d小学16年级()
        年级答案(16)
    End Sub
    Private Sub d小学17年级()
        年级答案(17)
    End Sub
    ''' <summary>
    ''' Chooses the slice of qsshuju that belongs to the selected page, matched by its caption.
    ''' These captions must stay identical to the RibbonPage Text values in the designer, or no
    ''' branch runs and pd and url2 keep their old values.
    ''' </summary>
    Private Sub RibbonControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl.Click
        If RibbonControl.SelectedPage.Text = "13:00~14:00" Then
            ' The first slot's section lies between "点击收藏" and "温馨提示"; the link is then read up
            ' to, and not including, ".shtml".
            shuju2 = GetString(qsshuju, "点击收藏", "温馨提示")
            url2 = GetString(shuju2, "<a target=""_blank"" href=""", ".shtml")
            pd = "1"
        End If
        If RibbonControl.SelectedPage.Text = "19:30~20:30" Then
            ' The evening sections begin at their full-width time headings and end at the first
            ' "大学" after them.
            url2 = GetString(qsshuju, "19：30～20：30", "大学")
            url2 = GetString(url2, "<a target=""_blank"" href=""", ".shtml")
            pd = "2"
        End If
        If RibbonControl.SelectedPage.Text = "21:00~22:00" Then
            url2 = GetString(qsshuju, "21：00～22：00", "大学")
            url2 = GetString(url2, "<a target=""_blank"" href=""", ".shtml")
            pd = "3"
        End If
    End Sub
    ''' <summary>
    ''' This ticks every 10 ms from the startup opacity of 0, so the form fades in over about 11
    ''' ticks. On the tick where tm is 100 the timer is disabled, but tm still becomes 110, and
    ''' Form.Opacity caps the resulting 1.1 at 1.
    ''' </summary>
    Private Sub 淡入_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 淡入.Tick
        If tm = 100 Then 淡入.Enabled = False
        tm += 10
        Me.Opacity = tm / 100
    End Sub
    ''' <summary>
    ''' The fade-out counts tm down by 10 per tick. Once the tick finds tm at 0, End terminates the
    ''' process at once.
    ''' </summary>
    Private Sub 淡出_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 淡出.Tick
        If tm = 0 Then 淡出.Enabled = False : End
        tm -= 10
        Me.Opacity = tm / 100
    End Sub
    ''' <summary>
    ''' Closing is always cancelled here, so the fade-out's End is the form's only way out. A fade-in
    ''' still running is stopped, or the two timers would hold tm between 0 and 100.
    ''' </summary>
    Private Sub RibbonForm1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        淡入.Enabled = False
        淡出.Enabled = True
    End Sub
    Private Sub ts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts.Click
        ts.Visible = False
    End Sub
    ''' <summary>
    ''' Restores the 550 px width that the grade handlers narrow to 315 px, and hides the picture
    ''' that those handlers showed.
    ''' </summary>
    Private Sub PictureEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.Click
        Me.Size = New System.Drawing.Size(550, 678)
        PictureEdit1.Visible = False
    End Sub
    ''' <summary>
    ''' Alt+A in the answer view, which keeps keys from the form, does what the 重新获取 button does.
    ''' </summary>
    Private Sub WebBrowser1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If e.Alt And e.KeyCode = Keys.A Then SimpleButton1.PerformClick()
    End Sub
End Class
