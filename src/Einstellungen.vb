''' <summary>
''' Loads a key=value settings file into controls reached through HS and writes those controls back
''' out in the same format. It also returns whitelist and blacklist files as raw text.
''' Read_Out_Settings matches each line's key against a fixed set of names. Ride_Settings walks the
''' keys from Setting_paramter, so the output order is fixed. Five flag keys are stored as 0/1
''' through Get_Boolean_Binär and Set_Boolean_Binär. The key strings appear in three places (the
''' read Select, Setting_paramter and the write Select), and a key missing from any one of them is
''' dropped on read or write. Reading also fills two IP fields from Infos.
''' </summary>
Module Einstellungen
    Public Sub Read_Out_Settings(ByVal pfad As String)
        ' A missing file leaves every control unchanged and also skips the IP lookup at the end of
        ' this method.
        If System.IO.File.Exists(pfad) = False Then Exit Sub
        Using sr As IO.StreamReader = IO.File.OpenText(pfad)
            ' Peek returns -1 at end of stream, so the loop reads until every line has been
            ' consumed.
            Do Until sr.Peek() < 0
                Dim s As String = sr.ReadLine()
                If s.Contains("=") Then
                    ' Split cuts at every '=' and only the first two pieces are used, so
                    ' "dbpluginparameter=a=b" gives the value "a".
                    Dim aufteilung As String() = s.Split("="c)
                    Dim Group As String = aufteilung(0)
                    Dim value As String = aufteilung(1)
                    ' Keys are compared case-sensitively and untrimmed, so " query_port" matches
                    ' nothing. Unknown keys and lines without '=' are skipped, and if a key
                    ' repeats, its last line wins.
                    Select Case Group
                        Case "machine_id"
                            HS.maschine_ID_i.Text = value
                        Case "default_voice_port"
                            HS.Standart_Port_I.Text = value
                        Case "voice_ip"
                            HS.Standart_IP_I.Text = value
                        Case "licensepath"
                            HS.Standart_LizensPfad_I.Text = value
                        Case "filetransfer_port"
                            HS.Filet_port_I.Text = value
                        Case "filetransfer_ip"
                            HS.Datei_Ip_I.Text = value
                        Case "query_port"
                            HS.Query_port_i.Text = value
                        Case "query_ip"
                            HS.query_IP_I.Text = value
                        Case "dbplugin"
                            HS.DB_Plugin_I.Text = value
                        Case "dbpluginparameter"
                            HS.Db_Plugin_Parameter_I.Text = value
                        Case "dbsqlpath"
                            HS.DB_SQL_Path_I.Text = value
                        Case "dbsqlcreatepath"
                            HS.Db_SQL_Createpath_I.Text = value
                        Case "dblogkeepdays"
                            HS.Db_logstage_I.Text = value
                        Case "logpath"
                            HS.Logs_Savepath_I.Text = value
                        Case "dbconnections"
                            HS.Dbconnections_I.Text = value
                        Case "dbclientkeepdays"
                            HS.Db_logclientstage_I.Text = value
                        Case "create_default_virtualserver"
                            ' The flag keys go through Set_Boolean_Binär, which needs numeric
                            ' text.
                            Set_Boolean_Binär(HS.CreateVServer_I, value)
                        Case "clear_database"
                            Set_Boolean_Binär(HS.Delete_DB_I, value)
                        Case "query_skipbruteforcecheck"
                            Set_Boolean_Binär(HS.Skipbf_I, value)
                        Case "logquerycommands"
                            Set_Boolean_Binär(HS.Log_OnOff_I, value)
                        Case "logappend"
                            Set_Boolean_Binär(HS.Appendlog_I, value)
                    End Select
                End If
            Loop
        End Using
        ' Runs only after the file was found and parsed, and fills the local and external address
        ' fields.
        Dim tempI As New Infos
        HS.Private_IP.Text = tempI.IP
        ' The external address comes from the provider and host stored in My.Settings.
        HS.Network_IP.Text = tempI.GetExternalIP(My.Settings.IPProvider, My.Settings.IPProviderHost)
    End Sub

    ''' <summary>
    ''' Builds a new list on each call. Its order fixes the line order Ride_Settings writes, and its
    ''' names must match the Case labels there.
    ''' </summary>
    Private Function Setting_paramter() As List(Of String)
        Dim list As String() = {"machine_id", "default_voice_port", "voice_ip", "licensepath",
                                "filetransfer_port", "filetransfer_ip", "query_port", "query_ip",
                                "dbplugin", "dbpluginparameter", "dbsqlpath", "dbsqlcreatepath",
                                "dblogkeepdays", "logpath", "dbconnections", "dbclientkeepdays",
                                "create_default_virtualserver", "clear_database", "query_skipbruteforcecheck",
                                "logquerycommands", "logappend"
                               }
        Dim returnL As New List(Of String)
        returnL.AddRange(list)
        Return returnL
    End Function

    Public Sub Ride_Settings(ByVal Path As String)
        Dim NeueListe As New List(Of String)
        ' Each name is turned into "key=value" from its control. A name without a matching Case
        ' would add no line.
        For Each einstellung As String In Setting_paramter()
            Select Case einstellung
                Case "machine_id"
                    NeueListe.Add(einstellung & "=" & HS.maschine_ID_i.Text)
                Case "default_voice_port"
                    NeueListe.Add(einstellung & "=" & HS.Standart_Port_I.Text)
                Case "voice_ip"
                    NeueListe.Add(einstellung & "=" & HS.Standart_IP_I.Text)
                Case "licensepath"
                    NeueListe.Add(einstellung & "=" & HS.Standart_LizensPfad_I.Text)
                Case "filetransfer_port"
                    NeueListe.Add(einstellung & "=" & HS.Filet_port_I.Text)
                Case "filetransfer_ip"
                    NeueListe.Add(einstellung & "=" & HS.Datei_Ip_I.Text)
                Case "query_port"
                    NeueListe.Add(einstellung & "=" & HS.Query_port_i.Text)
                Case "query_ip"
                    NeueListe.Add(einstellung & "=" & HS.query_IP_I.Text)

                Case "dbplugin"
                    NeueListe.Add(einstellung & "=" & HS.DB_Plugin_I.Text)
                Case "dbpluginparameter"
                    NeueListe.Add(einstellung & "=" & HS.Db_Plugin_Parameter_I.Text)
                Case "dbsqlpath"
                    NeueListe.Add(einstellung & "=" & HS.DB_SQL_Path_I.Text)
                Case "dbsqlcreatepath"
                    NeueListe.Add(einstellung & "=" & HS.Db_SQL_Createpath_I.Text)
                Case "dblogkeepdays"
                    NeueListe.Add(einstellung & "=" & HS.Db_logstage_I.Text)
                Case "logpath"
                    NeueListe.Add(einstellung & "=" & HS.Logs_Savepath_I.Text)
                Case "dbconnections"
                    NeueListe.Add(einstellung & "=" & HS.Dbconnections_I.Text)
                Case "dbclientkeepdays"
                    NeueListe.Add(einstellung & "=" & HS.Db_logclientstage_I.Text)

                Case "create_default_virtualserver"
                    ' The Integer from Get_Boolean_Binär is concatenated as text, giving
                    ' "create_default_virtualserver=1" when checked.
                    NeueListe.Add(einstellung & "=" & Get_Boolean_Binär(HS.CreateVServer_I))
                Case "clear_database"
                    NeueListe.Add(einstellung & "=" & Get_Boolean_Binär(HS.Delete_DB_I))
                Case "query_skipbruteforcecheck"
                    NeueListe.Add(einstellung & "=" & Get_Boolean_Binär(HS.Skipbf_I))
                Case "logquerycommands"
                    NeueListe.Add(einstellung & "=" & Get_Boolean_Binär(HS.Log_OnOff_I))
                Case "logappend"
                    NeueListe.Add(einstellung & "=" & Get_Boolean_Binär(HS.Appendlog_I))
            End Select
        Next
        ' CreateText replaces any existing file, so lines whose keys are not in Setting_paramter
        ' are not carried over.
        Using neue As IO.StreamWriter = IO.File.CreateText(Path)
            For Each Zeile As String In NeueListe
                neue.WriteLine(Zeile)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Maps the check state to 0 (unchecked) or 1 (checked), the form Set_Boolean_Binär reads back.
    ''' </summary>
    Private Function Get_Boolean_Binär(ByVal Control As CheckBox) As Integer
        If Control.Checked = False Then Return 0
        Return 1
    End Function
    Private Sub Set_Boolean_Binär(ByVal Control As CheckBox, ByVal wert As String)
        ' Any numeric value other than zero counts as checked: "0" clears the box, while "1", "2"
        ' or "-1" set it. Text that CDbl cannot convert throws instead of being ignored.
        If CDbl(wert) = 0 Then
            Control.Checked = False
        Else
            Control.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when the file does not exist, otherwise the whole file as one string with no
    ''' line splitting.
    ''' </summary>
    Public Function Get_Whitelist(ByVal path As String) As String
        If System.IO.File.Exists(path) = False Then Return Nothing
        Using sr As IO.StreamReader = IO.File.OpenText(path)
            Return sr.ReadToEnd
        End Using
    End Function
    ''' <summary>
    ''' Works the same way as Get_Whitelist: Nothing for a missing file, otherwise the unparsed file
    ''' text.
    ''' </summary>
    Public Function Get_blacklist(ByVal path As String) As String
        If System.IO.File.Exists(path) = False Then Return Nothing
        Using sr As IO.StreamReader = IO.File.OpenText(path)
            Return sr.ReadToEnd
        End Using
    End Function
End Module
