''' <summary>
''' Fades a topmost notice in and out with two 10 ms timers sharing the counter tm; clicking either
''' label stops the fade-in and starts the fade-out, which closes the form at zero.
''' </summary>
Public Class RibbonForm2
    
    Private Sub LabelControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelControl1.Click

        淡入.Enabled = False
        淡出.Enabled = True

    End Sub

    Private Sub LabelControl2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelControl2.Click

        淡入.Enabled = False
        淡出.Enabled = True
    End Sub

    Private Sub 置顶_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 置顶.Tick

        Me.TopMost = True

    End Sub
    Dim tm As Integer
    ''' <summary>
    ''' Each tick adds 10 to tm, raising opacity by 0.1, so fading in takes about ten ticks.
    ''' </summary>
    Private Sub 淡入_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 淡入.Tick
        If tm = 100 Then
            淡入.Enabled = False
        End If
        tm = tm + 10
        Me.Opacity = tm / 100
    End Sub

    Private Sub 淡出_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 淡出.Tick

        ' Counts tm down from wherever fade-in left it; zero triggers the close.
        If tm = 0 Then
            My.Forms.RibbonForm1.置顶.Enabled = True
            淡出.Enabled = False
            Me.Close()
        End If
        tm = tm - 10
        Me.Opacity = tm / 100
    End Sub
End Class
