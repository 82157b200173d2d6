' Stand-in for the CRM 4.0 server's SQL Server, which can't be had here: answers the TDS protocol
' on 127.0.0.1 (PRELOGIN, LOGIN7 with Integrated security, SQL batches, sp_executesql) and runs
' each statement on the PostgreSQL store through ODBC. The Kerberos ticket in LOGIN7 is not checked.

Public Class TdsServer

    Private myListener As TcpListener
    Private myOdbc As String

    Public Sub New(ByVal port As Integer, ByVal odbc As String)
        myListener = New TcpListener(IPAddress.Loopback, port)
        myOdbc = odbc
    End Sub

    Public Sub Start()
        myListener.Start()
        Dim myThread As New Threading.Thread(AddressOf AcceptClients)
        myThread.IsBackground = True
        myThread.Start()
    End Sub

    Private Sub AcceptClients()
        Do
            Dim myClient As TcpClient = myListener.AcceptTcpClient()
            Dim myThread As New Threading.Thread(Sub() Serve(myClient))
            myThread.IsBackground = True
            myThread.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using myStream As NetworkStream = client.GetStream(), myDb As New OdbcConnection(myOdbc)
            Try
                Dim myType As Byte
                Dim myBody As Byte() = ReadMessage(myStream, myType)
                Do Until myBody Is Nothing
                    Dim w As New BinaryWriter(New MemoryStream, Encoding.Unicode)
                    Select Case myType
                        Case &H12 ' PRELOGIN: VERSION 9.0, ENCRYPTION not supported, INSTOPT, THREADID, MARS off
                            w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 4, 4, 0, 38, 0, 1, &HFF,
                                                9, 0, &HF, &HA0, 0, 0, 2, 0, 0, 0, 0, 0, 0})
                        Case &H10 ' LOGIN7: the SSPI token is taken as it comes; LOGINACK with the client's TDS version
                            w.Write(CByte(&HAD))
                            w.Write(CShort(10 + 2 * "CRM stand-in".Length))
                            ' The LOGINACK echoes the TDS version the client sent in LOGIN7,
                            ' byte-reversed, while SQL Server reports the version it uses itself.
                            w.Write(New Byte() {1, myBody(7), myBody(6), myBody(5), myBody(4)})
                            WriteBText(w, "CRM stand-in")
                            w.Write(New Byte() {9, 0, &HF, &HA0})
                            ' Only the collation ENVCHANGE is sent, while SQL Server's login reply
                            ' also announces the database, language and packet size.
                            w.Write(New Byte() {&HE3, 8, 0, 7, 5, 9, 4, &HD0, 0, &H34, 0}) ' ENVCHANGE collation
                            WriteDone(w, 0, 0)
                        Case &H1 ' SQL batch after its ALL_HEADERS
                            Dim myHeaders As Integer = BitConverter.ToInt32(myBody, 0)
                            RunBatch(w, myDb, Encoding.Unicode.GetString(myBody, myHeaders, myBody.Length - myHeaders))
                        Case &H3 ' RPC: sp_executesql with nvarchar parameters (SqlConnection.GetSchema)
                            Dim myValues As New List(Of String)
                            RunBatch(w, myDb, ReadExecuteSql(myBody, myValues), myValues)
                        Case &H6 ' attention
                            WriteDone(w, &H20, 0)
                        Case Else
                            WriteError(w, "The CRM stand-in does not answer TDS message type " & myType & ".")
                    End Select
                    Send(myStream, DirectCast(w.BaseStream, MemoryStream).ToArray())
                    myBody = ReadMessage(myStream, myType)
                Loop
            Catch ex As IOException
            Finally
                client.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Runs one batch on PostgreSQL. SET FMTONLY ON (FillSchema) returns the columns without rows;
    ''' the SET options SqlClient puts around the statement are dropped; TOP n becomes LIMIT n.
    ''' </summary>
    Private Sub RunBatch(ByVal w As BinaryWriter, ByVal db As OdbcConnection, ByVal sql As String, Optional ByVal values As List(Of String) = Nothing)
        Console.WriteLine("SQL: " & sql)
        If sql Is Nothing Then
            WriteError(w, "The CRM stand-in answers SQL batches and sp_executesql with nvarchar parameters only.")
            Return
        End If
        Dim mySchemaOnly As Boolean = Regex.IsMatch(sql, "\bSET\s+FMTONLY\s+ON\b", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSET\s+(FMTONLY|NO_BROWSETABLE)\s+(ON|OFF)\s*;?", "", RegexOptions.IgnoreCase).Trim()
        Dim myTop As Match = Regex.Match(sql, "^select\s+top\s+(\d+)\s", RegexOptions.IgnoreCase)
        If myTop.Success Then sql = "select " & sql.Substring(myTop.Length) & " limit " & myTop.Groups(1).Value
        If sql = "" Then
            WriteDone(w, 0, 0)
            Return
        End If
        Dim myStart As Long = w.BaseStream.Position
        Try
            If db.State <> ConnectionState.Open Then db.Open()
            Using myCommand As New OdbcCommand(sql, db)
                If values IsNot Nothing Then
                    For Each myValue As String In values
                        myCommand.Parameters.AddWithValue("p" & myCommand.Parameters.Count, If(myValue Is Nothing, DBNull.Value, CObj(myValue)))
                    Next
                End If
                ' Only the first result set of the batch is sent back. SQL Server answers each
                ' statement of a batch with its own results.
                Using r As OdbcDataReader = myCommand.ExecuteReader()
                    If r.FieldCount = 0 Then
                        WriteDone(w, &H10, Math.Max(r.RecordsAffected, 0))
                        Return
                    End If
                    Dim myKinds(r.FieldCount - 1) As Char
                    Dim myScales(r.FieldCount - 1) As Integer
                    Dim mySchema As DataTable = r.GetSchemaTable()
                    w.Write(CByte(&H81))
                    w.Write(CShort(r.FieldCount))
                    For i As Integer = 0 To r.FieldCount - 1
                        w.Write(0)
                        ' Every column is described as nullable and updatable with user type 0,
                        ' while SQL Server reports each column's own flags.
                        w.Write(CShort(9)) ' nullable, updatable
                        Dim mySize As Integer = CInt(Val(mySchema.Rows(i)("ColumnSize").ToString()))
                        Select Case Type.GetTypeCode(r.GetFieldType(i))
                            Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64
                                myKinds(i) = "i"c
                                w.Write(New Byte() {&H26, CByte(Runtime.InteropServices.Marshal.SizeOf(r.GetFieldType(i)))})
                            Case TypeCode.Boolean
                                myKinds(i) = "b"c
                                w.Write(New Byte() {&H68, 1})
                            Case TypeCode.Double, TypeCode.Single
                                myKinds(i) = "f"c
                                w.Write(New Byte() {&H6D, 8})
                            Case TypeCode.Decimal
                                myKinds(i) = "d"c
                                myScales(i) = Math.Min(CInt(Val(mySchema.Rows(i)("NumericScale").ToString())), 38)
                                ' Decimals always go out with precision 38, while SQL Server sends
                                ' the column's declared precision.
                                w.Write(New Byte() {&H6A, 17, 38, CByte(myScales(i))})
                            Case TypeCode.DateTime
                                myKinds(i) = "t"c
                                w.Write(New Byte() {&H6F, 8})
                            Case Else
                                If r.GetFieldType(i) Is GetType(Guid) Then
                                    myKinds(i) = "g"c
                                    w.Write(New Byte() {&H24, 16})
                                Else
                                    ' nvarchar(n), or nvarchar(max) beyond 4000 characters
                                    myKinds(i) = If(mySize > 0 And mySize <= 4000, "s"c, "m"c)
                                    w.Write(CByte(&HE7))
                                    w.Write(If(myKinds(i) = "s"c, CShort(mySize * 2), CShort(-1)))
                                    w.Write(New Byte() {9, 4, &HD0, 0, &H34})
                                End If
                        End Select
                        WriteBText(w, If(r.GetName(i) = "?column?", "", r.GetName(i)))
                    Next
                    Dim myCount As Long = 0
                    Do While Not mySchemaOnly AndAlso r.Read()
                        w.Write(CByte(&HD1))
                        For i As Integer = 0 To r.FieldCount - 1
                            WriteValue(w, myKinds(i), myScales(i), r.GetValue(i))
                        Next
                        myCount += 1
                    Loop
                    WriteDone(w, &H10, myCount)
                End Using
            End Using
        Catch ex As Exception
            w.BaseStream.SetLength(myStart)
            WriteError(w, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The statement of an sp_executesql call with a varchar ODBC marker for each use of its nvarchar
    ''' parameters, whose values go to values in the markers' order, or Nothing for another call.
    ''' </summary>
    Private Shared Function ReadExecuteSql(ByVal body As Byte(), ByVal values As List(Of String)) As String
        Dim p As Integer = BitConverter.ToInt32(body, 0)
        If BitConverter.ToInt32(body, p) <> &HAFFFF Then Return Nothing
        p += 6
        Dim myNames As New List(Of String), myValues As New List(Of String)
        Do While p < body.Length
            myNames.Add(Encoding.Unicode.GetString(body, p + 1, 2 * body(p)))
            p += 2 + 2 * body(p)
            If body(p) <> &HE7 Or BitConverter.ToUInt16(body, p + 1) = &HFFFF Then Return Nothing
            Dim myLength As Integer = BitConverter.ToUInt16(body, p + 8)
            p += 10
            If myLength = &HFFFF Then
                myValues.Add(Nothing)
            Else
                myValues.Add(Encoding.Unicode.GetString(body, p, myLength))
                p += myLength
            End If
        Loop
        If myNames.Count < 3 Then Return myValues(0)
        Return Regex.Replace(myValues(0), "(" & String.Join("|", myNames.Skip(2).Select(Function(n) Regex.Escape(n))) & ")\b",
                             Function(m)
                                 values.Add(myValues(myNames.FindIndex(Function(n) String.Equals(n, m.Value, StringComparison.OrdinalIgnoreCase))))
                                 Return "CAST(? AS varchar)"
                             End Function, RegexOptions.IgnoreCase)
    End Function

    Private Shared Sub WriteValue(ByVal w As BinaryWriter, ByVal kind As Char, ByVal scale As Integer, ByVal value As Object)
        Dim isNull As Boolean = IsDBNull(value)
        Select Case kind
            Case "s"c
                If isNull Then w.Write(CShort(-1)) Else w.Write(CShort(2 * value.ToString().Length)) : w.Write(value.ToString().ToCharArray())
            Case "m"c ' PLP: total length, one chunk, terminator
                If isNull Then
                    w.Write(-1L)
                Else
                    w.Write(2L * value.ToString().Length)
                    If value.ToString().Length > 0 Then w.Write(2 * value.ToString().Length) : w.Write(value.ToString().ToCharArray())
                    w.Write(0)
                End If
            Case Else
                If isNull Then
                    w.Write(CByte(0))
                    Return
                End If
                Select Case kind
                    Case "i"c
                        Dim myBytes As Byte() = BitConverter.GetBytes(CLng(value))
                        Dim mySize As Integer = Runtime.InteropServices.Marshal.SizeOf(value.GetType())
                        w.Write(CByte(mySize))
                        w.Write(myBytes, 0, mySize)
                    Case "b"c
                        w.Write(CByte(1))
                        w.Write(CBool(value))
                    Case "f"c
                        w.Write(CByte(8))
                        w.Write(CDbl(value))
                    Case "d"c ' sign, then the value times 10^scale as a 16-byte integer
                        Dim myValue As Decimal = CDec(value)
                        Dim myInt As Byte() = BigInteger.Parse(Math.Abs(myValue).ToString("F" & scale, Globalization.CultureInfo.InvariantCulture).Replace(".", "")).ToByteArray()
                        Dim myBytes(15) As Byte
                        Array.Copy(myInt, myBytes, Math.Min(16, myInt.Length))
                        w.Write(New Byte() {17, If(myValue < 0, CByte(0), CByte(1))})
                        w.Write(myBytes)
                    Case "t"c ' days since 1900 and 1/300 seconds
                        Dim myDate As DateTime = CDate(value)
                        Dim myTicks As Long = CLng(myDate.TimeOfDay.Ticks * 3 / 100000)
                        w.Write(CByte(8))
                        w.Write(CInt((myDate.Date - New DateTime(1900, 1, 1)).Days + myTicks \ 25920000))
                        w.Write(CInt(myTicks Mod 25920000))
                    Case "g"c
                        w.Write(CByte(16))
                        w.Write(DirectCast(value, Guid).ToByteArray())
                End Select
        End Select
    End Sub

    Private Shared Sub WriteBText(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(text.ToCharArray())
    End Sub

    Private Shared Sub WriteDone(ByVal w As BinaryWriter, ByVal status As Short, ByVal count As Long)
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(CShort(0))
        w.Write(count)
    End Sub

    ''' <summary>ERROR token (number 50000, class 16) and DONE with its error bit.</summary>
    Private Shared Sub WriteError(ByVal w As BinaryWriter, ByVal message As String)
        w.Write(CByte(&HAA))
        w.Write(CShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 1 + 4))
        w.Write(50000)
        w.Write(New Byte() {1, 16})
        w.Write(CShort(message.Length))
        w.Write(message.ToCharArray())
        w.Write(New Byte() {0, 0})
        w.Write(0)
        WriteDone(w, 2, 0)
    End Sub

    Private Shared Function ReadMessage(ByVal s As Stream, ByRef type As Byte) As Byte()
        Dim myBody As New MemoryStream
        Dim myHeader(7) As Byte
        Do
            If Not ReadAll(s, myHeader) Then Return Nothing
            type = myHeader(0)
            Dim myData(myHeader(2) * 256 + myHeader(3) - 9) As Byte
            If Not ReadAll(s, myData) Then Return Nothing
            myBody.Write(myData, 0, myData.Length)
        Loop Until (myHeader(1) And 1) = 1
        Return myBody.ToArray()
    End Function

    Private Shared Function ReadAll(ByVal s As Stream, ByVal buffer As Byte()) As Boolean
        Dim myRead As Integer = 0
        Do While myRead < buffer.Length
            Dim n As Integer = s.Read(buffer, myRead, buffer.Length - myRead)
            If n = 0 Then Return False
            myRead += n
        Loop
        Return True
    End Function

    ''' <summary>Sends a reply (type 4) in packets of at most 4096 bytes.</summary>
    Private Shared Sub Send(ByVal s As Stream, ByVal data As Byte())
        Dim myPos As Integer = 0
        Dim myPacket As Byte = 1
        Do
            ' Packets are always cut at 4096 bytes and carry SPID 0, whatever packet size the
            ' client asked for in LOGIN7. SQL Server uses the negotiated size and its own SPID.
            Dim myLength As Integer = Math.Min(4088, data.Length - myPos)
            Dim myLast As Boolean = myPos + myLength = data.Length
            s.Write(New Byte() {4, If(myLast, CByte(1), CByte(0)), CByte((myLength + 8) >> 8), CByte((myLength + 8) And &HFF), 0, 0, myPacket, 0}, 0, 8)
            s.Write(data, myPos, myLength)
            myPos += myLength
            myPacket = CByte((myPacket + 1) Mod 256)
            If myLast Then Exit Do
        Loop
    End Sub

End Class
