<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 关于页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(关于页))
        Me.检查更新 = New System.Windows.Forms.LinkLabel()
        Me.FlowLayoutPanel34 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel35 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel32 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel33 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.关于版本Label = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label未开通提示 = New System.Windows.Forms.Label()
        Me.开通会员 = New System.Windows.Forms.Button()
        Me.用户级别 = New System.Windows.Forms.Label()
        Me.用户级别图标 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel34.SuspendLayout()
        Me.FlowLayoutPanel35.SuspendLayout()
        Me.FlowLayoutPanel32.SuspendLayout()
        Me.FlowLayoutPanel33.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.用户级别图标, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '检查更新
        '
        Me.检查更新.AutoSize = True
        Me.检查更新.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.检查更新.Location = New System.Drawing.Point(240, 132)
        Me.检查更新.Name = "检查更新"
        Me.检查更新.Size = New System.Drawing.Size(56, 17)
        Me.检查更新.TabIndex = 51
        Me.检查更新.TabStop = True
        Me.检查更新.Text = "检查更新"
        '
        'FlowLayoutPanel34
        '
        Me.FlowLayoutPanel34.Controls.Add(Me.Label34)
        Me.FlowLayoutPanel34.Controls.Add(Me.FlowLayoutPanel35)
        Me.FlowLayoutPanel34.Location = New System.Drawing.Point(12, 100)
        Me.FlowLayoutPanel34.Name = "FlowLayoutPanel34"
        Me.FlowLayoutPanel34.Size = New System.Drawing.Size(290, 20)
        Me.FlowLayoutPanel34.TabIndex = 50
        Me.FlowLayoutPanel34.WrapContents = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(2, 2)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 17)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "关于"
        '
        'FlowLayoutPanel35
        '
        Me.FlowLayoutPanel35.Controls.Add(Me.Label47)
        Me.FlowLayoutPanel35.Location = New System.Drawing.Point(34, 0)
        Me.FlowLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel35.Name = "FlowLayoutPanel35"
        Me.FlowLayoutPanel35.Size = New System.Drawing.Size(263, 20)
        Me.FlowLayoutPanel35.TabIndex = 1
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(0, 11)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(271, 1)
        Me.Label47.TabIndex = 24
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(14, 192)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(223, 17)
        Me.Label33.TabIndex = 49
        Me.Label33.Text = "Copyright© 2018 telvemex 版权所有."
        '
        'FlowLayoutPanel32
        '
        Me.FlowLayoutPanel32.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel32.Controls.Add(Me.FlowLayoutPanel33)
        Me.FlowLayoutPanel32.Location = New System.Drawing.Point(12, 221)
        Me.FlowLayoutPanel32.Name = "FlowLayoutPanel32"
        Me.FlowLayoutPanel32.Size = New System.Drawing.Size(290, 20)
        Me.FlowLayoutPanel32.TabIndex = 48
        Me.FlowLayoutPanel32.WrapContents = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "联系作者"
        '
        'FlowLayoutPanel33
        '
        Me.FlowLayoutPanel33.Controls.Add(Me.Label46)
        Me.FlowLayoutPanel33.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel33.Name = "FlowLayoutPanel33"
        Me.FlowLayoutPanel33.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel33.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(0, 11)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(271, 1)
        Me.Label46.TabIndex = 24
        '
        '关于版本Label
        '
        Me.关于版本Label.AutoSize = True
        Me.关于版本Label.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关于版本Label.ForeColor = System.Drawing.Color.Black
        Me.关于版本Label.Location = New System.Drawing.Point(14, 163)
        Me.关于版本Label.Name = "关于版本Label"
        Me.关于版本Label.Size = New System.Drawing.Size(116, 17)
        Me.关于版本Label.TabIndex = 47
        Me.关于版本Label.Text = "当前版本 20180715"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(179, 254)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(127, 17)
        Me.LinkLabel3.TabIndex = 46
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "contact@studio.example"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(17, 249)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(47, 254)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(71, 17)
        Me.LinkLabel2.TabIndex = 45
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "123456789"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(149, 249)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 17)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "QQ四国军棋双控工具"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(706, 643)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(27, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 43
        Me.PictureBox4.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(736, 648)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(83, 17)
        Me.LinkLabel1.TabIndex = 44
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "SeldaRa"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(290, 20)
        Me.FlowLayoutPanel1.TabIndex = 52
        Me.FlowLayoutPanel1.WrapContents = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "开通会员"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(263, 20)
        Me.FlowLayoutPanel2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 1)
        Me.Label2.TabIndex = 24
        '
        'Label未开通提示
        '
        Me.Label未开通提示.AutoSize = True
        Me.Label未开通提示.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label未开通提示.ForeColor = System.Drawing.Color.Maroon
        Me.Label未开通提示.Location = New System.Drawing.Point(14, 72)
        Me.Label未开通提示.Name = "Label未开通提示"
        Me.Label未开通提示.Size = New System.Drawing.Size(236, 17)
        Me.Label未开通提示.TabIndex = 56
        Me.Label未开通提示.Text = "您还未开通会员，暂时无法使用会员功能！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '开通会员
        '
        Me.开通会员.BackColor = System.Drawing.Color.OliveDrab
        Me.开通会员.FlatAppearance.BorderSize = 0
        Me.开通会员.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.开通会员.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.开通会员.ForeColor = System.Drawing.Color.White
        Me.开通会员.Location = New System.Drawing.Point(232, 39)
        Me.开通会员.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.开通会员.Name = "开通会员"
        Me.开通会员.Size = New System.Drawing.Size(70, 26)
        Me.开通会员.TabIndex = 54
        Me.开通会员.Text = "开通会员"
        Me.开通会员.UseVisualStyleBackColor = False
        '
        '用户级别
        '
        Me.用户级别.AutoSize = True
        Me.用户级别.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.用户级别.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.用户级别.Location = New System.Drawing.Point(42, 44)
        Me.用户级别.Margin = New System.Windows.Forms.Padding(0, 11, 3, 0)
        Me.用户级别.Name = "用户级别"
        Me.用户级别.Size = New System.Drawing.Size(56, 17)
        Me.用户级别.TabIndex = 55
        Me.用户级别.Text = "普通用户"
        Me.用户级别.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '用户级别图标
        '
        Me.用户级别图标.Image = CType(resources.GetObject("用户级别图标.Image"), System.Drawing.Image)
        Me.用户级别图标.InitialImage = CType(resources.GetObject("用户级别图标.InitialImage"), System.Drawing.Image)
        Me.用户级别图标.Location = New System.Drawing.Point(14, 39)
        Me.用户级别图标.Name = "用户级别图标"
        Me.用户级别图标.Size = New System.Drawing.Size(26, 26)
        Me.用户级别图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.用户级别图标.TabIndex = 129
        Me.用户级别图标.TabStop = False
        '
        '关于页
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(311, 286)
        Me.Controls.Add(Me.用户级别图标)
        Me.Controls.Add(Me.开通会员)
        Me.Controls.Add(Me.Label未开通提示)
        Me.Controls.Add(Me.用户级别)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.检查更新)
        Me.Controls.Add(Me.FlowLayoutPanel34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.FlowLayoutPanel32)
        Me.Controls.Add(Me.关于版本Label)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "关于页"
        Me.Text = "QQ四国军棋双控工具"
        Me.TopMost = True
        Me.FlowLayoutPanel34.ResumeLayout(False)
        Me.FlowLayoutPanel34.PerformLayout()
        Me.FlowLayoutPanel35.ResumeLayout(False)
        Me.FlowLayoutPanel32.ResumeLayout(False)
        Me.FlowLayoutPanel32.PerformLayout()
        Me.FlowLayoutPanel33.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.用户级别图标, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 检查更新 As LinkLabel
    Friend WithEvents FlowLayoutPanel34 As FlowLayoutPanel
    Friend WithEvents Label34 As Label
    Friend WithEvents FlowLayoutPanel35 As FlowLayoutPanel
    Friend WithEvents Label47 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents FlowLayoutPanel32 As FlowLayoutPanel
    Friend WithEvents Label12 As Label
    Friend WithEvents FlowLayoutPanel33 As FlowLayoutPanel
    Friend WithEvents Label46 As Label
    Friend WithEvents 关于版本Label As Label
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label未开通提示 As Label
    Friend WithEvents 开通会员 As Button
    Friend WithEvents 用户级别 As Label
    Friend WithEvents 用户级别图标 As PictureBox
End Class
