''' <summary>
''' Shows an always-on-top window that hides instead of closing and opens the activation form or the
''' update page.
''' </summary>
Public Class 关于页
    Private Sub 关于页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMost = True
        FormBorderStyle = FormBorderStyle.FixedSingle  '设置窗体边框固定
        MaximizeBox = False  '禁止最大化
        CenterToScreen()  '自动居中
        Icon = 主页.Icon   '保持跟主页同样的图标
    End Sub

    Private Sub 关于页_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancelling keeps the form undisposed, so later Show calls reuse this instance.
        e.Cancel = True  '中止关闭行为
        Hide()  '隐藏窗体
    End Sub

    ''' <summary>
    ''' Normal state restores 激活页 if it was left minimised.
    ''' </summary>
    Private Sub 开通会员_Click(sender As Object, e As EventArgs) Handles 开通会员.Click
        激活页.Show()
        激活页.WindowState = FormWindowState.Normal
    End Sub

    Private Sub 检查更新_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 检查更新.LinkClicked
        Process.Start("http://updates.example/?id=14")
    End Sub
End Class
