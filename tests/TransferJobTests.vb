Imports System.Data.Odbc
Imports System.Globalization
Imports System.IO
Imports Xunit

''' <summary>
''' The transfer jobs as the program runs them, with data/job_mapping.xml between the CRM stand-in
''' (accounts numbered "job-...") and the ODBC table job_customer: clsXMLClassHandler built and
''' started as FormBulkWizard does it in evaluation mode, and the ZalvoLio service; then the rules
''' the jobs rest on.
''' </summary>
Public Class TransferJobTests

    ''' <summary>
    ''' Connection to the external ODBC source that holds job_customer; Execute and Rows open a new
    ''' connection with it on every call.
    ''' </summary>
    Private Const cExternal As String = "DSN=IntegrationSuite;uid=integration;pwd=integration"
    ''' <summary>
    ''' Connection to the CRM store, queried directly to seed and read back accounts and contacts
    ''' around each job.
    ''' </summary>
    Private Const cStore As String = "DSN=crm;uid=crm;pwd=crm"
    ''' <summary>
    ''' Per-test temporary folder from CopyMapping. It ends in a separator, so paths are built by
    ''' concatenation; the mapping, its error log, the service's files and its lock file all live
    ''' here.
    ''' </summary>
    Private myFolder As String
    ''' <summary>
    ''' Gathers "entity inserted" strings from every TransferOK event in a test. A later Run appends
    ''' to what an earlier Run added, so the export entries come before the import entries.
    ''' </summary>
    Private myTransfered As New List(Of String)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this setup runs before every test. Only 'job-'
    ''' accounts are cleared; contacts are cleared in Contact.
    ''' </summary>
    Public Sub New()
        Execute(cStore, "DELETE FROM account WHERE accountnumber LIKE 'job-%'")
        Execute(cExternal, "DROP TABLE IF EXISTS job_customer")
        ' The table is recreated, so the serial id restarts. credit numeric(10,2) is why External
        ' reads 12.5 back as "12.50", while the CRM column reads it as "12.5000".
        Execute(cExternal, "CREATE TABLE job_customer (id serial PRIMARY KEY, custno varchar(20), custname varchar(200), credit numeric(10,2), changed timestamp DEFAULT now())")
        ' Each test gets a fresh copy of the mapping, so changes made through EditMapping never
        ' carry over to another test.
        myFolder = XMLParserTests.CopyMapping("job_mapping.xml")
    End Sub

    <Fact>
    Public Sub ExportJobCopiesCrmRecordsToTheExternalTable()
        AddAccount("job-1", "Ann Ltd", 12.5D)
        ' RIGHT has the same value as CRM_to_External (see EveryClassTypeNameIsOneOfFourJobs), so
        ' this runs the export.
        Run(clsXMLParser.ClassType.RIGHT)
        Assert.Equal({"job-1|Ann Ltd|12.50"}, External())
    End Sub

    <Fact>
    Public Sub ImportJobCopiesExternalRowsToTheCrm()
        AddCustomer("job-2", "Bob Ltd", 3D)
        ' NoSync has the same value as External_to_CRM, so this runs the import with no sync
        ' dates.
        Run(clsXMLParser.ClassType.NoSync)
        Assert.Equal({"job-2|Bob Ltd|3.0000"}, Accounts())
    End Sub

    ''' <summary>
    ''' The import gets the export's TransferFinishedOK data set, as in FormBulkWizard.
    ''' </summary>
    <Fact>
    Public Sub SynchronisedPairMovesNewRecordsBothWaysWithoutEchoAndStoresTheSyncDates()
        AddAccount("job-1", "Ann Ltd", 12.5D)
        AddCustomer("job-2", "Bob Ltd", 3D)
        ' The inner Run is evaluated as an argument, so the RIGHT_SYNC export finishes first and
        ' its TransferFinishedOK data set becomes the import's previous data set.
        Run(clsXMLParser.ClassType.LEFT_SYNC, Run(clsXMLParser.ClassType.RIGHT_SYNC))
        Assert.Equal({"job-1|Ann Ltd|12.50", "job-2|Bob Ltd|3.00"}, External())
        Assert.Equal({"job-1|Ann Ltd|12.5000", "job-2|Bob Ltd|3.0000"}, Accounts())
        ' The row the export wrote does not come back with the import.
        Assert.Equal({"job_customer True", "account True"}, myTransfered)
        ' A new parser reads the mapping back from disk, which shows that the jobs saved the sync
        ' dates rather than only holding them in memory.
        Dim system As XmlNode = New clsXMLParser("job_mapping.xml", myFolder).GetElementNode("system")
        ' The year check only proves that both elements now hold a real parsed date. And evaluates
        ' both sides, so an unparsable value in either element throws.
        Assert.True(CDate(system("lastsyncdate_external").InnerText).Year > 2000 And CDate(system("lastsyncdate_main").InnerText).Year > 2000)
    End Sub

    ''' <summary>
    ''' The service deployed as FormServiceWizard deploys it and run under mono-service; interval 0
    ''' runs the export and the import once and stops the service. mono-service keeps its process
    ''' until it is told to end, which the test does then, by the id in the lock file.
    ''' </summary>
    <Fact>
    Public Sub ServiceRunsTheExportAndTheImportOnce()
        AddAccount("job-1", "Ann Ltd", 12.5D)
        AddCustomer("job-2", "Bob Ltd", 3D)
        ' Climbs three folders up from the test output to the built program's bin folder; those
        ' binaries must already exist there.
        Dim program As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../006_IntegrationSuite/src/bin/Debug/")
        ' Path.GetFileName flattens the Service_Installer entries, so the service executable ends
        ' up next to the main executable and its libraries in one folder.
        For Each name As String In {"IntegrationMain.exe", "CrmConnector.dll", "ExternalSystemConnector.dll", "XMLFileHandler.dll", "Service_Installer/InstallUtil.exe", "Service_Installer/ZalvoLio.exe"}
            File.Copy(program & name, myFolder & Path.GetFileName(name))
        Next
        ' The ini alternates '#' label lines with value lines. The mapping file is named relative
        ' to the service folder set by -d.
        File.WriteAllLines(myFolder & "ZalvoLio.ini", {"#Display name:", "Zalnoza job_mapping", "#Service name:", "Zalnoza_job_mapping", "#Description:", "Zalnoza Integration Serivce running '" & myFolder & "job_mapping.xml'", "#Mapping file:", "job_mapping.xml"})
        ' -d sets the service's working folder and -l names the lock file that holds the service's
        ' process id. WaitForExit waits only for the launcher command.
        Process.Start("mono-service", "-d:" & myFolder & " -l:" & myFolder & "service.lock " & myFolder & "ZalvoLio.exe").WaitForExit()
        Dim log As String = ""
        ' Polls at most 600 times, 100 ms apart, so about 60 seconds. If the stop message never
        ' appears, the loop just ends and the asserts below fail on the log's contents.
        For i As Integer = 1 To 600
            ' The service log name ends in "_" plus the day of the year, so day 45 gives
            ' "*_45.log".
            Dim logs() As String = Directory.GetFiles(myFolder, "*_" & Date.Today.DayOfYear & ".log")
            ' The whole file is read again on each pass because the service keeps appending to it.
            If logs.Length > 0 Then log = File.ReadAllText(logs(0))
            If log.Contains("*** Stopping the service") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Ends the service by the id mono-service wrote to the lock file; Trim drops the trailing
        ' newline so kill gets a bare number.
        Process.Start("kill", File.ReadAllText(myFolder & "service.lock").Trim).WaitForExit()
        ' (?s) lets "." span lines, so the four messages must appear in this order anywhere in the
        ' log.
        Assert.Matches("(?s)Run once.*Export finished.*Import finished.*Stopping the service", log)
        ' No error code beginning with E10 may appear in the log.
        Assert.DoesNotContain(": E10", log)
        Assert.Equal({"job-1|Ann Ltd|12.50", "job-2|Bob Ltd|3.00"}, External())
        Assert.Equal({"job-1|Ann Ltd|12.5000", "job-2|Bob Ltd|3.0000"}, Accounts())
    End Sub

    ''' <summary>
    ''' The external system as the Movex adaptor (type 1): existence through its ODBC source, each
    ''' record written with the entity's insert web service, here the Movex stand-in (stubs/movex)
    ''' on a port of the test's own, beside one the README may have started; what it prints shows the call.
    ''' </summary>
    <Fact>
    Public Sub MovexExportCallsTheEntitysInsertWebService()
        EditMapping(Sub(doc As XmlDocument)
                        Dim external As XmlNode = doc.SelectSingleNode("//settings/external")
                        external.Attributes("type").Value = "1"
                        external.InnerXml &= "<server_url>http://127.0.0.1:18082</server_url><application_name>MWS</application_name>"
                        ' The entity names separate insert and update services. The expected
                        ' output shows the insert pair, because job-1 is new to the external
                        ' table.
                        doc.SelectSingleNode("//export/entities/entity").InnerXml &= "<entity_settings><movex_ws insertwsname=""CRS610MI"" insertmethodname=""Add"" updatewsname=""CRS610MI"" updatemethodname=""Chg"" /></entity_settings>"
                    End Sub)
        AddAccount("job-1", "Ann Ltd", 12.5D)
        Dim standIn As New ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../stubs/movex/bin/Debug/MovexStandIn.exe") & " port=18082")
        ' Standard output can be redirected only when shell execute is off.
        standIn.UseShellExecute = False
        standIn.RedirectStandardOutput = True
        Dim output As String
        Using server As Process = Process.Start(standIn)
            server.StandardOutput.ReadLine()
            Run(clsXMLParser.ClassType.RIGHT)
            ' Killing the process first closes its output stream, so ReadToEnd returns everything
            ' printed instead of waiting forever.
            server.Kill()
            output = server.StandardOutput.ReadToEnd()
        End Using
        ' The body is form-encoded, so the space in "Ann Ltd" becomes "+". Credit is sent in the
        ' CRM's four-decimal form.
        Assert.Equal("CRS610MI Add user=integration custno=job-1&custname=Ann+Ltd&credit=12.5000", output.Trim())
        Assert.Equal({"job_customer True"}, myTransfered)
    End Sub

    <Fact>
    Public Sub DemoModeStopsTheJobAfterFiveRecords()
        ' Six rows against the five-record cap that Run turns on through ISDEMOMODE; job-6 is the
        ' one left out.
        For i As Integer = 1 To 6
            AddCustomer("job-" & i, "Customer " & i, i)
        Next
        Run(clsXMLParser.ClassType.NoSync)
        Assert.Equal(5, Accounts().Length)
    End Sub

    <Fact>
    Public Sub AttributeRulesReplaceValuesSetDefaultsAndSkipRowsMissingARequiredValue()
        EditMapping(Sub(doc As XmlDocument)
                        ' rule_1 replaces a name of "-" with "(no name)", so job-1 is renamed.
                        ' rule_2 skips a row whose name is empty, so job-2 (NULL name) never
                        ' reaches the CRM.
                        doc.SelectSingleNode("//import//target[@name='name']").InnerXml &= "<rules><default name=""rule_1"" action=""custname=-"" value=""(no name)"" /><required name=""rule_2"" action=""skip_object"" value="""" /></rules>"
                        Dim credit As XmlNode = doc.SelectSingleNode("//import//target[@name='creditlimit']")
                        credit.Attributes("default").Value = "7"
                        ' rule_3 fills an empty credit with the target's default of 7, so job-3
                        ' arrives with 7.0000.
                        credit.InnerXml &= "<rules><required name=""rule_3"" action=""set_default"" value="""" /></rules>"
                    End Sub)
        AddCustomer("job-1", "-", 1D)
        AddCustomer("job-2", Nothing, 2D)
        AddCustomer("job-3", "Cid Ltd", Nothing)
        Run(clsXMLParser.ClassType.NoSync)
        Assert.Equal({"job-1|(no name)|1.0000", "job-3|Cid Ltd|7.0000"}, Accounts())
        Assert.Contains("This object was skipped.", ErrorLog())
    End Sub

    ''' <summary>
    ''' A contact entity ahead of account whose parentcustomerid looks up the account by number:
    ''' the account is sent first and the lookup finds it.
    ''' </summary>
    <Fact>
    Public Sub LookupsResolveAgainstRecordsTheSameJobSentBefore()
        ' The contact clone is placed ahead of the account entity within the same entity list.
        EditMapping(Sub(doc As XmlDocument) doc.SelectSingleNode("//import/entities").PrependChild(Contact(doc)))
        AddCustomer("job-1", "Ann Ltd", 1D)
        Run(clsXMLParser.ClassType.NoSync)
        Assert.Equal({"Ann Ltd|job-1"}, ContactsOfAccounts())
    End Sub

    ''' <summary>
    ''' The contact in a class of its own ahead of the account's, its lookup finding an account
    ''' already in the CRM.
    ''' </summary>
    <Fact>
    Public Sub EachClassIsSentWithItsOwnEntities()
        EditMapping(Sub(doc As XmlDocument)
                        Dim contacts As XmlElement = doc.CreateElement("entities")
                        contacts.SetAttribute("name", "contacts")
                        contacts.AppendChild(Contact(doc))
                        doc.SelectSingleNode("//import").PrependChild(contacts)
                    End Sub)
        AddAccount("job-1", "Ann Ltd", 1D)
        ' The account already exists in the CRM before the run. The customer row feeds both
        ' classes, and the contact's lookup resolves to that account.
        AddCustomer("job-1", "Ann Ltd", 1D)
        Run(clsXMLParser.ClassType.NoSync)
        Assert.Equal({"Ann Ltd|job-1"}, ContactsOfAccounts())
    End Sub

    <Fact>
    Public Sub AMappedEntityWithoutANameStopsTheJob()
        ' Removes the name attribute from the first import entity only.
        EditMapping(Sub(doc As XmlDocument) doc.SelectSingleNode("//import//entity").Attributes.RemoveNamedItem("name"))
        AddCustomer("job-1", "Ann Ltd", 1D)
        Assert.Throws(Of Exception)(Sub() Run(clsXMLParser.ClassType.NoSync))
    End Sub

    <Fact>
    Public Sub ExportUpdatesTheRowFoundByAnExistenceCheckWrittenInCapitals()
        ' Returns the timestamp and the id under the upper-case alias QBX_PK_ID. The row with the
        ' same custno counts as found, so the export must update it rather than add a second one.
        EditMapping(Sub(doc As XmlDocument) doc.SelectSingleNode("//export//existencesql").InnerText = "SELECT changed, id QBX_PK_ID FROM job_customer WHERE custno = '[source:accountnumber]'")
        AddCustomer("job-1", "Old Ltd", 1D)
        AddAccount("job-1", "Ann Ltd", 12.5D)
        Run(clsXMLParser.ClassType.RIGHT)
        Assert.Equal({"job-1|Ann Ltd|12.50"}, External())
    End Sub

    <Fact>
    Public Sub ExportedNullsTakeTheirDefaultButANullKeyStopsTheInsert()
        EditMapping(Sub(doc As XmlDocument)
                        ' An export default used when the CRM value is NULL, as for job-1's name
                        ' below.
                        doc.SelectSingleNode("//export//target[@name='custname']").Attributes("default").Value = "(none)"
                        ' An update-only attribute ahead of the others: each keeps its own default and key.
                        doc.SelectSingleNode("//export//attributes").InnerXml = "<target name=""changed"" type=""varchar"" mode=""u"" match=""False"" default=""""><source name=""modifiedon"" /></target>" & doc.SelectSingleNode("//export//attributes").InnerXml
                    End Sub)
        AddAccount("job-1", Nothing, 12.5D)
        Run(clsXMLParser.ClassType.RIGHT)
        Assert.Equal({"job-1|(none)|12.50"}, External())
        ' custname now takes part in matching, so job-2's NULL name blocks its insert and the job
        ' throws. The table still holds only job-1.
        EditMapping(Sub(doc As XmlDocument) doc.SelectSingleNode("//export//target[@name='custname']").Attributes("match").Value = "True")
        AddAccount("job-2", Nothing, 2D)
        Assert.Throws(Of Exception)(Sub() Run(clsXMLParser.ClassType.RIGHT))
        Assert.Equal({"job-1|(none)|12.50"}, External())
    End Sub

    <Fact>
    Public Sub ConflictRulesSkipOrStopNewRecords()
        AddCustomer("job-1", "Ann Ltd", 1D)
        For Each action As String In {"skip_object", "stop_execution"}
            ' Each pass rewrites the action of rule_no in the saved mapping before the next Run
            ' reads it. skip_object lets the run finish; stop_execution makes it throw.
            EditMapping(Sub(doc As XmlDocument) doc.SelectSingleNode("//import//conflict[@name='rule_no']").Attributes("action").Value = action)
            If action = "skip_object" Then Run(clsXMLParser.ClassType.NoSync) Else Assert.Throws(Of Exception)(Sub() Run(clsXMLParser.ClassType.NoSync))
        Next
        ' Neither action inserts the new account.
        Assert.Empty(Accounts())
        ' The refusal is logged as "Record NOT Inserted" followed by code E005: R001.
        Assert.Matches("(?s)Record NOT Inserted.*E005: R001", ErrorLog())
    End Sub

    <Fact>
    Public Sub AnExistenceCheckTheCrmCannotRunStopsTheJobInsteadOfInserting()
        AddCustomer("job-1", "Ann Ltd", 1D)
        ' A column that does not exist makes the existence query fail, and the job throws instead
        ' of treating the failure as "not found" and inserting.
        EditMapping(Sub(doc As XmlDocument) doc.SelectSingleNode("//import//existencesql").InnerText = "select modifiedon, accountid from account where nosuchcolumn = '[source:custno]'")
        Assert.Throws(Of Exception)(Sub() Run(clsXMLParser.ClassType.NoSync))
        Assert.Empty(Accounts())
    End Sub

    <Fact>
    Public Sub ARowTheCrmRefusesIsLoggedWithItsValuesAndTheOthersGo()
        ' A 161-character name that the CRM refuses for this row alone; job-2 still goes through.
        AddCustomer("job-1", New String("x"c, 161), 1D)
        AddCustomer("job-2", "Bob Ltd", 2D)
        Run(clsXMLParser.ClassType.NoSync)
        Assert.Equal({"job-2|Bob Ltd|2.0000"}, Accounts())
        ' The log line after the CRM message lists the row's values separated by " | ", so job-1
        ' appears between bars.
        Assert.Matches("could not write record to CRM system!(?s).*\| job-1 \|", ErrorLog())
    End Sub

    ''' <summary>
    ''' Builds and starts one job as FormBulkWizard.myInitService does; returns what
    ''' TransferFinishedOK handed over.
    ''' </summary>
    Private Function Run(ByVal type As clsXMLParser.ClassType, Optional ByVal previous As DataSet = Nothing) As DataSet
        ' Stays Nothing if TransferFinishedOK is never raised, and Run then returns Nothing.
        Dim finished As DataSet = Nothing
        Dim job As New clsXMLClassHandler(type, previous, "job_mapping.xml", myFolder)
        ' Handlers are attached before StartTransferJob so events raised during the run reach
        ' them; the lambda writes to the captured local.
        AddHandler job.TransferFinishedOK, Sub(ds As DataSet) finished = ds
        AddHandler job.TransferOK, Sub(entity As String, inserted As Boolean) myTransfered.Add(entity & " " & inserted)
        ' The five-record cap shown by DemoModeStopsTheJobAfterFiveRecords comes from this flag.
        job.ISDEMOMODE = True
        job.StartTransferJob()
        Return finished
    End Function

    ''' <summary>
    ''' A contact entity whose parentcustomerid looks up the account by number.
    ''' </summary>
    Private Function Contact(ByVal doc As XmlDocument) As XmlNode
        ' Clears contacts left by earlier tests, because the constructor deletes only accounts.
        Execute(cStore, "DELETE FROM contact WHERE lastname = 'Ann Ltd'")
        ' A deep clone of the first import entity keeps its sourcesql and settings; only the name,
        ' existence check and attributes are replaced.
        Dim entity As XmlNode = doc.SelectSingleNode("//import//entity").CloneNode(True)
        entity.Attributes("name").Value = "contact"
        entity("existencesql").InnerText = "select modifiedon, contactid, deletionstatecode from contact where lastname = '[source:custname]'"
        ' The lookup finds the account whose accountnumber equals the row's custno and stores that
        ' account's accountid in parentcustomerid.
        entity("attributes").InnerXml = "<target name=""lastname"" type=""String"" mode=""iu"" match=""True""><source name=""custname"" /></target>" & _
            "<target name=""parentcustomerid"" type=""Customer"" mode=""iu""><lookup entity=""account"" attribute=""accountnumber"" return_attribute=""accountid"" /><source name=""custno"" /></target>"
        Return entity
    End Function

    Private Function ContactsOfAccounts() As String()
        ' The join keeps only contacts linked to 'job-' accounts and gives each one as
        ' "lastname|accountnumber".
        Return Rows(cStore, "SELECT c.lastname, a.accountnumber FROM contact c JOIN account a ON a.accountid = c.parentcustomerid WHERE a.accountnumber LIKE 'job-%'")
    End Function

    ''' <summary>
    ''' Loads, edits and saves the mapping on disk. It must run before Run, because each job reads
    ''' the file when it is built.
    ''' </summary>
    Private Sub EditMapping(ByVal edit As Action(Of XmlDocument))
        Dim doc As New XmlDocument
        doc.Load(myFolder & "job_mapping.xml")
        edit(doc)
        doc.Save(myFolder & "job_mapping.xml")
    End Sub

    Private Function ErrorLog() As String
        ' The job's error log sits next to the mapping, named after it with ".log" added.
        Return File.ReadAllText(myFolder & "job_mapping.xml.log")
    End Function

    Private Sub AddAccount(ByVal number As String, ByVal name As String, ByVal credit As Decimal)
        ' ODBC binds "?" markers by position, so the values follow the column order. If turns a
        ' Nothing name into NULL.
        Execute(cStore, "INSERT INTO account (accountid, accountnumber, name, creditlimit, createdon, modifiedon, deletionstatecode) VALUES (gen_random_uuid(), ?, ?, ?, now(), now(), 0)", number, If(name, DBNull.Value), credit)
    End Sub

    Private Sub AddCustomer(ByVal number As String, ByVal name As String, ByVal credit As Decimal?)
        ' Both name and credit may be NULL here, which the rules test uses.
        Execute(cExternal, "INSERT INTO job_customer (custno, custname, credit) VALUES (?, ?, ?)", number, If(name, DBNull.Value), If(credit, DBNull.Value))
    End Sub

    Private Function External() As String()
        Return Rows(cExternal, "SELECT custno, custname, credit FROM job_customer ORDER BY custno")
    End Function

    Private Function Accounts() As String()
        Return Rows(cStore, "SELECT accountnumber, name, creditlimit FROM account WHERE accountnumber LIKE 'job-%' ORDER BY accountnumber")
    End Function

    ''' <summary>
    ''' Every parameter is named "p" because ODBC binds by position, not by name.
    ''' </summary>
    Friend Shared Sub Execute(ByVal connection As String, ByVal sql As String, ByVal ParamArray values() As Object)
        Using cn As New OdbcConnection(connection)
            cn.Open()
            Dim cmd As New OdbcCommand(sql, cn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("p", value)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Shared Function Rows(ByVal connection As String, ByVal sql As String) As String()
        Dim dt As New DataTable
        Call New OdbcDataAdapter(sql, connection).Fill(dt)
        ' Select with no filter returns every row in table order. Invariant culture keeps a "." as
        ' the decimal point whatever the machine's locale.
        Return dt.Select.Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v, CultureInfo.InvariantCulture)))).ToArray
    End Function

End Class
