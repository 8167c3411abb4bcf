''' <summary>
''' 思维训练(四): the article is read along a red guide line that moves down one text line a tick;
''' past the last line it goes back to the top and stops.
''' </summary>
Public Class GuideLineForm
    ''' <summary>
    ''' The distance between two text lines, as the label draws them.
    ''' </summary>
    Dim hanggao As Integer

    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "sw4.htm"
        End Get
    End Property

    Private Sub GuideLineForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = ReadText("wenzhang.txt")
        hanggao = TextRenderer.MeasureText("字", Label2.Font).Height
        Label5.Top = Label2.Top + hanggao
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Timer1.Interval = Interval(ComboBox1.SelectedItem, 2000)
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label5.Top = Label5.Top + hanggao
        If Label5.Top > Label2.Bottom Then
            Label5.Top = Label2.Top + hanggao
            Timer1.Enabled = False
        End If
    End Sub
End Class
