' Genre lists, channels, Play/Stop and search, through frmOC, against the stand-in in stubs/
' (the test command starts it and sets http_proxy).
Public Class StationTests

    ''' <summary>
    ''' Each channel list entry is the whole tune-in link that the directory page gives a station.
    ''' </summary>
    Private Shared Function Link(ByVal Id As String) As String
        Return "http://yp.shoutcast.com/sbin/tunein-station.pls?id=" & Id
    End Function

    <Fact>
    Public Sub GenreClickFillsTheChannelListSortedEachIdOnceAndChecksOnlyThatGenre()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Boxes.Click(Form.PB10)
                      ' The directory links each station twice, by its name and by a listen link,
                      ' so each id appearing once shows that duplicates were removed; the ids come
                      ' back in ascending order.
                      Assert.Equal({"11901", "11902", "11903", "11904", "11906", "11907", "11908", "11910", "11911", "11912", "11913", "11915"}.Select(AddressOf Link), _
                                   Form.ListBox1.Items.Cast(Of String)())
                      For n = 1 To 15
                          ' Image 3 is the checked look; only the clicked genre, PB10, shows it.
                          Assert.Equal(n = 10, Boxes.Shows(CType(Form.Controls("PB" & n), PictureBox), Form.IList1.Images(3)))
                      Next
                      Assert.Empty(B.Seen)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ChannelPlaysItsListEntryHighlightsOnlyItselfAndBeyondTheListDoesNothing()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Boxes.Click(Form.PB6)
                      Boxes.Click(Form.Label17)
                      ' PB6's genre lists two stations; Label17, the second channel, plays 60566,
                      ' the id cut from its link.
                      Assert.Equal("60566", Boxes.Station(Form))
                      Assert.True(Form.Label6.Visible)
                      Dim Lit = Color.FromArgb(128, 128, 255)
                      For n = 16 To 25
                          ' Of the ten channel labels, Label16 to Label25, only the one played is
                          ' lit.
                          Assert.Equal(n = 17, Form.Controls("Label" & n).BackColor = Lit)
                      Next
                      Boxes.Click(Form.Label18)
                      ' Label18 lies past the two-entry list, so the station and the highlight
                      ' stay as they were.
                      Assert.Equal("60566", Boxes.Station(Form))
                      Assert.Equal(Lit, Form.Label17.BackColor)
                  End Sub)
    End Sub

    <Fact>
    Public Sub PlayAndStopDoNothingBeforeAStationIsChosen()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Form.btnPlay.PerformClick()
                      Form.btnStop.PerformClick()
                      ' No station has been chosen yet, so neither button changes anything and
                      ' Label6 stays hidden.
                      Assert.False(Form.Label6.Visible)
                  End Sub)
    End Sub

    <Fact>
    Public Sub SearchShowsTheCountOrTheNoResultsMessageAndAnEmptyOneOnlyBeeps()
        Boxes.Run(Sub(B)
                      Dim Form = B.Show()
                      Form.btnSearch.PerformClick()
                      ' "RADIO" is matched, case ignored, against each station's name and genre,
                      ' and five stations contain it.
                      Assert.Equal({"11904", "11906", "15013", "20154", "70855"}.Select(AddressOf Link), Form.ListBox1.Items.Cast(Of String)())
                      Form.btnSearch.PerformClick()
                      Assert.Empty(Form.ListBox1.Items)
                      Form.btnSearch.PerformClick()
                      ' An empty answer presses OK with no text: the list stays empty and no
                      ' result box follows.
                      Assert.Empty(Form.ListBox1.Items)
                      Assert.Equal({"Lista de estações favoritas.", "Busca Completa!: 5 Estação de Rádio Encontrada!", _
                                    "Lista de estações favoritas.", "erro!: Nenhuma estação de rádio coincide com sua procura!" & vbCrLf & "Tente outra procura.", _
                                    "Lista de estações favoritas."}, B.Seen)
                  End Sub, "RADIO", "no such words", "")
    End Sub

    <Fact>
    Public Sub WithTheStandInStoppedTheErrorIsShownAndTheListStaysEmpty()
        Dim Proxy = Net.WebRequest.DefaultWebProxy
        Try
            ' Port 1 has no listener, so the page request fails to connect; the process-wide
            ' default proxy is put back in Finally for the tests that follow.
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:1")
            Boxes.Run(Sub(B)
                          Dim Form = B.Show()
                          Boxes.Click(Form.PB1)
                          Assert.Empty(Form.ListBox1.Items)
                          Assert.Equal("WindowsApplication1: Error: ConnectFailure (Connection refused)", Assert.Single(B.Seen))
                      End Sub)
        Finally
            Net.WebRequest.DefaultWebProxy = Proxy
        End Try
    End Sub
End Class
