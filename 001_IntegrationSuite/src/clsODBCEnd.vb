Imports System.Data.Odbc
Imports System.Globalization
Imports System.Text
Imports System.Xml
''' <summary>
''' Connector for an ODBC data source whose settings come from an XML node. It reads rows with SQL
''' text, and for each outgoing row it decides from conflict rules whether to insert, update, skip
''' or stop. It builds literal INSERT and UPDATE statements, runs them, and records the key values
''' of what was written into a dataset that LastTransfered exposes.
''' </summary>
Public Class clsODBCEnd
    Inherits clsExternalSystemConnector


    ''' <summary>
    ''' Keys from an earlier transfer, passed to the constructor. During a synchronized transfer
    ''' they are searched to see whether an existing external row matches the one written last time.
    ''' </summary>
    Private myLastTransferedDS As DataSet
    ''' <summary>
    ''' Built lazily by TransferOK, with one table per "class.SyncObject" name. It is cleared at the
    ''' start of each TransferDataToExternalSystem call; Clear keeps the tables and their schema.
    ''' </summary>
    Private myNewTransferedDS As DataSet
    ''' <summary>
    ''' Connection used only by WriteODBC, which opens it when closed and closes it in Finally. The
    ''' other methods open connections of their own from myODBC.
    ''' </summary>
    Private cn As Data.Odbc.OdbcConnection
    Private mySourceData As DataSet
    ''' <summary>
    ''' Reassigned for every row in WriteODBC.
    ''' </summary>
    Private da As Data.Odbc.OdbcDataAdapter
    ''' <summary>
    ''' Connection string assembled by GetODBCFromXML. It stays Nothing when the configuration node
    ''' has no odbc child.
    ''' </summary>
    Private myODBC As String = Nothing
    Private myXML As clsXMLParser
    ''' <summary>
    ''' When this is ".", decimal literals are written with dot separators and no quotes. Any other
    ''' character makes them quoted text with comma separators.
    ''' </summary>
    Private myDecimalFomat As Char = "."


    ''' <summary>
    ''' Private, so an instance can only be created with its XML configuration.
    ''' </summary>
    Private Sub New()
		
	End Sub

    ''' <summary>
    ''' Once TransferOK has recorded at least one row in this run, the new keys are returned; before
    ''' that, the dataset given to the constructor is returned.
    ''' </summary>
    Public Overrides ReadOnly Property LastTransfered() As DataSet
        Get
            If Not IsNothing(myNewTransferedDS) Then
                Return myNewTransferedDS
            End If
            Return myLastTransferedDS
        End Get
    End Property

    Public Overrides Property SourceData() As DataSet
        Get
            Return mySourceData
        End Get
        Set(ByVal value As DataSet)
            mySourceData = value
        End Set
    End Property

	''' <summary>
	''' Configuration must be parsed first so that myODBC is filled before it is assigned to the
	''' shared connection.
	''' </summary>
	Public Sub New(ByVal externalSystemNode As XmlNode, ByVal xmlHandler As clsXMLParser, ByVal lastTransfer As DataSet)
		myXML = xmlHandler
        myLastTransferedDS = lastTransfer

		GetODBCFromXML(externalSystemNode)

        cn = New Data.Odbc.OdbcConnection

        cn.ConnectionString = myODBC
	End Sub
    ''' <summary>
    ''' Opens its own connection, which shadows the field, so this call never disturbs WriteODBC's
    ''' connection. FillSchema runs first so the source columns and key are defined. The extra
    ''' counter column is then appended after them, and Fill numbers each row from the default seed
    ''' of 0, so three rows get 0, 1 and 2. TransferOK also calls this to re-read keys.
    ''' </summary>
    Public Overrides Function GetDataFromExternalSystem(ByVal sqlStatment As String) As DataTable
        Dim dt As New DataTable
        Dim cn As New OdbcConnection(myODBC)
        Try
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            Dim cmd As New OdbcCommand(sqlStatment, cn)
            Dim da As New OdbcDataAdapter(cmd)
            da.FillSchema(dt, SchemaType.Source)
            ' This column is not in the query result, so Fill leaves it to AutoIncrement; other
            ' code finds rows in the source tables by this value.
            Dim dc As New DataColumn("__ZalnozaID", GetType(Integer))
            dc.AutoIncrement = True
            dc.AutoIncrementStep = 1
            dt.Columns.Add(dc)
            da.Fill(dt)
        Catch ex As Exception
            ' The inner exception with the message "stop_execution" is a marker that callers
            ' inspect, and the driver's message is kept in the outer text.
            Throw New Exception("Could not get data from external system." & Environment.NewLine & ex.Message, New Exception("stop_execution"))
        Finally
            cn.Close()
        End Try

        Return dt
    End Function
    ''' <summary>
    ''' Child names are matched case-insensitively, and a repeated child overwrites the earlier one.
    ''' With odbc "Sales" and username "u" the result is "DSN=Sales;uid=u". Username and password
    ''' are ignored when there is no odbc child.
    ''' </summary>
    Private Sub GetODBCFromXML(ByVal externalSystemNode As XmlNode)
        Dim ODBC As String = Nothing
        Dim password As String = Nothing
        Dim username As String = Nothing
        For Each xn As XmlNode In externalSystemNode
            Select Case xn.Name.ToLower
                Case "odbc"
                    ODBC = xn.InnerText
                Case "username"
                    username = xn.InnerText
                Case "password"
                    password = xn.InnerText
                Case "decimal_format"
                    ' The text is converted implicitly to a single Char.
                    myDecimalFomat = xn.InnerText
            End Select
        Next

        If Not IsNothing(ODBC) Then
            myODBC = "DSN=" & ODBC
            If Not IsNothing(username) Then
                myODBC &= ";uid=" & username
            End If
            If Not IsNothing(password) Then
                myODBC &= ";pwd=" & password
            End If
		End If


    End Sub
    ''' <summary>
    ''' Expects tables "&lt;class&gt;.&lt;entity&gt;_Insert" and "_Update" in data. Each insert row
    ''' is checked against the external system; the number of matches chooses a conflict action that
    ''' keeps the row, deletes it, skips it or stops the run. Rows kept also remove their
    ''' counterpart from the update table. The insert rows left are then written, followed by the
    ''' update rows. Both tables are changed in place through Delete.
    ''' </summary>
    Public Overrides Sub TransferDataToExternalSystem(ByRef data As DataSet, ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByVal isSyncronized As Boolean, ByRef dsSource As DataSet)
        If Not IsNothing(myNewTransferedDS) Then
            myNewTransferedDS.Clear()
        End If
        Try

            Dim dtInsert As DataTable
            Dim dtUpdate As DataTable
            ' A missing table name gives Nothing, which the later checks treat as nothing to
            ' insert or update.
            dtInsert = data.Tables(cls.Name & "." & ent.Name & "_Insert")
            dtUpdate = data.Tables(cls.Name & "." & ent.Name & "_Update")
            ' These are the default actions: no match inserts, one match updates, several matches
            ' stop. A "conflict" rule with value "no", "yes" or "multi" replaces the matching
            ' default with its Action text, which is compared lowercased later.
            Dim strInfoInsert As String = "insert"
            Dim strInfoUpdate As String = "update"
            Dim strInfoNoConflict As String = "stop_execution"
            Dim make_insert_or_update As Boolean = False
            Dim rule As clsEntity.Rule
            If Not IsNothing(ent.Rules) Then
                For Each rule In ent.Rules
                    If rule.Name.ToLower = "conflict" Then
                        Select Case rule.Value.ToLower
                            Case "no"
                                strInfoInsert = rule.Action
                            Case "yes"
                                strInfoUpdate = rule.Action
                            Case "multi"
                                strInfoNoConflict = rule.Action
                        End Select
                    End If
                Next
            End If
            ' When true after the action is chosen, this row's update-attribute values are used to
            ' remove matching rows from the update table.
            Dim recordOK As Boolean

            If Not IsNothing(dtInsert) Then
                ' Select returns an array snapshot, so deleting the current row does not break the
                ' loop.
                For Each dr As DataRow In dtInsert.Select
                    Dim rows As Integer = 0
                    Dim entityExistens As DataTable
                    Dim str As String = Nothing
                    Dim onlyDeleteAtUpdate As Boolean = False
                    Dim use_from_system As Boolean = True
                    recordOK = False
                    ' Runs the entity's existence query once for every insert row, each time on a
                    ' new connection.
                    entityExistens = CheckEntityForExistance(dr, cls, ent, dsSource)
                    If Not IsNothing(entityExistens) Then
                        rows = entityExistens.Rows.Count
                        Dim drToDel As DataRow = Nothing

                        ' For each existing external row, the row's match date is compared with
                        ' the last external sync date. When the entity is newer, the previous
                        ' transfer's keys are searched. use_from_system is cleared when the first
                        ' column of the matched previous row equals the first column of the
                        ' external row.
                        If isSyncronized Then
                            For Each tdr As DataRow In entityExistens.Select
                                ' A missing or unreadable sync date becomes now. An unreadable
                                ' entity date becomes tomorrow, which always counts as newer than
                                ' now.
                                Dim item As XmlNode = myXML.GetElementNode("lastsyncdate_external")
                                Dim nodeDateFromSystem As String = ""
                                Dim queryDateFromSystem As DateTime
                                If Not IsNothing(item) Then
                                    nodeDateFromSystem = item.InnerText
                                    If Not Date.TryParse(nodeDateFromSystem, queryDateFromSystem) Then
                                        queryDateFromSystem = DateTime.Now
                                        myXML.WriteToErrorLogg("Couldn't translate LastSync date:" & nodeDateFromSystem & " to datetime, record not transfered!", Nothing)
                                    End If
                                Else

                                    queryDateFromSystem = DateTime.Now
                                End If
                                Dim strDatefromEntity As String = dr(ent.MatchDateField)
                                Dim queryDateFromEntity As DateTime
                                If Not Date.TryParse(strDatefromEntity, queryDateFromEntity) Then
                                    queryDateFromEntity = DateTime.Now.AddDays(1)
                                    myXML.WriteToErrorLogg("Couldn't translate " & strDatefromEntity & " to datetime from the entity, record not transfered!", Nothing)
                                End If
                                If queryDateFromEntity > queryDateFromSystem Then
                                    If Not IsNothing(myLastTransferedDS) Then
                                        If Not IsNothing(myLastTransferedDS.Tables(cls.Name & "." & ent.Name)) Then
                                            Dim str_where As String = Nothing
                                            Dim counter As Integer = 0
                                            ' Builds "Col='value' AND Col2='value2' " from the
                                            ' previous table's primary key. The counter set to 1
                                            ' adds AND before every column after the first. Values
                                            ' come from the source "_insert" table row found by
                                            ' the row's counter value, so that table needs a
                                            ' primary key on that column for Rows.Find to work.
                                            For Each dc As DataColumn In myLastTransferedDS.Tables(cls.Name & "." & ent.Name).PrimaryKey
                                                If counter = 1 Then
                                                    str_where &= " AND "
                                                End If
                                                Dim drFromEnt As DataRow = dsSource.Tables(cls.Name & "." & ent.Name & "_insert").Rows.Find(New Object() {dr("__ZalnoZaID")})
                                                str_where &= dc.ColumnName & "='" & drFromEnt.Item(dc.ColumnName).ToString & "' "
                                                counter = 1
                                            Next
                                            Dim arrDr As DataRow() = myLastTransferedDS.Tables(cls.Name & "." & ent.Name).Select(str_where)
                                            If Not IsNothing(arrDr) AndAlso arrDr.Length > 0 Then
                                                ' Compares the first column of the previously
                                                ' transferred row with the first column of the
                                                ' current external row.
                                                If arrDr(0)(0) = tdr(0) Then
                                                    use_from_system = False
                                                End If
                                            End If

                                        End If

                                    End If

                                End If

                            Next
                        End If


                    End If
                    If rows = 1 Then
                        If isSyncronized Then
                            str = entityExistens.Rows(0)(0)
                        End If
                        ' With exactly one match and the "update" action in synchronized mode, an
                        ' entity date not later than the sync date sets both flags. The insert row
                        ' and its matching update rows are then removed, so nothing is written.
                        ' Otherwise the insert row is deleted and the update row is left to be
                        ' written. Outside synchronized mode the insert row is always deleted.
                        Select Case strInfoUpdate.ToLower
                            Case "update"
                                If isSyncronized Then
                                    Dim item As XmlNode = myXML.GetElementNode("lastsyncdate_external")
                                    Dim nodeDateFromSystem As String = ""
                                    Dim queryDateFromSystem As DateTime
                                    If Not IsNothing(item) Then
                                        nodeDateFromSystem = item.InnerText
                                        If Not Date.TryParse(nodeDateFromSystem, queryDateFromSystem) Then
                                            queryDateFromSystem = DateTime.Now
                                            myXML.WriteToErrorLogg("Couldn't translate LastSync date:" & nodeDateFromSystem & " to datetime, record not transfered!", Nothing)
                                        End If
                                    Else

                                        queryDateFromSystem = DateTime.Now
                                    End If
                                    Dim strDatefromEntity As String = dr(ent.MatchDateField)
                                    Dim queryDateFromEntity As DateTime
                                    If Not Date.TryParse(strDatefromEntity, queryDateFromEntity) Then
                                        queryDateFromEntity = DateTime.Now.AddDays(1)
                                        myXML.WriteToErrorLogg("Couldn't translate " & strDatefromEntity & " to datetime from the entity, record not transfered!", Nothing)
                                    End If
                                    ' An unreadable entity date was set to tomorrow, so it fails
                                    ' this test and the record is still updated.
                                    If queryDateFromEntity <= queryDateFromSystem Then
                                        recordOK = True
                                        onlyDeleteAtUpdate = True
                                    End If
                                End If
                                If onlyDeleteAtUpdate = False Then
                                    dr.Delete()
                                End If
                            ' The insert row is kept even though a match exists, and recordOK
                            ' removes its counterpart from the update table, so only an INSERT is
                            ' sent.
                            Case "insert"
                                recordOK = True
                            ' Logs the message together with the row and throws; the outer handler
                            ' wraps the exception again with the "stop_execution" marker.
                            Case "stop_execution"
                                Dim th As New Exception("Conflict rule for " & ent.Name & " stopped execution.", New Exception("stop_execution"))
                                myXML.WriteToErrorLogg(th.Message, dr)
                                Throw th
                            ' The exception object only supplies the log text and is not thrown.
                            ' Both flags make the insert row and its matching update rows
                            ' disappear, so the object is not sent.
                            Case "skip_object"
                                Dim th As New Exception("Conflict rule for " & ent.Name & " skipped object.", New Exception("stop_execution"))
                                myXML.WriteToErrorLogg(th.Message, dr)
                                onlyDeleteAtUpdate = True
                                recordOK = True
                        End Select
                    ElseIf rows = 0 Then
                        Select Case strInfoInsert.ToLower
                            Case "insert"
                                recordOK = True
                            Case "update"
                                dr.Delete()
                            Case "stop_execution"
                                Dim th As New Exception("Conflict rule for " & ent.Name & " stopped execution.", New Exception("stop_execution"))
                                myXML.WriteToErrorLogg(th.Message, dr)
                                Throw th
                            Case "skip_object"
                                Dim th As New Exception("Conflict rule for " & ent.Name & " skipped object.", New Exception("stop_execution"))
                                myXML.WriteToErrorLogg(th.Message, dr)
                                recordOK = True
                                onlyDeleteAtUpdate = True
                        End Select
                    Else
                        Select Case strInfoNoConflict.ToLower
                            Case "insert"
                                recordOK = True
                            Case "update"
                                dr.Delete()
                            Case "stop_execution"
                                Dim th As New Exception("Conflict rule for " & ent.Name & " stopped execution.", New Exception("stop_execution"))
                                myXML.WriteToErrorLogg(th.Message, dr)
                                Throw th
                            Case "skip_object"
                                Dim th As New Exception("Conflict rule for " & ent.Name & " skipped object.", New Exception("stop_execution"))
                                myXML.WriteToErrorLogg(th.Message, dr)
                                recordOK = True
                                onlyDeleteAtUpdate = True
                        End Select
                    End If
                    ' The filter joins the entity's "update" attributes that exist in the row and
                    ' are not null, doubling single quotes. Id=5 and Name=O'Brien give "Id = '5'
                    ' AND Name = 'O''Brien' ". If no attribute qualifies, the filter is empty and
                    ' Select returns every update row, so all of them are removed.
                    If recordOK AndAlso Not IsNothing(dtUpdate) Then
                        Dim filter As String = ""
                        Dim counter As Integer = 0
                        For Each str_Column_Name As String In ent.GetAttributeNames("update")

                            If dr.Table.Columns.Contains(str_Column_Name) AndAlso Not IsDBNull(dr(str_Column_Name)) Then
                                If counter > 0 Then
                                    filter &= "AND "
                                End If
                                filter = filter & str_Column_Name & " = '" & Replace(CStr(dr.Item(str_Column_Name)), "'", "''") & "' "
                                counter = counter + 1
                            End If
                        Next
                        ' The row is deleted only after the filter has read its values, because
                        ' reading a deleted row's fields throws.
                        If onlyDeleteAtUpdate Then
                            dr.Delete()
                        End If
                        ' Select again returns a snapshot, so deleting inside the loop is allowed.
                        For Each dr_new As DataRow In dtUpdate.Select(filter)
                            dr_new.Delete()
                        Next
                    End If
                Next

            End If

            ' Inserts are written before updates. Rows.Count still counts deleted rows, but
            ' WriteODBC's Select without arguments skips them. Only the insert pass marks rows as
            ' inserted for TransferOK.
            Try
                If Not IsNothing(dtInsert) Then
                    If dtInsert.Rows.Count Then
                        WriteODBC(dtInsert, ent, cls, "insert", dsSource, isSyncronized, True)
                    End If
                End If
                If Not IsNothing(dtUpdate) Then
                    If dtUpdate.Rows.Count Then
                        WriteODBC(dtUpdate, ent, cls, "update", dsSource, isSyncronized)
                    End If
                End If
            Catch ex As Exception
                Throw ex
            End Try
        Catch ex As Exception
            ' An exception whose inner message is "exit_by_system" passes through unchanged. Every
            ' other exception is rewrapped with the "stop_execution" marker.
            Dim error_to_throw As New Exception("Could not write data with ODBC." & Environment.NewLine & ex.Message, New Exception("stop_execution"))
            If Not IsNothing(ex.InnerException) AndAlso ex.InnerException.Message.ToString = "exit_by_system" Then
                Throw ex
            End If
            Throw error_to_throw
        End Try
    End Sub


    ''' <summary>
    ''' Runs the entity's existence SQL after its source variables have been replaced from this row
    ''' and dsSource, and returns every matching row. The caller uses the row count to pick a
    ''' conflict action and the first column as an identifier. Failures carry the "stop_execution"
    ''' marker.
    ''' </summary>
    Private Function CheckEntityForExistance(ByVal dr As DataRow, ByVal cls As clsXMLClass, ByVal entity As clsEntity, ByRef dsSource As DataSet) As DataTable
        Dim cn As New Data.Odbc.OdbcConnection
        cn.ConnectionString = myODBC
        Dim str_sql_exist As String
        str_sql_exist = entity.CheckExistansSQL
        str_sql_exist = entity.ReplaceSourceVariables(str_sql_exist, dr, dsSource)
        Dim entityTable As New DataTable
        Try
            cn.Open()
            Dim cmd As New OdbcCommand(str_sql_exist, cn)
            Dim da As New Odbc.OdbcDataAdapter(cmd)
            da.Fill(entityTable)
        Catch ex As Exception
            Throw New Exception("<Check existence> Could not get data from external system." & Environment.NewLine & ex.Message, New Exception("stop_execution"))
        Finally
            cn.Close()
        End Try
        Return entityTable
    End Function


    ''' <summary>
    ''' For each current row, this opens the shared connection if needed, builds INSERT or UPDATE
    ''' text, substitutes source variables, executes it and then calls TransferOK. No transaction is
    ''' used, so rows executed before a failure remain written. A failure whose inner message is
    ''' "exit_by_system" ends the loop without an exception.
    ''' </summary>
    Private Sub WriteODBC(ByRef dt As DataTable, ByRef ent As clsEntity, ByRef cls As clsXMLClass, ByVal type As String, ByRef dsSource As DataSet, ByVal issyncronized As Boolean, Optional ByVal isInsert As Boolean = False)
        Dim str_sql As String = Nothing
        Try

            For Each dr As DataRow In dt.Select
                da = New OdbcDataAdapter
                da.InsertCommand = New Odbc.OdbcCommand
                da.InsertCommand.Connection = cn
                If cn.State = ConnectionState.Closed Then
                    cn.Open()
                End If
                Dim cmd As Odbc.OdbcCommand = cn.CreateCommand
                str_sql = Nothing
                ' A type other than insert or update leaves the text Nothing before substitution;
                ' a Nothing result reaches the "Could not create sql statement" branch.
                Select Case type.ToLower
                    Case "insert"
                        str_sql = CreateInsertSQLStatement(dr, ent)
                    Case "update"
                        str_sql = CreateUpdateSQLStatement(dr, ent)
                End Select
                str_sql = ent.ReplaceSourceVariables(str_sql, dr, dsSource)
                If Not IsNothing(str_sql) Then
                    cmd.CommandText = str_sql
                    cmd.ExecuteNonQuery()
                Else
                    Dim error_to_throw As New Exception("Could not create sql statement.", New Exception("stop_execution"))
                    Throw error_to_throw
                End If

                ' Only synchronized runs pass dsSource, which TransferOK needs to rebuild the
                ' existence query for the written row.
                If issyncronized Then
                    TransferOK(True, cls, ent, dr, dsSource, isInsert)
                Else
                    TransferOK(False, cls, ent, dr, Nothing, isInsert)
                End If
            Next
        Catch ex As Exception
            Dim error_to_throw As New Exception("Could not write data to external system!" & Environment.NewLine & ex.Message)
            If Not IsNothing(ex.InnerException) AndAlso ex.InnerException.Message.ToString = "exit_by_system" Then
            Else
                Throw error_to_throw
            End If
        Finally
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Raises the transferred event first, for both modes. In synchronized mode it re-runs the
    ''' existence query for the written row. It keeps the first result column plus every column
    ''' starting with "qbx_pk" (case-insensitive) in a table named
    ''' "&lt;class&gt;.&lt;SyncObject&gt;", with the qbx_pk columns as primary key.
    ''' </summary>
    Private Sub TransferOK(ByVal issyncronized As Boolean, ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByRef dr As DataRow, Optional ByRef dsSource As DataSet = Nothing, Optional ByVal isInserted As Boolean = False)
        raiseTransferdEvent(ent.Name, isInserted)
        If issyncronized Then
            'Here only the primary key should be saved... doesn't matter if you have a multiple pk

            Dim counter As Integer = 0
            Dim dctemp() As DataColumn = Nothing
            Dim strtemp() As String = Nothing
            Dim str_sql As String = ent.CheckExistansSQL
            str_sql = ent.ReplaceSourceVariables(str_sql, dr, dsSource)
            ' The result ends with the extra counter column from GetDataFromExternalSystem; only
            ' column 0 and the qbx_pk columns are copied.
            Dim dtMatch As DataTable = GetDataFromExternalSystem(str_sql)

            For Each Column_match As DataColumn In dtMatch.Columns

                If Column_match.ColumnName.ToLower.StartsWith("qbx_pk") Then

                    ReDim Preserve strtemp(counter)
                    strtemp(counter) = Column_match.ColumnName

                End If
            Next

            Try
                Dim makenew As Boolean = False
                ' The table is created once per name in a run, so its columns come from the first
                ' written row's query result.
                If IsNothing(myNewTransferedDS) Then
                    makenew = True

                ElseIf IsNothing(myNewTransferedDS.Tables(cls.Name & "." & ent.SyncObject)) Then
                    makenew = True
                End If
                If makenew = True Then
                    Dim dt_new As New DataTable(cls.Name & "." & ent.SyncObject)
                    ' A query returning ID, qbx_pk_a and qbx_pk_b gives columns ID, qbx_pk_a and
                    ' qbx_pk_b, keyed on the last two. If the first column itself starts with
                    ' qbx_pk, adding it a second time throws a DuplicateNameException.
                    Dim dc_new As New DataColumn(dtMatch.Columns.Item(0).ColumnName, dtMatch.Columns.Item(0).DataType)
                    dt_new.Columns.Add(dc_new)
                    Dim size As Integer = 0
                    For Each Column_Match As DataColumn In dtMatch.Columns
                        If Column_Match.ColumnName.ToLower.StartsWith("qbx_pk") Then

                            dc_new = New DataColumn(Column_Match.ColumnName, Column_Match.DataType)
                            dt_new.Columns.Add(dc_new)
                            ' dctemp grows by one for each key column: with Nothing the size is 0
                            ' and ReDim makes one slot; with Length 1 it makes two.
                            If Not IsNothing(dctemp) Then
                                size = dctemp.Length
                            End If
                            ReDim Preserve dctemp(size)
                            dctemp(size) = dc_new
                        End If
                    Next
                    ' With no qbx_pk columns dctemp is Nothing, so the table has no key and the
                    ' copy loop below does nothing.
                    dt_new.PrimaryKey = dctemp
                    If IsNothing(myNewTransferedDS) Then

                        myNewTransferedDS = New DataSet("LastTransferedData")
                    End If
                    myNewTransferedDS.Tables.Add(dt_new)
                End If
                Dim new_dr As DataRow = myNewTransferedDS.Tables(cls.Name & "." & ent.SyncObject).NewRow()

                ' This needs the existence query to return at least one row for the just-written
                ' record; with no rows, Item(0) throws.
                new_dr.Item(0) = dtMatch.Rows.Item(0).Item(0)

                For Each dc As DataColumn In myNewTransferedDS.Tables(cls.Name & "." & ent.SyncObject).PrimaryKey

                    new_dr.Item(dc.ColumnName) = dtMatch.Rows.Item(0).Item(dc.ColumnName)


                Next

                ' With a primary key set, adding the same key twice in a run throws a
                ' ConstraintException.
                myNewTransferedDS.Tables(cls.Name & "." & ent.SyncObject).Rows.Add(new_dr)
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Produces "INSERT INTO &lt;table&gt; (a,b) VALUES (v1,v2)" from the entity's insert
    ''' attributes. A column is listed only when a value was added for it, which keeps both lists
    ''' aligned. Names are the attribute names, not the alias names.
    ''' </summary>
    Private Function CreateInsertSQLStatement(ByVal dr As DataRow, ByRef ent As clsEntity) As String
        Dim typeinfo As String = "insert"
        Dim FoundNonMatch As Boolean = False

        Dim sbColumns As New StringBuilder
        Dim sbValues As New StringBuilder
        Dim SourceAttributeNames() As String = ent.GetAttributeNames(typeinfo)
        Dim SourceColumnNames() As String = ent.GetAttributeAliasNames(typeinfo)
        Dim attributesDataType() As String = ent.GetAttributesDataType(typeinfo)

        If Not IsNothing(SourceAttributeNames) Then
            Dim tempArray() As String
            Dim tableToInsertTo As String = Nothing
            ' The table is the first word after the first "from" in the lowercased existence SQL,
            ' found even inside a longer word. "SELECT id FROM Orders WHERE ..." gives "orders".
            tempArray = Split(ent.CheckExistansSQL.ToLower, "from")
            tempArray = Split(Trim(tempArray(1)), " ")
            tableToInsertTo = tempArray(0)
            sbColumns.Append("INSERT INTO " & tableToInsertTo & " (")
            sbValues.Append(" VALUES (")

            For counter As Integer = 0 To SourceAttributeNames.Length - 1
                Dim target As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(SourceAttributeNames(counter)), clsEntity.clsTargetAttribute)
                Dim SourceColumnDataIsRequired As Boolean = target.Required
                ' And and Or evaluate every operand, so a missing column throws here rather than
                ' being skipped. A required attribute without a value leaves the loop and leads to
                ' "Data not consistent".
                If SourceColumnDataIsRequired And (IsNothing(dr(SourceAttributeNames(counter))) Or IsDBNull(dr(SourceAttributeNames(counter)))) Then

                    Dim th As New Exception("The attribute " & SourceAttributeNames(counter) & " (" & SourceColumnNames(counter) & ") must have a value!", New Exception("stop_execution"))
                    FoundNonMatch = True
                    Exit For
                End If

                Dim DefaultValues As String
                DefaultValues = target.DefaultValue
                ' Only the listed type names, bit and timestamp included, are written unquoted;
                ' any other type, such as varchar or datetime, is quoted as text.
                Dim TypeisChar As Boolean = True
                Select Case attributesDataType(counter).ToLower
                    Case "bigint"
                        TypeisChar = False
                    Case "bit"
                        TypeisChar = False
                    Case "decimal"
                        TypeisChar = False
                    Case "float"
                        TypeisChar = False
                    Case "int"
                        TypeisChar = False
                    Case "money"
                        TypeisChar = False
                    Case "numeric"
                        TypeisChar = False
                    Case "real"
                        TypeisChar = False
                    Case "smallint"
                        TypeisChar = False
                    Case "smallmoney"
                        TypeisChar = False
                    Case "timestamp"
                        TypeisChar = False
                    Case "tinyint"
                        TypeisChar = False
                End Select
                Dim add_this_column As Boolean = False
                If Not IsNothing(dr(SourceAttributeNames(counter))) AndAlso Not IsDBNull(dr(SourceAttributeNames(counter))) Then
                    If Not IsDBNull(dr(SourceAttributeNames(counter))) Then

                        ' Values that are "" or " " go to the default value branch instead.
                        If dr(SourceAttributeNames(counter)) <> "" And dr(SourceAttributeNames(counter)) <> " " Then
                            If TypeisChar Then

                                Dim tempval As String

                                tempval = dr.Item(SourceAttributeNames(counter)).ToString.Trim
                                tempval = Replace(tempval, "'", "''")
                                sbValues.Append("'" & tempval & "',")
                                add_this_column = True
                            Else
                                Dim tempval As String
                                tempval = dr.Item(SourceAttributeNames(counter)).ToString.Trim
                                ' Numeric values are validated before use; "true" and "false" also
                                ' pass, which suits bit columns.
                                If Not IsNumericLiteral(tempval) Then
                                    Throw New Exception("The attribute " & SourceAttributeNames(counter) & " has no valid value for type " & attributesDataType(counter) & "!", New Exception("stop_execution"))
                                End If
                                ' With ".", "12,5" becomes 12.5. With any other separator, "12.5"
                                ' becomes '12,5' as a quoted literal.
                                If attributesDataType(counter).ToLower = "float" Or
                                    attributesDataType(counter).ToLower = "numeric" Or
                                    attributesDataType(counter).ToLower = "decimal" Or
                                    attributesDataType(counter).ToLower = "money" Or
                                    attributesDataType(counter).ToLower = "smallmoney" Then
                                    If myDecimalFomat = "." Then
                                        tempval = Replace(tempval, ",", ".")
                                    Else
                                        tempval = "'" & Replace(tempval, ".", ",") & "'"
                                    End If
                                End If
                                sbValues.Append(tempval & ",")
                                add_this_column = True
                            End If

                        ElseIf Not IsNothing(DefaultValues) Then
                            If DefaultValues <> "" And DefaultValues <> " " Then

                                If TypeisChar Then
                                    Dim tempval As String

                                    tempval = DefaultValues.Trim
                                    tempval = Replace(tempval, "'", "''")
                                    sbValues.Append("'" & tempval & "',")
                                    add_this_column = True
                                Else
                                    Dim tempval As String
                                    tempval = DefaultValues.Trim
                                    If attributesDataType(counter).ToLower = "float" Or
                                        attributesDataType(counter).ToLower = "numeric" Or
                                        attributesDataType(counter).ToLower = "decimal" Or
                                        attributesDataType(counter).ToLower = "money" Or
                                        attributesDataType(counter).ToLower = "smallmoney" Then
                                        If myDecimalFomat = "." Then
                                            tempval = Replace(tempval, ",", ".")
                                        Else
                                            tempval = "'" & Replace(tempval, ".", ",") & "'"
                                        End If
                                    End If
                                    sbValues.Append(tempval & ",")
                                    add_this_column = True
                                End If

                            End If
                        End If
                    End If
                ElseIf Not IsNothing(DefaultValues) Then
                    If DefaultValues <> "" And DefaultValues <> " " Then

                        If TypeisChar Then
                            Dim tempval As String
                            tempval = DefaultValues.Trim
                            tempval = Replace(tempval, "'", "''")
                            sbValues.Append("'" & tempval & "',")
                            add_this_column = True
                        Else
                            Dim tempval As String
                            tempval = DefaultValues.Trim
                            If attributesDataType(counter).ToLower = "float" Or
                                attributesDataType(counter).ToLower = "numeric" Or
                                attributesDataType(counter).ToLower = "decimal" Or
                                attributesDataType(counter).ToLower = "money" Or
                                attributesDataType(counter).ToLower = "smallmoney" Then
                                If myDecimalFomat = "." Then
                                    tempval = Replace(tempval, ",", ".")
                                Else
                                    tempval = "'" & Replace(tempval, ".", ",") & "'"
                                End If
                            End If
                            sbValues.Append(tempval & ",")
                            add_this_column = True
                        End If

                    End If
                End If
                ' The column name is appended only after its value, so an omitted value never
                ' leaves an unmatched column.
                If add_this_column Then
                    sbColumns.Append(SourceAttributeNames(counter) & ",")
                End If

            Next
        End If
        If FoundNonMatch Then
            Dim th As New Exception("Data not consistent")
            Throw th
        Else

            ' Removes the trailing commas from both lists. An entity with no insert attributes
            ' leaves the builders empty, and Remove then throws.
            sbColumns.Remove(sbColumns.Length - 1, 1)
            sbColumns.Append(")")
            sbValues.Remove(sbValues.Length - 1, 1)
            sbValues.Append(")")
        End If
        Return sbColumns.ToString & sbValues.ToString
    End Function
    ''' <summary>
    ''' Produces "UPDATE &lt;entity name&gt; SET a='x',b=5 WHERE &lt;condition&gt;". The condition
    ''' is copied from the existence SQL, and its source variables are replaced later by WriteODBC.
    ''' The table is the entity's Name, not the name parsed from the query as in the insert builder.
    ''' A required attribute without a value throws at once.
    ''' </summary>
    Private Function CreateUpdateSQLStatement(ByVal dr As DataRow, ByRef ent As clsEntity) As String

        Dim typeinfo As String = "update"
        Dim FoundNonMatch As Boolean = False

        Dim sbColumns As New StringBuilder
        Dim sbValues As New StringBuilder
        Dim SourceAttributeNames() As String = ent.GetAttributeNames(typeinfo)
        Dim SourceColumnNames() As String = ent.GetAttributeAliasNames(typeinfo)
        Dim attributesDataType() As String = ent.GetAttributesDataType(typeinfo)

        If Not IsNothing(SourceAttributeNames) Then

            sbColumns.Append("UPDATE " & ent.Name & " SET ")
            sbValues.Append(" WHERE ")


            For counter As Integer = 0 To SourceAttributeNames.Length - 1

                Dim target As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(SourceAttributeNames(counter)), clsEntity.clsTargetAttribute)
                Dim SourceColumnDataIsRequired As Boolean = target.Required
                If SourceColumnDataIsRequired AndAlso (IsNothing(dr(SourceAttributeNames(counter))) OrElse IsDBNull(dr(SourceAttributeNames(counter)))) Then
                    Dim th As New Exception("The attribute " & SourceAttributeNames(counter) & " (" & SourceColumnNames(counter) & ") must have a value!", New Exception("stop_execution"))

                    Throw th
                End If

                Dim DefaultValues As String
                DefaultValues = target.DefaultValue.Trim
                Dim TypeisChar As Boolean = True
                Select Case attributesDataType(counter).ToLower
                    Case "bigint"
                        TypeisChar = False
                    Case "bit"
                        TypeisChar = False
                    Case "decimal"
                        TypeisChar = False
                    Case "float"
                        TypeisChar = False
                    Case "int"
                        TypeisChar = False
                    Case "money"
                        TypeisChar = False
                    Case "numeric"
                        TypeisChar = False
                    Case "real"
                        TypeisChar = False
                    Case "smallint"
                        TypeisChar = False
                    Case "smallmoney"
                        TypeisChar = False
                    Case "timestamp"
                        TypeisChar = False
                    Case "tinyint"
                        TypeisChar = False
                End Select

                ' Unlike the insert builder, an empty or single-space value omits the column
                ' without using a default; only DBNull or Nothing values fall back to the default.
                If Not IsNothing(dr(SourceAttributeNames(counter))) Then
                    If Not IsDBNull(dr(SourceAttributeNames(counter))) Then

                        If dr(SourceAttributeNames(counter)) <> "" And dr(SourceAttributeNames(counter)) <> " " Then
                            sbColumns.Append(SourceAttributeNames(counter) & "=")

                            If TypeisChar Then
                                Dim tempval As String

                                tempval = dr.Item(SourceAttributeNames(counter)).ToString.Trim()
                                tempval = Replace(tempval, "'", "''")
                                sbColumns.Append("'" & tempval & "',")
                            Else
                                Dim tempval As String
                                tempval = dr.Item(SourceAttributeNames(counter)).ToString.Trim()
                                If Not IsNumericLiteral(tempval) Then
                                    Throw New Exception("The attribute " & SourceAttributeNames(counter) & " has no valid value for type " & attributesDataType(counter) & "!", New Exception("stop_execution"))
                                End If
                                If attributesDataType(counter).ToLower = "float" Or
                                    attributesDataType(counter).ToLower = "numeric" Or
                                    attributesDataType(counter).ToLower = "decimal" Or
                                    attributesDataType(counter).ToLower = "money" Or
                                    attributesDataType(counter).ToLower = "smallmoney" Then
                                    If myDecimalFomat = "." Then
                                        tempval = Replace(tempval, ",", ".")
                                    Else
                                        tempval = "'" & Replace(tempval, ".", ",") & "'"
                                    End If
                                End If
                                sbColumns.Append(tempval & ",")
                            End If
                        End If
                    ElseIf Not IsNothing(DefaultValues) Then
                        If DefaultValues <> "" And DefaultValues <> " " Then

                            sbColumns.Append(SourceAttributeNames(counter) & "=")
                            If TypeisChar Then
                                Dim tempval As String
                                tempval = DefaultValues.Trim
                                tempval = Replace(tempval, "'", "''")
                                sbColumns.Append("'" & tempval & "',")
                            Else
                                Dim tempval As String
                                tempval = DefaultValues.Trim

                                If attributesDataType(counter).ToLower = "float" Or
                                    attributesDataType(counter).ToLower = "numeric" Or
                                    attributesDataType(counter).ToLower = "decimal" Or
                                    attributesDataType(counter).ToLower = "money" Or
                                    attributesDataType(counter).ToLower = "smallmoney" Then
                                    If myDecimalFomat = "." Then
                                        tempval = Replace(tempval, ",", ".")
                                    Else
                                        tempval = "'" & Replace(tempval, ".", ",") & "'"
                                    End If

                                End If
                                sbColumns.Append(tempval & ",")
                            End If
                        End If
                    End If
                ElseIf Not IsNothing(DefaultValues) Then
                    If DefaultValues <> "" And DefaultValues <> " " Then

                        sbColumns.Append(SourceAttributeNames(counter) & "=")

                        If TypeisChar Then
                            Dim tempval As String

                            tempval = DefaultValues.Trim
                            tempval = Replace(tempval, "'", "''")
                            sbColumns.Append("'" & tempval & "',")
                        Else
                            Dim tempval As String
                            tempval = DefaultValues.Trim
                            If attributesDataType(counter).ToLower = "float" Or
                                attributesDataType(counter).ToLower = "numeric" Or
                                attributesDataType(counter).ToLower = "decimal" Or
                                attributesDataType(counter).ToLower = "money" Or
                                attributesDataType(counter).ToLower = "smallmoney" Then
                                If myDecimalFomat = "." Then
                                    tempval = Replace(tempval, ",", ".")
                                Else
                                    tempval = "'" & Replace(tempval, ".", ",") & "'"
                                End If
                            End If
                            sbColumns.Append(tempval & ",")
                        End If

                    End If

                End If

            Next
        End If
        If FoundNonMatch Then
            Dim th As New Exception("Data not consistent")
            Throw th
        Else
            Dim tempArray() As String
            Dim selectwhere As String
            selectwhere = ent.CheckExistansSQL
            ' The split is case-insensitive, and element 1 is the text between the first and
            ' second "where". "SELECT id FROM orders WHERE id = 5" gives " id = 5". Existence SQL
            ' without "where" throws here.
            tempArray = Split(selectwhere, "where", -1, CompareMethod.Text)
            Dim selectwhere2 As String = tempArray(1)

            sbValues.Append(selectwhere2)
            ' Drops the comma after the last SET item; the WHERE part is kept in a separate
            ' builder, so it is untouched.
            sbColumns.Remove(sbColumns.Length - 1, 1)


        End If
        Return sbColumns.ToString & sbValues.ToString
    End Function

    ''' <summary>
    ''' Commas are turned into dots, and the value is parsed with invariant Float rules, which allow
    ''' a sign, an exponent and surrounding spaces but not thousands separators. "12,5" and "1e3"
    ''' pass; "1,234.5" becomes "1.234.5" and fails. Anything Boolean.TryParse accepts, such as
    ''' "True", also passes.
    ''' </summary>
    Private Function IsNumericLiteral(ByVal value As String) As Boolean
        Dim parsedNumber As Double
        Dim parsedBoolean As Boolean
        If Double.TryParse(value.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, parsedNumber) Then
            Return True
        End If
        Return Boolean.TryParse(value, parsedBoolean)
    End Function


End Class
