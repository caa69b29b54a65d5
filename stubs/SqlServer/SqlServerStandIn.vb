' Stand-in for Microsoft SQL Server, which no registry serves. It speaks as much of the TDS protocol
' as System.Data.SqlClient uses for what WWS_Batch sends: pre-login (no encryption), login, and the
' parameterized INSERT INTO table (columns) VALUES (@parameters) that sp_executesql carries.
' Each table is a file <table>.csv in the data folder whose first line names its columns (";"
' between them); an insert appends one line. Unknown tables and columns get SQL Server's errors
' 208 and 207; any other statement gets an error.
'
' Usage: SqlServerStandIn PORT DATAFOLDER   (listens on 127.0.0.1 only)
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' Main accepts connections and hands each client to Serve on its own background thread, and Serve
''' answers one TDS message at a time until the client closes. RPC messages go through RpcAnswer,
''' which decodes the sp_executesql parameters, and then through Insert, which appends the row.
''' TableLock makes the file lookup and the append of one insert finish before another client thread
''' starts its own.
''' </summary>
Module SqlServerStandIn

    Private DataFolder As String
    Private ReadOnly TableLock As New Object

    ''' <summary>
    ''' An error that goes back to the client as an ERROR token with SQL Server's number.
    ''' </summary>
    Private Class SqlFault
        Inherits Exception

        Public ReadOnly Number As Integer

        Public Sub New(ByVal number As Integer, ByVal message As String)
            MyBase.New(message)
            Me.Number = number
        End Sub
    End Class

    Sub Main(ByVal args() As String)
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: SqlServerStandIn PORT DATAFOLDER")
            Environment.Exit(2)
        End If
        DataFolder = args(1)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & args(0) & ", tables in " & DataFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message() As Byte = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 ' PRELOGIN: encryption not supported
                            Send(stream, New Byte() {1, 0, 6, 0, 1, &HFF, 2})
                        Case &H10 ' LOGIN7
                            ' The LOGIN7 message is not read at all, so any user name and password
                            ' log in, unlike SQL Server, which checks the credentials and refuses
                            ' a failed login with error 18456.
                            Send(stream, LoginAnswer())
                        Case &H3 ' RPC
                            Send(stream, RpcAnswer(message))
                        Case Else
                            Send(stream, ErrorAnswer(New SqlFault(50000, "The SQL Server stand-in does not handle TDS message type " & type & "."), &HFD))
                    End Select
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Reads one client message, which may span several packets; Nothing when the client is gone.
    ''' </summary>
    Private Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header() As Byte = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim payload() As Byte = ReadExactly(stream, (header(2) * 256 + header(3)) - 8)
            If payload Is Nothing Then Return Nothing
            message.Write(payload, 0, payload.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal stream As Stream, ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        Do While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        Loop
        Return buffer
    End Function

    ''' <summary>
    ''' Sends a server message as one tabular-result packet.
    ''' </summary>
    Private Sub Send(ByVal stream As Stream, ByVal tokens() As Byte)
        Dim length As Integer = tokens.Length + 8
        Dim packet(length - 1) As Byte
        packet(0) = 4
        packet(1) = 1
        packet(2) = CByte(length >> 8)
        packet(3) = CByte(length And &HFF)
        packet(6) = 1
        Array.Copy(tokens, 0, packet, 8, tokens.Length)
        stream.Write(packet, 0, packet.Length)
    End Sub

    Private Function LoginAnswer() As Byte()
        Dim programName() As Byte = Encoding.Unicode.GetBytes("SQL Server stand-in")
        Dim tokens As New MemoryStream()
        Dim w As New BinaryWriter(tokens)
        w.Write(New Byte() {&HE3, 8, 0, 7, 5, 9, 4, &HD0, 0, &H34, 0}) ' ENVCHANGE: collation
        w.Write(CByte(&HAD)) ' LOGINACK
        w.Write(CUShort(1 + 4 + 1 + programName.Length + 4))
        w.Write(New Byte() {1, &H74, 0, 0, 4, CByte(programName.Length \ 2)})
        w.Write(programName)
        w.Write(New Byte() {&HF, 0, 7, &HD0})
        WriteDone(w, &HFD, 0, 0)
        Return tokens.ToArray()
    End Function

    Private Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As UShort, ByVal rowCount As ULong)
        w.Write(token)
        w.Write(status)
        w.Write(CUShort(If(token = &HFE, &HC3, 0)))
        w.Write(rowCount)
    End Sub

    Private Function ErrorAnswer(ByVal fault As SqlFault, ByVal doneToken As Byte) As Byte()
        Dim text() As Byte = Encoding.Unicode.GetBytes(fault.Message)
        Dim server() As Byte = Encoding.Unicode.GetBytes("standin")
        Dim tokens As New MemoryStream()
        Dim w As New BinaryWriter(tokens)
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length + 1 + server.Length + 1 + 4))
        w.Write(fault.Number)
        w.Write(CByte(1)) ' state
        w.Write(CByte(16)) ' class
        w.Write(CUShort(text.Length \ 2))
        w.Write(text)
        w.Write(CByte(server.Length \ 2))
        w.Write(server)
        w.Write(CByte(0)) ' no procedure
        w.Write(1) ' line
        WriteDone(w, doneToken, 2, 0)
        Return tokens.ToArray()
    End Function

    ''' <summary>
    ''' Runs an sp_executesql call: statement, declarations, then the named parameters.
    ''' </summary>
    Private Function RpcAnswer(ByVal message() As Byte) As Byte()
        Try
            Dim r As New BinaryReader(New MemoryStream(message))
            r.ReadBytes(r.ReadInt32() - 4) ' ALL_HEADERS
            Dim nameLength As UShort = r.ReadUInt16()
            Dim procedure As String = If(nameLength = &HFFFF, "#" & r.ReadUInt16(), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
            ' Procedure id 10 is sp_executesql when the client sends the id instead of the name.
            ' Unlike SQL Server, which runs any stored procedure that exists, every other
            ' procedure gets error 2812 here.
            If procedure <> "#10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New SqlFault(2812, "Could not find stored procedure '" & procedure & "'.")
            End If
            r.ReadUInt16() ' option flags
            Dim statement As String = ReadParameter(r).Value
            ReadParameter(r) ' declarations
            Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Do While r.BaseStream.Position < r.BaseStream.Length
                Dim parameter As KeyValuePair(Of String, String) = ReadParameter(r)
                values(parameter.Key) = parameter.Value
            Loop

            Insert(statement, values)
            Dim tokens As New MemoryStream()
            WriteDone(New BinaryWriter(tokens), &HFE, &H10, 1)
            Return tokens.ToArray()
        Catch fault As SqlFault
            Return ErrorAnswer(fault, &HFE)
        End Try
    End Function

    ''' <summary>
    ''' Reads one RPC parameter of type NVARCHAR or NCHAR, with its value (Nothing for NULL).
    ''' </summary>
    Private Function ReadParameter(ByVal r As BinaryReader) As KeyValuePair(Of String, String)
        Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
        r.ReadByte() ' status
        Dim type As Byte = r.ReadByte()
        ' SQL Server accepts parameters of any type, but here an int, datetime or other
        ' non-character parameter ends the call with an error.
        If type <> &HE7 AndAlso type <> &HEF Then Throw New SqlFault(50000, "The SQL Server stand-in takes only nvarchar parameters.")
        Dim maxLength As UShort = r.ReadUInt16()
        r.ReadBytes(5) ' collation
        Dim data As New MemoryStream()
        If maxLength = &HFFFF Then ' nvarchar(max): PLP chunks
            If r.ReadUInt64() = ULong.MaxValue Then Return New KeyValuePair(Of String, String)(name, Nothing)
            Dim chunk As UInteger = r.ReadUInt32()
            Do While chunk > 0
                data.Write(r.ReadBytes(CInt(chunk)), 0, CInt(chunk))
                chunk = r.ReadUInt32()
            Loop
        Else
            Dim length As UShort = r.ReadUInt16()
            If length = &HFFFF Then Return New KeyValuePair(Of String, String)(name, Nothing)
            data.Write(r.ReadBytes(length), 0, length)
        End If
        Return New KeyValuePair(Of String, String)(name, Encoding.Unicode.GetString(data.ToArray()))
    End Function

    ''' <summary>
    ''' Appends one line to the table's file, with each value under its column.
    ''' </summary>
    Private Sub Insert(ByVal statement As String, ByVal values As Dictionary(Of String, String))
        ' The two lists are split at commas, so a value list may name only parameters. Unlike SQL
        ' Server, which takes literals and expressions there, a literal such as 'x' is looked up
        ' as a parameter name and gets error 137.
        Dim m As Match = Regex.Match(statement, "^\s*INSERT\s+INTO\s+\[?(\w+)\]?\s*\(([^)]*)\)\s*VALUES\s*\(([^)]*)\)\s*;?\s*$", RegexOptions.IgnoreCase)
        If Not m.Success Then Throw New SqlFault(50000, "The SQL Server stand-in handles only INSERT INTO table (columns) VALUES (@parameters).")
        Dim table As String = m.Groups(1).Value
        Dim columns() As String = m.Groups(2).Value.Split(","c).Select(Function(c) c.Trim().Trim("["c, "]"c)).ToArray()
        Dim names() As String = m.Groups(3).Value.Split(","c).Select(Function(v) v.Trim()).ToArray()
        If columns.Length <> names.Length Then Throw New SqlFault(109, "There are more columns in the INSERT statement than values specified in the VALUES clause.")

        SyncLock TableLock
            Dim tableFile As String = Directory.GetFiles(DataFolder, "*.csv").FirstOrDefault(Function(f) Path.GetFileNameWithoutExtension(f).Equals(table, StringComparison.OrdinalIgnoreCase))
            If tableFile Is Nothing Then Throw New SqlFault(208, "Invalid object name '" & table & "'.")
            Dim header As List(Of String) = File.ReadLines(tableFile).First().Split(";"c).Select(Function(c) c.Trim()).ToList()
            Dim row(header.Count - 1) As String
            For i As Integer = 0 To columns.Length - 1
                Dim index As Integer = header.FindIndex(Function(c) c.Equals(columns(i), StringComparison.OrdinalIgnoreCase))
                If index < 0 Then Throw New SqlFault(207, "Invalid column name '" & columns(i) & "'.")
                If Not values.ContainsKey(names(i)) Then Throw New SqlFault(137, "Must declare the scalar variable """ & names(i) & """.")
                row(index) = Quote(values(names(i)))
            Next
            ' Nothing checks column types, NOT NULL or keys. Every value is stored as text, and
            ' columns left out of the statement stay empty.
            File.AppendAllText(tableFile, String.Join(";", row) & vbLf)
        End SyncLock
    End Sub

    Private Function Quote(ByVal value As String) As String
        If value Is Nothing Then Return ""
        If value.IndexOfAny(New Char() {";"c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return value
        Return """" & value.Replace("""", """""") & """"
    End Function

End Module
