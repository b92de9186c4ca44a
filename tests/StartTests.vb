Imports System.Diagnostics
Imports System.Linq

Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensMaximisedWithItsTabs()
        ' With emailreg set, no register form appears to block startup.
        Microsoft.Win32.Registry.SetValue(UserKey, "emailreg", "tester@example.com")
        Using main = NewMain()
            ' Without a window manager (Xvfb) the X server reports any shown window as Normal.
            Assert.Equal(FormWindowState.Maximized, main.WindowState)
            main.Show()
            Assert.Equal("TubeStream.TV", main.Text)
            Dim tabs = main.ucContent.tbsContent.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text)
            Assert.Equal({"Home", "TV and Videostream", "Radio", "Shop", "Blog", "Web", "Help"}, tabs)
        End Using
    End Sub

    <Fact>
    Public Sub SecondStartHandsOverAndEnds()
        Microsoft.Win32.Registry.SetValue(UserKey, "emailreg", "tester@example.com")
        ' The path is quoted so that spaces in the base directory survive the command line passed
        ' to mono.
        Dim exe As String = """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "belraliaui.exe") & """"
        Using first As Process = Process.Start("mono", exe)
            Try
                ' The wait gives the first instance time to be running before the second starts.
                Threading.Thread.Sleep(5000)
                Using second As Process = Process.Start("mono", exe)
                    ' The second instance must hand over to the first and exit with code 0 within
                    ' 15 seconds, while the first keeps running.
                    Assert.True(second.WaitForExit(15000), "the second start did not end")
                    Assert.Equal(0, second.ExitCode)
                End Using
                Assert.False(first.HasExited)
            Finally
                ' Killing the first instance keeps it from outliving the test.
                If Not first.HasExited Then first.Kill()
            End Try
        End Using
    End Sub
End Class
