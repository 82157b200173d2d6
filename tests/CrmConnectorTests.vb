Imports System.Data.Odbc
Imports Xunit

''' <summary>
''' clsCRMConnector against the CRM stand-in (stubs/crm: web services on 127.0.0.1:5555, SQL on
''' 127.0.0.1,14330 with the Kerberos environment of kerberos.sh, records in the PostgreSQL DSN
''' "crm"), driven as clsXMLClassHandler drives it, with the class built from data/crm_mapping.xml.
''' </summary>
Public Class CrmConnectorTests

    Private Const cStore As String = "DSN=crm;uid=crm;pwd=crm"
    Private myXML As clsXMLParser

    Public Sub New()
        ' xUnit runs this constructor before every test, so each test starts with no account whose
        ' accountnumber begins with test-. Other accounts are left alone, and Stored() then sees
        ' only what the current test wrote.
        TransferJobTests.Execute(cStore, "DELETE FROM account WHERE accountnumber LIKE 'test-%'")
        myXML = New clsXMLParser("crm_mapping.xml", XMLParserTests.CopyMapping("crm_mapping.xml"))
    End Sub

    <Fact>
    Public Sub NewRowsAreCreatedWithTheirValuesAndPicklistOptions()
        ' Both rows go in one call. The expected strings show the industry names arriving as
        ' picklist option values (Accounting as 1, Brokers as 4) and the credit read back with
        ' four decimals (12.5 as 12.5000).
        Transfer({"test-1", "Ann Ltd", "Accounting", "12.5"}, {"test-2", "Bob Ltd", "Brokers", "3"})
        Assert.Equal({"test-1|Ann Ltd|1|12.5000", "test-2|Bob Ltd|4|3.0000"}, Stored())
    End Sub

    <Fact>
    Public Sub SqlSideReturnsTheStoredRecordsWithGuidIds()
        Transfer({"test-1", "Ann Ltd", "Accounting", "12.5"})
        ' This query goes through the connector's SQL side. The query at 109 reads the store
        ' directly, so the comparison at 111 checks that the connector returns the store's own
        ' accountid.
        Dim dt As DataTable = NewConnector().GetCRMDataWithSQLString("select accountid, name, creditlimit from account where accountnumber = 'test-1'")
        Dim ids As New DataTable
        Call New OdbcDataAdapter("SELECT accountid FROM account WHERE accountnumber = 'test-1'", cStore).Fill(ids)
        Assert.IsType(Of Guid)(dt.Rows(0)("accountid"))
        Assert.Equal(ids.Rows(0)(0), dt.Rows(0)("accountid"))
        Assert.Equal("Ann Ltd", dt.Rows(0)("name"))
        Assert.Equal(Of Object)(12.5D, dt.Rows(0)("creditlimit"))
        ' The connector's table carries a __ZalnozaID column as well, and the only row returned is
        ' expected to hold 0 there.
        Assert.Equal(0, dt.Rows(0)("__ZalnozaID"))
    End Sub

    <Fact>
    Public Sub ExistingRecordIsUpdatedInsteadOfCreatedAgain()
        Transfer({"test-1", "Ann Ltd", "Accounting", "12.5"})
        ' The second transfer uses the same accountnumber. The single expected row shows that the
        ' existence check matched it and that name, industry and credit changed in place instead
        ' of a second account being created.
        Transfer({"test-1", "Ann Limited", "Brokers", "20"})
        Assert.Equal({"test-1|Ann Limited|4|20.0000"}, Stored())
    End Sub

    ''' <summary>
    ''' Each call makes a new connector, so nothing a connector holds carries over from Transfer to
    ''' the query in the SQL test.
    ''' </summary>
    Private Function NewConnector() As clsCRMConnector
        Return New clsCRMConnector(Nothing, myXML, clsXMLParser.ClassType.External_to_CRM)
    End Function

    ''' <summary>
    ''' Source rows (custno, custname, industry, credit) go into the source and mapped insert and
    ''' update tables as the handler builds them for an external-to-CRM job, and then to the
    ''' connector; the class is built as clsXMLClassHandler.InsertEntity builds it.
    ''' </summary>
    Private Sub Transfer(ByVal ParamArray source()() As String)
        ' The class name "obj" becomes the prefix of every table name built below.
        Dim cls As New clsXMLClass("obj", myXML)
        ' Only the first child of the first node under import is used, so exactly one entity is
        ' sent.
        Dim entNode As XmlNode = myXML.GetNodeChildren(myXML.GetElementNode("import"))(0).FirstChild
        cls.AddEntity(entNode.Attributes("name").Value)
        cls.AddCheckExistansSQL(entNode.Item("existencesql").InnerText)
        cls.AddEntitySourceSQL(entNode.Item("sourcesql").InnerText, "", "id QBX_PK_ID;")
        For Each rule As XmlNode In entNode.Item("rules").ChildNodes
            cls.AddEntityRule(rule.Name, rule.Attributes("value").Value, rule.Attributes("action").Value, "")
        Next
        cls.AddEntityAttribute(entNode.Item("attributes").ChildNodes)
        Dim ent As clsEntity = cls.Entities(0)
        Dim dsSource As New DataSet
        Dim dsMapped As New DataSet
        ' Two passes build the insert pair and the update pair. The mapped name upper-cases the
        ' first two characters of the suffix: "_insert" gives "_I" & "nsert" = "_Insert", while
        ' "_Update" stays "_Update".
        For Each suffix As String In {"_insert", "_Update"}
            Dim src As New DataTable("obj." & ent.Name & suffix)
            Dim mapped As New DataTable("obj." & ent.Name & suffix.Substring(0, 2).ToUpper & suffix.Substring(2))
            For Each col As String In {"custno", "custname", "industry", "credit"}
                src.Columns.Add(col)
            Next
            ' The row number in __ZalnozaID is the link between a source row and its mapped row.
            ' Making it the source table's primary key lets a source row be found by that number.
            src.Columns.Add("__ZalnozaID", GetType(Integer))
            src.PrimaryKey = New DataColumn() {src.Columns("__ZalnozaID")}
            mapped.Columns.Add("__ZalnozaID", GetType(Integer))
            For Each col As String In {"accountnumber", "name", "industrycode", "creditlimit"}
                mapped.Columns.Add(col)
            Next
            For i As Integer = 0 To source.Length - 1
                ' Row i gets key i in both tables. The same rows fill the insert and the update
                ' tables alike.
                src.Rows.Add(source(i)(0), source(i)(1), source(i)(2), source(i)(3), i)
                mapped.Rows.Add(i, source(i)(0), source(i)(1), source(i)(2), source(i)(3))
            Next
            dsSource.Tables.Add(src)
            dsMapped.Tables.Add(mapped)
        Next
        NewConnector().SendDynamicEntityToCRM(cls, ent, dsMapped, False, dsSource)
    End Sub

    Private Function Stored() As String()
        ' ORDER BY fixes the order the expected arrays rely on. The expected strings show each
        ' row's columns joined with "|".
        Return TransferJobTests.Rows(cStore, "SELECT accountnumber, name, industrycode, creditlimit FROM account WHERE accountnumber LIKE 'test-%' ORDER BY accountnumber")
    End Function

End Class
