Imports System.Drawing.Imaging
Imports System.Reflection

''' <summary>
''' The exercises of 思维训练(二) and the right-brain screens, each opened from its button of the
''' main window.
''' </summary>
Public Class PictureScreenTests
    <Fact>
    Public Sub ThinkingTwoShowsCharactersOfThePoolInBothSteps()
        denglu.username = "学员"
        Try
            Using main As New MainForm
                main.Show()
                Dim f As TrainingForm = OpenScreen(main, main.Button8)
                f.ComboBox1.SelectedItem = "文字变换"
                Click(f.Label3)
                Assert.True(Pump(Function() f.Label2.Text <> ""))
                Assert.Contains(f.Label2.Text, DataFile("danzi.txt"))
                f.ComboBox1.SelectedItem = "文字运动"
                Assert.True(Pump(Function() f.Label7.Text <> ""))
                Assert.Contains(f.Label7.Text, DataFile("danzi.txt"))
                Assert.InRange(f.Label7.Left, 21, 759)
            End Using
        Finally
            denglu.username = ""
        End Try
    End Sub

    <Fact>
    Public Sub SimpleFiguresReadTheChosenPattern()
        Using main As New MainForm
            main.Show()
            Dim f As jiandantu = OpenScreen(main, main.Button12)
            f.ComboBox1.SelectedItem = "三色"
            Click(f.Label2)
            Dim path As String = CStr(GetType(jiandantu).GetField("tulujing", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
            Assert.Equal(Application.StartupPath & "/image/ditu/sanse.gif", path)
            Assert.True(New Bitmap(path).Width >= 519)
        End Using
    End Sub

    <Fact>
    Public Sub MandalaGoesRoundAll23FiguresWithTheChosenQuartersMasked()
        Using main As New MainForm
            main.Show()
            Dim f As GalleryForm = OpenScreen(main, main.Button13)
            Assert.Equal(23, f.ImageList1.Images.Count)
            NumberFigures(f.ImageList1, 23)
            f.Timer1.Interval = 100
            f.ComboBox1.SelectedItem = "二分之一图像"
            Dim shown As New List(Of Integer)
            For i As Integer = 1 To 23
                Click(f.Label5)
                Assert.True(Pump(Function() f.PictureBox1.Image IsNot Nothing))
                shown.Add(FigureShown(f.PictureBox1))
                Assert.True(Pump(Function() Not f.Timer1.Enabled))
            Next
            Assert.Equal(Enumerable.Range(1, 22).Concat({0}), shown)
            ' A click while a figure still shows flashes the next figure.
            Click(f.Label6)
            Assert.True(Pump(Function() f.PictureBox1.Image IsNot Nothing))
            Click(f.Label2)
            Assert.True(Pump(Function() f.PictureBox1.Image IsNot Nothing AndAlso FigureShown(f.PictureBox1) = 2))
            Assert.False(f.QuadrantLabel1.Visible Or f.QuadrantLabel2.Visible)
            Assert.True(f.QuadrantLabel3.Visible And f.QuadrantLabel4.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ComplexFiguresFlashTheNextFigureAndGoRound()
        Using main As New MainForm
            main.Show()
            Dim f As fuzatu = OpenScreen(main, main.Button14)
            NumberFigures(f.ImageList1, 3)
            Dim shown As New List(Of Integer)
            For Each area As Control In New Control() {f.Label1, f.PictureBox1, f.Label1}
                Click(area)
                Assert.True(Pump(Function() f.PictureBox1.Image IsNot Nothing))
                shown.Add(FigureShown(f.PictureBox1))
                Assert.True(Pump(Function() f.PictureBox1.Image Is Nothing))
            Next
            Assert.Equal(New Integer() {1, 2, 0}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub CharacterFiguresFlashTheChosenCountForHalfASecond()
        Using main As New MainForm
            main.Show()
            Dim f As wenzitu = OpenScreen(main, main.Button15)
            f.ComboBox1.SelectedItem = "四字"
            Click(f.Label2)
            Assert.Equal(4, f.Label5.Text.Length)
            Assert.Contains(f.Label5.Text, Function(c) DataFile("danzi.txt").Contains(c))
            Assert.Equal(500, f.Timer1.Interval)
            Assert.True(Pump(Function() f.Label5.Text = ""))
        End Using
    End Sub

    <Fact>
    Public Sub MovingFigureStepsAndTurnsAtTheEdge()
        Using main As New MainForm
            main.Show()
            Dim f As dongtaitu = OpenScreen(main, main.Button16)
            f.ComboBox1.SelectedItem = "快"
            Click(f.Label3)
            Assert.NotNull(f.PictureBox1.Image)
            Assert.True(Pump(Function() f.PictureBox1.Left = 20))
            Dim edge As Integer = f.ClientSize.Width - f.PictureBox1.Width
            f.PictureBox1.Left = edge - 5
            Assert.True(Pump(Function() f.PictureBox1.Left = edge))
            Assert.True(Pump(Function() f.PictureBox1.Left = edge - 20))
        End Using
    End Sub

    <Fact>
    Public Sub SoftEyeShowsTheNextPictureAndGoesRound()
        Using main As New MainForm
            main.Show()
            Dim f As ruanyan = OpenScreen(main, main.Button17)
            NumberFigures(f.ImageList1, 2)
            Click(f.Label1)
            Assert.Equal(1, FigureShown(f.PictureBox1))
            Click(f.Label1)
            Assert.Equal(0, FigureShown(f.PictureBox1))
        End Using
    End Sub

    <Fact>
    Public Sub SoftEyeSavesTheScreenAsJpegThroughScreenbody()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".jpg")
        Using main As New MainForm
            main.Show()
            Dim f As ruanyan = OpenScreen(main, main.Button17)
            Click(f.Label2)
            Using sb As Screenbody = Application.OpenForms.OfType(Of Screenbody).Single(), catcher As New MessageCatcher
                Assert.Equal(Screen.PrimaryScreen.Bounds.Size, sb.BackgroundImage.Size)
                catcher.OtherForm = Sub(dialog)
                                        Dim fields As Type = GetType(FileDialog)
                                        CType(fields.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(sb.SaveFileDialog1), ComboBox).Text = file
                                        CType(fields.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(sb.SaveFileDialog1), Button).PerformClick()
                                    End Sub
                Click(sb.Button1)
                Using saved As Image = Image.FromFile(file)
                    Assert.Equal(ImageFormat.Jpeg, saved.RawFormat)
                    Assert.Equal(sb.Size, saved.Size)
                End Using
            End Using
        End Using
        IO.File.Delete(file)
    End Sub
End Class
