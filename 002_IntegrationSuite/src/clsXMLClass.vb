Option Strict Off
Option Explicit On

''' <summary>
''' One class node of a mapping file with its entities. clsXMLClassHandler adds an entity with
''' AddEntity and then fills the entity added last through the other Add calls.
''' </summary>
Public Class clsXMLClass

    Private myName As String
    Private myXML As clsXMLParser
    ''' <summary>
    ''' Stays Nothing until the first AddEntity call, so Entities returns Nothing for a class with
    ''' no entity.
    ''' </summary>
    Private myEntities() As clsEntity = Nothing

    Public ReadOnly Property Name() As String
        Get
            Return myName
        End Get
    End Property
    ''' <summary>
    ''' The array itself is returned, so a caller that replaces a slot changes this class's entity
    ''' list.
    ''' </summary>
    Public ReadOnly Property Entities() As clsEntity()
        Get
            Return myEntities
        End Get
    End Property
    ''' <summary>
    ''' Every Add call except AddEntity depends on this property, so AddEntity must come first.
    ''' Before that, myEntities is Nothing and this property fails.
    ''' </summary>
    Private ReadOnly Property LastEntity() As clsEntity
        Get
            Return myEntities(myEntities.Length - 1)
        End Get
    End Property

    Public Sub New(ByVal name As String, ByVal parser As clsXMLParser)
        myName = name
        myXML = parser
    End Sub

    ''' <summary>
    ''' The array grows by one slot per call. With 2 entities, key is 2 and ReDim Preserve makes
    ''' slots 0 to 2. Duplicate names are not checked.
    ''' </summary>
    Public Sub AddEntity(ByVal name As String)
        Dim key As Integer = 0
        If Not IsNothing(myEntities) Then
            key = myEntities.Length
        End If
        ReDim Preserve myEntities(key)
        myEntities(key) = New clsEntity(name)
    End Sub

    Public Sub AddEntitySyncObject(ByVal syncObject As String)
        LastEntity.SyncObject = syncObject
    End Sub

    Public Sub AddCheckExistansSQL(ByVal sql As String)
        LastEntity.AddCheckExistansSQL(sql)
    End Sub

    ''' <summary>
    ''' pkList is the handler's semicolon-terminated list of select items, e.g.
    ''' "id AS QBX_PK_ID;". Each item becomes a key of field name and alias.
    ''' </summary>
    Public Sub AddEntitySourceSQL(ByVal sql As String, ByVal modifiedDateField As String, ByVal pkList As String)
        Dim keys() As clsEntity.PrimaryKey = Nothing
        Dim k As Integer = 0
        ' "id AS QBX_PK_ID;" splits into "id AS QBX_PK_ID" and "". The empty item is skipped, and
        ' the words id, AS and QBX_PK_ID give the key ("id", "QBX_PK_ID"). A single word "id"
        ' gives ("id", "id"). An empty list passes Nothing as keys.
        For Each item As String In pkList.Split(";"c)
            Dim words() As String = item.Split(New Char() {" "c, vbTab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length > 0 Then
                ReDim Preserve keys(k)
                keys(k) = New clsEntity.PrimaryKey(words(0), words(words.Length - 1))
                k += 1
            End If
        Next
        LastEntity.SetSourceSQL(sql, modifiedDateField, keys)
    End Sub

    Public Sub AddEntityRule(ByVal name As String, ByVal value As String, ByVal action As String, ByVal description As String)
        ' The Rule constructor takes name, description, value, action, which is not this method's
        ' parameter order.
        LastEntity.AddRule(New clsEntity.Rule(name, description, value, action))
    End Sub

    Public Sub AddWS(ByVal type As String, ByVal wsName As String, ByVal login As String, ByVal pwd As String, ByVal serverURL As String, ByVal appName As String, ByVal method As String)
        ' The Webservice constructor takes the application name before the server URL, the reverse
        ' of AddWS's parameters.
        LastEntity.SetWS(type, New clsEntity.Webservice(wsName, login, pwd, appName, serverURL, method))
    End Sub

    ''' <summary>
    ''' Each target node gives one target attribute with its source, lookup and rules, as
    ''' clsMappingProject writes them. A target marked match is a key (Required).
    ''' </summary>
    Public Sub AddEntityAttribute(ByVal targetNodes As XmlNodeList)
        For Each target As XmlNode In targetNodes
            ' Whitespace and comment nodes in the list are skipped, so only elements become
            ' attributes.
            If target.NodeType <> XmlNodeType.Element Then
                Continue For
            End If
            ' Missing attributes read as "", so Val gives a size of 0 and a missing match gives
            ' False rather than an error.
            Dim att As New clsEntity.clsTargetAttribute(GetAttr(target, "name"), GetAttr(target, "alias"), _
                Val(GetAttr(target, "size")), GetAttr(target, "type"), GetAttr(target, "mode"), _
                GetAttr(target, "default"), GetAttr(target, "match").ToLower = "true")
            att.Description = GetAttr(target, "description")
            For Each child As XmlNode In target.ChildNodes
                Select Case child.Name.ToLower
                    Case "source"
                        att.AddSourceAttribute(New clsEntity.clsSourceAttribute(GetAttr(child, "name"), GetAttr(child, "alias"), _
                            Val(GetAttr(child, "size")), GetAttr(child, "type")))
                    Case "lookup"
                        ' A lookup needs a non-blank entity, and lookup_table falls back to the
                        ' entity name. The lookup is stored both on the attribute and in the
                        ' entity's lookup list.
                        If GetAttr(child, "entity").Trim <> "" Then
                            Dim table As String = GetAttr(child, "lookup_table")
                            If table.Trim = "" Then
                                table = GetAttr(child, "entity")
                            End If
                            att.SetLookup(New clsEntity.clsAttribute.LookupInfo(table, GetAttr(child, "entity"), GetAttr(child, "attribute"), _
                                GetAttr(child, "lookup_type"), Val(GetAttr(child, "lookup_size")), GetAttr(child, "return_attribute"), Nothing, 0))
                            LastEntity.AddLookup(New clsEntity.Lookup(table, GetAttr(child, "entity"), GetAttr(child, "attribute"), GetAttr(child, "return_attribute")))
                        End If
                    Case "rules"
                        For Each rule As XmlNode In child.ChildNodes
                            If rule.NodeType = XmlNodeType.Element Then
                                ' The rule element's own tag name becomes the rule name.
                                att.AddRule(New clsEntity.Rule(rule.Name, GetAttr(rule, "description"), GetAttr(rule, "value"), GetAttr(rule, "action")))
                            End If
                        Next
                End Select
            Next
            ' The attribute is added only after all its children are read, so it enters the entity
            ' complete.
            LastEntity.AddAttribute(att)
        Next
    End Sub

    ''' <summary>
    ''' An attribute's value, or "" when the node lacks it.
    ''' </summary>
    Private Function GetAttr(ByVal node As XmlNode, ByVal name As String) As String
        ' The Attributes indexer gives Nothing for an absent attribute. Only element nodes reach
        ' this method, and their Attributes collection exists.
        If IsNothing(node.Attributes(name)) Then
            Return ""
        End If
        Return node.Attributes(name).Value
    End Function

End Class
