''' <summary>
''' Links to homebrew download pages; each link's Tag holds its address.
''' </summary>
Public Class Downloads

    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked
        ' Hands the address to the default browser, as the WiiBrew Wiki button does.
        Shell("explorer.exe " + sender.Tag, AppWinStyle.NormalFocus)
    End Sub
End Class
