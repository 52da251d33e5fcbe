' The program as a user starts it: mono runs WindowsApplication1.exe, My.Application shows frmOC,
' and a click on the close box (xdotool, on the test display) saves the favourites and ends it.
Public Class ProgramTests

    Private Shared Function Run(ByVal Tool As String, ByVal Arguments As String) As String
        Using P As Process = Process.Start(New ProcessStartInfo(Tool, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim Output As String = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Output
        End Using
    End Function

    <Fact>
    Public Sub StartShowsTheWindowAndTheCloseBoxSavesTheFavouritesAndEnds()
        Dim Exe As String = New Uri(GetType(WindowsApplication1.frmOC).Assembly.CodeBase).LocalPath
        Dim File As String = IO.Path.Combine(IO.Path.GetDirectoryName(Exe), "MyRadioStations.txt")
        Dim Kept() As Byte = IO.File.ReadAllBytes(File)
        IO.File.WriteAllLines(File, {"  One   id=111  ", "Two   id=222"})
        Using Program As Process = Process.Start("mono", """" & Exe & """")
            Try
                ' The window may still be placed after it shows, so the click is tried again.
                For Attempt = 1 To 10
                    If Program.WaitForExit(2000) Then Exit For
                    Dim Window = Run("timeout", "30 xdotool search --sync --onlyvisible --name ""^OutCast Radio$"" getwindowgeometry --shell"). _
                        Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Split("="c)).ToDictionary(Function(p) p(0), Function(p) CInt(p(1)))
                    ' The close box's middle is at (357, 18) of the 382 x 311 form, which Mono scales.
                    Run("xdotool", String.Format("mousemove {0} {1} click 1", Window("X") + Window("WIDTH") * 357 \ 382, Window("Y") + Window("HEIGHT") * 18 \ 311))
                Next
                Assert.True(Program.HasExited)
                Assert.Equal({"One   id=111", "Two   id=222"}, IO.File.ReadAllLines(File))
            Finally
                If Not Program.HasExited Then Program.Kill()
                IO.File.WriteAllBytes(File, Kept)
            End Try
        End Using
    End Sub
End Class
