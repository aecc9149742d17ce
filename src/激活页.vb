''' <summary>
''' The activation window that 关于页's 开通会员 button shows.
''' </summary>
Public Class 激活页
End Class
