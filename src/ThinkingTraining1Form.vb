''' <summary>
''' 思维训练(一): pictures instead of characters; each tick shows a random figure of ImageList1.
''' </summary>
Public Class ThinkingTraining1Form
    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "sw1.htm"
        End Get
    End Property

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Timer1.Interval = Interval(ComboBox1.SelectedItem, 800)
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.Image = ImageList1.Images.Item(r.Next(0, ImageList1.Images.Count))
    End Sub
End Class
