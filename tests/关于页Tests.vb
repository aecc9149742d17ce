''' <summary>
''' Runs the program's own default instances the way My.Application and the forms join them.
''' </summary>
Public Class 关于页Tests
    Implements IDisposable

    <Fact>
    Public Sub StartShowsMainFormWhose关于ButtonOpensTheAboutWindowOnTop()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(My.Application, Nothing)
        Dim 主窗 = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(My.Application), 主页)
        Assert.Same(My.Forms.主页, 主窗)
        主窗.Show()
        Assert.False(My.Forms.关于页.Visible)
        主窗.关于.PerformClick()
        Dim 关于窗 = My.Forms.关于页
        Assert.True(关于窗.Visible)
        Assert.True(关于窗.TopMost)
        Assert.Equal(FormBorderStyle.FixedSingle, 关于窗.FormBorderStyle)
        Assert.False(关于窗.MaximizeBox)
        Dim 屏幕 = Screen.FromControl(关于窗).WorkingArea
        Dim 居中 = 屏幕.Left + (屏幕.Width - 关于窗.Width) \ 2
        Assert.InRange(关于窗.Left, 居中 - 1, 居中 + 1)
        Assert.Same(主窗.Icon, 关于窗.Icon)
    End Sub

    <Fact>
    Public Sub ClosingTheAboutWindowHidesItAndShowReusesIt()
        Dim 关于窗 = My.Forms.关于页
        关于窗.Show()
        关于窗.Close()
        Assert.False(关于窗.Visible)
        Assert.False(关于窗.IsDisposed)
        My.Forms.关于页.Show()
        Assert.Same(关于窗, My.Forms.关于页)
        Assert.True(关于窗.Visible)
    End Sub

    <Fact>
    Public Sub 开通会员ShowsTheActivationWindowRestoredToNormal()
        Dim 激活窗 = My.Forms.激活页
        激活窗.Show()
        激活窗.WindowState = FormWindowState.Minimized
        Assert.Equal(FormWindowState.Minimized, 等到(FormWindowState.Minimized, 激活窗))
        My.Forms.关于页.Show()
        My.Forms.关于页.开通会员.PerformClick()
        Assert.True(激活窗.Visible)
        Assert.Equal(FormWindowState.Normal, 等到(FormWindowState.Normal, 激活窗))
    End Sub

    ''' <summary>
    ''' The window manager changes a window's state in its own time: wait for it, five seconds at most.
    ''' </summary>
    Private Shared Function 等到(状态 As FormWindowState, 窗 As Form) As FormWindowState
        Dim 限时 = Date.Now.AddSeconds(5)
        While 窗.WindowState <> 状态 AndAlso Date.Now < 限时
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Return 窗.WindowState
    End Function

    ''' <summary>
    ''' Drops the default instances, so the next test starts with no window of its own shown.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.关于页 = Nothing
        My.Forms.激活页 = Nothing
        My.Forms.主页 = Nothing
    End Sub
End Class
