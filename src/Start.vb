''' <summary>
''' Acts as a launcher menu: click handlers open other forms or start programs and the WiiBrew site
''' through Shell, and mouse-enter and mouse-leave handlers write hints to Label2 that fall back to
''' "Status: Idle". Start_Load records the program's folder in mypath and builds appspath from it,
''' then shows Dialog1 modally when no apps folder sits beside the program. appspath is shared
''' state: Button8 and Button9 read it as left by Start_Load, while Button6 rebuilds it before use,
''' so these launchers depend on the form having loaded first.
''' </summary>
Public Class Start

    '//Declare Variables
    Dim cardpath
    ''' <summary>
    ''' The program's own folder, set once in Start_Load and read again by Button6_Click_1 to
    ''' rebuild appspath.
    ''' </summary>
    Dim mypath
    ''' <summary>
    ''' Base folder for the bundled tools, ending in a backslash.
    ''' </summary>
    Dim appspath

    '// About Buttons
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cardinfo.Show()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = "Status: Manage your Wii Game Backups"
    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = "Status: Idle"
    End Sub

    ''' <summary>
    ''' Show opens cardinfo without blocking, so this menu stays usable while it is open.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        cardinfo.Show()
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Label2.Text = "Status: See basic info about your SD Card"
    End Sub

    Private Sub FlowLayoutPanel1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel1.MouseHover
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Refreshed on each click, so Explorer always opens the folder the program is running
        ' from.
        cardpath = My.Application.Info.DirectoryPath
        Shell("explorer.exe " + cardpath, AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Ends the whole application, closing every open form, not just this menu.
        Application.Exit()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Label2.Text = "Status: Quit the Homebrew Card Manager"
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Label2.Text = "Status: Browse the SD Card's files"
    End Sub


    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For a program in E:\Manager this gives mypath E:\Manager and appspath
        ' E:\Manager\managerfiles\applications\.
        mypath = My.Application.Info.DirectoryPath
        appspath = mypath + "\managerfiles\applications\"
        ' Checks a different folder than appspath: the apps folder directly beside the program, as
        ' in E:\Manager\apps\.
        If Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath + "\apps\") Then
            ' ShowDialog blocks, so the rest of loading and the menu wait until Dialog1 is closed.
            Dialog1.ShowDialog()
        End If
    End Sub

    Private Sub FlowLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles FlowLayoutPanel1.Paint

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opened without blocking, like the other info forms.
        credits.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Label2.Text = "Status: Who is behind this app?"
    End Sub

    Private Sub Button2_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = "Status: Visit the WiiBrew Wiki"
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Passing a URL to explorer.exe hands it to the default browser.
        Shell("explorer.exe http://www.wiibrew.org/", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button5_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Label2.Text = "Status: Visit the WiiBrew Wiki"
    End Sub

    Private Sub Button5_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Rebuilds appspath from the program's folder (mypath) before launching.
        appspath = mypath + "\managerfiles\applications\"
        ' With the E:\Manager example this runs
        ' E:\Manager\managerfiles\applications\\7-ZipPortable\App\7-Zip\7zFM.exe, because appspath
        ' already ends in a backslash and the suffix starts with one.
        Shell(appspath + "\7-ZipPortable\App\7-Zip\7zFM.exe", AppWinStyle.NormalFocus)

    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Label2.Text = "Status: Browse archives with 7-zip"
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Opened without blocking, so the menu stays usable alongside Downloads.
        Downloads.Show()
    End Sub

    ''' <summary>
    ''' Shell starts Notepad2 and returns without waiting for it, so the menu stays responsive while
    ''' the editor runs.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Uses appspath as last assigned in Start_Load or Button6_Click_1, because it is not
        ' recomputed here.
        Shell(appspath + "\Notepad2\notepad2.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Label2.Text = "Status: Edit almost any file you find"
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Label2.Text = "Status: Get some awesome downloads"
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Modal, so the menu waits until Dialog2 is closed.
        Dialog2.ShowDialog()
    End Sub
    ''' <summary>
    ''' InitializeComponent must run before anything else, because it creates the buttons and Label2
    ''' that every handler here uses.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the AppMgr form, which is separate from the appmgr.exe program that
        ' Button9_Click_1 starts.
        AppMgr.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the Notes form without blocking.
        Notes.Show()
    End Sub

    ''' <summary>
    ''' Unlike the other tools, appmgr.exe sits directly in the applications folder rather than in
    ''' its own subfolder.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Uses appspath as last assigned in Start_Load or Button6_Click_1, because it is not
        ' recomputed here.
        Shell(appspath + "\appmgr.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        ' Each hover hint is paired with a leave handler that puts back the idle text, so Label2
        ' only describes the button under the pointer.
        Label2.Text = "Status: Manage the apps on your drive"
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Label2.Text = "Status: Idle"
    End Sub
End Class
