Imports System.Xml
Imports System.Data.OleDb
Imports XMLParserFunctions.XMLFileHandler
Imports System.Web.Services.Protocols
Public Class clsXMLClassHandler

    ''' <summary>
    ''' Raised once for each TransferedOK event from either connector, after the demo counter is
    ''' incremented.
    ''' </summary>
    Event TransferOK(ByVal entityName As String, ByVal bolIsInserted As Boolean)
    ''' <summary>
    ''' Carries the LastTransfered dataset of the target connector, or a new empty DataSet when that
    ''' is Nothing, so handlers never receive Nothing.
    ''' </summary>
    Event TransferFinishedOK(ByVal dsLastTransfered As DataSet)
    Event TransferFiishedWithError(ByVal ex As Exception)
    ''' <summary>
    ''' Raw query results, one table per entity and mode named Class.Entity_insert or
    ''' Class.Entity_Update, each keyed on __ZalnozaID.
    ''' </summary>
    Private dsSourceData As New DataSet
    ''' <summary>
    ''' Target-shaped rows built from dsSourceData; AddLookupData fills the lookup columns here and
    ''' the connectors receive this set.
    ''' </summary>
    Private dsMappedData As New DataSet
    ''' <summary>
    ''' Result of the previous run passed to the constructor; in synchronised modes FillEntityData
    ''' compares against it to leave out rows that are not newer.
    ''' </summary>
    Private myLastTransferedDS As New DataSet
    ''' <summary>
    ''' Shared cursor over myClasses. CreateXMLClasses, InitiateData and StartTransferJob move it,
    ''' and FixTransferOrder, AddLookupData and the Get* helpers read it.
    ''' </summary>
    Private MyCurrentXmlClass As clsXMLClass = Nothing
    Private myClassType As clsXMLParser.ClassType = Nothing
    ''' <summary>
    ''' True only for the two _Syncronised class types; it turns on modified-date handling in
    ''' FillEntityData and is passed to both connectors.
    ''' </summary>
    Private bolIsSyncronised As Boolean = False

    ''' <summary>
    ''' Declared WithEvents so myCRM_TransferedOK receives the connector's TransferedOK events.
    ''' </summary>
    Private WithEvents myCRM As clsCRMConnector
    ''' <summary>
    ''' Stays Nothing when the project's external type is OtherExternalSystem.
    ''' </summary>
    Private WithEvents myExternalSystem As clsExternalSystemConnector

    Private myXML As clsXMLParser
    ''' <summary>
    ''' Grows by one element per class node in CreateXMLClasses through ReDim Preserve.
    ''' </summary>
    Private myClasses() As clsXMLClass = Nothing
    Private myIsDemoMode As Boolean = False
    Private myExitBySystem As Boolean = False
    ''' <summary>
    ''' Counts every TransferedOK event for the lifetime of this instance; nothing resets it.
    ''' </summary>
    Private myDemoCount As Integer = 0

    Public ReadOnly Property DEMOCOUNT() As Integer
        Get
            Return myDemoCount
        End Get
    End Property
    ''' <summary>
    ''' Setting this to True makes the next TransferedOK event throw an "exit_by_system" exception
    ''' from the handler.
    ''' </summary>
    Public Property EXITBYSYSTEM() As Boolean
        Get
            Return myExitBySystem
        End Get
        Set(ByVal value As Boolean)
            myExitBySystem = value
        End Set
    End Property
    ''' <summary>
    ''' When True, the fifth TransferedOK event throws an "exit_by_system" exception.
    ''' </summary>
    Public Property ISDEMOMODE() As Boolean
        Get
            Return myIsDemoMode
        End Get
        Set(ByVal value As Boolean)
            myIsDemoMode = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the live DataSet, so callers see and can change the same tables the transfer uses.
    ''' </summary>
    Public ReadOnly Property SourceData() As DataSet
        Get
            Return dsSourceData
        End Get
    End Property
    Public ReadOnly Property MappedData() As DataSet
        Get
            Return dsMappedData
        End Get
    End Property
    ''' <summary>
    ''' Delegates to the parser; the path is passed ByRef so the parser may set it for the caller.
    ''' </summary>
    Function Errors(ByRef errorLogFilePath As String) As Boolean
        Dim bolErrors As Boolean = False
        bolErrors = myXML.Errors(errorLogFilePath)
        Return bolErrors
    End Function
    ''' <summary>
    ''' Private so an instance can only be built with a class type, previous transfer and project
    ''' file.
    ''' </summary>
    Private Sub New()

    End Sub
    ''' <summary>
    ''' Order matters: the parser must exist before anything reads the project; the external
    ''' connector is built before InitiateData because InsertEntity reads its web service settings
    ''' and source reads may go through it; InitiateData comes last because it queries both
    ''' connectors.
    ''' </summary>
    Public Sub New(ByVal thisClassType As clsXMLParser.ClassType, ByVal previousTransfer As DataSet, ByVal xmlFileName As String, ByVal xmlFilePath As String)
        Try

            Me.myClassType = thisClassType
            Me.myXML = New clsXMLParser(xmlFileName, xmlFilePath)
            Me.myLastTransferedDS = previousTransfer

            Dim prjNode As XmlNode = myXML.GetElementNode("project")
            Dim extNode As XmlNode = Nothing

            ' Marks the run as synchronised for FillEntityData, the connectors and the sync-date
            ' logic in StartTransferJob.
            If Me.myClassType = clsXMLParser.ClassType.CRM_to_External_Syncronised Or Me.myClassType = clsXMLParser.ClassType.External_to_CRM_Syncronised Then
                Me.bolIsSyncronised = True
            End If
            extNode = myXML.GetElementNode("external")
            ' The "type" attribute of the external node is converted to Int32 and matched against
            ' ExternalSystem; a missing or non-numeric attribute throws and lands in the Catch
            ' below.
            Select Case Convert.ToInt32(extNode.Attributes("type").Value)
                Case clsExternalSystemConnector.ExternalSystem.Movex
                    Me.myExternalSystem = DirectCast(Me.myExternalSystem, clsMovexEnd)
                    ' Each connector receives the external node, the shared parser and the
                    ' previous transfer.
                    Me.myExternalSystem = New clsMovexEnd(extNode, myXML, previousTransfer)
                Case clsExternalSystemConnector.ExternalSystem.ODBC

                    Me.myExternalSystem = DirectCast(Me.myExternalSystem, clsODBCEnd)
                    Me.myExternalSystem = New clsODBCEnd(extNode, myXML, previousTransfer)


                ' No connector is created for this value, so myExternalSystem stays Nothing.
                Case clsExternalSystemConnector.ExternalSystem.OtherExternalSystem

            End Select

            ' Built for every direction; the connector also gets the previous transfer and the
            ' class type.
            Me.myCRM = New clsCRMConnector(Me.myLastTransferedDS, myXML, Me.myClassType)

            ' Source queries run here, so building the handler already reads all source data
            ' before StartTransferJob is called.
            Me.InitiateData()
        Catch ex As Exception
            ' Logs the failure through the parser and rethrows so the caller sees the same
            ' exception.
            myXML.WriteToErrorLogg(ex.Message & " The execution was stopped.")

            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' Sends every class and entity to the target side, then works out a sync date, stores it
    ''' through ChangeLastSyncDate and raises TransferFinishedOK; any exception that reaches the
    ''' outer Catch is logged with the E005 prefix and rethrown.
    ''' </summary>
    Public Sub StartTransferJob()
        Dim myEntity As clsEntity
        Try
            ' Captured before any transfer; in the two non-synchronised modes this is the value
            ' stored as the last sync date.
            Dim startDate As Date = Now
            Dim dtbl As DataTable
            Dim tableName As String
            Dim ent As clsEntity
            Dim cls As clsXMLClass
            Dim lastSyncDate As Date = Nothing
            'Start the transfer!

            For Each cls In myClasses
                ' Set before ordering and lookups, because FixTransferOrder and AddLookupData
                ' resolve entity and table names against the current class.
                Me.MyCurrentXmlClass = cls

                ' Entities referenced by lookups are put first so their target records exist
                ' before dependent entities look them up.
                For Each ent In Me.FixTransferOrder(cls.Entities)

                    Try
                        ' AddLookupData runs only when GetLookupEntities returns an array for this
                        ' entity.
                        If Not IsNothing(ent.GetLookupEntities()) Then
                            Me.AddLookupData(ent)
                        End If

                    Catch iEx As Exception

                        ' "stop_execution" is rethrown as is, "skip_object" is logged and skips
                        ' the whole entity, and any other failure is wrapped in a new
                        ' "stop_execution" exception.
                        If Not IsNothing(iEx.InnerException) Then

                            If iEx.InnerException.Message.ToLower = "stop_execution" Then
                                Throw iEx
                            ElseIf iEx.InnerException.Message.ToLower = "skip_object" Then
                                Me.myXML.WriteToErrorLogg(iEx.Message & " This object was skipped.")
                                ' Moves to the next entity, so none of this entity's mapped rows
                                ' are sent.
                                Continue For

                            Else
                                Dim ex As New System.Exception(iEx.Message, New Exception("stop_execution"))
                                Throw ex

                            End If
                        Else
                            Dim ex As New System.Exception(iEx.Message, New Exception("stop_execution"))
                            Throw ex

                        End If

                    End Try
                    ' Exporting from CRM sends through the external connector; both import types
                    ' send through the CRM connector. Both connectors get the mapped data, the
                    ' sync flag and the raw source data.
                    If Me.myClassType = clsXMLParser.ClassType.CRM_to_External Or Me.myClassType = clsXMLParser.ClassType.CRM_to_External_Syncronised Then

                        Me.myExternalSystem.TransferDataToExternalSystem(Me.dsMappedData, cls, ent, bolIsSyncronised, dsSourceData)

                    Else
                        Me.myCRM.SendDynamicEntityToCRM(cls, ent, Me.dsMappedData, bolIsSyncronised, dsSourceData)
                    End If
                Next

            Next
            'Find out last sync date.
            Dim PrevSyncDate As Date = Nothing
            Dim dr As DataRow
            Dim dTbl2 As DataTable = Nothing
            ' Non-synchronised runs store the job start time.
            If Me.myClassType = clsXMLParser.ClassType.CRM_to_External Or Me.myClassType = clsXMLParser.ClassType.External_to_CRM Then
                PrevSyncDate = startDate
            Else
                ' Synchronised runs store the newest modified-date value found in the source
                ' tables; any failure in this scan is swallowed, leaving whatever maximum was
                ' reached so far.
                Try
                    '******* Find out last sync date ********
                    For Each dTbl2 In Me.dsSourceData.Tables
                        Dim sdField As String = Nothing

                        For Each ent In Me.MyCurrentXmlClass.Entities

                            ' Matching is by substring of the table name: a table named
                            ' "obj.account_insert" matches an entity "account", and the first
                            ' entity in class order whose name occurs in the table name supplies
                            ' the date field.
                            If dTbl2.TableName.Contains(ent.Name) Then
                                sdField = ent.MatchDateField
                                Exit For
                            End If
                        Next

                        ' An empty filter with sort "field DESC" returns every row newest first;
                        ' if no entity matched, sdField is Nothing, the sort string is invalid and
                        ' the scan ends in the Catch.
                        Dim rows() As DataRow = dTbl2.Select("", sdField & " DESC")
                        Dim i As Integer = 0
                        ' Both branches leave the loop after the first row, and with the
                        ' descending sort that row holds the table's newest date.
                        While i <= rows.Length - 1
                            dr = rows(i)
                            ' PrevSyncDate is a Date value, so IsNothing is False and the
                            ' comparison branch runs; it starts at Date.MinValue, so the first
                            ' table's newest date replaces it and later tables replace it only
                            ' with later dates.
                            If IsNothing(PrevSyncDate) Then
                                PrevSyncDate = dr(sdField)
                                Exit While

                            Else
                                If PrevSyncDate < dr(sdField) Then
                                    PrevSyncDate = dr(sdField)
                                End If
                                Exit While
                            End If


                            i = i + 1
                        End While
                    Next
                Catch iEx As Exception

                End Try


            End If

            ' The two synchronised branches store the date only when the target connector reports
            ' a LastTransfered dataset; the two plain branches store it whenever it is later than
            ' Date.MinValue.
            If Me.myClassType = clsXMLParser.ClassType.CRM_to_External_Syncronised Then

                If Not IsNothing(Me.myExternalSystem.LastTransfered) Then

                    ' Date.MinValue means no date was found, so the stored sync date is left as it
                    ' was.
                    If PrevSyncDate > Date.MinValue Then

                        ' bolToCRMn is True for the CRM_to_External directions and False for the
                        ' External_to_CRM ones; the date is written in the current culture's
                        ' string format.
                        Me.myXML.ChangeLastSyncDate(PrevSyncDate.ToString, bolToCRMn:=True)

                    End If

                    RaiseEvent TransferFinishedOK(Me.myExternalSystem.LastTransfered)

                Else


                    ' Handlers get an empty DataSet instead of Nothing.
                    RaiseEvent TransferFinishedOK(New DataSet)
                End If
            ElseIf Me.myClassType = clsXMLParser.ClassType.External_to_CRM_Syncronised Then

                If Not IsNothing(Me.myCRM.LastTransfered) Then

                    If PrevSyncDate > Date.MinValue Then

                        Me.myXML.ChangeLastSyncDate(PrevSyncDate.ToString, bolToCRMn:=False)

                    End If
                    RaiseEvent TransferFinishedOK(Me.myCRM.LastTransfered)
                Else


                    RaiseEvent TransferFinishedOK(New DataSet)
                End If

            ElseIf Me.myClassType = clsXMLParser.ClassType.CRM_to_External Then

                If PrevSyncDate > Date.MinValue Then

                    Me.myXML.ChangeLastSyncDate(PrevSyncDate.ToString, True)

                End If

                If Not IsNothing(Me.myExternalSystem.LastTransfered) Then

                    RaiseEvent TransferFinishedOK(Me.myExternalSystem.LastTransfered)
                Else


                    RaiseEvent TransferFinishedOK(New DataSet)
                End If
            Else

                If PrevSyncDate > Date.MinValue Then

                    Me.myXML.ChangeLastSyncDate(PrevSyncDate.ToString, False)

                End If

                If Not IsNothing(Me.myCRM.LastTransfered) Then

                    RaiseEvent TransferFinishedOK(Me.myCRM.LastTransfered)
                Else


                    RaiseEvent TransferFinishedOK(New DataSet)
                End If
            End If


        Catch ex As Exception

            ' Every failure reaching this point, including ordering and circular-reference errors,
            ' is logged with the E005 prefix before it is rethrown.
            myXML.WriteToErrorLogg("E005: " & ex.Message & " The execution was stopped.")
            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' For each lookup-type target attribute, queries the lookup side once per mapped row, using
    ''' the raw value FillEntityData kept in the QBX_LookupData_ column, writes the first column of
    ''' the first result row into the attribute column and lets ValidateData apply default, required
    ''' and dependency rules to the result.
    ''' </summary>
    Private Sub AddLookupData(ByVal ent As clsEntity)

        For Each Att As clsEntity.clsTargetAttribute In ent.TargetAttributes
            ' The same four type names mark lookup attributes in CreateTableForEntity,
            ' FillEntityData and ValidateData; a new lookup type must be added in all four places.
            If DirectCast(Att, clsEntity.clsAttribute).DataType.ToLower = "lookup" Or _
                DirectCast(Att, clsEntity.clsAttribute).DataType.ToLower = "owner" Or _
                DirectCast(Att, clsEntity.clsAttribute).DataType.ToLower = "customer" Or _
                DirectCast(Att, clsEntity.clsAttribute).DataType.ToLower = "partylist" Then

                Dim sAtt As clsEntity.clsSourceAttribute = Att.SourceAttribute
                Dim dtblFound As DataTable
                Dim modeSuffix As String

                ' Modes "i" and "iu" resolve against the insert table and any other mode against
                ' the update table; "iu" rows are also written to their update twin below.
                If Att.Mode.ToLower = "i" Or Att.Mode.ToLower = "iu" Then
                    modeSuffix = "_insert"
                Else
                    modeSuffix = "_update"
                End If

                Dim dR As DataRow
                ' Select with no arguments returns an array snapshot, so marking rows Deleted
                ' inside the loop does not disturb the iteration.
                For Each dR In dsMappedData.Tables(myCurrentXmlClass.Name & "." & ent.Name & modeSuffix).Select
                    ' Example: ReturnAttribute "accountid", LookupTable "account", AttributeName
                    ' "accountnumber" and a raw value " A'1 " give select accountid FROM account
                    ' WHERE accountnumber='A''1', the value trimmed and its single quotes doubled.
                    Dim sqlQuery As String = "select " & DirectCast(Att, clsEntity.clsAttribute).LookupData.ReturnAttribute & " FROM " & DirectCast(Att, clsEntity.clsAttribute).LookupData.LookupTable & " WHERE " & DirectCast(Att, clsEntity.clsAttribute).LookupData.AttributeName & "='" & dR("QBX_LookupData_" & (DirectCast(Att, clsEntity.clsAttribute).Name)).ToString().Trim().Replace("'", "''") & "'"
                    ' Importing into CRM looks the value up in CRM; exporting looks it up in the
                    ' external system.
                    If Me.myClassType = clsXMLParser.ClassType.External_to_CRM Or Me.myClassType = clsXMLParser.ClassType.External_to_CRM_Syncronised Then
                        dtblFound = Me.myCRM.GetCRMDataWithSQLString(sqlQuery)
                    Else
                        dtblFound = Me.myExternalSystem.GetDataFromExternalSystem(sqlQuery)

                    End If

                    Dim validate As Boolean = True

                    Try


                        ' A Nothing result becomes a one-column table named after ReturnAttribute,
                        ' so ValidateData can still read that column.
                        If IsNothing(dtblFound) Then
                            dtblFound = New DataTable
                            Dim dCol As New DataColumn(DirectCast(Att, clsEntity.clsAttribute).LookupData.ReturnAttribute)
                            dtblFound.Columns.Add(dCol)

                        End If
                        ' No match becomes a single row holding Guid.Empty; its text equals
                        ' Guid.Empty.ToString, which the required and dependency checks in
                        ' ValidateData treat as missing.
                        If dtblFound.Rows.Count = 0 Then

                            Dim drTmp As DataRow = dtblFound.NewRow
                            drTmp(0) = Guid.Empty
                            dtblFound.Rows.Add(drTmp)

                        End If

                        ' Here drSource is the lookup result row and bolValidateLookup is True, so
                        ' the rules read the ReturnAttribute column and a dependency rule with
                        ' skip_attribute is supplied when none is configured.
                        ValidateData(dtblFound.Rows(0), dR, DirectCast(Att, clsEntity.clsAttribute).LookupData.AttributeName, Att, ent.Name, True)

                        ' Copied after validation, so a default or reset value that ValidateData
                        ' wrote into the result row's ReturnAttribute column, the only selected
                        ' column, is what lands in the mapped row.
                        dR(DirectCast(Att, clsEntity.clsAttribute).Name) = dtblFound.Rows(0)(0)
                        ' An "iu" row exists in both the insert and update tables under the same
                        ' __ZalnozaID. Rows.Find needs the primary key set, and the resolved key
                        ' is copied to the update twin as well.
                        If Att.Mode.ToLower = "iu" Then
                            Me.dsMappedData.Tables(myCurrentXmlClass.Name & "." & ent.Name & "_update").PrimaryKey = New DataColumn() {dsMappedData.Tables(myCurrentXmlClass.Name & "." & ent.Name & "_update").Columns("__ZalnozaID")}
                            Dim _dR As DataRow = dsMappedData.Tables(myCurrentXmlClass.Name & "." & ent.Name & "_update").Rows.Find(New Object() {dR("__ZalnozaID")})
                            _dR(DirectCast(Att, clsEntity.clsAttribute).Name) = dtblFound.Rows(0)(0)
                        End If
                        ' Reached only when resolution and validation succeeded.
                        validate = False


                    Catch iEx As Exception
                        ' "stop_execution" is rethrown, "skip_object" drops just this row, and
                        ' anything else is wrapped as "stop_execution" and ends the job.
                        If Not IsNothing(iEx.InnerException) Then

                            If iEx.InnerException.Message.ToLower = "stop_execution" Then
                                Throw iEx
                            ElseIf iEx.InnerException.Message.ToLower = "skip_object" Then
                                Me.myXML.WriteToErrorLogg(iEx.Message & " This object was skipped.", dR)
                                ' An "iu" row has a twin in the update table with the same
                                ' __ZalnozaID, which is deleted too so neither copy is sent.
                                If Att.Mode.ToLower = "iu" Then
                                    Me.dsMappedData.Tables(myCurrentXmlClass.Name & "." & ent.Name & "_update").PrimaryKey = New DataColumn() {dsMappedData.Tables(myCurrentXmlClass.Name & "." & ent.Name & "_update").Columns("__ZalnozaID")}
                                    Dim _dR As DataRow = dsMappedData.Tables(myCurrentXmlClass.Name & "." & ent.Name & "_update").Rows.Find(New Object() {dR("__ZalnozaID")})
                                    _dR.Delete()
                                End If
                                ' The row is only marked Deleted in dsMappedData; the remaining
                                ' rows of the table are still processed.
                                dR.Delete()
                                validate = False

                            Else
                                Dim ex As New System.Exception(iEx.Message, New Exception("stop_execution"))
                                Throw ex

                            End If
                        Else
                            Dim ex As New System.Exception(iEx.Message, New Exception("stop_execution"))
                            Throw ex

                        End If

                    End Try
                    If validate Then
                        If Not IsNothing(DirectCast(Att, clsEntity.clsAttribute).Rules) Then
                            For Each Rule As clsEntity.Rule In DirectCast(Att, clsEntity.clsAttribute).Rules
                                If Rule.Name.ToLower = "dependency" Then
                                    Select Case Rule.Action.ToLower
                                        Case "skip_object"
                                            Dim errEx As New Exception("Dependent data for " & DirectCast(Att, clsEntity.clsAttribute).Name & " could not be found!", New Exception("skip_object"))
                                            Throw errEx

                                        Case "set_default"
                                            If Not IsNothing(Att.DefaultValue) Then
                                                dR(DirectCast(Att, clsEntity.clsAttribute).Name) = Att.DefaultValue
                                            Else
                                                Dim errEx As New Exception("Dependent data for " & DirectCast(Att, clsEntity.clsAttribute).Name & " could not be found!", New Exception("stop_execution"))
                                                Me.myXML.WriteToErrorLogg(errEx.Message, dR)
                                                Throw errEx

                                            End If

                                        Case "skip_attribute"

                                            Dim errEx As New Exception("Dependent data for " & DirectCast(Att, clsEntity.clsAttribute).Name & " could not be found!" & Environment.NewLine & "This attribute has been skippd.", New Exception("stop_execution"))
                                            Me.myXML.WriteToErrorLogg(errEx.Message, dR)
                                            dR.Delete()

                                        Case Else
                                            Dim errEx As New Exception("Dependent data for " & DirectCast(Att, clsEntity.clsAttribute).Name & " could not be found!", New Exception("stop_execution"))
                                            Me.myXML.WriteToErrorLogg(errEx.Message, dR)
                                            Throw errEx

                                    End Select
                                End If
                            Next
                        Else
                            Dim errEx As New Exception("Dependent data for " & DirectCast(Att, clsEntity.clsAttribute).Name & " could not be found!", New Exception("skip_object"))
                            Me.myXML.WriteToErrorLogg(errEx.Message, dR)
                            Throw errEx
                        End If


                    End If


                Next

            End If

        Next

    End Sub

    ''' <summary>
    ''' Orders entities so each comes after the entities of the current class that its lookups point
    ''' to. When called recursively, entitiesOrdered is the shared result list. A one-entity input
    ''' of the first call is returned as is. Failure inside the ordering throws "stop_execution". Entities still left
    ''' over throw a circular-reference exception.
    ''' </summary>
    Private Function FixTransferOrder(ByVal entitiesToOrder() As clsEntity, Optional ByVal entitiesOrdered As ArrayList = Nothing) As clsEntity()
        ' Set per entity to True and cleared only when a lookup points at an entity of the current
        ' class that is not yet ordered; so True means the entity can be placed now.
        Dim circularRef As Boolean
        Dim entitiesToMove As New ArrayList
        Dim entitiesToConsider As New ArrayList
        Dim cirretArray() As clsEntity = Nothing
        Dim altOrdArray As ArrayList = Nothing
        ' The one-entity shortcut applies only to the outer call, where entitiesOrdered is
        ' Nothing.
        If entitiesToOrder.Length = 1 And IsNothing(entitiesOrdered) Then

            Dim aL As New ArrayList
            aL.Add(entitiesToOrder(0))
            Return aL.ToArray(GetType(clsEntity))

        Else
            Try
                Dim lookupNames()() As String

                ' Recursive calls receive the caller's list and append to it, so a single ordered
                ' list is built across the recursion.
                If IsNothing(entitiesOrdered) Then
                    altOrdArray = New ArrayList
                Else
                    altOrdArray = entitiesOrdered
                End If
                For Each ent As clsEntity In entitiesToOrder

                    ' lookupNames(0) holds the names of the entities this entity's lookups point
                    ' at; Nothing there means the entity has no lookups.
                    lookupNames = ent.GetLookupEntities()


                    ' An entity without lookups is appended at once, and its name is removed from
                    ' the names still waited on.
                    If IsNothing(lookupNames(0)) Then
                        'No lookup names for this entity. This entity can be moved
                        'First check if there are objects in the consider list.
                        If Not IsNothing(entitiesToConsider) Then
                            For i As Integer = entitiesToConsider.Count - 1 To 0 Step -1
                                If ent.Name.ToLower = CStr(entitiesToConsider.Item(i)).ToLower Then
                                    entitiesToConsider.RemoveAt(i)
                                End If
                            Next
                        End If
                        altOrdArray.Add(ent)

                    ElseIf Not IsNothing(altOrdArray) Then
                        ' Lookups are checked against the ordered list first and then against the
                        ' current class; names outside the class do not hold the entity back.
                        ' Example with contact (lookup to account) listed before account: contact
                        ' is deferred, account is appended, and the recursive pass then appends
                        ' contact.
                        circularRef = True
                        For Each lnk As String In lookupNames(0)
                            Dim bolFound As Boolean = False
                            For Each oEnt As clsEntity In altOrdArray
                                If oEnt.Name.ToLower = lnk.ToLower Then
                                    bolFound = True
                                    Exit For
                                End If
                            Next
                            If Not bolFound Then
                                For Each xEnt As clsEntity In Me.MyCurrentXmlClass.Entities
                                    If lnk.ToLower = xEnt.Name.ToLower Then
                                        circularRef = False
                                        entitiesToConsider.Add(lnk)
                                        Exit For

                                    End If
                                Next

                            End If

                        Next
                        ' Every lookup target is ordered or outside the class, so the entity is
                        ' appended; otherwise it waits in entitiesToMove for a recursive pass.
                        If circularRef Then
                            If Not IsNothing(entitiesToConsider) Then
                                For i As Integer = entitiesToConsider.Count - 1 To 0 Step -1
                                    If ent.Name.ToLower = CStr(entitiesToConsider.Item(i)).ToLower Then
                                        entitiesToConsider.RemoveAt(i)
                                    End If
                                Next
                            End If
                            altOrdArray.Add(ent)
                        Else
                            entitiesToMove.Add(ent)
                        End If

                    Else
                        For Each test() As String In ent.GetLookupEntities()
                            entitiesToConsider.Add(test(0))
                        Next
                        entitiesToMove.Add(ent)

                    End If
                Next
                ' Deferred entities are retried by recursion against the shared list built so far.
                If Not IsNothing(entitiesToConsider) Then
                    entitiesToMove.TrimToSize()
                    Dim ciriRefBol As Boolean = True
                    Dim entCount As Integer
                    Dim entMovCount As Integer
                    Dim skpCount As Integer
                    entMovCount = entitiesToMove.Count
                    skpCount = 0
                    cirretArray = entitiesToMove.ToArray(GetType(clsEntity))
                    ' Stops once every class entity is ordered, nothing is left to move, or four
                    ' consecutive passes returned the same count; reversing the array each pass
                    ' tries the deferred entities in the opposite order.
                    While ciriRefBol And entMovCount > 0 And skpCount < 4

                        Array.Reverse(cirretArray)
                        ' The recursive call appends to altOrdArray and returns its full contents,
                        ' which the pass counter then compares with the previous count.
                        cirretArray = FixTransferOrder(cirretArray, altOrdArray)
                        entCount = cirretArray.Length
                        If entMovCount = entCount Then
                            skpCount = skpCount + 1
                        Else
                            skpCount = 0
                        End If
                        entMovCount = entCount
                        ' All entities of the current class are ordered, so the leftover array is
                        ' cleared and the circular-reference check below does not fire.
                        If altOrdArray.Count = Me.MyCurrentXmlClass.Entities.Length Then
                            ciriRefBol = False

                            cirretArray = Nothing
                        End If

                    End While
                End If
            Catch ex As Exception
                ' Any failure inside, including a circular-reference exception thrown by a nested
                ' call, is replaced by this "stop_execution" exception.
                Dim iEx As New Exception("Can not fix entities relational order. ", New Exception("stop_execution"))
                Throw iEx
            End Try

        End If

        ' Entities still left after the loop mean the lookups could not be ordered; this exception
        ' carries no inner keyword and reaches the outer Catch of StartTransferJob.
        If Not IsNothing(cirretArray) Then
            If cirretArray.Length > 0 Then
                Dim iEx As New Exception("There is a circular referens between objects. Please check your objects relationship.")
                Throw iEx
            End If

        End If
        Return altOrdArray.ToArray(GetType(clsEntity))
    End Function
    ''' <summary>
    ''' Builds the classes, then for each class and entity runs the entity's source SQL, with system
    ''' variables replaced, twice: once into an insert source table and once into an update source
    ''' table, and maps each into dsMappedData. Both reads use the same SQL, so the two tables
    ''' differ only in which attributes the mode selects.
    ''' </summary>
    Private Sub InitiateData()

        Me.CreateXMLClasses()
        For Each ClassName As String In Me.GetAllClasses()
            ' Makes GetEntityAttributesMappings, called from FillEntityData, read the entities of
            ' this class.
            Me.SetCurrentClass(ClassName)
            For Each ent As clsEntity In Me.MyCurrentXmlClass.Entities

                Dim sqlQuery As String = Me.myXML.ReplaceSystemVariables(ent.SourceSQL, Me.myClassType)
                Dim dtbl As DataTable = Nothing
                ' Source rows come from CRM when exporting and from the external system when
                ' importing.
                If Me.myClassType = clsXMLParser.ClassType.CRM_to_External Or Me.myClassType = clsXMLParser.ClassType.CRM_to_External_Syncronised Then
                    'The following will only read the dynamic data fom the database. The static data will be added trnsformation process.
                    dtbl = Me.myCRM.GetCRMDataWithSQLString(sqlQuery)

                ElseIf Me.myClassType = clsXMLParser.ClassType.External_to_CRM Or Me.myClassType = clsXMLParser.ClassType.External_to_CRM_Syncronised Then
                    dtbl = Me.myExternalSystem.GetDataFromExternalSystem(sqlQuery)

                End If
                'Check if there are new data
                Dim tmpTable As DataTable
                If Not IsNothing(dtbl) Then
                    ' Source and mapped tables share the Class.Entity base name but live in
                    ' different DataSets, so the names do not clash.
                    dtbl.TableName = ClassName & "." & ent.Name & "_insert"
                    ' The connector adds a __ZalnozaID column to the result. It becomes the primary
                    ' key that links source rows, mapped rows and the insert/update twins.
                    dtbl.PrimaryKey = New DataColumn() {dtbl.Columns("__ZalnozaID")}
                    ' Tables.Add rejects a second table with the same name, so two entities with
                    ' the same name in one class stop construction.
                    Me.dsSourceData.Tables.Add(dtbl)
                    ' Mode "i" gives columns for attributes whose mode contains "i", so "iu"
                    ' attributes appear in both mapped tables.
                    tmpTable = Me.CreateTableForEntity(ClassName, ent, "i")
                    tmpTable.TableName &= "_Insert"
                    ' Must follow adding the source table, because FillEntityData finds it in
                    ' dsSourceData by name.
                    Me.FillEntityData(ClassName, ent, tmpTable, "insert")
                    Me.dsMappedData.Tables.Add(tmpTable)

                End If
                dtbl = Nothing
                'check if there are update data
                If Me.myClassType = clsXMLParser.ClassType.CRM_to_External Or Me.myClassType = clsXMLParser.ClassType.CRM_to_External_Syncronised Then
                    'The following will only read the dynamic data fom the database. The static data will be added trnsformation process.
                    dtbl = Me.myCRM.GetCRMDataWithSQLString(sqlQuery)

                ElseIf Me.myClassType = clsXMLParser.ClassType.External_to_CRM Or Me.myClassType = clsXMLParser.ClassType.External_to_CRM_Syncronised Then
                    dtbl = Me.myExternalSystem.GetDataFromExternalSystem(sqlQuery)

                End If

                ' Same steps as the insert side, with mode "u" and the _Update suffix.
                If Not IsNothing(dtbl) Then
                    dtbl.TableName = ClassName & "." & ent.Name & "_Update"
                    dtbl.PrimaryKey = New DataColumn() {dtbl.Columns("__ZalnozaID")}
                    Me.dsSourceData.Tables.Add(dtbl)
                    tmpTable = Me.CreateTableForEntity(ClassName, ent, "u")
                    tmpTable.TableName &= "_Update"
                    Me.FillEntityData(ClassName, ent, tmpTable, "update")
                    Me.dsMappedData.Tables.Add(tmpTable)


                End If


            Next

        Next
    End Sub

    ''' <summary>
    ''' mode "i" or "u" selects attributes whose Mode contains it, so "iu" attributes get a column
    ''' in both tables. Every column except __ZalnozaID is a string. Lookup-type attributes get an
    ''' extra QBX_LookupData_ column for the unresolved value.
    ''' </summary>
    Private Function CreateTableForEntity(ByVal className As String, ByRef entity As clsEntity, ByVal mode As String) As DataTable
        ' The caller appends the _Insert or _Update suffix after the table is returned.
        Dim dtbl As New DataTable(className & "." & entity.Name)
        Dim dCol As New DataColumn("__ZalnozaID", GetType(Int32))
        dtbl.Columns.Add(dCol)
        For Each eTar As clsEntity.clsTargetAttribute In entity.TargetAttributes
            If eTar.Mode.Contains(mode) Then
                dCol = New DataColumn(DirectCast(eTar, clsEntity.clsAttribute).Name, GetType(System.String))
                dtbl.Columns.Add(dCol)

                If DirectCast(eTar, clsEntity.clsAttribute).DataType.ToLower = "lookup" Or _
                    DirectCast(eTar, clsEntity.clsAttribute).DataType.ToLower = "customer" Or _
                    DirectCast(eTar, clsEntity.clsAttribute).DataType.ToLower = "owner" Or _
                    DirectCast(eTar, clsEntity.clsAttribute).DataType.ToLower = "partylist" Then

                    ' Example: a lookup attribute "parentid" gives the columns parentid and
                    ' QBX_LookupData_parentid; FillEntityData fills only the second, and
                    ' AddLookupData later fills the first.
                    dCol = New DataColumn("QBX_LookupData_" & DirectCast(eTar, clsEntity.clsAttribute).Name, GetType(System.String))
                    dtbl.Columns.Add(dCol)
                End If

            End If

        Next

        Return dtbl

    End Function

    ''' <summary>
    ''' For every source row, builds one mapped row by matching source column names to attribute
    ''' source fields without regard to case, validates each value with ValidateData, and copies it
    ''' or, for lookup types, keeps the raw text for AddLookupData; in synchronised mode a row is
    ''' added only when it is newer than the previous transfer.
    ''' </summary>
    Private Sub FillEntityData(ByVal className As String, ByRef ent As clsEntity, ByRef entityTable As DataTable, ByVal type As String)
        ' Parallel arrays: index 0 holds attribute names and index 1 the matching source field
        ' names, for the given mode.
        Dim attributs()() As String = Me.GetEntityAttributesMappings(ent.Name, type)
        Dim sDate As String = Nothing
        Dim dRS() As DataRow = Nothing

        ' A type other than "insert" or "update" leaves dRS Nothing, and no rows are filled.
        Select Case type.ToLower
            Case "insert"


                ' The source table was added as "_insert"; DataTableCollection falls back to a
                ' case-insensitive match when only one table fits, so "_Insert" finds it.
                dRS = dsSourceData.Tables(className & "." & ent.Name & "_Insert").Select

            Case "update"

                dRS = dsSourceData.Tables(className & "." & ent.Name & "_Update").Select
        End Select
        Try
            If Not IsNothing(dRS) Then
                Dim drT As DataRow = Nothing

                For Each dRw As DataRow In dRS
                    sDate = Nothing
                    Dim i As Integer = 0
                    Dim oFound As Boolean = False
                    'set a modified date value

                    If Me.bolIsSyncronised And Not IsNothing(ent.MatchDateField) And IsNothing(sDate) Then
                        If dRw.Table.Columns.Contains(ent.MatchDateField) Then
                            If Not entityTable.Columns.Contains(ent.MatchDateField) Then
                                Dim dC As New DataColumn(ent.MatchDateField, GetType(System.String))
                                entityTable.Columns.Add(dC)
                            End If
                            oFound = True
                            ' The value is converted to String; a DBNull modified date cannot
                            ' convert and ends in the outer Catch as "stop_execution".
                            sDate = dRw(ent.MatchDateField)
                        End If

                    End If
                    'Loop through data columns
                    drT = entityTable.NewRow
                    ' Each source column is matched against the mapping list, and the first
                    ' mapping with that source field wins, so a field mapped to two attributes
                    ' fills only the first.
                    For Each dCol As DataColumn In dRw.Table.Columns
                        'Check if node exists in columns
                        If Not IsNothing(attributs(0)) And Not IsNothing(drT) Then
                            For i = 0 To attributs(0).Length - 1
                                If Not IsNothing(attributs(1)(i)) Then
                                    If attributs(1)(i).ToLower = dCol.ColumnName.ToLower Then
                                        Try


                                            ' The modified date is copied once, on the first
                                            ' matched column, while the date cell is still DBNull.
                                            If Me.bolIsSyncronised AndAlso oFound AndAlso Not IsNothing(sDate) AndAlso IsDBNull(drT(ent.MatchDateField)) Then

                                                drT(ent.MatchDateField) = sDate

                                            End If

                                            Dim at As clsEntity.clsTargetAttribute = DirectCast(ent.GetAttribut(attributs(0)(i)), clsEntity.clsTargetAttribute)
                                            ' Runs before the copy and may rewrite the source cell
                                            ' with a default, so the copied value already includes
                                            ' defaults; lookup-type attributes pass through
                                            ' without rules in this phase.
                                            Me.ValidateData(dRw, drT, dCol.ColumnName, at, ent.Name)
                                            Try
                                                If DirectCast(at, clsEntity.clsAttribute).DataType.ToLower = "lookup" Or _
                                                   DirectCast(at, clsEntity.clsAttribute).DataType.ToLower = "owner" Or _
                                                   DirectCast(at, clsEntity.clsAttribute).DataType.ToLower = "customer" Or _
                                                   DirectCast(at, clsEntity.clsAttribute).DataType.ToLower = "partylist" Then


                                                    ' The raw text waits in the QBX_LookupData_ column
                                                    ' while the attribute itself stays DBNull until
                                                    ' AddLookupData resolves it.
                                                    drT("QBX_LookupData_" & attributs(0)(i)) = dRw(dCol.ColumnName).ToString
                                                    drT(attributs(0)(i)) = DBNull.Value

                                                Else
                                                    drT(attributs(0)(i)) = dRw(dCol.ColumnName)

                                                End If
                                            Catch tEx As Exception

                                                Throw tEx
                                            End Try
                                        Catch iEx As Exception
                                            ' "stop_execution" is rethrown, "skip_object" drops
                                            ' only this row, and any other failure is wrapped as
                                            ' "stop_execution".
                                            If Not IsNothing(iEx.InnerException) Then

                                                If iEx.InnerException.Message.ToLower = "stop_execution" Then
                                                    Throw iEx
                                                ElseIf iEx.InnerException.Message.ToLower = "skip_object" Then
                                                    Me.myXML.WriteToErrorLogg(iEx.Message & " This object was skipped.")
                                                    ' Nothing here tells the code after the column loop
                                                    ' not to add this row.
                                                    drT = Nothing
                                                Else
                                                    Dim ex As New System.Exception(iEx.Message, New Exception("stop_execution"))
                                                    Throw ex
                                                End If
                                            Else
                                                Dim ex As New System.Exception(iEx.Message, New Exception("stop_execution"))
                                                Throw ex
                                            End If

                                        End Try
                                        ' Stops searching mappings once this column has been
                                        ' handled.
                                        Exit For
                                    End If

                                End If

                            Next

                        End If

                    Next
                    If Not IsNothing(drT) Then
                        ' The shared __ZalnozaID ties the mapped row to its source row and to its
                        ' insert or update twin.
                        drT("__ZalnozaID") = dRw("__ZalnozaID")
                        If Me.bolIsSyncronised = True Then
                            If Not IsNothing(Me.myLastTransferedDS) Then
                                ' An absent table name yields Nothing, and the row is then added
                                ' without comparison.
                                If Not IsNothing(Me.myLastTransferedDS.Tables(className & "." & ent.Name)) Then
                                    Dim filter As String = Nothing
                                    Dim x As Integer = 0
                                    ' The filter uses the previous table's primary key columns,
                                    ' reading values from the source row under the same names.
                                    ' Example: keys accountnumber = A1 and company = O'K give
                                    ' "accountnumber='A1'  AND company='O''K' ".
                                    For Each col As DataColumn In Me.myLastTransferedDS.Tables(className & "." & ent.Name).PrimaryKey
                                        If x = 1 Then

                                            filter &= " AND "
                                        End If

                                        filter &= col.ColumnName & "='" & dRw(col.ColumnName).ToString.Replace("'", "''") & "' "
                                        x = 1
                                    Next

                                    ' With no key columns the filter stays Nothing, and Select
                                    ' returns every row of the previous table.
                                    Dim CompDrs() As DataRow = Me.myLastTransferedDS.Tables(className & "." & ent.Name).Select(filter)

                                    If CompDrs.Length > 0 Then
                                        ' Compares the row's modified date with the first column
                                        ' of the first matching previous row; equal or older rows
                                        ' are left out and only newer ones are added.
                                        If sDate > CompDrs(0).Item(0) Then
                                            entityTable.Rows.Add(drT)
                                        End If
                                    Else
                                        ' A key that was never transferred before is always added.
                                        entityTable.Rows.Add(drT)

                                    End If

                                Else
                                    entityTable.Rows.Add(drT)
                                End If
                            Else
                                entityTable.Rows.Add(drT)
                            End If
                        Else
                            entityTable.Rows.Add(drT)
                        End If

                    End If

                Next

            End If
        Catch ex As Exception
            ' Every failure while filling, whatever its keyword, becomes "stop_execution" with
            ' this prefix, is logged and is rethrown.
            Dim iEx As New Exception("Could not fill data in local dataset!" & Environment.NewLine & ex.Message, New Exception("stop_execution"))
            myXML.WriteToErrorLogg(iEx.Message)
            Throw iEx

        End Try
    End Sub


    ''' <summary>
    ''' Applies an attribute's rules in two phases. With bolValidateLookup False, called from
    ''' FillEntityData, default and required rules act on the source row before its value is copied,
    ''' and lookup types are skipped entirely. With True, called from AddLookupData, drSource is the
    ''' lookup result row and every check reads its LookupData.ReturnAttribute column.
    ''' </summary>
    Private Sub ValidateData(ByRef drSource As DataRow, ByRef drTarget As DataRow, ByVal sourceCell As String, ByRef target As clsEntity.clsTargetAttribute, ByVal entityName As String, Optional ByVal bolValidateLookup As Boolean = False)

        Dim sKey As String
        Dim bolContinue As Boolean = True
        Dim bolAddValue As Boolean = True

        ' The attribute's Rules array is read into a local variable; the ReDim statements below
        ' build new arrays for that variable only.
        Dim rules() As clsEntity.Rule = DirectCast(target, clsEntity.clsAttribute).Rules
        If DirectCast(target, clsEntity.clsAttribute).DataType.ToLower = "lookup" Or _
            DirectCast(target, clsEntity.clsAttribute).DataType.ToLower = "owner" Or _
            DirectCast(target, clsEntity.clsAttribute).DataType.ToLower = "customer" Or _
            DirectCast(target, clsEntity.clsAttribute).DataType.ToLower = "partylist" Then
            ' In the mapping phase lookup values are not resolved yet, so no rules run for them.
            If Not bolValidateLookup Then
                bolAddValue = False

            ElseIf Not IsNothing(rules) Then
                Dim bolFound As Boolean = False
                For Each rule As clsEntity.Rule In rules
                    Select Case rule.Name.ToLower
                        Case "dependency"
                            bolFound = True

                    End Select
                Next
                ' A lookup with rules but no dependency rule gets one that resolves a missing
                ' lookup with skip_attribute; ReDim Preserve copies into a new array one element
                ' longer.
                If Not bolFound Then
                    Dim rule As New clsEntity.Rule("dependency", "", "", "skip_attribute")
                    ReDim Preserve rules(rules.Length)
                    rules(rules.Length - 1) = rule
                End If


            Else
                ' A lookup with no rules at all gets only the default dependency rule.
                Dim rule As New clsEntity.Rule("dependency", "", "", "skip_attribute")
                ReDim rules(0)
                rules(0) = rule
            End If

        End If
        If bolAddValue Then
            If Not IsNothing(rules) Then
                Try


                    Dim rule As clsEntity.Rule
                    For Each rule In rules
                        Dim sKeys() As String
                        If Not bolValidateLookup Then
                            Select Case rule.Name.ToLower
                                Case "default"
                                    sKeys = Nothing
                                    sKey = ""
                                    ' The Action is parsed as property, operator and parameter;
                                    ' "=" is tested first, then "<>", "<" and ">". Example:
                                    ' "status=[blank]" gives property "status" and parameter
                                    ' "[blank]".
                                    If rule.Action.Contains("=") Then
                                        sKeys = Split(rule.Action, "=")
                                        sKey = "="

                                    ElseIf rule.Action.Contains("<") And rule.Action.Contains(">") Then
                                        sKeys = Split(rule.Action, "<>")
                                        sKey = "<>"
                                    ElseIf rule.Action.Contains("<") And Not rule.Action.Contains(">") Then
                                        sKeys = Split(rule.Action, "<")
                                        sKey = "<"
                                    ElseIf Not rule.Action.Contains("<") And rule.Action.Contains(">") Then
                                        sKeys = Split(rule.Action, ">")
                                        sKey = ">"
                                    End If

                                    If Not IsNothing(sKeys) Then
                                        Dim [properTy] As String = sKeys(0).Trim
                                        Dim parameter As String = sKeys(1).Trim
                                        Dim bolUpdate As Boolean = False

                                        ' The tested column is the one named in the rule, not
                                        ' necessarily the mapped column; a DBNull value matches
                                        ' only the parameter "[null]".
                                        If IsDBNull(drSource([properTy])) Then

                                            If parameter = "[null]" Then
                                                bolUpdate = True

                                            End If
                                        Else

                                            Select Case sKey

                                                Case "="

                                                    ' "[blank]" matches a value that is empty after
                                                    ' trimming; any other parameter must equal the
                                                    ' trimmed value exactly.
                                                    If drSource([properTy]).ToString.Trim = "" And parameter = "[blank]" Then
                                                        bolUpdate = True
                                                    ElseIf drSource([properTy]).ToString.Trim = " " And parameter = "[space]" Then
                                                        bolUpdate = True
                                                    ElseIf drSource([properTy]).ToString.Trim = parameter.Trim Then
                                                        bolUpdate = True
                                                    End If

                                                Case "<>"

                                                    If drSource([properTy]).ToString.Trim <> parameter.Trim Then
                                                        bolUpdate = True
                                                    End If

                                                Case "<"

                                                    ' "<" and ">" compare strings, not numbers, so "10"
                                                    ' < "9" is True.
                                                    If drSource([properTy]).ToString.Trim < parameter.Trim Then
                                                        bolUpdate = True
                                                    End If

                                                Case ">"

                                                    If drSource([properTy]).ToString.Trim > parameter.Trim Then
                                                        bolUpdate = True
                                                    End If

                                                Case Else
                                                    bolUpdate = False

                                            End Select
                                        End If
                                        If bolUpdate Then

                                            ' A match writes the rule's Value to both the target
                                            ' column and the source cell, so later rules in this
                                            ' loop and the copy in FillEntityData see the new
                                            ' value.
                                            drTarget(DirectCast(target, clsEntity.clsAttribute).Name) = rule.Value
                                            drSource(sourceCell) = rule.Value

                                        End If


                                    End If

                                ' DBNull or an empty string counts as missing. Actions are matched
                                ' case-sensitively: "set_default" needs a DefaultValue,
                                ' "skip_object" skips the row, and any other action stops the job.
                                Case "required"
                                    Dim bolFound As Boolean = False
                                    If IsDBNull(drSource(sourceCell)) Then
                                        bolFound = True

                                    ElseIf drSource(sourceCell).ToString = "" Then

                                        bolFound = True

                                    End If
                                    If bolFound Then

                                        Select Case rule.Action


                                            Case "set_default"
                                                If Not IsNothing(target.DefaultValue) Then
                                                    drTarget(DirectCast(target, clsEntity.clsAttribute).Name) = target.DefaultValue
                                                    drSource(sourceCell) = target.DefaultValue
                                                Else
                                                    Dim ex As New Exception("No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("stop_execution"))
                                                    Throw ex

                                                End If
                                            Case "skip_object"
                                                Dim ex As New Exception("No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("skip_object"))
                                                Throw ex

                                            Case Else
                                                Dim ex As New Exception("No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("stop_execution"))
                                                Throw ex


                                        End Select
                                    End If

                                Case "out_of_bounds"

                                    If DirectCast(target, clsEntity.clsAttribute).DataTypeSize < DirectCast(target, clsEntity.clsAttribute).LookupData.Size Then

                                    End If

                                Case Else

                            End Select
                        Else
                            ' In the lookup phase the same Action parsing is used, but every
                            ' operator is treated as equality, and a match writes into the
                            ' ReturnAttribute column of the lookup row.
                            Select Case rule.Name.ToLower
                                Case "default"
                                    sKeys = Nothing
                                    If rule.Action.Contains("=") Then
                                        sKeys = Split(rule.Action, "=")

                                    ElseIf rule.Action.Contains("<") And rule.Action.Contains(">") Then
                                        sKeys = Split(rule.Action, "<>")

                                    ElseIf rule.Action.Contains("<") And Not rule.Action.Contains(">") Then
                                        sKeys = Split(rule.Action, "<")

                                    ElseIf Not rule.Action.Contains("<") And rule.Action.Contains(">") Then
                                        sKeys = Split(rule.Action, ">")

                                    End If

                                    If Not IsNothing(sKeys) Then
                                        Dim [properTy] As String = Trim(sKeys(0))
                                        Dim parameter As String = Trim(sKeys(1))
                                        Dim bolUpdate As Boolean = False
                                        'Replace the default value
                                        If IsDBNull(drSource([properTy])) Then

                                            If parameter = "[null]" Then
                                                bolUpdate = True

                                            End If
                                        ElseIf drSource([properTy]) = "" And parameter = "[blank]" Then

                                            bolUpdate = True

                                        ElseIf drSource([properTy]) = " " And parameter = "[space]" Then
                                            bolUpdate = True
                                        ElseIf drSource([properTy]) = parameter Then
                                            bolUpdate = True

                                        End If
                                        If bolUpdate Then
                                            ' "[set_default]", in any case, takes the attribute's
                                            ' DefaultValue instead of the rule's own Value.
                                            If rule.Value.ToLower = "[set_default]" Then
                                                If Not IsNothing(target.DefaultValue) Then
                                                    drTarget(DirectCast(target, clsEntity.clsAttribute).Name) = target.DefaultValue
                                                    drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute) = target.DefaultValue
                                                Else
                                                    Dim ex As New Exception("No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & "!", New Exception("stop_execution"))
                                                    Throw ex

                                                End If

                                            Else
                                                drTarget(DirectCast(target, clsEntity.clsAttribute).Name) = rule.Value
                                                drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute) = rule.Value

                                            End If

                                        End If


                                    End If

                                ' A lookup result also counts as missing when its text equals
                                ' Guid.Empty.ToString, which is what AddLookupData inserts when
                                ' the query finds nothing.
                                Case "required"
                                    'check if field is filled
                                    Dim bolFound As Boolean = False
                                    If IsDBNull(drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute)) Then
                                        bolFound = True

                                    ElseIf drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute).ToString = "" Then

                                        bolFound = True

                                    ElseIf drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute).ToString = Guid.Empty.ToString Then
                                        bolFound = True
                                    End If
                                    If bolFound Then

                                        Select Case rule.Action


                                            Case "set_default"
                                                If Not IsNothing(target.DefaultValue) Then
                                                    drTarget(DirectCast(target, clsEntity.clsAttribute).Name) = target.DefaultValue
                                                    drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute) = target.DefaultValue
                                                Else
                                                    Dim ex As New Exception("No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("stop_execution"))
                                                    Throw ex
                                                End If
                                            Case "skip_object"
                                                Dim ex As New Exception("No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("skip_object"))
                                                Throw ex

                                            Case Else
                                                Dim ex As New Exception("No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("stop_execution"))
                                                Throw ex


                                        End Select
                                    End If


                                ' Uses the same missing test as "required", with an extra
                                ' "skip_attribute" action that clears the target and lets the
                                ' object continue.
                                Case "dependency"
                                    'Check if the lookup value exists.
                                    Dim bolFound As Boolean = False
                                    If IsDBNull(drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute)) Then
                                        bolFound = True

                                    ElseIf drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute).ToString = "" Then

                                        bolFound = True

                                    ElseIf drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute).ToString = Guid.Empty.ToString Then
                                        bolFound = True
                                    End If
                                    If bolFound Then

                                        Select Case rule.Action


                                            Case "set_default"
                                                If Not IsNothing(target.DefaultValue) Then
                                                    drTarget(DirectCast(target, clsEntity.clsAttribute).Name) = target.DefaultValue
                                                    drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute) = target.DefaultValue
                                                Else
                                                    Dim ex As New Exception("Dependency rule: No default value set for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("stop_execution"))
                                                    Throw ex
                                                End If
                                            Case "skip_attribute"
                                                ' Logs the lookup column and its unresolved value
                                                ' before clearing.
                                                Me.myXML.WriteToErrorLogg("Lookup attribute does not exist for " & DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute & ", value: " & drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute).ToString)
                                                drTarget(DirectCast(target, clsEntity.clsAttribute).Name) = DBNull.Value
                                                ' Resets the result cell to Guid.Empty or DBNull by
                                                ' its current type; AddLookupData then copies that
                                                ' cell into the mapped row, so the attribute is sent
                                                ' empty.
                                                If TypeOf (drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute)) Is Guid Then


                                                    drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute) = Guid.Empty
                                                Else

                                                    drSource(DirectCast(target, clsEntity.clsAttribute).LookupData.ReturnAttribute) = DBNull.Value

                                                End If
                                            Case "skip_object"
                                                Dim ex As New Exception("No dependency found for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("skip_object"))
                                                Throw ex

                                            Case Else
                                                Dim ex As New Exception("No dependency found for " & entityName & "." & DirectCast(target, clsEntity.clsAttribute).Name & ".", New Exception("stop_execution"))
                                                Throw ex


                                        End Select
                                    End If


                                Case "out_of_bounds"

                                    If DirectCast(target, clsEntity.clsAttribute).DataTypeSize < DirectCast(target, clsEntity.clsAttribute).LookupData.Size Then

                                    End If
                                Case Else

                            End Select

                        End If
                    Next
                Catch ex As Exception
                    ' "stop_execution" and "skip_object" pass through unchanged; any other
                    ' failure, such as a rule naming a column that does not exist, becomes
                    ' "stop_execution".
                    If Not IsNothing(ex.InnerException) Then
                        If ex.InnerException.Message.ToLower = "stop_execution" Or _
                                ex.InnerException.Message.ToLower = "skip_object" Then
                            Throw ex
                        Else
                            Dim iEx As New System.Exception(ex.Message, New Exception("stop_execution"))
                            Throw iEx
                        End If
                    Else

                        Dim iEx As New System.Exception(ex.Message, New Exception("stop_execution"))
                        Throw iEx

                    End If


                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True for any pair of type names.
    ''' </summary>
    Private Function CheckConvertion(ByVal targetDataType As String, ByVal sourceDataType As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Names follow the current class's entity order; call SetCurrentClass first to choose the
    ''' class.
    ''' </summary>
    Public Function GetAllClassEntities() As String()
        Dim rS(Me.MyCurrentXmlClass.Entities.Length - 1) As String
        Dim x As Integer = 0
        For Each dE As clsEntity In Me.MyCurrentXmlClass.Entities
            rS(x) = dE.Name
            x += 1
        Next
        Return rS
    End Function
    ''' <summary>
    ''' Exact, case-sensitive name match; the first matching entity wins, and Nothing is returned
    ''' when none matches.
    ''' </summary>
    Public Function GetEntityAttributeRules(ByVal entityName As String, ByVal attributeName As String) As clsEntity.Rule()
        Dim rul() As clsEntity.Rule = Nothing
        For Each ent As clsEntity In Me.MyCurrentXmlClass.Entities
            If entityName = ent.Name Then
                rul = ent.GetAttributeRules(attributeName)
                Exit For
            End If
        Next
        Return rul

    End Function
    ''' <summary>
    ''' Both slots stay Nothing when no entity matches; FillEntityData then adds rows that carry
    ''' only __ZalnozaID and, in synchronised mode, the date.
    ''' </summary>
    Public Function GetEntityAttributesMappings(ByVal entityName As String, ByVal type As String) As String()()
        Dim rS(1)() As String
        For Each dE As clsEntity In Me.MyCurrentXmlClass.Entities
            If entityName = dE.Name Then
                rS(0) = dE.GetAttributeNames(type)
                rS(1) = dE.GetAttributeSourcefield(type)
                Exit For
            End If
        Next
        Return rS

    End Function
    ''' <summary>
    ''' Index 0 holds names, 1 alias names and 2 IDs, all for the given mode, or Nothing when no
    ''' entity matches.
    ''' </summary>
    Public Function GetAllEntityPrameters(ByVal entityName As String, ByVal type As String) As String()()
        Dim rS(2)() As String
        For Each dE As clsEntity In Me.MyCurrentXmlClass.Entities
            If entityName = dE.Name Then
                rS(0) = dE.GetAttributeNames(type)
                rS(1) = dE.GetAttributeAliasNames(type)
                rS(2) = dE.GetAttributeIDs(type)
                Exit For
            End If
        Next
        Return rS

    End Function

    ''' <summary>
    ''' The loop does not stop at a match, so with duplicate entity names the last one decides.
    ''' </summary>
    Public Function CheckEntityAttributRequiredFalg(ByVal entityName As String, ByVal type As String, ByVal attributeID As Integer) As Boolean
        Dim bolValue As Boolean = False
        For Each dE As clsEntity In Me.MyCurrentXmlClass.Entities
            If entityName = dE.Name Then
                bolValue = dE.IsAttributeRequired(attributeID)
            End If
        Next
        Return bolValue
    End Function
    ''' <summary>
    ''' As above, the last entity with a matching name supplies the default, and Nothing is returned
    ''' when none matches.
    ''' </summary>
    Public Function GetEntityAttributDefaultValue(ByVal entityName As String, ByVal type As String, ByVal attributeID As Integer) As String

        Dim defValue As String = Nothing
        For Each dE As clsEntity In Me.MyCurrentXmlClass.Entities
            If entityName = dE.Name Then
                defValue = dE.GetAttributeDefaultValue(attributeID)
            End If
        Next
        Return defValue

    End Function
    ''' <summary>
    ''' Takes the Export node's children when exporting from CRM and the Import node's when
    ''' importing, turns each non-comment child into a clsXMLClass and each of its children into an
    ''' entity; failures are wrapped as "stop_execution".
    ''' </summary>
    Private Sub CreateXMLClasses()
        Dim clsNodes As XmlNodeList = Nothing

        If myClassType = clsXMLParser.ClassType.CRM_to_External Or Me.myClassType = clsXMLParser.ClassType.CRM_to_External_Syncronised Then
            clsNodes = myXML.GetNodeChildren(myXML.GetElementNode(myXML.Export))

        ElseIf myClassType = clsXMLParser.ClassType.External_to_CRM Or Me.myClassType = clsXMLParser.ClassType.External_to_CRM_Syncronised Then
            clsNodes = myXML.GetNodeChildren(myXML.GetElementNode(myXML.Import))

        End If
        If Not IsNothing(clsNodes) Then
            Try

                For Each classNode As XmlNode In clsNodes
                    ' XML comments between class nodes are skipped.
                    If classNode.NodeType = XmlNodeType.Comment Then
                        Continue For
                    End If
                    Dim clsName As String = Nothing
                    Dim entNodes As XmlNodeList = classNode.ChildNodes
                    Dim iCnt As Integer = 0
                    If Not IsNothing(Me.myClasses) Then
                        iCnt = Me.myClasses.Length

                    End If
                    ReDim Preserve Me.myClasses(iCnt)
                    If IsNothing(classNode.Attributes("name")) Then
                        ' A class node without a name attribute is named "obj".
                        clsName = "obj"
                    Else
                        clsName = classNode.Attributes("name").Value
                    End If
                    Me.myClasses(iCnt) = New clsXMLClass(clsName, Me.myXML)
                    ' InsertEntity adds to MyCurrentXmlClass, so the new class must be current
                    ' first; after the loop the last class stays current.
                    Me.MyCurrentXmlClass = myClasses(iCnt)
                    For Each entNode As XmlNode In entNodes
                        Me.InsertEntity(entNode)

                    Next

                Next
            Catch ex As Exception
                Throw New Exception("Could not create XMLClasses for " & myClassType.ToString & "." & Environment.NewLine & ex.Message, New Exception("stop_execution"))

            End Try

        Else
            ' With a class type that is none of the four, no node list is read and construction
            ' stops here.
            Dim ex As New Exception("Could not create XMLClasses for " & myClassType.ToString & ".", New Exception("stop_execution"))
            Throw ex
        End If
    End Sub

    ''' <summary>
    ''' Name match ignores case; an unknown name leaves the current class unchanged.
    ''' </summary>
    Public Function SetCurrentClass(ByVal ClassName As String) As Boolean
        For Each cl As clsXMLClass In Me.myClasses
            If cl.Name.ToLower = ClassName.ToLower Then
                Me.MyCurrentXmlClass = cl


                Exit For
            End If
        Next


    End Function
    ''' <summary>
    ''' Adds the entity named by the node's "name" attribute to the current class, then reads its
    ''' child nodes by name, ignoring case; unknown child names are ignored.
    ''' </summary>
    Private Sub InsertEntity(ByVal entNode As XmlNode)

        Me.MyCurrentXmlClass.AddEntity(entNode.Attributes("name").Value)
        If Not IsNothing(entNode.Attributes("opp_sync_obj")) Then
            Me.MyCurrentXmlClass.AddEntitySyncObject(entNode.Attributes("opp_sync_obj").Value)
        End If
        Dim entData As XmlNodeList = entNode.ChildNodes

        For Each ed As XmlNode In entData
            Select Case ed.Name.ToLower


                Case "existencesql"
                    Me.MyCurrentXmlClass.AddCheckExistansSQL(ed.InnerText)

                Case "sourcesql"
                    Dim sDateField As String = Nothing
                    If Not IsNothing(ed.Attributes("modified_date_field")) Then
                        sDateField = ed.Attributes("modified_date_field").Value
                    End If
                    ' The primary key fields come from the SQL text itself, as a
                    ' semicolon-separated list.
                    Dim pkField As String = getPKfieldsFromSql(ed.InnerText)
                    Me.MyCurrentXmlClass.AddEntitySourceSQL(ed.InnerText, sDateField, pkField)

                Case "rules"
                    For Each rule As XmlNode In ed.ChildNodes
                        Dim Description As String = ""
                        If Not IsNothing(rule.Attributes("description")) Then
                            Description = rule.Attributes("description").Value
                        End If
                        ' Each rule node needs "value" and "action" attributes; a missing one
                        ' throws and ends CreateXMLClasses with "stop_execution". "description" is
                        ' optional.
                        Me.MyCurrentXmlClass.AddEntityRule(rule.Name, rule.Attributes("value").Value, rule.Attributes("action").Value, Description)
                    Next
                Case "entity_settings"
                    ' Failures here are swallowed; for example, when the external connector is not
                    ' a clsMovexEnd, the cast throws and no web service settings are added.
                    Try


                        For Each entSet As XmlNode In ed.ChildNodes
                            Select Case entSet.Name.ToLower
                                Case "movex_ws"
                                    ' Insert and update settings take their service and method
                                    ' names from the node, and the credentials, server URL and
                                    ' application name from the external connector.
                                    Me.MyCurrentXmlClass.AddWS("insert", entSet.Attributes("insertwsname").Value, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.Username, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.Password, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.ServerURL, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.ApplicationName, entSet.Attributes("insertmethodname").Value)
                                    Me.MyCurrentXmlClass.AddWS("update", entSet.Attributes("updatewsname").Value, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.Username, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.Password, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.ServerURL, DirectCast(Me.myExternalSystem, clsMovexEnd).MWS_data.ApplicationName, entSet.Attributes("updatemethodname").Value)


                            End Select
                        Next
                    Catch ex As Exception

                    End Try

                Case "attributes"
                    Me.MyCurrentXmlClass.AddEntityAttribute(ed.ChildNodes)

            End Select

        Next

    End Sub
    ''' <summary>
    ''' Returns the select-list items that contain the text "QBX_PK", each without any table prefix
    ''' and followed by ";". Commas inside parentheses are masked first so that splitting on commas
    ''' yields one entry per select-list item.
    ''' </summary>
    Private Function getPKfieldsFromSql(ByVal sqlQuery As String) As String

        Dim openParantes As Integer = 0
        Dim tmpSubQ() As String
        Dim afterSelect As String
        Dim beforeFrom As String
        Dim iCnt As Integer = 0

        For Each ch As Char In sqlQuery
            Select Case ch
                Case "("
                    openParantes += 1

                Case ")"
                    openParantes -= 1
                Case Else


            End Select
            ' Depth is updated before the test, so only commas inside parentheses are masked.
            ' Example: in "select a, f(x,y) QBX_PK from t" only the comma between x and y becomes
            ' QBX_COMMA.
            If openParantes > 0 And ch = "," Then
                sqlQuery = sqlQuery.Substring(0, iCnt) & "QBX_COMMA" & sqlQuery.Substring(iCnt + 1)
                ' The loop walks the original string while sqlQuery grows by eight characters for
                ' each replacement, so iCnt is pushed forward to keep pointing at the same
                ' character.
                iCnt += 8

            End If
            iCnt += 1
        Next


        ' The first 7 characters are skipped, which assumes the query starts with "select ". The
        ' select list ends at the first word "from" found in any case.
        Dim fromIndex As Integer = Text.RegularExpressions.Regex.Match(sqlQuery, "\bfrom\b", Text.RegularExpressions.RegexOptions.IgnoreCase).Index
        ' Without a whole word "from" the match index is 0, and Substring throws on the negative
        ' length.
        afterSelect = sqlQuery.Substring(7, fromIndex - 7)
        beforeFrom = sqlQuery.Substring(fromIndex)
        tmpSubQ = afterSelect.Split(",")
        afterSelect = ""
        ' beforeFrom is reused as the result accumulator.
        beforeFrom = ""
        For x As Integer = 0 To tmpSubQ.Length - 1
            ' Restores masked commas and removes line breaks from the item.
            Dim txt As String = tmpSubQ(x).Replace("QBX_COMMA", ",").Trim.Replace(vbNewLine, "")
            afterSelect &= txt & vbNewLine
            ' The marker must not sit at position 0 of the raw item; items cut from after a comma
            ' start with that comma's trailing text, usually a space.
            If tmpSubQ(x).ToUpper.LastIndexOf("QBX_PK") > 0 Then
                ' With no dot, IndexOf is -1, and the Substring from LastIndexOf + 1 keeps the
                ' whole item. Example: "a.id AS QBX_PK_id" becomes "id AS QBX_PK_id;".
                If txt.IndexOf(".") <> 0 Then
                    txt = txt.Substring(txt.LastIndexOf(".") + 1)
                End If
                beforeFrom &= Trim(txt) & ";"

            End If

        Next

        Return beforeFrom
    End Function
    ''' <summary>
    ''' Names in the order the class nodes appear in the project file.
    ''' </summary>
    Public Function GetAllClasses() As String()
        Dim rS(Me.myClasses.Length - 1) As String
        Dim x As Integer = 0
        For Each dC As clsXMLClass In Me.myClasses
            rS(x) = dC.Name
            x += 1
        Next

        Return rS

    End Function
    ''' <summary>
    ''' Handles TransferedOK from both connectors. It counts the record, forwards TransferOK, and
    ''' then may throw; RaiseEvent runs handlers synchronously, so the exception surfaces in the
    ''' connector code that raised the event.
    ''' </summary>
    Private Sub myCRM_TransferedOK(ByVal entityName As String, ByVal bolIsInserted As Boolean) Handles myCRM.TransferedOK, myExternalSystem.TransferedOK
        Me.myDemoCount += 1
        RaiseEvent TransferOK(entityName, bolIsInserted)
        ' The check follows the increment and the forwarded event, so with demo mode on the fifth
        ' record is still reported before the exception is thrown.
        If Me.ISDEMOMODE And DEMOCOUNT > 4 Then
            Dim ex As New System.Exception("Demo mode: 5 records are transfered!", New Exception("exit_by_system"))
            Throw ex
        ElseIf EXITBYSYSTEM Then
            Dim ex As New System.Exception("Exit by system!", New Exception("exit_by_system"))
            Throw ex

        End If
    End Sub


End Class
