''' <summary>
''' Exercises INST_MENU.Form3 by clicking its buttons while the working directory points at a chosen
''' folder, then checking the effects. Button01 must lead to setup.log being written when run in
''' StubsDir, and to nothing in an empty folder. Button11 must leave the form visible, and Button21
''' or closing the form must dispose every form.
''' </summary>
Public Class Form3Tests
    Private Shared Function ClickIn(folder As String, buttonName As String) As INST_MENU.Form3
        Dim form As New INST_MENU.Form3()
        form.Show()
        Dim before = Environment.CurrentDirectory
        ' Relative paths used by the clicked button resolve against folder; the Finally restores
        ' the old directory even if the click throws.
        Environment.CurrentDirectory = folder
        ' Closes the error box that a failed Process.Start shows, so that the click returns.
        Using dismiss As New Timer With {.Interval = 200, .Enabled = True}
            ' The tick still fires while a modal box runs its own message loop, so any window
            ' other than form gets closed.
            AddHandler dismiss.Tick, Sub()
                                         ' ToList snapshots OpenForms first, because closing a
                                         ' form changes that collection during the loop.
                                         For Each shown In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot form).ToList()
                                             shown.Close()
                                         Next
                                     End Sub
            Try
                CType(form.Controls(buttonName), Button).PerformClick()
            Finally
                Environment.CurrentDirectory = before
            End Try
        End Using
        Return form
    End Function

    <Fact>
    Public Sub DriverButtonStartsSetup()
        Dim log = Path.Combine(StartTests.StubsDir, "setup.log")
        File.Delete(log)
        ClickIn(StartTests.StubsDir, "Button01").Dispose()
        Dim deadline = Date.Now.AddSeconds(10)
        ' The setup program runs as a separate process, so the log appears later; this polls every
        ' 100 ms for up to 10 seconds.
        Do Until (File.Exists(log) AndAlso File.ReadAllText(log) <> "") OrElse Date.Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.Contains("RZ-EC4 driver setup ran", File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub DriverButtonWithoutDiscFolderStartsNoSetup()
        ' A Guid-named folder is new and empty, so no setup program can be found there.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Try
            ClickIn(folder, "Button01").Dispose()
            ' Gives any wrongly started process a second to write its log before absence is
            ' asserted.
            Threading.Thread.Sleep(1000)
            Assert.False(File.Exists(Path.Combine(folder, "setup.log")))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ManualButtonKeepsFormOpen()
        Using form = ClickIn(StartTests.StubsDir, "Button11")
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAndClosingEndEveryForm()
        Assert.True(ClickIn(StartTests.StubsDir, "Button21").IsDisposed)
        Dim form As New INST_MENU.Form3()
        Dim other As New Form()
        form.Show()
        other.Show()
        ' Closing Form3 is expected to dispose the unrelated other form as well.
        form.Close()
        Assert.True(form.IsDisposed)
        Assert.True(other.IsDisposed)
    End Sub
End Class
