Imports System.IO

Public Class TrainingForm
    Dim se As Integer
    Dim tu As Integer
    Dim yuan As Integer
    Dim strr As String
    Dim chang As Integer

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedItem = "文字变换" Then
            Label2.Visible = True
            Label7.Visible = False
        End If
        If ComboBox1.SelectedItem = "文字运动" Then
            Label2.Visible = False
            Label7.Visible = True
        End If
    End Sub

    Private Sub TrainingForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str As String
        str = Application.StartupPath
        Dim s As String
        s = "file:///" + str + "/html/sw2.htm"
        WebBrowser1.Navigate(s)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Visible = False
        WebBrowser1.Visible = False
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If WebBrowser1.Visible = True Then
            WebBrowser1.Visible = False
            Button1.Visible = False
        Else
            WebBrowser1.Visible = True
            Button1.Visible = True
        End If
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Me.Dispose()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If ComboBox1.SelectedItem = "" Then
            MsgBox("请选择训练步骤")
            Exit Sub
        End If
        Dim speed As Integer

        Dim strpath As String
        strpath = Application.StartupPath
        Dim fileName As String = strpath + "/image/danzi.txt"
        Dim objReader As New StreamReader(fileName, System.Text.Encoding.Default)
        Dim strTxt As String
        strTxt = objReader.ReadToEnd()
        objReader.Close()
        strr = strTxt
        chang = strr.Length()

        If ComboBox2.SelectedItem = "" Then
            speed = 800
        Else
            speed = ComboBox2.SelectedItem * 1000
        End If
        Timer1.Interval = speed
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ComboBox1.SelectedItem = "文字变换" Then
            Dim r As New Random
            Dim xx As Int32
            xx = r.Next(0, chang - 1)
            Label2.Text = strr(xx)
        End If
        If ComboBox1.SelectedItem = "文字运动" Then
            Dim r As New Random
            Dim xx, yy, zz As Int32

            xx = r.Next(21, 759)
            yy = r.Next(34, 644)
            zz = r.Next(0, chang - 1)
            Dim pt As Point
            pt.X = xx
            pt.Y = yy
            Label7.Location = pt
            Label7.Text = strr(zz)
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim strpath As String
        strpath = Application.StartupPath
        Dim fileName As String = strpath + "/image/danzi.txt"
        Dim objReader As New StreamReader(fileName, System.Text.Encoding.Default)
        Dim strTxt As String
        strTxt = objReader.ReadToEnd()
        objReader.Close()
        strr = strTxt
        chang = strr.Length()

        Timer1.Enabled = False
        Timer1.Interval = ComboBox2.SelectedItem * 1000
        Timer1.Enabled = True
    End Sub
End Class
