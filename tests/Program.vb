Imports System.IO
Imports System.Net
Imports 小CQQ炫舞学堂答案获取精灵.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The web site stand-in from stubs/, started on pages that a test writes, with the program's
''' default proxy pointed at it; Seen holds each request it answered ("200 host/path").
''' </summary>
Public Class Site
    Implements IDisposable
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly server As Process

    Public Sub New()
        Directory.CreateDirectory(folder)
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = DirectCast(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Site.exe") & """ """ & folder & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        server = Process.Start(start)
        AddHandler server.OutputDataReceived, Sub(s, e)
                                                   SyncLock Seen
                                                       If e.Data IsNot Nothing Then Seen.Add(e.Data)
                                                   End SyncLock
                                               End Sub
        server.BeginOutputReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        Program.Wait(Function()
                         Try
                             Using New Sockets.TcpClient("127.0.0.1", port)
                             End Using
                             Return True
                         Catch
                             Return False
                         End Try
                     End Function)
    End Sub

    ''' <summary>The file that the stand-in serves for host/path, its folder made.</summary>
    Public Function File(ByVal address As String) As String
        File = Path.Combine(folder, address)
        Directory.CreateDirectory(Path.GetDirectoryName(File))
    End Function

    Public Sub Page(ByVal address As String, ByVal text As String)
        IO.File.WriteAllText(File(address), text)
    End Sub

    Public Function Saw(ByVal request As String) As Integer
        SyncLock Seen
            Return Seen.FindAll(Function(line) line.EndsWith(request)).Count
        End SyncLock
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        Directory.Delete(folder, True)
    End Sub
End Class

Public Module Program
    ''' <summary>Pumps the test thread's messages until the condition holds or the seconds pass.</summary>
    Public Function Wait(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>Shows the default RibbonForm1 as the program does, and waits until 开始 has ended.</summary>
    Public Function Start() As RibbonForm1
        Dim form As RibbonForm1 = MyProject.Forms.RibbonForm1
        form.Show()
        Assert.True(Wait(Function() form.SimpleButton1.Enabled))
        Return form
    End Function

    ''' <summary>
    ''' Starts the site stand-in on the pages given (address, text, address, text …), shows the program,
    ''' runs the check on it, and disposes both.
    ''' </summary>
    Public Sub Run(ByVal check As Action(Of RibbonForm1, Site), ByVal ParamArray pages As String())
        Using site As New Site()
            For i As Integer = 0 To pages.Length - 1 Step 2
                site.Page(pages(i), pages(i + 1))
            Next
            Dim form = Start()
            Try
                check(form, site)
            Finally
                Finish()
            End Try
        End Using
    End Sub

    ''' <summary>Disposes the default forms without closing them, so that 淡出 never runs to its End.</summary>
    Public Sub Finish()
        MyProject.Forms.RibbonForm1 = Nothing
        MyProject.Forms.RibbonForm2 = Nothing
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, as the mouse would.</summary>
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks the ribbon's tab or item button of that name.</summary>
    Public Sub ClickRibbon(ByVal form As RibbonForm1, ByVal name As String)
        DirectCast(form.RibbonControl.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub
End Module
