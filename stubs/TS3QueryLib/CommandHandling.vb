' Stand-in for the voice server's query library (TS3QueryLib.Core), written from the calls that
' the program makes. This part builds the text commands and reads the replies of the query
' protocol: "key=value" pairs separated by spaces, records separated by "|", and a closing
' "error id=… msg=…" line.
Imports System.Text

Namespace TS3QueryLib.Core.CommandHandling

    Public Module Command

        Private ReadOnly Escapes As String()() = {
            New String() {"\", "\\"}, New String() {"/", "\/"}, New String() {" ", "\s"},
            New String() {"|", "\p"}, New String() {vbLf, "\n"}, New String() {vbCr, "\r"},
            New String() {vbTab, "\t"}}

        Public Function Escape(text As String) As String
            Dim result As New StringBuilder()
            For Each c As Char In If(text, "")
                Dim pair = Escapes.FirstOrDefault(Function(e) e(0) = c)
                result.Append(If(pair Is Nothing, CStr(c), pair(1)))
            Next
            Return result.ToString()
        End Function

        Public Function Unescape(text As String) As String
            Dim result As New StringBuilder()
            Dim i As Integer = 0
            While i < text.Length
                Dim pair = If(text(i) = "\"c AndAlso i + 1 < text.Length,
                              Escapes.FirstOrDefault(Function(e) e(1) = text.Substring(i, 2)), Nothing)
                If pair Is Nothing Then
                    result.Append(text(i))
                    i += 1
                Else
                    result.Append(pair(0))
                    i += 2
                End If
            End While
            Return result.ToString()
        End Function

        ''' <summary>Builds "name key=value …"; parameters come as key, value, key, value.</summary>
        Public Function Build(name As String, ParamArray parameters As Object()) As String
            Dim line As New StringBuilder(name)
            For i As Integer = 0 To parameters.Length - 2 Step 2
                line.Append(" ").Append(parameters(i)).Append("=").Append(Escape(Convert.ToString(parameters(i + 1), Globalization.CultureInfo.InvariantCulture)))
            Next
            Return line.ToString()
        End Function

        ''' <summary>One dictionary per "|"-separated record; a key without "=" maps to "".</summary>
        Public Function ParseRecords(text As String) As List(Of Dictionary(Of String, String))
            Dim records As New List(Of Dictionary(Of String, String))
            For Each record As String In text.Split("|"c)
                Dim fields As New Dictionary(Of String, String)
                For Each field As String In record.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    Dim cut As Integer = field.IndexOf("="c)
                    If cut < 0 Then
                        fields(field) = ""
                    Else
                        fields(field.Substring(0, cut)) = Unescape(field.Substring(cut + 1))
                    End If
                Next
                If fields.Count > 0 Then records.Add(fields)
            Next
            Return records
        End Function
    End Module
End Namespace
