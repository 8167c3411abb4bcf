<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrainingForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TrainingForm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(39, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "步骤及间隔时间"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"文字变换", "文字运动"})
        Me.ComboBox1.Location = New System.Drawing.Point(133, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(76, 20)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Text = "选择步骤"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 180.0!)
        Me.Label2.Location = New System.Drawing.Point(293, 245)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 256)
        Me.Label2.TabIndex = 2
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "186.gif")
        Me.ImageList1.Images.SetKeyName(1, "02.gif")
        Me.ImageList1.Images.SetKeyName(2, "2.gif")
        Me.ImageList1.Images.SetKeyName(3, "3.gif")
        Me.ImageList1.Images.SetKeyName(4, "4.gif")
        Me.ImageList1.Images.SetKeyName(5, "06.gif")
        Me.ImageList1.Images.SetKeyName(6, "6.gif")
        Me.ImageList1.Images.SetKeyName(7, "07.gif")
        Me.ImageList1.Images.SetKeyName(8, "08.gif")
        Me.ImageList1.Images.SetKeyName(9, "8.gif")
        Me.ImageList1.Images.SetKeyName(10, "09.gif")
        Me.ImageList1.Images.SetKeyName(11, "9.gif")
        Me.ImageList1.Images.SetKeyName(12, "010.gif")
        Me.ImageList1.Images.SetKeyName(13, "011.gif")
        Me.ImageList1.Images.SetKeyName(14, "12.gif")
        Me.ImageList1.Images.SetKeyName(15, "014.gif")
        Me.ImageList1.Images.SetKeyName(16, "14.gif")
        Me.ImageList1.Images.SetKeyName(17, "015.gif")
        Me.ImageList1.Images.SetKeyName(18, "15.gif")
        Me.ImageList1.Images.SetKeyName(19, "017.gif")
        Me.ImageList1.Images.SetKeyName(20, "19.gif")
        Me.ImageList1.Images.SetKeyName(21, "20.gif")
        Me.ImageList1.Images.SetKeyName(22, "022.gif")
        Me.ImageList1.Images.SetKeyName(23, "024.gif")
        Me.ImageList1.Images.SetKeyName(24, "26.gif")
        Me.ImageList1.Images.SetKeyName(25, "027.gif")
        Me.ImageList1.Images.SetKeyName(26, "028.gif")
        Me.ImageList1.Images.SetKeyName(27, "28.gif")
        Me.ImageList1.Images.SetKeyName(28, "029.gif")
        Me.ImageList1.Images.SetKeyName(29, "29.gif")
        Me.ImageList1.Images.SetKeyName(30, "30.gif")
        Me.ImageList1.Images.SetKeyName(31, "031.gif")
        Me.ImageList1.Images.SetKeyName(32, "31.gif")
        Me.ImageList1.Images.SetKeyName(33, "32.gif")
        Me.ImageList1.Images.SetKeyName(34, "033.gif")
        Me.ImageList1.Images.SetKeyName(35, "33.gif")
        Me.ImageList1.Images.SetKeyName(36, "034.gif")
        Me.ImageList1.Images.SetKeyName(37, "035.gif")
        Me.ImageList1.Images.SetKeyName(38, "35.gif")
        Me.ImageList1.Images.SetKeyName(39, "36.gif")
        Me.ImageList1.Images.SetKeyName(40, "037.gif")
        Me.ImageList1.Images.SetKeyName(41, "37.gif")
        Me.ImageList1.Images.SetKeyName(42, "038.gif")
        Me.ImageList1.Images.SetKeyName(43, "039.gif")
        Me.ImageList1.Images.SetKeyName(44, "39.gif")
        Me.ImageList1.Images.SetKeyName(45, "41.gif")
        Me.ImageList1.Images.SetKeyName(46, "42.gif")
        Me.ImageList1.Images.SetKeyName(47, "044.gif")
        Me.ImageList1.Images.SetKeyName(48, "45.gif")
        Me.ImageList1.Images.SetKeyName(49, "46.gif")
        Me.ImageList1.Images.SetKeyName(50, "048.gif")
        Me.ImageList1.Images.SetKeyName(51, "48.gif")
        Me.ImageList1.Images.SetKeyName(52, "51.gif")
        Me.ImageList1.Images.SetKeyName(53, "052.gif")
        Me.ImageList1.Images.SetKeyName(54, "52.gif")
        Me.ImageList1.Images.SetKeyName(55, "053.gif")
        Me.ImageList1.Images.SetKeyName(56, "53.gif")
        Me.ImageList1.Images.SetKeyName(57, "054.gif")
        Me.ImageList1.Images.SetKeyName(58, "056.gif")
        Me.ImageList1.Images.SetKeyName(59, "56.gif")
        Me.ImageList1.Images.SetKeyName(60, "057.gif")
        Me.ImageList1.Images.SetKeyName(61, "57.gif")
        Me.ImageList1.Images.SetKeyName(62, "058.gif")
        Me.ImageList1.Images.SetKeyName(63, "58.gif")
        Me.ImageList1.Images.SetKeyName(64, "059.gif")
        Me.ImageList1.Images.SetKeyName(65, "59.gif")
        Me.ImageList1.Images.SetKeyName(66, "060.gif")
        Me.ImageList1.Images.SetKeyName(67, "60.gif")
        Me.ImageList1.Images.SetKeyName(68, "61.gif")
        Me.ImageList1.Images.SetKeyName(69, "062.gif")
        Me.ImageList1.Images.SetKeyName(70, "62.gif")
        Me.ImageList1.Images.SetKeyName(71, "63.gif")
        Me.ImageList1.Images.SetKeyName(72, "064.gif")
        Me.ImageList1.Images.SetKeyName(73, "065.gif")
        Me.ImageList1.Images.SetKeyName(74, "66.gif")
        Me.ImageList1.Images.SetKeyName(75, "67.gif")
        Me.ImageList1.Images.SetKeyName(76, "068.gif")
        Me.ImageList1.Images.SetKeyName(77, "68.gif")
        Me.ImageList1.Images.SetKeyName(78, "69.gif")
        Me.ImageList1.Images.SetKeyName(79, "070.gif")
        Me.ImageList1.Images.SetKeyName(80, "071.gif")
        Me.ImageList1.Images.SetKeyName(81, "073.gif")
        Me.ImageList1.Images.SetKeyName(82, "73.gif")
        Me.ImageList1.Images.SetKeyName(83, "074.gif")
        Me.ImageList1.Images.SetKeyName(84, "74.gif")
        Me.ImageList1.Images.SetKeyName(85, "075.gif")
        Me.ImageList1.Images.SetKeyName(86, "076.gif")
        Me.ImageList1.Images.SetKeyName(87, "76.gif")
        Me.ImageList1.Images.SetKeyName(88, "077.gif")
        Me.ImageList1.Images.SetKeyName(89, "078.gif")
        Me.ImageList1.Images.SetKeyName(90, "78.gif")
        Me.ImageList1.Images.SetKeyName(91, "079.gif")
        Me.ImageList1.Images.SetKeyName(92, "79.gif")
        Me.ImageList1.Images.SetKeyName(93, "084.gif")
        Me.ImageList1.Images.SetKeyName(94, "84.gif")
        Me.ImageList1.Images.SetKeyName(95, "085.gif")
        Me.ImageList1.Images.SetKeyName(96, "86.gif")
        Me.ImageList1.Images.SetKeyName(97, "087.gif")
        Me.ImageList1.Images.SetKeyName(98, "87.gif")
        Me.ImageList1.Images.SetKeyName(99, "088.gif")
        Me.ImageList1.Images.SetKeyName(100, "89.gif")
        Me.ImageList1.Images.SetKeyName(101, "90.gif")
        Me.ImageList1.Images.SetKeyName(102, "091.gif")
        Me.ImageList1.Images.SetKeyName(103, "91.gif")
        Me.ImageList1.Images.SetKeyName(104, "092.gif")
        Me.ImageList1.Images.SetKeyName(105, "92.gif")
        Me.ImageList1.Images.SetKeyName(106, "093.gif")
        Me.ImageList1.Images.SetKeyName(107, "93.gif")
        Me.ImageList1.Images.SetKeyName(108, "094.gif")
        Me.ImageList1.Images.SetKeyName(109, "95.gif")
        Me.ImageList1.Images.SetKeyName(110, "096.gif")
        Me.ImageList1.Images.SetKeyName(111, "96.gif")
        Me.ImageList1.Images.SetKeyName(112, "097.gif")
        Me.ImageList1.Images.SetKeyName(113, "97.gif")
        Me.ImageList1.Images.SetKeyName(114, "099.gif")
        Me.ImageList1.Images.SetKeyName(115, "0100.gif")
        Me.ImageList1.Images.SetKeyName(116, "101.gif")
        Me.ImageList1.Images.SetKeyName(117, "102.gif")
        Me.ImageList1.Images.SetKeyName(118, "103.gif")
        Me.ImageList1.Images.SetKeyName(119, "106.gif")
        Me.ImageList1.Images.SetKeyName(120, "108.gif")
        Me.ImageList1.Images.SetKeyName(121, "112.gif")
        Me.ImageList1.Images.SetKeyName(122, "114.gif")
        Me.ImageList1.Images.SetKeyName(123, "116.gif")
        Me.ImageList1.Images.SetKeyName(124, "118.gif")
        Me.ImageList1.Images.SetKeyName(125, "119.gif")
        Me.ImageList1.Images.SetKeyName(126, "120.gif")
        Me.ImageList1.Images.SetKeyName(127, "121.gif")
        Me.ImageList1.Images.SetKeyName(128, "125.gif")
        Me.ImageList1.Images.SetKeyName(129, "126.gif")
        Me.ImageList1.Images.SetKeyName(130, "129.gif")
        Me.ImageList1.Images.SetKeyName(131, "130.gif")
        Me.ImageList1.Images.SetKeyName(132, "131.gif")
        Me.ImageList1.Images.SetKeyName(133, "133.gif")
        Me.ImageList1.Images.SetKeyName(134, "134.gif")
        Me.ImageList1.Images.SetKeyName(135, "136.gif")
        Me.ImageList1.Images.SetKeyName(136, "137.gif")
        Me.ImageList1.Images.SetKeyName(137, "138.gif")
        Me.ImageList1.Images.SetKeyName(138, "141.gif")
        Me.ImageList1.Images.SetKeyName(139, "143.gif")
        Me.ImageList1.Images.SetKeyName(140, "144.gif")
        Me.ImageList1.Images.SetKeyName(141, "145.gif")
        Me.ImageList1.Images.SetKeyName(142, "147.gif")
        Me.ImageList1.Images.SetKeyName(143, "150.gif")
        Me.ImageList1.Images.SetKeyName(144, "151.gif")
        Me.ImageList1.Images.SetKeyName(145, "152.gif")
        Me.ImageList1.Images.SetKeyName(146, "154.gif")
        Me.ImageList1.Images.SetKeyName(147, "156.gif")
        Me.ImageList1.Images.SetKeyName(148, "161.gif")
        Me.ImageList1.Images.SetKeyName(149, "164.gif")
        Me.ImageList1.Images.SetKeyName(150, "165.gif")
        Me.ImageList1.Images.SetKeyName(151, "167.gif")
        Me.ImageList1.Images.SetKeyName(152, "169.gif")
        Me.ImageList1.Images.SetKeyName(153, "171.gif")
        Me.ImageList1.Images.SetKeyName(154, "172.gif")
        Me.ImageList1.Images.SetKeyName(155, "177.gif")
        Me.ImageList1.Images.SetKeyName(156, "179.gif")
        Me.ImageList1.Images.SetKeyName(157, "180.gif")
        Me.ImageList1.Images.SetKeyName(158, "181.gif")
        Me.ImageList1.Images.SetKeyName(159, "182.gif")
        Me.ImageList1.Images.SetKeyName(160, "183.gif")
        Me.ImageList1.Images.SetKeyName(161, "184.gif")
        Me.ImageList1.Images.SetKeyName(162, "185.gif")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(312, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "开始练习"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(432, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "暂停练习"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(554, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "显示/隐藏训练说明"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(726, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "退出项目"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(416, 34)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(395, 456)
        Me.WebBrowser1.TabIndex = 9
        Me.WebBrowser1.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(734, 462)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "隐藏"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Menu
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"0.8", "0.6", "0.4", "0.2"})
        Me.ComboBox2.Location = New System.Drawing.Point(206, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox2.TabIndex = 11
        Me.ComboBox2.Text = "间隔(秒)"
        '
        'Timer1
        '
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("宋体", 40.0!)
        Me.Label7.Location = New System.Drawing.Point(23, 640)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 50)
        Me.Label7.TabIndex = 12
        Me.Label7.Visible = False
        '
        'TrainingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(829, 714)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TrainingForm"
        Me.Text = "siw1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
