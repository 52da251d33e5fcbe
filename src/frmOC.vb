''' <summary>
''' Runs a small radio tuner window that fetches station listing pages from the Shoutcast site,
''' pulls station ids out of them and plays a chosen station through an embedded player page shown
''' in WebM. A genre picture (PB1 to PB15) or a keyword search fills ListBox1 through GetPaginaWeb
''' and ParseLinks. A channel label (Label16 to Label25) then picks entry 1 to 10 of that list in
''' SetCanal, which stores the id in MUrl and calls PlayIt. MUrl is the shared current station:
''' PlayIt, StopIt and saving a favorite all read it, and mnuPlay sets it from the favorites in
''' mnuCStation. Favorites are loaded when the form loads and saved before either exit path ends the
''' program, while dragging PictureBox1 moves the form and a menu option tucks it above the top of
''' the screen.
''' </summary>
Public Class frmOC

    'default form settings
    Private sCount As String	'default on search function
    ''' <summary>
    ''' True only between a keyword search and the next genre choice or form load; while it is set,
    ''' ParseLinks reports how many stations were found.
    ''' </summary>
    Private MySearch As Boolean	'default for search function
    ''' <summary>
    ''' Holds only the station id text taken from after the '=' in a list entry, not a full address;
    ''' while it is empty, PlayIt and StopIt do nothing.
    ''' </summary>
    Private MUrl As String		'used as current play/stop/save url
    ''' <summary>
    ''' Scratch copy of the list entry that mnuPlay_Click or SetCanal is turning into an id.
    ''' </summary>
    Private ListInfo As String
    ''' <summary>
    ''' Shared split buffer: index 0 is the text before the first '=', and index 1 is the text up to
    ''' the next '=', which is taken as the id.
    ''' </summary>
    Private StationId() As String
    'default form setting
    Private optS As String	'option for Web tuner
    ''' <summary>
    ''' Chosen channel as text "1" to "10"; SetCanal subtracts one from it to index ListBox1.
    ''' </summary>
    Private optC As String	'option for list of channels
    'used to set main form location
    Private iX As Integer
    Private iY As Integer

    ''' <summary>
    ''' Records where inside the form the cursor is; e.g. a cursor at (500,300) over a form at Left
    ''' 400 and Top 250 gives iX 100 and iY 50.
    ''' </summary>
    Private Sub GetLocation()
        iY = Cursor.Position.Y - Me.Top
        iX = Cursor.Position.X - Me.Left
    End Sub

    ''' <summary>
    ''' Moves the form only while the left button is held, reusing the offsets from GetLocation;
    ''' e.g. with iX 100 and the cursor at X 620, Left becomes 520.
    ''' </summary>
    Private Sub SetLocation()
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            Me.Top = Cursor.Position.Y - iY
            Me.Left = Cursor.Position.X - iX
        End If
        ' When tucked, any vertical drag is undone at once so the top stays 266 pixels above the
        ' working area's top; only horizontal moves stick.
        If mnuTuck.Checked Then Me.Top = Screen.PrimaryScreen.WorkingArea.Top - 266
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        GetLocation()
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        SetLocation()
    End Sub

    Private Sub frmOC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pbCls.BackgroundImage = IList1.Images(4)
        pbMin.BackgroundImage = IList1.Images(5)
        btnPlay.BackgroundImage = IList1.Images(0)
        btnStop.BackgroundImage = IList1.Images(0)
        btnSearch.BackgroundImage = IList1.Images(0)
        btnOps.BackgroundImage = IList1.Images(0)
        ' Starts 10 pixels below the working area's top, the same untucked position that mnuTuck
        ' restores.
        Me.Top = Screen.PrimaryScreen.WorkingArea.Top + 10
        ' optS is still unset here, so SetEstacao matches no genre and only resets the pictures,
        ' labels and list without fetching a page.
        SetEstacao()
        LoadSplash()
        MySearch = False
        ' Fills the favorites combo under this list name and extension; pbCls_Click and
        ' mnuExit_Click save it under the same pair.
        LoadComboBox(mnuCStation, "MyRadioStations", ".txt")

    End Sub

    Private Sub pbMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pbCls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbCls.Click
        ' Saves the favorites first, because End stops the program at once without running any
        ' further form code.
        SaveComboBox(mnuCStation, "MyRadioStations", ".txt", False)
        End
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        ' Each channel label acts only if ListBox1 holds at least that many entries, so SetCanal's
        ' index never runs past the list; e.g. Label18 needs three.
        If ListBox1.Items.Count >= 1 Then
            optC = "1"
            SetCanal()
        End If
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        If ListBox1.Items.Count >= 2 Then
            optC = "2"
            SetCanal()
        End If
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        If ListBox1.Items.Count >= 3 Then
            optC = "3"
            SetCanal()
        End If
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        If ListBox1.Items.Count >= 4 Then
            optC = "4"
            SetCanal()
        End If
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        If ListBox1.Items.Count >= 5 Then
            optC = "5"
            SetCanal()
        End If
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        If ListBox1.Items.Count >= 6 Then
            optC = "6"
            SetCanal()
        End If
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        If ListBox1.Items.Count >= 7 Then
            optC = "7"
            SetCanal()
        End If
    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click
        If ListBox1.Items.Count >= 8 Then
            optC = "8"
            SetCanal()
        End If
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        If ListBox1.Items.Count >= 9 Then
            optC = "9"
            SetCanal()
        End If
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        If ListBox1.Items.Count >= 10 Then
            optC = "10"
            SetCanal()
        End If
    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        PlayIt()
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        StopIt()
    End Sub

    Private Sub btnOps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOps.Click
        ' Opens the options menu beside the button, 28 pixels down from its top-left corner.
        mnuRad.Show(btnOps, 0, 28)
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchIt()
    End Sub

    Private Sub mnuTuck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTuck.Click
        'toggle the tucked-away position of the form
        If Not mnuTuck.Checked Then
            ' Tucking first centers the form, then raises it so its top sits 266 pixels above the
            ' working area; untucking puts it back 10 pixels below that edge.
            mnuTuck.Checked = True
            CenterToScreen()
            Me.Top = Screen.PrimaryScreen.WorkingArea.Top - 266
        Else
            mnuTuck.Checked = False
            Me.Top = Screen.PrimaryScreen.WorkingArea.Top + 10
        End If
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        SaveComboBox(mnuCStation, "MyRadioStations", ".txt", False)
        End

    End Sub



    Private Sub mnuPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPlay.Click
        'Play selected station in the combo box
        ListInfo = CStr(mnuCStation.SelectedItem)
        ' With nothing selected, or an entry with no "=", there is no id to play.
        If InStr(ListInfo, Chr(61)) = 0 Then Exit Sub
        ' A saved entry reads like "Name   id=12345"; splitting on '=' gives "Name   id" and
        ' "12345", and Trim removes any padding around the id.
        StationId = ListInfo.Split(Chr(61))
        MUrl = Trim(StationId(1))
        PlayIt()
    End Sub

    Private Sub mnuSStation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSStation.Click
        'save a new station url to the favorites list
        Me.TopMost = False
        ' TopMost is dropped first so the input box can appear above the form.
        Dim StName As String = InputBox("Informe o nome para a estação referência.", "Lista das Estações Favoritas.")
        ' Cancelling returns an empty string, which, like a single space, counts as no name and
        ' skips the save.
        If Not (StName = "" Or StName = " ") Then

            'search for already existing name
            For i = 0 To mnuCStation.Items.Count - 1
                ' InStr returns the match position and any nonzero position counts as True, so a
                ' name that is part of an existing entry is refused too; e.g. "Rock" clashes with
                ' "Hard Rock   id=...".
                If InStr(CStr(mnuCStation.Items.Item(i)), StName) Then
                    MsgBox("Você ja salvou esta estação.." + vbCrLf + _
                     "Double check saved station names..", MsgBoxStyle.Exclamation, "Save Error!")
                    Me.TopMost = True
                    Exit Sub
                End If
                'search for same ID number
                If InStr(CStr(mnuCStation.Items.Item(i)), MUrl) Then
                    MsgBox("Você ja salvou esta estação.." + vbCrLf + _
                    "Double check station ids..", MsgBoxStyle.Exclamation, "Save Error!")
                    Me.TopMost = True
                    Exit Sub
                End If
            Next
            'create new url name to preserve the unique url no.
            Me.TopMost = True
            ' Stores the entry in the "Name   id=<id>" form that mnuPlay_Click splits on '=' to
            ' get the id back; the id is whatever MUrl held from the last channel or favorite
            ' played.
            mnuCStation.Items.Add(StName + "   id=" + MUrl)
        End If
    End Sub

    Private Sub mnuRStation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRStation.Click
        ' SelectedIndex is -1 when nothing is chosen, so the guard skips the removal then.
        If mnuCStation.SelectedIndex >= 0 Then mnuCStation.Items.RemoveAt(mnuCStation.SelectedIndex)
    End Sub
    Private Sub mnuShoutcast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShoutcast.Click
        ' Opens the Shoutcast home page with the system's default handler for web addresses.
        System.Diagnostics.Process.Start("http://www.shoutcast.com/")

    End Sub

    Private Sub mnuAboutHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAboutHelp.Click
        ' The form is hidden while the about box is open and shown again once it closes.
        Me.Visible = False
        MsgBox("Outcast Radio" + vbCrLf + "By: Lorvolia Branolio" + vbCrLf + "Liberada em: Jan 2014" + vbCrLf + _
        "VB.Net 2010" + vbCrLf + vbCrLf, MsgBoxStyle.Information, "About / Help")
        Me.Visible = True
    End Sub

    'functions to control the local shoutcast radio tuner..
    Private Sub PlayIt()
        ' With no station chosen yet, there is no id to build the player address from.
        If MUrl = "" Then Exit Sub
        ' Label6 is made visible on the first play or stop and stays visible afterward.
        If Label6.Visible = False Then Label6.Visible = True
        Dim MHTML As String
        ' The page embeds the Shoutcast popup player and passes it the station's tune-in address
        ' with the id and play_status=1; StopIt builds the same page with play_status=2.
        MHTML = "<body><BODY BGCOLOR='#000000'><embed src='$$://www.shoutcast.com/media/popupPlayer_V19.swf" + _
                "?stationid=$$://yp.shoutcast.com/sbin/tunein-station.pls?id=" + MUrl + "&play_status=1' quality='high' bgcolor='#000000' " + _
                "width='320' height='100' name='popupPlayer_V19' align='top' allowScriptAccess='always' allowFullScreen='false' " + _
                "type='application/x-shockwave-flash' pluginspage='http://www.adobe.com/go/getflashplayer' ></embed></body>"
        ' Each "$$" placeholder becomes "http", completing both addresses in the embed source.
        MHTML = Replace(MHTML, "$$", "http")
        ' Assigning DocumentText replaces the whole page in WebM, so only one player page is shown
        ' at a time.
        WebM.DocumentText = MHTML
    End Sub

    Private Sub StopIt()
        If MUrl = "" Then Exit Sub
        If Label6.Visible = False Then Label6.Visible = True
        Dim MHTML As String
        MHTML = "<body><BODY BGCOLOR='#000000'><embed src='$$://www.shoutcast.com/media/popupPlayer_V19.swf" + _
                "?stationid=$$://yp.shoutcast.com/sbin/tunein-station.pls?id=" + MUrl + "&play_status=2' quality='high' bgcolor='#000000' " + _
                "width='320' height='100' name='popupPlayer_V19' align='top' allowScriptAccess='always' allowFullScreen='false' " + _
                "type='application/x-shockwave-flash' pluginspage='http://www.adobe.com/go/getflashplayer' ></embed></body>"
        MHTML = Replace(MHTML, "$$", "http")
        ' Stopping reloads the same player page for the same id with play_status=2, instead of
        ' clearing WebM.
        WebM.DocumentText = MHTML
    End Sub

    Private Sub GetPaginaWeb(ByVal URL As String)
        Try
            Dim Request As System.Net.HttpWebRequest
            Dim rawResponse As System.Net.WebResponse
            Dim Packet As String = Nothing

            'create a request. (details such as method,header and timeout
            Request = TryCast(System.Net.WebRequest.Create(URL), System.Net.HttpWebRequest)
            Request.Method = "GET"
            ' Timeout is in milliseconds, so the request gives up after 10 seconds and the failure
            ' lands in the Catch below.
            Request.Timeout = 10000
            'Response is the stream reader where the server response is held 
            rawResponse = Request.GetResponse()
            ' The body is read as UTF-8 and lowercased whole, so the no-results phrase below is
            ' matched in lower case and ParseLinks only sees lowercase addresses.
            Using response As New System.IO.StreamReader(rawResponse.GetResponseStream(), System.Text.Encoding.UTF8)
                'read the stream and save to a memory object
                Packet = LCase(response.ReadToEnd)

                'the stream is closed here, also when reading it fails
            End Using

            'Shoutcast will display NO RESULTS FOUND, if no radio stations are available

            If InStr(Packet, "nenhuma estação encontrada") Then
                ' A page containing the no-results phrase gets a message and never reaches
                ' ParseLinks, so ListBox1 stays empty, as both callers clear it before fetching.
                Me.TopMost = False
                MsgBox("Nenhuma estação de rádio coincide com sua procura!" + vbCrLf + "Tente outra procura.", MsgBoxStyle.Information, "erro!")
                Me.TopMost = True
                Exit Sub
            End If
            ' Only a page with results is handed on to be scanned for station links.
            ParseLinks(Packet)

        Catch ex As Exception
            ' Any exception in the request, the read or ParseLinks is shown as its plain message.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ParseLinks(ByVal Packet As String)
        ' The list is cleared first, so each call replaces the earlier results instead of adding
        ' to them.
        ListBox1.Items.Clear()
        'this funtion will gather all links, remove dupes
        'and put them into ListBox1
        'then extract all station id-info from shoutcast
        Dim regexObj As New System.Text.RegularExpressions.Regex( _
        "(?<Protocol>\w+):\/\/(?<Domain>[\w@][\w.:@]+)\/?[\w\.?=%&=\-@/$,]*")
        Dim matchResult As System.Text.RegularExpressions.Match
        Dim Temp As String
        Dim matchResults As System.Text.RegularExpressions.MatchCollection = regexObj.Matches(Packet)
        For Each matchResult In matchResults
            'remove leading whitespace that was tand onto some urls.
            Temp = Trim(matchResult.Value)
            ' Only links carrying "?id=" are kept; e.g. "...tunein-station.pls?id=12345" splits on
            ' '=' into "...pls?id" and "12345", and is added because the id part is longer than
            ' one character.
            If InStr(Temp, "?id=") Then
                StationId = Temp.Split(Chr(61))
                If Len(StationId(1)) > 1 Then ListBox1.Items.Add(Temp)
            End If
        Next
        'remove dupes
        RemoveDupes(ListBox1)
        ' The count message appears only for keyword searches, while genre pages fill the list
        ' silently.
        If MySearch Then
            Me.TopMost = False
            MsgBox(CStr(ListBox1.Items.Count) & " Estação de Rádio Encontrada!", MsgBoxStyle.Information, "Busca Completa!")
            Me.TopMost = True
        End If
    End Sub

    Private Sub SearchIt()
        'this feature will allow a search for particular shoutcast radio stations based
        'on user input. Any keywords entered by the user will be searched agasint 
        'all existing shoutcast radio streams, and the resutls will be put into
        'listbox1, as a shoutcase link.

        ListBox1.Items.Clear()
        SetLColors()
        Me.TopMost = False
        Dim Sname As String = InputBox("Informe palavras para procurar estações." + vbCrLf + " Serão retornadas estações com base no seu critério.", "Lista de estações favoritas.")
        ' An empty answer, which cancelling also gives, beeps and fetches nothing, leaving the
        ' list cleared.
        If Sname = "" Then
            Beep()
            Me.TopMost = True
        Else
            ' Set before fetching so that ParseLinks shows the found-station count for this
            ' search.
            MySearch = True
            ' Only spaces are encoded, e.g. "smooth jazz" becomes "smooth%20jazz" at the end of
            ' the search address; other characters go through as typed.
            Sname = Replace(Sname, " ", "%20")
            GetPaginaWeb("http://www.shoutcast.com/Internet-Radio/" + Sname)
            Me.TopMost = True
        End If
    End Sub
    Private Sub SetCanal()
        'active label in array of channels 1-10, and play right url
        If ListBox1.Items.Count = 0 Then Exit Sub
        ' All ten labels go back to the default colors first, and the matching one below then gets
        ' the swapped pair to mark it active.
        SetLColors()
        ' optC holds "1" to "10" as text, so each case compares against text as well.
        Select Case optC
            Case "1"
                Label16.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label16.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "2"
                Label17.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label17.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "3"
                Label18.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label18.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "4"
                Label19.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label19.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "5"
                Label20.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label20.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "6"
                Label21.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label21.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "7"
                Label22.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label22.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "8"
                Label23.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label23.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "9"
                Label24.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label24.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
            Case "10"
                Label25.ForeColor = System.Drawing.Color.FromArgb(30, 36, 62)
                Label25.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        End Select
        'play selected channel form list
        ListInfo = CStr(ListBox1.Items(CInt(optC - 1)))
        StationId = ListInfo.Split(Chr(61))
        MUrl = Trim(StationId(1))
        PlayIt()
    End Sub

    Private Sub SetLColors()
        'set all channel colors back to default
        Label16.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label16.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label17.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label17.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label18.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label18.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label19.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label19.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label20.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label20.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label21.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label21.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label22.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label22.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label23.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label23.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label24.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label24.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
        Label25.ForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Label25.BackColor = System.Drawing.Color.FromArgb(30, 36, 62)
    End Sub
    Private Sub SetEstacao()
        'allows only 1 check to be active and displays shoutcast list
        MySearch = False
        'reset all check boxes
        SetLColors()
        ' Every genre picture gets image 2 first, and the Select below gives image 3 to the chosen
        ' one only.
        PB1.Image = IList1.Images(2)
        PB2.Image = IList1.Images(2)
        PB3.Image = IList1.Images(2)
        PB4.Image = IList1.Images(2)
        PB5.Image = IList1.Images(2)
        PB6.Image = IList1.Images(2)
        PB7.Image = IList1.Images(2)
        PB8.Image = IList1.Images(2)
        PB9.Image = IList1.Images(2)
        PB10.Image = IList1.Images(2)
        PB11.Image = IList1.Images(2)
        PB12.Image = IList1.Images(2)
        PB13.Image = IList1.Images(2)
        PB14.Image = IList1.Images(2)
        PB15.Image = IList1.Images(2)
        ' Cleared before fetching, so a genre whose page fails or has no results leaves an empty
        ' list.
        ListBox1.Items.Clear()
        'set selected station name
        Select Case optS
            Case "1"
                PB1.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Hard%20Rock")
            Case "2"
                PB2.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Hair%20Metal")
            Case "3"
                PB3.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Heavy%20Metal")
            Case "4"
                PB4.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Black%20Metal")
            Case "5"
                PB5.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Grunge")
            Case "6"
                PB6.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Goth")
            Case "7"
                PB7.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Rap")
            Case "8"
                PB8.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Electronic")
            Case "9"
                PB9.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Easy%20Listening")
            Case "10"
                PB10.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Pop")
            Case "11"
                PB11.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/R&B%20and%20Urban")
            Case "12"
                PB12.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/Country")
            Case "13"
                PB13.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/80s")
            Case "14"
                PB14.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/90s")
            Case "15"
                PB15.Image = IList1.Images(3)
                GetPaginaWeb("http://www.shoutcast.com/radio/00s")
        End Select
    End Sub

    ''' <summary>
    ''' Each genre picture stores its number in optS and reloads the listing, which also clears the
    ''' channel highlight and the old list.
    ''' </summary>
    Private Sub PB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB1.Click
        optS = "1"
        SetEstacao()
    End Sub

    Private Sub PB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB2.Click
        optS = "2"
        SetEstacao()
    End Sub

    Private Sub PB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB3.Click
        optS = "3"
        SetEstacao()
    End Sub

    Private Sub PB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB4.Click
        optS = "4"
        SetEstacao()
    End Sub

    Private Sub PB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB5.Click
        optS = "5"
        SetEstacao()
    End Sub

    Private Sub PB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB6.Click
        optS = "6"
        SetEstacao()
    End Sub

    Private Sub PB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB7.Click
        optS = "7"
        SetEstacao()
    End Sub

    Private Sub PB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB8.Click
        optS = "8"
        SetEstacao()
    End Sub

    Private Sub PB9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB9.Click
        optS = "9"
        SetEstacao()
    End Sub

    Private Sub PB10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB10.Click
        optS = "10"
        SetEstacao()
    End Sub

    Private Sub PB11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB11.Click
        optS = "11"
        SetEstacao()
    End Sub

    Private Sub PB12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB12.Click
        optS = "12"
        SetEstacao()
    End Sub

    Private Sub PB13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB13.Click
        optS = "13"
        SetEstacao()
    End Sub

    Private Sub PB14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB14.Click
        optS = "14"
        SetEstacao()
    End Sub

    Private Sub PB15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB15.Click
        optS = "15"
        SetEstacao()
    End Sub
End Class
