' Loads entity attributes from a database, keeps the attribute grid and the in-memory project in
' step, reads and writes settings in the registry, checks the license and runs connection tests
' and wizards for the main form. The hidden text boxes HiddenMainObjectName and
' HiddenMainObjectDirection name the entity being edited, and almost every handler passes them on
' to the clsMappingProject entity and attribute objects. myProject supplies the connection
' parameters for the "main" and "external" profiles, and the ODBC DSN is used when one is set,
' with direct SQL otherwise. The registry helpers all work under one LocalMachine subkey, and
' validateLic sets ISDEMOMODE and ADAPTOR_MWS16MI from what they return. Connection tests and
' wizard launches first save the current entity or project, so they work on current values.
Imports Microsoft.Win32
Imports System.Net

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Entity Attributes"

    'get entity attributes, target first, from database
    Public Function EntityAttributes_Get(ByVal Direction As String, ByVal Entity As String) As DataTable
        ' The profile follows the form's current direction and not the Direction argument: an
        ' "import" form reads the "main" profile, and any other value reads "external".
        Dim ShortDirection As String
        Dim dtEntAttr As New DataTable()
        ' The entity name is joined into the query as it stands; only the target branch runs this
        ' query, to read the column structure.
        Dim strSQL As String = "select * from " + Entity

        'process only if an entity is selected
        If Entity = "" Then
            'no attributes
            Return dtEntAttr
        Else
            'establish long/short direction
            If HiddenMainObjectDirection.Text = "import" Then ShortDirection = "main" Else ShortDirection = "external"

            ' Direction picks the side. "import" reads the target structure into myTargetObjAttr,
            ' and any other value refreshes the source structure into mySourceObjAttr. Example:
            ' form direction "import", Direction "import" and entity "account" read the structure
            ' of "select * from account" through the main profile's DSN or SQL server.
            If Direction = "import" Then
                'TARGET attributes

                Try
                    ' A non-empty DSN takes precedence; only when it is empty are the sql-server
                    ' and Database parameters used.
                    If myProject.getConnectionParameter(ShortDirection, "odbc") <> "" Then
                        'use ODBC if available
                        myTargetObjAttr = Me.getDataTableStructureByDSN(strSQL, myProject.getConnectionParameter(ShortDirection, "odbc"), myProject.getConnectionParameter(ShortDirection, "username"), myProject.getConnectionParameter(ShortDirection, "password"))
                    Else
                        'use SQL direct if no ODBC is defined
                        myTargetObjAttr = Me.getDataTableStructureBySQL(strSQL, myProject.getConnectionParameter(ShortDirection, "sql-server"), myProject.getConnectionParameter(ShortDirection, "Database"))
                    End If
                Catch ex As Exception
                    ' On failure the message is shown and an empty table is returned.
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                    ' Returning here keeps myTargetObjAttr out of the result when reading the
                    ' structure failed.
                    Return dtEntAttr
                End Try

                'return TARGET attributes to datatable
                dtEntAttr = myTargetObjAttr
            Else
                'SOURCE attributes

                Try
                    ' These calls take no query and return nothing used here; afterwards the
                    ' result is read from the mySourceObjAttr field.
                    If myProject.getConnectionParameter(ShortDirection, "odbc") <> "" Then
                        'use ODBC if available
                        Me.getDatabaseStructureByDSN(myProject.getConnectionParameter(ShortDirection, "odbc"), myProject.getConnectionParameter(ShortDirection, "username"), myProject.getConnectionParameter(ShortDirection, "password"))
                    Else
                        'use SQL direct if no ODBC is defined
                        Me.getDatabaseStructureBySQL(myProject.getConnectionParameter(ShortDirection, "sql-server"), myProject.getConnectionParameter(ShortDirection, "Database"))
                    End If
                Catch ex As Exception
                    ' Unlike the target branch, a failure does not return early, so the method
                    ' goes on to return whatever mySourceObjAttr holds at that point.
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try

                'return SOURCE attributes to datatable
                dtEntAttr = mySourceObjAttr
            End If

            'return attributes to datatable
            Return dtEntAttr
        End If
    End Function

#End Region

#Region "Detection of changes in entity attributes"

    '*** entity attributes source/target sql change ***

    'source change
    Private Sub TextBoxMainSourceSql_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMainSourceSql.Leave
        'update entity source sql in memory project
        Entity_Set(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)

        'refresh attributes
        getImportSourceAttributesFromSql(TextBoxMainSourceSql.Text)
    End Sub

    'delete attribute
    Private Sub DataGridEntityAttr_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles DataGridEntityAttr.UserDeletingRow
        ' Each selected row's attribute is removed from the in-memory project by its EntAttrName
        ' for the current entity and direction. The event is not cancelled, so the grid also
        ' removes the row.
        Dim intCount As Integer
        Dim lngNumRows As Integer

        ' Count - 1 is the last index; with no selected rows the loop runs from 0 to -1 and does
        ' nothing.
        lngNumRows = DataGridEntityAttr.SelectedRows.Count - 1
        For intCount = 0 To lngNumRows
            Attribute_Delete(DataGridEntityAttr.SelectedRows(intCount).Cells("EntAttrName").Value(), Me.HiddenMainObjectName.Text, Me.HiddenMainObjectDirection.Text)
        Next
    End Sub

    'set primary key for entity attributes
    Private Sub ToolStripButtonAttrKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAttrKey.Click
        SetPK()
    End Sub

    'set primary key for entity attributes
    Private Sub SetPK()
        ' Toggles the key flag of every selected attribute in both the grid and the project, so
        ' the grid and the stored attribute agree after each click.
        Dim intCount As Integer
        Dim lngNumRows As Integer
        Dim entAttr As clsMappingProject.entity.attribute

        lngNumRows = DataGridEntityAttr.SelectedRows.Count - 1
        For intCount = 0 To lngNumRows
            ' A fresh attribute object is loaded from the project by name, entity and direction,
            ' so fields other than IsMatch keep their stored values when it is written back.
            entAttr = New clsMappingProject.entity.attribute
            entAttr.Attribute_Get(DataGridEntityAttr.SelectedRows(intCount).Cells("EntAttrName").Value.ToString, HiddenMainObjectName.Text, HiddenMainObjectDirection.Text, myProject)

            ' The flag is flipped per row: True becomes False and shows PicKey.ErrorImage,
            ' anything else becomes True and shows PicKey.Image. Example: with two rows selected,
            ' one keyed and one not, one click swaps them.
            If DataGridEntityAttr.SelectedRows(intCount).Cells("EntAttrIsMatch").Value = True Then
                DataGridEntityAttr.SelectedRows(intCount).Cells("EntAttrIsMatch").Value = False
                DataGridEntityAttr.SelectedRows(intCount).Cells("EntAttrPicMatch").Value = PicKey.ErrorImage
                entAttr.IsMatch = False
            Else
                DataGridEntityAttr.SelectedRows(intCount).Cells("EntAttrIsMatch").Value = True
                DataGridEntityAttr.SelectedRows(intCount).Cells("EntAttrPicMatch").Value = PicKey.Image
                entAttr.IsMatch = True
            End If

            'this handles the primary key settings
            entAttr.Attribute_Set(HiddenMainObjectName.Text, myProject)
        Next
    End Sub

    'single click on attribute grid to interact with combobox
    Private Sub DataGridEntityAttr_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridEntityAttr.CellClick
        ' Called on every cell click; the helper itself checks whether the clicked cell belongs to
        ' a combobox column.
        DataGridViewComboBoxOneClickDropDown(Me.DataGridEntityAttr)
    End Sub

    ''' <summary>
    ''' Lets a combobox cell open its list on the first click instead of needing a second click to
    ''' start editing.
    ''' </summary>
    Private Sub DataGridViewComboBoxOneClickDropDown(ByRef DataGridView As DataGridView)

        ' The column is recognised by the name of its cell type, so only DataGridViewComboBoxCell
        ' columns are affected.
        If DataGridView.CurrentCell.OwningColumn.CellType.Name = "DataGridViewComboBoxCell" Then
            ' BeginEdit must come first, because EditingControl exists only while the cell is in
            ' edit mode.
            DataGridView.BeginEdit(True)
            Dim ctl As DataGridViewComboBoxEditingControl
            ctl = CType(DataGridView.EditingControl, DataGridViewComboBoxEditingControl)
            Try
                ' Any exception from opening the list is ignored, and the cell simply stays in
                ' edit mode.
                ctl.DroppedDown = True
            Catch ex As Exception
            End Try
        End If
    End Sub

#End Region

#Region "Graphical interface management"

    'refresh controls when attributes tab is selected in browser
    Private Sub TabControlBrowser_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControlBrowser.Selected
        ' The attributes tab needs a selected entity; with an empty name the browser switches back
        ' to the map tree.
        If TabControlBrowser.SelectedTab.Equals(TabPageAttExp) And HiddenMainObjectName.Text = "" Then
            TabControlBrowser.SelectedTab = TabPageMapTree
        End If
    End Sub

    'refresh controls when attributes tab is selected in import tabs
    Private Sub TabControlImport_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControlImport.Selected
        ' Every selection in the import tabs re-runs the form's layout code.
        Form_Resize()
    End Sub

    'refresh controls when attributes tab is selected in main tabs
    Private Sub TabControlMain_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControlMain.Selected
        ' Same rule as the browser tabs: the import tab cannot open without a selected entity and
        ' falls back to settings.
        If TabControlMain.SelectedTab.Equals(TabPageImport) And HiddenMainObjectName.Text = "" Then
            TabControlMain.SelectedTab = TabPageSettings
        End If
    End Sub

    'menu tree custom right click
    Private Sub NewExportRuleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewExportRuleToolStripMenuItem.Click
        ' The tree's right-click menu entry starts a new export mapping.
        Me.NewExportMapping()
    End Sub

#End Region

#Region "entity misc node"

    'rules manager
    Private Sub Entity_Rule_Add(ByVal sourceValue As String, ByVal conditionOperator As String, ByVal conditionValue As String, ByVal setValue As String)
    End Sub
    Private Sub Entity_Rule_Delete(ByVal group As String)
    End Sub

    ''' <summary>
    ''' Loads the current entity from the project by its hidden name and direction, then passes
    ''' group, localName, name, key and value to that entity's misc node setter. The result is False
    ''' in every case.
    ''' </summary>
    Public Function Entity_MiscNode_Set(ByVal group As String, ByVal localName As String, ByVal name As String, ByVal key As String, ByVal value As String) As Boolean
        Dim bIsExisting As Boolean = False
        Dim entMisc As clsMappingProject.entity
        entMisc = New clsMappingProject.entity
        entMisc.Entity_Get(Me.HiddenMainObjectName.Text, Me.HiddenMainObjectDirection.Text, Me.myProject, "")
        entMisc.Entity_MiscNode_Set(group, localName, name, key, value, myProject, "")
        Return bIsExisting
    End Function

    ''' <summary>
    ''' Loads the current entity the same way and returns its misc nodes for the group as a
    ''' DataTable.
    ''' </summary>
    Public Function Entity_MiscNode_Get(ByVal group As String, ByVal name As String) As DataTable
        Dim entMisc As New clsMappingProject.entity
        entMisc.Entity_Get(Me.HiddenMainObjectName.Text, Me.HiddenMainObjectDirection.Text, Me.myProject, "")
        Dim dtEntMisc As DataTable = entMisc.Entity_MiscNode_Get(group, myProject)
        Return dtEntMisc
    End Function
#End Region


#Region "attribute misc node"

    ''' <summary>
    ''' The attribute is picked from the first selected grid row's EntAttrName, so at least one row
    ''' must be selected; with none, SelectedRows(0) throws.
    ''' </summary>
    Public Function Attribute_MiscNode_Get(ByVal group As String, ByVal name As String) As DataTable
        Dim entMisc As New clsMappingProject.entity
        Dim entAttr As New clsMappingProject.entity.attribute
        entAttr.EntityName = Me.HiddenMainObjectName.Text
        entAttr.Direction = Me.HiddenMainObjectDirection.Text
        entAttr.TargetName = Me.DataGridEntityAttr.SelectedRows(0).Cells("EntAttrName").Value
        Dim dtEntAttrMisc As DataTable = entAttr.Attribute_MiscNode_Get(group, myProject)
        Return dtEntAttrMisc
    End Function
    ''' <summary>
    ''' Builds the attribute identity the same way as the getter, from the entity, the direction and
    ''' the first selected row, and sets the node on it. The result is False in every case.
    ''' </summary>
    Public Function Attribute_MiscNode_Set(ByVal group As String, ByVal localName As String, ByVal name As String, ByVal key As String, ByVal value As String) As Boolean
        Dim bIsExisting As Boolean = False
        Dim entAttr As clsMappingProject.entity.attribute
        Dim entMisc As clsMappingProject.entity
        entMisc = New clsMappingProject.entity
        entAttr = New clsMappingProject.entity.attribute
        entAttr.EntityName = Me.HiddenMainObjectName.Text
        entAttr.Direction = Me.HiddenMainObjectDirection.Text
        entAttr.TargetName = Me.DataGridEntityAttr.SelectedRows(0).Cells("EntAttrName").Value
        entAttr.Attribute_MiscNode_Set(group, localName, name, key, value, myProject, "")
        Return bIsExisting
    End Function
    ''' <summary>
    ''' Deletes all misc nodes of the group for the attribute in the first selected row; it needs a
    ''' selected row just like the getter and setter.
    ''' </summary>
    Public Function Attribute_MiscNode_Delete_All(ByVal group As String) As Boolean
        Dim bIsExisting As Boolean = False
        Dim entAttr As clsMappingProject.entity.attribute
        Dim entMisc As clsMappingProject.entity

        entMisc = New clsMappingProject.entity
        entAttr = New clsMappingProject.entity.attribute
        entAttr.EntityName = Me.HiddenMainObjectName.Text
        entAttr.Direction = Me.HiddenMainObjectDirection.Text
        entAttr.TargetName = Me.DataGridEntityAttr.SelectedRows(0).Cells("EntAttrName").Value
        entAttr.Attribute_MiscNode_Delete_All(group, myProject)
        Return bIsExisting
    End Function


#End Region

#Region "Existence SQL"

    'manage existence sql editor using double click
    Private Sub ExistenceSql_DoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExistenceSql.MouseDoubleClick
        ' Double-clicking the existence SQL box opens the same editor as the edit buttons.
        Me.FormEditExistenceSql_Show()
    End Sub

    'set entity when existence sql is changed
    Private Sub ExistenceSql_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExistenceSql.TextChanged
        'update entity existence sql in memory project
        Entity_Set(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)
    End Sub

    ''' <summary>
    ''' One handler serves both edit buttons, the main one and the one on the misc tab.
    ''' </summary>
    Private Sub ButtonEdtExistenceSql_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdtExistenceSql.Click, ButtonEditExistenceSQL_Misc.Click
        Me.FormEditExistenceSql_Show()
    End Sub

    ''' <summary>
    ''' Copies the current entity's state into the editor form before ShowDialog, because the editor
    ''' reads these properties while it loads.
    ''' </summary>
    Private Sub FormEditExistenceSql_Show()
        'pass values to existence sql editor form before loading it
        FormEditExistenceSql.SourceModDate = HiddenSourceModDate.Text
        FormEditExistenceSql.ExistenceSql = ExistenceSql.Text

        'get current entity name, alias and description
        FormEditExistenceSql.EntityName = HiddenMainObjectName.Text
        FormEditExistenceSql.EntityAlias = HiddenMainObjectAlias.Text
        FormEditExistenceSql.EntityDescr = LblMainObjectDesc.Text

        'get related object direction
        Dim strOppDirection As String
        ' The related object is looked up in the opposite direction: an import entity relates to
        ' an export one and the other way round.
        If HiddenMainObjectDirection.Text = "import" Then strOppDirection = "export" Else strOppDirection = "import"

        'get related source sql
        Try
            ' The entity named in ComboOppSyncObj is loaded so the editor can show its source SQL.
            ' A failure only shows a message, and the dialog still opens without that SQL.
            Dim entity As New clsMappingProject.entity
            entity.Entity_Get(ComboOppSyncObj.Text, strOppDirection, myProject, "")
            FormEditExistenceSql.RelObjSourceSql = entity.SourceSql
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try

        'show form
        FormEditExistenceSql.ShowDialog()
    End Sub

    ''' <summary>
    ''' Any change to the hidden modification date is written into the entity in the in-memory
    ''' project at once.
    ''' </summary>
    Private Sub HiddenSourceModDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiddenSourceModDate.TextChanged
        'update entity source mod date in memory project
        Entity_Set(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)
    End Sub

#End Region

#Region "Register"

#Region "Adaptors Form Validator"
    ''' <summary>
    ''' Compares the submitted key with the stored license_key. A missing or empty stored key is
    ''' overwritten without asking, a different key is stored only after the user answers Yes, and
    ''' an equal key only shows a confirmation.
    ''' </summary>
    Public Function validateLicOU_parser(ByVal key As String) As Boolean
        Dim licenseKey As String

        licenseKey = GetRegLicense()
        ' IsNullOrEmpty covers both a missing value, which comes back as Nothing, and an empty
        ' string.
        If String.IsNullOrEmpty(licenseKey) Then
            ''first run, then write it on the registry
            SetRegLicense(key)
        Else
            If key <> licenseKey Then
                Select Case MsgBox(vbCrLf & vbCrLf & "The submitted key is different to the previous. Do you want th change it?" & vbCrLf & vbCrLf, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "License key")
                    Case MsgBoxResult.Yes
                        SetRegLicense(key)
                        MsgBox(vbCrLf & vbCrLf & "Your license key is changed!" & vbCrLf & vbCrLf, MsgBoxStyle.Information, "Information")
                    Case Else
                End Select
            Else
                ''not the first time, use it
                MsgBox(vbCrLf & vbCrLf & "Your license key is saved!" & vbCrLf & vbCrLf, MsgBoxStyle.Information, "Information")
            End If
        End If
    End Function
    ''' <summary>
    ''' All registry helpers below use the LocalMachine hive and the same subkey and differ only in
    ''' the value name, such as crm_server, organisation_unit, license_key, quickstart or an adaptor
    ''' name.
    ''' </summary>
    Public Function GetRegSrv() As String
        GetRegSrv = GetRegValue(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "crm_server")
    End Function
    Private Function SetRegSrv(ByVal srv As String) As String
        SetRegSrv = WriteToRegistry(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "crm_server", srv)
    End Function
    Public Function GetRegOU() As String
        GetRegOU = GetRegValue(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "organisation_unit")
    End Function
    Private Function SetRegOU(ByVal OU As String) As String
        SetRegOU = WriteToRegistry(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "organisation_unit", OU)
    End Function
    'adaptor validation
    Private Function SetRegAdaptor(ByVal adaptorName As String) As String
        ' An adaptor is registered by storing the current license key under the adaptor's name;
        ' validateAdaptor "check" then treats any non-empty value as registered.
        SetRegAdaptor = WriteToRegistry(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", adaptorName, GetRegLicense())
    End Function
#End Region
    Public Function GetRegLicense() As String
        GetRegLicense = GetRegValue(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "license_key")
    End Function
    ''QS Section
    Public Function GetQuickStart() As String
        ' Returns the stored quickstart value, or Nothing when it is missing.
        GetQuickStart = GetRegValue(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "quickstart")
    End Function
    Public Sub SetQuickStart(ByVal quickstart As String)
        quickstart = WriteToRegistry(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "quickstart", quickstart)
    End Sub
    ''QS section ends   
    Private Function SetRegLicense(ByVal newKey As String) As String
        SetRegLicense = WriteToRegistry(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", "license_key", newKey)
    End Function
    ''' <summary>
    ''' The hive enum is matched by its name to the matching Registry root key, and the subkey is
    ''' opened read-only. A missing subkey or value leaves the result Nothing, and an exception
    ''' shows a message and also returns Nothing.
    ''' </summary>
    Friend Function GetRegValue(ByVal thisHive As Microsoft.Win32.RegistryHive, ByVal thisKey As String, ByVal thisValueName As String) As String
        Dim thisParentKey As Microsoft.Win32.RegistryKey
        Dim thisSubKey As Microsoft.Win32.RegistryKey
        ' ToString on RegistryHive gives the member name, for example "LocalMachine", which is
        ' what the cases compare against.
        Select Case thisHive.ToString
            Case "ClassesRoot"
                'Sets the root key to the main classes registry hive
                thisParentKey = Microsoft.Win32.Registry.ClassesRoot
            Case "CurrentConfig"
                'Sets the root key to the main current config registry hive
                thisParentKey = Microsoft.Win32.Registry.CurrentConfig
            Case "CurrentUser"
                'Sets the root key to the main current user registry hive
                thisParentKey = Microsoft.Win32.Registry.CurrentUser
            Case "DynData"
                'Sets the root key to the main dynamic data hive
                thisParentKey = Microsoft.Win32.Registry.DynData
            Case "LocalMachine"
                'Sets the root key to the main local machine registry hive
                thisParentKey = Microsoft.Win32.Registry.LocalMachine
            Case "PerformanceData"
                'Sets the root key to the main performance data hive
                thisParentKey = Microsoft.Win32.Registry.PerformanceData
            Case "Users"
                'Sets the root key to the main users hive
                thisParentKey = Microsoft.Win32.Registry.Users
        End Select
        Dim thisData As String 'Declares a variable to hold your data
        Try
            'Opens the designated subkey
            thisSubKey = thisParentKey.OpenSubKey(thisKey)
            'Checks for a valid subkey.
            If Not thisSubKey Is Nothing Then
                'retrieves the input value and converts it to type string for output
                thisData = thisSubKey.GetValue(thisValueName)
            End If
        Catch ex As Exception
            'Displays an exception message if necessary
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        Finally
            ' The subkey is closed in Finally, so it is released whether or not GetValue threw.
            If Not thisSubKey Is Nothing Then thisSubKey.Close()
        End Try
        'Returns the value of the designated key and value
        Return thisData
    End Function
    ''' <summary>
    ''' Opens the subkey for writing, creates it when it is missing, and sets the value. Writing
    ''' under LocalMachine needs enough rights, and a denied write shows the exception message.
    ''' </summary>
    Private Function WriteToRegistry(ByVal thisParentKeyHive As Microsoft.Win32.RegistryHive, ByVal thisSubKeyName As String, ByVal thisValueName As String, ByVal thisValue As Object) As Boolean
        Dim thisParentKey As Microsoft.Win32.RegistryKey
        Dim thisKey As Microsoft.Win32.RegistryKey
        Try
            Select Case thisParentKeyHive.ToString
                Case "ClassesRoot"
                    'Sets the root key to the main classes registry hive
                    thisParentKey = Microsoft.Win32.Registry.ClassesRoot
                Case "CurrentConfig"
                    'Sets the root key to the main current config registry hive
                    thisParentKey = Microsoft.Win32.Registry.CurrentConfig
                Case "CurrentUser"
                    'Sets the root key to the main current user registry hive
                    thisParentKey = Microsoft.Win32.Registry.CurrentUser
                Case "DynData"
                    'Sets the root key to the main dynamic data hive
                    thisParentKey = Microsoft.Win32.Registry.DynData
                Case "LocalMachine"
                    'Sets the root key to the main local machine registry hive
                    thisParentKey = Microsoft.Win32.Registry.LocalMachine
                Case "PerformanceData"
                    'Sets the root key to the main performance data hive
                    thisParentKey = Microsoft.Win32.Registry.PerformanceData
                Case "Users"
                    'Sets the root key to the main users hive
                    thisParentKey = Microsoft.Win32.Registry.Users
            End Select


            'Attempts to open the specified key
            thisKey = thisParentKey.OpenSubKey(thisSubKeyName, True)
            'If this subkey does not exist, create it
            If thisKey Is Nothing Then
                ' CreateSubKey also creates any missing parent keys along the path.
                thisKey = thisParentKey.CreateSubKey(thisSubKeyName)
            End If
            'Performs the value insertion
            thisKey.SetValue(thisValueName, thisValue)
            WriteToRegistry = True
        Catch exp As Exception
            'Displays an exception if necessary 
            MsgBox(exp.Message, MsgBoxStyle.Information, "Error")
            WriteToRegistry = False
        Finally
            ' Closing in Finally releases the key on both the success and the failure path.
            If Not thisKey Is Nothing Then thisKey.Close()
        End Try
        Return True
    End Function

    ' to modify as more adaptors are added
    Private Function validateAdaptor(ByVal name, ByVal method) As String
        Select Case method
            Case "register"

                ' Registration is refused in demo mode, so an adaptor can only be activated once a
                ' license has passed validation.
                If Not ISDEMOMODE Then
                    ' The recursive "check" returns "0", which compares equal to 0 under implicit
                    ' conversion, when the adaptor's value is missing or empty.
                    If validateAdaptor(name, "check") = 0 Then ''adaptor is not activated 

                        SetRegAdaptor(name) ''register the adaptor 
                        MsgBox("Adaptor " & name & " is registered! Register your new license key", MsgBoxStyle.Information, "Adaptor activation")

                        Return name
                    Else
                        MsgBox("The adaptor " & name & " is allready registered!", MsgBoxStyle.Information, "Adaptor activation")
                    End If
                Else
                    MsgBox("You can't activate an adaptor when this product is in Demo mode!", MsgBoxStyle.Information, "Adaptor activation")
                    Return ""
                End If

            Case "check"
                Dim value As String
                value = GetRegValue(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", name)
                If Not String.IsNullOrEmpty(value) Then
                    Return 1
                Else
                    Return 0
                End If

                'method for license validation passed to the adaptor
            Case "value"
                Dim value As String
                value = GetRegValue(RegistryHive.LocalMachine, "SOFTWARE\Zalnoza\ZalnozaIntegrationSuite2008", name)
                If Not String.IsNullOrEmpty(value) Then
                    ' validateLic appends this suffix to the organisation name. Example:
                    ' organisation "Sales" with the adaptor registered is verified as
                    ' "Sales%01_MWS16MI", and as "Sales" without it.
                    Return "%" & name
                Else
                    Return ""
                End If
        End Select
        Return False
    End Function


    ''' <summary>
    ''' Returns 1 when the key passes both licVerification and userVerification, and 0 otherwise. It
    ''' sets ISDEMOMODE to match and stores or clears the organisation unit in the registry.
    ''' </summary>
    Private Function validateLic(ByVal organisationName As String, ByVal key As String) As Integer
        Dim licVal As LicTest = New LicTest
        Dim orgName As String = organisationName
        Dim isLicOK As Boolean
        Try

            ' The adaptor suffix is added before verification, so registering an adaptor changes
            ' the string the key is checked against.
            orgName = orgName & validateAdaptor("01_MWS16MI", "value")


            If licVal.licVerification(key, "AA", "R3", "000001", orgName, 1) Then
                isLicOK = licVal.userVerification(key, 1)
                ' The plain organisation name, without the adaptor suffix, is stored;
                ' BusinessUnitValidator later passes this stored name back into validateLic.
                SetRegOU(organisationName)
                ' The adaptor flag is set only after licVerification passes; every failing path
                ' sets it back to 0.
                ADAPTOR_MWS16MI = validateAdaptor("01_MWS16MI", "check")
            Else

                isLicOK = False
                ' A failed verification stores an empty organisation unit, so the registry
                ' fallback in BusinessUnitValidator throws on its next run.
                SetRegOU("")
            End If

            If isLicOK Then
                ISDEMOMODE = False
                Return 1
            Else
                ISDEMOMODE = True
                ADAPTOR_MWS16MI = 0
                Return 0
            End If

        Catch ex As Exception
            ' Any exception counts as a failed check, but unlike the failure path above it leaves
            ' ISDEMOMODE and the registry unchanged.
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' With a main SQL server configured, the license is checked against the root business unit's
    ''' name. Otherwise it is checked against the organisation unit stored in the registry, and
    ''' every failed path throws.
    ''' </summary>
    ReadOnly Property BusinessUnitValidator(ByVal project As clsMappingProject) As String
        Get
            If Not String.IsNullOrEmpty(project.getConnectionParameter("main", "sql-server")) Then
                Try


                    Dim mainBS As DataTable = New DataTable
                    Dim strSQL As String
                    ' The root business unit is the one with no parent; "top 1" keeps a single
                    ' row.
                    strSQL = "select top 1 name from businessunit where parentbusinessunitid is null"
                    mainBS = getDataTableBySQL(strSQL, project.getConnectionParameter("main", "sql-server"), project.getConnectionParameter("main", "database"))
                    ' validateLic's Integer result is used as a Boolean here: 1 passes and 0
                    ' fails. The name is trimmed for validation, but the untrimmed name is
                    ' returned.
                    If validateLic(mainBS.Rows(0).Item(0).ToString().Trim(), GetRegLicense()) Then
                        Return mainBS.Rows(0).Item(0).ToString()
                    Else
                        Return ""
                    End If
                Catch ex As Exception

                    ' Every error in this branch, including an empty result where Rows(0) does not
                    ' exist, is replaced with the same generic message.
                    Throw New Exception("Wasn't able to validate the license key!")

                End Try
            Else
                If Not String.IsNullOrEmpty(GetRegOU) Then
                    If validateLic(GetRegOU, GetRegLicense) Then
                        Me.ISDEMOMODE = False
                        ' This path returns the marker "PRECHECK_OK" instead of a business unit
                        ' name, and it also clears demo mode itself.
                        Return "PRECHECK_OK"
                    Else
                        Throw New Exception("Wasn't able to validate the license key!")
                    End If
                Else

                    Throw New Exception("Wasn't able to validate the license key!")
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' The result of the register dialog is handed straight to FormMain_ValidateLic.
    ''' </summary>
    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click ''Added for v2.0
        Me.FormMain_ValidateLic(FormRegister.ShowDialog)
    End Sub


#End Region

#Region "Connections"

    'test connections to main and external systems
    Private Sub BtnTestConnections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTestConnections.Click
        ' The project is saved first, so the tests below read the connection parameters as
        ' currently entered.
        Me.SaveProject(False)
        Try
            ' The main web service is tested with the current Windows credentials by sending a
            ' WhoAmI request to the configured webservice URL.
            Dim crm As New CRM_crm99.CrmService
            crm.Url = Me.myProject.getConnectionParameter("main", "webservice")
            crm.Credentials = CredentialCache.DefaultCredentials
            crm.PreAuthenticate = True

            Dim whoAmI As CRM_crm99.WhoAmIResponse
            Dim whoAmIRequest As New CRM_crm99.WhoAmIRequest

            whoAmI = crm.Execute(whoAmIRequest)

            Try
                ' The metadata service and the main database are tested only after WhoAmI
                ' succeeds; if it fails, the main database test is skipped.
                Dim meta As New MsCrmMetadataService.MetadataService
                meta.Url = Me.myProject.getConnectionParameter("main", "metadata_webservice")
                meta.Credentials = CredentialCache.DefaultCredentials
                meta.PreAuthenticate = True
                'anti bad request bug (get CRM no service started at moment), OK for CRM 3 and CRM 4
                meta.Discover()
                meta.Dispose()
                ' The main database test runs only when both services have answered.
                Me.TestConnections("main")
            Catch ex As Exception
                MsgBox("Microsoft Dynamics CRM metadataservice connection failed!", MsgBoxStyle.Information, "Warning")
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("Microsoft Dynamics CRM webservice connection failed!", MsgBoxStyle.Information, "Warning")
        End Try
        ' The external system and the license are tested whatever the main tests returned.
        Me.TestConnections("external")
        Me.TestLicense()
    End Sub

    'a function (sub-routine) to test connections for either main or external system
    'returns True if the test is successful
    Private Function TestConnections(ByVal system As String) As Boolean
        ' The previous cursor is kept so the wait cursor can be undone after the blocking test
        ' call.
        Dim cursorPrev As Cursor = Me.Cursor

        'save project preferences before testing connection
        Me.SaveSettings()

        ' Update repaints the form before the blocking call, so the dialog that closed just before
        ' does not leave an unpainted area.
        Me.Update()
        Me.Cursor = Cursors.WaitCursor

        Dim boolResult As Boolean
        ' Uses the same rule as attribute loading: a non-empty DSN is tested through ODBC, and
        ' otherwise the sql-server and database parameters are used.
        If Me.myProject.getConnectionParameter(system, "odbc") <> "" Then
            'use ODBC if available
            Me.Update()
            Me.Cursor = Cursors.WaitCursor
            boolResult = Me.getDataTestByDSN(Me.myProject.getConnectionParameter(system, "odbc"), Me.myProject.getConnectionParameter(system, "username"), Me.myProject.getConnectionParameter(system, "password"))
            Me.Cursor = cursorPrev
        Else
            'use SQL direct if no ODBC is defined
            Me.Update()
            Me.Cursor = Cursors.WaitCursor
            boolResult = Me.getDataTestBySQL(Me.myProject.getConnectionParameter(system, "sql-server"), Me.myProject.getConnectionParameter(system, "database"))
            Me.Cursor = cursorPrev
        End If

        If boolResult = True Then
            ' Chr(34) puts double quotes around the system alias in the message.
            MsgBox("Connection test for " + Chr(34) + Me.myProject.getConnectionParameter(system, "system_alias") + Chr(34) + " successful!", MsgBoxStyle.Information, "Test")
            Return True
        Else
            MsgBox("Database connection for " + Chr(34) + Me.myProject.getConnectionParameter(system, "system_alias") + Chr(34) + " failed!", MsgBoxStyle.Information, "Test")
            Return False
        End If
    End Function

#End Region

#Region "wizard framework"

    'migration wizard - Start
    Private Sub MigrationWizardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MigrationWizardToolStripMenuItem.Click
        ' The license is checked and the current entity is written into the project before the
        ' wizard opens, so the wizard sees current values.
        Me.TestLicense()
        Me.Entity_Set(Me.HiddenMainObjectName.Text, Me.HiddenMainObjectDirection.Text)
        ' The migration wizard gets the temporary XML file name without saving, while the service
        ' wizard below saves first and gets the saved file name.
        FormBulkWizard.FileName = myProject.TempXmlFileName
        FormBulkWizard.FilePath = myProject.XmlFilePath
        FormBulkWizard.ShowDialog()
    End Sub

    'service wizard - Start
    Private Sub IntegrationStudioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegrationServiceToolStripMenuItem.Click
        Me.TestLicense()
        Me.Entity_Set(Me.HiddenMainObjectName.Text, Me.HiddenMainObjectDirection.Text)
        ' The project XML is saved before the service wizard reads XmlFileName.
        myProject.XmlFile_Save()
        FormServiceWizard.FileName = myProject.XmlFileName
        FormServiceWizard.FilePath = myProject.XmlFilePath
        FormServiceWizard.ShowDialog()
    End Sub

    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

#End Region

#Region "File Export Mapping"

    ''' <summary>
    ''' A non-empty choice first sends an entry with empty arguments for the rules group, then
    ''' writes the conflict rule's value and action. The action is the combo text in lower case with
    ''' spaces replaced by underscores, for example "Update Record" becomes "update_record".
    ''' </summary>
    Private Sub ComboConflictRuleNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboConflictRuleNo.SelectedIndexChanged
        If Not String.IsNullOrEmpty(ComboConflictRuleNo.Text) Then
            Entity_MiscNode_Set("rules", "", "", "", "") 'wipe out the previous situation
            Entity_MiscNode_Set("rules", "conflict", "rule_no", "value", "no")
            Entity_MiscNode_Set("rules", "conflict", "rule_no", "action", ComboConflictRuleNo.Text.ToLower.Replace(" ", "_"))
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the "no" rule, stored under rule_yes with value "yes".
    ''' </summary>
    Private Sub ComboConflictRuleYes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboConflictRuleYes.SelectedIndexChanged
        If Not String.IsNullOrEmpty(ComboConflictRuleYes.Text) Then
            Entity_MiscNode_Set("rules", "", "", "", "") 'wipe out the previous situation
            Entity_MiscNode_Set("rules", "conflict", "rule_yes", "value", "yes")
            Entity_MiscNode_Set("rules", "conflict", "rule_yes", "action", ComboConflictRuleYes.Text.ToLower.Replace(" ", "_"))
        End If
    End Sub

    ''' <summary>
    ''' Same steps again, stored under rule_multi with value "multi".
    ''' </summary>
    Private Sub ComboConflictRuleMulti_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboConflictRuleMulti.SelectedIndexChanged
        If Not String.IsNullOrEmpty(ComboConflictRuleMulti.Text) Then
            Entity_MiscNode_Set("rules", "", "", "", "") 'wipe out the previous situation
            Entity_MiscNode_Set("rules", "conflict", "rule_multi", "value", "multi")
            Entity_MiscNode_Set("rules", "conflict", "rule_multi", "action", ComboConflictRuleMulti.Text.ToLower.Replace(" ", "_"))
        End If
    End Sub

    ''' <summary>
    ''' The button toggles the key flag through the same SetPK as the toolbar button.
    ''' </summary>
    Private Sub BtnSetPK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetPK.Click
        Me.SetPK()
    End Sub

#End Region

End Class
