''' <summary>
''' Main only calls Module2.RefreshCodeList to reload the selected game's effects.
''' </summary>
Module RefreshModule

    Sub Main()
        Module2.RefreshCodeList()
    End Sub

End Module
