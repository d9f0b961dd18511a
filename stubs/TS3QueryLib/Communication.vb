' Stand-in for the voice server's query library (TS3QueryLib.Core): the connection to the query
' port. Connect and every command run on the caller's thread, and the events are raised there.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports TS3QueryLib.Core.Common
Imports TS3QueryLib.Core.Common.Responses

Namespace TS3QueryLib.Core.Communication

    Public Class SocketErrorEventArgs
        Inherits System.EventArgs
        Public ReadOnly Property SocketError As SocketError
        Public Sub New(socketError As SocketError)
            Me.SocketError = socketError
        End Sub
    End Class

    Public Class AsyncTcpDispatcher
        Public Event ReadyForSendingCommands As EventHandler
        Public Event ServerClosedConnection As EventHandler
        Public Event BanDetected As EventHandler(Of EventArgs(Of SimpleResponse))
        Public Event SocketError As EventHandler(Of SocketErrorEventArgs)

        Private ReadOnly host As String
        Private ReadOnly port As UShort
        Private client As TcpClient
        Private reader As StreamReader
        Private writer As StreamWriter

        Public Sub New(host As String, port As UShort)
            Me.host = host
            Me.port = port
        End Sub

        ''' <summary>Opens the socket and reads the greeting; an error line instead of it is a ban.</summary>
        Public Sub Connect()
            Try
                client = New TcpClient()
                client.Connect(host, port)
                client.ReceiveTimeout = 10000
                reader = New StreamReader(client.GetStream(), New UTF8Encoding(False))
                writer = New StreamWriter(client.GetStream(), New UTF8Encoding(False)) With {.AutoFlush = True, .NewLine = vbLf}
                Dim greeting As String = ReadLine()
                If greeting Is Nothing Then
                    Close()
                    RaiseEvent ServerClosedConnection(Me, System.EventArgs.Empty)
                ElseIf greeting.StartsWith("error ") Then
                    Close()
                    RaiseEvent BanDetected(Me, New EventArgs(Of SimpleResponse)(New SimpleResponse(greeting)))
                Else
                    ReadLine() ' welcome line
                    RaiseEvent ReadyForSendingCommands(Me, System.EventArgs.Empty)
                End If
            Catch ex As SocketException
                Close()
                RaiseEvent SocketError(Me, New SocketErrorEventArgs(ex.SocketErrorCode))
            End Try
        End Sub

        ''' <summary>
        ''' Sends one line and returns the reply up to and including its "error" line, or Nothing
        ''' when there is no connection (a lost one raises ServerClosedConnection).
        ''' </summary>
        Public Function Send(commandLine As String) As String
            If client Is Nothing Then Return Nothing
            Try
                writer.WriteLine(commandLine)
                Dim reply As New StringBuilder()
                Do
                    Dim line As String = ReadLine()
                    If line Is Nothing Then Throw New IOException("closed")
                    reply.Append(line)
                    If line.StartsWith("error ") Then Return reply.ToString()
                    reply.Append(vbCrLf)
                Loop
            Catch ex As IOException
                Close()
                RaiseEvent ServerClosedConnection(Me, System.EventArgs.Empty)
                Return Nothing
            End Try
        End Function

        ''' <summary>Says goodbye to the server and closes the socket without raising an event.</summary>
        Public Sub Disconnect()
            If client Is Nothing Then Return
            Try
                writer.WriteLine("quit")
            Catch ex As IOException
            End Try
            Close()
        End Sub

        ' Skips the empty lines that a "\n\r" line end leaves behind.
        Private Function ReadLine() As String
            Dim line As String
            Do
                line = reader.ReadLine()
            Loop While line IsNot Nothing AndAlso line.Trim() = ""
            Return line?.Trim()
        End Function

        Private Sub Close()
            client?.Close()
            client = Nothing
        End Sub
    End Class
End Namespace
