' Stand-in for the voice server's query library (TS3QueryLib.Core): the typed commands, each sent
' as the query protocol's text command over the dispatcher's connection.
Imports TS3QueryLib.Core.CommandHandling
Imports TS3QueryLib.Core.Common.Responses
Imports TS3QueryLib.Core.Communication
Imports TS3QueryLib.Core.Server.Entities
Imports TS3QueryLib.Core.Server.Responses

Namespace TS3QueryLib.Core.Server

    Public Class QueryRunner
        Implements IDisposable

        Private ReadOnly dispatcher As AsyncTcpDispatcher
        Public ReadOnly Property IsDisposed As Boolean

        Public Sub New(dispatcher As AsyncTcpDispatcher)
            Me.dispatcher = dispatcher
        End Sub

        Public Function SendRaw(commandLine As String) As String
            Return dispatcher.Send(commandLine)
        End Function

        Private Function Run(name As String, ParamArray parameters As Object()) As SimpleResponse
            Return New SimpleResponse(SendRaw(Command.Build(name, parameters)))
        End Function

        Public Function Login(userName As String, password As String) As SimpleResponse
            Return Run("login", "client_login_name", userName, "client_login_password", password)
        End Function

        Public Function SelectVirtualServerById(serverId As UInteger) As SimpleResponse
            Return Run("use", "sid", serverId)
        End Function

        Public Function StartVirtualServer(serverId As UInteger) As SimpleResponse
            Return Run("serverstart", "sid", serverId)
        End Function

        Public Function StopVirtualServer(serverId As UInteger) As SimpleResponse
            Return Run("serverstop", "sid", serverId)
        End Function

        Public Function GetVersion() As VersionResponse
            Return New VersionResponse(SendRaw("version"))
        End Function

        Public Function GetServerInfo() As ServerInfoResponse
            Return New ServerInfoResponse(SendRaw("serverinfo"))
        End Function

        Public Function GetInstanceInfo() As InstanceInfoResponse
            Return New InstanceInfoResponse(SendRaw("instanceinfo"))
        End Function

        Public Function AddServerGroup(name As String) As SimpleResponse
            Return Run("servergroupadd", "name", name)
        End Function

        Public Function DeleteServerGroup(serverGroupId As UInteger, force As Boolean) As SimpleResponse
            Return Run("servergroupdel", "sgid", serverGroupId, "force", If(force, 1, 0))
        End Function

        Public Function AddClientToServerGroup(clientDatabaseId As UInteger, serverGroupId As UInteger) As SimpleResponse
            Return Run("servergroupaddclient", "sgid", serverGroupId, "cldbid", clientDatabaseId)
        End Function

        Public Function DeleteClientFromServerGroup(serverGroupId As UInteger, clientDatabaseId As UInteger) As SimpleResponse
            Return Run("servergroupdelclient", "sgid", serverGroupId, "cldbid", clientDatabaseId)
        End Function

        Public Function GetServerGroupPermissionList(serverGroupId As UInteger, returnNames As Boolean) As List(Of Permission)
            Dim line As String = Command.Build("servergrouppermlist", "sgid", serverGroupId) & If(returnNames, " -permsid", "")
            Return New SimpleResponse(SendRaw(line)).Items(AddressOf Permission.Parse)
        End Function

        Public Function DeleteChannel(channelId As UInteger) As SimpleResponse
            Return Run("channeldelete", "cid", channelId, "force", 1)
        End Function

        Public Function GetChannelInfo(channelId As UInteger) As SimpleResponse
            Return Run("channelinfo", "cid", channelId)
        End Function

        Public Function GetClientIdsByUniqueId(uniqueId As String) As SimpleResponse
            Return Run("clientgetids", "cluid", uniqueId)
        End Function

        Public Function GetServerList() As List(Of ServerListItem)
            Return New SimpleResponse(SendRaw("serverlist")).Items(AddressOf ServerListItem.Parse)
        End Function

        Public Function GetClientDatabaseList() As List(Of ClientDbEntry)
            Return New SimpleResponse(SendRaw("clientdblist")).Items(AddressOf ClientDbEntry.Parse)
        End Function

        Public Function GetChannelList() As List(Of ChannelListEntry)
            Return New SimpleResponse(SendRaw("channellist")).Items(AddressOf ChannelListEntry.Parse)
        End Function

        Public Function GetServerGroupList() As List(Of ServerGroup)
            Return New SimpleResponse(SendRaw("servergrouplist")).Items(AddressOf ServerGroup.Parse)
        End Function

        ''' <summary>Closes the connection; commands sent afterwards get no reply.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If IsDisposed Then Return
            _IsDisposed = True
            dispatcher.Disconnect()
        End Sub
    End Class
End Namespace
