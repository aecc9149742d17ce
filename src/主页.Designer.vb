<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 主页
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(主页))
        Me.关于 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        '关于
        '
        Me.关于.Location = New System.Drawing.Point(12, 12)
        Me.关于.Name = "关于"
        Me.关于.Size = New System.Drawing.Size(75, 26)
        Me.关于.TabIndex = 0
        Me.关于.Text = "关于"
        Me.关于.UseVisualStyleBackColor = True
        '
        '主页
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(311, 286)
        Me.Controls.Add(Me.关于)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "主页"
        Me.Text = "QQ四国军棋双控工具"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents 关于 As Button
End Class
