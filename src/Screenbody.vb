' A maximized form that saves a screenshot: Button1 hides both buttons, asks for a file name,
' copies the screen into a bitmap the size of the form, saves it as JPEG and closes. Cancelling
' the dialog shows the buttons again, and Button2 disposes the form.
Imports System.Drawing.Image
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Public Class Screenbody

    Private Sub Screenbody_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both buttons are hidden first so they do not appear in the captured image.
        Button1.Visible = False
        Button2.Visible = False
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Bitmap1 As Image = New Bitmap(Me.Width, Me.Height)
            Dim Graphics1 As Graphics = Graphics.FromImage(Bitmap1)
            ' The copy starts at screen point (0,0) and uses the size of the first entry in
            ' Screen.AllScreens.
            Graphics1.CopyFromScreen(0, 0, 0, 0, Screen.AllScreens(0).Bounds.Size)
            Graphics1.Dispose()
            Bitmap1.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Jpeg)
            Bitmap1.Dispose()
            Me.Close()
        Else
            ' On cancel nothing is captured, so the buttons are shown again.
            Button1.Visible = True
            Button2.Visible = True
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub
End Class
