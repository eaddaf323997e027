' Part of the SQL Server stand-in (see Program.vb): reading and writing TDS 7.4 messages.
Imports Microsoft.Data.Sqlite

Module Tds
    ' Message types.
    Public Const SqlBatch As Byte = &H1
    Public Const Rpc As Byte = &H3
    Public Const Reply As Byte = &H4
    Public Const Attention As Byte = &H6
    Public Const Login7 As Byte = &H10
    Public Const PreLogin As Byte = &H12
    ' Done tokens and their status bits.
    Public Const DoneToken As Byte = &HFD
    Public Const DoneProcToken As Byte = &HFE
    Public Const DoneInProcToken As Byte = &HFF
    Public Const DoneMore As Integer = &H1
    Public Const DoneError As Integer = &H2
    Public Const DoneCount As Integer = &H10
    Public Const DoneAttn As Integer = &H20
    ' Data types.
    Const IntN As Byte = &H26
    Const FltN As Byte = &H6D
    Const NVarChar As Byte = &HE7
    ' Latin1_General_CI_AS, sent with every character column.
    ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    ''' <summary>
    ''' Reads the packets of one message and joins their payloads; Nothing once the client closes.
    ''' </summary>
    Function ReadMessage(stream As IO.Stream, ByRef type As Byte) As Byte()
        Dim payload As New IO.MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(stream, body) Then Return Nothing
            payload.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return payload.ToArray()
    End Function

    Function ReadFully(stream As IO.Stream, buffer As Byte()) As Boolean
        Dim done = 0
        While done < buffer.Length
            Dim n = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        End While
        Return True
    End Function

    ''' <summary>
    ''' Length of the ALL_HEADERS block that opens a batch or a call.
    ''' </summary>
    Function HeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ''' <summary>
    ''' Reads a call of sp_executesql: the statement goes to sql, and the parameters after the
    ''' statement and its declarations are returned for SQLite.
    ''' </summary>
    Function ReadRpc(message As Byte(), ByRef sql As String) As List(Of SqliteParameter)
        Dim r As New IO.BinaryReader(New IO.MemoryStream(message))
        r.BaseStream.Position = HeadersLength(message)
        Dim nameLength = r.ReadUInt16()
        If nameLength <> &HFFFF OrElse r.ReadUInt16() <> 10 Then Throw New NotSupportedException("Only sp_executesql is supported")
        r.ReadUInt16()
        Dim parameters As New List(Of SqliteParameter)
        Dim index = 0
        While r.BaseStream.Position < message.Length
            Dim name = ReadUnicode(r, r.ReadByte())
            r.ReadByte()
            Dim value = ReadValue(r)
            If index = 0 Then
                sql = CStr(value)
            ElseIf index > 1 Then
                parameters.Add(New SqliteParameter(name, If(value, DBNull.Value)))
            End If
            index += 1
        End While
        Return parameters
    End Function

    Function ReadUnicode(r As IO.BinaryReader, chars As Integer) As String
        Return Text.Encoding.Unicode.GetString(r.ReadBytes(chars * 2))
    End Function

    ''' <summary>
    ''' Reads the type info and value of one parameter; Nothing stands for NULL.
    ''' </summary>
    Function ReadValue(r As IO.BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case IntN, FltN
                r.ReadByte()
                Dim size = r.ReadByte()
                If size = 0 Then Return Nothing
                Dim bytes = r.ReadBytes(size)
                If type = FltN Then Return If(size = 4, BitConverter.ToSingle(bytes, 0), BitConverter.ToDouble(bytes, 0))
                Select Case size
                    Case 1 : Return CLng(bytes(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(bytes, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(bytes, 0))
                    Case Else : Return BitConverter.ToInt64(bytes, 0)
                End Select
            Case NVarChar, &HEF
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                If maxLength <> &HFFFF Then
                    Dim size = r.ReadUInt16()
                    If size = &HFFFF Then Return Nothing
                    Return Text.Encoding.Unicode.GetString(r.ReadBytes(size))
                End If
                ' A value of nvarchar(max) comes in chunks, ended by a chunk of length 0.
                If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
                Dim value As New IO.MemoryStream()
                Do
                    Dim chunk = r.ReadInt32()
                    If chunk = 0 Then Exit Do
                    value.Write(r.ReadBytes(chunk), 0, chunk)
                Loop
                Return Text.Encoding.Unicode.GetString(value.ToArray())
            Case Else
                Throw New NotSupportedException("Unsupported parameter type " & type)
        End Select
    End Function

    ''' <summary>
    ''' Builds the tokens of one reply and sends them in packets.
    ''' </summary>
    Class Writer
        ReadOnly Buffer As New IO.MemoryStream()
        ReadOnly W As New IO.BinaryWriter(Buffer)

        Sub Clear()
            Buffer.SetLength(0)
        End Sub

        Sub PreLoginResponse()
            ' Options VERSION, ENCRYPTION (2: not supported) and MARS (0: off), then the terminator.
            W.Write(New Byte() {0, 0, 16, 0, 6, 1, 0, 22, 0, 1, 4, 0, 23, 0, 1, &HFF})
            W.Write(New Byte() {15, 0, 7, &HD0, 0, 0, 2, 0})
        End Sub

        Sub LoginResponse()
            ' The collation of the database, which SqlClient sends back with its string parameters.
            W.Write(CByte(&HE3))
            W.Write(CUShort(3 + Collation.Length))
            W.Write(CByte(7))
            W.Write(CByte(Collation.Length))
            W.Write(Collation)
            W.Write(CByte(0))
            Dim name = Text.Encoding.Unicode.GetBytes("SQL Server stand-in")
            W.Write(CByte(&HAD))
            W.Write(CUShort(1 + 4 + 1 + name.Length + 4))
            W.Write(CByte(1))
            W.Write(New Byte() {&H74, 0, 0, 4})
            W.Write(CByte(name.Length \ 2))
            W.Write(name)
            W.Write(New Byte() {15, 0, 7, &HD0})
            Done(DoneToken, 0, 0)
        End Sub

        ''' <summary>
        ''' Ends a statement or a reply. SqlClient counts the rows only of a statement that is no SELECT.
        ''' </summary>
        Sub Done(token As Byte, status As Integer, count As Long, Optional command As UShort = 0)
            W.Write(token)
            W.Write(CUShort(status))
            W.Write(command)
            W.Write(count)
        End Sub

        Sub ReturnStatus(value As Integer)
            W.Write(CByte(&H79))
            W.Write(value)
        End Sub

        Sub [Error](message As String)
            Dim bytes = Text.Encoding.Unicode.GetBytes(message)
            W.Write(CByte(&HAA))
            W.Write(CUShort(4 + 1 + 1 + 2 + bytes.Length + 1 + 1 + 4))
            W.Write(50000)
            W.Write(CByte(1))
            W.Write(CByte(16))
            W.Write(CUShort(bytes.Length \ 2))
            W.Write(bytes)
            W.Write(CByte(0))
            W.Write(CByte(0))
            W.Write(1)
        End Sub

        ''' <summary>
        ''' Writes the column metadata, the rows and the done token of one result set. A column is
        ''' int or bigint when it is declared or holds an integer, float when it holds a real, and
        ''' nvarchar(4000) otherwise.
        ''' </summary>
        Sub ResultSet(reader As SqliteDataReader, done As Byte)
            Dim rows As New List(Of Object())
            While reader.Read()
                Dim row(reader.FieldCount - 1) As Object
                reader.GetValues(row)
                rows.Add(row)
            End While
            Dim types(reader.FieldCount - 1) As Byte
            Dim sizes(reader.FieldCount - 1) As Byte
            W.Write(CByte(&H81))
            W.Write(CUShort(reader.FieldCount))
            For i = 0 To reader.FieldCount - 1
                Dim declared = reader.GetDataTypeName(i).ToUpperInvariant()
                Dim column = i
                Dim sample = rows.Select(Function(row) row(column)).FirstOrDefault(Function(v) Not IsDBNull(v))
                W.Write(0)
                W.Write(CUShort(1))
                If TypeOf sample Is Long OrElse declared.Contains("INT") Then
                    types(i) = IntN
                    sizes(i) = If(declared = "INT", 4, 8)
                    W.Write(IntN)
                    W.Write(sizes(i))
                ElseIf TypeOf sample Is Double Then
                    types(i) = FltN
                    sizes(i) = 8
                    W.Write(FltN)
                    W.Write(sizes(i))
                Else
                    types(i) = NVarChar
                    W.Write(NVarChar)
                    W.Write(CUShort(8000))
                    W.Write(Collation)
                End If
                Dim name = reader.GetName(i)
                W.Write(CByte(name.Length))
                W.Write(Text.Encoding.Unicode.GetBytes(name))
            Next
            For Each row In rows
                W.Write(CByte(&HD1))
                For i = 0 To row.Length - 1
                    If IsDBNull(row(i)) Then
                        If types(i) = NVarChar Then W.Write(UShort.MaxValue) Else W.Write(CByte(0))
                    ElseIf types(i) = IntN Then
                        W.Write(sizes(i))
                        If sizes(i) = 4 Then W.Write(CInt(row(i))) Else W.Write(CLng(row(i)))
                    ElseIf types(i) = FltN Then
                        W.Write(sizes(i))
                        W.Write(CDbl(row(i)))
                    Else
                        Dim bytes = Text.Encoding.Unicode.GetBytes(Convert.ToString(row(i), Globalization.CultureInfo.InvariantCulture))
                        W.Write(CUShort(bytes.Length))
                        W.Write(bytes)
                    End If
                Next
            Next
            Me.Done(done, DoneMore Or DoneCount, rows.Count, &HC1)
        End Sub

        ''' <summary>
        ''' Sends what was written as reply packets of at most 4096 bytes.
        ''' </summary>
        Sub Send(stream As IO.Stream)
            Dim data = Buffer.ToArray()
            Dim offset = 0
            Dim packet As Byte = 1
            Do
                Dim size = Math.Min(4088, data.Length - offset)
                Dim last = offset + size = data.Length
                Dim header As Byte() = {Reply, If(last, CByte(1), CByte(0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packet, 0}
                stream.Write(header, 0, 8)
                stream.Write(data, offset, size)
                offset += size
                packet = CByte((packet + 1) Mod 256)
                If last Then Exit Do
            Loop
        End Sub
    End Class
End Module
