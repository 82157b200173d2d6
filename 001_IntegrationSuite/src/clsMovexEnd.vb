Imports System.Xml
''' <summary>
''' Connector to Movex: reads through the Movex database's ODBC source like clsODBCEnd and writes
''' each record through the entity's Movex web service (insert or update method).
''' </summary>
Public Class clsMovexEnd
    Inherits clsODBCEnd

    ''' <summary>
    ''' The web-service login of the external node; each entity's web services use it.
    ''' </summary>
    Public Structure MWSSettings
        ''' <summary>
        ''' Each of the four fields stays Nothing when the external node has no child element with
        ''' the matching name.
        ''' </summary>
        Public Username As String
        Public Password As String
        Public ServerURL As String
        Public ApplicationName As String
    End Structure

    ''' <summary>
    ''' MWSSettings is a structure, so MWS_data hands out a copy, and changes made to the returned
    ''' value never reach this field.
    ''' </summary>
    Private myMWS As MWSSettings
    ''' <summary>
    ''' Kept so that TransferDataToExternalSystem can write skipped and stopped rows to the
    ''' mapping's error log.
    ''' </summary>
    Private myXML As clsXMLParser

    Public ReadOnly Property MWS_data() As MWSSettings
        Get
            Return myMWS
        End Get
    End Property

    ''' <summary>
    ''' The base constructor gets the same three arguments before the Movex login is read. Child
    ''' names are matched in lower case, unknown names are ignored, and if a name repeats, the last
    ''' node wins.
    ''' </summary>
    Public Sub New(ByVal externalSystemNode As XmlNode, ByVal xmlHandler As clsXMLParser, ByVal lastTransfer As DataSet)
        MyBase.New(externalSystemNode, xmlHandler, lastTransfer)
        myXML = xmlHandler
        ' For Each over an XmlNode walks its child nodes. Text and comment children carry names
        ' such as "#text", which match no case below.
        For Each xn As XmlNode In externalSystemNode
            Select Case xn.Name.ToLower
                Case "username"
                    myMWS.Username = xn.InnerText
                Case "password"
                    myMWS.Password = xn.InnerText
                Case "server_url"
                    myMWS.ServerURL = xn.InnerText
                Case "application_name"
                    myMWS.ApplicationName = xn.InnerText
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Each row of the insert table is looked up with the entity's existence SQL; the conflict
    ''' rule for no, one or several matches then inserts it, updates it with its twin in the update
    ''' table, skips it or stops the job.
    ''' </summary>
    Public Overrides Sub TransferDataToExternalSystem(ByRef data As DataSet, ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByVal isSyncronized As Boolean, ByRef dsSource As DataSet)
        ' Tables are found by "class.entity_suffix". For class Orders and entity Line, the name is
        ' "Orders.Line_Insert". The DataTableCollection indexer gives Nothing for a missing name.
        Dim dtInsert As DataTable = data.Tables(cls.Name & "." & ent.Name & "_Insert")
        Dim dtUpdate As DataTable = data.Tables(cls.Name & "." & ent.Name & "_Update")
        ' Defaults apply when no conflict rule overrides them: no match inserts, one match
        ' updates, and several matches stop the job.
        Dim strNo As String = "insert"
        Dim strYes As String = "update"
        Dim strMulti As String = "stop_execution"
        ' Rule names and actions are lowered so the Select below compares them in one case. A
        ' later rule with the same value overrides an earlier one, and values other than no, yes
        ' and multi are ignored.
        If Not IsNothing(ent.Rules) Then
            For Each rule As clsEntity.Rule In ent.Rules
                If rule.Name.ToLower = "conflict" Then
                    Select Case rule.Value.ToLower
                        Case "no"
                            strNo = rule.Action.ToLower
                        Case "yes"
                            strYes = rule.Action.ToLower
                        Case "multi"
                            strMulti = rule.Action.ToLower
                    End Select
                End If
            Next
        End If
        ' Without an insert table nothing is written at all, even when an update table exists.
        If IsNothing(dtInsert) Then
            Exit Sub
        End If

        For Each dr As DataRow In dtInsert.Select
            ' The existence SQL is filled with this row's values and then run against the external
            ' system; only the number of rows found is used.
            Dim found As Integer = GetDataFromExternalSystem(ent.ReplaceSourceVariables(ent.CheckExistansSQL, dr, dsSource)).Rows.Count
            ' The multi action is the fallback, so 2 or more matches pick strMulti, 0 picks strNo
            ' and 1 picks strYes.
            Dim action As String = strMulti
            If found = 0 Then
                action = strNo
            ElseIf found = 1 Then
                action = strYes
            End If
            Select Case action
                Case "insert"
                    CallWebService("insert", dr, ent)
                Case "update"
                    If Not IsNothing(dtUpdate) Then
                        ' Update rows are paired by __ZalnozaID, e.g. the filter "__ZalnozaID =
                        ' 17". No twin row writes nothing, and several twin rows write each of
                        ' them.
                        For Each drUpdate As DataRow In dtUpdate.Select("__ZalnozaID = " & dr("__ZalnozaID"))
                            CallWebService("update", drUpdate, ent)
                        Next
                    End If
                Case "skip_object"
                    myXML.WriteToErrorLogg("Conflict rule for " & ent.Name & " skipped object.", dr)
                ' Any action other than insert, update and skip_object lands here, so the default
                ' stop_execution and unknown rule actions both log the row and abort the job.
                Case Else
                    ' The inner exception's message "stop_execution" is the same marker that
                    ' CallWebService puts on web-service failures.
                    Dim th As New Exception("Conflict rule for " & ent.Name & " stopped execution.", New Exception("stop_execution"))
                    myXML.WriteToErrorLogg(th.Message, dr)
                    Throw th
            End Select
        Next
    End Sub

    Private Sub CallWebService(ByVal type As String, ByVal dr As DataRow, ByVal ent As clsEntity)
        ' The client takes the entity's own web-service settings for this type (insert or update),
        ' not MWS_data.
        Dim client As New MWSFClient.MWSClient(ent.WSServerURL(type), ent.WSApplicationName(type), ent.WSLogin(type), ent.WSPassword(type))
        If Not IsNothing(ent.GetAttributeNames(type)) Then
            For Each name As String In ent.GetAttributeNames(type)
                ' DBNull values are not sent, so the service sees no field for them. Other values
                ' are sent as trimmed text.
                If Not IsDBNull(dr(name)) Then
                    client.SetField(name, dr(name).ToString.Trim)
                End If
            Next
        End If
        Try
            ' A failure is rethrown with the stop_execution marker. Only the original message
            ' survives, inside the new message text.
            client.Execute(ent.WSName(type), ent.WSMethod(type))
        Catch ex As Exception
            Throw New Exception("Could not write data with the Movex web service " & ent.WSName(type) & "." & Environment.NewLine & ex.Message, New Exception("stop_execution"))
        End Try
        ' The event fires only after Execute returns. bolIsInserted is True only for the insert
        ' type.
        raiseTransferdEvent(ent.Name, type = "insert")
    End Sub

End Class
