''' <summary>
''' Main only calls Module3.RefreshGameList1 to rebuild the game list.
''' </summary>
Module RefreshGameList

    Sub Main()
        Module3.RefreshGameList1()
    End Sub

End Module
