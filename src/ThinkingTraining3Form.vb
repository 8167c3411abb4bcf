''' <summary>
''' 思维训练(三): each tick shows a group of two, three or four random characters, to be taken in
''' at one glance.
''' </summary>
Public Class ThinkingTraining3Form
    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "sw3.htm"
        End Get
    End Property

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If ComboBox1.SelectedItem = "" Then
            MsgBox("请选择每组字数")
            Exit Sub
        End If
        Timer1.Interval = Interval(ComboBox2.SelectedItem, 800)
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' 两字, 三字 and 四字 are the items 0, 1 and 2 of ComboBox1.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = RandomChars(ComboBox1.SelectedIndex + 2)
    End Sub
End Class
