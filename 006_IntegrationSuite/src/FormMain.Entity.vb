' Implements the entity side of the main mapping form: creating, loading, saving and deleting
' mapped objects, and editing their attribute grid. The current object's name, alias, PK and
' direction are held in the hidden text boxes, and every handler reads them. Entity_Get fills the
' form from the project and ends in Entity_SetCE. Entity_Set copies the form back into the
' project, and saving then writes the project XML file. Entity_SetCE rebuilds the
' existence-condition grid by taking apart the stored existence SQL. Most of these methods catch
' and discard exceptions, so a failure leaves the form partly updated rather than stopping.
Imports System.Xml
Imports System.Web.Services.Protocols
Imports IntegrationSuite.clsMappingProject

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns the select-list columns whose text holds qbx_pk or qbx_modifiedon. Commas inside
    ''' parentheses are masked during the scan, so a function call such as isnull(a,b) stays as one
    ''' column when the list is split.
    ''' </summary>
    Function getPKfieldsFromSql(ByVal sqlQuery As String) As String()


        Dim sqlWherePart As String = ""
        Dim sqlSelectPart As String = ""
        ' The next free slot in strPkArray, counting the key columns found so far.
        Dim ArrayIndex As Integer = 0
        ' Parenthesis depth; the scan treats a comma or the word "from" as top level only when
        ' this is zero.
        Dim ParenthesisCounter As Integer = 0
        Dim strPkArray() As String

        Dim position As Integer = 0
        ' For Each walks the string as it was when the loop began, even after sqlQuery is
        ' reassigned below. position is kept as the index of the same character within the growing
        ' string.
        For Each currentChar As Char In sqlQuery

            Select Case currentChar
                Case "("

                    ParenthesisCounter += 1

                Case ")"
                    ParenthesisCounter -= 1
                Case Else
                    If ParenthesisCounter > 0 And currentChar = "," Then
                        ' Swaps the nested comma for the nine-character marker QBX_COMMA, so the
                        ' string grows by eight. The extra 8 here and the 1 at the end of the loop
                        ' keep position on the next original character.
                        sqlQuery = sqlQuery.Substring(0, position) & "QBX_COMMA" & sqlQuery.Substring(position + 1)
                        position += 8
                    ElseIf ParenthesisCounter = 0 And sqlQuery.Substring(position, 4).ToLower = "from" AndAlso New System.Text.RegularExpressions.Regex("\G\bfrom\b", System.Text.RegularExpressions.RegexOptions.IgnoreCase).IsMatch(sqlQuery, position) Then
                        ' The column list is the text between the first seven characters and the
                        ' top-level word "from".
                        sqlSelectPart = sqlQuery.Substring(7, position - 7)
                        sqlWherePart = sqlQuery.Substring(position + 4)
                        sqlWherePart = sqlWherePart.Substring(sqlWherePart.ToLower.IndexOf("where") + 6)
                        Exit For
                    End If
            End Select
            position += 1
        Next

        ' Only top-level commas are left at this point, so each piece is one column expression.
        ' Example: "select a.x_qbx_pk, isnull(bQBX_COMMAc) as d " splits into two pieces.
        Dim splitPK() As String = sqlSelectPart.Split(",")
        sqlSelectPart = ""
        sqlWherePart = ""
        Dim PK As String
        Dim Obj As String

        ' The array starts with one slot, and each match adds one more before filling index
        ' ArrayIndex. The result therefore always ends with one unfilled slot: two key columns
        ' give a length of 3, and no key columns give a single Nothing.
        ReDim strPkArray(0)

        For i = 0 To splitPK.Length - 1
            ' Restores the masked commas and removes surrounding whitespace and line breaks,
            ' giving the column text that is stored.
            PK = splitPK(i).Replace("QBX_COMMA", ",").Trim.Replace(vbCrLf, "")
            sqlSelectPart = sqlSelectPart & (PK) & vbCrLf
            Obj = splitPK(i)


            ' The test runs on the raw piece and needs an index above zero, so a marker at the
            ' very first character of a piece is not counted.
            If Obj.ToLower.LastIndexOf("qbx_pk") > 0 Or Obj.ToLower.LastIndexOf("qbx_modifiedon") > 0 Then
                ReDim Preserve strPkArray(strPkArray.Length)

                strPkArray.SetValue(PK, ArrayIndex)
                ArrayIndex += 1
                sqlWherePart = sqlWherePart & PK & vbCrLf
            End If

        Next

        Return strPkArray

    End Function

    ''' <summary>
    ''' Opens the export or the import mapping dialog, depending on the direction of the object now
    ''' loaded. Any value other than "export", including empty, opens the import dialog.
    ''' </summary>
    Private Sub ToolStripButtonEntAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEntAdd.Click

        If HiddenMainObjectDirection.Text = "export" Then
            NewExportMapping()
        Else
            NewImportMapping()
        End If

    End Sub


    ''' <summary>
    ''' Saves the open object before the dialog starts, so edits are not lost when a different
    ''' mapping is picked.
    ''' </summary>
    Private Sub NewImportMapping()
        'Assign new entity to save previous entity information
        If HiddenMainObjectName.Text <> "" Then Entity_Set(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)
        LoadTreeViewFromXmlFile(myProject.XmlFilePath & myProject.TempXmlFileName, TreeViewMappings)
        ' Hands the dialog the metadata web service setting of the "main" connection; the dialog
        ' is shown modally right after.
        FormNewImportMapping.CrmMetaDataService = myProject.getConnectionParameter("main", "metadata_webservice")
        FormNewImportMapping.ShowDialog()
    End Sub

    Private Sub NewExportMapping()
        FormNewExportMapping.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the object whose name and direction are in the hidden fields; Entity_Delete asks for
    ''' confirmation first.
    ''' </summary>
    Private Sub ToolStripButtonEntDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEntDel.Click

        Dim Entity As New entity
        Entity_Delete(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)

    End Sub

    ''' <summary>
    ''' Saves the open object and then the whole project file. A missing existence condition only
    ''' produces a warning; the save still goes ahead.
    ''' </summary>
    Private Sub ToolStripButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSaveProj.Click
        Try
            If HiddenMainObjectName.Text <> "" Then
                If ExistenceSql.Text = "" Then
                    MsgBox("The ""check existence in target"" conditions are not set for this object! This must be set before any bulk load operation are runned, or a service are deployed!", MsgBoxStyle.Information, "Information")
                End If
                Entity_Set(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)
            End If
            myProject.XmlFile_Save()
        Catch ex As Exception
            ' Any failure in Entity_Set or XmlFile_Save is reported here. The tree is reloaded
            ' afterwards whether or not the save worked.
            MsgBox("Could not save " & HiddenMainObjectName.Text & vbCrLf & "Error: " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        LoadTreeViewFromXmlFile(myProject.XmlFilePath & myProject.TempXmlFileName, TreeViewMappings)
    End Sub

    ''' <summary>
    ''' Writes the form's current values for one object into the project, then refreshes the
    ''' existence-condition controls from what was written. Exceptions are swallowed, but the
    ''' mapping tree is still reloaded.
    ''' </summary>
    Sub Entity_Set(ByVal name As String, ByVal direction As String)
        Dim Entity As New entity
        Dim Attribute As New entity.attribute
        TestLicense()
        Try
            ' Commits any cell edit still open in the attribute grid before values are read.
            DataGridEntityAttr.EndEdit()
            Entity.EntityAlias = HiddenMainObjectAlias.Text
            Entity.EntityPK = HiddenMainObjectPK.Text
            Entity.EntityName = HiddenMainObjectName.Text
            Entity.SourceSql = TextBoxMainSourceSql.Text
            Entity.EntityDescr = LblMainObjectDesc.Text
            Entity.ExistenceSql = ExistenceSql.Text
            Entity.SourceSqlModDate = HiddenSourceModDate.Text
            Entity.OppSyncObj = ComboOppSyncObj.Text
            Entity.Mowex_InsertMethodName = Mowex_InsertMethodName.Text
            Entity.Mowex_InsertWsName = Mowex_InsertWsName.Text
            Entity.Mowex_UpdateMethodName = Mowex_UpdateMethodName.Text
            Entity.Mowex_UpdateWsName = Mowex_UpdateWsName.Text
            Entity.Mowex_TableName = Movex_TableName.Text
            ' The name and direction arguments pick the object to store. EntityName itself comes
            ' from the hidden name field.
            Entity.Entity_Set(name, direction, myProject)

            ' Rebuilds the sync combos and condition grid from the entity just stored, so the form
            ' matches the saved state.
            Entity_SetCE(Entity)
        Catch ex As Exception
        End Try
        LoadTreeViewFromXmlFile(myProject.XmlFilePath & myProject.TempXmlFileName, TreeViewMappings)
    End Sub

    ''' <summary>
    ''' Loads one object into the form: labels, hidden fields, conflict rules, attribute grid and
    ''' existence conditions, in that order. PKcheck controls the missing-key warning, and
    ''' reloadEntity controls whether the import tab is brought forward.
    ''' </summary>
    Sub Entity_Get(ByVal name As String, ByVal direction As String, Optional ByVal PKcheck As Boolean = True, Optional ByVal reloadEntity As Boolean = True)

        Dim Entity As New entity
        Dim Attribute As New entity.attribute

        Try
            ' The sync group is shown only for Integration projects; Entity_SetCE applies the same
            ' rule again.
            If myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then

                SyncGroupBox.Visible = True

            Else
                SyncGroupBox.Visible = False
            End If
            Entity.Entity_Get(name, direction, myProject)
            'reload entity data
            If direction = "import" Then

                LblTargetSystemAlias.Text = """" & myProject.MainConnectionName & """ as import target"
                LblImpTargetHeader.Text = myProject.getConnectionParameter("main", "system_alias")
                LblMainObjectName.Text = "Import : " & Entity.EntityAlias & " (" & Entity.EntityName & ")"
            Else

                LblTargetSystemAlias.Text = """" & myProject.ExtConnectionName & """ as export target"
                LblImpTargetHeader.Text = myProject.getConnectionParameter("external", "system_alias")
                LblMainObjectName.Text = "Export : " & Entity.EntityAlias & " (" & Entity.EntityName & ")"
            End If
            ' These hidden fields are the shared state that the save, delete and attribute
            ' handlers read later.
            HiddenMainObjectName.Text = Entity.EntityName
            HiddenMainObjectPK.Text = Entity.EntityPK
            HiddenMainObjectAlias.Text = Entity.EntityAlias
            HiddenMainObjectDirection.Text = Entity.Direction
            HiddenOppSyncObj.Text = Entity.OppSyncObj
            LblMainObjectDesc.Text = Entity.EntityDescr
            TextBoxMainSourceSql.Text = Entity.SourceSql
            ExistenceSql.Text = Entity.ExistenceSql
            HiddenSourceModDate.Text = Entity.SourceSqlModDate
            Mowex_InsertMethodName.Text = Entity.Mowex_InsertMethodName
            Mowex_InsertWsName.Text = Entity.Mowex_InsertWsName
            Mowex_UpdateMethodName.Text = Entity.Mowex_UpdateMethodName
            Mowex_UpdateWsName.Text = Entity.Mowex_UpdateWsName
            Movex_TableName.Text = Entity.Mowex_TableName

            Dim rulesTable As New DataTable
            Dim rulesRow As DataRow
            rulesTable = Entity_MiscNode_Get("rules", name)
            ' Defaults before stored rules are applied: no match gives index 0, and one match or
            ' several matches give index 1. A rule that is absent or has an unknown value keeps
            ' its default.
            ComboConflictRuleNo.SelectedIndex = 0
            ComboConflictRuleYes.SelectedIndex = 1
            ComboConflictRuleMulti.SelectedIndex = 1

            For Each rulesRow In rulesTable.Rows

                ' Column 1 holds the rule name, compared in lower case. Column 3 holds the action,
                ' compared exactly as stored.
                Select Case rulesRow(1).tolower

                    Case "rule_no"

                        ' The "no match" combo has no update entry, so its indexes differ from the
                        ' other two combos.
                        Select Case rulesRow(3)
                            Case "insert"
                                ComboConflictRuleNo.SelectedIndex = 0
                            Case "skip_object"
                                ComboConflictRuleNo.SelectedIndex = 1
                            Case "stop_execution"
                                ComboConflictRuleNo.SelectedIndex = 2
                        End Select

                    Case "rule_yes"

                        Select Case rulesRow(3)
                            Case "insert"
                                ComboConflictRuleYes.SelectedIndex = 0
                            Case "update"
                                ComboConflictRuleYes.SelectedIndex = 1
                            Case "skip_object"
                                ComboConflictRuleYes.SelectedIndex = 2
                            Case "stop_execution"
                                ComboConflictRuleYes.SelectedIndex = 3
                        End Select

                    Case "rule_multi"

                        Select Case rulesRow(3)
                            Case "insert"
                                ComboConflictRuleMulti.SelectedIndex = 0
                            Case "update"
                                ComboConflictRuleMulti.SelectedIndex = 1
                            Case "skip_object"
                                ComboConflictRuleMulti.SelectedIndex = 2
                            Case "stop_execution"
                                ComboConflictRuleMulti.SelectedIndex = 3
                        End Select

                End Select
            Next

            ' Parses the source SQL into source column entries before the attribute grid is built
            ' from them.
            getImportSourceAttributesFromSql(TextBoxMainSourceSql.Text)

            Attribute_GetAll(name, direction)
            'force entity objects to load
            If reloadEntity Then

                TabControlMain.SelectedTab = TabPageImport
                TabPageImport.Select()
                DataGridEntityAttr.Focus()
            End If
            Entity_SetCE(Entity)

            ' The warning applies only to import objects; export objects may have an empty PK.
            If HiddenMainObjectDirection.Text = "import" And String.IsNullOrEmpty(HiddenMainObjectPK.Text) And PKcheck Then
                MsgBox("The primary key (PK) information for this entity is missing!" & vbCrLf & vbCrLf &
                    "Please correct this by select this entity in the 'New import mapping' dialog box from the 'Edit' menu." & vbCrLf &
                    "Your data will NOT be affected or lost. Only the PK value will be added to this entity!", MsgBoxStyle.Information, "Information")
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Refills the target, source and sync combos, then takes apart the stored existence SQL. Its
    ''' first selected column goes to the target modification-date combo, and each group of four
    ''' words after "where" becomes one row of the condition grid.
    ''' </summary>
    Private Sub Entity_SetCE(ByVal myEntity As entity)
        Dim i As Integer
        Dim splitText() As String
        Dim removeText As String

        SourceAttributes_LoadCombos()
        TargetAttributes_LoadCombos(myEntity.EntityName)
        SyncObject_LoadCombos(myEntity.Direction)

        DataGridExistConditions.Rows.Clear()

        Dim expSql As String
        Dim objFilter As String
        Dim linkedEnappSql As String = myEntity.ExistenceSql
        Dim colIndex As Integer = 0

        ' colIndex is set here but not read later in this method.
        If HiddenMainObjectDirection.Text = "import" Then
            colIndex = 0
        Else
            colIndex = 2
        End If


        If myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then

            SyncGroupBox.Visible = True

        Else
            SyncGroupBox.Visible = False
        End If

        ' An empty existence SQL leaves the grid cleared and the combos unset.
        If String.IsNullOrEmpty(linkedEnappSql) = False Then
            Try
                expSql = ""
                objFilter = ""


                Dim ParenthesisCounter As Integer = 0
                Dim position As Integer = 0


                ' This uses the same parenthesis-aware scan as getPKfieldsFromSql: nested commas
                ' are masked and the column list ends at the top-level " from ".
                For Each currentChar As Char In linkedEnappSql

                    Select Case currentChar
                        Case "("


                            ParenthesisCounter += 1

                        Case ")"
                            ParenthesisCounter -= 1


                        Case Else
                            If ParenthesisCounter > 0 And currentChar = "," Then
                                linkedEnappSql = linkedEnappSql.Substring(0, position) & "QBX_COMMA" & linkedEnappSql.Substring(position + 1)
                                position += 8

                            ElseIf ParenthesisCounter = 0 And position > 0 AndAlso linkedEnappSql.Substring(position - 1, 6).ToLower = " from " Then
                                expSql = linkedEnappSql.Substring(7, position - 7)
                                objFilter = linkedEnappSql.Substring(position + 4)
                                ' Skips "where" and the single character after it. When there is
                                ' no "where", IndexOf gives -1 and the cut starts at index 5 of
                                ' the text after "from".
                                objFilter = objFilter.Substring(objFilter.ToLower.IndexOf("where") + 6)
                                Exit For
                            End If
                    End Select

                    position += 1
                Next

                ' Separating commas become spaces and quotes are dropped, so a plain split on
                ' spaces gives the words.
                expSql = expSql.Replace(", ", " ").Replace("'", "")

                splitText = expSql.Split(" ")

                ' The first word of the select list is taken as the target modification-date
                ' column.
                ComboTargetModDate.Text = splitText(0)
                ComboSourceModDate.Text = HiddenSourceModDate.Text
                ComboOppSyncObj.Text = myEntity.OppSyncObj

                objFilter = objFilter.Replace(", ", " ").Replace("'", "")
                splitText = objFilter.Split(" ")

                ' Each row uses the words at i, i+1 and i+2, and i += 3 plus the loop step moves
                ' on by four. Example: with 8 words, rows are built from words 0-2 and 4-6.
                For i = 0 To splitText.Length - 1
                    Dim rowIndex As Integer
                    rowIndex = DataGridExistConditions.Rows.Add(1)
                    DataGridExistConditions.Rows(rowIndex).Cells(0).Value = splitText(i).Trim
                    DataGridExistConditions.Rows(rowIndex).Cells(1).Value = splitText(i + 1).Trim
                    ' Drops the first 8 and the last character of the third word; a 12-character
                    ' word keeps its characters at indexes 8 to 10. A word that is too short, or
                    ' an incomplete group at the end, throws, and the empty Catch keeps the rows
                    ' already added.
                    removeText = splitText(i + 2).Substring(8, splitText(i + 2).Length - 9)
                    removeText = removeText.Trim
                    DataGridExistConditions.Rows(rowIndex).Cells(2).Value = removeText
                    i += 3
                Next

            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Copies the source column names already held by the EntAttrSourceName column into the source
    ''' modification-date combo.
    ''' </summary>
    Private Sub SourceAttributes_LoadCombos()

        Dim item As String
        ComboSourceModDate.Items.Clear()
        For Each item In EntAttrSourceName.Items
            ComboSourceModDate.Items.Add(item)
        Next

    End Sub
    ''' <summary>
    ''' Lists the objects of the opposite direction, so an import can be paired with an export and
    ''' the other way round. A direction that is neither value passes an empty string.
    ''' </summary>
    Private Sub SyncObject_LoadCombos(ByVal direction As String)
        Dim ds As DataTable
        Dim sourceObject As String = ""
        Select Case direction
            Case "import"
                sourceObject = "export"
            Case "export"

                sourceObject = "import"
        End Select
        Dim Row As DataRow
        ds = Entities_Get(sourceObject)
        ComboOppSyncObj.Items.Clear()
        ' The blank first entry lets the user choose no paired object.
        ComboOppSyncObj.Items.Add("")
        ' A table with no columns has no rows to read, and the guard also protects the Row(1)
        ' access.
        If ds.Columns.Count > 0 Then
            For Each Row In ds.Rows
                ComboOppSyncObj.Items.Add(Row(1).ToString)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Offers the column names of the object's import attribute table as target modification-date
    ''' choices. The "import" direction is fixed here, whatever the open object's direction.
    ''' </summary>
    Private Sub TargetAttributes_LoadCombos(ByVal myEntityName As String)
        Dim col As System.Data.DataColumn
        Dim ds As DataTable
        ds = EntityAttributes_Get("import", myEntityName)
        ComboTargetModDate.Items.Clear()
        If ds.Columns.Count > 0 Then
            For Each col In ds.Columns
                ComboTargetModDate.Items.Add(col.ColumnName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Replaces a value the grid cannot show with an empty string and flags the cell, instead of
    ''' letting the grid raise its default error dialog.
    ''' </summary>
    Private Sub DataGridExistConditions_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridExistConditions.DataError
        DataGridExistConditions.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ""
        DataGridExistConditions.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "Data error!"
    End Sub

    Private Sub Entity_Delete(ByVal name As String, ByVal direction As String)
        Dim Entity As New entity
        Dim Attribute As New entity.attribute
        If MsgBox(vbCrLf & vbCrLf & "Delete mapped object from your project?" & vbCrLf & HiddenMainObjectAlias.Text & "(" & HiddenMainObjectName.Text & ")" & vbCrLf & vbCrLf, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then

            Entity.Entity_Delete(name, direction, myProject)

            Entity_Close()
            TabControlMain.SelectedTab = TabPageSettings
            LoadTreeViewFromXmlFile(myProject.XmlFilePath & myProject.TempXmlFileName, TreeViewMappings)

        End If
    End Sub

    Private Sub Attribute_Delete(ByVal name As String, ByVal parent As String, ByVal direction As String)

        Dim Entity As New entity
        Dim Attribute As New entity.attribute
        Attribute.Attribute_Delete(name, parent, direction, myProject)
    End Sub
    Private Sub Attribute_GetAll(ByVal parent As String, ByVal direction As String)
        Dim Entity As New entity
        Dim Attribute As New entity.attribute
        Dim NodeList As XmlNode
        Dim i As Integer
        Try
            DataGridEntityAttr.Rows.Clear()
            Entity.Entity_Get(parent, direction, myProject)
            NodeList = Attribute.Attribute_GetAll(parent, direction, myProject)
            For i = 0 To NodeList.ChildNodes.Count - 1
                Attribute.Attribute_Get(NodeList.ChildNodes(i).Attributes("name").Value, parent, direction, myProject)

                DataGridEntityAttr_Set(Entity, Attribute)

            Next
            getImportSourceAttributesFromSql(TextBoxMainSourceSql.Text)
            SearchForAttributes()

        Catch ex As Exception
        End Try

        Update()
    End Sub

    Private Sub ToolStripButtonReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonReload.Click
        LoadTreeViewFromXmlFile(myProject.XmlFilePath & myProject.TempXmlFileName, TreeViewMappings)
    End Sub

    ''' <summary>
    ''' After blanking the bad cell, it stores the row again so the project matches what the grid
    ''' now shows.
    ''' </summary>
    Private Sub DataGridEntityAttr_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridEntityAttr.DataError
        DataGridEntityAttr.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ""
        DataGridEntityAttr.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "Data error!"
        Attribute_Set(e.RowIndex)
    End Sub

    ''' <summary>
    ''' Attribute_Set reads DataGridEntityAttr at the same row index as the search grid's bad cell.
    ''' </summary>
    Private Sub DataGridAttrSearch_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridAttrSearch.DataError
        DataGridAttrSearch.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ""
        DataGridAttrSearch.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "Data error!"
        Attribute_Set(e.RowIndex)
    End Sub

    ''' <summary>
    ''' Each finished cell edit stores the whole row at once.
    ''' </summary>
    Private Sub DataGridEntityAttr_EndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridEntityAttr.CellEndEdit
        Attribute_Set(DataGridEntityAttr.CurrentRow.Index)
    End Sub
    ''' <summary>
    ''' Builds an attribute from one row of the attribute grid, looking cells up by column name, and
    ''' stores it under the open object. Source size, type and description come from the row in
    ''' SourceSqlObjecs whose ObjectName equals this row's source name.
    ''' </summary>
    Private Sub Attribute_Set(ByVal Row As Integer)
        Dim myAttribute As New entity.attribute
        Dim i As Integer = Row
        myAttribute.Direction = HiddenMainObjectDirection.Text
        myAttribute.TargetName = DataGridEntityAttr.Rows(i).Cells("EntAttrName").Value
        myAttribute.TargetDefault = DataGridEntityAttr.Rows(i).Cells("EntAttrDefValue").Value
        myAttribute.TargetSize = DataGridEntityAttr.Rows(i).Cells("EntAttrSize").Value
        myAttribute.TargetType = DataGridEntityAttr.Rows(i).Cells("EntAttrDataType").Value
        myAttribute.TargetNullable = DataGridEntityAttr.Rows(i).Cells("EntAttrIsNullable").Value
        myAttribute.LookupEntity = DataGridEntityAttr.Rows(i).Cells("EntAttrLookupEntityName").Value
        myAttribute.LookUpAttr = DataGridEntityAttr.Rows(i).Cells("EntAttrLookupAttribute").Value
        myAttribute.LookUpReturnAttr = DataGridEntityAttr.Rows(i).Cells("EntAttrLookupReturnAttribute").Value
        myAttribute.IsMatch = DataGridEntityAttr.Rows(i).Cells("EntAttrIsMatch").Value
        myAttribute.Mode = DataGridEntityAttr.Rows(i).Cells("EntAttrMode").Value
        myAttribute.SourceName = DataGridEntityAttr.Rows(i).Cells("EntAttrSourceName").Value

        Dim sourceRow As DataGridViewRow

        For Each sourceRow In SourceSqlObjecs.Rows

            ' The tooltip is cleared on each pass, so a source name with no match ends with an
            ' empty tooltip and no source size or type.
            DataGridEntityAttr.Rows(i).Cells("EntAttrSourceName").ToolTipText = ""

            If sourceRow.Cells("ObjectName").Value = DataGridEntityAttr.Rows(i).Cells("EntAttrSourceName").Value Then
                myAttribute.SourceSize = sourceRow.Cells("ObjectSize").Value
                myAttribute.SourceType = sourceRow.Cells("ObjectType").Value
                DataGridEntityAttr.Rows(i).Cells("EntAttrSourceName").ToolTipText = sourceRow.Cells("objectName").ToolTipText
                myAttribute.SourceDescription = sourceRow.Cells("objectName").ToolTipText
                Exit For
            End If
        Next
        ' Stored under the hidden object name, with the direction set earlier from the hidden
        ' direction field.
        myAttribute.Attribute_Set(HiddenMainObjectName.Text, myProject)
    End Sub

    ''' <summary>
    ''' Writes the lookup into the first selected row and stores it through CurrentRow. Both must
    ''' refer to the same row. Example: entity "acct", return "id", attribute "code" gives " =
    ''' acct.id &lt;-- acct.code = ".
    ''' </summary>
    Sub Lookup_Set(ByVal Attribute As String, ByVal LookupEntity As String, ByVal LookupAttr As String, ByVal LookupReturnAttr As String, ByVal LookupSourceAttr As String)

        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupEntityName").Value = LookupEntity
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupAttribute").Value = LookupAttr
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupReturnAttribute").Value = LookupReturnAttr
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrSourceName").Value = LookupSourceAttr
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrRelationDesc").Value = " = " & LookupEntity & "." & LookupReturnAttr & " <-- " & LookupEntity & "." & LookupAttr & " = "

        Attribute_Set(DataGridEntityAttr.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' Clears the lookup cells of the selected row and stores the change. The source name cell is
    ''' left as it was.
    ''' </summary>
    Sub Lookup_Remove(ByVal Attribute As String)
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupAttribute").Value = ""
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupReturnAttribute").Value = ""
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupEntityId").Value = ""
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupEntityName").Value = ""
        DataGridEntityAttr.SelectedRows(0).Cells("EntAttrRelationDesc").Value = ""

        Attribute_Set(DataGridEntityAttr.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' Returns the project's object table for one direction. SyncObject_LoadCombos reads the name
    ''' from its column 1.
    ''' </summary>
    Function Entities_Get(ByVal direction As String) As DataTable
        Dim myEntitiesTable As New DataTable

        myEntitiesTable = myProject.Entities_Get(direction)
        Return myEntitiesTable

    End Function

End Class
