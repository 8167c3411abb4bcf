''' <summary>
''' 实际阅读训练: the article is read at the user's own pace between 开始阅读 and 阅读完毕, and the
''' reading speed is reported in characters a minute.
''' </summary>
Public Class shidu
    ''' <summary>
    ''' When 开始阅读 was clicked; Nothing until then.
    ''' </summary>
    Friend kaishi As Date

    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "shidu.htm"
        End Get
    End Property

    Private Sub shidu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ReadText("wenzhang.txt")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        kaishi = Now
    End Sub

    ''' <summary>
    ''' Line breaks and spaces are not counted as characters of the article.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If kaishi = Nothing Then
            MsgBox("请先点击开始阅读")
            Exit Sub
        End If
        Dim miao As Double = (Now - kaishi).TotalSeconds
        Dim zishu As Integer = 0
        For Each c As Char In TextBox1.Text
            If Not Char.IsWhiteSpace(c) Then zishu = zishu + 1
        Next
        MsgBox("全文共 " & zishu & " 字，用时 " & Format(miao, "0") & " 秒，阅读速度每分钟 " & CInt(zishu * 60 / miao) & " 字")
    End Sub
End Class
