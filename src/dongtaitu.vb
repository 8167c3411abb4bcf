''' <summary>
''' 动态图形训练: a random figure of ImageList1 moves across the screen, a step each tick, and turns
''' back at the form's edges, for the eyes to follow.
''' </summary>
Public Class dongtaitu
    ''' <summary>
    ''' 1 while the figure moves right, -1 while it moves left.
    ''' </summary>
    Dim fangxiang As Integer = 1

    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "dongtai.htm"
        End Get
    End Property

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        PictureBox1.Image = ImageList1.Images.Item(r.Next(0, ImageList1.Images.Count))
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' 慢, 中 and 快 move the figure 5, 10 and 20 pixels a tick; with nothing selected it moves slowly.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim bu As Integer = 5
        If ComboBox1.SelectedItem = "中" Then bu = 10
        If ComboBox1.SelectedItem = "快" Then bu = 20
        PictureBox1.Left = PictureBox1.Left + bu * fangxiang
        If PictureBox1.Right >= Me.ClientSize.Width Then
            PictureBox1.Left = Me.ClientSize.Width - PictureBox1.Width
            fangxiang = -1
        End If
        If PictureBox1.Left <= 0 Then
            PictureBox1.Left = 0
            fangxiang = 1
        End If
    End Sub
End Class
