''' <summary>
''' 记忆训练: a row of random characters shows for as many seconds as it has characters; what was
''' remembered is typed into TextBox1 and checked position by position.
''' </summary>
Public Class MemoryForm
    Dim jiyi As String = ""

    Protected Overrides ReadOnly Property Page() As String
        Get
            Return "jiyi.htm"
        End Get
    End Property

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If ComboBox1.SelectedItem = "" Then
            MsgBox("请选择记忆字数")
            Exit Sub
        End If
        jiyi = RandomChars(ComboBox1.SelectedItem)
        Label2.Text = jiyi
        TextBox1.Text = ""
        Timer1.Interval = ComboBox1.SelectedItem * 1000
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = ""
        Timer1.Enabled = False
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim dui As Integer = 0
        For i As Integer = 0 To jiyi.Length - 1
            If i < TextBox1.Text.Length AndAlso TextBox1.Text(i) = jiyi(i) Then dui = dui + 1
        Next
        MsgBox("记对了 " & dui & " 个字，共 " & jiyi.Length & " 个字")
    End Sub
End Class
