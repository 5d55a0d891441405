''' <summary>
''' Each case shows the menu, clicks one launching button and compares the command that the started
''' program appends to Log with the expected line, where {0} becomes Folder, the directory the
''' program runs from.
''' </summary>
Public Class LaunchTests
    Inherits CardTest

    <Theory>
    <InlineData("Button3", "explorer.exe {0}")>
    <InlineData("Button5", "explorer.exe http://www.wiibrew.org/")>
    <InlineData("Button9", "appmgr.exe")>
    <InlineData("Button6", "7zFM.exe")>
    <InlineData("Button8", "notepad2.exe")>
    Public Sub ButtonStartsItsProgram(ByVal button As String, ByVal line As String)
        ShowStart()
        Dim control = CType(Menu.Controls.Find(button, True)(0), Button)
        Assert.Equal(String.Format(line, Folder), Launched(AddressOf control.PerformClick))
    End Sub

    <Fact>
    Public Sub ToolsStartAfterTheFilesButton()
        ShowStart()
        ' The Files button runs first and its own line is not checked; only the later launches are
        ' asserted.
        Launched(AddressOf Menu.Button3.PerformClick)
        Assert.Equal("7zFM.exe", Launched(AddressOf Menu.Button6.PerformClick))
        Assert.Equal("notepad2.exe", Launched(AddressOf Menu.Button8.PerformClick))
    End Sub
End Class
