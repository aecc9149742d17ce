''' <summary>
''' The main window, from which the About window opens.
''' </summary>
Public Class 主页
    Private Sub 关于_Click(sender As Object, e As EventArgs) Handles 关于.Click
        关于页.Show()
    End Sub
End Class
