' Options > Favorites, through frmOC as the program shows it; the station comes from the stand-in.
Public Class FavouritesTests

    <Fact>
    Public Sub SaveStationAddsTheNameAndTheCurrentId()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      ' PB10's genre fills the channel list, and Label18, the third channel, plays
                      ' the third entry, 11903.
                      Boxes.Click(Form.PB10)
                      Boxes.Click(Form.Label18)
                      Form.mnuSStation.PerformClick()
                      ' Only the InputBox is seen; the queued answer "Mine" becomes the saved
                      ' name.
                      Assert.Equal({"Lista das Estações Favoritas."}, B.Seen)
                      ' A saved entry is the name, three spaces, then id= and the station id.
                      Assert.Equal("Mine   id=11903", Assert.Single(Form.mnuCStation.Items.Cast(Of String)()))
                  End Sub, "Mine")
    End Sub

    <Fact>
    Public Sub SaveStationRefusesAKnownNameOrIdAndAddsNothingWhenCancelled()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show("Pop Parade   id=11907")
                      Form.mnuCStation.SelectedIndex = 0
                      ' Playing the favourite makes 11907 the current id, and each save below is
                      ' checked against it.
                      Form.mnuPlay.PerformClick()
                      Form.mnuSStation.PerformClick()
                      Form.mnuSStation.PerformClick()
                      Form.mnuSStation.PerformClick()
                      ' "Parade" is refused as a known name because it appears within "Pop Parade
                      ' id=11907"; "Other" passes that check but is refused for the current id;
                      ' the Nothing answer cancels.
                      Assert.Equal({"Lista das Estações Favoritas.", "Save Error!: Você ja salvou esta estação.." & vbCrLf & "Double check saved station names..", _
                                    "Lista das Estações Favoritas.", "Save Error!: Você ja salvou esta estação.." & vbCrLf & "Double check station ids..", _
                                    "Lista das Estações Favoritas."}, B.Seen)
                      Assert.Equal(1, Form.mnuCStation.Items.Count)
                  End Sub, "Parade", "Other", Nothing)
    End Sub

    <Fact>
    Public Sub RemoveStationRemovesTheSelectedEntryAndNothingWithoutOne()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show("One   id=111", "Two   id=222")
                      ' With nothing selected, Remove leaves both entries.
                      Form.mnuRStation.PerformClick()
                      Assert.Equal(2, Form.mnuCStation.Items.Count)
                      Form.mnuCStation.SelectedIndex = 0
                      Form.mnuRStation.PerformClick()
                      Assert.Equal({"Two   id=222"}, Form.mnuCStation.Items.Cast(Of String)())
                  End Sub)
    End Sub

    <Fact>
    Public Sub PlaySelectedPlaysTheSelectedEntrysIdAndNothingWithoutOne()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show("One   id=111", "Two   id=222")
                      Form.mnuPlay.PerformClick()
                      ' No entry is selected, so no station plays and MUrl stays Nothing.
                      Assert.Null(Boxes.Station(Form))
                      Form.mnuCStation.SelectedIndex = 1
                      Form.mnuPlay.PerformClick()
                      ' The id is the text after id= in "Two   id=222".
                      Assert.Equal("222", Boxes.Station(Form))
                      Assert.True(Form.Label6.Visible)
                  End Sub)
    End Sub
End Class
