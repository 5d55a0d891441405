''' <summary>
''' Lays the test's output folder, where hcmanager runs, out as an SD card: an apps folder and
''' the stand-ins copied from stubs/, with explorer.exe on PATH and all of them logging to Log.
''' </summary>
Module Card
    Public ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(hcmanager.Start).Assembly.Location)
    Public ReadOnly Apps As String = IO.Path.Combine(Folder, "apps")
    Public ReadOnly Log As String = IO.Path.Combine(Folder, "stub.log")

    Sub New()
        IO.Directory.CreateDirectory(Apps)
        Environment.SetEnvironmentVariable("STUB_LOG", Log)
        Environment.SetEnvironmentVariable("PATH", Folder + ":" + Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ReadOnly Property Menu As hcmanager.Start
        Get
            Return hcmanager.My.MyProject.Forms.Start
        End Get
    End Property

    '// Shows Start through its default instance, as the program does, and answers whether
    '// Dialog1 opened modally while Start was loading; the dialog is closed with its OK button.
    Function ShowStart() As Boolean
        Dim seen = False
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each dialog In Application.OpenForms.OfType(Of hcmanager.Dialog1)().ToList()
                                       seen = dialog.Modal
                                       dialog.OK_Button.PerformClick()
                                   Next
                               End Sub
        timer.Start()
        Menu.Show()
        timer.Dispose()
        Return seen
    End Function

    '// Raises a control's event through its protected On... method, as the mouse would.
    Sub Raise(ByVal control As Control, ByVal method As String, ByVal args As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {args})
    End Sub

    '// Runs the action and waits up to ten seconds for the line that a stand-in appends to Log.
    Function Launched(ByVal action As Action) As String
        Dim before = If(IO.File.Exists(Log), IO.File.ReadAllLines(Log).Length, 0)
        action()
        For i = 1 To 100
            If IO.File.Exists(Log) AndAlso IO.File.ReadAllLines(Log).Length > before Then Return IO.File.ReadAllLines(Log).Last()
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function
End Module

'// Each test starts from no open window and closes what it opened.
Public MustInherit Class CardTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub
End Class
