' SQL Server stand-in: a small TDS server that answers what a SqlClient sends for the student
' manager's table adapters (PRELOGIN without encryption, LOGIN7 taking any login, SQL batches and
' sp_executesql RPCs) and hands each command text, unchanged, with its parameters to SQLite, on a
' database file attached under the name dbo. It is no SQL Server: only what those callers use.
' Usage: SqlServerStandIn DATABASE-FILE [SCRIPT ...] [--host ADDRESS] [--port PORT]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    Private Const PacketSize As Integer = 4096
    Private Const ServerName As String = "SqlServerStandIn"
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, code page 1252.
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly DateBase As New DateTime(1900, 1, 1)
    Private databaseFile As String

    Function Main(ByVal args() As String) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim address As IPAddress = IPAddress.Loopback
        Dim port As Integer = 1433
        Dim scripts As New List(Of String)
        Dim i As Integer = 0
        Do While i < args.Length
            Select Case args(i)
                Case "--host" : i += 1 : address = IPAddress.Parse(args(i))
                Case "--port" : i += 1 : port = CInt(args(i))
                Case Else
                    If databaseFile Is Nothing Then databaseFile = args(i) Else scripts.Add(args(i))
            End Select
            i += 1
        Loop
        If databaseFile Is Nothing Then
            Console.Error.WriteLine("usage: SqlServerStandIn DATABASE-FILE [SCRIPT ...] [--host ADDRESS] [--port PORT]")
            Return 2
        End If

        Using db As SqliteConnection = OpenDatabase(), command As SqliteCommand = db.CreateCommand()
            For Each script As String In scripts
                command.CommandText = File.ReadAllText(script)
                command.ExecuteNonQuery()
            Next
        End Using

        Dim listener As New TcpListener(address, port)
        listener.Start()
        Console.WriteLine("Listening on " & address.ToString() & "," & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

    Private Function OpenDatabase() As SqliteConnection
        Dim db As New SqliteConnection("Data Source=:memory:")
        db.Open()
        Using attach As SqliteCommand = db.CreateCommand()
            attach.CommandText = "ATTACH DATABASE @file AS dbo"
            attach.Parameters.AddWithValue("@file", databaseFile)
            attach.ExecuteNonQuery()
        End Using
        Return db
    End Function

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using stream As NetworkStream = client.GetStream(), db As SqliteConnection = OpenDatabase()
                Dim packetType As Byte
                Dim message As Byte() = Nothing
                Do While ReadMessage(stream, packetType, message)
                    Dim reply As New MemoryStream
                    Dim w As New BinaryWriter(reply)
                    Select Case packetType
                        Case &H12 : WritePrelogin(w)
                        Case &H10 : WriteLoginAck(w)
                        Case &H1
                            Dim skip As Integer = BitConverter.ToInt32(message, 0)
                            Run(db, Encoding.Unicode.GetString(message, skip, message.Length - skip), New List(Of SqliteParameter), w, False)
                        Case &H3 : RunRpc(db, message, w)
                        Case &H6 : WriteDone(w, &HFD, &H20, 0, 0)
                        Case Else : Exit Do
                    End Select
                    SendMessage(stream, reply.ToArray())
                Loop
            End Using
        Catch ex As IOException
            ' The client went away.
        Finally
            client.Close()
        End Try
    End Sub

    ' Reads one message, which may span several packets, and gives its type and payload.
    Private Function ReadMessage(ByVal stream As Stream, ByRef packetType As Byte, ByRef message As Byte()) As Boolean
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return False
            packetType = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(stream, body) Then Return False
            payload.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        message = payload.ToArray()
        Return True
    End Function

    Private Function ReadFully(ByVal stream As Stream, ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        Loop
        Return True
    End Function

    ' Sends a reply as tabular result packets (type 4), the last one marked end of message.
    Private Sub SendMessage(ByVal stream As Stream, ByVal message As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, message.Length - offset)
            Dim last As Boolean = offset + size = message.Length
            Dim length As Integer = size + 8
            stream.Write({4, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, packetId, 0}, 0, 8)
            stream.Write(message, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Sub WritePrelogin(ByVal w As BinaryWriter)
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off).
        Dim options As Byte()() = {New Byte() {15, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.Write({CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each data As Byte() In options
            w.Write(data)
        Next
    End Sub

    Private Sub WriteLoginAck(ByVal w As BinaryWriter)
        ' ENVCHANGE: the collation (type 7) that VARCHAR parameters are sent in.
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + Collation.Length))
        w.Write(CByte(7)) : w.Write(CByte(Collation.Length)) : w.Write(Collation) : w.Write(CByte(0))
        ' LOGINACK: SQL interface, TDS 7.4, program name and version.
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + ServerName.Length * 2))
        w.Write({1, &H74, 0, 0, 4}) : WriteBVarChar(w, ServerName) : w.Write({15, 0, 0, 0})
        WriteDone(w, &HFD, 0, 0, 0)
    End Sub

    Private Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As UShort, ByVal command As UShort, ByVal count As Long)
        w.Write(token) : w.Write(status) : w.Write(command) : w.Write(count)
    End Sub

    ' sp_executesql: the statement, the parameter declarations, then the parameters themselves.
    Private Sub RunRpc(ByVal db As SqliteConnection, ByVal message As Byte(), ByVal w As BinaryWriter)
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim nameLength As UShort = r.ReadUInt16()
        If nameLength = &HFFFF Then r.ReadUInt16() Else r.ReadBytes(nameLength * 2)
        r.ReadUInt16()
        Dim values As New List(Of SqliteParameter)
        Do While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New SqliteParameter(name, ReadValue(r)))
        Loop
        Run(db, CStr(values(0).Value), values.Skip(2).ToList(), w, True)
    End Sub

    Private Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H6F ' INTN, DATETIMN
                r.ReadByte()
                Dim length As Byte = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                If type = &H6F Then
                    Dim days As Integer = r.ReadInt32()
                    Return DateBase.AddDays(days).AddTicks(r.ReadUInt32() * 100000L \ 3)
                End If
                Select Case length
                    Case 1 : Return CInt(r.ReadByte())
                    Case 2 : Return CInt(r.ReadInt16())
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case &HE7, &HA7 ' NVARCHAR, BIGVARCHAR
                Dim maxLength As UShort = r.ReadUInt16()
                r.ReadBytes(5)
                Dim data As Byte() = Nothing
                If maxLength = &HFFFF Then
                    ' Sent in chunks (PLP) for the MAX sizes.
                    If r.ReadUInt64() <> UInt64.MaxValue Then
                        Dim chunks As New MemoryStream
                        Dim chunk As Integer = r.ReadInt32()
                        Do While chunk > 0
                            chunks.Write(r.ReadBytes(chunk), 0, chunk)
                            chunk = r.ReadInt32()
                        Loop
                        data = chunks.ToArray()
                    End If
                Else
                    Dim length As UShort = r.ReadUInt16()
                    If length <> &HFFFF Then data = r.ReadBytes(length)
                End If
                If data Is Nothing Then Return DBNull.Value
                Return If(type = &HE7, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(data)
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2"))
        End Select
    End Function

    ' Runs one command text on SQLite and writes its result sets, the counts of the changes it made,
    ' and SQLite's error as a SQL Server error.
    Private Sub Run(ByVal db As SqliteConnection, ByVal sql As String, ByVal parameters As List(Of SqliteParameter), ByVal w As BinaryWriter, ByVal inProc As Boolean)
        Dim doneToken As Byte = CByte(If(inProc, &HFF, &HFD))
        Dim status As UShort = 0
        Try
            Using command As SqliteCommand = db.CreateCommand()
                command.CommandText = sql
                command.Parameters.AddRange(parameters)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Dim counted As Integer = -1
                    Dim hasResult As Boolean = reader.FieldCount > 0
                    Do
                        ' Changes made by the statements before this result set (or after the last).
                        If reader.RecordsAffected <> counted Then
                            WriteDone(w, doneToken, &H11, 0, reader.RecordsAffected - Math.Max(counted, 0))
                            counted = reader.RecordsAffected
                        End If
                        If Not hasResult Then Exit Do
                        WriteResultSet(reader, w, doneToken)
                        hasResult = reader.NextResult()
                    Loop
                End Using
            End Using
        Catch ex As SqliteException
            WriteError(w, ex.SqliteErrorCode, ex.Message)
            status = 2
        End Try
        If inProc Then
            w.Write(CByte(&H79)) : w.Write(0)
            WriteDone(w, &HFE, status, 0, 0)
        Else
            WriteDone(w, &HFD, status, 0, 0)
        End If
    End Sub

    Private Enum Kind
        Int
        DateTime
        Text
    End Enum

    Private Sub WriteResultSet(ByVal reader As SqliteDataReader, ByVal w As BinaryWriter, ByVal doneToken As Byte)
        Dim kinds(reader.FieldCount - 1) As Kind
        w.Write(CByte(&H81)) : w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = reader.GetDataTypeName(i).ToUpperInvariant()
            kinds(i) = If(declared.Contains("INT"), Kind.Int, If(declared.Contains("DATE") OrElse declared.Contains("TIME"), Kind.DateTime, Kind.Text))
            w.Write(0UI) : w.Write(CUShort(1))
            Select Case kinds(i)
                Case Kind.Int : w.Write({&H26, 4})
                Case Kind.DateTime : w.Write({&H6F, 8})
                Case Kind.Text : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
            End Select
            WriteBVarChar(w, reader.GetName(i))
        Next
        Dim rows As Long = 0
        Do While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim isNull As Boolean = reader.IsDBNull(i)
                Select Case kinds(i)
                    Case Kind.Int
                        w.Write(CByte(If(isNull, 0, 4)))
                        If Not isNull Then w.Write(CInt(reader.GetInt64(i)))
                    Case Kind.DateTime
                        w.Write(CByte(If(isNull, 0, 8)))
                        If Not isNull Then
                            Dim value As DateTime = DateTime.Parse(reader.GetString(i), Globalization.CultureInfo.InvariantCulture)
                            w.Write((value.Date - DateBase).Days)
                            w.Write(CUInt(Math.Round(value.TimeOfDay.Ticks * 3 / 100000.0)))
                        End If
                    Case Kind.Text
                        If isNull Then
                            w.Write(UShort.MaxValue)
                        Else
                            Dim data As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(reader.GetValue(i), Globalization.CultureInfo.InvariantCulture))
                            w.Write(CUShort(data.Length)) : w.Write(data)
                        End If
                End Select
            Next
            rows += 1
        Loop
        WriteDone(w, doneToken, &H11, &HC1, rows)
    End Sub

    Private Sub WriteError(ByVal w As BinaryWriter, ByVal number As Integer, ByVal message As String)
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + ServerName.Length * 2 + 1 + 4))
        w.Write(number) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(message.Length)) : w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(w, ServerName) : w.Write(CByte(0)) : w.Write(1)
    End Sub

End Module
