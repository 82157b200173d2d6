Imports IntegrationSuite.CRM_crm99
Imports XMLFileHandler
Imports System.Xml
Imports System.Web.Services.Protocols

Namespace Global.IntegrationSuite
''' <summary>
''' Pushes rows prepared in a DataSet into the CRM web service as dynamic entities and records what
''' was sent. The constructor reads the SQL server, database and service URLs from settings once.
''' SendDynamicEntityToCRM then runs an update pass followed by an insert pass. Each pass checks the
''' CRM database by SQL before calling the web service. TransferOK collects each written record into
''' a new DataSet, which LastTransfered exposes for the next run.
''' </summary>
Public Class clsCRMConnector

  ''' <summary>
  ''' Transfer set from the previous run, passed to the constructor; UpdateDynamicEntity looks rows
  ''' up in it by entity id to skip records whose modified-on value has not changed.
  ''' </summary>
  Private myLastTransferedDS As New DataSet
  ''' <summary>
  ''' Built lazily by TransferOK during a run and emptied of rows at the start of each
  ''' SendDynamicEntityToCRM call; it stays Nothing until the first synchronised record is written.
  ''' </summary>
  Private myNewTransferedDs As DataSet
  ''' <summary>
  ''' Server and database names from the settings' main section, joined into the integrated-security
  ''' connection string in GetCRMDataWithSQLString.
  ''' </summary>
  Private myServer As String = Nothing
  Private myDBname As String = Nothing
  ''' <summary>
  ''' Endpoint URL assigned to every CrmService proxy this class creates.
  ''' </summary>
  Private myWebService As String = Nothing
  Private myMetaDB As String = Nothing
  ''' <summary>
  ''' Endpoint URL of the metadata service, used by getPickList for each picklist lookup.
  ''' </summary>
  Private myMetaWS As String = Nothing
  ''' <summary>
  ''' Set to the local time each time a connection for a CRM query is opened.
  ''' </summary>
  Private myTimeSync As DateTime
  ''' <summary>
  ''' Text of the settings' lastsyncdate_main node, or the constructor's fallback when that node is
  ''' absent.
  ''' </summary>
  Private myLastSync As String = Nothing
  Private mdService As IntegrationSuite.MsCrmMetadataService.MetadataService
  Private md As IntegrationSuite.MsCrmMetadataService.Metadata
  ''' <summary>
  ''' Passed to ReplaceSystemVariables so placeholders in queries are filled for this class type.
  ''' </summary>
  Private myClassType As clsXMLParser.ClassType
  ''' <summary>
  ''' Raised by TransferOK once per record written; bolIsInserted is True after a create and False
  ''' after an update.
  ''' </summary>
  Public Event TransferedOK(ByVal entityName As String, ByVal bolIsInserted As Boolean)
  Private myXML As clsXMLParser

  ''' <summary>
  ''' Prefers the set built by this instance, so after any synchronised transfer the caller receives
  ''' the new data instead of the set passed in.
  ''' </summary>
  Public ReadOnly Property LastTransfered() As DataSet
    Get
      If Not IsNothing(myNewTransferedDs) Then
        Return myNewTransferedDs
      Else : Return myLastTransferedDS
      End If
    End Get
  End Property

  ''' <summary>
  ''' Private so the class cannot be built without settings and a parser.
  ''' </summary>
  Private Sub New()
  End Sub

  ''' <summary>
  ''' Walks the children of the settings element and takes values from its "main" and "system"
  ''' groups by lower-cased node name. Unknown nodes are ignored, and any value that is not found
  ''' stays Nothing.
  ''' </summary>
  Public Sub New(ByVal previousTransfer As DataSet, ByVal xmlHandler As clsXMLParser, ByVal classType As clsXMLParser.ClassType)
    myXML = xmlHandler
    myLastTransferedDS = previousTransfer
    myClassType = classType
    Dim XNsettings As XmlNode = myXML.GetElementNode(myXML.Settings)
    For Each aChildNode As XmlNode In XNsettings.ChildNodes
      ' Names are lower-cased before matching, so a node spelled "SQL-Server" is read the same as
      ' "sql-server".
      Select Case aChildNode.Name.ToLower
        Case Is = "main"
          For Each nodeMain As XmlNode In aChildNode.ChildNodes
            Select Case nodeMain.Name.ToLower
              Case Is = "sql-server"
                myServer = nodeMain.InnerText
              Case Is = "database"
                myDBname = nodeMain.InnerText
              Case Is = "webservice"
                myWebService = nodeMain.InnerText
              Case Is = "metadata_webservice"
                myMetaWS = nodeMain.InnerText
              Case Is = "metadatadatabase"
                myMetaDB = nodeMain.InnerText
            End Select
          Next
        Case Is = "system"
          For Each nodeSystem As XmlNode In aChildNode.ChildNodes
            Select Case nodeSystem.Name.ToLower
              Case Is = "lastsyncdate_main"
                myLastSync = nodeSystem.InnerText
            End Select
          Next
      End Select
    Next

    ' Without a stored sync date, a fixed early timestamp is used instead.
    If IsNothing(myLastSync) Then
      myLastSync = "1901-01-01 12:00"
    End If
  End Sub

  ''' <summary>
  ''' Runs a SELECT against the CRM SQL database after ReplaceSystemVariables has filled in
  ''' placeholders for this class type. It returns the rows as a DataTable with one extra counter
  ''' column; a Nothing query returns Nothing without connecting.
  ''' </summary>
  Public Function GetCRMDataWithSQLString(ByVal sqlString As String) As DataTable
    If IsNothing(sqlString) = False Then
      sqlString = myXML.ReplaceSystemVariables(sqlString, myClassType)
      Dim retrievedTable As New DataTable
      ' Uses Windows integrated security, so queries run as the account the process runs under.
      Dim myConnection As New SqlClient.SqlConnection("SERVER=" & myServer & ";DATABASE=" & myDBname & ";Integrated security=true")

      Dim myDataAdapter As New SqlClient.SqlDataAdapter(sqlString, myConnection)
      Try
        myConnection.Open()
        myTimeSync = Now
        ' The schema is loaded first so the counter column added next sits after every source
        ' column; UpdateDynamicEntity relies on it being the last column.
        myDataAdapter.FillSchema(retrievedTable, SchemaType.Source)
        ' AutoIncrementSeed keeps its default of 0, so the rows filled next are numbered 0, 1, 2
        ' and so on in the order the query returns them.
        Dim myPk As New DataColumn("__ZalnozaID", GetType(Int32))
        myPk.AutoIncrement = True
        myPk.AutoIncrementStep = 1
        retrievedTable.Columns.Add(myPk)
        myDataAdapter.Fill(retrievedTable)
      Catch ex As Exception
        ' Any failure, including a bad query, is rethrown with an inner exception whose message is
        ' "stop_execution", a marker callers can read through InnerException.Message.
        Throw New Exception("Could not get data from CRM system." & Environment.NewLine & ex.Message, New Exception("stop_execution"))
      Finally
        ' Closes the connection whether the fill succeeded or not.
        myConnection.Close()
      End Try
      Return retrievedTable
    End If
    Return Nothing
  End Function

  Public Function SendEntityToCRM_(ByRef ent As clsEntity, ByVal IUtype As String) As Boolean

  End Function

  ''' <summary>
  ''' Runs the entity's existence query for one source row and applies the entity's yes/no/multi
  ''' rules for the given direction. It returns Nothing to mean "treat as absent", or else the
  ''' matching rows. stopTransaction tells the caller to skip the row, and rules set to stop
  ''' execution throw.
  ''' </summary>
  Private Function CheckExistence(ByVal ent As clsEntity, ByVal dr As DataRow, ByRef dsSource As DataSet, ByRef stopTransaction As Boolean, Optional ByVal direction As String = "insert") As DataTable
    Dim isvariableUsed As Boolean = False

    Dim sqlcheckEnt As String = ent.CheckExistansSQL
    Dim checkEntVariables() As String
    checkEntVariables = Strings.Split(sqlcheckEnt, ",", 2)
    Dim entExists As DataTable = Nothing
    Dim NodeExist As String = ""
    Dim NodeNoExist As String = ""
    Dim NodeMultiExist As String = ""
    Try
      stopTransaction = False
      ' Values from the source row are substituted into the query before it is run.
      sqlcheckEnt = ent.ReplaceSourceVariables(sqlcheckEnt, dr, dsSource)
      ' For these entity names, matched case-insensitively, the query is narrowed to rows whose
      ' deletionstatecode is 0. This requires the configured query to end in a condition that
      ' "and" can extend.
      If UCase(ent.Name) = "ACCOUNT" Or UCase(ent.Name) = "APPOINTMENT" Or UCase(ent.Name) = "CAMPAIGN" Or UCase(ent.Name) = "CAMPAIGNACTIVITY" Or UCase(ent.Name) = "CAMPAIGNRESPONSE" Or UCase(ent.Name) = "COMPETITOR" Or UCase(ent.Name) = "CONTACT" Or UCase(ent.Name) = "CONTRACT" Or UCase(ent.Name) = "CONTRACTDETAIL" Or UCase(ent.Name) = "CUSTOMERADDRESS" Or UCase(ent.Name) = "INTERNALADDRESS" Or UCase(ent.Name) = "INVOICE" Or UCase(ent.Name) = "INVOICEDETAIL" Or UCase(ent.Name) = "LEAD" Or UCase(ent.Name) = "OPPORTUNITY" Or UCase(ent.Name) = "OPPORTUNITYCLOSE" Or UCase(ent.Name) = "ORDERCLOSE" Or UCase(ent.Name) = "PRICELEVEL" Or UCase(ent.Name) = "PRODUCT" Or UCase(ent.Name) = "QUOTE" Or UCase(ent.Name) = "QUOTECLOSE" Or UCase(ent.Name) = "QUOTEDETAIL" Or UCase(ent.Name) = "SUBJECT" Or UCase(ent.Name) = "TASK" Or UCase(ent.Name) = "INCIDENT" Or UCase(ent.Name) = "INCIDENTRESOLUTION" Then
        entExists = GetCRMDataWithSQLString(sqlcheckEnt & " and deletionstatecode = 0")
      Else
        entExists = GetCRMDataWithSQLString(sqlcheckEnt)
      End If

    Catch ex As Exception
      Throw
    End Try
    ' Only the first three rules are read, so Rules must hold at least three entries. Each rule's
    ' Value picks which action slot it fills, and a later rule with the same Value overwrites an
    ' earlier one.
    For RuleCount As Integer = 0 To 2
      If ent.Rules(RuleCount).Value = "no" Then
        NodeNoExist = ent.Rules(RuleCount).Action.ToLower
      End If
      If ent.Rules(RuleCount).Value = "yes" Then
        NodeExist = ent.Rules(RuleCount).Action.ToLower
      End If
      If ent.Rules(RuleCount).Value = "multi" Then
        NodeMultiExist = ent.Rules(RuleCount).Action.ToLower
      End If
    Next
    ' No rows means absent, and on insert the "no" rule may stop or skip. Rows found with a "yes"
    ' rule of "insert" are also reported absent. On update, one row can be stopped or skipped by
    ' the "yes" rule and several rows by the "multi" rule. Any other combination returns the rows
    ' as fetched.
    If IsNothing(entExists) = False Then
      If entExists.Rows.Count = 0 Then
        entExists = Nothing
        If direction = "insert" And NodeNoExist = "stop_execution" Then
          stopTransaction = True
          ' The inner exception carries the first rule's action text, so callers can read it from
          ' InnerException.Message.
          Throw New Exception("R001: This object does not exist and shall not be inserted according to the rules!" & ControlChars.CrLf & "Action: " & (ent.Rules(0).Action), New Exception(ent.Rules(0).Action))
        ElseIf direction = "insert" And NodeNoExist = "skip_object" Then
          stopTransaction = True
          ' Skipping only logs and sets stopTransaction; nothing is thrown.
          myXML.WriteToErrorLogg("Record NOT Inserted due to insert rule set to 'skip object'")
        End If
      ElseIf (direction = "insert" And NodeExist = "insert") Then
        entExists = Nothing
      ElseIf (direction = "update" And NodeExist = "insert") Then
        entExists = Nothing

      ElseIf direction = "update" And entExists.Rows.Count = 1 And NodeExist = "stop_execution" Then
        stopTransaction = True
        Throw New Exception("R001: This object exists and shall not be updated according to the rules!" & ControlChars.CrLf & "Action: " & (NodeExist), New Exception(NodeExist))
      ElseIf direction = "update" And entExists.Rows.Count = 1 And NodeExist = "skip_object" Then
        stopTransaction = True
        myXML.WriteToErrorLogg("Record NOT updated due to insert rule set to 'skip object'")
      ElseIf direction = "update" And entExists.Rows.Count > 1 And (NodeMultiExist = "skip_object" Or NodeMultiExist = "stop_execution") Then
        stopTransaction = True
        Throw New Exception("R002: This object exists as multiple records and shall not be updated according to the rules!" & ControlChars.CrLf & "Action: " & (NodeMultiExist), New Exception(NodeMultiExist))
      End If

    End If
    Return entExists

  End Function

  ''' <summary>
  ''' Fetches the current CRM record with every column as a DynamicEntity so UpdateDynamicEntity can
  ''' merge new values into it.
  ''' </summary>
  Private Function RetriveDynamicEntity(ByRef ent As clsEntity, ByVal myId As Guid) As CRM_crm99.DynamicEntity
    Dim myInstance As New CRM_crm99.TargetRetrieveDynamic
    Dim myService As New CRM_crm99.CrmService
    myService.Url = myWebService
    ' Calls run under the process's default Windows credentials; PreAuthenticate sends them with
    ' the first request instead of waiting for a challenge.
    myService.Credentials = System.Net.CredentialCache.DefaultCredentials
    myService.PreAuthenticate = True
    Dim Dyntarget As New CRM_crm99.DynamicEntity
    myInstance.EntityName = ent.Name
    myInstance.EntityId = myId
    Dim myRequest As New CRM_crm99.RetrieveRequest
    myRequest.Target = myInstance
    myRequest.ColumnSet = New CRM_crm99.AllColumns()
    myRequest.ReturnDynamicEntities = True
    Dim MyResponse As CRM_crm99.RetrieveResponse = Nothing
    Try
      MyResponse = myService.Execute(myRequest)
    Catch ex As SoapException
      ' SOAP faults are logged with their detail text and rethrown as a plain Exception, so a
      ' caller's SoapException handler does not catch them.
      Dim MyException As New Exception("could not write post to CRM system!" & Environment.NewLine & ex.Message & ex.Detail.InnerText)
      myXML.WriteToErrorLogg(MyException.Message, Nothing)
      Throw MyException
    Catch ex2 As Exception
      Dim myErrormessage As String = ex2.Message
      Throw ex2
    End Try

    ' ReturnDynamicEntities asks the service for a DynamicEntity, which this cast requires.
    Dyntarget = DirectCast(MyResponse.BusinessEntity, DynamicEntity)
    Return Dyntarget
  End Function

  ''' <summary>
  ''' Update pass: for every row of the "&lt;class&gt;.&lt;entity&gt;_update" table it checks
  ''' existence, resolves the CRM id and optionally filters by date and last-run state. It then
  ''' merges the row's properties into the retrieved record, sends an UpdateRequest, records the
  ''' transfer and reassigns ownership when an owner was supplied. Errors are logged per row and the
  ''' loop moves on.
  ''' </summary>
  Private Function UpdateDynamicEntity(ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByVal dsValues As DataSet, ByVal isSyncronized As Boolean, ByRef dssource As DataSet) As Boolean
    Dim insert As String = Nothing

    Dim myService As New CRM_crm99.CrmService
    myService.Url = myWebService
    myService.Credentials = System.Net.CredentialCache.DefaultCredentials
    myService.PreAuthenticate = True

    Dim Dyntarget As New CRM_crm99.DynamicEntity
    ' Example: class "Sales" and entity "account" read table "Sales.account_update"; Select() with
    ' no filter returns all rows as an array.
    For Each dr As DataRow In dsValues.Tables(cls.Name & "." & ent.Name & "_update").Select
      Try
        Dim myid As Guid = Guid.Empty
        Dim stopTransaction As Boolean = False
        ' CheckExistence is inside the Try, so a rule that throws here is logged for this row and
        ' the loop continues.
        Dim targetEntity As DataTable = CheckExistence(ent, dr, dssource, stopTransaction, "update")
        If stopTransaction = False Then
          If IsNothing(targetEntity) = False Then
            Dim targetCounter As Integer = 0
            Dim targetEntityRow As DataRow = Nothing
            For Each targetRow As DataRow In targetEntity.Select
              ' The last column is the counter added by GetCRMDataWithSQLString, so only the first
              ' returned row holds 0. With rows numbered 0, 1 and 2, targetCounter ends at 1 and
              ' targetEntityRow is the first row.
              If targetRow(targetEntity.Columns.Count - 1) = 0 Then
                targetCounter += 1
                targetEntityRow = targetRow
              End If
            Next
            If targetCounter = 1 Then
              ' Column 1 of the existence query's result is taken as the CRM record id, and column
              ' 0 is later compared with "modifiedon". The configured query must therefore return
              ' those two columns first.
              myid = targetEntityRow(1)
              ' The date filter applies only to synchronised runs of entities that name a
              ' match-date field.
              If Not IsNothing(ent.MatchDateField) Then
                If isSyncronized Then
                  ' The sync date is read again from the settings node here, not from myLastSync.
                  Dim LastSyncDate As XmlNode = myXML.GetElementNode("lastsyncdate_main")
                  Dim LastSyncDateString As String = ""
                  Dim LastSyncDateTime As DateTime
                  If Not IsNothing(LastSyncDate) Then
                    LastSyncDateString = LastSyncDate.InnerText
                    ' An unreadable stored date becomes the current time, so only rows dated later
                    ' than now pass the filter below.
                    If Not DateTime.TryParse(LastSyncDateString, LastSyncDateTime) Then
                      LastSyncDateTime = Now
                      myXML.WriteToErrorLogg("Couldn't translate LastSync date:" & LastSyncDateString & " to datetime, record not transfered!")
                    End If
                  Else
                    LastSyncDateTime = Now
                  End If
                  Dim entityDateString = CType(dr(ent.MatchDateField), String)
                  Dim entityDateTime As DateTime
                  If Not DateTime.TryParse(entityDateString, entityDateTime) Then
                    ' An unreadable row date becomes tomorrow, which is later than a last-sync
                    ' time of now or earlier, so the row passes the date test below.
                    entityDateTime = Now.AddDays(1)
                    myXML.WriteToErrorLogg("Couldn't translate " & entityDateString & " to datetime from the entity, record not transfered!")
                  End If
                  ' Example: a row stamped an hour before the last sync gives entityDateTime <=
                  ' LastSyncDateTime, so the id is cleared and the row is skipped.
                  If entityDateTime <= LastSyncDateTime Then
                    myid = Guid.Empty
                  Else
                    'Check if the record is the same as the record from the last run. In that case, the record wasn't changed from the last run. The record will not be transfered again.
                    If Not IsNothing(myLastTransferedDS) AndAlso Not IsNothing(myLastTransferedDS.Tables(cls.Name & "." & ent.Name)) Then
                      ' Rows.Find needs a primary key on the previous run's table whose single
                      ' value can match the CRM id. Column 0 of the CRM row is treated as the
                      ' record's modified-on value.
                      Dim LastTransferedRow As DataRow = myLastTransferedDS.Tables(cls.Name & "." & ent.Name).Rows.Find(myid)
                      If Not IsNothing(LastTransferedRow) Then
                        If LastTransferedRow("modifiedon") = targetEntityRow(0) Then
                          myid = Guid.Empty
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If
        End If
        ' Guid is a value type, so the IsNothing test excludes nothing. An empty id means a rule,
        ' the date filter or the last-run check chose to skip the row.
        If IsNothing(myid) = False AndAlso Not Guid.Empty = myid Then

          ' The whole current record is fetched so that properties absent from the source row are
          ' sent back with their existing values.
          Dyntarget = RetriveDynamicEntity(ent, myid)
          insert = "update"
          Dim targetCounter As Integer = 0
          Dim targetEntFound As Boolean = True
          Dim NewOwner As Boolean = False
          Dim OwnerId As String = ""
          ' Each new property replaces any existing property whose name matches after trimming and
          ' lower-casing; unmatched ones are appended. Example: a record with 5 properties and a
          ' new "telephone1" grows to 6, with it at index 5.
          For Each updateProp As CRM_crm99.Property In CreateProperties(ent, dr, insert, NewOwner, OwnerId)
            targetEntFound = True
            For targetCounter = 0 To Dyntarget.Properties.Length - 1
              If Dyntarget.Properties(targetCounter).Name.Trim.ToLower = updateProp.Name.Trim.ToLower Then
                Dyntarget.Properties(targetCounter) = updateProp
                targetEntFound = False
              End If
            Next
            If targetEntFound = True Then
              ' ReDim to the old length adds exactly one slot, because VB array bounds are
              ' inclusive.
              ReDim Preserve Dyntarget.Properties(Dyntarget.Properties.Length)
              Dyntarget.Properties(Dyntarget.Properties.Length - 1) = updateProp
            End If
          Next
          Dyntarget.Name = ent.Name
          Dim DyntargetUpdate As New CRM_crm99.TargetUpdateDynamic
          DyntargetUpdate.Entity = Dyntarget

          Dim myRequest As New CRM_crm99.UpdateRequest
          myRequest.Target = DyntargetUpdate

          ' The UpdateRequest carries the full merged property set, not just the changed columns.
          Dim MyResponse As CRM_crm99.UpdateResponse = myService.Execute(myRequest)
          ' The transfer is recorded after the update succeeds and before ownership changes, so a
          ' later assignment failure is logged while the record has already been reported.
          TransferOK(isSyncronized, cls, ent, dr, dssource)
          ' An owner column with a non-empty id is applied by a separate AssignRequest to that
          ' system user. Entity names without a case below leave assigneeObject Nothing, and the
          ' assignment is skipped.
          If NewOwner Then
            Dim prin As New CRM_crm99.SecurityPrincipal
            prin.PrincipalId = New Guid(OwnerId)
            ' Declared without a type, so EntityId is set through late binding on whichever target
            ' class is chosen.
            Dim assigneeObject
            Select Case ent.Name.ToLower
              Case Is = "account" : assigneeObject = New CRM_crm99.TargetOwnedAccount
              Case Is = "annotation" : assigneeObject = New CRM_crm99.TargetOwnedAnnotation
              Case Is = "appointment" : assigneeObject = New CRM_crm99.TargetOwnedAppointment
              Case Is = "campaign" : assigneeObject = New CRM_crm99.TargetOwnedCampaign
              Case Is = "campaignactivity" : assigneeObject = New CRM_crm99.TargetOwnedCampaignActivity
              Case Is = "campaignresponse" : assigneeObject = New CRM_crm99.TargetOwnedCampaignResponse
              Case Is = "contact" : assigneeObject = New CRM_crm99.TargetOwnedContact
              Case Is = "contract" : assigneeObject = New CRM_crm99.TargetOwnedContract
              Case Is = "invoice" : assigneeObject = New CRM_crm99.TargetOwnedInvoice
              Case Is = "lead" : assigneeObject = New CRM_crm99.TargetOwnedLead
              Case Is = "opportunity" : assigneeObject = New CRM_crm99.TargetOwnedOpportunity
              Case Is = "phonecall" : assigneeObject = New CRM_crm99.TargetOwnedPhoneCall
              Case Is = "quote" : assigneeObject = New CRM_crm99.TargetOwnedQuote
              Case Is = "salesorder" : assigneeObject = New CRM_crm99.TargetOwnedSalesOrder
              Case Is = "task" : assigneeObject = New CRM_crm99.TargetOwnedTask
            End Select
            If Not IsNothing(assigneeObject) Then
              assigneeObject.EntityId = myid
              Dim changeOwnerRequest As New CRM_crm99.AssignRequest
              changeOwnerRequest.Assignee = prin
              changeOwnerRequest.Target = assigneeObject
              Dim changeOwnerResponse As CRM_crm99.AssignResponse = myService.Execute(changeOwnerRequest)
            End If
          End If
        End If
      Catch ex As SoapException
        Dim MyException As New Exception("Could not update MSCRM!" & Environment.NewLine & ex.Message)
        myXML.WriteToErrorLogg(MyException.Message, dr)
      Catch ex As Exception
        ' An inner exception carrying "exit_by_system" ends the whole pass instead of just this
        ' row.
        If Not IsNothing(ex.InnerException) AndAlso ex.InnerException.Message.ToString = "exit_by_system" Then
          Exit For
        End If
        Dim MyException As New Exception("Could not update MSCRM!" & Environment.NewLine & ex.Message)
        myXML.WriteToErrorLogg(MyException.Message, dr)
      End Try
    Next
  End Function

  ''' <summary>
  ''' Runs the update pass before the insert pass for the same entity. DataSet.Clear removes rows
  ''' but keeps tables, so TransferOK reuses the existing tables. The method returns True whenever
  ''' it returns; per-row failures are only logged.
  ''' </summary>
  Public Function SendDynamicEntityToCRM(ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByRef dsValues As DataSet, ByVal isSyncronized As Boolean, ByRef dssource As DataSet) As Boolean
    If Not IsNothing(myNewTransferedDs) Then
      myNewTransferedDs.Clear()
    End If
    UpdateDynamicEntity(cls, ent, dsValues, isSyncronized, dssource)
    InsertDynamicEntity(cls, ent, dsValues, isSyncronized, dssource)
    Return True
  End Function

  ''' <summary>
  ''' Insert pass: for every row of the entity's "_Insert" table it checks existence and creates a
  ''' new CRM record when the check allows it. It then records the transfer with isInserted set to
  ''' True.
  ''' </summary>
  Private Sub InsertDynamicEntity(ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByVal dsValues As DataSet, ByVal isSynchronized As Boolean, ByRef dssource As DataSet)
    Dim insert As String = Nothing
    Dim myService As New CRM_crm99.CrmService
    myService.Url = myWebService
    myService.Credentials = System.Net.CredentialCache.DefaultCredentials
    myService.PreAuthenticate = True

    With dsValues.Tables
      For Each dr As DataRow In .Item(cls.Name & "." & ent.Name & "_Insert" & insert).Select
        Dim toContinue As Boolean = False
        Dim stopTransaction As Boolean = False
        ' Called with the default "insert" direction. This call sits outside any Try, so an
        ' exception from it leaves the method and ends the pass.
        Dim entityTable As DataTable = CheckExistence(ent, dr, dssource, stopTransaction)

        If stopTransaction = False Then
          ' Nothing covers both "no rows found" and "rows found, but the yes-rule says insert".
          If IsNothing(entityTable) = True Then
            toContinue = True
          ElseIf entityTable.Rows.Count = 0 Then
            toContinue = True
          ElseIf entityTable.Rows(0).Item(2) = 2 Then
            toContinue = True
            For Each targetRow As DataRow In entityTable.Select
              If Not targetRow(2) = 2 Then
                toContinue = False
              End If
            Next
          End If
          If toContinue = True Then
            insert = "insert"
            Try
              Dim myEntity As New CRM_crm99.DynamicEntity()
              myEntity.Name = ent.Name

              Dim NewOwner As Boolean = False
              Dim OwnerId As String = ""
              ' On insert the owner is sent only as a property; no AssignRequest follows.
              myEntity.Properties = CreateProperties(ent, dr, insert, NewOwner, OwnerId)

              Dim dynTarget As New CRM_crm99.TargetCreateDynamic()
              dynTarget.Entity = myEntity

              Dim dynRequest As New CRM_crm99.CreateRequest
              dynRequest.Target = dynTarget

              Dim dynResponse As CRM_crm99.CreateResponse = myService.Execute(dynRequest)
              Dim entitySql As String = "select modifiedon as modif from " & ent.Name & " where " & ent.Name & "id='" & dynResponse.id.ToString & "'"
              ' The create counts as an insert for both the TransferedOK event and the sync
              ' record.
              TransferOK(isSynchronized, cls, ent, dr, dssource, True)

            Catch ex As SoapException
              Dim MyException As New Exception("could not write record to CRM system!" & Environment.NewLine & ex.Message & ex.Detail.InnerText)
              myXML.WriteToErrorLogg(MyException.Message, dr)

            Catch ex As Exception
              ' Same "exit_by_system" marker as in the update pass: it stops the loop over the
              ' remaining rows.
              If Not IsNothing(ex.InnerException) AndAlso ex.InnerException.Message.ToString = "exit_by_system" Then
                Exit For
              End If
              Dim MyException As New Exception("could not write record to CRM system!" & Environment.NewLine & ex.Message)
              myXML.WriteToErrorLogg(MyException.Message, dr)

            End Try

          End If
        End If
      Next
    End With
  End Sub

  ''' <summary>
  ''' Raises TransferedOK and, for synchronised runs, reloads the written record through the
  ''' existence query. It stores the record's first column and its qbx_pk columns in
  ''' myNewTransferedDs under "&lt;class&gt;.&lt;SyncObject&gt;". Exceptions here propagate to the
  ''' caller's per-row handler.
  ''' </summary>
  Private Sub TransferOK(ByVal issyncronized As Boolean, ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByRef dr As DataRow, Optional ByRef dsSource As DataSet = Nothing, Optional ByVal isInserted As Boolean = False)
    RaiseEvent TransferedOK(ent.Name, isInserted)
    If issyncronized Then
      Dim pkCount As Integer = 0
      Dim cmPK As DataColumn() = Nothing
      Dim arpkCol As String() = Nothing
      Dim sqlCheck As String = ent.CheckExistansSQL
      sqlCheck = ent.ReplaceSourceVariables(sqlCheck, dr, dsSource)
      ' This reload runs the query without the deletionstatecode filter that CheckExistence may
      ' add.
      Dim entExists As DataTable = GetCRMDataWithSQLString(sqlCheck)
      For Each pkCol As System.Data.DataColumn In entExists.Columns
        If pkCol.ColumnName.ToLower.StartsWith("qbx_pk") Then
          ReDim Preserve arpkCol(pkCount)
          arpkCol(pkCount) = pkCol.ColumnName
        End If
      Next
      Try
        Dim tableExist As Boolean = False
        ' tableExist is True when the target table is missing and must be created.
        If IsNothing(myNewTransferedDs) Then
          tableExist = True
        ElseIf IsNothing(myNewTransferedDs.Tables(cls.Name & "." & ent.SyncObject)) Then
          tableExist = True
        End If
        If tableExist Then
          Dim dtNewTransfer As New DataTable(cls.Name & "." & ent.SyncObject)
          Dim cm As DataColumn
          cm = New DataColumn(entExists.Columns(0).ColumnName, entExists.Columns(0).DataType)
          dtNewTransfer.Columns.Add(cm)
          Dim pkcolCount As Integer = 0
          ' Each column whose lower-cased name starts with "qbx_pk" becomes both a column and part
          ' of the primary key. Example: result columns modifiedon, accountid and qbx_pk_a give a
          ' table holding modifiedon and qbx_pk_a, keyed on qbx_pk_a.
          For Each pkColumn As DataColumn In entExists.Columns
            If pkColumn.ColumnName.ToLower.StartsWith("qbx_pk") Then
              cm = New DataColumn(pkColumn.ColumnName, pkColumn.DataType)
              dtNewTransfer.Columns.Add(cm)
              If Not IsNothing(cmPK) Then
                pkcolCount = cmPK.Length
              End If
              ReDim Preserve cmPK(pkcolCount)
              cmPK(pkcolCount) = cm
            End If
          Next
          ' With no qbx_pk columns, cmPK stays Nothing and the table has no key.
          dtNewTransfer.PrimaryKey = cmPK
          If IsNothing(myNewTransferedDs) Then
            myNewTransferedDs = New DataSet("LastTransferedData")
          End If
          myNewTransferedDs.Tables.Add(dtNewTransfer)
        End If ' end of existens
        ' Only the first row of the reload is stored. An empty result throws
        ' IndexOutOfRangeException and a key already present throws ConstraintException; both end
        ' up in the caller's log.
        Dim newRow As DataRow = myNewTransferedDs.Tables(cls.Name & "." & ent.SyncObject).NewRow
        newRow(0) = entExists.Rows(0).Item(0)
        For Each cl As DataColumn In myNewTransferedDs.Tables(cls.Name & "." & ent.SyncObject).PrimaryKey
          newRow(cl.ColumnName) = entExists.Rows(0).Item(cl.ColumnName)
        Next
        myNewTransferedDs.Tables(cls.Name & "." & ent.SyncObject).Rows.Add(newRow)
      Catch ex As Exception
        Throw ex
      End Try

    End If
  End Sub

  ''' <summary>
  ''' Turns one source row into CRM properties. Each non-null column whose name appears in the
  ''' entity's attribute list for this operation is converted by the data type found at the same
  ''' index. Returns Nothing when no column produces a property; ownerPresent and ownerId report an
  ''' owner value.
  ''' </summary>
  Private Function CreateProperties(ByVal ent As clsEntity, ByVal dr As DataRow, ByVal type As String, ByRef ownerPresent As Boolean, ByRef ownerId As String) As CRM_crm99.Property()
    Dim props() As CRM_crm99.Property = Nothing
    Dim attdatatype() As String
    Dim ObjectTypeCode As String
    ' attNames receives GetAttributesDataType and attdatatype receives GetAttributeNames, so the
    ' first holds types and the second holds names; both are read in parallel through i.
    Dim attNames() As String = ent.GetAttributesDataType(type)
    attdatatype = ent.GetAttributeNames(type)
    For Each Col As DataColumn In dr.Table.Columns
      ' DBNull values produce no property, so on update the retrieved value is kept.
      If IsDBNull(dr(Col.ColumnName)) = False Then
        Dim i As Integer = 0
        For Each AttName As String In attdatatype
          ' The match is case-sensitive; i advances for every attribute name, so it stays aligned
          ' with the type array.
          If AttName = Col.ColumnName Then
            Dim PropertCounter As Integer = 0
            ' props grows by one slot per property added; cases that skip an empty Guid add no
            ' slot.
            If IsNothing(props) = False Then
              PropertCounter = props.Length
            End If
            Select Case attNames(i).ToLower
              Case Is = "boolean"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateCrmBooleanProperty(Col.ColumnName, dr(Col.ColumnName))
              Case Is = "datetime"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateCrmDateTimeProperty(Col.ColumnName, dr(Col.ColumnName))
              Case Is = "decimal"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateCrmDecimalProperty(Col.ColumnName, dr(Col.ColumnName))
              Case Is = "float"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateCrmFloatProperty(Col.ColumnName, dr(Col.ColumnName))
              Case Is = "money"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateCrmMoneyProperty(Col.ColumnName, dr(Col.ColumnName))
              Case Is = "number", "integer", "int"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateCrmNumberProperty(Col.ColumnName, dr(Col.ColumnName))
              ' Customer references default to account and switch to the lookup's configured
              ' entity name when one is set; an empty Guid is skipped. New Guid throws
              ' FormatException for text that is not a Guid, and the caller logs that for the row.
              Case Is = "customer"
                ObjectTypeCode = CRM_crm99.EntityName.account.ToString
                If Not dr(Col.ColumnName).ToString = System.Guid.Empty.ToString Then
                  ReDim Preserve props(PropertCounter)
                  Dim objid As New Guid(dr(Col.ColumnName).ToString)
                  Dim CustomerObject As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(AttName), clsEntity.clsTargetAttribute)
                  If Not String.IsNullOrEmpty(CustomerObject.LookupData.EntityName) Then ObjectTypeCode = CustomerObject.LookupData.EntityName
                  props(PropertCounter) = CreateCustomerProperty(Col.ColumnName, objid, ObjectTypeCode)
                End If
              Case Is = "namereference"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateEntityNameReferenceProperty(Col.ColumnName, dr(Col.ColumnName))
              Case Is = "key", "primarykey"
                If Not dr(Col.ColumnName).ToString = System.Guid.Empty.ToString Then
                  ReDim Preserve props(PropertCounter)
                  Dim objid As New Guid(dr(Col.ColumnName).ToString)
                  props(PropertCounter) = CreateKeyProperty(Col.ColumnName, objid)
                End If
              Case Is = "lookup"
                Dim ReturnObject As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(AttName), clsEntity.clsTargetAttribute)
                If Not dr(Col.ColumnName).ToString = System.Guid.Empty.ToString Then
                  ReDim Preserve props(PropertCounter)
                  Dim objid As New Guid(dr(Col.ColumnName).ToString)
                  ' For a column named objectid, the row's objecttypecode column chooses the
                  ' property. account gives a customer reference, systemuser gives an owner, and
                  ' anything else gives a lookup typed by that value. The row must therefore
                  ' contain objecttypecode.
                  If Col.ColumnName.ToLower = "objectid" Then
                    If Col.ColumnName.ToLower = "objectid" And dr("objecttypecode").ToString.ToLower = "account" Then

                      props(PropertCounter) = CreateCustomerProperty(Col.ColumnName, objid, CRM_crm99.EntityName.account.ToString)
                    ElseIf Col.ColumnName.ToLower = "objectid" And dr("objecttypecode").ToString.ToLower = "systemuser" Then
                      props(PropertCounter) = CreateOwnerProperty(Col.ColumnName, objid, CRM_crm99.EntityName.systemuser.ToString)
                    ElseIf Col.ColumnName.ToLower = "objectid" Then
                      props(PropertCounter) = CreateLookupProperty(Col.ColumnName, objid, dr("objecttypecode").ToString)
                    End If
                  Else
                    props(PropertCounter) = Me.CreateLookupProperty(Col.ColumnName, objid, ReturnObject.LookupData.EntityName)
                  End If
                End If
              Case Is = "partylist"
                Dim returnObject As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(AttName), clsEntity.clsTargetAttribute)
                If Not dr(Col.ColumnName).ToString = System.Guid.Empty.ToString Then
                  ReDim Preserve props(PropertCounter)
                  Dim objid As New Guid(dr(Col.ColumnName).ToString)
                  ' Wraps the id in an activityparty entity whose partyid lookup points at the
                  ' configured entity; the lookup's ReturnAttribute is passed as lookupName.
                  props(PropertCounter) = Me.CreateDynamicEntityArrayProperty(Col.ColumnName, returnObject.LookupData.ReturnAttribute, objid, returnObject.LookupData.EntityName)

                End If
              Case Is = "owner"
                Dim returnObject As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(AttName), clsEntity.clsTargetAttribute)
                If Not dr(Col.ColumnName).ToString = System.Guid.Empty.ToString Then
                  ReDim Preserve props(PropertCounter)
                  Dim objid As New Guid(dr(Col.ColumnName).ToString)
                  props(PropertCounter) = CreateOwnerProperty(Col.ColumnName, objid, CRM_crm99.EntityName.systemuser.ToString)
                  ' These out values let UpdateDynamicEntity issue an AssignRequest after the
                  ' update.
                  ownerPresent = True
                  ownerId = objid.ToString
                End If
              Case Is = "picklist"
                ReDim Preserve props(PropertCounter)
                ' An objecttypecode attribute becomes an entity-name reference; every other
                ' picklist value is translated from its label text through getPickList.
                If AttName.ToLower = "objecttypecode" Then
                  Dim returnObject As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(AttName), clsEntity.clsTargetAttribute)
                  Dim objxyz As String = dr(Col.ColumnName).ToString
                  props(PropertCounter) = CreateObjectTypeProperty(Col.ColumnName, objxyz)
                Else
                  Dim returnObject As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(AttName), clsEntity.clsTargetAttribute)
                  ' getPickList receives the attribute's Name from the entity definition together
                  ' with the row's label text.
                  Dim objid As Integer = getPickList(ent.Name, returnObject.Name, dr(Col.ColumnName))
                  props(PropertCounter) = CreatePickListProperty(Col.ColumnName, objid)
                End If
              Case Is = "string"
                ReDim Preserve props(PropertCounter)
                props(PropertCounter) = CreateStringProperty(Col.ColumnName, dr(Col.ColumnName))
              Case Is = "uniqueidentifier"
                If Not dr(Col.ColumnName).ToString = System.Guid.Empty.ToString Then
                  ReDim Preserve props(PropertCounter)
                  Dim objid As New Guid(dr(Col.ColumnName).ToString)
                  props(PropertCounter) = CreateUniqueIdentifierProperty(Col.ColumnName, objid)
                End If

            End Select
          End If
          i += 1
        Next
      End If
    Next
    Return props
  End Function
  ''' <summary>
  ''' Asks the metadata service for the attribute and returns the value of the first option whose
  ''' description equals value after trimming and lower-casing; e.g. " Phone " matches "phone". No
  ''' match returns 0. The cast fails if the attribute is not a picklist, and each call makes one
  ''' service request.
  ''' </summary>
  Public Function getPickList(ByVal entity As String, ByVal schema As String, ByVal value As String) As Integer
    Dim retValue As Integer = 0
    Dim myMetaService As New MsCrmMetadataService.MetadataService
    myMetaService.Url = myMetaWS
    myMetaService.Credentials = System.Net.CredentialCache.DefaultCredentials
    myMetaService.PreAuthenticate = True
    Dim attrCollection As MsCrmMetadataService.AttributeMetadata = myMetaService.RetrieveAttributeMetadata(entity, schema)
    Dim mainVariable As MsCrmMetadataService.PicklistAttributeMetadata = CType(attrCollection, MsCrmMetadataService.PicklistAttributeMetadata)
    For Each xCase As Global.IntegrationSuite.MsCrmMetadataService.Option In mainVariable.Options
      If xCase.Description.Trim.ToLower = value.Trim.ToLower Then
        retValue = xCase.OptionValue
        Exit For
      End If
    Next
    Return retValue
  End Function
  Private Function CreateStringProperty(ByVal name As String, ByVal value As String) As CRM_crm99.StringProperty
    Dim StringProperty1 As New CRM_crm99.StringProperty
    StringProperty1.Name = name
    StringProperty1.Value = Convert.ToString(value)
    Return StringProperty1
  End Function

  Private Function CreateUniqueIdentifierProperty(ByVal name As String, ByVal value As Guid) As CRM_crm99.UniqueIdentifierProperty
    Dim UniqueIdentifier1 As New CRM_crm99.UniqueIdentifier
    UniqueIdentifier1.Value = value
    Dim UniqueIdentifierProperty As New CRM_crm99.UniqueIdentifierProperty
    UniqueIdentifierProperty.Name = name
    UniqueIdentifierProperty.Value = UniqueIdentifier1
    Return UniqueIdentifierProperty


  End Function

  Private Function CreatePickListProperty(ByVal name As String, ByVal value As Integer) As CRM_crm99.PicklistProperty
    Dim pickvalue As New CRM_crm99.Picklist
    pickvalue.Value = value
    Dim pickList As New CRM_crm99.PicklistProperty
    pickList.Name = name
    pickList.Value = pickvalue
    Return pickList
  End Function
  ''' <summary>
  ''' Both the attribute name and the entity name are lower-cased.
  ''' </summary>
  Private Function CreateObjectTypeProperty(ByVal name As String, ByVal value As String) As CRM_crm99.EntityNameReferenceProperty
    Dim _entityNameReference As New CRM_crm99.EntityNameReference
    _entityNameReference.Value = value.ToLower
    Dim _entityNameReferenceProperty As New CRM_crm99.EntityNameReferenceProperty
    _entityNameReferenceProperty.Name = name.ToLower
    _entityNameReferenceProperty.Value = _entityNameReference
    Return _entityNameReferenceProperty
  End Function

  ''' <summary>
  ''' type is set only when given; name is copied into the owner value as well as into the property.
  ''' </summary>
  Private Function CreateOwnerProperty(ByVal name As String, ByVal value As Guid, Optional ByVal type As String = Nothing) As CRM_crm99.OwnerProperty
    Dim card As New CRM_crm99.Owner
    If Not IsNothing(type) Then
      card.type = type
    End If
    card.name = name
    card.Value = value
    Dim CardProperty As New CRM_crm99.OwnerProperty
    CardProperty.Name = name
    CardProperty.Value = card
    Return CardProperty
  End Function
  ''' <summary>
  ''' The exact text "Campaign" maps to the SDK's campaign entity name; any other type is
  ''' lower-cased, and a Nothing type is left unset.
  ''' </summary>
  Private Function CreateLookupProperty(ByVal name As String, ByVal value As Guid, Optional ByVal type As String = Nothing) As CRM_crm99.LookupProperty
    Dim LookupVariable As New CRM_crm99.Lookup
    LookupVariable.name = name
    If Not IsNothing(type) Then
      If type = "Campaign" Then
        LookupVariable.type = CRM_crm99.EntityName.campaign.ToString
      Else
        LookupVariable.type = type.ToLower
      End If
    End If
    LookupVariable.Value = value

    Dim LookupVariableProperty As New CRM_crm99.LookupProperty
    LookupVariableProperty.Name = name
    LookupVariableProperty.Value = LookupVariable
    Return LookupVariableProperty
  End Function

  ''' <summary>
  ''' When type is Nothing the property is returned without name or value; otherwise slot 0 of each
  ''' array holds the party.
  ''' </summary>
  Private Function CreateDynamicEntityArrayProperty(ByVal name As String, ByVal lookupName As String, ByVal value As Guid, Optional ByVal type As String = Nothing, Optional ByVal partyEntity As String = Nothing) As CRM_crm99.DynamicEntityArrayProperty
    Dim ListProperty1 As New CRM_crm99.DynamicEntityArrayProperty
    Dim ListAttributeValue As New CRM_crm99.LookupProperty
    Dim ListEntity As New CRM_crm99.DynamicEntity
    If Not IsNothing(type) Then
      ListProperty1.Name = name
      ListAttributeValue.Name = "partyid"
      ListAttributeValue.Value = New CRM_crm99.Lookup
      ListAttributeValue.Value.type = type
      ListAttributeValue.Value.Value = value
      Dim listAttribute(1) As CRM_crm99.Property
      Dim listEntities(1) As CRM_crm99.DynamicEntity
      listAttribute(0) = ListAttributeValue
      ListEntity.Name = "activityparty"
      ListEntity.Properties = listAttribute
      listEntities(0) = ListEntity
      ListProperty1.Value = listEntities
    End If

    Return ListProperty1
  End Function
  Private Function CreateKeyProperty(ByVal name As String, ByVal value As Guid) As CRM_crm99.KeyProperty
    Dim key1 As New CRM_crm99.Key
    key1.Value = value
    Dim keyproperty As New CRM_crm99.KeyProperty
    keyproperty.Name = name
    keyproperty.Value = key1
    Return keyproperty
  End Function

  Private Function CreateEntityNameReferenceProperty(ByVal name As String, ByVal value As String) As CRM_crm99.EntityNameReferenceProperty
    'namereference
    Dim entityNameReference1 As New CRM_crm99.EntityNameReference
    entityNameReference1.Value = value
    Dim entityNameReferenceProperty As New CRM_crm99.EntityNameReferenceProperty
    entityNameReferenceProperty.Name = name
    entityNameReferenceProperty.Value = entityNameReference1
    Return entityNameReferenceProperty

  End Function
  Private Function CreateCustomerProperty(ByVal name As String, ByVal value As Guid, Optional ByVal type As String = Nothing) As CRM_crm99.CustomerProperty
    Dim customer1 As New CRM_crm99.Customer

    customer1.name = name
    If Not IsNothing(type) Then
      customer1.type = type
    End If
    customer1.Value = value
    Dim customerProperty As New CRM_crm99.CustomerProperty
    customerProperty.Name = name
    customerProperty.Value = customer1
    Return customerProperty
  End Function

  ''' <summary>
  ''' The row value is converted to Int32 as it is passed; non-numeric text throws, and the caller
  ''' logs it for the row.
  ''' </summary>
  Private Function CreateCrmNumberProperty(ByVal name As String, ByVal value As Int32) As CRM_crm99.CrmNumberProperty
    Dim CrmNumber1 As New CRM_crm99.CrmNumber
    CrmNumber1.Value = value
    Dim CrmNumberProperty As New CRM_crm99.CrmNumberProperty
    CrmNumberProperty.Name = name
    CrmNumberProperty.Value = CrmNumber1
    Return CrmNumberProperty
  End Function

  ''' <summary>
  ''' The row value is converted to Decimal on the way in, so non-numeric text fails here.
  ''' </summary>
  Private Function CreateCrmMoneyProperty(ByVal name As String, ByVal value As Decimal) As CRM_crm99.CrmMoneyProperty
    Dim CrmMoney1 As New CRM_crm99.CrmMoney
    CrmMoney1.Value = value
    Dim CrmMoneyProperty As New CRM_crm99.CrmMoneyProperty
    CrmMoneyProperty.Name = name
    CrmMoneyProperty.Value = CrmMoney1
    Return CrmMoneyProperty
  End Function

  Private Function CreateCrmFloatProperty(ByVal name As String, ByVal value As Single) As CRM_crm99.CrmFloatProperty
    Dim CrmFloat1 As New CRM_crm99.CrmFloat
    CrmFloat1.Value = value
    Dim CrmFloatProperty As New CRM_crm99.CrmFloatProperty
    CrmFloatProperty.Name = name
    CrmFloatProperty.Value = CrmFloat1
    Return CrmFloatProperty
  End Function
  Private Function CreateCrmDecimalProperty(ByVal name As String, ByVal value As Decimal) As CRM_crm99.CrmDecimalProperty
    Dim CrmDecimal1 As New CRM_crm99.CrmDecimal
    CrmDecimal1.Value = Convert.ToDecimal(value)
    Dim CrmDecimalProperty As New CRM_crm99.CrmDecimalProperty
    CrmDecimalProperty.Name = name
    CrmDecimalProperty.Value = CrmDecimal1
    Return CrmDecimalProperty
  End Function

  ''' <summary>
  ''' Formats the value as year/month/day, then "T", then hour:minute:second, padding every part but
  ''' the year to two digits; month 3 becomes "03" and hour 9 becomes "09". Hour uses the 24-hour
  ''' clock.
  ''' </summary>
  Private Function CreateCrmDateTimeProperty(ByVal name As String, ByVal value As DateTime) As CRM_crm99.CrmDateTimeProperty
    Dim CrmDateTime1 As New CRM_crm99.CrmDateTime
    Dim myDay As String
    Dim myMonth As String
    Dim myHour As String
    Dim myMinutes As String
    Dim mySecond As String
    Dim myYear As String
    myYear = value.Year.ToString
    myMonth = value.Month.ToString
    If myMonth.Length = 1 Then
      myMonth = "0" & myMonth
    End If
    myDay = value.Day.ToString
    If myDay.Length = 1 Then
      myDay = "0" & myDay
    End If

    myHour = value.Hour.ToString
    If myHour.Length = 1 Then
      myHour = "0" & myHour
    End If
    myMinutes = value.Minute.ToString
    If myMinutes.Length = 1 Then
      myMinutes = "0" & myMinutes
    End If
    mySecond = value.Second.ToString
    If mySecond.Length = 1 Then
      mySecond = "0" & mySecond
    End If
    CrmDateTime1.Value = myYear & "/" & myMonth & "/" & myDay & "T" & myHour & ":" & myMinutes & ":" & mySecond
    Dim CrmDateTimeProperty As New CRM_crm99.CrmDateTimeProperty
    CrmDateTimeProperty.Name = name
    CrmDateTimeProperty.Value = CrmDateTime1
    Return CrmDateTimeProperty
  End Function

  Private Function CreateCrmBooleanProperty(ByVal name As String, ByVal value As Boolean) As CRM_crm99.CrmBooleanProperty
    Dim CrmBoolean1 As New CRM_crm99.CrmBoolean
    CrmBoolean1.Value = Convert.ToBoolean(value)
    Dim CrmBooleanProperty As New CRM_crm99.CrmBooleanProperty
    CrmBooleanProperty.Name = name
    CrmBooleanProperty.Value = CrmBoolean1
    Return CrmBooleanProperty
  End Function

  ''' <summary>
  ''' Self-contained round trip against the service. It creates an account through a typed request
  ''' and a contact dynamically, then retrieves the contact as a DynamicEntity. It adds money,
  ''' picklist and parent-customer properties, updates the contact and deletes both records.
  ''' </summary>
  Class DynamicEntityHowTo
    Public Shared Function Run() As Boolean
      Dim myResult As Boolean = False
      Try
        Dim myService As New CrmService()
        ' No Url is set, so the proxy's own default endpoint is used.
        myService.Credentials = System.Net.CredentialCache.DefaultCredentials
        Dim myDyntarget As New TargetCreateDynamic()
        Dim myAccount As New account()
        myAccount.name = "Fourth Coffee"
        Dim targetAccount As New TargetCreateAccount()
        targetAccount.Account = myAccount
        Dim RequestCreateAccount As New CreateRequest()
        RequestCreateAccount.Target = targetAccount
        Dim ResponseCreateAccount As CreateResponse = myService.Execute(RequestCreateAccount)
        Dim newAccountId As Guid = ResponseCreateAccount.id
        Dim entityFirstName As New StringProperty()
        entityFirstName.Name = "firstname"
        entityFirstName.Value = "Alex"
        Dim entityLastName As New StringProperty()
        entityLastName.Name = "lastname"
        entityLastName.Value = "Sample"
        Dim myDynEntity As New CRM_crm99.DynamicEntity
        myDynEntity.Name = CRM_crm99.EntityName.contact.ToString
        myDynEntity.Properties = New StringProperty() {entityFirstName, entityLastName}
        Dim DynamicTarget As New CRM_crm99.TargetCreateDynamic
        DynamicTarget.Entity = myDynEntity
        Dim DynRequest As New CreateRequest()
        DynRequest.Target = DynamicTarget
        Dim DynResponse As CRM_crm99.CreateResponse = myService.Execute(DynRequest)

        Dim retrivedDynamic As New CRM_crm99.TargetRetrieveDynamic()
        retrivedDynamic.EntityName = CRM_crm99.EntityName.contact.ToString
        retrivedDynamic.EntityId = DynResponse.id

        Dim myRetRequest As New CRM_crm99.RetrieveRequest
        myRetRequest.Target = retrivedDynamic
        myRetRequest.ColumnSet = New CRM_crm99.AllColumns()
        myRetRequest.ReturnDynamicEntities = True
        Dim myRetResponse As CRM_crm99.RetrieveResponse = myService.Execute(myRetRequest)
        Dim updateEntity As CRM_crm99.DynamicEntity = DirectCast(myRetResponse.BusinessEntity, DynamicEntity)
        Dim name As String
        ' Reads fullname from the retrieved properties; the loop stops at the first match.
        For count As Integer = 0 To updateEntity.Properties.Length - 1
          If updateEntity.Properties(count).Name.ToLower = "fullname" Then
            Dim myProperty As CRM_crm99.StringProperty
            myProperty = DirectCast(updateEntity.Properties(count), StringProperty)
            name = myProperty.Value
            Exit For
          End If
        Next
        Dim entityCreditLimit As New CrmMoneyProperty()
        entityCreditLimit.Name = "creditlimit"
        entityCreditLimit.Value = New CrmMoney()
        entityCreditLimit.Value.Value = 10000

        Dim entityPrefConMtd As New PicklistProperty()
        entityPrefConMtd.Name = "preferredcontactmethodcode"
        entityPrefConMtd.Value = New Picklist()
        entityPrefConMtd.Value.Value = 1

        Dim entityParentAcct As New Global.IntegrationSuite.CRM_crm99.CustomerProperty()
        entityParentAcct.Name = "parentcustomerid"
        entityParentAcct.Value = New Global.IntegrationSuite.CRM_crm99.Customer()
        entityParentAcct.Value.type = CRM_crm99.EntityName.account.ToString
        entityParentAcct.Value.Value = newAccountId

        ' The retrieved array is copied into an ArrayList so extra properties can be appended,
        ' then turned back into a typed Property array.
        Dim myProperties As ArrayList = New ArrayList(updateEntity.Properties)
        myProperties.Add(entityCreditLimit)
        myProperties.Add(entityPrefConMtd)
        myProperties.Add(entityParentAcct)
        updateEntity.Properties = DirectCast(myProperties.ToArray(GetType(CRM_crm99.Property)), IntegrationSuite.CRM_crm99.Property())

        Dim DyntargetUpdate As New CRM_crm99.TargetUpdateDynamic
        DyntargetUpdate.Entity = updateEntity

        Dim myRequest As New CRM_crm99.UpdateRequest
        myRequest.Target = DyntargetUpdate

        Dim MyResponse As CRM_crm99.UpdateResponse = myService.Execute(myRequest)

        ' A True result requires that the retrieve returned a DynamicEntity and that every call up
        ' to here succeeded.
        If TypeOf (myRetResponse.BusinessEntity) Is Global.IntegrationSuite.CRM_crm99.DynamicEntity Then
          myResult = True
        End If
        ' The deletes run only after every earlier call succeeds; a SOAP fault before them leaves
        ' the created records in place.
        myService.Delete(CRM_crm99.EntityName.contact.ToString, DynResponse.id)
        myService.Delete(CRM_crm99.EntityName.account.ToString, newAccountId)

      Catch ex As Global.System.Web.Services.Protocols.SoapException
        ' SOAP faults are written to the console and Run returns False; other exceptions propagate
        ' to the caller.
        Console.WriteLine(ex.Message + ex.Detail.InnerXml)
      End Try
      Return myResult
    End Function
  End Class
End Class
End Namespace
