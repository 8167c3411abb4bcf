''' <summary>
''' The exercises of the reading and memory screens, each opened from its button of the main window.
''' </summary>
Public Class ReadingScreenTests
    <Fact>
    Public Sub TheFrameShowsAndHidesItsInstructionsAndExits()
        Using main As New MainForm
            main.Show()
            Dim f As shiye = OpenScreen(main, main.Button6)
            Assert.True(File.Exists(Application.StartupPath & "/html/shiye.htm"))
            Assert.False(f.WebBrowser1.Visible Or f.Button1.Visible)
            Click(f.HelpLabel)
            Assert.True(f.WebBrowser1.Visible And f.Button1.Visible)
            Click(f.Button1)
            Assert.False(f.WebBrowser1.Visible Or f.Button1.Visible)
            Click(f.ExitLabel)
            Assert.True(f.IsDisposed)
            Assert.Null(main.Controls("aaa"))
        End Using
    End Sub

    <Fact>
    Public Sub FieldOfViewAsksForALevelAndSpreadsTheCharactersByIt()
        Using main As New MainForm, catcher As New MessageCatcher
            main.Show()
            Dim f As shiye = OpenScreen(main, main.Button6)
            Click(f.Label3)
            Assert.Equal(New String() {"请选择练习级别"}, catcher.Texts)
            Assert.False(f.Timer1.Enabled)

            f.ComboBox1.SelectedItem = "三级"
            Click(f.Label3)
            Assert.True(Pump(Function() f.Label2.Text <> ""))
            Assert.Equal(300, f.Label2.Left - f.Label5.Left)
            Assert.Equal(300, f.Label6.Left - f.Label2.Left)
            Assert.Contains(f.Label5.Text & f.Label2.Text & f.Label6.Text, Function(c) DataFile("danzi.txt").Contains(c))
        End Using
    End Sub

    <Fact>
    Public Sub ThinkingOneShowsAFigureEachTick()
        Using main As New MainForm
            main.Show()
            Dim f As ThinkingTraining1Form = OpenScreen(main, main.Button7)
            f.ComboBox1.SelectedItem = "0.2"
            Click(f.Label3)
            Assert.Equal(200, f.Timer1.Interval)
            Assert.True(Pump(Function() f.PictureBox1.Image IsNot Nothing))
            Assert.Equal(256, f.PictureBox1.Image.Width)
        End Using
    End Sub

    <Fact>
    Public Sub ThinkingThreeShowsGroupsOfTheChosenLength()
        Using main As New MainForm
            main.Show()
            Dim f As ThinkingTraining3Form = OpenScreen(main, main.Button9)
            f.ComboBox1.SelectedItem = "四字"
            Click(f.Label3)
            Assert.Equal(800, f.Timer1.Interval)
            Assert.True(Pump(Function() f.Label2.Text <> ""))
            Assert.Equal(4, f.Label2.Text.Length)
        End Using
    End Sub

    <Fact>
    Public Sub TheGuideLineMovesALineATickAndReturnsToTheTopAtTheEnd()
        denglu.username = "学员"
        Try
            Using main As New MainForm
                main.Show()
                Dim f As GuideLineForm = OpenScreen(main, main.Button10)
                Assert.Equal(DataFile("wenzhang.txt"), f.Label2.Text)
                Dim top As Integer = f.Label5.Top
                f.ComboBox1.SelectedItem = "0.5"
                Click(f.Label3)
                Assert.Equal(500, f.Timer1.Interval)
                Assert.True(Pump(Function() f.Label5.Top <> top))
                Assert.Equal(2 * (top - f.Label2.Top), f.Label5.Top - f.Label2.Top)
                f.Timer1.Interval = 10
                Assert.True(Pump(Function() Not f.Timer1.Enabled))
                Assert.Equal(top, f.Label5.Top)
            End Using
        Finally
            denglu.username = ""
        End Try
    End Sub

    <Fact>
    Public Sub ReadingSpeedIsTheArticlesCharactersAMinute()
        denglu.username = "学员"
        Try
            Using main As New MainForm, catcher As New MessageCatcher
                main.Show()
                Dim f As shidu = OpenScreen(main, main.Button11)
                Click(f.Label4)
                Click(f.Label3)
                f.kaishi = f.kaishi.AddSeconds(-60)
                Click(f.Label4)
                Dim zishu As Integer = DataFile("wenzhang.txt").Count(Function(c) Not Char.IsWhiteSpace(c))
                Assert.Equal(New String() {"请先点击开始阅读", "全文共 " & zishu & " 字，用时 60 秒，阅读速度每分钟 " & zishu & " 字"}, catcher.Texts)
            End Using
        Finally
            denglu.username = ""
        End Try
    End Sub

    <Fact>
    Public Sub MemoryHidesTheRowAfterItsSecondsAndCountsWhatWasRemembered()
        Using main As New MainForm, catcher As New MessageCatcher
            main.Show()
            Dim f As MemoryForm = OpenScreen(main, main.Label2)
            f.ComboBox1.SelectedItem = "5"
            Click(f.Label3)
            Dim row As String = f.Label2.Text
            Assert.Equal(5, row.Length)
            Assert.Equal(5000, f.Timer1.Interval)
            f.Timer1.Interval = 10
            Assert.True(Pump(Function() f.Label2.Text = ""))
            f.TextBox1.Text = row.Substring(0, 2) & "×" & row(3)
            Click(f.Label4)
            Assert.Equal(New String() {"记对了 3 个字，共 5 个字"}, catcher.Texts)
        End Using
    End Sub
End Class
