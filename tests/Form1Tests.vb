Imports System.Collections.Generic
Imports System.Windows.Forms
Imports Xunit

' One test a job, through Form1 as the program opens it: controls are found by name and clicked.
' Needs a display (xvfb-run) and MONO_BROWSER_ENGINE=webkit with mono-webkit on MONO_PATH.
Public Class Form1Tests
    Implements IDisposable

    Private Const HomeAddress As String = "http://www.game-portal.example/home"
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own form, shown here and
    ''' disposed in Dispose, and no navigation history carries over between tests.
    ''' </summary>
    Private ReadOnly form As New FirePengWebBrowser.Form1()
    ''' <summary>
    ''' Every URL the browser reports as navigated, in order. Tests compare the whole list, so one
    ''' extra or missing navigation fails them.
    ''' </summary>
    Private ReadOnly shown As New List(Of String)

    Public Sub New()
        ' The handler is attached before Show so that the navigation triggered when the form opens
        ' is recorded too; StartShowsTheAddressBoxPage relies on that entry.
        AddHandler Browser.Navigated, Sub(sender, e) shown.Add(e.Url.ToString())
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        ' Searches nested containers as well. An unknown name gives an empty array, so indexing it
        ' throws IndexOutOfRangeException instead of returning Nothing.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private ReadOnly Property Browser As WebBrowser
        Get
            Return CType(Find("WebBrowser1"), WebBrowser)
        End Get
    End Property

    Private Sub Click(name As String)
        CType(Find(name), Button).PerformClick()
    End Sub

    Private Sub Go(address As String)
        ' Fills the address box and then clicks Button1, the same path a user takes.
        Find("TextBox1").Text = address
        Click("Button1")
    End Sub

    <Fact>
    Public Sub StartShowsTheAddressBoxPage()
        Assert.Equal(HomeAddress, Find("TextBox1").Text)
        Assert.Equal({HomeAddress}, shown)
    End Sub

    <Fact>
    Public Sub GoShowsTheTypedAddress()
        Go("http://127.0.0.1/one")
        Assert.Equal("http://127.0.0.1/one", Browser.Url.ToString())
    End Sub

    <Fact>
    Public Sub BackReturnsToThePageBefore()
        Go("http://127.0.0.1/one")
        Go("http://127.0.0.1/two")
        Click("Button2")
        Assert.Equal("http://127.0.0.1/one", Browser.Url.ToString())
    End Sub

    <Fact>
    Public Sub ForwardAfterBackReturnsToTheLaterPage()
        Go("http://127.0.0.1/one")
        Go("http://127.0.0.1/two")
        Click("Button2")
        Click("Button3")
        Assert.Equal("http://127.0.0.1/two", Browser.Url.ToString())
    End Sub

    <Fact>
    Public Sub RefreshShowsTheSamePageAgain()
        Go("http://127.0.0.1/one")
        ' Clearing after the first navigation leaves only what the refresh produces, so the
        ' assertion expects exactly one entry.
        shown.Clear()
        Click("Button4")
        Assert.Equal({"http://127.0.0.1/one"}, shown)
    End Sub

    <Fact>
    Public Sub HomeGoesToTheHomeAddress()
        Go("http://127.0.0.1/one")
        Click("Button5")
        Assert.Equal(HomeAddress, Browser.Url.ToString())
    End Sub

    <Fact>
    Public Sub ProgressBarClickGoesToTheTypedAddress()
        Find("TextBox1").Text = "http://127.0.0.1/bar"
        ' OnClick is protected on Control and ProgressBar has no PerformClick, so reflection
        ' raises its Click event the way a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Find("ProgressBar1"), {EventArgs.Empty})
        Assert.Equal("http://127.0.0.1/bar", Browser.Url.ToString())
    End Sub

    <Fact>
    Public Sub TimesNyomdaPrintsThePage()
        Dim menu = CType(Find("MenuStrip1"), MenuStrip)
        Dim hq = CType(menu.Items("HQToolStripMenuItem"), ToolStripMenuItem)
        Dim item = hq.DropDownItems("TimesNyomdaToolStripMenuItem")
        ' Mono's WebBrowser.Print is not implemented: reaching it throws.
        Dim thrown = Assert.Throws(Of NotImplementedException)(Sub() item.PerformClick())
        Assert.Equal("Print", thrown.TargetSite.Name)
        Assert.Equal(GetType(WebBrowser), thrown.TargetSite.DeclaringType)
    End Sub
End Class
