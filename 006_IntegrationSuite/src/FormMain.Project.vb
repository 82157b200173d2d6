' Manages the mapping project on the main form: creating, opening, saving and closing the project
' XML file, and loading it into the form's controls. Opening, creating and closing all go through
' Project_Close, which may offer to save and then resets every control. Project_Initialize then
' builds the mapping tree through AddTreeViewChildNodes, refills the system combos and reselects
' the stored main and external systems. Selecting a system writes its id and name to myProject and
' reloads that side's parameters into a property grid, and SaveSettings copies the grid values
' back into the project before each save. A project still stored in the system path that
' NewProject assigns is saved through the Save As dialog.
Imports System.IO
Imports System.Xml
Imports Flobbster.Windows.Forms

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    '
    ' treeview specific
    '
    Private Sub AddTreeViewChildNodes(ByVal myParentNodes As TreeNodeCollection, ByVal myXmlNode As XmlNode)
        ' Recursively mirrors the children of myXmlNode under myParentNodes. Each added TreeNode
        ' takes its key from the form-level counter myTreeNodeIndex, which is raised after every
        ' add, so keys stay distinct across one build. The Name of each node holds the element
        ' name, or for entities the entity's name attribute, which the double-click handler passes
        ' to Entity_Get.
        Dim myNodeText As String
        Dim myNodeName As String
        Dim myNodeDescription As String

        '
        ' add this node if it is a text node
        '
        If myXmlNode.ChildNodes.Count = 0 And Not String.IsNullOrEmpty(myXmlNode.InnerText) Then
            ' This branch is reached for a node with no children but non-empty InnerText, which in
            ' practice is a text-like node, since an element with no children has empty InnerText.
            ' A #text node shows its content; any other kind shows its node name.
            Dim mySubNode As TreeNode
            myNodeName = myXmlNode.Name
            myNodeDescription = ""
            myNodeText = myNodeName
            Select Case myNodeName
                Case "#text"
                    myNodeText = myXmlNode.InnerText
                Case Else
                    myNodeText = myNodeName
            End Select
            mySubNode = myParentNodes.Add(myTreeNodeIndex.ToString, myNodeText)
            mySubNode.Name = myNodeName
            myTreeNodeIndex += 1
        End If

        '
        ' add child nodes
        '
        For Each myChildXmlNode As XmlNode In myXmlNode.ChildNodes

            ' Resets the caption parts for each child. The caption defaults to the node name and
            ' the description is blank.
            myNodeName = myChildXmlNode.Name
            myNodeDescription = ""
            myNodeText = myNodeName

            '
            ' build caption for new node
            '
            Try

                ' Attributes is Nothing for non-element nodes such as text, so Count throws. The
                ' empty Catch then skips caption building and the caption stays the node name, for
                ' example "#text".
                If myChildXmlNode.Attributes.Count > 0 Then

                    '
                    ' build text for entity and attribute level
                    '
                    For myAttributeIndex As Integer = 0 To myChildXmlNode.Attributes.Count - 1

                        ' Under an "entities" parent, alias becomes the description and name
                        ' becomes myNodeName. Under "attributes", the name attribute alone becomes
                        ' the caption. Elsewhere the caption combines the element name and the
                        ' name attribute. The comparisons ignore case.
                        If myChildXmlNode.ParentNode.Name.ToString.ToLower = "entities" Then
                            If myChildXmlNode.Attributes(myAttributeIndex).Name.ToString.ToLower = "alias" Then
                                myNodeDescription = myChildXmlNode.Attributes(myAttributeIndex).Value.ToString
                            ElseIf myChildXmlNode.Attributes(myAttributeIndex).Name.ToString.ToLower = "name" Then
                                myNodeName = myChildXmlNode.Attributes(myAttributeIndex).Value.ToString
                            End If
                        ElseIf myChildXmlNode.ParentNode.Name.ToString.ToLower = "attributes" Then
                            If myChildXmlNode.Attributes(myAttributeIndex).Name.ToString.ToLower = "name" Then
                                myNodeText = myChildXmlNode.Attributes(myAttributeIndex).Value.ToString
                            End If
                        Else
                            If myChildXmlNode.Attributes(myAttributeIndex).Name.ToString.ToLower = "name" Then
                                ' For example, <field name="city"> gives the caption "field :
                                ' city".
                                myNodeText = myChildXmlNode.Name & " : " & myChildXmlNode.Attributes(myAttributeIndex).Value.ToString
                            End If

                            '
                            ' mark lookups which has a specific relationship defined
                            '
                            If myChildXmlNode.Name.ToString.ToLower = "lookup" AndAlso myChildXmlNode.Attributes("entity").Value.Trim <> "" Then
                                ' This check sits inside the attribute loop, so for a lookup
                                ' element it overrides the "name" caption whatever the attribute
                                ' order. A blank entity attribute gives "no relationship". If the
                                ' entity attribute is absent, the access throws and the Catch
                                ' keeps the caption built so far.
                                myNodeText = "relationship : " & myChildXmlNode.Attributes("entity").Value.ToString
                            ElseIf myChildXmlNode.Name.ToString.ToLower = "lookup" Then
                                myNodeText = "no relationship"
                            End If
                        End If
                    Next

                End If
            Catch ex As Exception
            End Try

            '
            ' build text for entity level
            '
            If myChildXmlNode.ParentNode.Name = "entities" Then
                ' Entity captions read "alias (name)". For example, alias "Customer" and name
                ' "cust" give "Customer (cust)". With no alias the caption starts with " (".
                myNodeText = myNodeDescription & " (" & myNodeName & ")"
            End If

            '
            ' add node with smallest indentation
            '
            If myNodeText <> "#text" Then
                '
                ' add text node
                '
                Dim mySubNode As TreeNode
                ' Reached for every child except text nodes, whose caption stays "#text". Those go
                ' to the Else branch, which recurses with the same parent collection, so the leaf
                ' case attaches their text directly beneath the current element. For example,
                ' <name>Foo</name> yields a "name" node with a "Foo" child.
                mySubNode = myParentNodes.Add(myTreeNodeIndex.ToString, myNodeText)
                mySubNode.Name = myNodeName

                If myChildXmlNode.ParentNode.Name = "entities" Then
                    ' Entity nodes take the entity grid's GridColor as background so they stand
                    ' out from attribute and setting nodes.
                    mySubNode.BackColor = DataGridEntityAttr.GridColor
                End If

                ' The counter is raised before recursing, so every descendant gets a higher key
                ' than its parent.
                myTreeNodeIndex += 1

                '
                ' start sub addition
                '
                AddTreeViewChildNodes(mySubNode.Nodes, myChildXmlNode)
            Else
                '
                ' don't add node, just process structure
                '
                AddTreeViewChildNodes(myParentNodes, myChildXmlNode)
            End If

        Next

    End Sub


    '
    ' defining mapping project options
    '
    Private Sub TreeViewMappings_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeViewMappings.DoubleClick

        Try
            ' Only nodes whose parent caption is "entities" open an entity. Entity_Close clears
            ' the editor before Entity_Get loads the node's Name. The grandparent's Name goes in
            ' the argument that SaveProject fills with the object direction. Any exception, such
            ' as a root node with no Parent, is ignored.
            If TreeViewMappings.SelectedNode.Parent.Text = "entities" Then
                TreeViewMappings.SelectedNode.Expand()
                Entity_Close()
                Entity_Get(TreeViewMappings.SelectedNode.Name, TreeViewMappings.SelectedNode.Parent.Parent.Name, True, True)
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub NewImportRuleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewImportRuleToolStripMenuItem.Click
        NewImportMapping()
    End Sub

    ''' <summary>
    ''' Shared handler for the menu item and the toolbar button.
    ''' </summary>
    Private Sub OpenProject(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenProjectToolStripMenuItem.Click, BtnOpeProject.Click
        OpenProject()
    End Sub

    ''' <summary>
    ''' Project_Close runs before the dialog is shown, so the current project is offered for saving
    ''' and the form is reset even if the user then cancels.
    ''' </summary>
    Private Sub OpenProject()
        '
        ' close existing project and clean up
        '
        Project_Close()

        If OpenFileDialogProject.ShowDialog = DialogResult.OK Then
            Try
                ' Opens and at once closes the chosen file, so an unreadable file throws here and
                ' is reported before myProject is changed.
                OpenFileDialogProject.OpenFile().Close()
                myProject.XmlFile_Open(OpenFileDialogProject.FileName)
                BtnSaveProject.Enabled = True
                ' Must follow XmlFile_Open, because Project_Initialize reads the path, file name
                ' and temp file from myProject.
                Project_Initialize()
                MenuButtons_Enable()
                StartGroupBox.Visible = False
                TabControlMain.Visible = True
                TabControlMain.SelectedTab = TabPageSettings
                TabControlBrowser.Visible = True
                TabControlBrowser.SelectedTab = TabPageMapTree
            Catch ex As Exception : MsgBox(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the menu item, the settings button and the save button.
    ''' </summary>
    Private Sub SaveProject(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, BtnSaveSettings.Click, BtnSaveProject.Click
        SaveProject()
    End Sub
    ''' <summary>
    ''' The current object's name and direction are read first, because Project_Initialize calls
    ''' Entity_Close, which clears HiddenMainObjectName. After the save, Entity_Get reopens the same
    ''' object, and reloadEntity is passed through as its third argument.
    ''' </summary>
    Private Sub SaveProject(Optional ByVal reloadEntity As Boolean = True)
        Dim objectName = HiddenMainObjectName.Text
        Dim objectDir = HiddenMainObjectDirection.Text

        Try
            SaveSettings()
            ' A path equal to the system path means the project still sits where NewProject
            ' created it, so the user is sent through the Save As dialog instead.
            If myProject.XmlFilePath = myProject.getSysPath Then
                SaveAsProject()
            Else
                myProject.XmlFile_Save()
            End If
            Project_Initialize()
            MenuButtons_Enable()

            ' The object is reopened when either the name or the direction was set before saving.
            If Not String.IsNullOrEmpty(objectName) Or Not String.IsNullOrEmpty(objectDir) Then
                Entity_Get(objectName, objectDir, reloadEntity, True)
            End If
        Catch ex As Exception
            ' A failure in any step is shown, and the remaining steps, including the reopen, are
            ' skipped.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Private Sub SaveAsProject(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveAsProject()
    End Sub
    ''' <summary>
    ''' The file name is suggested from the project name plus ".xml". If the dialog is cancelled,
    ''' nothing is written, but Project_Initialize and MenuButtons_Enable still run.
    ''' </summary>
    Private Sub SaveAsProject()
        Try
            SaveSettings()
            SaveFileDialogProject.FileName = TextBoxProjectName.Text & ".xml"
            If SaveFileDialogProject.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SaveFileDialogProject.ValidateNames Then
                    ' Splits the chosen name at its last backslash or slash. For example,
                    ' "C:\p\a.xml" gives the path "C:\p" and the name "a.xml".
                    myProject.XmlFilePath = SaveFileDialogProject.FileName.Substring(0, SaveFileDialogProject.FileName.LastIndexOfAny("\/".ToCharArray))
                    myProject.XmlFileName = SaveFileDialogProject.FileName.Substring(SaveFileDialogProject.FileName.LastIndexOfAny("\/".ToCharArray) + 1)
                    myProject.XmlFile_Save()
                    BtnSaveProject.Enabled = True
                    SaveToolStripMenuItem.Enabled = True
                End If
            End If
            Project_Initialize()
            MenuButtons_Enable()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the project carries no LicenseKey, and then sets demo mode. If the registry
    ''' still holds a key, the user is told it does not match, the stored key is cleared and
    ''' FormMain_ValidateDemo gets True. Otherwise it gets False. The method runs from
    ''' FillSystemCombos, so it runs on every Project_Initialize. Errors are ignored.
    ''' </summary>
    Private Sub TestLicense()
        'validate license key
        Try
            If String.IsNullOrEmpty(myProject.LicenseKey) Then
                ISDEMOMODE = True
                If Not String.IsNullOrEmpty(GetRegLicense().Trim()) Then
                    MsgBox("The license key does not match your CRM organisation name!" & vbCrLf & vbCrLf & _
                           "Until a valid license is registered for this CRM organisation," & vbCrLf & _
                           "this application is set to evaluation mode.", MsgBoxStyle.Information, "License key validation")
                    SetRegLicense("")
                    FormMain_ValidateDemo(True)
                Else
                    FormMain_ValidateDemo(False)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the "main" and "external" parameter sets with the current grid contents. Clearing
    ''' first stops parameters of a previously selected system from lingering. Each grid value is
    ''' stored as a string under its property name. Every save path calls this before XmlFile_Save.
    ''' </summary>
    Private Sub SaveSettings()
        '
        ' first save all parameters
        '

        myProject.clearConnectionParameters("main")
        For i = 0 To myPropTableMain.Properties.Count - 1
            myProject.setConnectionParameter("main", myPropTableMain.Properties(i).Name, CType(myPropTableMain.Item(myPropTableMain.Properties(i).Name), String))
        Next

        myProject.clearConnectionParameters("external")
        For i = 0 To myPropTableExt.Properties.Count - 1
            myProject.setConnectionParameter("external", myPropTableExt.Properties(i).Name, CType(myPropTableExt.Item(myPropTableExt.Properties(i).Name), String))
        Next
    End Sub

    Private Sub NewProject(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewProjectToolStripMenuItem.Click, BtnNewProject.Click
        NewProject()
    End Sub
    ''' <summary>
    ''' Project_Close runs first. The save buttons stay disabled until MenuButtons_Enable, and the
    ''' system path set below makes SaveProject route to Save As.
    ''' </summary>
    Private Sub NewProject()

        '
        ' close project. Clean up and prepare a new environment..
        '
        Project_Close()
        BtnSaveProject.Enabled = False
        SaveToolStripMenuItem.Enabled = False
        StartGroupBox.Visible = False
        TabControlMain.Visible = True
        TabControlBrowser.Visible = True

        '
        ' make sure new file is unique
        '
        myProject.XmlFilePath = myProject.getSysPath
        ' Finds an unused name in the system path. If NewProject.xml and NewProject1.xml both
        ' exist, the loop tries NewProject1.xml and then settles on NewProject2.xml.
        Dim myFileCounter As Integer = 1
        SaveFileDialogProject.FileName = myProject.XmlFilePath & "NewProject.xml"
        While File.Exists(SaveFileDialogProject.FileName.ToString) = True
            SaveFileDialogProject.FileName = myProject.XmlFilePath & "NewProject" & myFileCounter & ".xml"
            myFileCounter = myFileCounter + 1
        End While
        ' Keeps only the file-name part; XmlFilePath was already set to the system path.
        myProject.XmlFileName = SaveFileDialogProject.FileName.Substring((SaveFileDialogProject.FileName.LastIndexOfAny("\/".ToCharArray) + 1))
        SaveFileDialogProject.Dispose()

        '
        ' prepare new xml file
        '
        myProject.XmlFile_New()
        ' Loads the fresh project's temp XML into the tree and refills the combos.
        Project_Initialize()

        Try
            ' Choosing the first system fires the SelectedIndexChanged handlers, which store the
            ' system on the project and load its default parameters. An empty list throws, and the
            ' error is ignored.
            ComboBoxMainSystems.SelectedIndex = 0
            ComboBoxExtSystems.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless both the path and the file name are set. The tree is built from the
    ''' project's temp XML file in the project directory, not from the saved file.
    ''' </summary>
    Private Sub Project_Initialize()

        '
        ' initialize project
        '
        Entity_Close()

        If myProject.XmlFilePath <> "" And myProject.XmlFileName <> "" Then
            Try
                TextBoxProjectName.Text = myProject.Name
                TextBoxProjectFile.Text = myProject.XmlFilePath & myProject.XmlFileName
                ' The stored type code is used directly as the combo index. Setting it fires the
                ' type handler, which writes the code and the name back to myProject.
                ComboBoxProjectType.SelectedIndex = myProject.ProjectTypeCode

                LoadTreeViewFromXmlFile(myProject.XmlFilePath & myProject.TempXmlFileName, TreeViewMappings)

                ProjectSettings.Visible = True
                '
                ' set systems
                '
                FillSystemCombos()

                '
                ' set main system & settings
                '
                If myProject.MainConnectionType > -1 Then
                    Try
                        ' Runs only when a system was stored (type > -1). Setting the item fires
                        ' SelectedIndexChanged, which reloads that system's parameters merged with
                        ' the saved values. If setting it throws, the first entry is taken.
                        ComboBoxMainSystems.SelectedItem = myProject.MainConnectionName

                    Catch ex As Exception
                        ComboBoxMainSystems.SelectedIndex = 0
                    End Try
                End If

                '
                ' set external system & settings
                '
                If myProject.ExtConnectionType > -1 Then
                    Try
                        ComboBoxExtSystems.SelectedItem = myProject.ExtConnectionName
                    Catch ex As Exception
                        ComboBoxExtSystems.SelectedIndex = 0
                    End Try
                End If

            Catch ex As Exception
                ' Any failure while loading is shown, and the rest of the initialization is
                ' skipped.
                MsgBox(ex.Message, vbInformation, "Error")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both system lists from the system definitions, after TestLicense has updated the
    ''' demo flag. Clearing the items drops the current selection, which Project_Initialize restores
    ''' afterwards.
    ''' </summary>
    Private Sub FillSystemCombos()
        '
        ' fill connection combos
        '
        Me.TestLicense()

        ComboBoxMainSystems.Items.Clear()
        ComboBoxExtSystems.Items.Clear()

        Dim rowSystem As DataRow
        Dim tableSystem As New DataTable
        tableSystem = mySysDef.getSystems

        For Each rowSystem In tableSystem.Rows

            ' A row appears in the main list when main = 1 and in the external list when external
            ' = 1, so one system can appear in both. It appears only when myIsAdaptor returns 1
            ' for its adaptor. An error on a row skips that row for that list.
            If rowSystem("main") = 1 Then
                Try
                    If myIsAdaptor(rowSystem("adaptor")) = 1 Then
                        ComboBoxMainSystems.Items.Add(rowSystem("name"))
                    End If
                Catch e As Exception
                End Try
            End If
            If rowSystem("external") = 1 Then
                Try
                    If myIsAdaptor(rowSystem("adaptor")) = 1 Then
                        ComboBoxExtSystems.Items.Add(rowSystem("name"))
                    End If
                Catch e As Exception
                End Try
            End If

        Next
    End Sub

    '
    ' load connection parameters
    '
    Private Sub LoadMainSettings()
        ' Rebuilds the main property grid for the system named in ComboBoxMainSystems. Each
        ' parameter row of that system becomes a string property with its group and description.
        ' Its value is the project's saved value if non-empty, otherwise the row's default.
        Dim rowMain As DataRow
        Dim dataSetMain As New DataSet
        Dim parameterTable As New DataTable
        Dim myPropertyName As String
        Dim myPropertyValue As String
        Dim mySystemId As String
        Dim mySettingType As String
        Dim mySettingName As String

        myPropTableMain.Properties.Clear()

        dataSetMain = mySysDef.getAll

        '
        ' look at the systems table to find the id of the current custom system
        '
        parameterTable = dataSetMain.Tables("parameter")

        ' The filter is built by concatenation, for example "system_id = 3". No matching rows
        ' leave the grid with no properties.
        Dim myEntAttributeConditions() As DataRow = parameterTable.Select("system_id = " & mySysDef.getSystemId(ComboBoxMainSystems.Text))

        For Each rowMain In myEntAttributeConditions

            mySettingName = rowMain.GetParentRows(parameterTable.ParentRelations(0))(0).Item("name")
            mySettingType = rowMain.GetParentRows(parameterTable.ParentRelations(0))(0).Item("type")
            mySystemId = rowMain.GetParentRows(parameterTable.ParentRelations(0))(0).Item("system_id")

            myPropertyValue = rowMain("value")
            myPropertyName = rowMain("name")

            '
            ' create value spec for unknown parameter types - populated with default values for current business system
            '
            myPropTableMain.Properties.Add(New PropertySpec(myPropertyName, GetType(String), rowMain("group"), rowMain("description")))

            ' A saved empty string cannot override the default. If "database" was saved blank, the
            ' grid shows the system's default database again.
            If myProject.getConnectionParameter("main", myPropertyName) <> "" Then
                myPropTableMain(myPropertyName) = myProject.getConnectionParameter("main", myPropertyName)
            Else
                myPropTableMain(myPropertyName) = myPropertyValue
            End If

            ' The grid is reassigned on each pass, and Refresh after the loop makes it show the
            ' final table.
            PropGridMain.SelectedObject = myPropTableMain

        Next rowMain
        ' Mono's grid ignores the same object set again, so it is told to read the table anew.
        PropGridMain.Refresh()

    End Sub

    '
    ' load connection parameters
    '
    Private Sub LoadExtSettings()
        ' Same steps as LoadMainSettings, but for ComboBoxExtSystems, myPropTableExt and the
        ' "external" parameter set.
        Dim rowMain As DataRow
        Dim dataSetMain As New DataSet
        Dim parameterTable As New DataTable
        Dim myPropertyName As String
        Dim myPropertyValue As String
        Dim mySystemId As String
        Dim mySettingType As String
        Dim mySettingName As String

        myPropTableExt.Properties.Clear()

        dataSetMain = mySysDef.getAll

        '
        ' look at the systems table to find the id of the current custom system
        '
        parameterTable = dataSetMain.Tables("parameter")

        Dim myEntAttributeConditions() As DataRow = parameterTable.Select("system_id = " & mySysDef.getSystemId(ComboBoxExtSystems.Text))

        For Each rowMain In myEntAttributeConditions

            mySettingName = rowMain.GetParentRows(parameterTable.ParentRelations(0))(0).Item("name")
            mySettingType = rowMain.GetParentRows(parameterTable.ParentRelations(0))(0).Item("type")
            mySystemId = rowMain.GetParentRows(parameterTable.ParentRelations(0))(0).Item("system_id")

            myPropertyValue = rowMain("value")
            myPropertyName = rowMain("name")

            '
            ' create value spec for unknown parameter types - populated with default values for current business system
            '
            myPropTableExt.Properties.Add(New PropertySpec(myPropertyName, GetType(String), rowMain("group"), rowMain("description")))

            If myProject.getConnectionParameter("external", myPropertyName) <> "" Then
                myPropTableExt(myPropertyName) = myProject.getConnectionParameter("external", myPropertyName)
            Else
                myPropTableExt(myPropertyName) = myPropertyValue
            End If

            PropGridExt.SelectedObject = myPropTableExt

        Next rowMain
        PropGridExt.Refresh()
    End Sub


    ''' <summary>
    ''' Fills ddlTopic with the descriptions of the picklist options of attribute schema on entity.
    ''' The values come from the metadata web service, called with the current Windows credentials.
    ''' ddlTopic is cleared before the call, so a failure leaves it empty.
    ''' </summary>
    Public Sub getPickList(ByVal entity As String, ByVal schema As String)

        ddlTopic.Items.Clear()

        Dim metadataServiceProxy As New MsCrmMetadataService.MetadataService()
        metadataServiceProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
        Dim attributeMetadata As MsCrmMetadataService.AttributeMetadata = metadataServiceProxy.RetrieveAttributeMetadata(entity, schema)

        ' DirectCast throws InvalidCastException if the attribute is not a picklist.
        Dim plm As MsCrmMetadataService.PicklistAttributeMetadata = DirectCast(attributeMetadata, MsCrmMetadataService.PicklistAttributeMetadata)

        For Each option1 In plm.Options
            ddlTopic.Items.Add(option1.Description)
        Next
    End Sub


    ''' <summary>
    ''' Stores the chosen system's id and name on the project, then reloads the main parameter grid.
    ''' Both Project_Initialize and NewProject reach this through their combo selections.
    ''' </summary>
    Private Sub ComboBoxMainSystems_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMainSystems.SelectedIndexChanged
        myProject.MainConnectionType = mySysDef.getSystemId(ComboBoxMainSystems.Text)
        myProject.MainConnectionName = ComboBoxMainSystems.Text
        LoadMainSettings()
    End Sub

    ''' <summary>
    ''' External counterpart of the main handler.
    ''' </summary>
    Private Sub ComboBoxExtSystems_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxExtSystems.SelectedIndexChanged
        myProject.ExtConnectionType = mySysDef.getSystemId(ComboBoxExtSystems.Text)
        myProject.ExtConnectionName = ComboBoxExtSystems.Text
        LoadExtSettings()
    End Sub

    ''' <summary>
    ''' Shows the project workspace and enables project commands. The integration service item stays
    ''' disabled in demo mode.
    ''' </summary>
    Private Sub MenuButtons_Enable()
        '
        ' enable menu items
        '
        ProjectSettings.Visible = True
        BtnSaveProject.Enabled = True
        SaveToolStripMenuItem.Enabled = True
        NewImportRuleToolStripMenuItem.Enabled = True
        NewExportRuleToolStripMenuItem.Enabled = True
        SaveAsToolStripMenuItem.Enabled = True
        CloseProjectToolStripMenuItem.Enabled = True
        BtnAttrSearch.Enabled = True
        ToolStripButtonReload.Enabled = True
        BtnTestConnections.Enabled = True
        MigrationWizardToolStripMenuItem.Enabled = True
        If Not ISDEMOMODE Then IntegrationServiceToolStripMenuItem.Enabled = True
        StartGroupBox.Visible = False
        TabControlMain.Visible = True
        TabControlBrowser.Visible = True
    End Sub

    ''' <summary>
    ''' Inverse of MenuButtons_Enable: it disables the project commands and returns the form to the
    ''' start box.
    ''' </summary>
    Private Sub MenuButtons_Disable()
        '
        ' disable menu items
        '
        ProjectSettings.Visible = False
        BtnSaveProject.Enabled = False
        SaveToolStripMenuItem.Enabled = False
        NewImportRuleToolStripMenuItem.Enabled = False
        NewExportRuleToolStripMenuItem.Enabled = False
        SaveAsToolStripMenuItem.Enabled = False
        CloseProjectToolStripMenuItem.Enabled = False
        BtnAttrSearch.Enabled = False
        ToolStripButtonReload.Enabled = False
        BtnTestConnections.Enabled = False
        MigrationWizardToolStripMenuItem.Enabled = False
        IntegrationServiceToolStripMenuItem.Enabled = False
        StartGroupBox.Visible = True
        TabControlMain.Visible = False
        TabControlBrowser.Visible = False

        ShowHelp("index.html")

    End Sub
    Private Sub ShowHelp(ByVal page As String)
        Try
        Catch ex As Exception
        End Try
    End Sub


    '
    ' close current project
    '
    Private Sub Project_Close()
        '
        ' save existing entity - if necessary
        '
        If Not String.IsNullOrEmpty(myProject.Name) Then
            ' Asks only when the project has a name. On Yes, the grid settings and the open entity
            ' are saved before XmlFile_Save. A missing existence SQL only raises a warning; the
            ' entity is still saved.
            If MsgBox(vbCrLf & vbCrLf & "Do you want to save your project before you close it?" & vbCrLf & vbCrLf, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save project") = MsgBoxResult.Yes Then
                Try
                    SaveSettings()
                    If HiddenMainObjectName.Text <> "" Then
                        If ExistenceSql.Text = "" Then
                            MsgBox("The ""check existence in target"" conditions are not set for this object! This must be set before any bulk load operation are runned, or a service are deployed!", MsgBoxStyle.Information, "Information")
                        End If
                        Entity_Set(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)
                    End If
                    ' Never asks for a location, unlike SaveProject. Save errors are shown
                    ' and the close continues.
                    myProject.XmlFile_Save()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try

            End If
        End If

        ' The form is reset whether or not the user saved.
        EntAttrSourceName.Items.Clear()
        FormAttRules.AttRuleSourceAttr.Items.Clear()
        MenuButtons_Disable()

        myPropTableMain.Properties.Clear()
        ' Reassigning the emptied table makes the grid drop the old system's properties.
        PropGridMain.SelectedObject = myPropTableMain

        myPropTableExt.Properties.Clear()
        PropGridExt.SelectedObject = myPropTableExt

        TreeViewMappings.Nodes.Clear()
        DataGridAttrSearch.Rows.Clear()
        DataGridEntityAttr.Rows.Clear()
        LblMainObjectName.Text = ""
        LblMainObjectDesc.Text = ""
        LblImpTargetHeader.Text = ""
        LblTargetSystemAlias.Text = ""
        TextBoxMainSourceSql.Text = ""

        HiddenMainObjectDirection.Text = ""
        HiddenMainObjectAlias.Text = ""
        HiddenMainObjectName.Text = ""

        ' Returns to the first tab. myProject.close() comes last, after the save above has used
        ' the project state.
        TabControlMain.SelectTab(0)
        myProject.close()
    End Sub

    '
    ' close current entity
    '
    Private Sub Entity_Close()
        ' Clears the editor for the current entity. Unlike Project_Close, it leaves
        ' HiddenMainObjectDirection and the tree untouched.
        DataGridEntityAttr.Rows.Clear()
        LblMainObjectName.Text = "None"
        HiddenMainObjectName.Text = ""
        HiddenMainObjectAlias.Text = ""
        LblMainObjectDesc.Text = "None"
        TextBoxMainSourceSql.Text = ""
        Mowex_InsertMethodName.Text = ""
        Mowex_InsertWsName.Text = ""
        Mowex_UpdateMethodName.Text = ""
        Mowex_UpdateWsName.Text = ""
        Movex_TableName.Text = ""
    End Sub


    Private Sub CloseProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseProjectToolStripMenuItem.Click
        Project_Close()
    End Sub

    Private Sub TextBoxProjectName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxProjectName.TextChanged
        ' Keeps the project name in step with each keystroke. Project_Close asks about saving only
        ' while this name is non-empty.
        myProject.Name = TextBoxProjectName.Text
    End Sub

    Private Sub ComboBoxProjectType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxProjectType.SelectedIndexChanged
        ' Both the index and the display text are kept on the project; Project_Initialize restores
        ' the combo from the index.
        myProject.ProjectTypeCode = ComboBoxProjectType.SelectedIndex
        myProject.ProjectTypeName = ComboBoxProjectType.Text
    End Sub

    Private Sub ToolStripButtonEntLock_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim entityMetadata As New clsMappingProject.entity
    End Sub

    ''' <summary>
    ''' Reads the column structure of sqlQuery from the source side: the external connection for an
    ''' import, otherwise the main one. A non-empty "odbc" parameter selects the DSN with username
    ''' and password; otherwise the SQL server and database parameters are used. An empty query does
    ''' nothing.
    ''' </summary>
    Private Sub getImportSourceAttributesFromSql(ByVal sqlQuery As String)

        Dim sqlObjectName = ""
        Dim sqlObjectAlias = ""
        Dim myDbSchemaName As DataTable = New DataTable

        Try
            sqlObjectName = sqlQuery

            If sqlObjectName <> "" Then
                Dim mySystemName As String

                If HiddenMainObjectDirection.Text = "import" Then
                    mySystemName = "external"
                Else
                    mySystemName = "main"
                End If

                Try

                    If myProject.getConnectionParameter(mySystemName, "odbc") <> "" Then
                        myDbSchemaName = getDataTableStructureByDSN(sqlObjectName, myProject.getConnectionParameter(mySystemName, "odbc"), myProject.getConnectionParameter(mySystemName, "username"), myProject.getConnectionParameter(mySystemName, "password"))
                    Else
                        myDbSchemaName = getDataTableStructureBySQL(sqlObjectName, myProject.getConnectionParameter(mySystemName, "sql-server"), myProject.getConnectionParameter(mySystemName, "database"))
                    End If

                Catch ex As Exception
                    ' After a connection error, myDbSchemaName remains the empty table created
                    ' above, so the column check below leaves the existing lists unchanged.
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try

                If myDbSchemaName.Columns.Count > 0 Then
                    EntAttrSourceName.Items.Clear()
                    ' "<None>" comes first, so a mapping can choose no source column. The columns
                    ' follow in query order.
                    EntAttrSourceName.Items.Add("<None>")

                    SourceSqlObjecs.Rows.Clear()
                    Dim combobox_Index As Integer
                    Dim Grid_Index As Integer

                    For Each cName As DataColumn In myDbSchemaName.Columns
                        combobox_Index = EntAttrSourceName.Items.Add(cName.ColumnName)
                        Grid_Index = SourceSqlObjecs.Rows.Add(1)
                        SourceSqlObjecs.Rows(Grid_Index).Cells("objectName").Value = cName.ColumnName
                        ' The tooltip reads, for example, "Name: String(50), nullable(True)".
                        ' Non-string columns report a MaxLength of -1, as in "Int32(-1)".
                        SourceSqlObjecs.Rows(Grid_Index).Cells("objectName").ToolTipText = cName.ColumnName & ": " & cName.DataType.Name & "(" & cName.MaxLength & "), nullable(" & cName.AllowDBNull & ")"
                        SourceSqlObjecs.Rows(Grid_Index).Cells("objectType").Value = cName.DataType.Name
                        SourceSqlObjecs.Rows(Grid_Index).Cells("objectSize").Value = cName.MaxLength
                        SourceSqlObjecs.Rows(Grid_Index).Cells("objectNull").Value = cName.AllowDBNull
                    Next


                    ' Primary-key detection runs only after the column grid is filled.
                    getPKfieldsFromSql(sqlObjectName)

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try

    End Sub

End Class
