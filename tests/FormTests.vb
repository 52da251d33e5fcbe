<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The window's jobs, through frmOC as the program shows it.
Public Class FormTests

    <Fact>
    Public Sub StartShowsUncheckedGenresAndTheSavedFavourites()
        Boxes.Run(Sub(B)
                      ' The second entry is padded on disk; the list holds it trimmed.
                      Dim Form = B.Show("Rock One   id=11111", "  Jazz Two   id=22222  ")
                      For n = 1 To 15
                          ' Image 2 of IList1 is the unchecked look, shown on all fifteen genre
                          ' boxes, PB1 to PB15.
                          Assert.True(Boxes.Shows(CType(Form.Controls("PB" & n), PictureBox), Form.IList1.Images(2)))
                      Next
                      Assert.Equal({"Rock One   id=11111", "Jazz Two   id=22222"}, Form.mnuCStation.Items.Cast(Of String)())
                      Assert.Empty(B.Seen)
                  End Sub)
    End Sub

    <Fact>
    Public Sub StartWithoutTheFavouritesFileShowsLoadError()
        Boxes.Run(Sub(B)
                      ' The file is deleted and the default instance shown directly, because
                      ' B.Show would write the file again.
                      IO.File.Delete(Boxes.FavouritesFile)
                      Global.WindowsApplication1.My.MyProject.Forms.frmOC.Show()
                      Assert.StartsWith("Load Error: ", Assert.Single(B.Seen))
                  End Sub)
    End Sub

    <Fact>
    Public Sub OptionsButtonOpensTheMenuUnderIt()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Form.btnOps.PerformClick()
                      Assert.True(Form.mnuRad.Visible)
                      ' The menu opens 28 pixels below the button's top-left corner on screen;
                      ' closing it keeps it from outliving the test.
                      Assert.Equal(Form.btnOps.PointToScreen(New Point(0, 28)), Form.mnuRad.Location)
                      Form.mnuRad.Close()
                  End Sub)
    End Sub

    <Fact>
    Public Sub TuckAwayHidesAllButTheTopAndComesBack()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Dim Area = Screen.PrimaryScreen.WorkingArea
                      Form.mnuTuck.PerformClick()
                      Assert.True(Form.mnuTuck.Checked)
                      ' Tucked, 266 pixels of the form sit above the working area, and the form is
                      ' centred across it: a 382-pixel form in a 1024-pixel area gets Left =
                      ' Area.Left + 321.
                      Assert.Equal(Area.Top - 266, Form.Top)
                      Assert.Equal(Area.Left + (Area.Width - Form.Width) \ 2, Form.Left)
                      Form.mnuTuck.PerformClick()
                      Assert.False(Form.mnuTuck.Checked)
                      ' Untucked, the form comes back 10 pixels below the top of the working area.
                      Assert.Equal(Area.Top + 10, Form.Top)
                  End Sub)
    End Sub

    ' A real drag on the skin, through xdotool on the test display.
    Private Shared Sub Drag(ByVal Form As Form, ByVal From As Point, ByVal Across As Integer, ByVal Down As Integer)
        ' xdotool works in screen coordinates and pauses between steps, so each mouse event
        ' arrives separately.
        Dim Tool = Process.Start("xdotool", String.Format("mousemove {0} {1} sleep 0.3 mousedown 1 sleep 0.3 mousemove {2} {3} sleep 0.3 mouseup 1", _
                                                          From.X, From.Y, From.X + Across, From.Y + Down))
        ' The form's mouse handlers run on this thread, so its messages are pumped until the tool
        ' exits, and once more for the last ones.
        Do Until Tool.HasExited
            Application.DoEvents()
        Loop
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub DraggingTheSkinMovesTheWindowOnlySidewaysWhileTucked()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Dim Start = Form.Location
                      Drag(Form, Form.PictureBox1.PointToScreen(New Point(5, 5)), 40, 30)
                      Assert.Equal(New Point(Start.X + 40, Start.Y + 30), Form.Location)
                      Form.mnuTuck.PerformClick()
                      Start = Form.Location
                      ' Tucked, the drag starts 290 pixels down the skin, in the part still on
                      ' screen; only the sideways part of the move is kept.
                      Drag(Form, Form.PictureBox1.PointToScreen(New Point(5, 290)), -40, 30)
                      Assert.Equal(New Point(Start.X - 40, Start.Y), Form.Location)
                  End Sub)
    End Sub

    <Fact>
    Public Sub MinimiseBoxMinimises()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Boxes.Click(Form.pbMin)
                      ' The test display has no window manager to iconify the window, so Mono's
                      ' WindowState reads back Normal; the state the form was set to is window_state.
                      Assert.Equal(FormWindowState.Minimized, GetType(Form).GetField("window_state", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form))
                  End Sub)
    End Sub

    <Fact>
    Public Sub AboutHidesTheWindowBehindItsBoxAndBringsItBack()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Form.mnuAboutHelp.PerformClick()
                      Assert.StartsWith("About / Help: Outcast Radio", Assert.Single(B.Seen))
                      ' The form was hidden when the box was answered, and it is shown again once
                      ' the box closes.
                      Assert.Equal({False}, B.VisibleAtBox)
                      Assert.True(Form.Visible)
                  End Sub)
    End Sub
End Class
