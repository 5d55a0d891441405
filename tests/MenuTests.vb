''' <summary>
''' Checks the menu's title and idle status line, the hint each button puts in the status label
''' while the pointer is over it, and that Quit ends the program's own message loop with every
''' window it opened disposed.
''' </summary>
Public Class MenuTests
    Inherits CardTest

    <Fact>
    Public Sub MenuOpensIdle()
        ShowStart()
        Assert.Equal("Homebrew Card Manager", Menu.Text)
        Assert.Equal("Status: Idle", Menu.Label2.Text)
    End Sub

    <Theory>
    <InlineData("Button9", "Status: Manage the apps on your drive")>
    <InlineData("Button3", "Status: Browse the SD Card's files")>
    <InlineData("Button6", "Status: Browse archives with 7-zip")>
    <InlineData("Button8", "Status: Edit almost any file you find")>
    <InlineData("Button5", "Status: Visit the WiiBrew Wiki")>
    <InlineData("Button1", "Status: See basic info about your SD Card")>
    <InlineData("Button7", "Status: Get some awesome downloads")>
    <InlineData("Button2", "Status: Who is behind this app?")>
    <InlineData("Button4", "Status: Quit the Homebrew Card Manager")>
    Public Sub HoverShowsItsHint(ByVal button As String, ByVal hint As String)
        ShowStart()
        Dim control = Menu.Controls.Find(button, True)(0)
        ' Raise calls the protected OnMouseEnter, so the button's MouseEnter handlers run as they
        ' would under a real pointer.
        Raise(control, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(hint, Menu.Label2.Text)
        ' Leaving must put the idle text back rather than keep the hint.
        Raise(control, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal("Status: Idle", Menu.Label2.Text)
    End Sub

    <Fact>
    Public Sub QuitClosesEveryWindow()
        ' The program's own run on a thread of its own, whose message loop Quit ends.
        Dim start As hcmanager.Start = Nothing, info As Form = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               start = Menu
                                               ' Shown fires once the loop is running, so both
                                               ' clicks happen inside it: credits opens first, then
                                               ' Quit.
                                               AddHandler start.Shown, Sub()
                                                                           start.Button2.PerformClick()
                                                                           ' Read after Button2 so info holds the window that
                                                                           ' click opened.
                                                                           info = hcmanager.My.MyProject.Forms.credits
                                                                           start.Button4.PerformClick()
                                                                       End Sub
                                               hcmanager.My.MyProject.Application.Run({})
                                           End Sub)
        thread.IsBackground = True
        thread.Start()
        ' Join returns False if the loop still runs after ten seconds, failing the test instead of
        ' hanging, and IsBackground keeps a stuck thread from holding the process open.
        Assert.True(thread.Join(10000))
        ' start and info are read only after Join, once the thread has set them.
        Assert.True(start.IsDisposed)
        Assert.True(info.IsDisposed)
    End Sub
End Class
