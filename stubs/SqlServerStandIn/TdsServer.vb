' Stand-in for SQL Server: answers the TDS 7.4 requests of System.Data.SqlClient on localhost
' (PRELOGIN without encryption, LOGIN7 with any SQL login, SQL batches, sp_executesql and
' transactions) and hands each statement to SQLite, where the data file is attached as "dbo".
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Data.SqlTypes

''' <summary>
''' Accepts TDS connections on the loopback address and serves each client on its own background
''' thread, answering each message by its type: prelogin, login, SQL batch, RPC and transaction
''' requests. Each session opens its own in-memory SQLite connection with the data file attached as
''' dbo. Statements run on SQLite after a few textual rewrites, not as T-SQL. Each reply is built
''' whole in a TdsWriter and then cut into packets. If the data file is missing at construction, it
''' is built from the setup SQL files, and stored dates and GUIDs are then brought to one text form.
''' </summary>
Public Class TdsServer

    Private ReadOnly listener As TcpListener
    Private ReadOnly databaseFile As String

    ' SQL_Latin1_General_CP1_CI_AS, sent after login and with every string column.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New(ByVal port As Integer, ByVal databaseFile As String, ByVal setupFiles As IEnumerable(Of String))
        Me.databaseFile = Path.GetFullPath(databaseFile)
        If Not File.Exists(Me.databaseFile) Then
            Using db As SqliteConnection = OpenDatabase()
                For Each setupFile As String In setupFiles
                    For Each statement As String In SplitStatements(File.ReadAllText(setupFile))
                        Using command As New SqliteCommand(Translate(statement), db)
                            command.ExecuteNonQuery()
                        End Using
                    Next
                Next
                NormalizeStoredValues(db)
            End Using
        End If
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
    End Sub

    Public ReadOnly Property Port() As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        Dim acceptThread As New Threading.Thread(AddressOf AcceptLoop)
        acceptThread.IsBackground = True
        acceptThread.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim session As New Threading.Thread(Sub() Serve(client))
                session.IsBackground = True
                session.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Function OpenDatabase() As SqliteConnection
        Dim db As New SqliteConnection("Data Source=:memory:")
        db.Open()
        Using attach As New SqliteCommand("ATTACH DATABASE @file AS dbo; PRAGMA foreign_keys = ON; PRAGMA busy_timeout = 10000;", db)
            attach.Parameters.Add(New SqliteParameter("@file", databaseFile))
            attach.ExecuteNonQuery()
        End Using
        Return db
    End Function

    ''' <summary>
    ''' Rows put in by SQL files may write dates and GUIDs in any form SQLite keeps as text; the
    ''' concurrency checks of the table adapters compare them with the form that parameters get.
    ''' </summary>
    Private Shared Sub NormalizeStoredValues(ByVal db As SqliteConnection)
        Dim updates As New List(Of String)
        Using tables As New SqliteCommand("SELECT name FROM dbo.sqlite_master WHERE type = 'table'", db), tableReader As SqliteDataReader = tables.ExecuteReader()
            While tableReader.Read()
                Dim table As String = tableReader.GetString(0)
                Using columns As New SqliteCommand("PRAGMA dbo.table_info([" & table & "])", db), columnReader As SqliteDataReader = columns.ExecuteReader()
                    While columnReader.Read()
                        Dim column As String = "[" & columnReader.GetString(1) & "]"
                        Select Case columnReader.GetString(2).ToLowerInvariant()
                            Case "datetime"
                                updates.Add("UPDATE dbo.[" & table & "] SET " & column & " = strftime('%Y-%m-%d %H:%M:%f', " & column & ") WHERE " & column & " IS NOT NULL")
                            Case "uniqueidentifier"
                                updates.Add("UPDATE dbo.[" & table & "] SET " & column & " = lower(" & column & ") WHERE " & column & " IS NOT NULL")
                        End Select
                    End While
                End Using
            End While
        End Using
        For Each update As String In updates
            Using command As New SqliteCommand(update, db)
                command.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ' ---- Session ---------------------------------------------------------------------------

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using connection As TcpClient = client, stream As NetworkStream = client.GetStream(), db As SqliteConnection = OpenDatabase()
                Dim type As Byte
                Dim message As Byte() = Nothing
                While ReadMessage(stream, type, message)
                    Dim reply As New TdsWriter()
                    Select Case type
                        Case &H12 : WritePreloginReply(reply)
                        ' Any LOGIN7 is accepted without being read, so the user name, password
                        ' and requested database are never checked; SQL Server answers a failed
                        ' login with an error instead.
                        Case &H10 : WriteLoginReply(reply)
                        Case &H1 : RunBatch(db, message, reply)
                        Case &H3 : RunRpc(db, message, reply)
                        Case &HE : RunTransactionRequest(db, message, reply)
                        Case &H6 : reply.WriteDone(&HFD, &H20, 0, 0)
                        Case Else : Exit While
                    End Select
                    reply.Send(stream)
                End While
            End Using
        Catch ex As IOException
            ' The client went away.
        Catch ex As SocketException
        End Try
    End Sub

    Private Shared Function ReadMessage(ByVal stream As Stream, ByRef type As Byte, ByRef message As Byte()) As Boolean
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(stream, header, 8) Then Return False
            type = header(0)
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim data(length - 9) As Byte
            If Not ReadExactly(stream, data, data.Length) Then Return False
            body.Write(data, 0, data.Length)
        Loop Until (header(1) And &H1) = &H1
        message = body.ToArray()
        Return True
    End Function

    Private Shared Function ReadExactly(ByVal stream As Stream, ByVal buffer As Byte(), ByVal count As Integer) As Boolean
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n = 0 Then Return False
            done += n
        End While
        Return True
    End Function

    Private Shared Sub WritePreloginReply(ByVal reply As TdsWriter)
        ' VERSION, ENCRYPTION (2 = not supported, so the session stays plain), INSTOPT, MARS.
        Dim options As Byte()() = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            reply.WriteByte(CByte(i))
            reply.WriteByte(CByte(offset >> 8)) : reply.WriteByte(CByte(offset And &HFF))
            reply.WriteByte(0) : reply.WriteByte(CByte(options(i).Length))
            offset += options(i).Length
        Next
        reply.WriteByte(&HFF)
        For Each data As Byte() In options
            reply.WriteBytes(data)
        Next
    End Sub

    Private Shared Sub WriteLoginReply(ByVal reply As TdsWriter)
        Dim name As Byte() = Encoding.Unicode.GetBytes("cSupport SQL stand-in")
        reply.WriteByte(&HAD)
        reply.WriteUInt16(1 + 4 + 1 + name.Length + 4)
        reply.WriteByte(1)
        reply.WriteBytes(New Byte() {&H74, 0, 0, &H4})
        reply.WriteByte(CByte(name.Length \ 2)) : reply.WriteBytes(name)
        reply.WriteBytes(New Byte() {11, 0, 0, 0})
        ' The database change names the same database whatever the login asked for, where SQL
        ' Server reports the database it actually switched to.
        reply.WriteEnvChange(1, TdsWriter.BVarChar("cSupport"), TdsWriter.BVarChar("master"))
        reply.WriteEnvChange(7, TdsWriter.BVarByte(Collation), TdsWriter.BVarByte(New Byte() {}))
        ' The packet size is fixed at 4096 and the client's requested size is ignored, where SQL
        ' Server agrees on a size with the client.
        reply.WriteEnvChange(4, TdsWriter.BVarChar("4096"), TdsWriter.BVarChar("4096"))
        reply.WriteDone(&HFD, 0, 0, 0)
    End Sub

    Private Shared Sub RunTransactionRequest(ByVal db As SqliteConnection, ByVal message As Byte(), ByVal reply As TdsWriter)
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        ' Every transaction gets the same descriptor, 1, where SQL Server gives each transaction
        ' its own.
        Dim descriptor As Byte() = BitConverter.GetBytes(1L)
        ' Only begin, commit and rollback are acted on, and the isolation level sent with a begin
        ' is never read; any other request type, such as a save point, gets only a DONE here.
        Select Case reader.ReadUInt16()
            Case 5
                ExecuteQuietly(db, "BEGIN")
                reply.WriteEnvChange(8, TdsWriter.BVarByte(descriptor), TdsWriter.BVarByte(New Byte() {}))
            Case 7
                ExecuteQuietly(db, "COMMIT")
                reply.WriteEnvChange(9, TdsWriter.BVarByte(New Byte() {}), TdsWriter.BVarByte(descriptor))
            Case 8
                ExecuteQuietly(db, "ROLLBACK")
                reply.WriteEnvChange(10, TdsWriter.BVarByte(New Byte() {}), TdsWriter.BVarByte(descriptor))
        End Select
        reply.WriteDone(&HFD, 0, 0, 0)
    End Sub

    Private Shared Sub ExecuteQuietly(ByVal db As SqliteConnection, ByVal sql As String)
        Try
            Using command As New SqliteCommand(sql, db)
                command.ExecuteNonQuery()
            End Using
        Catch ex As SqliteException
            ' SQLite ends a transaction itself on some errors; there is nothing left to end then.
        End Try
    End Sub

    Private Shared Sub RunBatch(ByVal db As SqliteConnection, ByVal message As Byte(), ByVal reply As TdsWriter)
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Execute(db, reader.ReadRemainingText(), New List(Of SqliteParameter), reply, &HFD)
    End Sub

    Private Shared Sub RunRpc(ByVal db As SqliteConnection, ByVal message As Byte(), ByVal reply As TdsWriter)
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Dim nameLength As Integer = reader.ReadUInt16()
        Dim procedure As String
        If nameLength = &HFFFF Then
            procedure = "#" & reader.ReadUInt16()
        Else
            procedure = reader.ReadText(nameLength)
        End If
        reader.ReadUInt16()
        Dim values As New List(Of SqliteParameter)
        Try
            While Not reader.AtEnd
                values.Add(reader.ReadParameter())
            End While
            ' Only sp_executesql, by name or by procedure id 10, is run; any other procedure gets
            ' a not-found error here, where SQL Server would run it.
            If procedure <> "#10" AndAlso String.Compare(procedure, "sp_executesql", True) <> 0 Then
                Throw New NotSupportedException("Could not find stored procedure '" & procedure & "'.")
            End If
        Catch ex As NotSupportedException
            reply.WriteError(ex.Message)
            reply.WriteDone(&HFE, &H2, 0, 0)
            Return
        End Try
        Dim statement As String = CStr(values(0).Value)
        values.RemoveRange(0, Math.Min(2, values.Count))
        Execute(db, statement, values, reply, &HFF)
        ' The return status is always 0 and no output parameter values are sent back, unlike SQL
        ' Server.
        reply.WriteByte(&H79) : reply.WriteInt32(0)
        reply.WriteDone(&HFE, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Runs each statement of a batch and writes its rows and its DONE (doneToken &HFD for a batch,
    ''' &HFF for the statements of a procedure). An error ends the batch.
    ''' </summary>
    Private Shared Sub Execute(ByVal db As SqliteConnection, ByVal sql As String, ByVal values As List(Of SqliteParameter), ByVal reply As TdsWriter, ByVal doneToken As Byte)
        Dim statements As List(Of String) = SplitStatements(sql)
        ' A batch's last DONE is final; a procedure's statements are all followed by DONEPROC.
        Dim inProcedure As Integer = If(doneToken = &HFF, &H1, 0)
        If statements.Count = 0 Then reply.WriteDone(doneToken, inProcedure, 0, 0)
        For i As Integer = 0 To statements.Count - 1
            Dim more As Integer = If(i < statements.Count - 1, &H1, inProcedure)
            Dim text As String = Translate(statements(i))
            Dim keyword As String = Regex.Match(text, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
            Try
                Using command As New SqliteCommand(text, db)
                    For Each value As SqliteParameter In values
                        If Regex.IsMatch(text, Regex.Escape(value.ParameterName) & "\b", RegexOptions.IgnoreCase) Then
                            command.Parameters.Add(New SqliteParameter(value.ParameterName, value.Value))
                        End If
                    Next
                    Using rows As SqliteDataReader = command.ExecuteReader()
                        If rows.FieldCount > 0 Then
                            reply.WriteDone(doneToken, more Or &H10, &HC1, reply.WriteResultSet(rows))
                        ElseIf keyword = "INSERT" OrElse keyword = "UPDATE" OrElse keyword = "DELETE" Then
                            Dim currentCommand As Integer = If(keyword = "INSERT", &HC3, If(keyword = "UPDATE", &HC5, &HC4))
                            reply.WriteDone(doneToken, more Or &H10, currentCommand, rows.RecordsAffected)
                        Else
                            reply.WriteDone(doneToken, more, 0, 0)
                        End If
                    End Using
                End Using
            Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is FormatException
                reply.WriteError(ex.Message)
                reply.WriteDone(doneToken, inProcedure Or &H2, 0, 0)
                Exit For
            End Try
        Next
    End Sub

    ' ---- T-SQL to SQLite -------------------------------------------------------------------

    ''' <summary>Splits a batch at the semicolons that stand outside strings, names and comments.</summary>
    Friend Shared Function SplitStatements(ByVal sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c OrElse c = "["c Then
                Dim close As Char = If(c = "'"c, "'"c, "]"c)
                Dim ending As Integer = sql.IndexOf(close, i + 1)
                If ending < 0 Then ending = sql.Length - 1
                current.Append(sql, i, ending - i + 1)
                i = ending
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim ending As Integer = sql.IndexOf(ControlChars.Lf, i)
                i = If(ending < 0, sql.Length, ending) - 1
            ElseIf c = ";"c Then
                statements.Add(current.ToString())
                current.Clear()
            Else
                current.Append(c)
            End If
            i += 1
        End While
        statements.Add(current.ToString())
        statements.RemoveAll(Function(s) s.Trim().Length = 0)
        Return statements
    End Function

    ''' <summary>
    ''' Bridges the T-SQL that the programs send and SQLite's dialect, outside string literals only:
    ''' SCOPE_IDENTITY(), "+" joining a string literal, and an IDENTITY key in the schema.
    ''' </summary>
    Friend Shared Function Translate(ByVal statement As String) As String
        Dim parts As String() = statement.Split("'"c)
        For i As Integer = 0 To parts.Length - 1 Step 2
            Dim part As String = parts(i)
            part = Regex.Replace(part, "SCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
            part = Regex.Replace(part, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+NOT\s+NULL\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            If i > 0 Then part = Regex.Replace(part, "^\s*\+", " ||")
            If i < parts.Length - 1 Then part = Regex.Replace(part, "\+\s*$", "|| ")
            parts(i) = part
        Next
        Return String.Join("'", parts)
    End Function

    ' ---- TDS values ------------------------------------------------------------------------

    Private Class TdsReader
        Private ReadOnly data As Byte()
        Private position As Integer

        Public Sub New(ByVal data As Byte())
            Me.data = data
        End Sub

        Public ReadOnly Property AtEnd() As Boolean
            Get
                Return position >= data.Length
            End Get
        End Property

        Public Sub SkipAllHeaders()
            position += BitConverter.ToInt32(data, position)
        End Sub

        Public Function ReadByte() As Byte
            position += 1
            Return data(position - 1)
        End Function

        Public Function ReadUInt16() As Integer
            position += 2
            Return BitConverter.ToUInt16(data, position - 2)
        End Function

        Public Function ReadBytes(ByVal count As Integer) As Byte()
            Dim result(count - 1) As Byte
            Array.Copy(data, position, result, 0, count)
            position += count
            Return result
        End Function

        Public Function ReadText(ByVal characters As Integer) As String
            Return Encoding.Unicode.GetString(ReadBytes(characters * 2))
        End Function

        Public Function ReadRemainingText() As String
            Return Encoding.Unicode.GetString(ReadBytes(data.Length - position))
        End Function

        ''' <summary>Reads one RPC parameter as the value SQLite stores for it.</summary>
        Public Function ReadParameter() As SqliteParameter
            Dim name As String = ReadText(ReadByte())
            ReadByte()
            Dim type As Byte = ReadByte()
            Dim value As Object = DBNull.Value
            Select Case type
                Case &H26, &H68, &H6F, &H24, &H6D
                    ReadByte()
                    Dim length As Integer = ReadByte()
                    If length > 0 Then
                        Dim bytes As Byte() = ReadBytes(length)
                        Select Case type
                            Case &H26 : value = If(length = 8, BitConverter.ToInt64(bytes, 0), If(length = 4, BitConverter.ToInt32(bytes, 0), If(length = 2, CLng(BitConverter.ToInt16(bytes, 0)), CLng(bytes(0)))))
                            Case &H68 : value = CInt(bytes(0))
                            Case &H6F : value = New SqlDateTime(BitConverter.ToInt32(bytes, 0), BitConverter.ToInt32(bytes, 4)).Value.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
                            Case &H24 : value = New Guid(bytes).ToString()
                            Case &H6D : value = If(length = 8, BitConverter.ToDouble(bytes, 0), CDbl(BitConverter.ToSingle(bytes, 0)))
                        End Select
                    End If
                Case &HE7, &HEF
                    Dim maxLength As Integer = ReadUInt16()
                    ReadBytes(5)
                    If maxLength = &HFFFF Then
                        value = ReadPlp()
                    Else
                        Dim length As Integer = ReadUInt16()
                        If length <> &HFFFF Then value = Encoding.Unicode.GetString(ReadBytes(length))
                    End If
                Case Else
                    ' Other parameter types, such as decimal or varbinary, are refused here,
                    ' though SQL Server accepts them.
                    Throw New NotSupportedException("The stand-in takes no parameter of TDS type 0x" & type.ToString("X2") & ".")
            End Select
            Return New SqliteParameter(name, value)
        End Function

        Private Function ReadPlp() As Object
            Dim total As Long = BitConverter.ToInt64(data, position)
            position += 8
            If total = -1 Then Return DBNull.Value
            Dim text As New MemoryStream()
            Do
                Dim chunk As Integer = BitConverter.ToInt32(data, position)
                position += 4
                If chunk = 0 Then Exit Do
                text.Write(ReadBytes(chunk), 0, chunk)
            Loop
            Return Encoding.Unicode.GetString(text.ToArray())
        End Function
    End Class

    Private Class TdsWriter
        Private ReadOnly buffer As New MemoryStream()

        Public Sub WriteByte(ByVal value As Byte)
            buffer.WriteByte(value)
        End Sub

        Public Sub WriteBytes(ByVal value As Byte())
            buffer.Write(value, 0, value.Length)
        End Sub

        Public Sub WriteUInt16(ByVal value As Integer)
            WriteBytes(BitConverter.GetBytes(CUShort(value)))
        End Sub

        Public Sub WriteInt32(ByVal value As Integer)
            WriteBytes(BitConverter.GetBytes(value))
        End Sub

        Public Shared Function BVarChar(ByVal value As String) As Byte()
            Dim text As Byte() = Encoding.Unicode.GetBytes(value)
            Dim result(text.Length) As Byte
            result(0) = CByte(value.Length)
            text.CopyTo(result, 1)
            Return result
        End Function

        Public Shared Function BVarByte(ByVal value As Byte()) As Byte()
            Dim result(value.Length) As Byte
            result(0) = CByte(value.Length)
            value.CopyTo(result, 1)
            Return result
        End Function

        Public Sub WriteEnvChange(ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
            WriteByte(&HE3)
            WriteUInt16(1 + newValue.Length + oldValue.Length)
            WriteByte(type)
            WriteBytes(newValue)
            WriteBytes(oldValue)
        End Sub

        Public Sub WriteDone(ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal rowCount As Long)
            WriteByte(token)
            WriteUInt16(status)
            WriteUInt16(command)
            WriteBytes(BitConverter.GetBytes(rowCount))
        End Sub

        Public Sub WriteError(ByVal message As String)
            Dim text As Byte() = Encoding.Unicode.GetBytes(message)
            Dim server As Byte() = BVarChar("cSupport")
            WriteByte(&HAA)
            WriteUInt16(4 + 1 + 1 + 2 + text.Length + server.Length + 1 + 4)
            ' Every error carries number 50000, state 1 and class 16 whatever SQLite reported,
            ' where SQL Server sends the number and severity of the actual error.
            WriteInt32(50000)
            WriteByte(1)
            WriteByte(16)
            WriteUInt16(message.Length)
            WriteBytes(text)
            WriteBytes(server)
            WriteByte(0)
            WriteInt32(1)
        End Sub

        ''' <summary>
        ''' Writes the rows with column types taken from the values SQLite gives (its declared
        ''' types for table columns), and returns the number of rows.
        ''' </summary>
        Public Function WriteResultSet(ByVal reader As SqliteDataReader) As Integer
            Dim rows As New List(Of Object())
            While reader.Read()
                Dim row(reader.FieldCount - 1) As Object
                reader.GetValues(row)
                rows.Add(row)
            End While
            Dim types(reader.FieldCount - 1) As Type
            WriteByte(&H81)
            WriteUInt16(reader.FieldCount)
            ' Column types come from the first non-null value in each column, not from declared
            ' types. An all-null column gives a string column, and a long whose values all fit in
            ' Int32 goes out as int. Strings always go out as nvarchar(max). The metadata can
            ' therefore differ from what SQL Server sends for the same table.
            For i As Integer = 0 To reader.FieldCount - 1
                types(i) = GetType(String)
                For Each row As Object() In rows
                    If Not IsDBNull(row(i)) Then types(i) = row(i).GetType() : Exit For
                Next
                Dim column As Integer = i
                If types(i) Is GetType(Long) AndAlso rows.TrueForAll(Function(r) IsDBNull(r(column)) OrElse Math.Abs(CLng(r(column))) <= Integer.MaxValue) Then types(i) = GetType(Integer)
                WriteInt32(0)
                WriteUInt16(&H9)
                Select Case True
                    Case types(i) Is GetType(Integer) : WriteBytes(New Byte() {&H26, 4})
                    Case types(i) Is GetType(Long) : WriteBytes(New Byte() {&H26, 8})
                    Case types(i) Is GetType(Boolean) : WriteBytes(New Byte() {&H68, 1})
                    Case types(i) Is GetType(Date) : WriteBytes(New Byte() {&H6F, 8})
                    Case types(i) Is GetType(Guid) : WriteBytes(New Byte() {&H24, 16})
                    Case types(i) Is GetType(Double) : WriteBytes(New Byte() {&H6D, 8})
                    Case Else
                        types(i) = GetType(String)
                        WriteBytes(New Byte() {&HE7, &HFF, &HFF}) : WriteBytes(Collation)
                End Select
                WriteBytes(BVarChar(reader.GetName(i)))
            Next
            For Each row As Object() In rows
                WriteByte(&HD1)
                For i As Integer = 0 To row.Length - 1
                    WriteValue(types(i), row(i))
                Next
            Next
            Return rows.Count
        End Function

        Private Sub WriteValue(ByVal type As Type, ByVal value As Object)
            If type Is GetType(String) Then
                If IsDBNull(value) Then
                    WriteBytes(BitConverter.GetBytes(-1L))
                    Return
                End If
                Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                WriteBytes(BitConverter.GetBytes(CLng(text.Length)))
                If text.Length > 0 Then WriteInt32(text.Length) : WriteBytes(text)
                WriteInt32(0)
                Return
            End If
            If IsDBNull(value) Then
                WriteByte(0)
                Return
            End If
            Dim bytes As Byte()
            Select Case True
                Case type Is GetType(Integer) : bytes = BitConverter.GetBytes(CInt(value))
                Case type Is GetType(Long) : bytes = BitConverter.GetBytes(CLng(value))
                Case type Is GetType(Boolean) : bytes = New Byte() {If(CBool(value), CByte(1), CByte(0))}
                Case type Is GetType(Date)
                    Dim sqlDate As New SqlDateTime(CDate(value))
                    bytes = New Byte(7) {}
                    BitConverter.GetBytes(sqlDate.DayTicks).CopyTo(bytes, 0)
                    BitConverter.GetBytes(sqlDate.TimeTicks).CopyTo(bytes, 4)
                Case type Is GetType(Guid) : bytes = CType(value, Guid).ToByteArray()
                Case Else : bytes = BitConverter.GetBytes(CDbl(value))
            End Select
            WriteByte(CByte(bytes.Length))
            WriteBytes(bytes)
        End Sub

        ''' <summary>Sends the reply as tabular-result packets of at most 4096 bytes.</summary>
        Public Sub Send(ByVal stream As Stream)
            Dim payload As Byte() = buffer.ToArray()
            Dim offset As Integer = 0
            Dim packetId As Byte = 1
            Do
                Dim size As Integer = Math.Min(4096 - 8, payload.Length - offset)
                Dim last As Boolean = offset + size >= payload.Length
                Dim header As Byte() = {&H4, If(last, CByte(1), CByte(0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packetId, 0}
                stream.Write(header, 0, 8)
                stream.Write(payload, offset, size)
                offset += size
                packetId = CByte((packetId + 1) Mod 256)
                If last Then Exit Do
            Loop
            stream.Flush()
        End Sub
    End Class

End Class
