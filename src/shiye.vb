''' <summary>
''' 视野扩大练习: each tick shows one random character in the centre and one at each side, as far
''' from it as the chosen level sets, so the eye held on the centre takes in a wider span.
''' </summary>
Public Class shiye
    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "shiye.htm"
        End Get
    End Property

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If ComboBox1.SelectedItem = "" Then
            MsgBox("请选择练习级别")
            Exit Sub
        End If
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' 一级, 二级 and 三级 set the side characters 100, 200 and 300 pixels from the centre one.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim juli As Integer = (ComboBox1.SelectedIndex + 1) * 100
        Label5.Left = Label2.Left - juli
        Label6.Left = Label2.Left + juli
        Label2.Text = RandomChars(1)
        Label5.Text = RandomChars(1)
        Label6.Text = RandomChars(1)
    End Sub
End Class
