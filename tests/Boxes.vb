' Runs a test's window work on one STA thread, as the program runs, and answers each modal box
' that the program opens there: a MsgBox is closed, an InputBox gets the next answer (Nothing
' presses Cancel). Each box is written down as "caption: text".
Friend Class Boxes
    ''' <summary>
    ''' Every box in the order it was answered: a MsgBox as caption and text, an InputBox by its
    ''' caption alone.
    ''' </summary>
    Public ReadOnly Seen As New List(Of String)
    ''' <summary>
    ''' One entry per box: True when some frmOC was visible at the moment the box was found.
    ''' </summary>
    Public ReadOnly VisibleAtBox As New List(Of Boolean)
    Private ReadOnly Answers As Queue(Of String)

    Private Sub New(ByVal Answers() As String)
        Me.Answers = New Queue(Of String)(Answers)
    End Sub

    Public Shared Sub Run(ByVal Body As Action(Of Boxes), ByVal ParamArray Answers() As String)
        Dim Failure As Exception = Nothing
        Dim Worker As New Threading.Thread(Sub()
                                     Dim B As New Boxes(Answers)
                                     ' A Forms timer ticks only on this thread's message loop,
                                     ' which a modal box keeps pumping, so Answer runs inside each
                                     ' open box every 50 ms.
                                     Dim Tick As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler Tick.Tick, AddressOf B.Answer
                                     Tick.Start()
                                     Try
                                         Body(B)
                                     Catch ex As Exception
                                         Failure = ex
                                     Finally
                                         Tick.Stop()
                                         ' Clearing the default instance disposes the form, so the
                                         ' next test's Show builds a fresh frmOC.
                                         Global.WindowsApplication1.My.MyProject.Forms.frmOC = Nothing
                                         IO.File.Delete(FavouritesFile)
                                     End Try
                                 End Sub)
        ' A box left open keeps Body blocked; as a background thread, the worker cannot keep the
        ' test process alive after the timeout.
        Worker.IsBackground = True
        Worker.SetApartmentState(Threading.ApartmentState.STA)
        Worker.Start()
        If Not Worker.Join(60000) Then Throw New TimeoutException("a box was left open")
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ' Shows the program's main form, the default instance, with this favourites file beside it.
    Public Function Show(ByVal ParamArray Favourites() As String) As WindowsApplication1.frmOC
        ' Written before Show, since the form reads this file when it loads; with no arguments the
        ' file is empty, which loads an empty list without a Load Error.
        IO.File.WriteAllLines(FavouritesFile, Favourites)
        Dim Form As WindowsApplication1.frmOC = Global.WindowsApplication1.My.MyProject.Forms.frmOC
        Form.Show()
        Return Form
    End Function

    Public Shared ReadOnly Property FavouritesFile As String
        Get
            Return IO.Path.Combine(Application.StartupPath, "MyRadioStations.txt")
        End Get
    End Property

    Public Shared Sub Click(ByVal Target As Control)
        ' OnClick is protected, so reflection is used to raise Click on labels and picture boxes,
        ' which have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    Public Shared Function Shows(ByVal Box As PictureBox, ByVal Image As Image) As Boolean
        ' Tells images apart by the pixel at (7, 7) alone.
        Return CType(Box.Image, Bitmap).GetPixel(7, 7) = CType(Image, Bitmap).GetPixel(7, 7)
    End Function

    Public Shared Function Station(ByVal Form As WindowsApplication1.frmOC) As String
        ' Nothing until the form has played a station.
        Return CStr(GetType(WindowsApplication1.frmOC).GetField("MUrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form))
    End Function

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        ' ToList copies the forms first, since closing a box changes OpenForms; the modeless main
        ' form is skipped.
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            VisibleAtBox.Add(Application.OpenForms.OfType(Of WindowsApplication1.frmOC)().Any(Function(f) f.Visible))
            Dim Input As TextBox = Box.Controls.OfType(Of TextBox)().FirstOrDefault()
            If Input Is Nothing Then
                Seen.Add(Box.Text & ": " & CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
                Box.Close()
            Else
                Seen.Add(Box.Text)
                ' An empty queue or a Nothing entry presses Cancel; an empty string presses OK
                ' with no text.
                Dim Reply As String = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
                If Reply IsNot Nothing Then Input.Text = Reply
                Box.Controls.OfType(Of Button)().First(Function(b) b.Text = If(Reply Is Nothing, "Cancel", "OK")).PerformClick()
            End If
        Next
    End Sub
End Class
