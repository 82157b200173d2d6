' Fills the attribute grid for the selected main object and handles the form's startup trial
' check. SearchForAttributes picks its source from HiddenMainObjectDirection: for "import" it
' reads entity metadata from the CRM metadata web service, and otherwise it reads the column
' structure of the external ODBC table. Each attribute or column becomes one row with its type,
' size, nullability, lookup target, icon and a tooltip summary, and the rows are sorted by name.
' Connection settings come from myProject, and searchIsOn is raised for the length of a search. On
' load, a splash dialog runs first, then the trial check, which may show the demo dialog.
Imports System.Windows.Forms
Imports System.CodeDom.Compiler
Imports System.Media
Imports System.Resources
Imports System.Data.Odbc
Imports System.ComponentModel
Imports System.Data
Imports System.Math
Imports System.Net
Imports System.Security.Cryptography

Imports System.Windows.Forms.DataGridViewCellEventArgs
Imports System.Windows.Forms.DataGrid
Imports System.Drawing



Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks that a SQL Server database can be reached with Windows integrated security by opening
    ''' the connection and closing it at once. It returns True if Open succeeds and False on any
    ''' exception, and it shows no message. The wait cursor is restored on both paths, so a failed
    ''' test leaves the UI usable.
    ''' </summary>
    Private Function getDataTestBySQL(ByVal databaseServer As String, ByVal databaseName As String) As Boolean
        Dim sqlDataAdapter As System.Data.SqlClient.SqlDataAdapter
        Dim sqlDataConn As System.Data.SqlClient.SqlConnection
        sqlDataConn = New System.Data.SqlClient.SqlConnection("Data Source=" & databaseServer & ";Initial Catalog=" & databaseName & ";Integrated Security=SSPI")
        Dim sqlDataTable As New DataTable
        sqlDataAdapter = New System.Data.SqlClient.SqlDataAdapter
        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Reaching Open without an exception is the whole test; the adapter and table are
            ' never filled.
            sqlDataConn.Open()
            sqlDataConn.Close()
        Catch sqle As Exception
            Me.Cursor = oldCursor
            sqlDataConn.Close()
            Return False
        End Try
        Me.Cursor = oldCursor
        getDataTestBySQL = True
    End Function

    ''' <summary>
    ''' Runs sqlQuery against an ODBC DSN and returns the result as a DataTable. Credentials are
    ''' added only when userName is given; otherwise the DSN's own settings are used. On any error
    ''' the message is shown and the method still returns a table, which is empty if Open failed, so
    ''' callers cannot tell an error from an empty result.
    ''' </summary>
    Function getDataTableByDSN(ByVal sqlQuery As String, ByVal dsnName As String, Optional ByVal userName As String = "", Optional ByVal password As String = "") As DataTable
        Dim sqlDataConn As New OdbcConnection()
        Dim oldCursor As Cursor = Me.Cursor
        Dim sqlDataTable As New DataTable
        Dim sqlDataAdapter As New OdbcDataAdapter
        Me.Cursor = Cursors.WaitCursor
        Try
            ' With a user name of "sa" and a password of "x", the string becomes
            ' "DSN=<name>;UID=sa;PWD=x". An empty password is still sent as "PWD=".
            If Not String.IsNullOrEmpty(userName) Then
                sqlDataConn.ConnectionString = "DSN=" & dsnName & ";UID=" & userName & ";PWD=" & password & ""
            Else
                sqlDataConn.ConnectionString = "DSN=" & dsnName
            End If
            sqlDataConn.Open()
            sqlDataAdapter.SelectCommand = New OdbcCommand(sqlQuery, sqlDataConn)
            sqlDataAdapter.Fill(sqlDataTable)
            sqlDataConn.Close()
        Catch sqle As Exception
            Me.Cursor = oldCursor
            ' The cursor is restored before the modal message box so the user does not see a wait
            ' cursor while reading the error.
            MsgBox(sqle.Message, MsgBoxStyle.Information, "Error")
            sqlDataConn.Close()
        End Try
        Me.Cursor = oldCursor
        Return sqlDataTable
    End Function

    ''' <summary>
    ''' Both the search button and other callers of the Friend SearchForAttributes share one code
    ''' path.
    ''' </summary>
    Private Sub BtnAttrSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAttrSearch.Click
        SearchForAttributes()
    End Sub

    ''' <summary>
    ''' Returns a comma-joined list of every entity referenced by a relationship whose referencing
    ''' attribute equals attributeName. For example, matches to account and contact give
    ''' "account,contact", and no match gives "". The metadata lookup lowercases entityName. Errors
    ''' are shown in a message box and produce "".
    ''' </summary>
    Function getLookupEntities(ByVal entityName As String, ByVal attributeName As String) As String
        Try
            Dim entityMetadata1 As MsCrmMetadataService.EntityMetadata
            Dim myMetadataService As New MsCrmMetadataService.MetadataService
            Dim lookupEntity As String
            lookupEntity = ""
            myMetadataService.Url = myProject.getConnectionParameter("main", "metadata_webservice")
            myMetadataService.Credentials = System.Net.CredentialCache.DefaultCredentials
            myMetadataService.PreAuthenticate = True
            entityMetadata1 = myMetadataService.RetrieveEntityMetadata(entityName.ToLower, MsCrmMetadataService.EntityFlags.All)
            Dim foundLookup As Integer = 0
            ' Unlike the Lookup case in SearchForAttributes, where the last match wins, this
            ' collects all matches.
            For Each RelationshipMetadata1 As MsCrmMetadataService.RelationshipMetadata In entityMetadata1.ReferencesFrom
                If RelationshipMetadata1.ReferencingAttribute = attributeName Then
                    lookupEntity = lookupEntity & RelationshipMetadata1.ReferencedEntity & ","
                End If
            Next
            If Not (String.IsNullOrEmpty(lookupEntity)) Then
                ' Strips the trailing comma that the loop appends after each entity; the guard
                ' avoids calling Substring with a length of -1 when nothing matched.
                lookupEntity = lookupEntity.Substring(0, lookupEntity.Length - 1)
            End If
            Return lookupEntity
        Catch sqlXMLExceptions As Exception
            MsgBox(sqlXMLExceptions.Message, MsgBoxStyle.Information, "Error")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds DataGridAttrSearch from scratch for HiddenMainObjectName. The outer Try shows any
    ''' failure as a message, and searchIsOn is still reset afterwards. The tab switch at the end
    ''' happens only when the whole search succeeds.
    ''' </summary>
    Friend Sub SearchForAttributes()
        Dim found As Boolean
        found = False
        ' The flag stays True until the last line so that other handlers can tell the grid is
        ' being repopulated.
        searchIsOn = True
        Dim sqlDatatable As DataTable
        Dim entityMetadata1 As MsCrmMetadataService.EntityMetadata
        Dim myMetadataService As MsCrmMetadataService.MetadataService
        Dim attributeMetadata1 As MsCrmMetadataService.AttributeMetadata
        Try
            LblSearchResult.Visible = False
            DataGridAttrSearch.Rows.Clear()
            ' "import" reads the CRM entity metadata, and any other direction reads the external
            ' ODBC table structure. The two branches fill the same grid columns with differently
            ' typed values.
            If HiddenMainObjectDirection.Text = "import" Then
                myMetadataService = New MsCrmMetadataService.MetadataService
                myMetadataService.Url = myProject.getConnectionParameter("main", "metadata_webservice")
                myMetadataService.Credentials = System.Net.CredentialCache.DefaultCredentials
                myMetadataService.PreAuthenticate = True
                ' The entity name is lowercased before the metadata request, and EntityFlags.All
                ' requests the relationship data as well, which the lookup cases need.
                entityMetadata1 = myMetadataService.RetrieveEntityMetadata(HiddenMainObjectName.Text.ToLower, MsCrmMetadataService.EntityFlags.All)
                DataGridAttrSearch.Rows.Clear()
                ' Only this branch shows the no-result label for an empty source; an ODBC table
                ' with no columns just leaves the grid empty.
                If entityMetadata1.Attributes.Length = 0 Then
                    LblSearchResult.Visible = True
                Else
                    For I As Integer = 0 To entityMetadata1.Attributes.Length - 1
                        attributeMetadata1 = entityMetadata1.Attributes(I)
                        ' OWNINGUSER and OWNINGTEAM never get a grid row, whatever their create or
                        ' update flags are.
                        If attributeMetadata1.Name.ToString.ToUpper <> "OWNINGUSER" And attributeMetadata1.Name.ToString.ToUpper <> "OWNINGTEAM" Then
                            Dim maxValue As Integer = 0
                            Dim minValue As Integer = 0
                            Dim precision As Integer = 0
                            Dim requiredLevel As String = Nothing
                            Dim defaultValue As String = Nothing
                            Dim lookupEntity As String = Nothing
                            Dim attributeObjectTypeCode As String = Nothing
                            ' If reading the type-specific metadata throws, for example when a
                            ' numeric conversion overflows, the row is still added below. It keeps
                            ' any values already set, and requiredLevel stays Nothing, so no
                            ' colour is applied and isNullable becomes True.
                            Try
                                Select Case attributeMetadata1.Type
                                    Case MsCrmMetadataService.AttributeType.Decimal
                                        Dim decimalMetadata As MsCrmMetadataService.DecimalAttributeMetadata = attributeMetadata1
                                        ' Decimal bounds are converted with Convert.ToInt32, which
                                        ' rounds to the nearest integer and throws if the value is
                                        ' outside the Integer range.
                                        maxValue = Convert.ToInt32(decimalMetadata.MaxValue)
                                        minValue = Convert.ToInt32(decimalMetadata.MinValue)
                                        precision = decimalMetadata.Precision
                                        defaultValue = decimalMetadata.DefaultValue
                                    Case MsCrmMetadataService.AttributeType.Float
                                        Dim floatMetadata As MsCrmMetadataService.FloatAttributeMetadata = attributeMetadata1
                                        maxValue = floatMetadata.MaxValue
                                        minValue = floatMetadata.MinValue
                                        precision = floatMetadata.Precision
                                        defaultValue = floatMetadata.DefaultValue
                                    Case MsCrmMetadataService.AttributeType.Integer
                                        Dim integerMetadata As MsCrmMetadataService.IntegerAttributeMetadata = attributeMetadata1
                                        maxValue = integerMetadata.MaxValue
                                        minValue = integerMetadata.MinValue
                                        defaultValue = integerMetadata.DefaultValue
                                    Case MsCrmMetadataService.AttributeType.Money
                                        Dim moneyMetadata As MsCrmMetadataService.MoneyAttributeMetadata = attributeMetadata1
                                        precision = moneyMetadata.Precision
                                        defaultValue = moneyMetadata.DefaultValue
                                    Case MsCrmMetadataService.AttributeType.String
                                        Dim stringMetadata As MsCrmMetadataService.StringAttributeMetadata = attributeMetadata1
                                        ' For strings, the maximum length takes the maxValue slot,
                                        ' so the DataSize column and the "Max size" tooltip line
                                        ' show the length for text and the upper bound for
                                        ' numbers.
                                        maxValue = stringMetadata.MaxLength
                                        defaultValue = stringMetadata.DefaultValue
                                    Case MsCrmMetadataService.AttributeType.Lookup
                                        Dim RelationshipMetadata1 As Integer = 0
                                        ' If several relationships use this attribute, the last
                                        ' match overwrites the earlier ones, so only one entity
                                        ' name is stored.
                                        For Each RelationshipMetadata As MsCrmMetadataService.RelationshipMetadata In entityMetadata1.ReferencesFrom
                                            If RelationshipMetadata.ReferencingAttribute = attributeMetadata1.Name Then
                                                lookupEntity = RelationshipMetadata.ReferencedEntity
                                            End If
                                        Next
                                    Case MsCrmMetadataService.AttributeType.Owner
                                        For Each RelationshipMetadata As MsCrmMetadataService.RelationshipMetadata In entityMetadata1.ReferencesFrom
                                            ' The owner case does not check the attribute name: it
                                            ' takes systemuser if any relationship of the entity
                                            ' references systemuser, and otherwise leaves
                                            ' lookupEntity as Nothing.
                                            If RelationshipMetadata.ReferencedEntity = "systemuser" Then
                                                lookupEntity = RelationshipMetadata.ReferencedEntity
                                            End If
                                        Next
                                    Case MsCrmMetadataService.AttributeType.PartyList
                                        For Each RelationshipMetadata As MsCrmMetadataService.RelationshipMetadata In entityMetadata1.ReferencesFrom
                                            If RelationshipMetadata.ReferencingAttribute = attributeMetadata1.Name Then
                                                lookupEntity = RelationshipMetadata.ReferencedEntity
                                            End If
                                        Next
                                    Case MsCrmMetadataService.AttributeType.Customer
                                        For Each RelationshipMetadata As MsCrmMetadataService.RelationshipMetadata In entityMetadata1.ReferencesFrom
                                            If RelationshipMetadata.ReferencingAttribute = attributeMetadata1.Name Then
                                                lookupEntity = RelationshipMetadata.ReferencedEntity
                                            End If
                                        Next
                                End Select
                                requiredLevel = attributeMetadata1.RequiredLevel.ToString
                                found = True
                            Catch e As Exception
                                found = False
                            End Try

                            ' Only attributes that can be set on create or on update are listed;
                            ' read-only system fields drop out here.
                            If (attributeMetadata1.ValidForCreate = True Or attributeMetadata1.ValidForUpdate = True) Then
                                ' add record to grid
                                LblSearchResult.Visible = False
                                Dim rowIndex As Integer = DataGridAttrSearch.Rows.Add(1)
                                Dim isRequired As Boolean = False
                                ' Values other than the listed levels, and Nothing after a
                                ' metadata error, match no case, so the name keeps the default
                                ' colour and isRequired stays False.
                                Select Case requiredLevel
                                    ' Both Required and Recommended set isRequired, and the inverse
                                    ' of that value is what goes into the isNullable column.
                                    Case "SystemRequired", "Required"
                                        DataGridAttrSearch.Rows(rowIndex).Cells("attrName").Style.ForeColor = Color.Red
                                        isRequired = True
                                    Case "Recommended"
                                        DataGridAttrSearch.Rows(rowIndex).Cells("attrName").Style.ForeColor = Color.DarkRed
                                        isRequired = True
                                    Case "ReadOnly"
                                        DataGridAttrSearch.Rows(rowIndex).Cells("attrName").Style.ForeColor = Color.DarkGray
                                        isRequired = False
                                End Select
                                Dim crmAttrDisplayName As String = attributeMetadata1.DisplayName
                                Dim crmAttrDescription As String = attributeMetadata1.Description
                                ' The fallbacks are used only in the tooltip text. The attrAlias
                                ' cell below still gets the raw DisplayName, which may be empty.
                                If String.IsNullOrEmpty(crmAttrDisplayName) Then
                                    crmAttrDisplayName = attributeMetadata1.Name
                                End If
                                If String.IsNullOrEmpty(crmAttrDescription) Then
                                    crmAttrDescription = "No description"
                                End If
                                DataGridAttrSearch.Rows(rowIndex).Cells("attrName").Value = attributeMetadata1.Name
                                DataGridAttrSearch.Rows(rowIndex).Cells("attrAlias").Value = attributeMetadata1.DisplayName
                                ' The entity columns take the combo box text rather than
                                ' HiddenMainObjectName, which was used to fetch the metadata.
                                DataGridAttrSearch.Rows(rowIndex).Cells("EntityId").Value = ComboBoxEntities.Text.ToLower
                                DataGridAttrSearch.Rows(rowIndex).Cells("EntityName").Value = ComboBoxEntities.Text.ToLower
                                DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = False
                                DataGridAttrSearch.Rows(rowIndex).Cells("DataType").Value = attributeMetadata1.Type.ToString
                                DataGridAttrSearch.Rows(rowIndex).Cells("DataSize").Value = maxValue
                                ' isNullable is the inverse of isRequired, so Recommended
                                ' attributes are marked not nullable, just like Required ones.
                                DataGridAttrSearch.Rows(rowIndex).Cells("isNullable").Value = Not isRequired
                                ' Primary keys are greyed after the required-level colouring, so
                                ' this colour always wins for them.
                                If attributeMetadata1.Type = MsCrmMetadataService.AttributeType.PrimaryKey Then
                                    DataGridAttrSearch.Rows(rowIndex).Cells("attrName").Style.ForeColor = Color.DarkGray
                                End If
                                DataGridAttrSearch.Rows(rowIndex).Cells("lookupObjType").Value = lookupEntity
                                DataGridAttrSearch.Rows(rowIndex).Cells("IsUnique").Value = False
                                Dim myPlus As String = crmAttrDisplayName & ": " & crmAttrDescription & vbNewLine & "Type: " & attributeMetadata1.Type.ToString
                                ' The bounds lines are added only for a positive maxValue. For
                                ' example, a string with a length of 100 adds "Max size: 100" and
                                ' "Min size: 0", while money attributes, whose maxValue is always
                                ' 0, show neither.
                                If maxValue > 0 Then
                                    myPlus = myPlus & vbNewLine & "Max size: " & maxValue & vbNewLine & "Min size: " & minValue
                                End If
                                myPlus = myPlus & vbNewLine & "Required level: " & requiredLevel
                                If (Not String.IsNullOrEmpty(defaultValue)) Then
                                    myPlus = myPlus & vbNewLine & "Default value: " & defaultValue
                                End If

                                If attributeMetadata1.Type = MsCrmMetadataService.AttributeType.Lookup Then
                                    myPlus = myPlus & vbNewLine & "Lookup entity: " & lookupEntity
                                End If
                                ' The same summary serves as the name cell's tooltip and as the
                                ' description cell's value.
                                DataGridAttrSearch.Rows(rowIndex).Cells("attrName").ToolTipText = myPlus
                                DataGridAttrSearch.Rows(rowIndex).Cells("attrDescr").Value = myPlus
                                ' The icon is chosen from the attribute type. State and Status
                                ' share the picklist icon, and every type not listed gets PicKey's
                                ' error image. Customer, Owner and Lookup also set IsLookUp to
                                ' True, overriding the False written earlier.
                                Select Case attributeMetadata1.Type
                                    Case MsCrmMetadataService.AttributeType.PrimaryKey
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicKey.Image
                                    Case MsCrmMetadataService.AttributeType.Customer
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicAccount.Image
                                        DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = True
                                    Case MsCrmMetadataService.AttributeType.Owner
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicOwner.Image
                                        DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = True
                                    Case MsCrmMetadataService.AttributeType.Lookup
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicLink.Image
                                        DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = True
                                    Case MsCrmMetadataService.AttributeType.Picklist
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicList.Image
                                    Case MsCrmMetadataService.AttributeType.PartyList
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicParty.Image
                                    Case MsCrmMetadataService.AttributeType.State
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicList.Image
                                    Case MsCrmMetadataService.AttributeType.Status
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicList.Image
                                    Case Else
                                        DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicKey.ErrorImage
                                End Select
                            End If
                        End If
                    Next
                    ' Sorting happens once after all rows are added, so the row indexes used
                    ' inside the loop stay valid while it runs.
                    DataGridAttrSearch.Sort(DataGridAttrSearch.Columns.Item("attrName"), System.ComponentModel.ListSortDirection.Ascending)
                End If
            Else
                ' The structure query selects every column of the table named in
                ' HiddenMainObjectName. It uses the DSN, user name and password stored under the
                ' "external" connection settings.
                sqlDatatable = getDataTableStructureByDSN("select * from " & HiddenMainObjectName.Text, myProject.getConnectionParameter("external", "odbc"), myProject.getConnectionParameter("external", "username"), myProject.getConnectionParameter("external", "password"))
                If sqlDatatable.Columns.Count > 0 Then
                    For Each sqlColumn As DataColumn In sqlDatatable.Columns
                        ' A failure inside one column's block is swallowed. A row that was already
                        ' added keeps whatever cells were set, and the loop continues with the
                        ' next column.
                        Try
                            Dim rowIndex As Integer = DataGridAttrSearch.Rows.Add(1)
                            DataGridAttrSearch.Rows(rowIndex).Cells("attrName").Value = sqlColumn.ColumnName
                            DataGridAttrSearch.Rows(rowIndex).Cells("attrAlias").Value = sqlColumn.ColumnName
                            DataGridAttrSearch.Rows(rowIndex).Cells("EntityId").Value = HiddenMainObjectName.Text
                            DataGridAttrSearch.Rows(rowIndex).Cells("EntityName").Value = HiddenMainObjectName.Text
                            DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = False
                            DataGridAttrSearch.Rows(rowIndex).Cells("DataType").Value = sqlColumn.DataType.Name
                            DataGridAttrSearch.Rows(rowIndex).Cells("DataSize").Value = sqlColumn.MaxLength
                            ' Here nullability comes straight from AllowDBNull, and the tooltip's
                            ' "Required" value is its inverse.
                            DataGridAttrSearch.Rows(rowIndex).Cells("isNullable").Value = sqlColumn.AllowDBNull
                            ' In this branch lookupObjType holds the Boolean False, whereas the
                            ' CRM branch stores an entity name string or Nothing.
                            DataGridAttrSearch.Rows(rowIndex).Cells("lookupObjType").Value = False
                            DataGridAttrSearch.Rows(rowIndex).Cells("IsUnique").Value = False
                            Dim isRequired As Boolean = False
                            If Not sqlColumn.AllowDBNull Then
                                isRequired = True
                            End If
                            Dim columnInfo As String = sqlColumn.ColumnName & vbNewLine & "Type: " & sqlColumn.DataType.Name & vbNewLine & "Max size: " & sqlColumn.MaxLength & vbNewLine & "Required: " & isRequired
                            DataGridAttrSearch.Rows(rowIndex).Cells("attrName").ToolTipText = columnInfo
                            DataGridAttrSearch.Rows(rowIndex).Cells("attrDescr").Value = columnInfo
                            ' The match is against the .NET type name of the column, so common
                            ' names such as String or Int32 fall to Case Else and get the error
                            ' image.
                            Select Case sqlColumn.DataType.Name
                                Case "PrimaryKey"
                                    DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicKey.Image
                                Case "Customer"
                                    DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicAccount.Image
                                    DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = True
                                Case "Owner"
                                    DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicOwner.Image
                                    DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = True
                                Case "Lookup"
                                    DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicLink.Image
                                    DataGridAttrSearch.Rows(rowIndex).Cells("IsLookUp").Value = True
                                Case "Picklist"
                                    DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicList.Image
                                Case "PartyList"
                                    DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicParty.Image
                                Case Else
                                    DataGridAttrSearch.Rows(rowIndex).Cells("pic").Value = PicKey.ErrorImage
                            End Select
                        Catch columnEx As Exception
                        End Try
                    Next
                    DataGridAttrSearch.Sort(DataGridAttrSearch.Columns.Item("attrName"), System.ComponentModel.ListSortDirection.Ascending)
                End If
            End If
            MsCrmMetadata.Dispose()
            ' The grid's tab is brought forward only when no exception occurred above.
            TabControlBrowser.SelectedTab = TabPageAttExp
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        searchIsOn = False

    End Sub

    ''' <summary>
    ''' Runs once when the form loads: it records the entity grid's default selection colour, lets
    ''' the form see key presses before its controls, shows the splash screen modally, and then runs
    ''' the trial check in validate mode.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myIsAdaptor(0) = CStr(1)
        oldColorHighlight = DataGridEntityAttr.RowsDefaultCellStyle.SelectionBackColor
        KeyPreview = True
        My.Forms.SplashScreen.ShowDialog()
        FormMain_ValidateDemo(True)
    End Sub

    Private Sub FormMain_ValidateDemo(Optional ByVal validate As Boolean = True)
        ' The trial logic runs only when no license key is stored in the registry; with a key
        ' present, nothing is shown.
        Dim licenseKey As String = GetRegLicense()
        If String.IsNullOrEmpty(licenseKey) Then
            Dim daysLeft As Integer = 0
            ' The install date is kept as a file time string in the product's key under
            ' LocalMachine. It is written on the first run and then read back, so later runs count
            ' from that first day.
            Dim installDate As String = GetRegValue(Microsoft.Win32.RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "01")
            If String.IsNullOrEmpty(installDate) Then
                If Me.WriteToRegistry(Microsoft.Win32.RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "01", DateTime.Today.ToFileTime()) Then
                    installDate = GetRegValue(Microsoft.Win32.RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "01")
                End If
            End If
            ' The trial lasts 30 days from the stored date. For example, an install 10 days ago
            ' gives 30 - 10 = 20 days left.
            daysLeft = (DateTime.FromFileTime(CLng(installDate)).AddDays(30) - DateTime.Today).Days
            Dim minDate As String = CStr(DateTime.Today.AddDays(-5).ToFileTime())
            ' Values below 0, when the trial has expired, and values above 30, when the stored
            ' date lies in the future, are both treated as 0 days left.
            If daysLeft < 0 Or daysLeft > 30 Then
                daysLeft = 0
            End If
            ' And binds tighter than Or, so this reads as (daysLeft = 0 And Not validate) Or
            ' validate. With validate True, which is how the load handler calls it, the demo
            ' dialog always appears; with False, it appears only when no days remain.
            If daysLeft = 0 And Not validate Or validate Then
                My.Forms.FormDemoInfo.DaysLeft = daysLeft
                My.Forms.FormDemoInfo.ShowDialog()
            End If
        End If
    End Sub

    Private Sub FormMain_ValidateLic(Optional ByVal result As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.Cancel)
    End Sub

    ''' <summary>
    ''' The handler is wired to CellDoubleClick, so a double-click anywhere in a cell, not only on
    ''' its content, passes the row to SelectAttribute.
    ''' </summary>
    Private Sub DataGridAttrSearch_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridAttrSearch.CellDoubleClick
        SelectAttribute()
    End Sub

End Class
