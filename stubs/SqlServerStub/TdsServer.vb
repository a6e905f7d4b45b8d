Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' The TDS listener of the SQL Server stand-in: one thread per client connection, every
''' statement run on one shared in-memory SQLite database.
''' </summary>
Public Class TdsServer
    ''' <summary>
    ''' The size is fixed: the login reply always announces 4096, whatever packet size the client's
    ''' LOGIN7 asked for, where SQL Server takes the requested size.
    ''' </summary>
    Private Const PacketSize As Integer = 4096
    ' Collation sent with nvarchar columns: LCID 0x0409, SQL_Latin1_General_CP1_CI_AS.
    Private Shared ReadOnly collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly sqlBaseDate As New DateTime(1900, 1, 1)

    Private ReadOnly listenPort As Integer
    Private ReadOnly schemaFile As String
    Private listener As TcpListener
    Private db As SqliteConnection
    Private ReadOnly dbLock As New Object
    Private ReadOnly clients As New List(Of TcpClient)

    Public Sub New(ByVal port As Integer, ByVal schemaFile As String)
        listenPort = port
        Me.schemaFile = schemaFile
    End Sub

    ''' <summary>The port listened on (the one chosen by the system when 0 was given).</summary>
    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        ' One in-memory SQLite database is shared by every connection, so its rows last only as
        ' long as this process, and Stop discards them.
        db = New SqliteConnection("Data Source=:memory:")
        db.Open()
        Dim schema As New StringBuilder
        For Each line As String In File.ReadAllLines(schemaFile)
            If Not line.TrimStart().StartsWith("--") Then
                schema.AppendLine(line)
            End If
        Next
        For Each statement As String In schema.ToString().Split(";"c)
            If statement.Trim().Length > 0 Then
                Using cmd As New SqliteCommand(statement, db)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        Next

        listener = New TcpListener(IPAddress.Loopback, listenPort)
        listener.Start()
        Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
        SyncLock clients
            For Each c As TcpClient In clients
                c.Close()
            Next
            clients.Clear()
        End SyncLock
        SyncLock dbLock
            db.Close()
        End SyncLock
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                SyncLock clients
                    clients.Add(client)
                End SyncLock
                Dim t As New Thread(AddressOf ClientLoop) With {.IsBackground = True}
                t.Start(client)
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub ClientLoop(ByVal o As Object)
        Dim client As TcpClient = CType(o, TcpClient)
        Try
            Dim s As NetworkStream = client.GetStream()
            Do
                Dim type As Byte
                Dim resetConnection As Boolean
                Dim msg As Byte() = ReadMessage(s, type, resetConnection)
                If msg Is Nothing Then
                    Exit Do
                End If
                Dim ms As New MemoryStream
                Dim w As New BinaryWriter(ms, Encoding.Unicode)
                If resetConnection Then
                    ' A connection reset is only acknowledged: sessions keep no state of their own
                    ' here, so there is nothing to reset.
                    WriteEnvChange(w, 18, New Byte() {}, New Byte() {})
                End If
                Select Case type
                    Case &H12
                        SendMessage(s, PreLoginReply())
                        Continue Do
                    Case &H10
                        WriteLoginReply(w, msg)
                    Case &H1
                        Dim sql As String = Encoding.Unicode.GetString(msg, HeadersLength(msg), msg.Length - HeadersLength(msg))
                        Execute(w, sql, New List(Of KeyValuePair(Of String, Object)), False)
                    Case &H3
                        ExecuteRpc(w, msg)
                    ' An attention (cancel) is only acknowledged. Each request runs to completion
                    ' on this thread before the next message is read, so nothing is cancelled.
                    Case &H6
                        WriteDone(w, &HFD, &H20, 0, 0)
                    ' Transactions requested this way open nothing in SQLite, so a rollback
                    ' through them undoes no statement.
                    Case Else
                        ' Transaction manager requests and the like: acknowledged, nothing done.
                        WriteDone(w, &HFD, 0, 0, 0)
                End Select
                w.Flush()
                SendMessage(s, ms.ToArray())
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As SocketException
        Finally
            client.Close()
            SyncLock clients
                clients.Remove(client)
            End SyncLock
        End Try
    End Sub

    ' ---- packets ----

    Private Shared Function ReadMessage(ByVal s As Stream, ByRef type As Byte, ByRef resetConnection As Boolean) As Byte()
        Dim msg As New MemoryStream
        Dim header(7) As Byte
        Dim first As Boolean = True
        Do
            If Not ReadFully(s, header, 8) Then
                Return Nothing
            End If
            type = header(0)
            If first AndAlso (header(1) And &H8) <> 0 Then
                resetConnection = True
            End If
            first = False
            Dim length As Integer = header(2) * 256 + header(3) - 8
            Dim body(length - 1) As Byte
            If Not ReadFully(s, body, length) Then
                Return Nothing
            End If
            msg.Write(body, 0, length)
            If (header(1) And &H1) <> 0 Then
                Return msg.ToArray()
            End If
        Loop
    End Function

    Private Shared Function ReadFully(ByVal s As Stream, ByVal buf As Byte(), ByVal count As Integer) As Boolean
        Dim offset As Integer = 0
        While offset < count
            Dim n As Integer = s.Read(buf, offset, count - offset)
            If n <= 0 Then
                Return False
            End If
            offset += n
        End While
        Return True
    End Function

    ''' <summary>Sends a tabular result (type 4), split into packets.</summary>
    Private Shared Sub SendMessage(ByVal s As Stream, ByVal data As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim n As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(offset + n >= data.Length, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(6) = packetId
            Array.Copy(data, offset, packet, 8, n)
            s.Write(packet, 0, packet.Length)
            offset += n
            packetId = CByte((packetId + 1) And &HFF)
        Loop While offset < data.Length
        s.Flush()
    End Sub

    ''' <summary>Length of the ALL_HEADERS block that starts SQL batches and RPCs.</summary>
    Private Shared Function HeadersLength(ByVal msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    ' ---- login ----

    Private Shared Function PreLoginReply() As Byte()
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT, MARS; 4 * 5 + 1 = 21 bytes of table.
        Dim table As Byte() = {
            0, 0, 21, 0, 6,
            1, 0, 27, 0, 1,
            2, 0, 28, 0, 1,
            4, 0, 29, 0, 1,
            &HFF}
        Dim data As Byte() = {11, 0, 0, 0, 0, 0, 2, 0, 0}
        Return table.Concat(data).ToArray()
    End Function

    ''' <summary>
    ''' No credentials are checked: any user name and password log in, unlike SQL Server.
    ''' </summary>
    Private Shared Sub WriteLoginReply(ByVal w As BinaryWriter, ByVal login As Byte())
        Dim dbOffset As Integer = BitConverter.ToUInt16(login, 68)
        Dim dbLength As Integer = BitConverter.ToUInt16(login, 70)
        ' The catalog named at login is echoed back but selects nothing, because every name
        ' reaches the same SQLite database.
        Dim database As String = Encoding.Unicode.GetString(login, dbOffset, dbLength * 2)
        If database.Length = 0 Then
            database = "master"
        End If
        WriteEnvChange(w, 1, BVarChar(database), BVarChar("master"))
        WriteEnvChange(w, 7, New Byte() {5}.Concat(collation).ToArray(), New Byte() {0})
        WriteEnvChange(w, 4, BVarChar(PacketSize.ToString()), BVarChar(PacketSize.ToString()))

        Dim progName As Byte() = BVarChar("SqlServerStub")
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + progName.Length + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        w.Write(progName)
        w.Write(New Byte() {11, 0, 0, 0})
        WriteDone(w, &HFD, 0, 0, 0)
    End Sub

    Private Shared Function BVarChar(ByVal s As String) As Byte()
        Return New Byte() {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    ''' <summary>ENVCHANGE; newValue and oldValue already carry their length prefix (except type 18).</summary>
    Private Shared Sub WriteEnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
        If type = 18 Then
            newValue = New Byte() {0}
            oldValue = New Byte() {0}
        End If
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(newValue)
        w.Write(oldValue)
    End Sub

    Private Shared Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As UShort, ByVal curCmd As UShort, ByVal count As Long)
        w.Write(token)
        w.Write(status)
        w.Write(curCmd)
        w.Write(count)
    End Sub

    Private Shared Sub WriteError(ByVal w As BinaryWriter, ByVal message As String)
        Dim msg As Byte() = Encoding.Unicode.GetBytes(message)
        Dim server As Byte() = BVarChar("SqlServerStub")
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + msg.Length + server.Length + 1 + 4))
        ' Every failure is reported as error 50000, severity 16, state 1 with SQLite's own
        ' message, not with SQL Server's error numbers.
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(msg)
        w.Write(server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    ' ---- RPC (sp_executesql) ----

    Private Sub ExecuteRpc(ByVal w As BinaryWriter, ByVal msg As Byte())
        Dim r As New BinaryReader(New MemoryStream(msg), Encoding.Unicode)
        r.BaseStream.Position = HeadersLength(msg)
        Dim nameLength As UShort = r.ReadUInt16()
        Dim procName As String
        If nameLength = &HFFFF Then
            procName = If(r.ReadUInt16() = 10, "sp_executesql", "")
        Else
            procName = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadUInt16()

        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadParamValue(r)))
        End While

        ' Only sp_executesql is run. Any other procedure, the prepared-statement ones included,
        ' gets an error where SQL Server would run it.
        If procName.ToLower() <> "sp_executesql" OrElse values.Count = 0 Then
            WriteError(w, "SqlServerStub runs only sp_executesql, not " & procName)
            WriteDone(w, &HFE, 2, 0, 0)
            Return
        End If
        ' @stmt, @params (the declarations), then the parameters themselves.
        Execute(w, CStr(values(0).Value), values.Skip(2).ToList(), True)
    End Sub

    Private Shared Function ReadParamValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F, &H6E ' INTN, BITN, FLTN, DATETIMN, MONEYN
                r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then
                    Return Nothing
                End If
                Dim b As Byte() = r.ReadBytes(length)
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68
                        Return CLng(b(0))
                    Case &H6D
                        Return If(length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6F
                        If length = 4 Then
                            Return FormatDate(sqlBaseDate.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                        End If
                        Return FormatDate(sqlBaseDate.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0)))
                    Case Else
                        Dim money As Long = If(length = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                        Return money / 10000.0
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale As Byte = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then
                    Return Nothing
                End If
                Dim positive As Boolean = r.ReadByte() = 1
                Dim b(15) As Byte
                r.ReadBytes(length - 1).CopyTo(b, 0)
                Dim d As New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), Not positive, scale)
                Return CDbl(d)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim maxLength As UShort = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then
                    r.ReadBytes(5)
                End If
                Dim b As Byte()
                If maxLength = &HFFFF Then
                    b = ReadPlp(r)
                Else
                    Dim length As UShort = r.ReadUInt16()
                    b = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If b Is Nothing Then
                    Return Nothing
                End If
                Select Case type
                    Case &HE7, &HEF : Return Encoding.Unicode.GetString(b)
                    ' The collation bytes skipped above are not used: VARCHAR and CHAR bytes are
                    ' decoded with the process's default encoding, where SQL Server decodes them
                    ' by the collation's code page.
                    Case &HA7, &HAF : Return Encoding.Default.GetString(b)
                    Case Else : Return b
                End Select
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2"))
        End Select
    End Function

    Private Shared Function ReadPlp(ByVal r As BinaryReader) As Byte()
        Dim total As ULong = r.ReadUInt64()
        If total = ULong.MaxValue Then
            Return Nothing
        End If
        Dim ms As New MemoryStream
        Do
            Dim chunk As UInteger = r.ReadUInt32()
            If chunk = 0 Then
                Exit Do
            End If
            ms.Write(r.ReadBytes(CInt(chunk)), 0, CInt(chunk))
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>Dates are kept in SQLite as text that sorts in time order.</summary>
    Private Shared Function FormatDate(ByVal d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
    End Function

    ' ---- statements ----

    Private Class Column
        Public Name As String
        Public Kind As String
        Public Precision As Byte = 18
        Public Scale As Byte = 0
        Public MaxLength As Integer = 8000
    End Class

    ''' <summary>
    ''' Runs the statements and writes their results: COLMETADATA, ROWs and a DONE with the row
    ''' count for each result set, a DONE with the rows affected otherwise; an ERROR token when
    ''' SQLite refuses the statement.
    ''' </summary>
    Private Sub Execute(ByVal w As BinaryWriter, ByVal sql As String, ByVal values As List(Of KeyValuePair(Of String, Object)), ByVal isRpc As Boolean)
        Dim doneToken As Byte = If(isRpc, CByte(&HFF), CByte(&HFD))
        Dim results As New MemoryStream
        Dim rw As New BinaryWriter(results, Encoding.Unicode)
        Try
            SyncLock dbLock
                ' The text goes to SQLite as it is, so T-SQL that SQLite does not accept, such as
                ' TOP n, comes back as an error token instead of a result.
                Using cmd As New SqliteCommand(sql, db)
                    For Each v As KeyValuePair(Of String, Object) In values
                        cmd.Parameters.AddWithValue(v.Key, If(v.Value, DBNull.Value))
                    Next
                    Using reader As SqliteDataReader = cmd.ExecuteReader()
                        Dim hadResult As Boolean = False
                        Do
                            If reader.FieldCount > 0 Then
                                hadResult = True
                                Dim count As Long = WriteResultSet(rw, reader)
                                WriteDone(rw, doneToken, &H11, &HC1, count)
                            End If
                        Loop While reader.NextResult()
                        If Not hadResult Then
                            WriteDone(rw, doneToken, &H11, &HC5, Math.Max(reader.RecordsAffected, 0))
                        End If
                    End Using
                End Using
            End SyncLock
            rw.Flush()
            w.Write(results.ToArray())
            If isRpc Then
                w.Write(CByte(&H79))
                w.Write(0)
                WriteDone(w, &HFE, 0, &HE0, 0)
            Else
                WriteDone(w, &HFD, 0, 0, 0)
            End If
        Catch ex As Exception
            WriteError(w, ex.Message)
            WriteDone(w, If(isRpc, CByte(&HFE), CByte(&HFD)), 2, 0, 0)
        End Try
    End Sub

    Private Shared Function WriteResultSet(ByVal w As BinaryWriter, ByVal reader As SqliteDataReader) As Long
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            For i As Integer = 0 To reader.FieldCount - 1
                row(i) = If(reader.IsDBNull(i), Nothing, reader.GetValue(i))
            Next
            rows.Add(row)
        End While

        Dim columns As New List(Of Column)
        For i As Integer = 0 To reader.FieldCount - 1
            Dim firstValue As Object = rows.Select(Function(row) row(i)).FirstOrDefault(Function(x) x IsNot Nothing)
            columns.Add(ColumnOf(reader.GetName(i), reader.GetDataTypeName(i), If(firstValue Is Nothing, GetType(String), firstValue.GetType())))
        Next

        w.Write(CByte(&H81))
        w.Write(CUShort(columns.Count))
        For Each c As Column In columns
            w.Write(0UI)
            w.Write(CUShort(1))
            Select Case c.Kind
                Case "int" : w.Write(New Byte() {&H26, 4})
                Case "bigint" : w.Write(New Byte() {&H26, 8})
                Case "bit" : w.Write(New Byte() {&H68, 1})
                Case "float" : w.Write(New Byte() {&H6D, 8})
                Case "decimal" : w.Write(New Byte() {&H6A, 17, c.Precision, c.Scale})
                Case "datetime" : w.Write(New Byte() {&H6F, 8})
                Case "varbinary"
                    w.Write(CByte(&HA5))
                    w.Write(CUShort(c.MaxLength))
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(c.MaxLength))
                    w.Write(collation)
            End Select
            w.Write(BVarChar(c.Name))
        Next

        For Each row As Object() In rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To columns.Count - 1
                WriteValue(w, columns(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>The SQL Server type of a column, from the type its table declares (else from its first value).</summary>
    Private Shared Function ColumnOf(ByVal name As String, ByVal declared As String, ByVal fieldType As Type) As Column
        Dim c As New Column With {.Name = name}
        Dim t As String = declared.ToUpperInvariant()
        Dim size As String() = {}
        If t.Contains("(") Then
            size = t.Substring(t.IndexOf("(") + 1).TrimEnd(")"c).Split(","c).Select(Function(x) x.Trim()).ToArray()
            t = t.Substring(0, t.IndexOf("(")).Trim()
        End If
        If t.Length = 0 Then
            Select Case Type.GetTypeCode(fieldType)
                Case TypeCode.Int64, TypeCode.Int32 : t = "BIGINT"
                Case TypeCode.Double : t = "FLOAT"
                Case Else : t = If(fieldType Is GetType(Byte()), "VARBINARY", "NVARCHAR")
            End Select
        End If
        Select Case t
            Case "BIGINT" : c.Kind = "bigint"
            ' SMALLINT and TINYINT are sent as a 4-byte int, so clients read Int32 where SQL
            ' Server would give Int16 or Byte.
            Case "INT", "INTEGER", "SMALLINT", "TINYINT" : c.Kind = "int"
            Case "BIT" : c.Kind = "bit"
            ' REAL is sent as an 8-byte float, so clients read Double rather than SQL Server's
            ' Single.
            Case "FLOAT", "REAL" : c.Kind = "float"
            Case "DECIMAL", "NUMERIC"
                c.Kind = "decimal"
                If size.Length > 0 Then c.Precision = CByte(size(0))
                If size.Length > 1 Then c.Scale = CByte(size(1))
            ' DATE is sent as datetime, so clients read a DateTime rather than SQL Server's date
            ' type.
            Case "DATETIME", "DATE" : c.Kind = "datetime"
            Case "VARBINARY", "BINARY", "BLOB" : c.Kind = "varbinary"
            Case Else
                c.Kind = "nvarchar"
                If size.Length > 0 Then c.MaxLength = Math.Min(CInt(size(0)) * 2, 8000)
        End Select
        Return c
    End Function

    Private Shared Sub WriteValue(ByVal w As BinaryWriter, ByVal c As Column, ByVal v As Object)
        Select Case c.Kind
            Case "int", "bigint", "bit", "float", "decimal", "datetime"
                If v Is Nothing Then
                    w.Write(CByte(0))
                    Return
                End If
        End Select
        Select Case c.Kind
            Case "int"
                w.Write(CByte(4))
                w.Write(Convert.ToInt32(v))
            Case "bigint"
                w.Write(CByte(8))
                w.Write(Convert.ToInt64(v))
            Case "bit"
                w.Write(CByte(1))
                w.Write(If(Convert.ToBoolean(v), CByte(1), CByte(0)))
            Case "float"
                w.Write(CByte(8))
                w.Write(Convert.ToDouble(v))
            Case "decimal"
                Dim d As Decimal = Decimal.Round(Convert.ToDecimal(v), c.Scale)
                Dim scaled As Decimal = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Scale)))
                Dim bits As Integer() = Decimal.GetBits(scaled)
                w.Write(CByte(17))
                w.Write(If(d < 0, CByte(0), CByte(1)))
                w.Write(bits(0))
                w.Write(bits(1))
                w.Write(bits(2))
                w.Write(0)
            Case "datetime"
                Dim d As DateTime = If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(v.ToString(), Globalization.CultureInfo.InvariantCulture))
                w.Write(CByte(8))
                w.Write(CInt((d.Date - sqlBaseDate).TotalDays))
                w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 3 / 10)))
            Case "varbinary"
                If v Is Nothing Then
                    w.Write(UShort.MaxValue)
                Else
                    Dim b As Byte() = CType(v, Byte())
                    w.Write(CUShort(b.Length))
                    w.Write(b)
                End If
            Case Else
                If v Is Nothing Then
                    w.Write(UShort.MaxValue)
                Else
                    Dim b As Byte() = Encoding.Unicode.GetBytes(v.ToString())
                    w.Write(CUShort(b.Length))
                    w.Write(b)
                End If
        End Select
    End Sub
End Class
