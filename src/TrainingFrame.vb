Imports System.IO

''' <summary>
''' The frame the training screens share with TrainingForm, jiandantu and GalleryForm: borderless,
''' 829x714, 显示/隐藏说明文档 and 退出项目 in red along the top, and the screen's instructions page
''' in WebBrowser1, hidden until asked for, with its 隐藏 button.
''' </summary>
Public MustInherit Class TrainingFrame
    Inherits System.Windows.Forms.Form

    Friend WithEvents HelpLabel As System.Windows.Forms.Label
    Friend WithEvents ExitLabel As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Dim strr As String
    Protected r As New Random

    ''' <summary>
    ''' The instructions page of the screen, in the html folder beside the executable.
    ''' </summary>
    Protected MustOverride ReadOnly Property Page() As String

    Public Sub New()
        Me.HelpLabel = New System.Windows.Forms.Label
        Me.ExitLabel = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'HelpLabel
        '
        Me.HelpLabel.BackColor = System.Drawing.Color.Transparent
        Me.HelpLabel.ForeColor = System.Drawing.Color.Red
        Me.HelpLabel.Location = New System.Drawing.Point(553, 9)
        Me.HelpLabel.Name = "HelpLabel"
        Me.HelpLabel.Size = New System.Drawing.Size(144, 15)
        Me.HelpLabel.Text = "显示/隐藏说明文档"
        Me.HelpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitLabel
        '
        Me.ExitLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExitLabel.ForeColor = System.Drawing.Color.Red
        Me.ExitLabel.Location = New System.Drawing.Point(729, 10)
        Me.ExitLabel.Name = "ExitLabel"
        Me.ExitLabel.Size = New System.Drawing.Size(69, 15)
        Me.ExitLabel.Text = "退出项目"
        Me.ExitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(416, 31)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(395, 603)
        Me.WebBrowser1.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(728, 380)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.Text = "隐藏"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TrainingFrame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 714)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ExitLabel)
        Me.Controls.Add(Me.HelpLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ResumeLayout(False)
    End Sub

    Private Sub TrainingFrame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("file:///" & Application.StartupPath & "/html/" & Page)
    End Sub

    Private Sub HelpLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpLabel.Click
        If WebBrowser1.Visible = True Then
            WebBrowser1.Visible = False
            Button1.Visible = False
        Else
            WebBrowser1.Visible = True
            Button1.Visible = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Visible = False
        Button1.Visible = False
    End Sub

    Private Sub ExitLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitLabel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reads a text file of the image folder beside the executable, as TrainingForm reads danzi.txt.
    ''' </summary>
    Protected Function ReadText(ByVal name As String) As String
        Dim objReader As New StreamReader(Application.StartupPath + "/image/" + name, System.Text.Encoding.Default)
        ReadText = objReader.ReadToEnd()
        objReader.Close()
    End Function

    ''' <summary>
    ''' The timer interval a choice of seconds sets, as TrainingForm's ComboBox2 does; with nothing
    ''' chosen, the given default.
    ''' </summary>
    Protected Function Interval(ByVal seconds As Object, ByVal otherwise As Integer) As Integer
        If seconds = "" Then
            Interval = otherwise
        Else
            Interval = seconds * 1000
        End If
    End Function

    ''' <summary>
    ''' n characters drawn at random from danzi.txt; as in TrainingForm, the file's last character
    ''' (its line break) is never drawn.
    ''' </summary>
    Protected Function RandomChars(ByVal n As Integer) As String
        If strr = "" Then strr = ReadText("danzi.txt")
        RandomChars = ""
        For i As Integer = 1 To n
            RandomChars = RandomChars & strr(r.Next(0, strr.Length - 1))
        Next
    End Function
End Class
