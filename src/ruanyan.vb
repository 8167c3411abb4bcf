''' <summary>
''' 3d软眼训练: the 3D pictures of ImageList1 one at a time; 保存图像 hands a copy of the screen to
''' Screenbody, whose own buttons save it as JPEG or close.
''' </summary>
Public Class ruanyan
    Dim count As Integer = 0

    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "ruanyan.htm"
        End Get
    End Property

    Private Sub ruanyan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = ImageList1.Images.Item(count)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        count = count + 1
        If count >= ImageList1.Images.Count Then
            count = 0
        End If
        PictureBox1.Image = ImageList1.Images.Item(count)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim Bitmap1 As New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
        Dim Graphics1 As Graphics = Graphics.FromImage(Bitmap1)
        Graphics1.CopyFromScreen(0, 0, 0, 0, Bitmap1.Size)
        Graphics1.Dispose()
        Dim sb As New Screenbody
        sb.BackgroundImage = Bitmap1
        sb.Show()
    End Sub
End Class
