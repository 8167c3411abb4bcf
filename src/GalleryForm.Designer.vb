<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GalleryForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GalleryForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.QuadrantLabel4 = New System.Windows.Forms.Label()
        Me.QuadrantLabel3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.QuadrantLabel2 = New System.Windows.Forms.Label()
        Me.QuadrantLabel1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(45, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "请选择显示范围"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"四分之一图像", "二分之一图像", "四分之三图像", "全部图像"})
        Me.ComboBox1.Location = New System.Drawing.Point(151, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Text = "请选择"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(553, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "显示/隐藏说明文档"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(729, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "退出项目"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QuadrantLabel4
        '
        Me.QuadrantLabel4.BackColor = System.Drawing.Color.Transparent
        Me.QuadrantLabel4.Location = New System.Drawing.Point(423, 363)
        Me.QuadrantLabel4.Name = "QuadrantLabel4"
        Me.QuadrantLabel4.Size = New System.Drawing.Size(304, 138)
        Me.QuadrantLabel4.TabIndex = 7
        '
        'QuadrantLabel3
        '
        Me.QuadrantLabel3.BackColor = System.Drawing.Color.Transparent
        Me.QuadrantLabel3.Location = New System.Drawing.Point(119, 363)
        Me.QuadrantLabel3.Name = "QuadrantLabel3"
        Me.QuadrantLabel3.Size = New System.Drawing.Size(304, 126)
        Me.QuadrantLabel3.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(266, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 126)
        Me.Label5.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(266, 501)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(304, 126)
        Me.Label6.TabIndex = 11
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "M023.gif")
        Me.ImageList1.Images.SetKeyName(1, "M001.gif")
        Me.ImageList1.Images.SetKeyName(2, "M002.gif")
        Me.ImageList1.Images.SetKeyName(3, "M003.gif")
        Me.ImageList1.Images.SetKeyName(4, "M004.gif")
        Me.ImageList1.Images.SetKeyName(5, "M005.gif")
        Me.ImageList1.Images.SetKeyName(6, "M006.gif")
        Me.ImageList1.Images.SetKeyName(7, "M007.gif")
        Me.ImageList1.Images.SetKeyName(8, "M008.gif")
        Me.ImageList1.Images.SetKeyName(9, "M009.gif")
        Me.ImageList1.Images.SetKeyName(10, "M010.gif")
        Me.ImageList1.Images.SetKeyName(11, "M011.gif")
        Me.ImageList1.Images.SetKeyName(12, "M012.gif")
        Me.ImageList1.Images.SetKeyName(13, "M013.gif")
        Me.ImageList1.Images.SetKeyName(14, "M014.gif")
        Me.ImageList1.Images.SetKeyName(15, "M015.gif")
        Me.ImageList1.Images.SetKeyName(16, "M016.gif")
        Me.ImageList1.Images.SetKeyName(17, "M017.gif")
        Me.ImageList1.Images.SetKeyName(18, "M018.gif")
        Me.ImageList1.Images.SetKeyName(19, "M019.gif")
        Me.ImageList1.Images.SetKeyName(20, "M020.gif")
        Me.ImageList1.Images.SetKeyName(21, "M021.gif")
        Me.ImageList1.Images.SetKeyName(22, "M022.gif")
        '
        'QuadrantLabel2
        '
        Me.QuadrantLabel2.BackColor = System.Drawing.Color.Transparent
        Me.QuadrantLabel2.Location = New System.Drawing.Point(423, 233)
        Me.QuadrantLabel2.Name = "QuadrantLabel2"
        Me.QuadrantLabel2.Size = New System.Drawing.Size(304, 130)
        Me.QuadrantLabel2.TabIndex = 6
        '
        'QuadrantLabel1
        '
        Me.QuadrantLabel1.BackColor = System.Drawing.Color.Transparent
        Me.QuadrantLabel1.Location = New System.Drawing.Point(119, 233)
        Me.QuadrantLabel1.Name = "QuadrantLabel1"
        Me.QuadrantLabel1.Size = New System.Drawing.Size(304, 130)
        Me.QuadrantLabel1.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(293, 233)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(256, 256)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(326, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(185, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "点击变换图形"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "未标题-1.gif")
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(729, 380)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "隐藏"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(417, 31)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(395, 603)
        Me.WebBrowser1.TabIndex = 13
        Me.WebBrowser1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(585, 230)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(213, 397)
        Me.Label2.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(83, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(204, 430)
        Me.Label8.TabIndex = 16
        '
        'GalleryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(829, 714)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.QuadrantLabel1)
        Me.Controls.Add(Me.QuadrantLabel3)
        Me.Controls.Add(Me.QuadrantLabel4)
        Me.Controls.Add(Me.QuadrantLabel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GalleryForm"
        Me.Text = "mtl"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents QuadrantLabel4 As System.Windows.Forms.Label
    Friend WithEvents QuadrantLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents QuadrantLabel2 As System.Windows.Forms.Label
    Friend WithEvents QuadrantLabel1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
