''' <summary>
''' Dialog that gathers the settings for a new export mapping and, on OK, copies them into
''' FormMain's controls and entity data. On load, the form stays short and hides the GroupBoxMWS16MI
''' fields unless FormMain.ADAPTOR_MWS16MI is 1 and the project connects to Movex. OK clears the
''' attribute grid and loads the entity with Entity_Get. It then copies the dialog fields across,
''' stores the direction and calls Entity_Set. Finally it picks default conflict-rule selections and
''' writes them as "rules" nodes. Cancel only closes, and FormClosed disposes the form.
''' </summary>
Public Class FormNewExportMapping

    ''' <summary>
    ''' Direction value passed to Entity_Get and Entity_Set and stored in HiddenMainObjectDirection;
    ''' nothing in this form changes it from "export".
    ''' </summary>
    Dim myDirection As String = "export"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

        FormMain.DataGridEntityAttr.Rows.Clear()
        ' An exception from Entity_Get is caught and ignored, so the field copying and rule
        ' writing below still run.
        Try
            FormMain.Entity_Get(Me.EntityName.Text, myDirection, True, True)
        Catch ex As Exception
        End Try

        FormMain.LblMainObjectName.Text = Me.EntityAlias.Text & " (" & Me.EntityName.Text & ")"
        FormMain.HiddenMainObjectName.Text = Me.EntityName.Text
        FormMain.HiddenMainObjectAlias.Text = Me.EntityAlias.Text
        FormMain.EntityTableName.Text = Me.EntityTableName.Text
        FormMain.EntityClassName.Text = Me.EntityClassName.Text

        FormMain.Mowex_InsertMethodName.Text = Me.Mowex_InsertMethodName.Text
        FormMain.Mowex_InsertWsName.Text = Me.Mowex_InsertWsName.Text
        FormMain.Mowex_UpdateMethodName.Text = Me.Mowex_UpdateMethodName.Text
        FormMain.Mowex_UpdateWsName.Text = Me.Mowex_UpdateWsName.Text
        FormMain.Movex_TableName.Text = Me.Movex_TableName.Text

        FormMain.HiddenMainObjectDirection.Text = myDirection

        FormMain.LblMainObjectDesc.Text = Me.EntityDescription.Text
        ' Entity_Set takes its name from HiddenMainObjectName, so that field must be assigned
        ' (above) before this call.
        FormMain.Entity_Set(FormMain.HiddenMainObjectName.Text, myDirection)

        FormMain.ComboConflictRuleNo.SelectedIndex = 0
        FormMain.ComboConflictRuleYes.SelectedIndex = 1
        FormMain.ComboConflictRuleMulti.SelectedIndex = 1

        ' For each rule with a non-empty selection, the action is its text lower-cased with spaces
        ' turned to underscores, e.g. "Update Existing" becomes "update_existing".
        If Not String.IsNullOrEmpty(FormMain.ComboConflictRuleNo.Text) Then
            FormMain.Entity_MiscNode_Set("rules", "", "", "", "")
            FormMain.Entity_MiscNode_Set("rules", "conflict", "rule_no", "value", "no")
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

        Me.Close()

    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub FormNewExportMapping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 310 is the compact height used while the group box is hidden; 530 makes room for it.
        Me.Height = 310
        GroupBoxMWS16MI.Visible = False
        If FormMain.ADAPTOR_MWS16MI = 1 And FormMain.myProject.ExtConnectionType = clsExternalSystemConnector.ExternalSystem.Movex Then
            Me.Height = 530
            GroupBoxMWS16MI.Visible = True
        End If

    End Sub

    Private Sub FormNewExportMapping_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()

    End Sub
End Class
