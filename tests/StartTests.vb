' Starts the built program under mono as a separate process and checks that it keeps running and
' opens its main window. Every 500 ms it lists the X windows with xwininfo, for up to 60 seconds,
' and looks for a window titled お薬事典. It then waits one more second and checks that the process
' has not exited. If it has, the failure message carries the program's standard output. The
' Finally block kills the process whenever it is still running.
Imports System.Diagnostics
Imports System.IO
Imports System.Threading

Public Class StartTests

    <Fact>
    Public Sub TheProgramStaysUpAndShowsItsMainWindow()
        Dim program As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "2022.exe")
        Using app = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Try
                Dim shown As Boolean = False
                Dim deadline = DateTime.Now.AddSeconds(60)
                Do Until shown OrElse app.HasExited OrElse DateTime.Now > deadline
                    Thread.Sleep(500)
                    Using windows = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        ' The title is matched with its surrounding quotes, as xwininfo prints
                        ' window names in quotes.
                        shown = windows.StandardOutput.ReadToEnd().Contains("""お薬事典""")
                    End Using
                Loop
                ' The extra second lets a start-up crash that happens just after the window
                ' appears show up as an exit.
                Thread.Sleep(1000)
                Assert.False(app.HasExited, If(app.HasExited, app.StandardOutput.ReadToEnd(), ""))
                Assert.True(shown)
            Finally
                If Not app.HasExited Then app.Kill()
            End Try
        End Using
    End Sub

End Class
