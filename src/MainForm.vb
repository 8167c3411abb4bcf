''' <summary>
''' Acts as a shell window: a left-hand menu of buttons and labels opens one training panel at a
''' time inside this form, and three embedded browsers show local help pages, remote pages and
''' background music. Every panel handler first checks whether denglu.username is empty; if so, the
''' session counts as trial, and either Timer1 starts counting toward a forced close or the feature
''' is refused outright. Each panel is a Form made non-top-level, tagged with the name "aaa", placed
''' at (195, 26) and added to this form's Controls. Before a new panel is shown, any control named
''' "aaa" is disposed, so only one panel is meant to be visible. The count and beijing fields are
''' the only state shared between handlers.
''' </summary>
Public Class MainForm
    Dim count As String = 0
    ''' <summary>
    ''' Background-music toggle flag read and flipped only by Button19_Click. It starts False even
    ''' though the load handler already plays the local music page.
    ''' </summary>
    Dim beijing As Boolean = False

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Screen width sets the border style: wider than 1024 makes the window resizable and
        ' exactly 1024 removes the border. A narrower screen keeps whatever style the designer
        ' set.
        If Screen.PrimaryScreen.WorkingArea.Size.Width > 1024 Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        End If
        If Screen.PrimaryScreen.WorkingArea.Size.Width = 1024 Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
        Dim dd As New denglu
        ' A non-empty username marks the full edition. An empty one labels the window as the trial
        ' edition, and the click handlers apply the same test.
        If denglu.username <> "" Then
            Label6.Text = "正式版"

        Else
            Label6.Text = "试用版"
        End If
        Dim app As String = Application.StartupPath
        ' Local pages are addressed as file URIs built from the executable's folder, so the html
        ' folder must sit beside the program.
        Dim uri As String = "file:///" & app & "/html/jieshao.htm"
        Dim uri2 As String = "file:///" & app & "/html/yin1.html"
        WebBrowser1.Navigate(uri)
        ' WebBrowser2 starts on the remote music page and WebBrowser3 on the local one. The update
        ' check in Button3_Click later reuses WebBrowser2 to fetch the update package.
        WebBrowser2.Navigate("http://www.mindtrain.example/yinyue.htm")
        WebBrowser3.Navigate(uri2)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.mindtrain.example/")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Dispose()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Trial sessions start the countdown; logged-in sessions stop it. Enabling an already
        ' running timer keeps the existing count rather than restarting it.
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        ' Removes the previously embedded panel by its "aaa" name before adding the new one. Every
        ' panel handler repeats this step.
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New shiye
        ' TopLevel must be False before a Form can be added to another control's Controls
        ' collection. The fixed Left and Top values place the panel to the right of the menu.
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        ' BringToFront keeps the panel above the browsers and other controls that share this
        ' form's client area.
        sy.BringToFront()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds one, and the two checks use exact equality. Tick 15 shows the warning and
        ' tick 30 disposes the form. The real delay depends on Timer1's interval, so the "15
        ' seconds" in the message holds only if the interval is one second.
        count = count + 1
        If count = 15 Then
            MsgBox("您使用的是试用版，程序将于15秒后退出。如果继续使用，请购买正式版")
        End If
        If count = 30 Then
            ' Disposing the main form ends the trial session. No later tick is reached, because
            ' the timer belongs to the disposed form.
            Me.Dispose()
        End If

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New ThinkingTraining1Form
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Unlike the countdown panels, this feature is refused outright in trial mode. No timer is
        ' started and the current panel stays in place.
        If denglu.username = "" Then
            MsgBox("您使用的是试用版，此功能无法使用。如果继续使用，请购买正式版")

        Else
            Dim c As New Control()
            For Each c In Me.Controls
                If c.Name = "aaa" Then c.Dispose()
            Next

            Dim sy As New TrainingForm
            sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
            sy.Name = "aaa"
            sy.Left = 195
            sy.Top = 26
            Me.Controls.Add(sy)
            sy.Show()
            sy.BringToFront()

        End If

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Same trial rule as Button6: the panel still opens, but the shared countdown runs.
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New ThinkingTraining3Form
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Trial users get the refusal message. Only logged-in users reach the panel swap below.
        If denglu.username = "" Then
            MsgBox("您使用的是试用版，此功能无法使用。如果继续使用，请购买正式版")

        Else
            Dim c As New Control()
            For Each c In Me.Controls
                If c.Name = "aaa" Then c.Dispose()
            Next

            Dim sy As New GuideLineForm
            sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
            sy.Name = "aaa"
            sy.Left = 195
            sy.Top = 26
            Me.Controls.Add(sy)
            sy.Show()
            sy.BringToFront()

        End If

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Another feature that is refused in trial mode instead of being timed.
        If denglu.username = "" Then
            MsgBox("您使用的是试用版，此功能无法使用。如果继续使用，请购买正式版")

        Else
            Dim c As New Control()
            For Each c In Me.Controls
                If c.Name = "aaa" Then c.Dispose()
            Next

            Dim sy As New shidu
            sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
            sy.Name = "aaa"
            sy.Left = 195
            sy.Top = 26
            Me.Controls.Add(sy)
            sy.Show()
            sy.BringToFront()

        End If

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Label2 opens its panel the same way the buttons do, so clicking the label also starts
        ' the trial countdown.
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New MemoryForm
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New jiandantu
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New GalleryForm
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New fuzatu
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New wenzitu
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New dongtaitu
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If denglu.username = "" Then
            Timer1.Enabled = True
        Else : Timer1.Enabled = False
        End If
        Dim c As New Control()
        For Each c In Me.Controls
            If c.Name = "aaa" Then c.Dispose()
        Next

        Dim sy As New ruanyan
        sy.TopLevel = False                                 '把子窗体嵌入主窗体之中
        sy.Name = "aaa"
        sy.Left = 195
        sy.Top = 26
        Me.Controls.Add(sy)
        sy.Show()
        sy.BringToFront()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Login is offered only while no username is set. The dialog is modal, and this form
        ' closes after the dialog returns, whatever its result.
        If denglu.username = "" Then
            Dim dd As New denglu
            dd.ShowDialog()
            Me.Close()

        Else
            MsgBox("您已经登陆了，不要重复登陆！")


        End If

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Dim app As String = Application.StartupPath
        Dim uri As String = "file:///" & app & "/html/jieshao.htm"
        ' The local help pages turn scrolling off, but Label8_Click does not set it. A page opened
        ' there inherits whatever the last click left.
        WebBrowser1.ScrollBarsEnabled = False
        WebBrowser1.Navigate(uri)

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim app As String = Application.StartupPath
        Dim uri As String = "file:///" & app & "/html/wt.htm"
        WebBrowser1.ScrollBarsEnabled = False
        WebBrowser1.Navigate(uri)
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim app As String = Application.StartupPath
        Dim uri As String = "file:///" & app & "/html/fuw.htm"
        WebBrowser1.ScrollBarsEnabled = False
        WebBrowser1.Navigate(uri)
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Me.Dispose()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim app As String = Application.StartupPath
        Dim uri As String = "file:///" & app & "/html/anp.htm"
        WebBrowser1.Navigate(uri)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim uri As String = "http://www.mindtrain.example/xiaoshou.aspx"
        ' Remote pages turn scrolling on, since their length is not fixed like the local pages.
        WebBrowser1.ScrollBarsEnabled = True
        WebBrowser1.Navigate(uri)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            Dim url As String = "http://www.mindtrain.example/shengji.txt"
            Dim wReq As System.Net.WebRequest = System.Net.WebRequest.Create(Trim(url))
            Dim wResp As System.Net.WebResponse = wReq.GetResponse()
            ' The response body is read as the whole version text using the system's default ANSI
            ' encoding. Any network or HTTP failure in these steps falls through to the Catch
            ' below.
            Dim reader As System.IO.StreamReader = New System.IO.StreamReader(wResp.GetResponseStream(), System.Text.Encoding.Default)
            Dim version As String = reader.ReadToEnd
            reader.Close()
            ' Only text exactly equal to "1.0" counts as current. Any other content, including the
            ' same digits with a trailing newline or space, is treated as an available upgrade.
            If version = "1.0" Then
                MsgBox("您目前使用的软件是最新版，没有可用升级。谢谢使用")

            Else
                Dim answer As DialogResult = MessageBox.Show("检测到可用升级，现在下载升级包吗？", "升级提醒", MessageBoxButtons.YesNo)
                If answer = Windows.Forms.DialogResult.Yes Then
                    ' The package download is handed to the WebBrowser2 control by navigating it
                    ' to the package address. This replaces the music page that control was
                    ' playing.
                    WebBrowser2.Navigate("http://www.mindtrain.example/update.rar")
                End If
                If answer = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If


        Catch ex As Exception
            ' A single message covers every failure, from DNS errors to a refused or unreadable
            ' response.
            MsgBox("升级遇到问题，请检查网络连接，或者直接到网站下载升级包")
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim uri As String = "http://forum.mindtrain.example/thread.php?fid-2273056.html"
        WebBrowser1.ScrollBarsEnabled = True
        WebBrowser1.Navigate(uri)

    End Sub


    ''' <summary>
    ''' When beijing is True, WebBrowser3 goes back to the local music page and the flag clears.
    ''' Otherwise it loads the remote music page and the flag sets. The first click therefore
    ''' switches to the remote page and relabels the button.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim app As String = Application.StartupPath
        Dim uri As String = "file:///" & app & "/html/yin1.html"
        If beijing = True Then
            Button19.Text = "背景音乐 开"
            WebBrowser3.Navigate(uri)
            beijing = False
        Else
            Button19.Text = "背景音乐 关"
            WebBrowser3.Navigate("http://www.mindtrain.example/yinyue.htm")
            beijing = True
        End If

    End Sub
End Class
