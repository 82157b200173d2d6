' Stand-in for the CRM 4.0 server's web services, which can't be had here: answers the CrmService
' (Execute with Create, Update, Retrieve, Assign and WhoAmI requests; Delete) and the
' MetadataService (RetrieveMetadata, RetrieveEntityMetadata, RetrieveAttributeMetadata, and the
' discovery document Discover fetches) over HTTP on 127.0.0.1. The SOAP bodies are read and written
' with the program's own proxy types (CrmConnector.dll) through XmlSerializer. The records are kept
' in the PostgreSQL store, one table per entity of metadata.xml, which also answers the metadata
' calls. No caller is authenticated: the calling user is the one named in CrmStandIn.ini.
Imports System.Xml.Serialization
Imports IntegrationSuite.CRM_crm99
Imports Meta = IntegrationSuite.MsCrmMetadataService

Public Class SoapServer

    Private Const cNs As String = "http://schemas.microsoft.com/crm/2006/WebServices"
    Private myListener As New HttpListener
    Private myOdbc As String
    Private myUser As String
    Private myMetadata As Meta.Metadata
    Private mySerializers As New Dictionary(Of String, XmlSerializer)

    ''' <summary>
    ''' Reads metadata.xml, creates the missing tables and columns, and adds the root business
    ''' unit and the user when they are missing.
    ''' </summary>
    Public Sub New(ByVal port As Integer, ByVal odbc As String, ByVal user As String, ByVal organization As String)
        myListener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        myOdbc = odbc
        myUser = user
        Using r As XmlReader = XmlReader.Create(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "metadata.xml"))
            myMetadata = Serializer(GetType(Meta.Metadata), "Metadata").Deserialize(r)
        End Using
        For Each myEntity As Meta.EntityMetadata In myMetadata.Entities
            Run("CREATE TABLE IF NOT EXISTS " & myEntity.Name & " (" & myEntity.PrimaryKey & " uuid PRIMARY KEY)")
            For Each myAttribute As Meta.AttributeMetadata In myEntity.Attributes
                Run("ALTER TABLE " & myEntity.Name & " ADD COLUMN IF NOT EXISTS " & myAttribute.Name & " " & ColumnType(myAttribute))
            Next
        Next
        Const cRoot As String = "SELECT businessunitid FROM businessunit WHERE parentbusinessunitid IS NULL"
        If Query(cRoot).Rows.Count = 0 Then Create("businessunit", New Dictionary(Of String, Object) From {{"name", organization}})
        If Query("SELECT systemuserid FROM systemuser WHERE domainname = ?", user).Rows.Count = 0 Then
            Create("systemuser", New Dictionary(Of String, Object) From {{"fullname", user}, {"domainname", user}, {"businessunitid", Query(cRoot).Rows(0)(0)}})
        End If
        Serializer(GetType(Request), "Request")
        Serializer(GetType(Response), "Response")
    End Sub

    Public Sub Start()
        myListener.Start()
        Dim myThread As New Threading.Thread(AddressOf Serve)
        myThread.IsBackground = True
        myThread.Start()
    End Sub

    Private Sub Serve()
        Do
            Dim myContext As HttpListenerContext = myListener.GetContext()
            Try
                Reply(myContext)
            Catch ex As Exception
                Console.WriteLine("SOAP: " & ex.Message)
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' A GET is answered with the discovery document of the service, a POST with the SOAP answer
    ''' or, after an error, a SOAP fault whose detail holds the message.
    ''' </summary>
    Private Sub Reply(ByVal context As HttpListenerContext)
        Dim myPath As String = context.Request.Url.AbsolutePath.ToLower()
        Dim myReply As String
        context.Response.StatusCode = 200
        ' Any GET gets the discovery document, whatever its query, while an ASP.NET web service
        ' answers only ?disco with it and gives a help page or WSDL for other GETs.
        If context.Request.HttpMethod = "GET" Then
            myReply = "<discovery xmlns=""http://schemas.xmlsoap.org/disco/""><soap xmlns:q1=""" & cNs & """ address=""" & Security.SecurityElement.Escape(context.Request.Url.ToString()) &
                """ binding=""q1:" & If(myPath.EndsWith("metadataservice.asmx"), "MetadataServiceSoap", "CrmServiceSoap") & """ xmlns=""http://schemas.xmlsoap.org/disco/soap/"" /></discovery>"
        Else
            Try
                Dim myBody As New XmlDocument
                myBody.Load(context.Request.InputStream)
                Dim myCall As XmlElement = myBody.DocumentElement("Body", "http://schemas.xmlsoap.org/soap/envelope/").SelectSingleNode("*")
                myReply = Envelope(Answer(myPath.EndsWith("metadataservice.asmx"), myCall))
            Catch ex As Exception
                Dim myMessage As String = Security.SecurityElement.Escape(ex.GetBaseException().Message)
                Console.WriteLine("SOAP fault: " & myMessage)
                context.Response.StatusCode = 500
                ' The error detail holds only a description, while the real CrmService fault
                ' detail also carries an error code and type.
                myReply = Envelope("<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & myMessage & "</faultstring><detail><error><description>" & myMessage & "</description></error></detail></soap:Fault>")
            End Try
        End If
        Dim myBytes As Byte() = Encoding.UTF8.GetBytes(myReply)
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = myBytes.Length
        context.Response.OutputStream.Write(myBytes, 0, myBytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>The wrapper element of the answer to one call, with the returned value in it.</summary>
    Private Function Answer(ByVal isMetadata As Boolean, ByVal [call] As XmlElement) As String
        Dim myResult As Object = Nothing
        Dim myRoot As String = Nothing
        Console.WriteLine("SOAP: " & [call].LocalName & " " & [call].FirstChild?.Attributes?.GetNamedItem("type", "http://www.w3.org/2001/XMLSchema-instance")?.Value)
        Select Case If(isMetadata, "metadata ", "crm ") & [call].LocalName
            Case "crm Execute"
                myResult = Execute(Serializer(GetType(Request), "Request").Deserialize(New XmlNodeReader([call]("Request", cNs))))
                myRoot = "Response"
            Case "crm Delete"
                Delete(Param([call], "entityName"), New Guid(Param([call], "id")))
            Case "metadata RetrieveMetadata"
                Dim myFlags As Integer = [Enum].Parse(GetType(Meta.MetadataFlags), Param([call], "flags").Replace(" ", ","))
                myResult = New Meta.Metadata With {.Entities = myMetadata.Entities.Select(Function(e) Part(e, myFlags)).ToArray()}
                myRoot = "Metadata"
            Case "metadata RetrieveEntityMetadata"
                myResult = Part(Entity(Param([call], "entityName")), [Enum].Parse(GetType(Meta.EntityFlags), Param([call], "flags").Replace(" ", ",")))
                myRoot = "EntityMetadata"
            Case "metadata RetrieveAttributeMetadata"
                myResult = Attribute(Entity(Param([call], "entityName")), Param([call], "attributeName"))
                myRoot = "AttributeMetadata"
            Case Else
                Throw New Exception("The CRM stand-in does not answer " & [call].LocalName & ".")
        End Select
        Dim myText As New StringWriter
        If Not IsNothing(myResult) Then
            Using w As XmlWriter = XmlWriter.Create(myText, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                Dim myType As Type = myResult.GetType()
                If TypeOf myResult Is Response Then myType = GetType(Response)
                If TypeOf myResult Is Meta.AttributeMetadata Then myType = GetType(Meta.AttributeMetadata)
                Serializer(myType, myRoot).Serialize(w, myResult)
            End Using
        End If
        Return "<" & [call].LocalName & "Response xmlns=""" & cNs & """>" & myText.ToString() & "</" & [call].LocalName & "Response>"
    End Function

    Private Function Execute(ByVal request As Request) As Response
        Select Case True
            Case TypeOf request Is CreateRequest
                Dim myEntity As DynamicEntity = CObj(request).Target.Entity
                Return New CreateResponse With {.id = Create(myEntity.Name, Values(myEntity))}
            Case TypeOf request Is UpdateRequest
                Dim myEntity As DynamicEntity = CObj(request).Target.Entity
                Dim myValues As Dictionary(Of String, Object) = Values(myEntity)
                Update(myEntity.Name, myValues(Entity(myEntity.Name).PrimaryKey), myValues)
                Return New UpdateResponse
            ' Only dynamic retrieves are answered here. The real CrmService also answers a
            ' RetrieveRequest with ReturnDynamicEntities false by returning the typed entity,
            ' while this stub throws for it.
            Case TypeOf request Is RetrieveRequest AndAlso CObj(request).ReturnDynamicEntities
                Dim myTarget As TargetRetrieveDynamic = CObj(request).Target
                ' The request's ColumnSet is ignored, so every attribute with a value comes back.
                ' The real CrmService returns only the columns the ColumnSet names.
                Return New RetrieveResponse With {.BusinessEntity = Retrieve(myTarget.EntityName, myTarget.EntityId)}
            Case TypeOf request Is AssignRequest
                Dim myAssign As AssignRequest = request
                Dim myName As String = myAssign.Target.GetType().Name.Substring("TargetOwned".Length)
                Dim myOwner As Meta.AttributeMetadata = Entity(myName).Attributes.First(Function(a) a.Type = Meta.AttributeType.Owner)
                Update(myName, CObj(myAssign.Target).EntityId, New Dictionary(Of String, Object) From {{myOwner.Name, myAssign.Assignee.PrincipalId}})
                Return New AssignResponse
            Case TypeOf request Is WhoAmIRequest
                Dim myRow As DataRow = CallingUser()
                ' OrganizationId is left unset, while the real WhoAmIResponse also carries the
                ' caller's organization.
                Return New WhoAmIResponse With {.UserId = myRow("systemuserid"), .BusinessUnitId = myRow("businessunitid")}
        End Select
        Throw New Exception("The CRM stand-in does not answer " & request.GetType().Name & " in this form.")
    End Function

    Private Function CallingUser() As DataRow
        Return Query("SELECT systemuserid, businessunitid FROM systemuser WHERE domainname = ?", myUser).Rows(0)
    End Function

    ''' <summary>
    ''' Inserts the record; the server sets the id (unless given), the owner (unless given: the
    ''' calling user), createdon, modifiedon and deletionstatecode.
    ''' </summary>
    Private Function Create(ByVal entityName As String, ByVal values As Dictionary(Of String, Object)) As Guid
        Dim myEntity As Meta.EntityMetadata = Entity(entityName)
        Dim myColumns As New Dictionary(Of String, Object)
        For Each myAttribute As Meta.AttributeMetadata In myEntity.Attributes
            If myAttribute.ValidForCreate And values.ContainsKey(myAttribute.Name) Then
                myColumns(myAttribute.Name) = values(myAttribute.Name)
            ElseIf myAttribute.Type = Meta.AttributeType.Owner Then
                myColumns(myAttribute.Name) = CallingUser()("systemuserid")
            End If
            Select Case myAttribute.Name
                Case "createdon", "modifiedon" : myColumns(myAttribute.Name) = Now
                Case "deletionstatecode" : myColumns(myAttribute.Name) = 0
            End Select
        Next
        If Not myColumns.ContainsKey(myEntity.PrimaryKey) Then myColumns(myEntity.PrimaryKey) = Guid.NewGuid()
        Run("INSERT INTO " & myEntity.Name & " (" & String.Join(", ", myColumns.Keys) & ") VALUES (" & String.Join(", ", myColumns.Keys.Select(Function(k) "?")) & ")", myColumns.Values.ToArray())
        Return myColumns(myEntity.PrimaryKey)
    End Function

    ''' <summary>Writes the attributes valid for update, and modifiedon.</summary>
    Private Sub Update(ByVal entityName As String, ByVal id As Guid, ByVal values As Dictionary(Of String, Object))
        Dim myEntity As Meta.EntityMetadata = Entity(entityName)
        Dim myColumns As New Dictionary(Of String, Object)
        For Each myAttribute As Meta.AttributeMetadata In myEntity.Attributes
            If myAttribute.ValidForUpdate And values.ContainsKey(myAttribute.Name) Then myColumns(myAttribute.Name) = values(myAttribute.Name)
            If myAttribute.Name = "modifiedon" Then myColumns(myAttribute.Name) = Now
        Next
        Dim myValues As New List(Of Object)(myColumns.Values)
        myValues.Add(id)
        If Run("UPDATE " & myEntity.Name & " SET " & String.Join(", ", myColumns.Keys.Select(Function(k) k & " = ?")) & " WHERE " & myEntity.PrimaryKey & " = ?", myValues.ToArray()) = 0 Then
            Throw New Exception(myEntity.Name & " With Id = " & id.ToString() & " Does Not Exist")
        End If
    End Sub

    ''' <summary>As CRM 4.0: a record with a deletionstatecode is marked deleted (2), others are removed.</summary>
    Private Sub Delete(ByVal entityName As String, ByVal id As Guid)
        Dim myEntity As Meta.EntityMetadata = Entity(entityName)
        ' The affected row count is not checked, so an id with no record passes without error
        ' here, while the real CrmService throws for a record that does not exist.
        If myEntity.Attributes.Any(Function(a) a.Name = "deletionstatecode") Then
            Run("UPDATE " & myEntity.Name & " SET deletionstatecode = 2 WHERE " & myEntity.PrimaryKey & " = ?", id)
        Else
            Run("DELETE FROM " & myEntity.Name & " WHERE " & myEntity.PrimaryKey & " = ?", id)
        End If
    End Sub

    ''' <summary>The record with all its attributes that have a value; Properties is never Nothing.</summary>
    Private Function Retrieve(ByVal entityName As String, ByVal id As Guid) As DynamicEntity
        Dim myEntity As Meta.EntityMetadata = Entity(entityName)
        Dim myTable As DataTable = Query("SELECT * FROM " & myEntity.Name & " WHERE " & myEntity.PrimaryKey & " = ?", id)
        If myTable.Rows.Count = 0 Then Throw New Exception(myEntity.Name & " With Id = " & id.ToString() & " Does Not Exist")
        Dim myProperties As New List(Of [Property])
        For Each myAttribute As Meta.AttributeMetadata In myEntity.Attributes
            Dim myValue As Object = myTable.Rows(0)(myAttribute.Name)
            If IsDBNull(myValue) Then Continue For
            Dim myReferenced As String = If(myEntity.ReferencesFrom, New Meta.RelationshipMetadata() {}).Where(Function(r) r.ReferencingAttribute = myAttribute.Name).Select(Function(r) r.ReferencedEntity).FirstOrDefault()
            Dim n As String = myAttribute.Name
            Select Case myAttribute.Type
                Case Meta.AttributeType.PrimaryKey : myProperties.Add(New KeyProperty With {.Name = n, .Value = New Key With {.Value = myValue}})
                Case Meta.AttributeType.String : myProperties.Add(New StringProperty With {.Name = n, .Value = myValue})
                Case Meta.AttributeType.Picklist : myProperties.Add(New PicklistProperty With {.Name = n, .Value = New Picklist With {.Value = myValue}})
                Case Meta.AttributeType.Integer : myProperties.Add(New CrmNumberProperty With {.Name = n, .Value = New CrmNumber With {.Value = myValue}})
                Case Meta.AttributeType.Money : myProperties.Add(New CrmMoneyProperty With {.Name = n, .Value = New CrmMoney With {.Value = myValue}})
                Case Meta.AttributeType.DateTime : myProperties.Add(New CrmDateTimeProperty With {.Name = n, .Value = New CrmDateTime With {.Value = CDate(myValue).ToString("s")}})
                Case Meta.AttributeType.Lookup : myProperties.Add(New LookupProperty With {.Name = n, .Value = New Lookup With {.type = myReferenced, .Value = myValue}})
                Case Meta.AttributeType.Owner : myProperties.Add(New OwnerProperty With {.Name = n, .Value = New Owner With {.type = myReferenced, .Value = myValue}})
                Case Meta.AttributeType.Customer : myProperties.Add(New CustomerProperty With {.Name = n, .Value = New Customer With {.type = myReferenced, .Value = myValue}})
            End Select
        Next
        Return New DynamicEntity With {.Name = myEntity.Name, .Properties = myProperties.ToArray()}
    End Function

    ''' <summary>The values of a dynamic entity's properties by attribute name.</summary>
    Private Function Values(ByVal entity As DynamicEntity) As Dictionary(Of String, Object)
        Dim myEntity As Meta.EntityMetadata = Me.Entity(entity.Name)
        Dim myValues As New Dictionary(Of String, Object)
        For Each myProperty As [Property] In If(entity.Properties, New [Property]() {})
            Dim myValue As Object = CObj(myProperty).Value
            If TypeOf myProperty Is CrmDateTimeProperty Then
                myValue = DateTime.Parse(myValue.Value.Replace("/", "-"), Globalization.CultureInfo.InvariantCulture)
            ElseIf Not TypeOf myProperty Is StringProperty Then
                myValue = myValue.Value
            End If
            myValues(Attribute(myEntity, myProperty.Name).Name) = myValue
        Next
        Return myValues
    End Function

    Private Function ColumnType(ByVal attribute As Meta.AttributeMetadata) As String
        Select Case attribute.Type
            Case Meta.AttributeType.PrimaryKey, Meta.AttributeType.Lookup, Meta.AttributeType.Owner, Meta.AttributeType.Customer : Return "uuid"
            Case Meta.AttributeType.String : Return "varchar(" & DirectCast(attribute, Meta.StringAttributeMetadata).MaxLength & ")"
            Case Meta.AttributeType.Picklist, Meta.AttributeType.Integer : Return "int"
            Case Meta.AttributeType.Money : Return "numeric(19,4)"
            Case Meta.AttributeType.DateTime : Return "timestamp"
        End Select
        Throw New Exception("The CRM stand-in keeps no " & attribute.Type.ToString() & " attributes.")
    End Function

    ''' <summary>The entity's metadata with the parts the flags ask for.</summary>
    Private Function Part(ByVal entity As Meta.EntityMetadata, ByVal flags As Integer) As Meta.EntityMetadata
        Return New Meta.EntityMetadata With {.Name = entity.Name, .DisplayName = entity.DisplayName, .Description = entity.Description, .PrimaryKey = entity.PrimaryKey,
            .Attributes = If((flags And Meta.EntityFlags.IncludeAttributes) <> 0, entity.Attributes, Nothing),
            .Privileges = If((flags And Meta.EntityFlags.IncludePrivileges) <> 0, entity.Privileges, Nothing),
            .ReferencesFrom = If((flags And Meta.EntityFlags.IncludeRelationships) <> 0, entity.ReferencesFrom, Nothing)}
    End Function

    Private Function Entity(ByVal name As String) As Meta.EntityMetadata
        Dim myEntity As Meta.EntityMetadata = myMetadata.Entities.FirstOrDefault(Function(e) e.Name.Equals(name, StringComparison.OrdinalIgnoreCase))
        If IsNothing(myEntity) Then Throw New Exception("The entity with a name = '" & name & "' was not found in the MetadataCache.")
        Return myEntity
    End Function

    Private Function Attribute(ByVal entity As Meta.EntityMetadata, ByVal name As String) As Meta.AttributeMetadata
        Dim myAttribute As Meta.AttributeMetadata = entity.Attributes.FirstOrDefault(Function(a) a.Name.Equals(name, StringComparison.OrdinalIgnoreCase))
        If IsNothing(myAttribute) Then Throw New Exception("'" & entity.Name & "' entity doesn't contain attribute with Name = '" & name & "'.")
        Return myAttribute
    End Function

    Private Shared Function Param(ByVal [call] As XmlElement, ByVal name As String) As String
        Return [call](name, cNs).InnerText
    End Function

    Private Shared Function Envelope(ByVal body As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><soap:Body>" &
            body & "</soap:Body></soap:Envelope>"
    End Function

    ''' <summary>One serializer per type and root element, made once (they are costly to build).</summary>
    Private Function Serializer(ByVal type As Type, ByVal root As String) As XmlSerializer
        Dim myKey As String = type.FullName & " " & root
        If Not mySerializers.ContainsKey(myKey) Then mySerializers(myKey) = New XmlSerializer(type, New XmlRootAttribute(root) With {.Namespace = cNs})
        Return mySerializers(myKey)
    End Function

    Private Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim myTable As New DataTable
        Using myDb As New OdbcConnection(myOdbc)
            Call New OdbcDataAdapter(Command(myDb, sql, values)).Fill(myTable)
        End Using
        Return myTable
    End Function

    Private Function Run(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using myDb As New OdbcConnection(myOdbc)
            Return Command(myDb, sql, values).ExecuteNonQuery()
        End Using
    End Function

    Private Shared Function Command(ByVal db As OdbcConnection, ByVal sql As String, ByVal values() As Object) As OdbcCommand
        db.Open()
        Dim myCommand As New OdbcCommand(sql, db)
        For Each myValue As Object In values
            myCommand.Parameters.AddWithValue("p" & myCommand.Parameters.Count, myValue)
        Next
        Return myCommand
    End Function

End Class
