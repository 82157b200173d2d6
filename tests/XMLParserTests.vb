Imports System.IO
Imports Xunit

''' <summary>
''' Tests of the mapping parser and the class and entity objects built from it, each on its own copy
''' of the mapping.
''' </summary>
Public Class XMLParserTests

    ''' <summary>
    ''' A copy of tests/data/mapping.xml in a folder of its own; returns the folder with its separator.
    ''' </summary>
    Friend Shared Function CopyMapping(ByVal fileName As String) As String
        ' A new Guid folder per call keeps tests apart. The trailing separator lets callers append
        ' file names directly.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        ' The source file is taken from the data folder beside the test binaries.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", fileName), folder & fileName)
        Return folder
    End Function

    <Fact>
    Public Sub ExportClassBuildsEntitiesAttributesRulesAndLookups()
        Dim xml As New clsXMLParser("mapping.xml", CopyMapping("mapping.xml"))
        ' The calls clsXMLClassHandler.CreateXMLClasses and InsertEntity make.
        Dim classNode As XmlNode = xml.GetNodeChildren(xml.GetElementNode(xml.Export))(0)
        ' "obj" is an arbitrary class name; the parser is handed in so the class can read the
        ' mapping.
        Dim cls As New clsXMLClass("obj", xml)
        For Each entNode As XmlNode In classNode.ChildNodes
            cls.AddEntity(entNode.Attributes("name").Value)
            cls.AddEntitySyncObject(entNode.Attributes("opp_sync_obj").Value)
            cls.AddCheckExistansSQL(entNode.Item("existencesql").InnerText)
            ' The last argument holds the field and alias pair that becomes PrimaryKeys(0), with
            ' FieldName accountid and AliasName QBX_PK_ID.
            cls.AddEntitySourceSQL(entNode.Item("sourcesql").InnerText, "modifiedon", "accountid QBX_PK_ID;")
            For Each rule As XmlNode In entNode.Item("rules").ChildNodes
                ' The rule's own name is its element name, such as "default".
                cls.AddEntityRule(rule.Name, rule.Attributes("value").Value, rule.Attributes("action").Value, "")
            Next
            cls.AddEntityAttribute(entNode.Item("attributes").ChildNodes)
        Next

        Dim ent As clsEntity = cls.Entities(0)
        Assert.Equal("account", ent.Name)
        Assert.Equal("customer", ent.SyncObject)
        Assert.Equal("modifiedon", ent.MatchDateField)
        Assert.StartsWith("select a.accountid", ent.SourceSQL)
        Assert.Equal("accountid", ent.PrimaryKeys(0).FieldName)
        Assert.Equal("QBX_PK_ID", ent.PrimaryKeys(0).AliasName)
        Assert.Contains("[source:name]", ent.CheckExistansSQL)
        ' Rules(1) is the entity's second rule in document order.
        Assert.Equal("yes", ent.Rules(1).Value)
        Assert.Equal("update", ent.Rules(1).Action)

        ' owner appears only in the insert list. Only custname is a key, and its source field is
        ' name.
        Assert.Equal(New String() {"custname", "owner"}, ent.GetAttributeNames("insert"))
        Assert.Equal(New String() {"custname"}, ent.GetAttributeNames("update"))
        Assert.Equal(New String() {"custname"}, ent.GetAttributeKeys("insert"))
        Assert.Equal("name", ent.GetAttributeSourcefield("insert")(0))
        Assert.Equal(50, DirectCast(ent.GetAttribut("custname"), clsEntity.clsAttribute).DataTypeSize)
        Assert.Equal("default", ent.GetAttributeRules("custname")(0).Name)
        Assert.Equal("name = x", ent.GetAttributeRules("custname")(0).Action)

        Dim owner As clsEntity.clsAttribute = ent.GetAttribut("owner")
        Assert.Equal("systemuser", owner.LookupData.LookupTable)
        Assert.Equal("fullname", owner.LookupData.AttributeName)
        Assert.Equal("systemuserid", owner.LookupData.ReturnAttribute)
        ' Index 0 and index 2 both name systemuser.
        Assert.Equal("systemuser", ent.GetLookupEntities()(0)(0))
        Assert.Equal("systemuser", ent.GetLookupEntities()(2)(0))
    End Sub

    <Fact>
    Public Sub EveryClassTypeNameIsOneOfFourJobs()
        ' Each alias has the same value as one of four job values, so switch cases over them
        ' behave alike.
        Assert.Equal(clsXMLParser.ClassType.External_to_CRM_Syncronised, clsXMLParser.ClassType.LEFT_SYNC)
        Assert.Equal(clsXMLParser.ClassType.External_to_CRM_Syncronised, clsXMLParser.ClassType.Mapping)
        Assert.Equal(clsXMLParser.ClassType.External_to_CRM, clsXMLParser.ClassType.NoSync)
        Assert.Equal(clsXMLParser.ClassType.External_to_CRM, clsXMLParser.ClassType.UpdateExtUsingSyncObj)
        Assert.Equal(clsXMLParser.ClassType.External_to_CRM, clsXMLParser.ClassType.Import_External)
        Assert.Equal(clsXMLParser.ClassType.CRM_to_External_Syncronised, clsXMLParser.ClassType.RIGHT_SYNC)
        Assert.Equal(clsXMLParser.ClassType.CRM_to_External_Syncronised, clsXMLParser.ClassType.MappingReverse)
        Assert.Equal(clsXMLParser.ClassType.CRM_to_External, clsXMLParser.ClassType.RIGHT)
        Assert.Equal(clsXMLParser.ClassType.CRM_to_External, clsXMLParser.ClassType.UpdateMainUsingSyncObj)
        Assert.Equal(clsXMLParser.ClassType.CRM_to_External, clsXMLParser.ClassType.Export_Main)
        ' Every enum value, aliases included, collapses to exactly four distinct integers.
        Assert.Equal(4, [Enum].GetValues(GetType(clsXMLParser.ClassType)).Cast(Of Integer).Distinct.Count)
    End Sub

    <Fact>
    Public Sub LastSyncDateTokenFollowsTheJobsDirection()
        Dim xml As New clsXMLParser("mapping.xml", CopyMapping("mapping.xml"))
        Dim sql As String = xml.GetElementNode("sourcesql").InnerText
        ' RIGHT_SYNC and LEFT_SYNC each put a different stored sync date into the token.
        Assert.EndsWith("> '2026-03-04 11:00'", xml.ReplaceSystemVariables(sql, clsXMLParser.ClassType.RIGHT_SYNC))
        Assert.EndsWith("> '2026-01-02 10:00'", xml.ReplaceSystemVariables(sql, clsXMLParser.ClassType.LEFT_SYNC))
    End Sub

    <Fact>
    Public Sub ChangeLastSyncDateSavesTheDateOfItsDirection()
        Dim folder As String = CopyMapping("mapping.xml")
        Dim xml As New clsXMLParser("mapping.xml", folder)
        ' bolToCRMn True writes only lastsyncdate_external; lastsyncdate_main keeps its old value.
        xml.ChangeLastSyncDate("2026-12-15 09:30", bolToCRMn:=True)
        ' A second parser reads the file from disk, which shows the date was saved.
        Dim saved As New clsXMLParser("mapping.xml", folder)
        Assert.Equal("2026-12-15 09:30", saved.GetElementNode("lastsyncdate_external").InnerText)
        Assert.Equal("2026-01-02 10:00", saved.GetElementNode("lastsyncdate_main").InnerText)
    End Sub

    <Fact>
    Public Sub ErrorsTellWhetherThisRunLoggedAndWhere()
        Dim folder As String = CopyMapping("mapping.xml")
        Dim xml As New clsXMLParser("mapping.xml", folder)
        Dim logPath As String = Nothing
        ' Before anything is logged, Errors is False; logPath is a ByRef output set to the log's
        ' location.
        Assert.False(xml.Errors(logPath))
        Dim tbl As New DataTable
        tbl.Columns.Add("name")
        ' Rows.Add returns the new row, whose values are written after the message, separated by "
        ' | ".
        xml.WriteToErrorLogg("E005: failed", tbl.Rows.Add("Contoso"))
        Assert.True(xml.Errors(logPath))
        ' The log is created in the mapping's own folder.
        Assert.Equal(folder, Path.GetDirectoryName(logPath) & Path.DirectorySeparatorChar)
        Assert.Contains("E005: failed | Contoso", File.ReadAllText(logPath))
    End Sub

End Class
