' Stand-in for the voice server: the state behind the query commands. One virtual server (id 1)
' with its default channel, the usual server groups, and the query admin ("serveradmin", client
' database id 1) in its client database. Every access holds Lock, for each connection has its
' own thread.
Module State
    Public ReadOnly Lock As New Object
    Public ReadOnly Started As DateTime = DateTime.UtcNow
    Public Running As Boolean = True
    Public ReadOnly Sessions As New List(Of Session)
    Public AdminConnections As Integer
    Public AdminLastConnected As DateTime = Started
    Public AdminLastIp As String = ""
    Public Const ChannelName As String = "Default Channel"
    Public ReadOnly ServerName As String = "Voice Server Stand-in"

    ''' <summary>Permission names; a permission's id is its place in this list, from 1.</summary>
    Public ReadOnly PermissionNames As String() = {"b_serverinstance_info_view", "b_serverinstance_modify_settings",
        "b_virtualserver_info_view", "b_virtualserver_modify_name", "b_channel_create_permanent", "i_client_talk_power"}

    ''' <summary>Type 2 are the query groups, type 1 the regular ones; the admin is in "Admin Server Query".</summary>
    Public ReadOnly Groups As New List(Of Group) From {
        New Group(1, "Guest Server Query", 2, "b_serverinstance_info_view"),
        New Group(2, "Admin Server Query", 2, "b_serverinstance_info_view", "b_serverinstance_modify_settings", "b_virtualserver_info_view"),
        New Group(6, "Server Admin", 1, "b_virtualserver_info_view", "b_virtualserver_modify_name", "b_channel_create_permanent", "i_client_talk_power"),
        New Group(7, "Normal", 1, "b_virtualserver_info_view", "i_client_talk_power"),
        New Group(8, "Guest", 1, "b_virtualserver_info_view")}

    Sub New()
        Groups(1).Members.Add(1)
    End Sub

    Function Unix(time As DateTime) As Long
        Return CLng((time - New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds)
    End Function

    Function Uptime() As Long
        Return CLng((DateTime.UtcNow - Started).TotalSeconds)
    End Function

    ''' <summary>Logged-in query clients that use the virtual server.</summary>
    Function ClientsOnline() As Integer
        Return Sessions.Where(Function(s) s.LoggedIn AndAlso s.ServerId = 1).Count()
    End Function

    Class Group
        Public ReadOnly Id As UInteger
        Public ReadOnly Name As String
        Public ReadOnly Type As Integer
        Public ReadOnly Permissions As String()
        Public ReadOnly Members As New HashSet(Of UInteger)
        Sub New(id As UInteger, name As String, type As Integer, ParamArray permissions As String())
            Me.Id = id
            Me.Name = name
            Me.Type = type
            Me.Permissions = permissions
        End Sub
    End Class
End Module
