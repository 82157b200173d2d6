' Stand-in for the CRM 4.0 server, which can't be had here: it answers the program's SQL Server
' connection (TDS) and its CRM web services on 127.0.0.1, and keeps the records in PostgreSQL.
Module Program

    ''' <summary>Settings from CrmStandIn.ini beside the program, then from key=value arguments.</summary>
    Public mySettings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Sub Main(ByVal args As String())
        Dim myLines As New List(Of String)
        Dim myIni As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CrmStandIn.ini")
        If File.Exists(myIni) Then myLines.AddRange(File.ReadAllLines(myIni))
        myLines.AddRange(args)
        For Each myLine As String In myLines
            Dim i As Integer = myLine.IndexOf("="c)
            If i > 0 And Not myLine.StartsWith("#") Then mySettings(myLine.Substring(0, i).Trim()) = myLine.Substring(i + 1).Trim()
        Next

        ' The SOAP side first: it creates the store's tables before the SQL side takes connections.
        Dim mySoap As New SoapServer(CInt(mySettings("soapport")), mySettings("odbc"), mySettings("user"), mySettings("organization"))
        mySoap.Start()
        Dim mySql As New TdsServer(CInt(mySettings("sqlport")), mySettings("odbc"))
        mySql.Start()

        Console.WriteLine("CRM stand-in: SQL on 127.0.0.1," & mySettings("sqlport") & ", web services on http://127.0.0.1:" & mySettings("soapport") & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
