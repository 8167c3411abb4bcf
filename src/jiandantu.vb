' Flashes a character for half a second when one of several labels is clicked. The character is
' picked at random from a text file, drawn very large, and filled with a pattern image chosen in
' ComboBox1. The five drawing handlers share strr and a, which whichever handler runs first loads
' lazily, and tulujing, which each click resets from the combo selection. Each handler builds a
' temporary PictureBox, paints the glyph straight into it, blocks for 500 ms, then disposes it.
' Other handlers close the form, or show and hide a WebBrowser that loads a local page when the
' form loads.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Text

Public Class jiandantu
    ''' <summary>
    ''' Full path of the pattern image. Each drawing click sets it from ComboBox1, and it keeps its
    ''' previous value when the selection matches none of the listed names.
    ''' </summary>
    Dim tulujing As String
    ''' <summary>
    ''' Character count of strr, used as the bound for the random pick.
    ''' </summary>
    Dim a As Integer
    ''' <summary>
    ''' Whole text of danzi.txt; each of its characters is a candidate to draw.
    ''' </summary>
    Dim strr As String

    ''' <summary>
    ''' Draws one random character from the file filled with the selected pattern, shows it for half
    ''' a second, then removes it; the other drawing handlers repeat these steps.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim exename = Application.StartupPath  '项目所在文件目录
        Dim pt As Point
        Dim fNme As String
        Dim str As String

        ' In VB a Nothing string equals "", so the first click of any drawing handler loads the
        ' file. If the file is empty, strr stays empty and the file is read again on the next
        ' click.
        If strr = "" Then
            fNme = exename & "/image/danzi.txt" '从此目录读取值
            ' Encoding.Default reads the file in the system's default code page, so the file's
            ' characters come through only if it was saved in that encoding.
            Dim sr As New StreamReader(fNme, Encoding.Default)
            str = sr.ReadToEnd()
            sr.Close()
            strr = str
            a = strr.Length
        End If

        ' SelectedItem is Nothing when nothing is chosen, and Nothing compares equal to "", so no
        ' selection falls back to the single-color image. The checks are separate Ifs, and at most
        ' one of them can match.
        If ComboBox1.SelectedItem = "" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "单色" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "两色" Then
            tulujing = exename & "/image/ditu/liangse.gif"
        End If

        If ComboBox1.SelectedItem = "三色" Then
            tulujing = exename & "/image/ditu/sanse.gif"
        End If

        If ComboBox1.SelectedItem = "四色" Then
            tulujing = exename & "/image/ditu/sise.gif"
        End If

        ' The box is 519 by 489 at (234,109) and is sent behind the other controls; it exists only
        ' for this click.
        Dim p As New PictureBox
        p.Height = 489
        p.Width = 519
        pt = New Point
        pt.X = 234
        pt.Y = 109
        p.Location = pt
        p.BackColor = Color.Transparent
        p.BorderStyle = BorderStyle.None

        Me.Controls.Add(p)
        p.SendToBack()

        Dim g As System.Drawing.Graphics
        Dim rg As New System.Random

        Dim rnr As Integer
        ' Random.Next excludes its upper bound, so the index runs from 0 to a-2; for example, a
        ' 10-character text gives indexes 0 to 8.
        rnr = rg.Next(0, a - 1)

        ' CreateGraphics draws straight onto the box with no Paint handler, so nothing redraws the
        ' character if the box is repainted.
        g = p.CreateGraphics()
        Dim gp As New GraphicsPath

        ' Style 1 is FontStyle.Bold and the em size is 400, so a single character fills much of
        ' the box, starting from its top-left corner.
        gp.AddString(strr(rnr), New FontFamily("黑体"), 1, 400, New Point(0, 0), StringFormat.GenericDefault)
        ' Clipping to the glyph outline makes DrawImage paint the image only inside the
        ' character's shape, giving a pattern-filled character.
        g.SetClip(gp)
        Dim bimg As New System.Drawing.Bitmap(tulujing)

        g.DrawImage(bimg, New Point(0, 0))
        bimg.Dispose()
        gp.Dispose()
        g.Dispose()
        ' Sleep blocks the UI thread for half a second so the character stays on screen; disposing
        ' the box right after removes it from the form.
        System.Threading.Thread.Sleep(500)
        p.Dispose()

    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as Label2_Click, drawn at the same position.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

        Dim exename = Application.StartupPath '项目所在文件目录
        Dim pt As Point
        Dim fNme As String
        Dim str As String

        If strr = "" Then
            fNme = exename & "/image/danzi.txt" '从此目录读取值
            Dim sr As New StreamReader(fNme, Encoding.Default)
            str = sr.ReadToEnd()
            sr.Close()
            strr = str
            a = strr.Length
        End If


        ' Same image choice as in Label2_Click; no selection means the single-color image.
        If ComboBox1.SelectedItem = "" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "单色" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "两色" Then
            tulujing = exename & "/image/ditu/liangse.gif"
        End If

        If ComboBox1.SelectedItem = "三色" Then
            tulujing = exename & "/image/ditu/sanse.gif"
        End If

        If ComboBox1.SelectedItem = "四色" Then
            tulujing = exename & "/image/ditu/sise.gif"
        End If


        Dim p As New PictureBox
        p.Height = 489
        p.Width = 519
        pt = New Point
        pt.X = 234
        pt.Y = 109
        p.Location = pt
        p.BackColor = Color.Transparent
        p.BorderStyle = BorderStyle.None

        Me.Controls.Add(p)
        p.SendToBack()

        Dim g As System.Drawing.Graphics
        Dim rg As New System.Random

        Dim rnr As Integer
        rnr = rg.Next(0, a - 1)

        g = p.CreateGraphics()
        Dim gp As New GraphicsPath
        gp.AddString(strr(rnr), New FontFamily("黑体"), 1, 400, New Point(0, 0), StringFormat.GenericDefault)
        g.SetClip(gp)
        Dim bimg As New System.Drawing.Bitmap(tulujing)

        g.DrawImage(bimg, New Point(0, 0))
        bimg.Dispose()
        gp.Dispose()
        g.Dispose()
        System.Threading.Thread.Sleep(500)
        p.Dispose()



    End Sub


    ''' <summary>
    ''' Same steps as Label2_Click, drawn at the same position.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

        Dim exename = Application.StartupPath '项目所在文件目录
        Dim pt As Point
        Dim fNme As String
        Dim str As String

        If strr = "" Then
            fNme = exename & "/image/danzi.txt" '从此目录读取值
            Dim sr As New StreamReader(fNme, Encoding.Default)
            str = sr.ReadToEnd()
            sr.Close()
            strr = str
            a = strr.Length
        End If

        ' Nothing compares equal to "", so no selection picks the single-color image.
        If ComboBox1.SelectedItem = "" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "单色" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "两色" Then
            tulujing = exename & "/image/ditu/liangse.gif"
        End If

        If ComboBox1.SelectedItem = "三色" Then
            tulujing = exename & "/image/ditu/sanse.gif"
        End If

        If ComboBox1.SelectedItem = "四色" Then
            tulujing = exename & "/image/ditu/sise.gif"
        End If


        Dim p As New PictureBox
        p.Height = 489
        p.Width = 519
        pt = New Point
        pt.X = 234
        pt.Y = 109
        p.Location = pt
        p.BackColor = Color.Transparent
        p.BorderStyle = BorderStyle.None

        Me.Controls.Add(p)
        p.SendToBack()

        Dim g As System.Drawing.Graphics
        Dim rg As New System.Random

        Dim rnr As Integer
        rnr = rg.Next(0, a - 1)

        g = p.CreateGraphics()
        Dim gp As New GraphicsPath

        gp.AddString(strr(rnr), New FontFamily("黑体"), 1, 400, New Point(0, 0), StringFormat.GenericDefault)
        g.SetClip(gp)
        Dim bimg As New System.Drawing.Bitmap(tulujing)

        g.DrawImage(bimg, New Point(0, 0))
        bimg.Dispose()
        gp.Dispose()
        g.Dispose()
        System.Threading.Thread.Sleep(500)
        p.Dispose()


    End Sub

    ''' <summary>
    ''' Same steps as Label2_Click, drawn at the same position.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

        Dim exename = Application.StartupPath '项目所在文件目录
        Dim pt As Point
        Dim fNme As String
        Dim str As String


        If strr = "" Then
            fNme = exename & "/image/danzi.txt" '从此目录读取值
            Dim sr As New StreamReader(fNme, Encoding.Default)
            str = sr.ReadToEnd()
            sr.Close()
            strr = str
            a = strr.Length
        End If

        ' Nothing compares equal to "", so no selection picks the single-color image.
        If ComboBox1.SelectedItem = "" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "单色" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "两色" Then
            tulujing = exename & "/image/ditu/liangse.gif"
        End If

        If ComboBox1.SelectedItem = "三色" Then
            tulujing = exename & "/image/ditu/sanse.gif"
        End If

        If ComboBox1.SelectedItem = "四色" Then
            tulujing = exename & "/image/ditu/sise.gif"
        End If


        Dim p As New PictureBox
        p.Height = 489
        p.Width = 519
        pt = New Point
        pt.X = 234
        pt.Y = 109
        p.Location = pt
        p.BackColor = Color.Transparent
        p.BorderStyle = BorderStyle.None

        Me.Controls.Add(p)
        p.SendToBack()

        Dim g As System.Drawing.Graphics
        Dim rg As New System.Random

        Dim rnr As Integer
        rnr = rg.Next(0, a - 1)

        g = p.CreateGraphics()
        Dim gp As New GraphicsPath

        gp.AddString(strr(rnr), New FontFamily("黑体"), 1, 400, New Point(0, 0), StringFormat.GenericDefault)
        g.SetClip(gp)
        Dim bimg As New System.Drawing.Bitmap(tulujing)

        g.DrawImage(bimg, New Point(0, 0))
        bimg.Dispose()
        gp.Dispose()
        g.Dispose()
        System.Threading.Thread.Sleep(500)
        p.Dispose()

    End Sub

    ''' <summary>
    ''' Same steps as Label2_Click, except that the box sits 50 pixels further left and 50 further
    ''' down.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

        Dim exename = Application.StartupPath '项目所在文件目录
        Dim pt As Point
        Dim fNme As String
        Dim str As String

        If strr = "" Then
            fNme = exename & "/image/danzi.txt" '从此目录读取值
            Dim sr As New StreamReader(fNme, Encoding.Default)
            str = sr.ReadToEnd()
            sr.Close()
            strr = str
            a = strr.Length
        End If

        ' Nothing compares equal to "", so no selection picks the single-color image.
        If ComboBox1.SelectedItem = "" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "单色" Then
            tulujing = exename & "/image/ditu/danse.gif"
        End If

        If ComboBox1.SelectedItem = "两色" Then
            tulujing = exename & "/image/ditu/liangse.gif"
        End If

        If ComboBox1.SelectedItem = "三色" Then
            tulujing = exename & "/image/ditu/sanse.gif"
        End If

        If ComboBox1.SelectedItem = "四色" Then
            tulujing = exename & "/image/ditu/sise.gif"
        End If


        Dim p As New PictureBox
        p.Height = 489
        p.Width = 519
        pt = New Point
        ' Position (184,159), unlike (234,109) in the other drawing handlers.
        pt.X = 184
        pt.Y = 159
        p.Location = pt
        p.BackColor = Color.Transparent
        p.BorderStyle = BorderStyle.None

        Me.Controls.Add(p)
        p.SendToBack()

        Dim g As System.Drawing.Graphics
        Dim rg As New System.Random

        Dim rnr As Integer
        rnr = rg.Next(0, a - 1)

        g = p.CreateGraphics()
        Dim gp As New GraphicsPath
        gp.AddString(strr(rnr), New FontFamily("黑体"), 1, 400, New Point(0, 0), StringFormat.GenericDefault)
        g.SetClip(gp)
        Dim bimg As New System.Drawing.Bitmap(tulujing)

        g.DrawImage(bimg, New Point(0, 0))
        bimg.Dispose()
        gp.Dispose()
        g.Dispose()
        System.Threading.Thread.Sleep(500)
        p.Dispose()


    End Sub

    ''' <summary>
    ''' Hides the browser and this button together; Label3 can show them again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        WebBrowser1.Visible = False
        Button1.Visible = False

    End Sub

    ''' <summary>
    ''' Toggles the browser and Button1 together, so the button that hides the browser is visible
    ''' only while the browser is.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

        If WebBrowser1.Visible = False Then
            WebBrowser1.Visible = True
            Button1.Visible = True

        Else
            WebBrowser1.Visible = False
            Button1.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Loads the page into the browser once, when the form first loads; later clicks on Label3 only
    ''' change its visibility.
    ''' </summary>
    Private Sub jiandantu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim exename = Application.StartupPath
        Dim m_strURl As String = "file:///" & exename & "/html" & "/jiandan.htm"
        WebBrowser1.Navigate(m_strURl) '在IE中打开本地文件
    End Sub
End Class
