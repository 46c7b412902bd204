Module CreateCheatProfile
    Public CreateCheatProfileArray As New List(Of String)
    Sub CreateCheatArray()
        'Empty the array first so that entries are not duplicated
        CreateCheatProfileArray.Clear()
        For index As Integer = 0 To Form1.CheckedListBox1.Items.Count - 1
            If Form1.CheckedListBox1.GetItemCheckState(index) = CheckState.Checked Then
                ' Stores positions of checked items, not their text. Each index is kept as a
                ' string.
                CreateCheatProfileArray.Add(index)
            End If
        Next
    End Sub
End Module
