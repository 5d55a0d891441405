''' <summary>
''' Checks the windows the menu opens: Dialog1 only when the apps folder is missing, card info for
''' the program's drive, credits with name and version, and the pages behind the download links.
''' </summary>
Public Class WindowTests
    Inherits CardTest

    <Theory>
    <InlineData(False, True)>
    <InlineData(True, False)>
    Public Sub Dialog1OpensOnlyWithoutApps(ByVal appsThere As Boolean, ByVal dialog As Boolean)
        ' Finally recreates the folder whether or not an assertion fails, so later tests find it.
        If Not appsThere Then IO.Directory.Delete(Apps)
        Try
            Assert.Equal(dialog, ShowStart())
            ' The menu must end up visible in both cases.
            Assert.True(Menu.Visible)
        Finally
            IO.Directory.CreateDirectory(Apps)
        End Try
    End Sub

    <Fact>
    Public Sub CardInfoShowsTheProgramsDrive()
        ShowStart()
        Menu.Button1.PerformClick()
        Dim drive = FileIO.FileSystem.GetDriveInfo(Folder)
        Dim info = hcmanager.My.MyProject.Forms.cardinfo
        Assert.Equal("File system: " + drive.DriveFormat, info.Label3.Text)
        ' These expect GB text, so they hold only when the drive's total and free space are each
        ' at least 1073741824 bytes; below that Readable writes MB.
        Assert.Equal("Total size: " + Format(drive.TotalSize / 1073741824, "0.0") + " GB", info.Label4.Text)
        Assert.Equal("Free space: " + Format(drive.TotalFreeSpace / 1073741824, "0.0") + " GB", info.Label5.Text)
    End Sub

    <Fact>
    Public Sub InfoShowsNameAndVersion()
        ShowStart()
        Menu.Button2.PerformClick()
        Dim version = GetType(hcmanager.Start).Assembly.GetName().Version.ToString
        Assert.Equal("Homebrew Card Manager " + version, hcmanager.My.MyProject.Forms.credits.Label1.Text)
    End Sub

    <Theory>
    <InlineData("LinkLabel1", "explorer.exe http://www.wiibrew.org/wiki/List_of_homebrew_applications")>
    <InlineData("LinkLabel2", "explorer.exe http://www.wiibrew.org/wiki/List_of_homebrew_games")>
    Public Sub DownloadLinkOpensItsPage(ByVal link As String, ByVal line As String)
        ShowStart()
        Menu.Button7.PerformClick()
        Dim label = CType(hcmanager.My.MyProject.Forms.Downloads.Controls.Find(link, True)(0), LinkLabel)
        ' The label's first link is passed, as a click on its text would; the handler takes the
        ' address from the label's Tag.
        Assert.Equal(line, Launched(Sub() Raise(label, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(label.Links(0)))))
    End Sub
End Class
