''' <summary>
''' Fills a grid of the query console from the rows that Query hands back; no rows (not connected)
''' leaves it empty.
''' </summary>
Module QueryGrid
    ''' <summary>
    ''' Headers are added only on the first fill, so later calls keep the column set and ignore
    ''' spalten. Rows are cleared first, so each refresh replaces the grid.
    ''' </summary>
    Sub Fill(grid As DataGridView, rows As List(Of Array), ParamArray spalten As String())
        grid.Rows.Clear()
        If grid.Columns.Count = 0 Then
            For Each spalte As String In spalten
                grid.Columns.Add(spalte, spalte)
            Next
        End If
        ' Nothing, as without a connection, leaves an empty grid with its headers.
        If rows Is Nothing Then Exit Sub
        For Each row As Array In rows
            ' Each row's cells fill the columns in order, so the names passed by the modules below
            ' must follow the order of Query's row arrays.
            grid.Rows.Add(CType(row, Object()))
        Next
    End Sub
End Module

Module QueryUser
    Sub akt()
        QueryGrid.Fill(HS.User, Query.Userlist(), "Nickname", "Letzte IP", "Unique-ID", "Zuletzt verbunden", "Datenbank-ID")
    End Sub
End Module

Module QueryServerGruppen
    Sub akt()
        QueryGrid.Fill(HS.Servergroups, Query.Gruppen(), "Name", "ID", "Icon-ID")
    End Sub
End Module

Module QueryChannels
    Sub akt()
        QueryGrid.Fill(HS.Channels, Query.channellist(), "Name", "ID", "Spacer", "Benötigte Subscribe-Power", "User")
    End Sub
End Module

Module QueryServer
    Sub akt()
        QueryGrid.Fill(HS.Server, Query.serverlist(), "ID", "Name", "Maximale User", "User online", "Port", "Laufzeit")
    End Sub
End Module
