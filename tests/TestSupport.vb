Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a user's click, waiting on the forms' own timers, the maker's site stand-in
''' and the modal boxes the code opens.
''' </summary>
Friend Module TestSupport
    ''' <summary>
    ''' A click on a label or button, as the user makes it.
    ''' </summary>
    Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Lets the WinForms timers run until the condition holds or five seconds pass.
    ''' </summary>
    Function Pump(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Now.AddSeconds(5)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' The training screen a button of the main window embeds.
    ''' </summary>
    Function OpenScreen(ByVal main As MainForm, ByVal button As Control) As Form
        Click(button)
        Return CType(main.Controls("aaa"), Form)
    End Function

    ReadOnly Property DataFile(ByVal name As String) As String
        Get
            Return File.ReadAllText(Application.StartupPath & "/image/" & name)
        End Get
    End Property

    ''' <summary>
    ''' Replaces a form's placeholder figures with plain ones whose red value is 10 times their index.
    ''' </summary>
    Sub NumberFigures(ByVal list As ImageList, ByVal count As Integer)
        list.Images.Clear()
        list.ColorDepth = ColorDepth.Depth24Bit
        For i As Integer = 0 To count - 1
            Dim b As New Bitmap(list.ImageSize.Width, list.ImageSize.Height)
            Graphics.FromImage(b).Clear(Color.FromArgb(i * 10, 0, 0))
            list.Images.Add(b)
        Next
    End Sub

    Function FigureShown(ByVal box As PictureBox) As Integer
        Return CType(box.Image, Bitmap).GetPixel(5, 5).R \ 10
    End Function

    Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>
    ''' Starts the stand-in for the maker's site serving the version text, and sends the program's
    ''' requests to it as the README's http_proxy does.
    ''' </summary>
    Sub StartSite(ByVal version As String)
        Dim port As Integer = FreePort()
        Dim t As New Thread(Sub() SiteStub.SiteStub.Main(New String() {port.ToString(), version}))
        t.IsBackground = True
        t.Start()
        Pump(Function() NetworkInformation.IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpListeners().Any(Function(ep) ep.Port = port))
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
    End Sub

    ''' <summary>
    ''' No site answers: requests go to a port nobody listens on.
    ''' </summary>
    Sub NoSite()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & FreePort())
    End Sub
End Module

''' <summary>
''' Closes each message box the code opens, keeping its text, so that no test waits on one; other
''' modal windows are handed to OtherForm.
''' </summary>
Friend Class MessageCatcher
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Public OtherForm As Action(Of Form)
    Private WithEvents Timer1 As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            ElseIf f.Modal AndAlso OtherForm IsNot Nothing Then
                OtherForm(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer1.Dispose()
    End Sub
End Class
