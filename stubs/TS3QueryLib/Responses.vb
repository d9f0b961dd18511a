' Stand-in for the voice server's query library (TS3QueryLib.Core): reply and entity types, each
' filled from the "key=value" fields of the server's reply.
Imports System.Globalization
Imports TS3QueryLib.Core.CommandHandling

Namespace TS3QueryLib.Core
    Public Enum ServerStatus
        Unknown
        Online
        Offline
    End Enum
End Namespace

Namespace TS3QueryLib.Core.Common
    Public Class EventArgs(Of T)
        Inherits System.EventArgs
        Public ReadOnly Property Value As T
        Public Sub New(value As T)
            Me.Value = value
        End Sub
    End Class

    ''' <summary>Reads the fields of one reply record; a missing key gives Nothing or 0.</summary>
    Public Class Fields
        Private ReadOnly values As Dictionary(Of String, String)
        Public Sub New(values As Dictionary(Of String, String))
            Me.values = values
        End Sub
        Public Function Text(key As String) As String
            Dim value As String = Nothing
            values.TryGetValue(key, value)
            Return value
        End Function
        Public Function Number(key As String) As Double
            Dim value As Double
            Double.TryParse(Text(key), NumberStyles.Float, CultureInfo.InvariantCulture, value)
            Return value
        End Function
        Public Function UnixTime(key As String) As DateTime
            Return New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddSeconds(Number(key))
        End Function
    End Class
End Namespace

Namespace TS3QueryLib.Core.Common.Responses
    ''' <summary>A reply: its raw text and its closing "error id=… msg=…" line.</summary>
    Public Class SimpleResponse
        Public ReadOnly Property ResponseText As String
        Public ReadOnly Property ErrorId As Integer
        Public ReadOnly Property StatusText As String
        Protected ReadOnly Records As New List(Of Fields)

        ''' <summary>Nothing as the reply text stands for a connection that is gone.</summary>
        Public Sub New(responseText As String)
            Me.ResponseText = responseText
            If responseText Is Nothing Then
                ErrorId = -1
                StatusText = "connection closed"
                Return
            End If
            Dim lines As String() = responseText.Split(New String() {vbCrLf}, StringSplitOptions.None)
            Dim status As New Fields(Command.ParseRecords(lines.Last()).First())
            ErrorId = CInt(status.Number("id"))
            StatusText = status.Text("msg")
            For Each record In Command.ParseRecords(String.Join("", lines.Take(lines.Length - 1)))
                Records.Add(New Fields(record))
            Next
        End Sub

        Public ReadOnly Property IsErroneous As Boolean
            Get
                Return ErrorId <> 0
            End Get
        End Property

        Public ReadOnly Property ErrorMessage As String
            Get
                Return If(IsErroneous, StatusText, Nothing)
            End Get
        End Property

        ''' <summary>The first record's fields; an empty set when the reply holds none.</summary>
        Protected ReadOnly Property First As Fields
            Get
                Return If(Records.Count = 0, New Fields(New Dictionary(Of String, String)), Records(0))
            End Get
        End Property

        Public Function Items(Of T)(make As Func(Of Fields, T)) As List(Of T)
            Return Records.Select(make).ToList()
        End Function
    End Class
End Namespace

Namespace TS3QueryLib.Core.Server.Responses
    Public Class VersionResponse
        Inherits Common.Responses.SimpleResponse
        Public Sub New(responseText As String)
            MyBase.New(responseText)
        End Sub
        Public ReadOnly Property Version As String
            Get
                Return First.Text("version")
            End Get
        End Property
        Public ReadOnly Property Platform As String
            Get
                Return First.Text("platform")
            End Get
        End Property
        Public ReadOnly Property Build As String
            Get
                Return First.Text("build")
            End Get
        End Property
    End Class

    Public Class InstanceInfoResponse
        Inherits Common.Responses.SimpleResponse
        Public Sub New(responseText As String)
            MyBase.New(responseText)
        End Sub
        Public ReadOnly Property DatabaseVersion As UInteger
            Get
                Return CUInt(First.Number("serverinstance_database_version"))
            End Get
        End Property
    End Class

    Public Class ServerInfoResponse
        Inherits Common.Responses.SimpleResponse
        Public Sub New(responseText As String)
            MyBase.New(responseText)
        End Sub
        Public ReadOnly Property Name As String
            Get
                Return First.Text("virtualserver_name")
            End Get
        End Property
        Public ReadOnly Property Version As String
            Get
                Return First.Text("virtualserver_version")
            End Get
        End Property
        Public ReadOnly Property WelcomeMessage As String
            Get
                Return First.Text("virtualserver_welcomemessage")
            End Get
        End Property
        Public ReadOnly Property HostMessage As String
            Get
                Return First.Text("virtualserver_hostmessage")
            End Get
        End Property
        Public ReadOnly Property NumberOfClientsOnline As UInteger
            Get
                Return CUInt(First.Number("virtualserver_clientsonline"))
            End Get
        End Property
        Public ReadOnly Property ChannelsOnline As UInteger
            Get
                Return CUInt(First.Number("virtualserver_channelsonline"))
            End Get
        End Property
        Public ReadOnly Property ClientConnections As ULong
            Get
                Return CULng(First.Number("virtualserver_client_connections"))
            End Get
        End Property
        Public ReadOnly Property TotalPing As Double
            Get
                Return First.Number("virtualserver_total_ping")
            End Get
        End Property
        Public ReadOnly Property Uptime As TimeSpan
            Get
                Return TimeSpan.FromSeconds(First.Number("virtualserver_uptime"))
            End Get
        End Property
        Public ReadOnly Property DateCreatedUtc As DateTime
            Get
                Return First.UnixTime("virtualserver_created")
            End Get
        End Property
        Public ReadOnly Property MaxDownloadTotalBandwidth As ULong
            Get
                Return CULng(First.Number("virtualserver_max_download_total_bandwidth"))
            End Get
        End Property
        Public ReadOnly Property MaxUploadTotalBandwidth As ULong
            Get
                Return CULng(First.Number("virtualserver_max_upload_total_bandwidth"))
            End Get
        End Property
        Public ReadOnly Property TotalBytesDownloaded As ULong
            Get
                Return CULng(First.Number("virtualserver_total_bytes_downloaded"))
            End Get
        End Property
        Public ReadOnly Property TotalBytesUploaded As ULong
            Get
                Return CULng(First.Number("virtualserver_total_bytes_uploaded"))
            End Get
        End Property
        Public ReadOnly Property ServerStatus As ServerStatus
            Get
                Select Case First.Text("virtualserver_status")
                    Case "online" : Return ServerStatus.Online
                    Case "offline" : Return ServerStatus.Offline
                    Case Else : Return ServerStatus.Unknown
                End Select
            End Get
        End Property
    End Class
End Namespace

Namespace TS3QueryLib.Core.Server.Entities
    Public Class ServerListItem
        Public Property ServerId As UInteger
        Public Property ServerName As String
        Public Property ServerMaximumClientsAllowed As UInteger
        Public Property ServerNumberOfClientsOnline As UInteger
        Public Property ServerPort As UShort
        Public Property ServerUptime As TimeSpan
        Public Shared Function Parse(f As Common.Fields) As ServerListItem
            Return New ServerListItem With {.ServerId = CUInt(f.Number("virtualserver_id")), .ServerName = f.Text("virtualserver_name"),
                .ServerMaximumClientsAllowed = CUInt(f.Number("virtualserver_maxclients")), .ServerNumberOfClientsOnline = CUInt(f.Number("virtualserver_clientsonline")),
                .ServerPort = CUShort(f.Number("virtualserver_port")), .ServerUptime = TimeSpan.FromSeconds(f.Number("virtualserver_uptime"))}
        End Function
    End Class

    Public Class ClientDbEntry
        Public Property DatabaseId As UInteger
        Public Property NickName As String
        Public Property UniqueId As String
        Public Property LastIP As String
        Public Property LastConnected As DateTime
        Public Shared Function Parse(f As Common.Fields) As ClientDbEntry
            Return New ClientDbEntry With {.DatabaseId = CUInt(f.Number("cldbid")), .NickName = f.Text("client_nickname"),
                .UniqueId = f.Text("client_unique_identifier"), .LastIP = f.Text("client_lastip"), .LastConnected = f.UnixTime("client_lastconnected")}
        End Function
    End Class

    Public Class ChannelListEntry
        Public Property ChannelId As UInteger
        Public Property Name As String
        Public Property TotalClients As Integer
        Public Property NeededSubscribePower As Integer
        ''' <summary>Spacers are channels named "[…spacer…]".</summary>
        Public ReadOnly Property IsSpacer As Boolean
            Get
                Return Name IsNot Nothing AndAlso Text.RegularExpressions.Regex.IsMatch(Name, "^\[[^\]]*spacer[^\]]*\]", Text.RegularExpressions.RegexOptions.IgnoreCase)
            End Get
        End Property
        Public Shared Function Parse(f As Common.Fields) As ChannelListEntry
            Return New ChannelListEntry With {.ChannelId = CUInt(f.Number("cid")), .Name = f.Text("channel_name"),
                .TotalClients = CInt(f.Number("total_clients")), .NeededSubscribePower = CInt(f.Number("channel_needed_subscribe_power"))}
        End Function
    End Class

    Public Class ServerGroup
        Public Property Id As UInteger
        Public Property Name As String
        Public Property IconId As Long
        Public Shared Function Parse(f As Common.Fields) As ServerGroup
            Return New ServerGroup With {.Id = CUInt(f.Number("sgid")), .Name = f.Text("name"), .IconId = CLng(f.Number("iconid"))}
        End Function
    End Class

    Public Class Permission
        Public Property Id As UInteger
        Public Property Value As Integer
        Public Property Negated As Boolean
        Public Shared Function Parse(f As Common.Fields) As Permission
            Return New Permission With {.Id = CUInt(f.Number("permid")), .Value = CInt(f.Number("permvalue")), .Negated = f.Number("permnegated") <> 0}
        End Function
    End Class
End Namespace
