' Holds the mapping setup for one entity: target attributes each linked to a source attribute,
' lookup entries, rules, insert and update web service settings, source SQL, match date field and
' primary keys. The Friend Add and Set methods build it up, growing each array by one slot per
' call. AddAttribute sets each attribute's ID to its array index so the FromID functions can index
' straight into myAttributes. The public getters filter attributes by call type against each mode
' code, "i", "u" or "iu", and return values in attribute order. ReplaceSourceVariables fills
' [source:Name] tokens from a source DataSet row.
Option Strict Off
Option Explicit On 

Public Class clsEntity


    ''' <summary>
    ''' Pairs a field name with an alias, fixed at construction and handed to SetSourceSQL as an
    ''' array.
    ''' </summary>
    Public Structure PrimaryKey
        Private keyFieldName As String
        Private keyAliasName As String
        Public ReadOnly Property FieldName() As String
            Get
                Return keyFieldName
            End Get
        End Property
        Public ReadOnly Property AliasName() As String
            Get
                Return keyAliasName
            End Get
        End Property
        Public Sub New(ByVal fieldName As String, ByVal aliasName As String)
            keyFieldName = fieldName
            keyAliasName = aliasName
        End Sub

    End Structure

    ''' <summary>
    ''' Holds four strings fixed at construction; the entity and each attribute keep their own Rule
    ''' arrays filled through AddRule.
    ''' </summary>
    Public Structure Rule
        Private myName, myDescription, myValue, myAction As String
        Public ReadOnly Property Name() As String
            Get
                Name = myName
            End Get
        End Property
        Public ReadOnly Property Description() As String
            Get
                Description = myDescription
            End Get
        End Property
        Public ReadOnly Property Value() As String
            Get
                Value = myValue.Trim
            End Get
        End Property
        Public ReadOnly Property Action() As String
            Get
                Action = myAction
            End Get
        End Property
        Public Sub New(ByVal name As String, ByVal description As String, ByVal value As String, ByVal action As String)
            myName = name
            myDescription = description
            ' The value is trimmed here and again on read, so passing Nothing makes construction
            ' throw a NullReferenceException.
            myValue = value.Trim
            myAction = action
        End Sub
    End Structure
    ''' <summary>
    ''' Describes one lookup entry added through AddLookup; GetLookupEntities later groups these
    ''' entries by entity.
    ''' </summary>
    Public Structure Lookup
        Private myLookupTable, myEntity, myAttribute, myReturnAttribute As String
        Friend ReadOnly Property LookupTable() As String
            Get
                LookupTable = myLookupTable
            End Get
        End Property
        Friend ReadOnly Property Entity() As String
            Get
                Entity = myEntity
            End Get
        End Property
        Friend ReadOnly Property Attribute() As String
            Get
                Attribute = myAttribute.Trim
            End Get
        End Property
        Friend ReadOnly Property ReturnAttribute() As String
            Get
                ReturnAttribute = myReturnAttribute.Trim
            End Get
        End Property
        Friend Sub New(ByVal lookupTable As String, ByVal entity As String, ByVal attribute As String, ByVal returnAttribute As String)

            myLookupTable = lookupTable
            myEntity = entity
            ' Both attribute names are trimmed at construction, so neither may be Nothing.
            myAttribute = attribute.Trim
            myReturnAttribute = returnAttribute.Trim

        End Sub
    End Structure
    ''' <summary>
    ''' Connection settings for one call type; the entity keeps one copy for insert and one for
    ''' update, chosen by SetWS.
    ''' </summary>
    Friend Structure Webservice
        Private myName As String
        Private myLogin As String
        Private myPassword As String
        Private myApplication As String
        Private myServerURL As String
        Private myMethod As String

        Friend ReadOnly Property Method() As String
            Get
                Method = myMethod
            End Get
        End Property
        Friend ReadOnly Property Name() As String
            Get
                Name = myName
            End Get
        End Property
        Friend ReadOnly Property Login() As String
            Get
                Login = myLogin
            End Get
        End Property
        Friend ReadOnly Property Password() As String
            Get
                Password = myPassword
            End Get
        End Property
        Friend ReadOnly Property ApplicationName() As String
            Get
                ApplicationName = myApplication
            End Get
        End Property
        Friend ReadOnly Property ServerURL() As String
            Get
                ServerURL = myServerURL
            End Get
        End Property
        Friend Sub New(ByVal name As String, ByVal login As String, ByVal pwd As String, _
                       ByVal appName As String, ByVal serverURL As String, ByVal method As String)
            myName = name
            myLogin = login
            myPassword = pwd
            myApplication = appName
            myServerURL = serverURL
            myMethod = method
        End Sub
    End Structure

    ''' <summary>
    ''' Carries what target and source attributes share: name, alias, data type with size, a
    ''' position ID, optional lookup data and rules.
    ''' </summary>
    Public MustInherit Class clsAttribute

        ''' <summary>
        ''' Describes how an attribute value is resolved through another entity; SourceValue is the
        ''' only member that can change after construction.
        ''' </summary>
        Public Structure LookupInfo
            Private myLookupTable, myEntity, myAttribute, myDataType As String
            Private mySize As Integer
            ''' <summary>
            ''' myReturnAttributeSize is a String field filled from an Integer and read back as one;
            ''' Option Strict Off converts both ways implicitly, so 20 round-trips through "20".
            ''' </summary>
            Private myReturnAttribute, myReturnAttributeDataType, myReturnAttributeSize As String
            Private mySourceValue As String
            Public Property SourceValue() As String
                Get
                    SourceValue = mySourceValue
                End Get
                Set(ByVal Value As String)
                    ' Trimmed on set, so assigning Nothing throws.
                    mySourceValue = Value.Trim
                End Set
            End Property
            Public ReadOnly Property LookupTable() As String
                Get
                    LookupTable = myLookupTable
                End Get
            End Property
            Public ReadOnly Property EntityName() As String
                Get
                    EntityName = myEntity
                End Get
            End Property
            Public ReadOnly Property AttributeName() As String
                Get
                    AttributeName = myAttribute
                End Get
            End Property
            Public ReadOnly Property DataType() As String
                Get
                    DataType = myDataType
                End Get
            End Property
            Public ReadOnly Property Size() As Integer
                Get
                    Size = mySize
                End Get
            End Property
            Public ReadOnly Property ReturnAttribute() As String
                Get
                    ' Reading trims the stored name, so this needs a LookupInfo built by the
                    ' constructor rather than a default value.
                    ReturnAttribute = myReturnAttribute.Trim
                End Get
            End Property
            Public ReadOnly Property ReturnAttributeDatatype() As String
                Get
                    ReturnAttributeDatatype = myReturnAttributeDataType
                End Get
            End Property
            Public ReadOnly Property ReturnAttributeSize() As Integer
                Get
                    ReturnAttributeSize = myReturnAttributeSize
                End Get
            End Property
            Friend Sub New(ByVal tableName As String, ByVal entityName As String _
                           , ByVal attributeName As String, ByVal dataType As String _
                           , ByVal size As Integer, ByVal returnAttributeName As String _
                           , ByVal returnAttributeDatatype As String, ByVal returnAttributeSize As Integer)
                myLookupTable = tableName
                myEntity = entityName
                myAttribute = attributeName
                myDataType = dataType
                mySize = size
                myReturnAttribute = returnAttributeName
                myReturnAttributeDataType = returnAttributeDatatype
                myReturnAttributeSize = returnAttributeSize
            End Sub
        End Structure

       
        Private myName As String
        Private myAlias As String
        Private myDescription As String
        Private myDataType As String
        Private myDataTypeSize As Integer
        ''' <summary>
        ''' Position of the attribute in the owning entity's array, set by clsEntity.AddAttribute
        ''' and read back by the FromID functions.
        ''' </summary>
        Private myID As Integer
        ''' <summary>
        ''' Stays a default structure until SetLookup is called.
        ''' </summary>
        Private myLookup As LookupInfo
        ''' <summary>
        ''' Grows one slot per AddRule call and is Nothing until the first rule.
        ''' </summary>
        Private myRules() As Rule

        Public ReadOnly Property Rules() As Rule()
            Get
                Rules = myRules
            End Get
        End Property
        Public ReadOnly Property DataType() As String
            Get
                Return myDataType
            End Get
        End Property
         Public ReadOnly Property DataTypeSize() As Integer
            Get
                Return myDataTypeSize
            End Get
        End Property
        Public Property Description() As String
            Get
                Return myDescription
            End Get
            Set(ByVal value As String)
                myDescription = value
            End Set
        End Property
        Public ReadOnly Property Name() As String
            Get
                Return myName
            End Get
        End Property
        Public ReadOnly Property [Alias]() As String
            Get
                Return myAlias
            End Get
        End Property
         Public Property ID() As Integer
            Get
                Return myID
            End Get
            Set(ByVal value As Integer)
                myID = value
            End Set
        End Property
        ''' <summary>
        ''' LookupInfo is a value type, so this returns a copy; changes to SourceValue must go
        ''' through LookupSourceValue to persist.
        ''' </summary>
        Public ReadOnly Property LookupData() As LookupInfo
            Get
                Return myLookup
            End Get
        End Property
        Public Property LookupSourceValue() As String
            Get
                Return myLookup.SourceValue
            End Get
            Set(ByVal value As String)
                ' Writes into the stored field rather than into a copy; the value is trimmed here
                ' and again by the structure's setter.
                myLookup.SourceValue = value.Trim
            End Set
        End Property
        ''' <summary>
        ''' Lookup data and rules start empty; subclasses pass name, alias, size and data type
        ''' straight through.
        ''' </summary>
        Friend Sub New(ByVal Name As String, ByVal aliasName As String, ByVal size As Integer, ByVal dataType As String)
            myName = Name
            myAlias = aliasName
            myDataType = dataType
            myDataTypeSize = size
        End Sub
        Friend Sub SetLookup(ByVal lookup As LookupInfo)
            myLookup = lookup
        End Sub
        ''' <summary>
        ''' Grows the array by one with ReDim Preserve: with no rules key is 0 and the array gets
        ''' length 1; with three rules key is 3 and the new rule lands at index 3.
        ''' </summary>
        Friend Sub AddRule(ByVal rule As Rule)
            Dim key As Integer = 0
            If Not IsNothing(myRules) Then
                key = myRules.Length
            End If
            ReDim Preserve myRules(key)
            myRules(key) = rule
        End Sub
    End Class

    ''' <summary>
    ''' Adds what writing a value to the target needs: mode, required flag, default, picklist name,
    ''' lookup flag, fill-to-size padding and the linked source attribute.
    ''' </summary>
    Public Class clsTargetAttribute
        Inherits clsAttribute
        ''' <summary>
        ''' Pad direction and pad character that DoFillToSize applies.
        ''' </summary>
        Enum FillToSizeEnum
            none = 0
            spaces_after = 1
            spaces_before = 2
            zeroes_after = 3
            zeroes_before = 4
        End Enum

        Private mySourceAttrbute As clsSourceAttribute
        ''' <summary>
        ''' The entity's filters compare this case-insensitively with "i" (insert), "u" (update) and
        ''' "iu" (both), so every attribute they visit must have a mode.
        ''' </summary>
        Private myMode As String = Nothing
        Private isRequired As Boolean
        Private myDefaultValue As String
        Private myPicklistName As String
        Private bolIsLookup As Boolean = False
        ''' <summary>
        ''' Defaults to none, so DoFillToSize returns fitting values unchanged unless padding is
        ''' set.
        ''' </summary>
        Private myFillToSize As FillToSizeEnum = FillToSizeEnum.none
        Public Property FillToSize() As FillToSizeEnum
            Get
                'Fills a value to the size specified in the mapping.
                Return (myFillToSize)
            End Get
            Set(ByVal value As FillToSizeEnum)
                myFillToSize = value
            End Set
        End Property
          Public Property IsLookup() As Boolean
            Get
                Return bolIsLookup
            End Get
            Set(ByVal value As Boolean)
                bolIsLookup = value
            End Set
        End Property
        Public Property PickListName() As String
            Get
                Return myPicklistName
            End Get
            Set(ByVal value As String)
                myPicklistName = value
            End Set
        End Property
        Public ReadOnly Property DefaultValue() As String
            Get
                Return myDefaultValue
            End Get
        End Property

        Public ReadOnly Property Required() As Boolean
            Get
                Return isRequired
            End Get
        End Property
        Public ReadOnly Property Mode() As String
            Get
                Return myMode
            End Get
        End Property
        Public ReadOnly Property SourceAttribute() As clsSourceAttribute
            Get
                Return mySourceAttrbute
            End Get
        End Property

        ''' <summary>
        ''' Mode, default value and required flag are fixed here; the source attribute and lookup
        ''' flag are set later.
        ''' </summary>
        Friend Sub New(ByVal Name As String, ByVal aliasName As String, ByVal size As Integer, ByVal dataType As String, ByVal mode As String, ByVal defaultValue As String, ByVal Required As Boolean)
            MyBase.New(Name, aliasName, size, dataType)

            myMode = mode
            isRequired = Required
            myDefaultValue = defaultValue
        End Sub
        ''' <summary>
        ''' Links the source attribute whose Name GetAttributeSourcefield reports for this target.
        ''' </summary>
        Friend Sub AddSourceAttribute(ByVal sourceAttribute As clsSourceAttribute)
            mySourceAttrbute = sourceAttribute
        End Sub

        ''' <summary>
        ''' Values longer than DataTypeSize raise an exception showing original and cut text, with
        ''' inner message "to_large"; shorter values are padded to DataTypeSize per FillToSize.
        ''' Example: size 5 with zeroes_before turns "42" into "00042"; with none, "42" stays "42".
        ''' </summary>
        Public Function DoFillToSize(ByVal value As String) As String
            Dim OrigValue As String = value
            If Me.DataTypeSize < value.Length Then
                ' The truncated text only goes into the exception message; no truncated value is
                ' returned.
                value = value.Substring(0, Me.DataTypeSize)
                Throw New Exception("To large value!" & vbCrLf & "Attr: " & Name & "(" & Me.DataTypeSize & ")" & " Orig. value: " & OrigValue & " Trunkated: " & value, New Exception("to_large"))
            End If
            ' A value already at DataTypeSize passes through each Pad call unchanged.
            Select Case myFillToSize
                Case FillToSizeEnum.spaces_after
                    value = value.PadRight(Me.DataTypeSize, " "c)
                Case FillToSizeEnum.spaces_before
                    value = value.PadLeft(Me.DataTypeSize, " "c)
                Case FillToSizeEnum.zeroes_after
                    value = value.PadRight(Me.DataTypeSize, "0"c)
                Case FillToSizeEnum.zeroes_before
                    value = value.PadLeft(Me.DataTypeSize, "0"c)
            End Select
            Return (value)
        End Function

    End Class

    ''' <summary>
    ''' Adds nothing to clsAttribute; it stands for the side a value is read from.
    ''' </summary>
    Public Class clsSourceAttribute
        Inherits clsAttribute
        Friend Sub New(ByVal Name As String, ByVal aliasName As String, ByVal size As Integer, ByVal dataType As String)
            MyBase.New(Name, aliasName, size, dataType)
        End Sub
    End Class

    ''' <summary>
    ''' Target attributes in the order added; each element's ID equals its index.
    ''' </summary>
    Private myAttributes() As clsTargetAttribute = Nothing
    Private myName As String
    Private myWSInsert, myWSUpdate As Webservice
    ''' <summary>
    ''' Lookup entries in the order added, possibly several per entity.
    ''' </summary>
    Private myLookups() As Lookup = Nothing
    Private mySourceSQL As String
    Private myRules() As Rule
    Private myCheckExistansSQL As String
    ''' <summary>
    ''' Filled by SetSourceSQL together with the source SQL and keys.
    ''' </summary>
    Private myMatchDateField As String = Nothing
    Private myMatchDatValue As String = Nothing
    Private mySyncObj As String = Nothing
    ''' <summary>
    ''' Stays -1 until TransferOrderNo is assigned.
    ''' </summary>
    Private myTransferOrder As Integer = -1
    Private myKeys() As PrimaryKey
    Public Property SyncObject() As String
        Get
            Return mySyncObj
        End Get
        Set(ByVal value As String)
            mySyncObj = value
        End Set
    End Property
    Public ReadOnly Property PrimaryKeys() As PrimaryKey()
        Get
            PrimaryKeys = myKeys
        End Get
    End Property
    Public Property MatchDateValue() As String
        Get
            Return myMatchDatValue
        End Get
        Set(ByVal value As String)
            myMatchDatValue = value
        End Set
    End Property
    Public ReadOnly Property MatchDateField() As String
        Get
            Return myMatchDateField
        End Get
    End Property
    Public ReadOnly Property Rules() As Rule()
        Get
            Rules = myRules
        End Get

    End Property
    Public ReadOnly Property TargetAttributes() As clsTargetAttribute()
        Get
            TargetAttributes = myAttributes
        End Get
    End Property
    Public Property TransferOrderNo() As Integer
        Get
            TransferOrderNo = myTransferOrder
        End Get
        Set(ByVal value As Integer)
            myTransferOrder = value
        End Set
    End Property
    Public ReadOnly Property SourceSQL() As String
        Get
            Return (mySourceSQL)
        End Get
    End Property

    ''' <summary>
    ''' As the default property, entity("Insert") returns the insert method. The type is matched
    ''' case-insensitively; anything other than insert or update gives Nothing, as does a web
    ''' service never set through SetWS.
    ''' </summary>
    Default Public ReadOnly Property WSMethod(ByVal type As String) As String
        Get
            Dim retValue As String = Nothing
            Select Case type.ToLower
                Case "insert" : retValue = myWSInsert.Method
                Case "update" : retValue = myWSUpdate.Method
            End Select
            Return retValue
        End Get
    End Property
    ''' <summary>
    ''' Uses the same insert/update selection as WSMethod.
    ''' </summary>
    Public ReadOnly Property WSServerURL(ByVal type As String) As String
        Get
            Dim retValue As String = Nothing
            Select Case type.ToLower
                Case "insert" : retValue = myWSInsert.ServerURL
                Case "update" : retValue = myWSUpdate.ServerURL
            End Select
            Return retValue
        End Get
    End Property
    Public ReadOnly Property WSPassword(ByVal type As String) As String
        Get
            Dim retValue As String = Nothing
            Select Case type.ToLower
                Case "insert" : retValue = myWSInsert.Password
                Case "update" : retValue = myWSUpdate.Password
            End Select
            Return retValue
        End Get
    End Property
    Public ReadOnly Property WSLogin(ByVal type As String) As String
        Get
            Dim retValue As String = Nothing
            Select Case type.ToLower
                Case "insert" : retValue = myWSInsert.Login
                Case "update" : retValue = myWSUpdate.Login
            End Select
            Return retValue
        End Get
    End Property
    Public ReadOnly Property WSName(ByVal type As String) As String
        Get
            Dim retValue As String = Nothing
            Select Case type.ToLower
                Case "insert" : retValue = myWSInsert.Name
                Case "update" : retValue = myWSUpdate.Name
            End Select
            Return retValue
        End Get
    End Property
    ''' <summary>
    ''' Declared without a type, so under Option Strict Off this returns an Object holding the
    ''' string.
    ''' </summary>
    Public ReadOnly Property WSApplicationName(ByVal type As String)
        Get
            Dim retValue As String = Nothing
            Select Case type.ToLower
                Case "insert" : retValue = myWSInsert.ApplicationName
                Case "update" : retValue = myWSUpdate.ApplicationName
            End Select
            Return retValue
        End Get
    End Property

    Public ReadOnly Property CheckExistansSQL() As String
        Get
            CheckExistansSQL = myCheckExistansSQL
        End Get
    End Property
    Public ReadOnly Property Name() As String
        Get
            Name = myName
        End Get
    End Property
    ''' <summary>
    ''' Private parameterless constructor makes every instance, subclasses included, go through
    ''' New(name).
    ''' </summary>
    Private Sub New()

    End Sub
    ''' <summary>
    ''' Only the name is set here; everything else comes from the Friend Add and Set methods.
    ''' </summary>
    Friend Sub New(ByVal Name As String)

        myName = Name

    End Sub

    ''' <summary>
    ''' Returns four parallel arrays (entities, attributes, lookup tables, return attributes), index
    ''' k describing the same lookup in each. Only the first lookup per entity is kept: lookups for
    ''' A, B, A give entity = {A, B}, A's details coming from the first A. With no lookups the outer
    ''' array still has four elements, all Nothing.
    ''' </summary>
    Public Function GetLookupEntities() As String()()
        Dim attribute() As String = Nothing
        Dim entity() As String = Nothing
        Dim lookupTable() As String = Nothing
        Dim ReturnAttribute() As String = Nothing
        Dim result(3)() As String
        If Not IsNothing(myLookups) Then
            If myLookups.Length <> 0 Then
                Dim k As Integer = 0
                For i As Integer = 0 To myLookups.Length - 1
                    Dim newEntity As Boolean = False
                    If IsNothing(entity) Then
                        newEntity = True
                    Else
                        ' Array.IndexOf uses String equality, so entity names differing only in
                        ' case count as different entities.
                        If Array.IndexOf(entity, myLookups(i).Entity) < 0 Then
                            newEntity = True
                        End If
                    End If
                    If newEntity Then
                        ' All four arrays grow together so their indexes stay aligned.
                        ReDim Preserve entity(k), attribute(k), lookupTable(k), ReturnAttribute(k)
                        entity(k) = myLookups(i).Entity
                        attribute(k) = myLookups(i).Attribute
                        lookupTable(k) = myLookups(i).LookupTable
                        ReturnAttribute(k) = myLookups(i).ReturnAttribute
                        k += 1
                    End If
                Next
            End If
        End If
        If Not IsNothing(entity) Then
            result(0) = entity
            result(1) = attribute
            result(2) = lookupTable
            result(3) = ReturnAttribute
        End If
        Return result
    End Function
    ''' <summary>
    ''' Case-insensitive name match returning the first hit or Nothing; the loop reads myAttributes
    ''' directly, so at least one attribute must have been added.
    ''' </summary>
    Public Function GetAttribut(ByVal attributeName As String) As clsAttribute
        Dim attribute As clsAttribute = Nothing
        For Each attribute In myAttributes
            If attribute.Name.ToLower = attributeName.ToLower Then
                Return (attribute)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns seven strings for the first attribute matching case-insensitively: entity,
    ''' attribute, data type, size, return attribute, its data type and its size, numbers converted
    ''' to text. The matched attribute needs lookup data from SetLookup; Nothing comes back when no
    ''' name matches.
    ''' </summary>
    Public Function GetLookupAttributeDetails(ByVal AttributeName As String) As String()
        Dim result As String() = Nothing
        Dim attribute As clsAttribute

        For Each attribute In myAttributes
            If attribute.Name.ToLower = AttributeName.ToLower Then
                With attribute.LookupData
                    ReDim result(6)
                    result(0) = .EntityName
                    result(1) = .AttributeName
                    result(2) = .DataType
                    result(3) = .Size
                    result(4) = .ReturnAttribute
                    result(5) = .ReturnAttributeDatatype
                    result(6) = .ReturnAttributeSize
                End With
                Exit For
            End If
        Next
        Return (result)
    End Function

    ''' <summary>
    ''' Each [source:Name] token is swapped for the Name column of the matching row in dsSource.
    ''' That row is found through the primary key of the same-named table, using dr's "__Zalnozaid"
    ''' value, so the table must have a primary key. Every token must be closed by "]". Single
    ''' quotes are doubled for SQL literals. Example: Name = ab'c turns '[source:Name]' into
    ''' 'ab''c'.
    ''' </summary>
    Public Function ReplaceSourceVariables(ByVal stringToSearch As String, ByVal dr As DataRow, ByRef dsSource As DataSet)
        ' Replaces all [source:*] variables found with data from source record data
        Dim varPos As Integer
        ' Starting at -1 makes the first IndexOf search begin at position 0.
        Dim cAfterValue As Integer = -1
        Dim bolDone As Boolean
        Dim cName As String
        Dim CVariable As String
        Dim drSource As DataRow
        Const cString = "[source:"

        If stringToSearch.Contains(cString) Then

            bolDone = False
            varPos = 0
            Do Until bolDone
                'Find next occurance of [source:
                cAfterValue = stringToSearch.IndexOf(cString, cAfterValue + 1)
                If cAfterValue < 0 Then
                    bolDone = True
                Else
                    'Find the next occurance of ]
                    varPos = stringToSearch.IndexOf("]", cAfterValue)
                    ' Example: in "x [source:A] y" the token starts at 2 and "]" sits at 11, so
                    ' the substring of length 10 is "[source:A]" and cName becomes "A".
                    CVariable = stringToSearch.Substring(cAfterValue, varPos - cAfterValue + 1)
                    'Get the attribute name from ths
                    cName = CVariable.Replace(cString, "")
                    cName = cName.Replace("]", "")
                    ' The source row is looked up again for every token, keyed by dr's
                    ' "__Zalnozaid" value in the table named like dr's table.
                    drSource = dsSource.Tables(dr.Table.TableName).Rows.Find(New Object() {dr("__Zalnozaid")})
                    ' String.Replace swaps every copy of this token at once, so a repeated token
                    ' is filled in a single pass.
                    stringToSearch = stringToSearch.Replace(CVariable, drSource(cName).ToString.Replace("'", "''"))
                End If
            Loop
        End If

        Return stringToSearch
    End Function

    Friend ReadOnly Property Attributes() As clsTargetAttribute()
        Get
            Attributes = myAttributes
        End Get
    End Property
    ''' <summary>
    ''' Gives Friend code the whole insert structure, unlike the per-field WS properties.
    ''' </summary>
    Friend ReadOnly Property WSInsert() As Webservice
        Get
            WSInsert = myWSInsert
        End Get
    End Property
    Friend ReadOnly Property WSUpdate() As Webservice
        Get
            WSUpdate = myWSUpdate
        End Get
    End Property

    Friend Sub AddCheckExistansSQL(ByVal sql As String)
        myCheckExistansSQL = sql
    End Sub
    ''' <summary>
    ''' Source SQL, match date field and key list are always replaced together.
    ''' </summary>
    Friend Sub SetSourceSQL(ByVal sql As String, ByVal matchDateField As String, ByVal keys() As PrimaryKey)
        mySourceSQL = sql
        myMatchDateField = matchDateField
        myKeys = keys
    End Sub
    Friend Sub AddRule(ByVal rule As Rule)
        Dim key As Integer = 0
        If Not IsNothing(myRules) Then
            key = myRules.Length
        End If
        ReDim Preserve myRules(key)
        myRules(key) = rule
    End Sub
    ''' <summary>
    ''' Several lookups per entity are kept here; GetLookupEntities is where they collapse to one
    ''' per entity.
    ''' </summary>
    Friend Sub AddLookup(ByVal lookup As Lookup)
        Dim key As Integer = 0
        If Not IsNothing(myLookups) Then
            key = myLookups.Length
        End If
        ReDim Preserve myLookups(key)
        myLookups(key) = lookup
    End Sub
    ''' <summary>
    ''' The type is matched case-insensitively; any other type is ignored without error.
    ''' </summary>
    Friend Sub SetWS(ByVal type As String, ByVal ws As Webservice)
        Select Case type.ToLower
            Case "insert" : myWSInsert = ws
            Case "update" : myWSUpdate = ws
        End Select
    End Sub

    ''' <summary>
    ''' Sets each attribute's ID to its index, which the FromID functions rely on: the third
    ''' attribute added gets ID 2 and is read back as myAttributes(2).
    ''' </summary>
    Friend Sub AddAttribute(ByVal attribute As clsTargetAttribute)
        Dim key As Integer = 0
        If Not IsNothing(myAttributes) Then
            key = myAttributes.Length
        End If
        ReDim Preserve myAttributes(key)
        myAttributes(key) = attribute
        myAttributes(key).ID = key

    End Sub

    ''' <summary>
    ''' Case-insensitive match on Name returning the first hit's data type; Nothing when none
    ''' matches or no attributes exist.
    ''' </summary>
    Public Function GetAttributeDatatype(ByVal AttributeName As String) As String
        Dim elementVR As String = Nothing
        If IsNothing(myAttributes) Then
            Return elementVR
        End If
        For Each att As clsTargetAttribute In myAttributes
            If att.Name.ToLower = AttributeName.ToLower Then
                elementVR = att.DataType
                Exit For
            End If
        Next
        Return elementVR
    End Function
    ''' <summary>
    ''' Insert takes attributes with mode "i" or "iu", update those with "u" or "iu". The result
    ''' keeps one slot per attribute, so slots after the matches stay Nothing: modes i, u, iu asked
    ''' for insert give {alias1, alias3, Nothing}.
    ''' </summary>
    Public Function GetAttributeAliasNames(ByVal type As String) As String()
        Dim result As String()
        Dim c As Integer = 0
        If IsNothing(myAttributes) Then
            Return Nothing
        End If
        ReDim result(myAttributes.Length - 1)
        For Each att As clsTargetAttribute In myAttributes
            If type.ToLower = "insert" And (att.Mode.ToLower = "i" Or (att.Mode.ToLower = "iu")) Then
                result(c) = att.Alias
                c += 1
            ElseIf type.ToLower = "update" And (att.Mode.ToLower = "u" Or att.Mode.ToLower = "iu") Then
                result(c) = att.Alias
                c += 1
            End If
        Next
        Return result
    End Function
    ''' <summary>
    ''' Same mode filter and slot layout as GetAttributeAliasNames, but reports each target's linked
    ''' source attribute name, so every matching attribute needs AddSourceAttribute called first.
    ''' </summary>
    Public Function GetAttributeSourcefield(ByVal type As String) As String()
        Dim result As String()
        Dim c As Integer = 0
        If IsNothing(myAttributes) Then
            Return Nothing
        End If
        ReDim result(myAttributes.Length - 1)
        For Each att As clsTargetAttribute In myAttributes
            If type.ToLower = "insert" And (att.Mode.ToLower = "i" Or (att.Mode.ToLower = "iu")) Then
                result(c) = att.SourceAttribute.Name
                c += 1
            ElseIf type.ToLower = "update" And (att.Mode.ToLower = "u" Or att.Mode.ToLower = "iu") Then
                result(c) = att.SourceAttribute.Name
                c += 1
            End If
        Next

        Return (result)

    End Function

    ''' <summary>
    ''' Returns the rules of the first attribute matching case-insensitively; Nothing when no
    ''' attribute matches or it has no rules.
    ''' </summary>
    Public Function GetAttributeRules(ByVal attributeName As String) As Rule()
        Dim attribute As clsAttribute = Nothing
        Dim attrRules() As Rule = Nothing
        Dim attr As clsAttribute
        'Get the attribute and return rules for the attribute
        For Each attr In myAttributes
            If attributeName.ToLower = attr.Name.ToLower Then
                attribute = attr
                Exit For
            End If
        Next
        If Not IsNothing(attribute) Then
            attrRules = attribute.Rules
        End If
        Return (attrRules)
    End Function

    ''' <summary>
    ''' Same mode filter, but the array is cut back to the matches: modes i, u, iu asked for update
    ''' give {name2, name3}. Nothing when no attribute matches or none exist.
    ''' </summary>
    Public Function GetAttributeNames(ByVal type As String) As String()
        Dim elementVR As String() = Nothing
        Dim i As Integer = 0
        If Not IsNothing(myAttributes) Then
            ReDim elementVR(myAttributes.Length - 1)
            For Each att As clsTargetAttribute In myAttributes
                If type.ToLower = "insert" And (att.Mode.ToLower = "i" Or att.Mode.ToLower = "iu") Then
                    elementVR(i) = att.Name
                    i += 1
                ElseIf type.ToLower = "update" And (att.Mode.ToLower = "u" Or att.Mode.ToLower = "iu") Then
                    elementVR(i) = att.Name
                    i += 1
                End If
            Next
        End If

        If i = 0 Then
            Return Nothing
        End If
        ' ReDim Preserve to 0 To i - 1 drops the unused trailing slots.
        ReDim Preserve elementVR(0 To i - 1)
        Return elementVR
    End Function
    ''' <summary>
    ''' Lists only Required attributes that fit the mode, growing the array one slot per match so it
    ''' has no empty slots; Nothing when none qualify.
    ''' </summary>
    Public Function GetAttributeKeys(ByVal type As String) As String()
        Dim elementVR As String() = Nothing
        If Not IsNothing(myAttributes) Then

            Dim i As Integer = 0
            For Each att As clsTargetAttribute In myAttributes
                If att.Required Then
                    If type.ToLower = "insert" And (att.Mode.ToLower = "i" Or att.Mode.ToLower = "iu") Then
                        ReDim Preserve elementVR(i)
                        elementVR(i) = att.Name
                        i += 1
                    ElseIf type.ToLower = "update" And (att.Mode.ToLower = "u" Or att.Mode.ToLower = "iu") Then
                        ReDim Preserve elementVR(i)
                        elementVR(i) = att.Name
                        i += 1

                    End If
                End If
            Next
        End If
        Return elementVR
    End Function
    ''' <summary>
    ''' Integer IDs go into a String array through implicit conversion under Option Strict Off, so
    ''' ID 2 becomes "2"; unused trailing slots stay Nothing as in GetAttributeAliasNames.
    ''' </summary>
    Public Function GetAttributeIDs(ByVal type As String) As String()
        Dim result As String()
        Dim c As Integer = 0
        If IsNothing(myAttributes) Then
            Return Nothing
        End If
        ReDim result(myAttributes.Length - 1)
        For Each att As clsTargetAttribute In myAttributes
            If type.ToLower = "insert" And (att.Mode.ToLower = "i" Or att.Mode.ToLower = "iu") Then
                result(c) = att.ID
                c += 1
            ElseIf type.ToLower = "update" And (att.Mode.ToLower = "u" Or att.Mode.ToLower = "iu") Then
                result(c) = att.ID
                c += 1
            End If
        Next
        Return result
    End Function
    ''' <summary>
    ''' Same filter, order and slot layout as GetAttributeAliasNames, so position c here describes
    ''' the same attribute as position c there.
    ''' </summary>
    Public Function GetAttributesDataType(ByVal type As String) As String()
        Dim elementVR As String()
        Dim i As Integer = 0
        If IsNothing(myAttributes) Then
            Return Nothing
        End If
        ReDim elementVR(myAttributes.Length - 1)
        For Each att As clsTargetAttribute In myAttributes
            If type.ToLower = "insert" And (att.Mode.ToLower = "i" Or att.Mode.ToLower = "iu") Then
                elementVR(i) = att.DataType
                i += 1
            ElseIf type.ToLower = "update" And (att.Mode.ToLower = "u" Or att.Mode.ToLower = "iu") Then
                elementVR(i) = att.DataType
                i += 1
            End If
        Next

        Return elementVR
    End Function

    ''' <summary>
    ''' ID is the array index from AddAttribute; an ID outside 0 to count - 1 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Function GetAttributAliasNameFromID(ByVal ID As Integer) As String
        Return (myAttributes(ID).Alias)
    End Function
    Public Function _GetAttributNameFromID(ByVal ID As Integer) As String
        Return (myAttributes(ID).Name)
    End Function
    Public Function GetAttributeDefaultValue(ByVal id As Integer) As String
        Return (myAttributes(id).DefaultValue)
    End Function
    ''' <summary>
    ''' The Boolean flag is returned converted to String, "True" or "False".
    ''' </summary>
    Public Function IsAttributeRequired(ByVal ID As Integer) As String
        Return (myAttributes(ID).Required)
    End Function
End Class
