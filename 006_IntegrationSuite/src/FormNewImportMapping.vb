' Lets the user pick a CRM entity, read from a metadata web service, as the main object of a new
' mapping on FormMain. On load, FillEntityDataGrid fills the grid from the service URL held in
' CrmMetaDataService and keeps only entities that pass a filter. Changing the selection shows that
' entity's name and description in the text boxes. OK, or a double-click, loads the chosen entity
' through FormMain.Entity_Get, copies its name, alias, key and description into FormMain's labels
' and hidden fields, calls Entity_Set and writes default conflict rules. Direction and
' CrmMetaDataService must be set before the form loads, because Load reads both.
Imports System.ComponentModel

Partial Public Class FormNewImportMapping

    ''' <summary>
    ''' URL given to the metadata proxy in FillEntityDataGrid.
    ''' </summary>
    Private myCrmMetaDataService As String
    ''' <summary>
    ''' Only "import" fills the grid; any other value shows a message box instead and leaves the
    ''' grid empty.
    ''' </summary>
    Private myDirection As String = "import"

    Public Property Direction() As String
        Get
            Return myDirection
        End Get
        Set(ByVal Value As String)
            myDirection = Value
        End Set
    End Property

    Public Property CrmMetaDataService()
        Get
            Return myCrmMetaDataService
        End Get
        Set(ByVal Value)
            myCrmMetaDataService = Value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' This is cleared before Entity_Get runs, so it stays cleared even when the dialog stays
        ' open after a failure.
        FormMain.DataGridEntityAttr.Rows.Clear()

        Try
            ' This runs before the selection count check. With no selected row, Item(0) throws
            ' and the dialog stays open.
            FormMain.Entity_Get(DataGridObjecs.SelectedRows.Item(0).Cells("objectName").Value, myDirection, False, True)
        Catch ex As Exception
            Exit Sub
        End Try

        ' If more than one row is selected, Entity_Get has already run for the first one, yet none
        ' of FormMain's fields or rules are set and the dialog still closes with OK.
        If DataGridObjecs.SelectedRows.Count = 1 Then

            ' Shown as "alias (name)": alias Account and name account give "Account (account)".
            FormMain.LblMainObjectName.Text = DataGridObjecs.SelectedRows.Item(0).Cells("objectAlias").Value & " (" & DataGridObjecs.SelectedRows.Item(0).Cells("objectName").Value & ")"
            FormMain.HiddenMainObjectName.Text = DataGridObjecs.SelectedRows.Item(0).Cells("objectName").Value
            FormMain.HiddenMainObjectAlias.Text = DataGridObjecs.SelectedRows.Item(0).Cells("objectAlias").Value
            FormMain.HiddenMainObjectPK.Text = DataGridObjecs.SelectedRows.Item(0).Cells("objectId").Value
            FormMain.HiddenMainObjectDirection.Text = myDirection
            FormMain.LblMainObjectDesc.Text = DataGridObjecs.SelectedRows.Item(0).Cells("objectDesc").Value

            ' Runs after the hidden fields are filled and takes the entity name from
            ' HiddenMainObjectName.
            FormMain.Entity_Set(FormMain.HiddenMainObjectName.Text, myDirection)

            ' Defaults are the first item for the "no" rule and the second item for the other two
            ' rules; an index past the end of a combo's list throws here.
            FormMain.ComboConflictRuleNo.SelectedIndex = 0
            FormMain.ComboConflictRuleYes.SelectedIndex = 1
            FormMain.ComboConflictRuleMulti.SelectedIndex = 1

            If Not String.IsNullOrEmpty(FormMain.ComboConflictRuleNo.Text) Then
                FormMain.Entity_MiscNode_Set("rules", "", "", "", "")
                FormMain.Entity_MiscNode_Set("rules", "conflict", "rule_no", "value", "no")
                ' The action is the combo text in lower case with spaces turned into underscores,
                ' so "Update Existing" becomes "update_existing".
                FormMain.Entity_MiscNode_Set("rules", "conflict", "rule_no", "action", FormMain.ComboConflictRuleNo.Text.ToLower.Replace(" ", "_"))
            End If

            If Not String.IsNullOrEmpty(FormMain.ComboConflictRuleYes.Text) Then
                FormMain.Entity_MiscNode_Set("rules", "", "", "", "")
                FormMain.Entity_MiscNode_Set("rules", "conflict", "rule_yes", "value", "yes")
                FormMain.Entity_MiscNode_Set("rules", "conflict", "rule_yes", "action", FormMain.ComboConflictRuleYes.Text.ToLower.Replace(" ", "_"))
            End If

            If Not String.IsNullOrEmpty(FormMain.ComboConflictRuleMulti.Text) Then
                FormMain.Entity_MiscNode_Set("rules", "", "", "", "")
                FormMain.Entity_MiscNode_Set("rules", "conflict", "rule_multi", "value", "multi")
                FormMain.Entity_MiscNode_Set("rules", "conflict", "rule_multi", "action", FormMain.ComboConflictRuleMulti.Text.ToLower.Replace(" ", "_"))
            End If

        End If

        ' Set last: Mono closes a modal form, and so disposes this one, as soon as it is set.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FormNewImportMapping_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on every close means each showing of this dialog needs a new instance.
        Me.Dispose()
    End Sub

    Sub DataGridObjects_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridObjecs.SelectionChanged

        ' With no selected row, for example while the grid is being cleared, Item(0) throws, the
        ' exception is swallowed and the text boxes keep their last values.
        Try
            TextBoxName.Text = DataGridObjecs.SelectedRows.Item(0).Cells("objectAlias").Value & " (" & DataGridObjecs.SelectedRows.Item(0).Cells("objectName").Value & ")"
            TextBoxDescription.Text = DataGridObjecs.SelectedRows.Item(0).Cells("objectDesc").Value
        Catch ex As Exception

        End Try

    End Sub

    Private Sub NewImportMapping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FillEntityDataGrid()

    End Sub

    Private Sub FillEntityDataGrid()
        Dim proxy As New MsCrmMetadataService.MetadataService()

        LblSearchResult.Visible = False

        DataGridObjecs.Rows.Clear()

        ' The string comparison is done first and its Boolean result is then compared with True,
        ' so this is the same as myDirection = "import".
        If myDirection = "import" = True Then

            Try
                proxy.Url = myCrmMetaDataService
                proxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                proxy.PreAuthenticate = True

                Try

                    ' The response is held as Object, so Entities is reached by late binding.
                    Dim response As Object = proxy.RetrieveMetadata(MsCrmMetadataService.MetadataFlags.IncludePrivileges)
                    Dim mandInUpdate As Boolean = False

                    ' With no entities, the label is shown and the loop below does not run.
                    If response.Entities.Length = 0 Then
                        LblSearchResult.Visible = True
                    End If

                    Dim j As Integer
                    Dim entity As MsCrmMetadataService.EntityMetadata

                    For j = 0 To response.Entities.Length - 1

                        entity = response.Entities(j)
                        mandInUpdate = False

                        ' These eight entities are always listed; every other entity is listed
                        ' only if one of its privileges has type Create.
                        If entity.Name = "appointment" Or entity.Name = "discount" Or entity.Name = "contractdetail" Or _
                                entity.Name = "invoicedetail" Or entity.Name = "opportunityproduct" Or entity.Name = "salesorderdetail" Or entity.Name = "productpricelevel" Or entity.Name = "quotedetail" Then
                            ' Cannot Update
                            mandInUpdate = True
                        Else
                            For k As Integer = 0 To entity.Privileges.Length - 1
                                If entity.Privileges(k).PrivilegeType = MsCrmMetadataService.PrivilegeType.Create Then
                                    mandInUpdate = True
                                End If
                            Next
                        End If

                        If mandInUpdate Then
                            ' Rows.Add(1) adds one row and returns its index, which is used to
                            ' fill that row's cells.
                            Dim n2 As Integer = DataGridObjecs.Rows.Add(1)
                            DataGridObjecs.Rows.Item(n2).Cells("objectName").Value = entity.Name.ToString
                            DataGridObjecs.Rows.Item(n2).Cells("objectAlias").Value = entity.DisplayName.ToString
                            DataGridObjecs.Rows.Item(n2).Cells("objectId").Value = entity.PrimaryKey.ToString
                            DataGridObjecs.Rows.Item(n2).Cells("objectDesc").Value = entity.Description.ToString

                        End If

                    Next

                Catch ex As System.Web.Services.Protocols.SoapException

                    ' The outer Catch handles this rethrown exception, so the user sees "Soap
                    ' Error Message: " followed by the fault detail text.
                    Throw New Exception("Soap Error Message: " & ex.Detail.InnerText)

                Catch ex2 As Exception

                    MsgBox(ex2.Message, MsgBoxStyle.Information, "Error")

                End Try

            Catch ex As Exception

                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")

            End Try

        Else

            ' create branch

            MsgBox("Export mapping object selection dialog!")

        End If

        Try
            ' Selecting the first row after sorting by alias fires SelectionChanged, which fills
            ' the text boxes; on an empty grid Item(0) throws and the exception is ignored.
            DataGridObjecs.Sort(DataGridObjecs.Columns("objectAlias"), ListSortDirection.Ascending)
            DataGridObjecs.Rows.Item(0).Selected = True
        Catch ex As Exception
        End Try


    End Sub
    Private Sub DataGridObjecs_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridObjecs.CellDoubleClick

        ' Sends a double-click on a cell through the same path as the OK button.
        OK_Button.PerformClick()

    End Sub

    ''' <summary>
    ''' Selection changes are handled in DataGridObjects_SelectionChanged, so clicks on cell content
    ''' do nothing here.
    ''' </summary>
    Private Sub DataGridObjecs_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridObjecs.CellContentClick
    End Sub
End Class
