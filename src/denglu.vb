''' <summary>
''' Login dialog of 软件登陆. The maker's site decides: only its reply 1 sets username, and an empty
''' username is the trial version.
''' </summary>
Public Class denglu
    Public Shared username As String = ""

    ''' <summary>
    ''' Asks the site the way MainForm's 在线升级 reads shengji.txt.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请输入用户名和密码")
            Exit Sub
        End If
        Try
            Dim dLabel As String = "http://www.mindtrain.example/denglu.aspx?username=" & Uri.EscapeDataString(TextBox1.Text) & "&password=" & Uri.EscapeDataString(TextBox2.Text)
            Dim wReq As System.Net.WebRequest = System.Net.WebRequest.Create(dLabel)
            Dim wResp As System.Net.WebResponse = wReq.GetResponse()
            Dim reader As System.IO.StreamReader = New System.IO.StreamReader(wResp.GetResponseStream(), System.Text.Encoding.Default)
            Dim fanhui As String = reader.ReadToEnd
            reader.Close()
            If fanhui = "1" Then
                username = TextBox1.Text
                MsgBox("登陆成功")
                Me.Close()
            Else
                MsgBox("用户名或密码错误")
            End If
        Catch ex As Exception
            MsgBox("登陆遇到问题，请检查网络连接")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' MainForm closes its window right after ShowDialog returns, and shows 正式版 or 试用版 only when
    ''' a main window loads, so a new one opens here, however the dialog closes.
    ''' </summary>
    Private Sub denglu_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim f As New MainForm
        f.Show()
    End Sub
End Class
