''' <summary>
''' Basic facts of the drive that holds the program, read each time the window opens.
''' </summary>
Public Class cardinfo

    Private Sub cardinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim drive = My.Computer.FileSystem.GetDriveInfo(My.Application.Info.DirectoryPath)
        Label1.Text = "Drive: " + drive.Name
        Label2.Text = "Volume label: " + drive.VolumeLabel
        Label3.Text = "File system: " + drive.DriveFormat
        Label4.Text = "Total size: " + Readable(drive.TotalSize)
        Label5.Text = "Free space: " + Readable(drive.TotalFreeSpace)
        Label6.Text = "Used space: " + Readable(drive.TotalSize - drive.TotalFreeSpace)
    End Sub

    '// A gigabyte or more in GB, less in MB
    Private Function Readable(ByVal bytes As Long) As String
        If bytes >= 1073741824 Then Return Format(bytes / 1073741824, "0.0") + " GB"
        Return Format(bytes / 1048576, "0.0") + " MB"
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
