''' <summary>
''' Shows the running processes named "ts3server" in a read-only grid and lets the user end the
''' selected one. Load builds the six grid columns through GridView, and Shown fills them through
''' Get_Werte, so the columns exist before any rows are added. The menu item refreshes the list, and
''' the button runs Stoppen, which reads the ID from the second column, asks for confirmation, kills
''' the process and refreshes. Every event handler passes any error to Programmfehler and shows it
''' as a dialog.
''' </summary>
Public Class ServerStoppen
    Private Sub ServerStoppen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            GridView()
        Catch
            ' The Err object describes the exception caught here, so its fields are handed to the
            ' error dialog before it is shown.
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch on each call. The values per row must follow the column order
    ''' from GridView: name, ID, priority, handle, start time, responding.
    ''' </summary>
    Private Sub Get_Werte()
        ProzessGrid.Rows.Clear()
        Dim proc As Process() = Process.GetProcesses
        For Each x In proc
            ' Exact, case-sensitive comparison. ProcessName carries no file extension, so only the
            ' bare name matches.
            If x.ProcessName = "ts3server" Then
                ProzessGrid.Rows.Add(x.ProcessName, x.Id, x.BasePriority, x.Handle, x.StartTime, x.Responding)
            End If
            ' Every Process object is disposed, whether or not it matched. Values from a match
            ' have already been copied into the grid cells.
            x.Dispose()
        Next
        ' AllowUserToAddRows is False, so there is no blank new-row placeholder and the count
        ' equals the number of matches.
        Anzeige.Text = "Prozesse: " & ProzessGrid.Rows.Count.ToString
    End Sub
    Private Sub ServerStoppen_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            Get_Werte()
        Catch
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' With MultiSelect off, at most one row is selected, so the loop yields that row's ID. With no
    ''' selection, id stays 0 and the method returns without prompting.
    ''' </summary>
    Private Sub Stoppen()
        Dim id As Integer
        Dim proz As Process
        For Each row In ProzessGrid.SelectedRows
            ' The indexer takes column first, then row. Column 1 is "ProzessID".
            id = CInt(ProzessGrid(1, ProzessGrid.Rows.IndexOf(row)).Value)
        Next
        If id = 0 Then Exit Sub

        If MsgBox("Willst du wirklich den Prozess mit der ID " & id & " beenden?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Throws if no process with this ID exists any more, for example if it exited after the
        ' last refresh. Button1_Click catches that.
        proz = Process.GetProcessById(id)
        ' First asks for a normal close, then Kill forces termination. WaitForExit blocks until
        ' the process is gone, so the following Get_Werte no longer lists it.
        proz.CloseMainWindow()
        proz.Kill()
        proz.WaitForExit()
        proz.Dispose()
        Get_Werte()
    End Sub

    ''' <summary>
    ''' Columns are added on every call, and only Load calls it. Their order fixes the cell indexes
    ''' used by Get_Werte and Stoppen.
    ''' </summary>
    Private Sub GridView()
        ProzessGrid.BackgroundColor = Color.White 'Set Grid Farbe des Hintergrundes
        ProzessGrid.BorderStyle = BorderStyle.FixedSingle 'Rand
        ProzessGrid.AllowUserToAddRows = False 'Zeilen können vom Nutzer nicht hinzugefügt werden
        ProzessGrid.AllowUserToDeleteRows = False 'Zeilen können vom Nutzer nicht gelöscht werden
        ProzessGrid.AllowUserToOrderColumns = False 'Nutzer kann die Spalten nicht verschieben
        ProzessGrid.ReadOnly = True 'Nur Lesen. Daten können nicht manipuliert werden.
        ProzessGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect 'Ganze Zeile wird beim Anklicken markiert
        ProzessGrid.MultiSelect = False 'Es sind keine Mehrfachauswahlen möglich
        ProzessGrid.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None 'Autosize der Zellinhalte ist deaktiviert
        ProzessGrid.AllowUserToResizeColumns = False 'Die größe der Spalten kann vom User nicht geändert werden
        ProzessGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing 'Die Spalte kann vom User nicht geändert werden.
        ProzessGrid.AllowUserToResizeRows = False
        ProzessGrid.ColumnHeadersHeight = 40
        ProzessGrid.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        ' Replaces the FixedSingle border set above, so the grid ends up with no border.
        ProzessGrid.BorderStyle = BorderStyle.None
        ProzessGrid.DefaultCellStyle.SelectionBackColor = Color.LightCyan
        ProzessGrid.DefaultCellStyle.SelectionForeColor = Color.Black
        ProzessGrid.RowHeadersDefaultCellStyle.SelectionBackColor = Color.Empty
        ProzessGrid.RowsDefaultCellStyle.BackColor = Color.WhiteSmoke
        ProzessGrid.AlternatingRowsDefaultCellStyle.BackColor = Color.WhiteSmoke
        ProzessGrid.ColumnHeadersDefaultCellStyle.ForeColor = Color.MediumSeaGreen
        ProzessGrid.ColumnHeadersDefaultCellStyle.BackColor = Color.MediumSeaGreen
        ProzessGrid.RowHeadersDefaultCellStyle.BackColor = Color.MediumSeaGreen
        ProzessGrid.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.None

        ' Plain text columns. The values Get_Werte passes in are shown in their string form.
        Dim PNameColumn As New DataGridViewTextBoxColumn
        Dim PIDColumn As New DataGridViewTextBoxColumn
        Dim PPriorColumn As New DataGridViewTextBoxColumn
        Dim PHandleColumn As New DataGridViewTextBoxColumn
        Dim PStartColumn As New DataGridViewTextBoxColumn
        Dim PRespColumn As New DataGridViewTextBoxColumn

        PNameColumn.HeaderText = "Prozessname"
        PNameColumn.Width = 80
        ProzessGrid.Columns.Add(PNameColumn)

        PIDColumn.HeaderText = "ProzessID"
        PIDColumn.Width = 60
        ProzessGrid.Columns.Add(PIDColumn)

        PPriorColumn.HeaderText = "Priorität"
        PPriorColumn.Width = 60
        ProzessGrid.Columns.Add(PPriorColumn)

        PHandleColumn.HeaderText = "Prozess Handle"
        PHandleColumn.Width = 60
        ProzessGrid.Columns.Add(PHandleColumn)

        PStartColumn.HeaderText = "Startzeit"
        PStartColumn.Width = 120
        ProzessGrid.Columns.Add(PStartColumn)

        PRespColumn.HeaderText = "reagiert?"
        PRespColumn.Width = 70
        ProzessGrid.Columns.Add(PRespColumn)
    End Sub

    ''' <summary>
    ''' Menu entry for a manual refresh of the process list.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Try
            Get_Werte()
        Catch
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Stop button. Errors from Stoppen, such as an already exited process, end up in the error
    ''' dialog.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Stoppen()
        Catch
            Programmfehler.showerror(Err.Description, Err.Erl, Err.LastDllError, Err.Number, Err.Source, Err.GetException.ToString, Err.HelpFile)
            Programmfehler.ShowDialog()
            Exit Sub
        End Try
    End Sub
End Class
