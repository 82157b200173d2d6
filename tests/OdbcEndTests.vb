Imports Xunit

''' <summary>
''' clsODBCEnd against the PostgreSQL DSN "IntegrationSuite" (.ci/odbc-setup.sh), driven as
''' clsXMLClassHandler drives it, with the classes built from data/odbc_mapping.xml.
''' </summary>
Public Class OdbcEndTests

    ''' <summary>
    ''' External PostgreSQL DSN; the odbc_customer table is created here for each test.
    ''' </summary>
    Private Const cConnection As String = "DSN=IntegrationSuite;uid=integration;pwd=integration"
    Private myXML As clsXMLParser
    ''' <summary>
    ''' One entry per TransferedOK event: True when a row was inserted, False when it was updated.
    ''' An empty list means nothing was written.
    ''' </summary>
    Private myWritten As New List(Of Boolean)

    Public Sub New()
        ' Runs before every test, so each test starts with an empty table whose serial ids begin
        ' anew.
        Execute("DROP TABLE IF EXISTS odbc_customer")
        Execute("CREATE TABLE odbc_customer (id serial PRIMARY KEY, custname varchar(50), credit numeric(10,2))")
        myXML = New clsXMLParser("odbc_mapping.xml", XMLParserTests.CopyMapping("odbc_mapping.xml"))
    End Sub

    <Fact>
    Public Sub SourceQueryReturnsTheRowsWithTheHandlersKeyColumn()
        ' The ? placeholders take the values in order: Ann with 1.5, Bob with 2.
        Execute("INSERT INTO odbc_customer (custname, credit) VALUES (?, ?), (?, ?)", "Ann", 1.5D, "Bob", 2D)
        Dim ent As clsEntity = BuildClass("import").Entities(0)
        ' System variables in the source SQL are replaced as for an External_to_CRM job before the
        ' query runs.
        Dim dt As DataTable = NewConnector().GetDataFromExternalSystem(myXML.ReplaceSystemVariables(ent.SourceSQL, clsXMLParser.ClassType.External_to_CRM))
        ' Making __ZalnozaID the primary key requires it to be present and unique in every
        ' returned row.
        dt.PrimaryKey = New DataColumn() {dt.Columns("__ZalnozaID")}
        ' Sorting by the key column gives insertion order, since the serial id grows with each
        ' insert.
        Assert.Equal(New Object() {"Ann", "Bob"}, dt.Select("", "qbx_pk_id").Select(Function(r) r("custname")))
    End Sub

    <Fact>
    Public Sub NewRowIsInsertedAndReported()
        Transfer({"Ann", "12.5"})
        ' numeric(10,2) gives the stored value back with two decimals: 12.5 as 12.50.
        Assert.Equal({"Ann|12.50"}, Stored())
        Assert.Equal({True}, myWritten)
    End Sub

    <Fact>
    Public Sub ExistingRowIsUpdatedUnderTheYesRule()
        Execute("INSERT INTO odbc_customer (custname, credit) VALUES (?, ?)", "Ann", 1D)
        Transfer({"Ann", "20.5"})
        Assert.Equal({"Ann|20.50"}, Stored())
        ' The existing Ann row matched, so it was updated, not inserted, and reported with False.
        Assert.Equal({False}, myWritten)
    End Sub

    <Fact>
    Public Sub ExistingRowIsSkippedUnderSkipObject()
        ' Set before Transfer, which builds the class from myXML afterwards. Ann keeps 1.00, Bob
        ' is inserted, and only one True event is expected.
        SetConflictAction("rule_yes", "skip_object")
        Execute("INSERT INTO odbc_customer (custname, credit) VALUES (?, ?)", "Ann", 1D)
        Transfer({"Ann", "20.5"}, {"Bob", "3"})
        Assert.Equal({"Ann|1.00", "Bob|3.00"}, Stored())
        Assert.Equal({True}, myWritten)
    End Sub

    <Fact>
    Public Sub SeveralMatchesFollowTheMultiRule()
        ' Two Ann rows match, and skip_object under rule_multi is expected to leave both unchanged
        ' and raise no event.
        SetConflictAction("rule_multi", "skip_object")
        Execute("INSERT INTO odbc_customer (custname, credit) VALUES (?, ?), (?, ?)", "Ann", 1D, "Ann", 2D)
        Transfer({"Ann", "5"})
        Assert.Equal({"Ann|1.00", "Ann|2.00"}, Stored())
        Assert.Empty(myWritten)
    End Sub

    Private Function NewConnector() As clsODBCEnd
        Dim odbc As New clsODBCEnd(myXML.GetElementNode("external"), myXML, Nothing)
        ' Each new connector gets its own handler, and all of them report into the same myWritten
        ' of this test.
        AddHandler odbc.TransferedOK, Sub(entityName As String, bolIsInserted As Boolean) myWritten.Add(bolIsInserted)
        Return odbc
    End Function

    ''' <summary>
    ''' The builder calls clsXMLClassHandler.InsertEntity makes for the class under direction.
    ''' </summary>
    Private Function BuildClass(ByVal direction As String) As clsXMLClass
        Dim cls As New clsXMLClass("obj", myXML)
        ' Every entity node of the first child is added, whereas the CRM test takes only the
        ' first.
        For Each entNode As XmlNode In myXML.GetNodeChildren(myXML.GetElementNode(direction))(0).ChildNodes
            cls.AddEntity(entNode.Attributes("name").Value)
            cls.AddCheckExistansSQL(entNode.Item("existencesql").InnerText)
            cls.AddEntitySourceSQL(entNode.Item("sourcesql").InnerText, "", "")
            ' The rules element may be absent from an entity node, and then no rules are added.
            If Not IsNothing(entNode.Item("rules")) Then
                For Each rule As XmlNode In entNode.Item("rules").ChildNodes
                    cls.AddEntityRule(rule.Name, rule.Attributes("value").Value, rule.Attributes("action").Value, "")
                Next
            End If
            cls.AddEntityAttribute(entNode.Item("attributes").ChildNodes)
        Next
        Return cls
    End Function

    Private Sub SetConflictAction(ByVal ruleName As String, ByVal action As String)
        ' Changes only the parsed document in memory. BuildClass reads the change as long as it is
        ' made before Transfer.
        myXML.GetElementNode("export").SelectSingleNode(".//conflict[@name='" & ruleName & "']").Attributes("action").Value = action
    End Sub

    ''' <summary>
    ''' Source rows (name, creditlimit) go into the source and mapped insert and update tables as
    ''' the handler builds them for a CRM-to-external job, and then to the connector.
    ''' </summary>
    Private Sub Transfer(ByVal ParamArray source()() As String)
        Dim cls As clsXMLClass = BuildClass("export")
        Dim ent As clsEntity = cls.Entities(0)
        Dim dsSource As New DataSet
        Dim dsMapped As New DataSet
        For Each suffix As String In {"_insert", "_Update"}
            Dim src As New DataTable("obj." & ent.Name & suffix)
            ' The mapped names upper-case the suffix start: "_insert" becomes "_Insert", and
            ' "_Update" stays as it is.
            Dim mapped As New DataTable("obj." & ent.Name & suffix.Substring(0, 2).ToUpper & suffix.Substring(2))
            src.Columns.Add("__ZalnozaID", GetType(Integer))
            src.Columns.Add("name")
            src.Columns.Add("creditlimit")
            src.PrimaryKey = New DataColumn() {src.Columns("__ZalnozaID")}
            mapped.Columns.Add("__ZalnozaID", GetType(Integer))
            mapped.Columns.Add("custname")
            mapped.Columns.Add("credit")
            For i As Integer = 0 To source.Length - 1
                ' Row i carries key i in both tables, linking each mapped row to its source row.
                src.Rows.Add(i, source(i)(0), source(i)(1))
                mapped.Rows.Add(i, source(i)(0), source(i)(1))
            Next
            dsSource.Tables.Add(src)
            dsMapped.Tables.Add(mapped)
        Next
        NewConnector().TransferDataToExternalSystem(dsMapped, cls, ent, False, dsSource)
    End Sub

    Private Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        TransferJobTests.Execute(cConnection, sql, values)
    End Sub

    Private Function Stored() As String()
        ' ORDER BY id returns rows in insertion order, the order the expected arrays follow.
        Return TransferJobTests.Rows(cConnection, "SELECT custname, credit FROM odbc_customer ORDER BY id")
    End Function

End Class
