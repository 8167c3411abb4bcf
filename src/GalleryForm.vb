''' <summary>
''' Shows a local HTML page in a web browser control at startup, then flashes one image at a time
''' from ImageList1 in PictureBox1. Nine label click handlers (Label2, Label5 to Label8 and
''' QuadrantLabel1 to QuadrantLabel4) all run the same steps. They set which quadrant labels are
''' visible from the combo box choice, advance the shared index count, and restart Timer1. After
''' each click, the timer's first tick shows the image at that index and its second tick clears the
''' picture and stops the timer, with ci telling the two ticks apart. Button1, Label3 and Label4
''' hide or toggle the browser, or dispose the form.
''' </summary>
Public Class GalleryForm
    ''' <summary>
    ''' Index of the figure the next flash shows. It starts at 0, so the first click shows index 1.
    ''' Clicks give 1, 2, … 22, then 0, and the cycle repeats.
    ''' </summary>
    Dim count As Integer = 0
    ''' <summary>
    ''' True means the next tick shows the figure. False means it clears the figure. It is back to
    ''' True whenever a flash ends and on each click, so each click starts with the figure appearing.
    ''' </summary>
    Dim ci As Boolean = True
    Private Sub GalleryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim h As String
        ' StartupPath is the folder of the running executable, so the page must ship in an html
        ' subfolder beside it.
        h = System.Windows.Forms.Application.StartupPath

        Dim strurl As String
        strurl = "file:///" & h & "/html/mtl.htm"
        WebBrowser1.Navigate(strurl)
        ' The button is raised above the browser control, so it stays clickable while the page
        ' covers the form. Button1_Click uses it to dismiss the page.
        Button1.BringToFront()

    End Sub

    ''' <summary>
    ''' Each of the nine label handlers repeats this body. A change to the visibility rules or the
    ''' index cycle must be made in all nine, or clicks on different labels will start to behave
    ''' differently.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' An empty selection gets the same layout as the quarter item: only QuadrantLabel1 is
        ' hidden.
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        ' These checks are separate Ifs, not an ElseIf chain, but the selection can equal at most
        ' one string, so at most one block runs. An item matching none of the five strings leaves
        ' every quadrant label as it was.
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        ' Each larger share hides one more label, always in the order 1, 2, 3, 4. The half item
        ' hides two labels, the three-quarter item three, and the last item all four.
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ' A Windows Forms timer ticks on the UI thread, so no tick can run before this handler
        ' returns. The first tick therefore sees the count updated below. A click while a figure
        ' still shows starts the timer again, so that its first tick shows the new figure.
        ci = True
        ' Setting Enabled to False and back to True restarts the interval. The figure therefore
        ' appears one full interval after the latest click, not partway through an earlier wait.
        Timer1.Enabled = False
        Timer1.Enabled = True
        ' Together with the next check, this keeps count within 0..22. From 22 the increment gives
        ' 23, which the next check turns into 0.
        If count < 23 Then
            ' The increment happens after the timer is enabled, but no tick can run until the
            ' handler returns. From the initial 0, the first click gives 1, so image 0 is first
            ' shown only after the 23rd click wraps the index.
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click: set quadrant visibility from the combo box, restart the flash
    ''' timer and advance the shared index.
    ''' </summary>
    Private Sub QuadrantLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuadrantLabel2.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click. Every label handler shares one count, so clicks on any mix of
    ''' labels walk through the images in a single sequence.
    ''' </summary>
    Private Sub QuadrantLabel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuadrantLabel4.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click: set quadrant visibility from the combo box, restart the flash
    ''' timer and advance the shared index.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click: set quadrant visibility from the combo box, restart the flash
    ''' timer and advance the shared index.
    ''' </summary>
    Private Sub QuadrantLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuadrantLabel3.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click. Clicking this label can hide it, because every combo choice sets
    ''' QuadrantLabel1 invisible.
    ''' </summary>
    Private Sub QuadrantLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuadrantLabel1.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Disposing the form closes it and releases its controls. The same instance cannot be shown
    ''' again, so a new GalleryForm must be created to reopen it.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click: set quadrant visibility from the combo box, restart the flash
    ''' timer and advance the shared index.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Each click yields exactly two ticks. Suppose count is 4 after a click: the first tick shows
    ''' image 4 and sets ci to False, and the second clears the picture, sets ci back to True and
    ''' disables the timer. A click between those ticks sets ci to True again, so the following tick
    ''' shows the new image instead of clearing.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ci = True Then
            ' count must be a valid index into ImageList1. The click handlers keep it between 0
            ' and 22.
            PictureBox1.Image = ImageList1.Images.Item(count)
            ci = False
        Else
            ' Setting ci back to True here, as well as in the click handlers, means the timer
            ' always stops ready to show on its next start.
            PictureBox1.Image = Nothing
            ci = True
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hides the page and this button together, revealing the controls beneath. Label3 can bring
    ''' both back.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Visible = False
        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles the browser and Button1 as a pair, so the button is visible exactly when the page
    ''' is. Button1 then stays able to dismiss the page.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If WebBrowser1.Visible = True Then
            WebBrowser1.Visible = False
            Button1.Visible = False
        Else
            WebBrowser1.Visible = True
            Button1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click: set quadrant visibility from the combo box, restart the flash
    ''' timer and advance the shared index.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Label5_Click: set quadrant visibility from the combo box, restart the flash
    ''' timer and advance the shared index.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If ComboBox1.SelectedItem = "" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = True
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "二分之一图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = True
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "四分之三图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = True
        End If
        If ComboBox1.SelectedItem = "全部图像" Then
            QuadrantLabel1.Visible = False
            QuadrantLabel2.Visible = False
            QuadrantLabel3.Visible = False
            QuadrantLabel4.Visible = False
        End If

        ci = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        If count < 23 Then
            count = count + 1
        End If
        If count >= 23 Then
            count = 0
        End If
    End Sub
End Class
