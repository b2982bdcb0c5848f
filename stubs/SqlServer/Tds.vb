' Part of the SQL Server stand-in (see Program.vb): the TDS messages that Mono's SqlClient sends
' (PRELOGIN, LOGIN7, SQL batches, RPC calls of sp_executesql, attention) and the answers it reads
' (LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE, ERROR). No TLS: PRELOGIN says encryption is not
' supported.
Imports System.IO
Imports System.Text
Imports Microsoft.Data.Sqlite

''' <summary>
''' Serves SQL Server's TDS protocol over one stream. ReadMessage joins a client message's packets,
''' Answer builds the whole reply in memory according to the message type, and Send cuts that reply
''' into packets. SQL batches and sp_executesql calls run through TSql.Execute, and their results
''' come back as COLMETADATA, ROW and DONE tokens.
''' </summary>
Public Class Tds

    Private Const PacketSize As Integer = 4096
    ' SQL_Latin1_General_CP1_CI_AS: varchar values travel in code page 1252.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding
    Private Shared ReadOnly Epoch As New DateTime(1900, 1, 1)

    Private ReadOnly _stream As Stream

    Shared Sub New()
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Ansi = Encoding.GetEncoding(1252)
    End Sub

    Public Sub New(stream As Stream)
        _stream = stream
    End Sub

    Public Class Message
        Public Type As Byte
        Public Data As Byte()
    End Class

    ''' <summary>
    ''' Reads the packets of one message up to the one marked end-of-message; Nothing at the end
    ''' of the stream.
    ''' </summary>
    Public Function ReadMessage() As Message
        Dim data As New MemoryStream
        Dim header(7) As Byte
        Dim type As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim body(CInt(header(2)) * 256 + header(3) - 9) As Byte
            If Not ReadFully(body) Then Return Nothing
            data.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return New Message With {.Type = type, .Data = data.ToArray()}
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim done = 0
        While done < buffer.Length
            Dim n = _stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        End While
        Return True
    End Function

    Public Sub Answer(message As Message)
        Dim reply As New BinaryWriter(New MemoryStream, Encoding.Unicode)
        Select Case message.Type
            Case &H12 ' PRELOGIN
                Dim options As Byte()() = {
                    New Byte() {11, 0, 11, 184, 0, 0}, ' version 11.0.3000
                    New Byte() {2},                    ' encryption not supported
                    New Byte() {0},                    ' instance: default
                    New Byte() {0, 0, 0, 0},           ' thread id
                    New Byte() {0}}                    ' no MARS
                Dim offset = options.Length * 5 + 1
                For i = 0 To options.Length - 1
                    reply.Write(CByte(i))
                    WriteBigEndian(reply, offset)
                    WriteBigEndian(reply, options(i).Length)
                    offset += options(i).Length
                Next
                reply.Write(CByte(&HFF))
                For Each o In options
                    reply.Write(o)
                Next
            Case &H10 ' LOGIN7: any login is taken
                WriteEnvChange(reply, 1, Unicode("doctor"), Unicode("master"))
                WriteEnvChange(reply, 7, Collation, New Byte() {})
                WriteEnvChange(reply, 4, Unicode(PacketSize.ToString()), Unicode(PacketSize.ToString()))
                Dim progName = Unicode("SqlServer stand-in")
                reply.Write(CByte(&HAD))
                reply.Write(CShort(1 + 4 + 1 + progName.Length + 4))
                reply.Write(CByte(1))
                reply.Write(New Byte() {&H74, 0, 0, 4})
                reply.Write(CByte(progName.Length \ 2))
                reply.Write(progName)
                reply.Write(New Byte() {11, 0, 11, 184})
                WriteDone(reply, &HFD, 0, 0, 0)
            Case &H1 ' SQL batch
                Dim start = HeadersLength(message.Data)
                Dim text = Encoding.Unicode.GetString(message.Data, start, message.Data.Length - start)
                Run(reply, text, New List(Of SqliteParameter), &HFD)
            Case &H3 ' RPC: sp_executesql
                Dim statement As String = Nothing
                Dim parameters As New List(Of SqliteParameter)
                Try
                    statement = ReadExecuteSql(message.Data, parameters)
                Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is EndOfStreamException
                    WriteError(reply, ex.Message)
                    WriteDone(reply, &HFE, 2, 0, 0)
                End Try
                If statement IsNot Nothing Then
                    Run(reply, statement, parameters, &HFF)
                    reply.Write(CByte(&H79))
                    reply.Write(0)
                    WriteDone(reply, &HFE, 0, &HE0, 0)
                End If
            Case &H6 ' attention: every request has been answered already
                WriteDone(reply, &HFD, &H20, 0, 0)
            Case Else
                WriteDone(reply, &HFD, 0, 0, 0)
        End Select
        Send(CType(reply.BaseStream, MemoryStream).ToArray())
    End Sub

    ''' <summary>
    ''' Runs one statement and writes its results, each closed by a DONE token of the given type
    ''' (DONE for a batch, DONEINPROC inside sp_executesql); a failure becomes an ERROR token.
    ''' </summary>
    Private Sub Run(reply As BinaryWriter, sql As String, parameters As List(Of SqliteParameter), doneToken As Byte)
        Dim results As List(Of TSql.Result)
        Try
            results = TSql.Execute(sql, parameters)
        Catch ex As Exception
            WriteError(reply, If(ex.InnerException, ex).Message)
            WriteDone(reply, doneToken, 2, 0, 0)
            Return
        End Try
        For i = 0 To results.Count - 1
            Dim result = results(i)
            Dim more = If(i < results.Count - 1 OrElse doneToken = &HFF, 1, 0)
            If result.Columns Is Nothing Then
                WriteDone(reply, doneToken, &H10 Or more, &HC3, result.RowsAffected)
                Continue For
            End If
            reply.Write(CByte(&H81))
            reply.Write(CShort(result.Columns.Count))
            For c = 0 To result.Columns.Count - 1
                reply.Write(0)
                reply.Write(CShort(1))
                WriteTypeInfo(reply, result.Kinds(c))
                Dim name = Unicode(result.Columns(c))
                reply.Write(CByte(name.Length \ 2))
                reply.Write(name)
            Next
            For Each row In result.Rows
                reply.Write(CByte(&HD1))
                For c = 0 To row.Length - 1
                    WriteValue(reply, result.Kinds(c), row(c))
                Next
            Next
            WriteDone(reply, doneToken, &H10 Or more, &HC1, result.Rows.Count)
        Next
    End Sub

    Private Shared Sub WriteTypeInfo(w As BinaryWriter, kind As TSql.Kind)
        Select Case kind
            Case TSql.Kind.Int : w.Write(New Byte() {&H26, 4})
            Case TSql.Kind.Float : w.Write(New Byte() {&H6D, 8})
            Case TSql.Kind.DateTime : w.Write(New Byte() {&H6F, 8})
            ' Every other column goes out as varchar(8000) in code page 1252. SQL Server instead
            ' describes each column by its declared type, such as nvarchar.
            Case Else
                w.Write(CByte(&HA7))
                w.Write(CShort(8000))
                w.Write(Collation)
        End Select
    End Sub

    Private Shared Sub WriteValue(w As BinaryWriter, kind As TSql.Kind, value As Object)
        Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case kind
            Case TSql.Kind.Int
                If isNull Then w.Write(CByte(0)) Else w.Write(CByte(4)) : w.Write(CInt(value))
            Case TSql.Kind.Float
                If isNull Then w.Write(CByte(0)) Else w.Write(CByte(8)) : w.Write(CDbl(value))
            Case TSql.Kind.DateTime
                If isNull Then
                    w.Write(CByte(0))
                Else
                    Dim d = TSql.ToDate(value)
                    w.Write(CByte(8))
                    w.Write((d.Date - Epoch).Days)
                    w.Write(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                End If
            Case Else
                If isNull Then
                    w.Write(CUShort(&HFFFF))
                Else
                    Dim bytes = Ansi.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                    w.Write(CUShort(bytes.Length))
                    w.Write(bytes)
                End If
        End Select
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, command As Integer, count As Long)
        w.Write(token)
        w.Write(CShort(status))
        w.Write(CShort(command))
        w.Write(count)
    End Sub

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        ' String values carry their length in characters, the collation its length in bytes.
        Dim unit = If(type = 7, 1, 2)
        w.Write(CByte(&HE3))
        w.Write(CShort(3 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(CByte(newValue.Length \ unit))
        w.Write(newValue)
        w.Write(CByte(oldValue.Length \ unit))
        w.Write(oldValue)
    End Sub

    Private Shared Sub WriteError(w As BinaryWriter, text As String)
        Dim message = Unicode(text)
        Dim server = Unicode("localhost")
        w.Write(CByte(&HAA))
        w.Write(CShort(4 + 1 + 1 + 2 + message.Length + 1 + server.Length + 1 + 4))
        ' Every error carries number 50000, state 1 and class 16, whatever failed. SQL Server
        ' reports the number and severity of the actual error.
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CShort(message.Length \ 2))
        w.Write(message)
        w.Write(CByte(server.Length \ 2))
        w.Write(server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    Private Shared Sub WriteBigEndian(w As BinaryWriter, value As Integer)
        w.Write(CByte(value >> 8))
        w.Write(CByte(value And &HFF))
    End Sub

    Private Shared Function Unicode(text As String) As Byte()
        Return Encoding.Unicode.GetBytes(text)
    End Function

    Private Shared Function HeadersLength(data As Byte()) As Integer
        Return BitConverter.ToInt32(data, 0)
    End Function

    ''' <summary>
    ''' Sends a reply as packets of type 4 (tabular result), the last one marked end-of-message.
    ''' </summary>
    Private Sub Send(data As Byte())
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim length = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + length = data.Length
            Dim packet(length + 7) As Byte
            packet(0) = 4
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((length + 8) >> 8)
            packet(3) = CByte((length + 8) And &HFF)
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(data, offset, packet, 8, length)
            _stream.Write(packet, 0, packet.Length)
            offset += length
            packetId += 1
            If last Then Exit Do
        Loop
        _stream.Flush()
    End Sub

    ''' <summary>
    ''' Reads an RPC call of sp_executesql: the statement, the parameter declarations (skipped)
    ''' and the parameters, whose values become SQLite parameters.
    ''' </summary>
    Private Shared Function ReadExecuteSql(data As Byte(), parameters As List(Of SqliteParameter)) As String
        Dim r As New BinaryReader(New MemoryStream(data), Encoding.Unicode)
        r.BaseStream.Position = HeadersLength(data)
        Dim nameLength = r.ReadUInt16()
        ' Only sp_executesql is run. Any other RPC gets an ERROR token, whereas SQL Server runs
        ' any stored procedure named or numbered in the call.
        If nameLength = &HFFFF Then
            If r.ReadUInt16() <> 10 Then Throw New NotSupportedException("only sp_executesql is served")
        ElseIf Not String.Equals(ReadUnicode(r, nameLength), "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Throw New NotSupportedException("only sp_executesql is served")
        End If
        r.ReadUInt16() ' option flags
        Dim statement As String = Nothing
        Dim index = 0
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name = ReadUnicode(r, r.ReadByte())
            r.ReadByte() ' status flags
            Dim value = ReadValue(r)
            ' The declaration string is never checked against the parameters that follow it. SQL
            ' Server rejects a call whose parameters do not match their declarations.
            Select Case index
                Case 0 : statement = CStr(value)
                Case 1 ' the declarations: the values carry their own types
                Case Else : parameters.Add(New SqliteParameter(name, If(value, DBNull.Value)))
            End Select
            index += 1
        End While
        Return statement
    End Function

    Private Shared Function ReadUnicode(r As BinaryReader, length As Integer) As String
        Return Encoding.Unicode.GetString(r.ReadBytes(length * 2))
    End Function

    ''' <summary>
    ''' Reads a TYPE_INFO and its value: strings, integers, floats, bits and datetimes, as SQLite
    ''' stores them (datetimes as text).
    ''' </summary>
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H6D, &H68, &H6F ' INTN, FLTN, BITN, DATETIMN
                r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return Nothing
                Dim bytes = r.ReadBytes(length)
                Select Case type
                    Case &H6D : Return If(length = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
                    Case &H6F
                        Dim d = If(length = 4,
                                   Epoch.AddDays(BitConverter.ToUInt16(bytes, 0)).AddMinutes(BitConverter.ToUInt16(bytes, 2)),
                                   Epoch.AddDays(BitConverter.ToInt32(bytes, 0)).AddMilliseconds(BitConverter.ToUInt32(bytes, 4) / 0.3))
                        Return TSql.Canonical(d)
                    Case Else
                        Dim wide(7) As Byte
                        Array.Copy(bytes, wide, length)
                        Return BitConverter.ToInt64(wide, 0)
                End Select
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
                    Dim all As New MemoryStream
                    Do
                        Dim chunk = r.ReadInt32()
                        If chunk = 0 Then Exit Do
                        all.Write(r.ReadBytes(chunk), 0, chunk)
                    Loop
                    bytes = all.ToArray()
                Else
                    Dim length = r.ReadUInt16()
                    If length = &HFFFF Then Return Nothing
                    bytes = r.ReadBytes(length)
                End If
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Ansi).GetString(bytes)
            Case Else
                ' Only the eight type codes above are read. SQL Server also accepts other
                ' parameter types, such as decimal and varbinary.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not served")
        End Select
    End Function

End Class
