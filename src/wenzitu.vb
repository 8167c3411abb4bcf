''' <summary>
''' 文字图形记忆: each click flashes one, two or four random characters for half a second, to be
''' remembered as a picture.
''' </summary>
Public Class wenzitu
    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "wenzi.htm"
        End Get
    End Property

    ''' <summary>
    ''' With nothing selected, SelectedItem is Nothing, which equals "" in Visual Basic, so one
    ''' character is flashed, as jiandantu falls back to its first pattern.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click, Label5.Click
        Dim n As Integer = 1
        If ComboBox1.SelectedItem = "两字" Then n = 2
        If ComboBox1.SelectedItem = "四字" Then n = 4
        Label5.Text = RandomChars(n)
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label5.Text = ""
        Timer1.Enabled = False
    End Sub
End Class
