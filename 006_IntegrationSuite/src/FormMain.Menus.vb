' Wires the main form's menus, toolbar buttons, start-page tiles and context menus to routines
' implemented elsewhere in the form. Most handlers either call one shared routine or forward to
' another item through PerformClick, so each action has a single real handler. The mapping tree's
' context menu edits or deletes the entity under the selected node, always closing the current
' entity before loading it. Row enter and leave events on the two attribute grids switch between
' the add command and the remove/edit commands, and dim the selection colour of the grid not in
' use. A nested class builds license key fields from four text parts plus a check value, using
' shared running counters, and compares a user count against a key.
Imports System.Data.SqlClient
Imports System.ComponentModel
Partial Public Class FormMain

    Private Sub AbouteToolStripMenuItem_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles AbouteToolStripMenuItem.Click

        ' The wait time is set before ShowDialog because ShowDialog blocks; the demo validation
        ' call only runs after the splash dialog has closed.
        SplashScreen.WaitingTime = 500
        SplashScreen.ShowDialog()

        FormMain_ValidateDemo(True)


    End Sub

  ''' <summary>
  ''' The picture, header and text of the start-page tile share this one handler, so clicking any
  ''' part of the tile starts a new project; sender and e are passed straight through.
  ''' </summary>
  Private Sub NewProjectStartPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewProjectStartPic.Click, NewProjectStartHeader.Click, NewProjectStartText.Click
    Call NewProject(sender, e)
  End Sub
  Private Sub OpenProjectStartPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenProjectStartPic.Click, OpenProjectStartHeader.Click, OpenProjectStartText.Click
    Call OpenProject(sender, e)
  End Sub
  ''' <summary>
  ''' Show is modeless, unlike the ShowDialog calls elsewhere in this form, so the main form stays
  ''' usable while the quick-start form is open.
  ''' </summary>
  Private Sub VisitIxbevan(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZalnozaOnlineToolStripMenuItem.Click, VisitIxbevanStartPic.Click, VisitIxbevanStartText.Click, VisitIxbevanStartHeader.Click
    FormQuickStart.Show()
  End Sub

  ''' <summary>
  ''' Opens a documentation page through the shell's default handler for web addresses; any failure,
  ''' such as no associated browser, appears in a message box instead of escaping the event handler.
  ''' </summary>
  Private Sub VisitMSDN_CrmStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRM30ToolStripMenuItem.Click
    Try
      Dim strUrl As String = "http://msdn2.microsoft.com/en-us/library/bb496811.aspx"
      System.Diagnostics.Process.Start(strUrl)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
    End Try
  End Sub

  ''' <summary>
  ''' Same pattern as the handler above, pointing at a different documentation page.
  ''' </summary>
  Private Sub VisitMSDN_CrmClasses(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRM30WebservceClassesToolStripMenuItem.Click
    Try
      Dim strUrl As String = "http://msdn2.microsoft.com/en-us/library/aa613630.aspx"
      System.Diagnostics.Process.Start(strUrl)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
    End Try
  End Sub

#Region "Sync Object PK"
  Private Sub ComboOppSyncObj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboOppSyncObj.SelectedIndexChanged
    Call ThisEntity_SetPK()
  End Sub

  Private Sub ThisEntity_SetPK()
  End Sub

    Private Sub RelatedEntities_SetPK()

    End Sub
#End Region

    ''' <summary>
    ''' The entity is set from the hidden name and direction boxes first, and only then are the
    ''' source attributes read from the SQL text. Both calls depend on the values currently held in
    ''' those hidden boxes.
    ''' </summary>
    Private Sub ValidateSourceSql_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateSourceSql.Click
        Entity_Set(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)
        getImportSourceAttributesFromSql(TextBoxMainSourceSql.Text)
    End Sub

    ''' <summary>
    ''' The hidden name box acts as the form's record of the open entity. A non-empty name switches
    ''' to the import tab. An empty name clears the search grid so attributes from the previous
    ''' entity do not stay listed.
    ''' </summary>
    Private Sub HiddenMainObjectName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiddenMainObjectName.TextChanged
        If HiddenMainObjectName.Text <> "" Then
            TabControlMain.SelectedTab = TabPageImport
        Else
            DataGridAttrSearch.Rows.Clear()
        End If
    End Sub

    Private Sub ImportMappingWizardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'hidden wizard not in use at the moment
        FormMappingWizard.ShowDialog()
    End Sub

    ''' <summary>
    ''' Edit and Delete are enabled only when the selected node sits directly under a node whose
    ''' text is "entities". With no selection, or with a root node whose Parent is Nothing, the
    ''' property chain throws and the catch disables both items.
    ''' </summary>
    Private Sub RightClickMenuOverview_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RightClickMenuOverview.Opening
        Try
            If TreeViewMappings.SelectedNode.Parent.Text = "entities" Then
      TreeViewMappings.SelectedNode.Expand()
      Me.RightClickMenuOverview_Edit.Enabled = True
      Me.RightClickMenuOverview_Delete.Enabled = True
    Else
      Me.RightClickMenuOverview_Edit.Enabled = False
      Me.RightClickMenuOverview_Delete.Enabled = False
    End If
  Catch ex As Exception
      Me.RightClickMenuOverview_Edit.Enabled = False
      Me.RightClickMenuOverview_Delete.Enabled = False
    End Try
  End Sub

    ''' <summary>
    ''' The entity is identified by the selected node's Name plus the Name of its grandparent, the
    ''' node above the "entities" node. Any exception from closing or loading is shown in a message
    ''' box.
    ''' </summary>
    Private Sub RightClickMenuOverview_Edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightClickMenuOverview_Edit.Click
        Try
            If TreeViewMappings.SelectedNode.Parent.Text = "entities" Then
                TreeViewMappings.SelectedNode.Expand()
                ' we first need to close the old entity without saving (don't ask questions)
                Call Entity_Close()

                ' we now open the entity
                Call Entity_Get(TreeViewMappings.SelectedNode.Name, TreeViewMappings.SelectedNode.Parent.Parent.Name, True, True)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Delete repeats the edit sequence so the entity is loaded first; Entity_Delete then receives
    ''' whatever the hidden name and direction boxes hold after that load.
    ''' </summary>
    Private Sub RightClickMenuOverview_Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightClickMenuOverview_Delete.Click
        Try
            If TreeViewMappings.SelectedNode.Parent.Text = "entities" Then
                TreeViewMappings.SelectedNode.Expand()
                Call Entity_Close()
                Call Entity_Get(TreeViewMappings.SelectedNode.Name, TreeViewMappings.SelectedNode.Parent.Parent.Name, True, True)
        Dim currMapping As New clsMappingProject.entity
        Call Entity_Delete(HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)

      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
    End Try
  End Sub

    ''' <summary>
    ''' The settings menu item and the context-menu item share this handler; any exception is
    ''' swallowed without a message.
    ''' </summary>
    Private Sub RightClickMenuOverview_Settings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click, _
     RightClickMenuOverview_Settings.Click
        Try
            TabControlMain.SelectedTab = TabPageSettings
            TabPageImport.Select()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The context-menu item and ToolStripMenuItem4 share NewImportMapping, so both entry points
    ''' behave the same way.
    ''' </summary>
    Private Sub RightClickMenuOverview_NewImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickMenuOverview_NewImport.Click, ToolStripMenuItem4.Click
        Call NewImportMapping()
    End Sub

    Private Sub RightClickMenuOverview_NewExportClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickMenuOverview_NewExport.Click, ToolStripMenuItem5.Click
        Call NewExportMapping()
    End Sub

    ''' <summary>
    ''' The same SelectAttribute routine is also reached from the main menu item and, via
    ''' PerformClick, from the toolbar add button.
    ''' </summary>
    Private Sub RightClickMenuAttrExp_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickMenuAttrExp_Add.Click
        Call SelectAttribute()
    End Sub

    ''' <summary>
    ''' The label shows the first selected row's AttrName, e.g. "Add 'City'". With no row selected,
    ''' SelectedRows(0) throws and the catch disables the item, so the menu never offers an empty
    ''' add.
    ''' </summary>
    Private Sub RightClickMenuAttrExp_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RightClickMenuAttrExp.Opening
        Try
            DataGridAttrSearch.Focus()
            Me.RightClickMenuAttrExp_Add.Enabled = True
            Me.RightClickMenuAttrExp_Add.Text = "Add '" & DataGridAttrSearch.SelectedRows(0).Cells("AttrName").Value & "'"
        Catch ex As Exception
            Me.RightClickMenuAttrExp_Add.Enabled = False
        End Try
    End Sub

    Private Sub AddAttributeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAttributeToolStripMenuItem.Click
        Call SelectAttribute()
    End Sub

    ''' <summary>
    ''' Two passes are used. The first removes each selected attribute from the mapping, and the
    ''' second removes the grid rows from the last index down. Removing a row shrinks SelectedRows,
    ''' so counting upward would skip rows or run past the end. With three rows selected, the
    ''' indices go 2, 1, 0. If any call throws, the handler exits silently; a failure in the first
    ''' pass leaves every grid row in place.
    ''' </summary>
    Private Sub RemoveAttributeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAttributeToolStripMenuItem.Click
        Try
            For j = 0 To DataGridEntityAttr.SelectedRows.Count - 1
                Call Attribute_Delete(DataGridEntityAttr.SelectedRows(j).Cells("EntAttrName").Value, HiddenMainObjectName.Text, HiddenMainObjectDirection.Text)
            Next

            For j = DataGridEntityAttr.SelectedRows.Count - 1 To 0 Step -1
                DataGridEntityAttr.Rows.Remove(DataGridEntityAttr.SelectedRows(j))
            Next
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' PerformClick only raises Click while the target item is enabled and available, so this
    ''' forward works only while RowEnter on the mapped grid has enabled the menu item.
    ''' </summary>
    Private Sub RightClickMenuMappedAttr_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickMenuMappedAttr_Remove.Click
        RemoveAttributeToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Mirrors the add menu's Opening handler. The text names the first selected mapped attribute,
    ''' and the item is disabled when no row is selected.
    ''' </summary>
    Private Sub RightClickMenuMappedAttr_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RightClickMenuMappedAttr.Opening
        Try
            DataGridEntityAttr.Focus()
            Me.RightClickMenuMappedAttr_Remove.Enabled = True
            Me.RightClickMenuMappedAttr_Remove.Text = "Remove '" & DataGridEntityAttr.SelectedRows(0).Cells("EntAttrName").Value & "'"
        Catch ex As Exception
            Me.RightClickMenuMappedAttr_Remove.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' The row comes from the current cell rather than the selection. With no current cell the
    ''' property access throws and the handler exits without a message.
    ''' </summary>
    Private Sub EditLookupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditLookupToolStripMenuItem.Click
        Try
            Dim CellSelectedRow As Integer = DataGridEntityAttr.CurrentCell.OwningRow.Index
            FormLookup_Show(CellSelectedRow)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Fills the rules dialog before showing it modally. The source attribute choices are copied
    ''' from the EntAttrSourceName column's item list, the entity name and alias come from the
    ''' hidden boxes, and the attribute name and description come from the current cell's row.
    ''' </summary>
    Private Sub EditAttributeRulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditAttributeRulesToolStripMenuItem.Click
        Try
            Dim CellSelectedRow As Integer = DataGridEntityAttr.CurrentCell.OwningRow.Index

      ' Cleared first because the dialog's default instance persists between openings; without
      ' this, every opening would append the source attributes again.
      FormAttRules.AttRuleSourceAttr.Items.Clear()

      For Each Item As String In Me.EntAttrSourceName.Items
        FormAttRules.AttRuleSourceAttr.Items.Add(Item)
      Next

      FormAttRules.EntityName = HiddenMainObjectName.Text
      FormAttRules.EntityAlias = HiddenMainObjectAlias.Text
      FormAttRules.AttributeName = DataGridEntityAttr.Rows.Item(CellSelectedRow).Cells("EntAttrName").Value
      FormAttRules.AttributeDescr = DataGridEntityAttr.Rows.Item(CellSelectedRow).Cells("EntAttrDescr").Value
      FormAttRules.RulesTable = Attribute_MiscNode_Get("rules", "default")
      FormAttRules.ShowDialog()
    Catch ex As Exception
      Exit Sub
    End Try

  End Sub

  Private Sub RightClickMenuMappedAttr_EditRelation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickMenuMappedAttr_EditRelation.Click
    Me.EditLookupToolStripMenuItem.PerformClick()
  End Sub

  Private Sub RightClickMenuMappedAttr_EditRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickMenuMappedAttr_EditRules.Click
    Me.EditAttributeRulesToolStripMenuItem.PerformClick()
  End Sub

    ''' <summary>
    ''' Entering a mapped-attribute row enables remove, lookup and rules commands and names the row
    ''' in the remove item, reading the row from e.RowIndex. The add commands are disabled and the
    ''' search grid's selection is greyed, so only one grid's commands are active at a time. If
    ''' anything throws, only the context remove item is disabled.
    ''' </summary>
    Private Sub DataGridEntityAttr_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridEntityAttr.RowEnter
        Try
            Me.RightClickMenuMappedAttr_Remove.Enabled = True
            Me.RightClickMenuMappedAttr_Remove.Text = "Remove '" & DataGridEntityAttr.Rows(e.RowIndex).Cells("EntAttrName").Value & "'"
            Me.RemoveAttributeToolStripMenuItem.Enabled = True
            Me.EditLookupToolStripMenuItem.Enabled = True
            Me.EditAttributeRulesToolStripMenuItem.Enabled = True
            Me.ToolStripButtonDelAttr.Enabled = True
            Me.ToolStripButtonEditRel.Enabled = True
            Me.ToolStripButtonEditRules.Enabled = True

            ' Restores this grid's selection colour from oldColorHighlight, undoing the Silver set
            ' when the other grid became active.
            DataGridEntityAttr.RowsDefaultCellStyle.SelectionBackColor = oldColorHighlight

            Me.AddAttributeToolStripMenuItem.Enabled = False
            Me.ToolStripButtonAddAttr.Enabled = False


            DataGridAttrSearch.RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.Silver
        Catch ex As Exception
            Me.RightClickMenuMappedAttr_Remove.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Leaving a row disables the toolbar and menu edit commands; the context-menu remove item is
    ''' left alone, because its Opening handler sets its state each time the menu opens.
    ''' </summary>
    Private Sub DataGridEntityAttr_RowLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridEntityAttr.RowLeave
        Try
            Me.RemoveAttributeToolStripMenuItem.Enabled = False
            Me.EditLookupToolStripMenuItem.Enabled = False
            Me.EditAttributeRulesToolStripMenuItem.Enabled = False
            Me.ToolStripButtonDelAttr.Enabled = False
      Me.ToolStripButtonEditRel.Enabled = False
      Me.ToolStripButtonEditRules.Enabled = False

      DataGridEntityAttr.RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.Silver
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the mapped grid's RowEnter: the add commands are enabled and labelled from the
    ''' entered row, all remove and edit commands are disabled, and the mapped grid's selection is
    ''' greyed.
    ''' </summary>
    Private Sub DataGridAttrSearch_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridAttrSearch.RowEnter
        Try
            Me.RightClickMenuAttrExp_Add.Enabled = True
            Me.RightClickMenuAttrExp_Add.Text = "Add '" & DataGridAttrSearch.Rows(e.RowIndex).Cells("AttrName").Value & "'"
            Me.AddAttributeToolStripMenuItem.Enabled = True
            Me.ToolStripButtonAddAttr.Enabled = True

            DataGridAttrSearch.RowsDefaultCellStyle.SelectionBackColor = oldColorHighlight

            Me.RemoveAttributeToolStripMenuItem.Enabled = False
            Me.EditLookupToolStripMenuItem.Enabled = False
            Me.EditAttributeRulesToolStripMenuItem.Enabled = False
            Me.ToolStripButtonDelAttr.Enabled = False
            Me.ToolStripButtonEditRel.Enabled = False
            Me.ToolStripButtonEditRules.Enabled = False

            DataGridEntityAttr.RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.Silver

    Catch ex As Exception
            Me.RightClickMenuAttrExp_Add.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Only the add commands are disabled here; the mapped grid's commands are left as its own row
    ''' events set them.
    ''' </summary>
    Private Sub DataGridAttrSearch_RowLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridAttrSearch.RowLeave
        Try
            Me.AddAttributeToolStripMenuItem.Enabled = False
            Me.ToolStripButtonAddAttr.Enabled = False

            DataGridAttrSearch.RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.Silver
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Toolbar buttons forward to menu items through PerformClick, so the menu item's handler is
    ''' the single place the action is defined.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNewImp.Click
        Me.NewImportRuleToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNewExp.Click
        Me.NewExportRuleToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Forwards to the context-menu add item, which the search grid's RowEnter enables; while that
    ''' item is disabled, PerformClick does nothing.
    ''' </summary>
    Private Sub ToolStripButtonAddAttr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAddAttr.Click
        Me.RightClickMenuAttrExp_Add.PerformClick()
    End Sub

    Private Sub ToolStripButtonDelAttr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDelAttr.Click
        Me.RightClickMenuMappedAttr_Remove.PerformClick()
    End Sub

    Private Sub ToolStripButtonEditRel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEditRel.Click
        Me.EditLookupToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButtonEditRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEditRules.Click
        Me.EditAttributeRulesToolStripMenuItem.PerformClick()
    End Sub

  ''' <summary>
  ''' Forwards to the migration wizard menu item, like the other toolbar buttons below.
  ''' </summary>
  Private Sub ToolStripButton1BulkWiz_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1BulkWiz.Click
    Me.MigrationWizardToolStripMenuItem.PerformClick()
  End Sub

  Private Sub ToolStripButtonDepWiz_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonDepWiz.Click
    Me.IntegrationServiceToolStripMenuItem.PerformClick()
  End Sub

  Private Sub ToolStripButtonNewExpMain_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNewExpMain.Click
    Me.NewExportRuleToolStripMenuItem.PerformClick()
  End Sub

  Private Sub ToolStripButtonNewImpMan_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNewImpMan.Click
    Me.NewImportRuleToolStripMenuItem.PerformClick()
  End Sub

  Private Sub ToolStripButtonNewProj_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNewProj.Click
    Me.NewProjectToolStripMenuItem.PerformClick()
  End Sub

  Private Sub ToolStripButtonOpenProj_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonOpenProj.Click
    Me.OpenProjectToolStripMenuItem.PerformClick()
  End Sub

  ''' <summary>
  ''' Passes a fixed adaptor identifier and the action "register"; all further work is done in
  ''' validateAdaptor.
  ''' </summary>
  Private Sub RegisterMVS610MIToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RegisterMVS610MIToolStripMenuItem.Click
    validateAdaptor("01_MWS16MI", "register")
  End Sub

  ''' <summary>
  ''' Opened modally, so the main form waits until the custom attribute dialog closes.
  ''' </summary>
  Private Sub AddCustomAttributeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddCustomAttributeToolStripMenuItem.Click
    FormCustomAttr.ShowDialog()

  End Sub

  Private Sub DataGridAttrSearch_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridAttrSearch.MouseEnter
  End Sub

  Private Sub DataGridEntityAttr_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridEntityAttr.CellContentClick

  End Sub

  Private Sub ProjectSettings_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles ProjectSettings.Paint

  End Sub

  Private Sub StartGroupBox_Enter(sender As System.Object, e As System.EventArgs) Handles StartGroupBox.Enter

  End Sub

  ''' <summary>
  ''' Shows the quick-start form modelessly, the same as the start-page tile handler above.
  ''' </summary>
  Private Sub Quickstart_Click(sender As System.Object, e As System.EventArgs) Handles Quickstart.Click
    FormQuickStart.Show()
  End Sub

  ''' <summary>
  ''' Opens a documentation page in the same way as the handlers above, with failures reported in a
  ''' message box.
  ''' </summary>
  Private Sub MicrosoftCRM40StartToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles MicrosoftCRM40StartToolStripMenuItem.Click
    Try
      Dim strUrl As String = "http://msdn2.microsoft.com/en-us/library/aa613630.aspx"
      System.Diagnostics.Process.Start(strUrl)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
    End Try
  End Sub

  Private Sub MicrosoftCRM40WebserviceClassesToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles MicrosoftCRM40WebserviceClassesToolStripMenuItem.Click
    Try
      Dim strUrl As String = "http://msdn2.microsoft.com/en-us/library/cc151076.aspx"
      System.Diagnostics.Process.Start(strUrl)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
    End Try
  End Sub

  Private Sub EntityMetadataBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles EntityMetadataBindingSource.CurrentChanged

  End Sub

  Private Partial Class LicTest
    ''' <summary>
    ''' count and prevChrInt are running state shared by encryptCheckKey, encryptSubKey and getCeck,
    ''' and each call advances them, so the order of calls changes the output. zero carries the
    ''' filler-digit alternation of noZeroFill from one call to the next.
    ''' </summary>
    Dim count As Integer
    Dim zero As Boolean
    Dim prevChrInt As Integer
    Dim validateUsers As Boolean = True

    Dim k_keyProdText As String
    Dim k_keyVerText As String
    Dim k_keyDateText As String
    Dim k_keyOUText As String
    Dim k_keyAlgText As String

    Dim d_keyProdText As String
    Dim d_keyVerText As String
    Dim d_keyDateText As String
    Dim d_keyOUText As String
    Dim d_keyAlgText As String

    ''' <summary>
    ''' multiplier is the 1-based position. A lowercase character adds its code times its position
    ''' plus the code of the last non-lowercase character, which is 0 before one is seen. Any other
    ''' character adds twice its code plus its position. For "Ab": 65*2+1 = 131, then 98*2+65 = 261,
    ''' giving 392.
    ''' </summary>
    Private Function generateOUkey(ByVal myStr As String) As Integer
      Dim multiplier As Integer
      Dim sum As Integer
      Dim prevChr As Char

      For Each thisChar In myStr
        multiplier = multiplier + 1

        If Char.IsLower(thisChar) Then
          sum = sum + (Convert.ToInt16(thisChar) * multiplier + Convert.ToInt16(prevChr))
        Else
          sum = sum + (Convert.ToInt16(thisChar) * 2 + multiplier)
          prevChr = thisChar
        End If
      Next

      Return sum
    End Function

    ''' <summary>
    ''' Convert.ToInt16 on a Char gives the character code, not the digit value, so '1' counts as
    ''' 49. The first, third, fifth and so on digits are counted twice, and non-digits are skipped
    ''' without changing that alternation. For "a12": 49*2 + 50 = 148.
    ''' </summary>
    Private Function countCharIntSum(ByVal myStr As String) As Integer
      Dim isOddNumber As Boolean = True
      Dim intSum As Integer

      For Each thisChar In myStr
        If Char.IsNumber(thisChar) Then
          If isOddNumber Then
            intSum = intSum + (Convert.ToInt16(thisChar) + Convert.ToInt16(thisChar))
            isOddNumber = False
          Else
            intSum = intSum + Convert.ToInt16(thisChar)
            isOddNumber = True
          End If
        End If
      Next

      Return intSum
    End Function

    ''' <summary>
    ''' Left-pads to six characters with alternating '9' and '4'. The alternation continues from the
    ''' previous call through the zero field. Starting with zero True, "12" becomes "912", then
    ''' "4912", then "94912", then "494912". Strings of six or more characters are returned
    ''' unchanged.
    ''' </summary>
    Private Function noZeroFill(ByVal myStr) As String
      Do While myStr.length < 6
        If zero Then
          myStr = "9" & myStr
          zero = False
        Else
          myStr = "4" & myStr
          zero = True
        End If
      Loop
      Return myStr
    End Function

    ''' <summary>
    ''' Left-pads with '0' to six characters, e.g. "42" becomes "000042"; longer strings are
    ''' returned unchanged.
    ''' </summary>
    Private Function zeroFill(ByVal myStr) As String
      Do While myStr.length < 6
        myStr = "0" & myStr
      Loop
      Return myStr
    End Function

    ''' <summary>
    ''' Shifts each character code up by 20 plus twice its index, i.e. +20, +22, +24 and so on. The
    ''' method resets count and prevChrInt first, and leaves count at twice the input length when it
    ''' finishes.
    ''' </summary>
    Private Function encryptCheckKey(ByVal myStr As String) As String
      Dim strEncryptedKeyPart As String
      count = 0
      prevChrInt = 0

      For Each thisChar In myStr
        Dim chrInt As Integer
        chrInt = Convert.ToInt16(thisChar) + count
        chrInt = chrInt + 20

        strEncryptedKeyPart = strEncryptedKeyPart & Convert.ToChar(chrInt)

        count = count + 2
      Next

      Try
        ' Seeds the next encryptSubKey with the last two digits of the input's digit sum, e.g. 148
        ' gives 48. If the sum has fewer than two digits, Substring throws and prevChrInt stays 0.
        prevChrInt = countCharIntSum(myStr).ToString.Substring(countCharIntSum(myStr).ToString.Length - 2, 2)
      Catch ex As Exception

      End Try

      Return strEncryptedKeyPart
    End Function

    ''' <summary>
    ''' Each character is offset by the previous output character and by the running count, which
    ''' rises by one per character across calls. Each output therefore depends on everything
    ''' encrypted before it. Example: '4' (52) with prevChrInt 48 and count becoming 11 gives 89.
    ''' That falls in the capital-letter band and is above 81, so 33 is subtracted and the result is
    ''' 56, '8'.
    ''' </summary>
    Private Function encryptSubKey(ByVal myStr As String) As String
      Dim chrInt As Integer
      Dim strEncryptedKeyPart As String

      For Each thisChar In myStr
        count = count + 1
        chrInt = Convert.ToInt16(thisChar) + prevChrInt - count

        ' A value of 50 moves to 67, 'C'; values from 72 to 81 are kept, and values above 90 wrap
        ' down by 90 before the low-range step below.
        If chrInt > 47 And chrInt < 72 Then 'deal with numbers and symbols
          chrInt = chrInt + 17

          If chrInt > 57 And chrInt < 65 Then
            chrInt = chrInt + 10
          End If
        ElseIf chrInt > 71 And chrInt < 90 Then 'deal with capital letters
          If chrInt > 81 Then
            chrInt = chrInt - 33
          End If
        ElseIf chrInt > 90 Then
          chrInt = chrInt - 90
        End If

        If chrInt < 48 Then
          chrInt = chrInt + 48

          If chrInt > 57 And chrInt < 65 Then
            chrInt = chrInt + 10
          End If
        End If

        If chrInt > 90 Then
          chrInt = 90
        End If

        strEncryptedKeyPart = strEncryptedKeyPart & Convert.ToChar(chrInt)
        prevChrInt = chrInt
      Next

      Return strEncryptedKeyPart
    End Function

    ''' <summary>
    ''' Works in two phases. The first turns each part into a string of at least six digits: the
    ''' product's first two character codes, the version without dots, the last six characters of
    ''' the misc part, a number built from the organisation text, and a check value built from the
    ''' padded parts. The second phase encrypts those strings and cuts them into five six-character
    ''' key fields. The return value reflects only the second phase; a first-phase error just shows
    ''' a message.
    ''' </summary>
    Private Function EncryptKeyParts(ByVal prodPart As String, ByVal verPart As String, ByVal miscPart As String, ByVal ouPart As String, ByVal checkPart As String) As Boolean
      Dim success As Boolean
      Dim strOUkeyNum As String
      Try
        count = 0
        prevChrInt = 0
        zero = True

        ' The product part needs at least two characters. "AB" gives "65" & "66" = "6566", which
        ' noZeroFill pads to "496566" when zero starts True.
        prodPart = noZeroFill(Convert.ToByte(prodPart(0)) & Convert.ToByte(prodPart(1)))

        verPart = noZeroFill(verPart.Replace(".", ""))

        Try
          ' A misc part shorter than six characters makes Substring throw, so the catch pads the
          ' whole string instead.
          miscPart = noZeroFill(miscPart.Substring(miscPart.Length - 6, 6))
        Catch ex As Exception
          miscPart = noZeroFill(miscPart)
        End Try
        strOUkeyNum = generateOUkey(ouPart)

        ' Example for "Ab": the length plus 11 is 13, and "13" & 66 (the code of 'B') gives 1366.
        ' Adding the string "392" from generateOUkey is numeric addition under late binding, so
        ' the result is 1758, which is then padded.
        ouPart = noZeroFill((Convert.ToInt16((ouPart.Length + 11) & Convert.ToByte(ouPart.ToUpper()(ouPart.Length - 1))) + strOUkeyNum).ToString)
        ' The summed digit totals are zero-filled and the last three digits are appended to the
        ' check part. For example, check "25" with sum 1234 gives "001234", then "234", then
        ' "25234", then "025234".
        checkPart = zeroFill(checkPart & zeroFill(Convert.ToString(countCharIntSum(prodPart) + countCharIntSum(verPart) + countCharIntSum(miscPart) + countCharIntSum(ouPart) + countCharIntSum(miscPart))).Substring(3, 3))

      Catch ex As Exception
        MsgBox("Unknown error!", MsgBoxStyle.Information, "Information")
      End Try



      Try
        Dim encrCheckKey As String
        Dim encrSubKey1 As String
        Dim encrSubKey2 As String
        Dim encrSubKey3 As String
        Dim encrSubKey4 As String

        count = 10
        prevChrInt = 0
        zero = True



        ' The order matters. encryptCheckKey resets count and leaves it at 12 for a six-character
        ' check, and it sets prevChrInt; the first encryptSubKey continues from both values.
        encrCheckKey = encryptCheckKey(checkPart)
        encrSubKey1 = encryptSubKey(prodPart)
        encrSubKey2 = encryptSubKey(verPart)
        encrSubKey3 = encryptSubKey(miscPart)
        encrSubKey4 = encryptSubKey(ouPart)

        ' The second pass encrypts the first-pass outputs, continuing the same running count and
        ' prevChrInt, in the same fixed order.
        encrSubKey1 = encryptSubKey(encrSubKey1)
        encrSubKey2 = encryptSubKey(encrSubKey2)
        encrSubKey3 = encryptSubKey(encrSubKey3)
        encrSubKey4 = encryptSubKey(encrSubKey4)

        ' Each field joins two three-character halves taken from different encrypted parts.
        ' Substring(3, 3) needs every encrypted part to be at least six characters long, otherwise
        ' the catch returns False.
        k_keyProdText = encrCheckKey.Substring(0, 3) & encrSubKey1.Substring(0, 3)
        k_keyVerText = encrSubKey2.Substring(3, 3) & encrSubKey3.Substring(3, 3)
        k_keyDateText = encrSubKey1.Substring(3, 3) & encrSubKey4.Substring(0, 3)
        k_keyOUText = encrSubKey2.Substring(0, 3) & encrSubKey3.Substring(0, 3)
        k_keyAlgText = encrCheckKey.Substring(3, 3) & encrSubKey4.Substring(3, 3)

        success = True
      Catch ex As Exception
        success = False
      End Try

      Return success
    End Function

    ''' <summary>
    ''' Reverses the check-key shift for the first three characters only, subtracting 20, 22 and 24,
    ''' and reads the result as a number. Character codes 70, 72, 74 give "222", so the result is
    ''' 222. A segment shorter than three characters, or one that does not decode to digits, throws
    ''' to the caller.
    ''' </summary>
    Private Function getCeck(ByVal myStr As String) As String
      Dim chrInt As Integer
      Dim tempCheckKey As String = ""
      Dim i As Integer

      count = 0

      For i = 0 To 2
        chrInt = Convert.ToInt16(myStr.Chars(i)) - (count + 20)
        tempCheckKey = tempCheckKey & Convert.ToChar(chrInt)
        count = count + 2
      Next

      Return Convert.ToInt16(tempCheckKey)
    End Function

    ''' <summary>
    ''' The first dash-separated segment holds the licensed count. A user count equal to that limit
    ''' passes; a larger count shows both numbers and returns False. No exception is caught here, so
    ''' a malformed key propagates out of the method.
    ''' </summary>
    Friend Function userVerification(ByVal lic As String, ByVal users As Integer) As Boolean
      Dim keyParts() As String = Split(lic, "-")
      Dim success = True


      If users > Convert.ToInt16(getCeck(keyParts(0))) Then
        success = False
        MsgBox("You need to purchase more licenses!" & vbCrLf & vbCrLf & "Number of CRM user licenses to match: " & users & vbCrLf & "Number of licenses purchased: " & getCeck(keyParts(0)), MsgBoxStyle.Information, "Information")
      End If


      Return success
    End Function
  End Class

End Class
