Public Class MainFormTests
    Const TrialOnly As String = "您使用的是试用版，此功能无法使用。如果继续使用，请购买正式版"

    <Fact>
    Public Sub StartsInTheTrialVersionWithItsIntroduction()
        Using main As New MainForm
            main.Show()
            Assert.Equal("试用版", main.Label6.Text)
            Assert.True(File.Exists(Application.StartupPath & "/html/jieshao.htm"))
        End Using
    End Sub

    <Fact>
    Public Sub EachTrainingButtonEmbedsItsScreenAndTheFullVersionOnesOnlyAfterLogin()
        Using main As New MainForm
            main.Show()
            Dim free As New Dictionary(Of Control, Type) From {
                {main.Button6, GetType(shiye)}, {main.Button7, GetType(ThinkingTraining1Form)},
                {main.Button9, GetType(ThinkingTraining3Form)}, {main.Label2, GetType(MemoryForm)},
                {main.Button12, GetType(jiandantu)}, {main.Button13, GetType(GalleryForm)},
                {main.Button14, GetType(fuzatu)}, {main.Button15, GetType(wenzitu)},
                {main.Button16, GetType(dongtaitu)}, {main.Button17, GetType(ruanyan)}}
            For Each pair In free
                Assert.IsType(pair.Value, OpenScreen(main, pair.Key))
                Assert.Single(main.Controls.Cast(Of Control).Where(Function(c) c.Name = "aaa"))
            Next
            Assert.True(main.Timer1.Enabled)

            Dim full As New Dictionary(Of Control, Type) From {
                {main.Button8, GetType(TrainingForm)}, {main.Button10, GetType(GuideLineForm)}, {main.Button11, GetType(shidu)}}
            Using catcher As New MessageCatcher
                For Each pair In full
                    Assert.IsType(Of ruanyan)(OpenScreen(main, pair.Key))
                Next
                Assert.Equal(New String() {TrialOnly, TrialOnly, TrialOnly}, catcher.Texts)
            End Using

            denglu.username = "学员"
            Try
                For Each pair In full
                    Assert.IsType(pair.Value, OpenScreen(main, pair.Key))
                Next
            Finally
                denglu.username = ""
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheTrialCountdownWarnsAt15TicksAndClosesTheMainWindowAt30()
        Using main As New MainForm, catcher As New MessageCatcher
            main.Show()
            main.Timer1.Interval = 10
            main.Timer1.Enabled = True
            Assert.True(Pump(Function() main.IsDisposed))
            Assert.Equal(New String() {"您使用的是试用版，程序将于15秒后退出。如果继续使用，请购买正式版"}, catcher.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub LoginWithAnEmptyBoxSendsNothing()
        NoSite()
        Using dlg As New denglu, catcher As New MessageCatcher
            dlg.TextBox1.Text = "学员"
            Click(dlg.Button1)
            Assert.Equal(New String() {"请输入用户名和密码"}, catcher.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub TheLicenceServerRefusesTheLogin()
        StartSite("1.0")
        Using dlg As New denglu, catcher As New MessageCatcher
            dlg.TextBox1.Text = "学员"
            dlg.TextBox2.Text = "mima 1&2"
            Click(dlg.Button1)
            Assert.Equal(New String() {"用户名或密码错误"}, catcher.Texts)
            Assert.Equal("", denglu.username)
        End Using
    End Sub

    <Fact>
    Public Sub ANewMainWindowOpensWhenTheLoginDialogCloses()
        Dim main As New MainForm
        main.Show()
        Using catcher As New MessageCatcher
            catcher.OtherForm = Sub(f) Click(CType(f, denglu).Button2)
            Click(main.Button1)
        End Using
        Assert.True(main.IsDisposed)
        Using fresh As MainForm = Application.OpenForms.OfType(Of MainForm).Single()
            Assert.Equal("试用版", fresh.Label6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OnlineUpgradeComparesTheSitesVersion()
        Using main As New MainForm, catcher As New MessageCatcher
            main.Show()
            StartSite("1.0")
            Click(main.Button3)
            StartSite("1.1")
            Click(main.Button3)
            NoSite()
            Click(main.Button3)
            Assert.Equal(New String() {"您目前使用的软件是最新版，没有可用升级。谢谢使用", "检测到可用升级，现在下载升级包吗？",
                                       "升级遇到问题，请检查网络连接，或者直接到网站下载升级包"}, catcher.Texts)
        End Using
    End Sub
End Class
