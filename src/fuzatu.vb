''' <summary>
''' 复杂图形记忆: as GalleryForm without the masks; each click flashes the next figure of ImageList1
''' for half a second, going round all figures.
''' </summary>
Public Class fuzatu
    ''' <summary>
    ''' Index of the figure the next flash shows; the first click shows index 1.
    ''' </summary>
    Dim count As Integer = 0
    ''' <summary>
    ''' True means the next tick shows the figure, False that it clears it.
    ''' </summary>
    Dim ci As Boolean = True

    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "fuza.htm"
        End Get
    End Property

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, PictureBox1.Click
        Timer1.Enabled = True
        count = count + 1
        If count >= ImageList1.Images.Count Then
            count = 0
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ci = True Then
            PictureBox1.Image = ImageList1.Images.Item(count)
            ci = False
        Else
            PictureBox1.Image = Nothing
            ci = True
            Timer1.Enabled = False
        End If
    End Sub
End Class
