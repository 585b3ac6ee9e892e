' Stand-in for SQL Server: listens on 127.0.0.1 (port 1433, or the one given after the schema file),
' speaks enough of the TDS protocol for System.Data.SqlClient, and runs each SQL batch on SQLite
' over an in-memory database built at start from the schema file. Any login is accepted.
' Usage: dotnet run --project stubs/SqlServer -- src/Velvodor_dev.sql [port]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
  Private ReadOnly database As New SqliteConnection("Data Source=:memory:")

  Sub Main(ByVal args As String())
    database.Open()
    Using create As SqliteCommand = database.CreateCommand()
      create.CommandText = File.ReadAllText(args(0))
      create.ExecuteNonQuery()
    End Using
    Dim listener As New TcpListener(IPAddress.Loopback, If(args.Length > 1, CInt(args(1)), 1433))
    listener.Start()
    Console.WriteLine("SQL Server stand-in listening on " & listener.LocalEndpoint.ToString())
    Do
      Dim client As TcpClient = listener.AcceptTcpClient()
      Call New Thread(Sub() Serve(client)) With {.IsBackground = True}.Start()
    Loop
  End Sub

  ' One client: PRELOGIN, LOGIN7, then SQL batches, each answered as one message.
  Private Sub Serve(ByVal client As TcpClient)
    Using client
      Dim stream As NetworkStream = client.GetStream()
      Try
        Do
          Dim type As Byte
          Dim message As Byte() = ReadMessage(stream, type)
          Select Case type
            Case &H12
              Send(stream, {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 16, 0, 0, 0, 0, 0, 2})
            Case &H10
              Send(stream, LoginAck())
            Case &H1
              Dim headers As Integer = BitConverter.ToInt32(message, 0)
              Send(stream, RunBatch(Encoding.Unicode.GetString(message, headers, message.Length - headers)))
            Case &H6
              Send(stream, Done(&H20, 0, 0))
          End Select
        Loop
      Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is EndOfStreamException
      End Try
    End Using
  End Sub

  Private Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
    Dim message As New MemoryStream
    Dim header(7) As Byte
    Do
      stream.ReadExactly(header)
      type = header(0)
      Dim body(header(2) * 256 + header(3) - 9) As Byte
      stream.ReadExactly(body)
      message.Write(body)
    Loop Until (header(1) And 1) = 1
    Return message.ToArray()
  End Function

  ' Sends a reply in packets of at most 4096 bytes, the last one marked end of message.
  Private Sub Send(ByVal stream As Stream, ByVal reply As Byte())
    Dim offset As Integer = 0
    Dim packet As Integer = 1
    Do
      Dim size As Integer = Math.Min(4088, reply.Length - offset)
      Dim last As Boolean = offset + size = reply.Length
      stream.Write(New Byte() {4, If(last, 1, 0), (size + 8) >> 8, (size + 8) And 255, 0, 0, packet And 255, 0}, 0, 8)
      stream.Write(reply, offset, size)
      offset += size
      packet += 1
    Loop Until offset = reply.Length
  End Sub

  Private Function LoginAck() As Byte()
    Dim reply As New MemoryStream
    Dim writer As New BinaryWriter(reply)
    Dim name As String = "SQL Server stand-in"
    writer.Write(CByte(&HAD))
    writer.Write(CUShort(1 + 4 + 1 + 2 * name.Length + 4))
    writer.Write(New Byte() {1, &H74, 0, 0, 4})
    WriteName(writer, name)
    writer.Write(New Byte() {16, 0, 0, 0})
    writer.Write(Done(0, 0, 0))
    Return reply.ToArray()
  End Function

  ' Runs the batch on SQLite and answers each result set with its columns, rows and a DONE; a
  ' statement that fails answers with an ERROR that carries SQLite's message.
  Private Function RunBatch(ByVal sql As String) As Byte()
    Dim reply As New MemoryStream
    Dim writer As New BinaryWriter(reply)
    ' All clients share one in-memory connection and run their batches one at a time. In SQL
    ' Server each connection has its own session, but here a transaction or temporary table begun
    ' by one client is seen by the others.
    SyncLock database
      Try
        Using command As SqliteCommand = database.CreateCommand()
          command.CommandText = sql
          Using reader As SqliteDataReader = command.ExecuteReader()
            Dim more As Boolean
            Do
              Dim count As Long = Math.Max(0, reader.RecordsAffected)
              Dim selects As Boolean = reader.FieldCount > 0
              If selects Then
                Dim types As String() = WriteColumns(writer, reader)
                count = 0
                While reader.Read()
                  WriteRow(writer, reader, types)
                  count += 1
                End While
              End If
              more = reader.NextResult()
              writer.Write(Done(If(more, &H11, &H10), count, If(selects, &HC1, 0)))
            Loop While more
          End Using
        End Using
      Catch ex As SqliteException
        reply.SetLength(0)
        Dim message As String = ex.Message
        Dim server As String = "127.0.0.1"
        writer.Write(CByte(&HAA))
        writer.Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
        ' Every failed statement is reported as error number 50000 with state 1 and severity 16,
        ' whatever went wrong. SQL Server gives each kind of error its own number and severity.
        writer.Write(50000)
        writer.Write(New Byte() {1, 16})
        writer.Write(CUShort(message.Length))
        writer.Write(Encoding.Unicode.GetBytes(message))
        WriteName(writer, server)
        WriteName(writer, "")
        writer.Write(1)
        writer.Write(Done(&H2, 0, 0))
      End Try
    End SyncLock
    Return reply.ToArray()
  End Function

  ' COLMETADATA: every column nullable, its TDS type taken from the column's declared type.
  Private Function WriteColumns(ByVal writer As BinaryWriter, ByVal reader As SqliteDataReader) As String()
    Dim types(reader.FieldCount - 1) As String
    writer.Write(CByte(&H81))
    writer.Write(CUShort(reader.FieldCount))
    For i As Integer = 0 To reader.FieldCount - 1
      Dim declared As String = reader.GetDataTypeName(i).ToLowerInvariant()
      ' A declared type that does not start with int, bit, datetime or timestamp is sent as
      ' nvarchar. A bigint or decimal column therefore reaches the client as text, where SQL
      ' Server would send the column's own type.
      types(i) = If(declared.StartsWith("int"), "int", If(declared.StartsWith("bit"), "bit",
                 If(declared.StartsWith("datetime"), "datetime", If(declared.StartsWith("timestamp"), "timestamp", "nvarchar"))))
      writer.Write(0)
      writer.Write(CUShort(1))
      Select Case types(i)
        Case "int"
          writer.Write(New Byte() {&H26, 4})
        Case "bit"
          writer.Write(New Byte() {&H68, 1})
        Case "datetime"
          writer.Write(New Byte() {&H6F, 8})
        Case "timestamp"
          writer.Write(New Byte() {&HAD, 8, 0})
        Case Else
          writer.Write(New Byte() {&HE7, &H40, &H1F, 9, 4, &HD0, 0, &H34})
      End Select
      WriteName(writer, reader.GetName(i))
    Next
    Return types
  End Function

  Private Sub WriteRow(ByVal writer As BinaryWriter, ByVal reader As SqliteDataReader, ByVal types As String())
    writer.Write(CByte(&HD1))
    For i As Integer = 0 To types.Length - 1
      Dim isNull As Boolean = reader.IsDBNull(i)
      Select Case types(i)
        Case "int"
          writer.Write(CByte(If(isNull, 0, 4)))
          If Not isNull Then writer.Write(reader.GetInt32(i))
        Case "bit"
          writer.Write(CByte(If(isNull, 0, 1)))
          If Not isNull Then writer.Write(reader.GetBoolean(i))
        Case "datetime"
          writer.Write(CByte(If(isNull, 0, 8)))
          If Not isNull Then
            Dim value As Date = reader.GetDateTime(i)
            writer.Write((value.Date - New Date(1900, 1, 1)).Days)
            writer.Write(CUInt(Math.Round(value.TimeOfDay.TotalMilliseconds * 0.3)))
          End If
        Case "timestamp"
          Dim bytes As Byte() = If(isNull, Nothing, CType(reader.GetValue(i), Byte()))
          writer.Write(If(isNull, UShort.MaxValue, CUShort(bytes.Length)))
          If Not isNull Then writer.Write(bytes)
        Case Else
          Dim text As Byte() = If(isNull, Nothing, Encoding.Unicode.GetBytes(reader.GetString(i)))
          writer.Write(If(isNull, UShort.MaxValue, CUShort(text.Length)))
          If Not isNull Then writer.Write(text)
      End Select
    Next
  End Sub

  ' DONE: status, the current command (&HC1 for a SELECT, whose count is not of rows affected) and
  ' the row count.
  Private Function Done(ByVal status As Integer, ByVal count As Long, ByVal command As Integer) As Byte()
    Dim token As New List(Of Byte) From {&HFD}
    token.AddRange(BitConverter.GetBytes(CUShort(status)))
    token.AddRange(BitConverter.GetBytes(CUShort(command)))
    token.AddRange(BitConverter.GetBytes(count))
    Return token.ToArray()
  End Function

  Private Sub WriteName(ByVal writer As BinaryWriter, ByVal name As String)
    writer.Write(CByte(name.Length))
    writer.Write(Encoding.Unicode.GetBytes(name))
  End Sub
End Module
