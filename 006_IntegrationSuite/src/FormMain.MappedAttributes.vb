' Partial form class that links a search grid of attributes (DataGridAttrSearch) to the grid of
' mapped attributes (DataGridEntityAttr). Each mapped row is kept in step with a
' clsMappingProject.entity.attribute, which is stored through Attribute_Get and Attribute_Set
' against myProject. SelectAttribute either writes a lookup attribute onto the selected mapped row
' and opens the lookup dialog through FormLookup_Show, or selects or appends a mapped row for the
' searched attribute. DataGridEntityAttr_Set builds a row from a stored attribute, and the
' double-click handlers send the user to the rules dialog, the lookup dialog or the search tab.
' LoadTreeViewFromXmlFile rebuilds a TreeView from an XML file.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs at least one selected cell in the search grid. The source entity name comes from
    ''' search row 0, not from the selected row, so the lookup test below compares against that
    ''' first row's entity.
    ''' </summary>
    Private Sub SelectAttribute()
        Dim myRow As Integer = DataGridAttrSearch.SelectedCells(0).RowIndex
        Dim myRowSearch As Integer
        Dim mySourceEntity As String = DataGridAttrSearch.Rows(0).Cells("EntityName").Value.ToString
        Dim myDestinationEntity As String
        Dim myLookupEntity As String
        Dim myIndex As Integer
        Dim entAttr As clsMappingProject.entity.attribute
        myDestinationEntity = ""
        myLookupEntity = ""
        'how ever if a lookup attribute is selected then the Destination entity will be:
        If DataGridEntityAttr.SelectedRows.Count = 1 Then
            ' Destination and lookup entity are only filled when exactly one mapped row is
            ' selected; otherwise both stay empty and the method always takes the add-or-select
            ' branch.
            myDestinationEntity = HiddenMainObjectName.Text
            Try
                'and if the lookup attribute is selected which has an entry for EntAttrSourceName
                'and a entry for EntAttrName   then the Destination entity will be the lookup entity name
                myLookupEntity = DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupEntityName").Value.ToString
                ' If the lookup cell holds Nothing, ToString throws before this line and
                ' myLookupEntity stays empty, which also sends control to the add-or-select
                ' branch.
                myRowSearch = DataGridEntityAttr.SelectedCells(0).RowIndex  'use the position of the last click in the DataGrid 
                ' The grid's new-row placeholder has no values, so it is skipped and the
                ' destination stays the main object.
                If myRowSearch <> DataGridEntityAttr.NewRowIndex Then
                    myDestinationEntity = DataGridEntityAttr.Rows(myRowSearch).Cells("EntAttrEntityName").Value.ToString
                    myLookupEntity = DataGridEntityAttr.Rows(myRowSearch).Cells("EntAttrLookupEntityName").Value.ToString
                End If
            Catch ex As Exception

            End Try
        End If
        'If the search value is the same as the DataGridEntityAttr value for the last selected attribute
        'then check for the DataGridEntityAttr with the same EntAttrName and EntAttrEntityName
        'and EntAttrLookupEntityName not null
        If Not String.IsNullOrEmpty(myLookupEntity) And ((mySourceEntity.ToLower <> myDestinationEntity.ToLower And mySourceEntity.ToLower = myLookupEntity.ToLower) Or (mySourceEntity.ToLower = myDestinationEntity.ToLower And mySourceEntity.ToLower = myLookupEntity.ToLower)) Then
            '-----------------------------------------------------
            entAttr = New clsMappingProject.entity.attribute
            ' This branch is taken when the lookup entity is set and equals the source entity,
            ' ignoring case; the two OR terms together make the destination irrelevant. Example:
            ' source "account", lookup "Account", destination "contact" gives the lookup branch.
            ' The stored attribute is loaded by the mapped row's name, the destination entity and
            ' the main object's direction.
            entAttr.Attribute_Get(DataGridEntityAttr.Rows(myRowSearch).Cells("EntAttrName").Value.ToString, myDestinationEntity, HiddenMainObjectDirection.Text, myProject)
            entAttr.LookUpAttr = CStr(DataGridAttrSearch.Rows(myRow).Cells("attrName").Value)
            DataGridEntityAttr.Rows(myRowSearch).Cells("EntAttrLookupAttribute").Value = DataGridAttrSearch.Rows(myRow).Cells("attrName").Value

            ' The dialog reads the grid row, whose lookup attribute cell already holds the new
            ' value.
            FormLookup_Show(myRowSearch)
            ' Runs only after the modal dialog has closed, and saves the loaded attribute, now
            ' with LookUpAttr set, under the destination entity.
            entAttr.Attribute_Set(myDestinationEntity, myProject)

        Else

            '-------------------------------------------------------
            myIndex = -1
            ' Name match ignores case and the last matching row wins. Every row is deselected
            ' along the way, so at most the matched row ends up selected.
            For Each myRow2 As DataGridViewRow In DataGridEntityAttr.Rows
                If myRow2.Cells("EntAttrName").Value.tolower = DataGridAttrSearch.Rows(myRow).Cells("attrName").Value.ToLower Then myIndex = myRow2.Index
                DataGridEntityAttr.Rows(myRow2.Index).Selected = False
            Next

            ' An attribute already mapped is only selected; nothing is added or saved.
            If myIndex > -1 Then
                DataGridEntityAttr.Rows(myIndex).Selected = True

            Else

                entAttr = New clsMappingProject.entity.attribute
                entAttr.Direction = HiddenMainObjectDirection.Text
                ' Rows.Add(1) appends one empty row and returns its index, which every following
                ' cell write uses.
                myIndex = DataGridEntityAttr.Rows.Add(1)


                ' The search grid's data type text is compared with the enum member names.
                ' Relation-like types shade the relation cell, and list types shade the name cell.
                ' Example: "Picklist" gets PicList.Image and a shaded EntAttrName; PrimaryKey
                ' shades nothing.
                Select Case DataGridAttrSearch.Rows(myRow).Cells("datatype").Value
                    Case MsCrmMetadataService.AttributeType.PrimaryKey.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicKey.Image

                    Case MsCrmMetadataService.AttributeType.Customer.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicAccount.Image
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor
                    Case MsCrmMetadataService.AttributeType.State.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicList.Image
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor
                    Case MsCrmMetadataService.AttributeType.Status.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicList.Image
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor

                    Case MsCrmMetadataService.AttributeType.Owner.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicOwner.Image
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor

                    Case MsCrmMetadataService.AttributeType.Lookup.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicLink.Image
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor

                    Case MsCrmMetadataService.AttributeType.PartyList.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicParty.Image
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor

                    Case MsCrmMetadataService.AttributeType.Picklist.ToString
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicList.Image
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor

                    Case Else
                        ' A type that matches no listed member gets the error image as its icon.
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicKey.ErrorImage
                        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor
                End Select


                ' Each search value is copied both into the new grid row and into entAttr, so the
                ' saved attribute matches what the row shows.
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrEntityId").Value = DataGridAttrSearch.Rows(myRow).Cells("EntityId").Value
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrEntityName").Value = DataGridAttrSearch.Rows(myRow).Cells("EntityName").Value

                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Value = DataGridAttrSearch.Rows(myRow).Cells("attrName").Value
                entAttr.TargetName = CStr(DataGridAttrSearch.Rows(myRow).Cells("attrName").Value)
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").ToolTipText = DataGridAttrSearch.Rows(myRow).Cells("attrDescr").Value
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrDescr").Value = DataGridAttrSearch.Rows(myRow).Cells("attrDescr").Value
                entAttr.TargetDescription = CStr(DataGridAttrSearch.Rows(myRow).Cells("attrDescr").Value)
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").ToolTipText = DataGridAttrSearch.Rows(myRow).Cells("attrDescr").Value
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSize").Value = DataGridAttrSearch.Rows(myRow).Cells("DataSize").Value
                entAttr.TargetSize = DataGridAttrSearch.Rows(myRow).Cells("DataSize").Value
                'target Attribute
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrDataType").Value = DataGridAttrSearch.Rows(myRow).Cells("datatype").Value
                entAttr.TargetType = DataGridAttrSearch.Rows(myRow).Cells("DataType").Value
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrIsNullable").Value = DataGridAttrSearch.Rows(myRow).Cells("IsNullable").Value
                entAttr.TargetNullable = DataGridAttrSearch.Rows(myRow).Cells("IsNullable").Value
                ' Both lookup entity cells, the id and the name, receive the lookup entity name.
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupEntityId").Value = DataGridAttrSearch.Rows(myRow).Cells("LookupEntityName").Value
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupEntityName").Value = DataGridAttrSearch.Rows(myRow).Cells("LookupEntityName").Value
                entAttr.LookupEntity = DataGridAttrSearch.Rows(myRow).Cells("LookupEntityName").Value
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicklistItem").Value = DataGridAttrSearch.Rows(myRow).Cells("PicklistItem").Value
                entAttr.PicklistItem = DataGridAttrSearch.Rows(myRow).Cells("PicklistItem").Value

                ' The "..." text marks the rules cell; double-clicking it opens the rules dialog
                ' in DataGridEntityAttr_CellContentDoubleClick.
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRules").Value = "..."

                ' A new row starts as unmatched; DataGridEntityAttr_Set shows PicKey.Image here
                ' only when IsMatch is true.
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicMatch").Value = PicKey.ErrorImage

                ' For lookup attributes, lookupObjType replaces the LookupEntityName value written
                ' above, in entAttr and in both grid cells.
                If DataGridAttrSearch.Rows(myRow).Cells("IsLookUp").Value = True Then
                    entAttr.LookupEntity = DataGridAttrSearch.Rows(myRow).Cells("lookupObjType").Value
                    DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupEntityName").Value = entAttr.LookupEntity
                    DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupEntityId").Value = entAttr.LookupEntity

                End If

                ' The new attribute is saved under the main object's name, not under the search
                ' row's entity.
                entAttr.Attribute_Set(HiddenMainObjectName.Text, myProject)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Each cell is read in its own Try so one empty cell does not skip the rest; a name or
    ''' description cell that is Nothing keeps the value set by the previous call, the other
    ''' cells give an empty string.
    ''' </summary>
    Private Sub FormLookup_Show(ByVal mySelectedAttrRow As Integer)
        'Entity and destination data
        FormLookup.EntityName = HiddenMainObjectName.Text
        ' Entity name and alias are set outside any Try, from the hidden main-object fields.
        FormLookup.EntityAlias = HiddenMainObjectAlias.Text
        Try
            ' Name and description share one Try, so a Nothing name cell also leaves the
            ' description from the previous call.
            FormLookup.AttributeName = DataGridEntityAttr.Rows(mySelectedAttrRow).Cells("EntAttrName").Value.ToString
            FormLookup.AttributeDescr = DataGridEntityAttr.Rows(mySelectedAttrRow).Cells("EntAttrDescr").Value.ToString
        Catch ex As Exception

        End Try
        Try
            FormLookup.LookupEntity = Convert.ToString(DataGridEntityAttr.Rows(mySelectedAttrRow).Cells("EntAttrLookupEntityName").Value)
        Catch ex As Exception

        End Try
        'Lookup attributes
        Try
            FormLookup.LookupAttributeName = Convert.ToString(DataGridEntityAttr.Rows(mySelectedAttrRow).Cells("EntAttrLookupAttribute").Value)
        Catch ex As Exception

        End Try
        'Lookup Return attributes
        Try
            FormLookup.ReturnAttributeName = Convert.ToString(DataGridEntityAttr.Rows(mySelectedAttrRow).Cells("EntAttrLookupReturnAttribute").Value)
        Catch ex As Exception

        End Try
        'Source names
        Try
            FormLookup.SourceAttributeName = Convert.ToString(DataGridEntityAttr.Rows(mySelectedAttrRow).Cells("EntAttrSourceName").Value)
        Catch ex As Exception

        End Try

        ' Modal: callers such as SelectAttribute continue only after the dialog closes.
        FormLookup.ShowDialog()

    End Sub
    ''' <summary>
    ''' Appends one row per call for a stored attribute. The caller supplies the entity for the
    ''' entity-name cell.
    ''' </summary>
    Private Sub DataGridEntityAttr_Set(ByVal entity As clsMappingProject.entity, ByVal attribute As clsMappingProject.entity.attribute)
        ' The source-name column's item list is reset to just "<None>" on every call; the rules
        ' dialog later copies these items.
        EntAttrSourceName.Items.Clear()
        EntAttrSourceName.Items.Add("<None>")
        Dim myIndex As Integer = DataGridEntityAttr.Rows.Add(1)

        ' Same icon and shading choice as in SelectAttribute, keyed here on the stored TargetType.
        Select Case attribute.TargetType
            Case MsCrmMetadataService.AttributeType.PrimaryKey.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicKey.Image
            Case MsCrmMetadataService.AttributeType.Customer.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicAccount.Image
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor


            Case MsCrmMetadataService.AttributeType.State.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicList.Image
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor


            Case MsCrmMetadataService.AttributeType.Status.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicList.Image
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor


            Case MsCrmMetadataService.AttributeType.Owner.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicOwner.Image
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor


            Case MsCrmMetadataService.AttributeType.Lookup.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicLink.Image
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor


            Case MsCrmMetadataService.AttributeType.PartyList.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicParty.Image
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Style.BackColor = DataGridEntityAttr.GridColor


            Case MsCrmMetadataService.AttributeType.Picklist.ToString
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicList.Image
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor

            Case Else
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicKey").Value = PicKey.ErrorImage
                DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Style.BackColor = DataGridEntityAttr.GridColor

        End Select


        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrEntityName").Value = entity.EntityName
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").Value = attribute.TargetName
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").ToolTipText = attribute.TargetDescription
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrDescr").Value = attribute.TargetDescription
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrName").ToolTipText = attribute.TargetDescription
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSize").Value = attribute.TargetSize
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrDataType").Value = attribute.TargetType
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrDefValue").Value = attribute.TargetDefault
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrIsNullable").Value = attribute.TargetNullable
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrMode").Value = attribute.Mode

        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupEntityName").Value = attribute.LookupEntity
        ' Both lookup entity cells take the lookup entity name, as rows built by SelectAttribute
        ' do.
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupEntityId").Value = attribute.LookupEntity
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupAttribute").Value = attribute.LookUpAttr
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrLookupReturnAttribute").Value = attribute.LookUpReturnAttr
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicklistItem").Value = attribute.PicklistItem
        ' Relation text appears only when a lookup attribute is set. Example: LookupEntity
        ' "account", LookUpReturnAttr "accountid", LookUpAttr "name" gives " = account.accountid
        ' <-- account.name = ".
        If attribute.LookUpAttr <> "" Then
            DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRelationDesc").Value = " = " & attribute.LookupEntity & "." & attribute.LookUpReturnAttr & " <-- " & attribute.LookupEntity & "." & attribute.LookUpAttr & " = "
        End If

        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSourceAlias").Value = attribute.SourceAlias
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSourceSize").Value = attribute.SourceSize
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSourceDataType").Value = attribute.SourceType
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSourceDescr").Value = attribute.SourceDescription
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSourceName").Value = attribute.SourceName
        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrSourceName").ToolTipText = attribute.SourceDescription
        ' IsMatch drives both the check cell and the match picture: PicKey.Image when matched, the
        ' error image when not.
        If attribute.IsMatch Then
            DataGridEntityAttr.Rows(myIndex).Cells("EntAttrIsMatch").Value = True
            DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicMatch").Value = PicKey.Image
        Else
            DataGridEntityAttr.Rows(myIndex).Cells("EntAttrIsMatch").Value = False
            DataGridEntityAttr.Rows(myIndex).Cells("EntAttrPicMatch").Value = PicKey.ErrorImage
        End If

        DataGridEntityAttr.Rows(myIndex).Cells("EntAttrRules").Value = "..."
    End Sub
    ''' <summary>
    ''' Any double-click on the grid reopens the attribute search for the main object with an empty
    ''' filter.
    ''' </summary>
    Private Sub DataGridEntityAttr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridEntityAttr.DoubleClick
        ComboBoxEntities.Text = HiddenMainObjectName.Text  'set from property
        TextBoxAttrSearch.Text = ""
        TabControlBrowser.SelectedTab = TabPageAttExp
        BtnAttrSearch.PerformClick()
    End Sub

    ''' <summary>
    ''' Works from CurrentCell rather than from e, and routes on the clicked column's name.
    ''' </summary>
    Private Sub DataGridEntityAttr_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridEntityAttr.CellDoubleClick
        Dim mySourceEntity As String
        Dim myRowNo As Integer = DataGridEntityAttr.CurrentCell.OwningRow.Index

        If DataGridEntityAttr.CurrentCell.OwningColumn.Name = "EntAttrRules" Then

            ' The rules dialog's source list is copied from the source-name column's items, which
            ' DataGridEntityAttr_Set resets to "<None>".
            FormAttRules.AttRuleSourceAttr.Items.Clear()
            For Each mySourceEntity In EntAttrSourceName.Items
                FormAttRules.AttRuleSourceAttr.Items.Add(mySourceEntity)
            Next

            FormAttRules.EntityName = HiddenMainObjectName.Text
            FormAttRules.EntityAlias = HiddenMainObjectAlias.Text
            FormAttRules.AttributeName = DataGridEntityAttr.Rows(myRowNo).Cells("EntAttrName").Value()
            FormAttRules.AttributeDescr = DataGridEntityAttr.Rows(myRowNo).Cells("EntAttrDescr").Value
            ' The rules table is fetched before the modal dialog is shown, so the dialog opens
            ' with it already set.
            FormAttRules.RulesTable = Attribute_MiscNode_Get("rules", "default")
            FormAttRules.ShowDialog()

        ElseIf DataGridEntityAttr.CurrentCell.OwningColumn.Name = "EntAttrRelationDesc" And DataGridEntityAttr.CurrentCell.Value <> "Picklist" Then
            ' Relation cells open the lookup dialog for the clicked row, unless the cell text is
            ' "Picklist".
            FormLookup_Show(myRowNo)
        Else
            'If the filter grid has a lookup entity value 
            'then the search destination entity loads that lookup entity name
            Try
                ' A non-empty lookup entity on the selected row chooses that entity in the combo.
                ' If no row is selected or the read throws, the catch falls back to the main
                ' object name.
                If DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupEntityName").Value <> "" Then
                    ComboBoxEntities.SelectedIndex = ComboBoxEntities.Items.IndexOf(DataGridEntityAttr.SelectedRows(0).Cells("EntAttrLookupEntityName").Value)
                End If
            Catch ex As Exception
                ComboBoxEntities.Text = HiddenMainObjectName.Text  'set from property
            End Try

            ' After choosing the entity, clears the filter, switches to the search tab and runs
            ' the search, as the plain DoubleClick handler does.
            TextBoxAttrSearch.Text = ""
            TabControlBrowser.SelectedTab = TabPageAttExp
            BtnAttrSearch.PerformClick()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BtnSearchTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Clears and refills the given TreeView from the XML file, showing a wait cursor meanwhile.
    ''' Any exception is swallowed, so the tree may be left empty or partly filled.
    ''' </summary>
    Private Sub LoadTreeViewFromXmlFile(ByVal myFileName As String, ByVal myTreeView As TreeView)
        Dim myXmlDocument As System.Xml.XmlDocument
        Dim mySaveCursor As Cursor = Me.Cursor

        Me.Cursor = Cursors.WaitCursor
        Try
            'Global scope variable set to zero
            myTreeNodeIndex = 0
            'Create an XML document object that will be used to load the xml file.
            myXmlDocument = New System.Xml.XmlDocument()
            ' With no resolver, external resources such as DTDs referenced by the file are not
            ' fetched while loading.
            myXmlDocument.XmlResolver = Nothing
            myXmlDocument.Load(myFileName)

            'Clear any existing items from the TreeView control.
            myTreeView.Nodes.Clear()
            'Add the appropriate TreeNode objects to the TreeView control.
            AddTreeViewChildNodes(myTreeView.Nodes, myXmlDocument.DocumentElement)
            ' Expects top-level nodes keyed "import" and "export", each with an "entities" child.
            ' A missing key gives Nothing from the indexer, and the Expand call then throws into
            ' the empty Catch.
            myTreeView.Nodes("import").Expand()
            myTreeView.Nodes("import").Nodes("entities").Expand()
            myTreeView.Nodes("export").Expand()
            myTreeView.Nodes("export").Nodes("entities").Expand()
        Catch ex As Exception
        End Try

        ' Reached even after a failure, because the Catch swallows it, so the saved cursor is
        ' always restored.
        Me.Cursor = mySaveCursor
    End Sub

End Class
