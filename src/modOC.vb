''' <summary>
''' Shared helpers for a WinForms app. One group moves ListBox and ToolStripComboBox items to and
''' from text files in the application's startup folder, one item per line, so a saved list can be
''' loaded back. DeleteFile removes such a file. RemoveDupes strips repeated entries from a ListBox,
''' and LoadSplash fills frmOC.WebM with a fixed HTML page. Errors are caught and shown in a message
''' box, not passed to the caller.
''' </summary>
Module modOC

    ''' <summary>
    ''' The path is StartupPath, a backslash, then FileName and FileType joined directly, so
    ''' FileType must carry its own dot. For example, "list" and ".txt" give StartupPath\list.txt.
    ''' </summary>
    Public Sub DeleteFile(ByVal FileName As String, ByVal FileType As String)
        Dim Path As String
        Dim fName As String

        Try
            Path = Application.StartupPath
            fName = FileName & FileType
            Kill(Path & "\" & fName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Erro ao deletar")
        End Try
    End Sub

    Public Sub LoadListBox(ByVal Listbox As ListBox, ByVal FileName As String, ByVal FileType As String)
        Dim TextLine As String
        Dim Path As String
        Dim objReader As System.IO.StreamReader

        Try
            Path = Application.StartupPath
            ' Each trimmed line is added after any items already in the list, so loading twice
            ' doubles the entries. Peek returns -1 once the stream is exhausted.
            objReader = My.Computer.FileSystem.OpenTextFileReader(Path & "\" & FileName & FileType)
            Do While objReader.Peek() > -1
                TextLine = Trim(objReader.ReadLine())
                Listbox.Items.Add(TextLine)
            Loop
            objReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Erro de Carga")
        End Try
    End Sub

    Public Sub SaveListBox(ByVal Listbox As ListBox, ByVal FileName As String, ByVal FileType As String, ByVal AppendTo As Boolean)
        Dim Path As String
        Dim objWriter As System.IO.StreamWriter
        Dim TextLine As String
        Dim x As Integer

        Try
            Path = Application.StartupPath
            ' When AppendTo is True, lines are added to the end of an existing file; when it is
            ' False, the file is overwritten.
            objWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & "\" & FileName & FileType, AppendTo)

            For x = 0 To Listbox.Items.Count - 1
                ' CStr turns each item into text, which LoadListBox can read back as one item per
                ' line.
                TextLine = CStr(Listbox.Items.Item(x))
                objWriter.WriteLine(TextLine)
            Next
            objWriter.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Erro ao Salvar")
        End Try
    End Sub

    Public Sub SaveComboBox(ByVal combobox As ToolStripComboBox, ByVal FileName As String, ByVal FileType As String, ByVal AppendTo As Boolean)
        Dim Path As String
        Dim objWriter As System.IO.StreamWriter
        Dim TextLine As String
        Dim x As Integer

        Try
            Path = Application.StartupPath
            ' Same format as SaveListBox, so LoadComboBox can reload the file.
            objWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & "\" & FileName & FileType, AppendTo)

            For x = 0 To combobox.Items.Count - 1
                TextLine = CStr(combobox.Items.Item(x))
                objWriter.WriteLine(TextLine)
            Next
            objWriter.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Erro ao Salvar")
        End Try
    End Sub

    Public Sub LoadComboBox(ByVal Combobox As ToolStripComboBox, ByVal FileName As String, ByVal FileType As String)
        Dim TextLine As String
        Dim Path As String
        Dim objReader As System.IO.StreamReader

        Try
            Path = Application.StartupPath
            ' Lines are trimmed and appended after the combo box's current items.
            objReader = My.Computer.FileSystem.OpenTextFileReader(Path & "\" & FileName & FileType)
            Do While objReader.Peek() > -1
                TextLine = Trim(objReader.ReadLine())
                Combobox.Items.Add(TextLine)
            Loop
            objReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Load Error")
        End Try
    End Sub

    Public Sub RemoveDupes(ByVal listbox As ListBox)
        ' An empty list only beeps; there are no items to compare.
        If listbox.Items.Count = 0 Then
            Beep()
            Exit Sub
        End If

        If listbox.Sorted = False Then
            ' Sorting puts equal strings next to each other, so only neighbouring items need
            ' comparing.
            listbox.Sorted = True
        End If

        On Error GoTo ErrorCatch
        Dim s1 As String
        Dim s2 As String
        Dim iCount As Integer
        Dim x As Integer = 0
        Dim y As Integer = 1

        iCount = listbox.Items.Count

        Do
            s1 = CStr(listbox.Items(x))
            s2 = CStr(listbox.Items(y))

            If s1 = s2 Then
                ' y is left unchanged, so the next item slides into index y and is checked against
                ' the same s1. For example, A,A,A becomes A,A and then A.
                listbox.Items.RemoveAt(y)
            Else
                x += 1
                y = x + 1
            End If

            ' The pass ends when y points past the last item: reading it raises an error, and that
            ' jumps to ErrorCatch.
            listbox.Refresh()
        Loop Until x = listbox.Items.Count

ErrorCatch:

        ' iCount ends as the number of items removed. For example, 5 items before and 3 after
        ' gives 2.
        iCount = iCount - listbox.Items.Count
        ' Turning Sorted off does not restore the old order, so the list stays alphabetical.
        listbox.Sorted = False

    End Sub

    Public Sub LoadSplash()
        ' Replaces the control's page with three red scrolling marquee lines on a black
        ' background.
        frmOC.WebM.DocumentText = "<body>" & _
                                               "<BODY BGCOLOR='#000000'>" & _
                                               "<font size='5'>" & _
                                               "<marquee bgcolor='#000000' width='100%' behavior='alternate' loop='infinite' scrollamount='4'>" & _
                                               "<strong><font color='#CC0000'>OutCast Radio!!</font></strong>" & _
                                               "</marquee>" & _
                                               "<br>" & _
                                               "<font size='4'>" & _
                                               "<marquee bgcolor='#000000' width='100%' behavior='left' loop='infinite' scrollamount='6'>" & _
                                               "<strong><font color='#CC0000'>Gain Access to Shoutcast (100's of Stations)</font></strong>" & _
                                               "</marquee>" & _
                                               "<br>" & _
                                               "<font size='4'>" & _
                                               "<marquee bgcolor='#000000' width='100%' behavior='left' loop='infinite' scrollamount='4'>" & _
                                               "<strong><font color='#CC0000'>Search, Listen and Save Your Favorite Stations!!</font></strong>" & _
                                               "</marquee>" & _
                                               "</body>"
    End Sub


End Module
