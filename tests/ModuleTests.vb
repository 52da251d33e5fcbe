' modOC's list and file helpers, on files beside the program (Application.StartupPath).
Public Class ModuleTests

    ''' <summary>
    ''' The helpers join StartupPath, the name and the extension, so "ModuleTest" and ".txt" name
    ''' this file.
    ''' </summary>
    Private Shared ReadOnly Path As String = IO.Path.Combine(Application.StartupPath, "ModuleTest.txt")

    <Fact>
    Public Sub ListsAreSavedAppendedOrOverwrittenAndLoadedTrimmed()
        Boxes.Run(Sub(B)
                      Try
                          Dim List As New ListBox(), Combo As New ToolStripComboBox()
                          List.Items.AddRange({" a ", "b"})
                          Combo.Items.AddRange({"c", " d "})
                          SaveListBox(List, "ModuleTest", ".txt", False)
                          SaveComboBox(Combo, "ModuleTest", ".txt", True)
                          ' False overwrites and True appends, so the file now holds " a ", "b",
                          ' "c", " d ", " a ", "b"; loading trims each line.
                          SaveListBox(List, "ModuleTest", ".txt", True)
                          Dim LoadedList As New ListBox(), LoadedCombo As New ToolStripComboBox()
                          LoadListBox(LoadedList, "ModuleTest", ".txt")
                          LoadComboBox(LoadedCombo, "ModuleTest", ".txt")
                          Assert.Equal({"a", "b", "c", "d", "a", "b"}, LoadedList.Items.Cast(Of String)())
                          Assert.Equal({"a", "b", "c", "d", "a", "b"}, LoadedCombo.Items.Cast(Of String)())
                          SaveComboBox(Combo, "ModuleTest", ".txt", False)
                          Assert.Equal({"c", " d "}, IO.File.ReadAllLines(Path))
                          SaveListBox(List, "ModuleTest", ".txt", False)
                          ' Saving writes the items as they stand, spaces and all; trimming
                          ' happens only on load.
                          Assert.Equal({" a ", "b"}, IO.File.ReadAllLines(Path))
                          Assert.Empty(B.Seen)
                      Finally
                          ' Boxes.Run removes only the favourites file, so this file is deleted
                          ' here, even when an assertion fails.
                          IO.File.Delete(Path)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub RemoveDupesSortsAndKeepsEachEntryOnceAndLeavesAnEmptyListAlone()
        Dim List As New ListBox()
        List.Items.AddRange({"c", "a", "c", "b", "a", "a"})
        RemoveDupes(List)
        Assert.Equal({"a", "b", "c"}, List.Items.Cast(Of String)())
        ' The items come back sorted with duplicates gone, yet the list's Sorted property stays
        ' False.
        Assert.False(List.Sorted)
        Dim Empty As New ListBox()
        ' An empty list is left as it is, without an error.
        RemoveDupes(Empty)
        Assert.Empty(Empty.Items)
    End Sub

    <Fact>
    Public Sub DeleteFileDeletesAndShowsWhyItCannot()
        Boxes.Run(Sub(B)
                      IO.File.WriteAllText(Path, "x")
                      DeleteFile("ModuleTest", ".txt")
                      Assert.False(IO.File.Exists(Path))
                      DeleteFile("ModuleTest", ".txt")
                      ' A second delete, with the file already gone, is reported in an error box
                      ' rather than thrown.
                      Assert.StartsWith("Erro ao deletar: ", Assert.Single(B.Seen))
                  End Sub)
    End Sub
End Class
