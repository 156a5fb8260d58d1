' Stand-in for SQL Server: listens on 127.0.0.1:1433 and speaks just enough TDS for SqlClient.
' It takes Windows and SQL logins as given, refuses one whose database is neither master nor
' attached, and runs only sp_attach_db and sp_detach_db, keeping the attached databases in
' memory while it runs. Any other batch gets an error.
Module Program
    Private Const ServerName As String = "SQL Server stand-in"
    Private ReadOnly ServerNameBytes As Byte() = Encoding.Unicode.GetBytes(ServerName)
    ' A string literal, N'...' or '...', in which a doubled quote stands for one.
    Private Const Literal As String = "N?'((?:[^']|'')*)'"
    Private ReadOnly Attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Sub Main()
        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Console.WriteLine(ServerName & " listening on 127.0.0.1:1433")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New MemoryStream
                    Dim w As New BinaryWriter(reply)
                    Select Case type
                        Case &H12
                            ' PRELOGIN: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS.
                            w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                                                15, 0, 7, &HD0, 0, 0, 2, 0, 0})
                        Case &H10
                            Login(w, message)
                        Case &H1
                            RunBatch(w, message)
                        Case &H6
                            WriteDone(w, &H20)
                        Case Else
                            Exit Do
                    End Select
                    Send(stream, reply.ToArray())
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ' Reads the packets of one message; Nothing when the client has gone.
    Private Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExactly(stream, header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadExactly(stream, body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadExactly(ByVal stream As Stream, ByVal buffer As Byte()) As Boolean
        Dim count = 0
        While count < buffer.Length
            Dim read = stream.Read(buffer, count, buffer.Length - count)
            If read = 0 Then Return False
            count += read
        End While
        Return True
    End Function

    Private Sub Send(ByVal stream As Stream, ByVal payload As Byte())
        Dim length = payload.Length + 8
        stream.Write(New Byte() {4, 1, CByte(length >> 8), CByte(length And &HFF), 0, 0, 1, 0}, 0, 8)
        stream.Write(payload, 0, payload.Length)
    End Sub

    Private Sub Login(ByVal w As BinaryWriter, ByVal message As Byte())
        ' Initial Catalog is the LOGIN7 field whose offset and length stand at 68.
        Dim database = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        SyncLock Attached
            If database <> "" AndAlso Not database.Equals("master", StringComparison.OrdinalIgnoreCase) AndAlso Not Attached.Contains(database) Then
                WriteError(w, 4060, "Cannot open database """ & database & """ requested by the login. The login failed.")
                Return
            End If
        End SyncLock
        ' Only LOGINACK and DONE answer a login here. SQL Server also sends ENVCHANGE tokens, such
        ' as the current database, before its DONE.
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + ServerNameBytes.Length + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        w.Write(CByte(ServerName.Length))
        w.Write(ServerNameBytes)
        w.Write(New Byte() {15, 0, 7, &HD0})
        WriteDone(w, 0)
    End Sub

    Private Sub RunBatch(ByVal w As BinaryWriter, ByVal message As Byte())
        Dim headers = BitConverter.ToInt32(message, 0)
        Dim sql = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        Dim values = Regex.Matches(sql, Literal).Cast(Of Match).Select(Function(m) m.Groups(1).Value.Replace("''", "'")).ToList()
        SyncLock Attached
            ' This takes sp_attach_db only with exactly a name and two file paths as literals. SQL
            ' Server accepts one to sixteen files.
            If Regex.IsMatch(sql, "^\s*EXEC\s+sp_attach_db\s", RegexOptions.IgnoreCase) AndAlso values.Count = 3 Then
                ' Only existence is checked here. SQL Server also reads each file and refuses one
                ' that is not a database file, such as an empty one.
                Dim missing = values.Skip(1).FirstOrDefault(Function(file) Not IO.File.Exists(file))
                If missing IsNot Nothing Then
                    WriteError(w, 5120, "Unable to open the physical file """ & missing & """. Operating system error 2: ""2(The system cannot find the file specified.)"".")
                ElseIf Not Attached.Add(values(0)) Then
                    WriteError(w, 1801, "Database '" & values(0) & "' already exists. Choose a different database name.")
                Else
                    WriteDone(w, 0)
                End If
            ElseIf Regex.IsMatch(sql, "^\s*EXEC\s+sp_detach_db\s", RegexOptions.IgnoreCase) AndAlso values.Count > 0 Then
                If Attached.Remove(values(0)) Then
                    WriteDone(w, 0)
                Else
                    WriteError(w, 15010, "The database '" & values(0) & "' does not exist. Supply a valid database name.")
                End If
            Else
                WriteError(w, 50000, "The SQL Server stand-in runs only sp_attach_db and sp_detach_db.")
            End If
        End SyncLock
    End Sub

    ' ERROR token (class 16), then DONE with its error bit.
    Private Sub WriteError(ByVal w As BinaryWriter, ByVal number As Integer, ByVal text As String)
        Dim message = Encoding.Unicode.GetBytes(text)
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length + 1 + ServerNameBytes.Length + 1 + 4))
        w.Write(number)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(text.Length))
        w.Write(message)
        w.Write(CByte(ServerName.Length))
        w.Write(ServerNameBytes)
        w.Write(CByte(0))
        w.Write(1)
        WriteDone(w, 2)
    End Sub

    Private Sub WriteDone(ByVal w As BinaryWriter, ByVal status As Integer)
        w.Write(CByte(&HFD))
        w.Write(CUShort(status))
        w.Write(CUShort(0))
        w.Write(0L)
    End Sub
End Module
