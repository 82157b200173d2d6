' Edits the rules attached to one attribute in a dialog: value-setting rows in a grid plus three
' error-handling choices. On load it reads the caller-supplied RulesTable, whose first column
' names the rule kind, and fills the grid and the three combo boxes from it. On OK it clears the
' "rules" group through FormMain, writes one rule per filled grid row and then the three error
' actions. A shared counter numbers every entry written. Closing re-enables and focuses FormMain
' and disposes the dialog, so the caller must set the properties before showing it.
Imports IntegrationMain

Public Class FormAttRules

#Region "Public Member Variables"
    Private myAttributeName As String
    Private myEntityName As String
    Private myAttributeAlias As String
    Private myEntityAlias As String
    Private myAttributeDescr As String
    Private myEntityDescr As String
    ''' <summary>
    ''' Starts as an empty table, so if the caller never assigns RulesTable the load loop runs zero
    ''' times. Column 0 is the rule kind, column 2 the stored action and column 3 the value set by a
    ''' default rule.
    ''' </summary>
    Private myRulesTable As New DataTable
    Private myProject As clsMappingProject

    Public Property Project() As clsMappingProject
        Get
            Return myProject
        End Get
        Set(ByVal value As clsMappingProject)
            myProject = value
        End Set
    End Property

    ''' <summary>
    ''' Read only in the Load handler, so a table assigned after the form has loaded is not shown.
    ''' </summary>
    Public Property RulesTable() As DataTable
        Get
            Return myRulesTable
        End Get
        Set(ByVal value As DataTable)
            myRulesTable = value
        End Set
    End Property

    ' <attribute properties>
    Public Property AttributeName() As String
        Get
            Return myAttributeName
        End Get
        Set(ByVal value As String)
            myAttributeName = value
        End Set
    End Property

    Public Property EntityName() As String
        Get
            Return myEntityName
        End Get
        Set(ByVal value As String)
            myEntityName = value
        End Set
    End Property

    Public Property AttributeAlias() As String
        Get
            Return myAttributeAlias
        End Get
        Set(ByVal value As String)
            myAttributeAlias = value
        End Set
    End Property

    Public Property EntityAlias() As String
        Get
            Return myEntityAlias
        End Get
        Set(ByVal value As String)
            myEntityAlias = value
        End Set
    End Property

    Public Property EntityDescr() As String
        Get
            Return myEntityDescr
        End Get
        Set(ByVal value As String)
            myEntityDescr = value
        End Set
    End Property

    Public Property AttributeDescr() As String
        Get
            Return myAttributeDescr
        End Get
        Set(ByVal value As String)
            myAttributeDescr = value
        End Set
    End Property
    ' </attribute properties>

    ' <member_variables>
    Dim ruleCount As Integer = 0
#End Region


#Region "Form Properties and Subs"
    Private Sub FormAttRules_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Builds a caption such as "Cust (CUSTOMER) : ID" from entity alias "Cust", entity name
        ' "CUSTOMER" and attribute "ID".
        LblMainObjectName.Text = myEntityAlias & " (" & myEntityName & ") : " & myAttributeName
        LblMainObjectDesc.Text = myAttributeDescr

        ' The target column header names the attribute being set, for example "Set (ID)".
        DataGridDefault.Columns("AttRulesFinalValue").HeaderText = "Set (" & myAttributeName & ")"
        For Each row As DataRow In myRulesTable.Rows

            ' Only the kinds default, required, dependency and overflow are handled; rows of any
            ' other kind are ignored.
            Select Case row(0)
                Case "default"
                    ' Any exception is swallowed, for example when the action has no space so that
                    ' rarr(1) is out of range. The row added just before stays in the grid,
                    ' holding whatever cells were filled by then.
                    Try
                        ' Rows.Add with a count of 1 adds one row and returns the index of that
                        ' new row.
                        Dim rowNumber As Integer = DataGridDefault.Rows.Add(1)
                        ' Each stored action is split on spaces. Item 0 is the source field, item
                        ' 1 the operator, and the rest is rejoined as the value. For example,
                        ' "Status = In progress" loads as "Status", "=" and "In progress".
                        Dim rarr() As String = Split(row(2).ToString, " ")
                        DataGridDefault.Rows(rowNumber).Cells(0).Value = rarr(0)
                        DataGridDefault.Rows(rowNumber).Cells(1).Value = rarr(1)

                        ' With only a field and an operator, the value cell is left empty.
                        If rarr.Length > 2 Then
                            Dim _compVal As String = ""
                            For i = 2 To rarr.Length - 1
                                _compVal = _compVal & " " & rarr(i)
                            Next

                            ' The loop puts a space before every part, so the first character is
                            ' dropped. For example, parts "In" and "progress" build " In
                            ' progress", which becomes "In progress".
                            DataGridDefault.Rows(rowNumber).Cells(2).Value = _compVal.Substring(1)
                        End If


                        ' The value written into the attribute comes straight from column 3 of the
                        ' stored row.
                        DataGridDefault.Rows(rowNumber).Cells(3).Value = row(3)
                    Catch ex As Exception

                    End Try

                Case "required"

                    ' The first item is shown as a fallback. Then each item is normalised to
                    ' lowercase with underscores in place of spaces, for example "Skip Row"
                    ' becomes "skip_row", and compared with the stored action, which Error_Add
                    ' saved in that same form.
                    requiredErrorAction.SelectedText = requiredErrorAction.Items(0).ToString
                    For i = 0 To requiredErrorAction.Items.Count - 1
                        If requiredErrorAction.Items(i).ToString.ToLower.Replace(" ", "_") = row(2) Then
                            requiredErrorAction.SelectedItem = requiredErrorAction.Items(i)
                        End If
                    Next
                Case "dependency"
                    ' Same fallback-then-match pattern as for the required action.
                    relationErrorAction.SelectedText = relationErrorAction.Items(0).ToString

                    For i = 0 To relationErrorAction.Items.Count - 1
                        If relationErrorAction.Items(i).ToString.ToLower.Replace(" ", "_") = row(2) Then
                            relationErrorAction.SelectedItem = relationErrorAction.Items(i)
                        End If
                    Next
                Case "overflow"
                    ' Same fallback-then-match pattern as for the required action.
                    DataOverflowErrorAction.SelectedText = DataOverflowErrorAction.Items(0).ToString

                    For i = 0 To DataOverflowErrorAction.Items.Count - 1
                        If DataOverflowErrorAction.Items(i).ToString.ToLower.Replace(" ", "_") = row(2) Then
                            DataOverflowErrorAction.SelectedItem = DataOverflowErrorAction.Items(i)
                        End If
                    Next

            End Select

        Next
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.Close()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        '##### Remove all rules #####
        Rule_Delete("rules")

        For i = 0 To DataGridDefault.Rows.Count - 1
            ' Rows whose source cell is empty, including the grid's blank new row, or set to
            ' "<None>" are not saved.
            If Not IsNothing(DataGridDefault.Rows(i).Cells(0).Value) AndAlso Not DataGridDefault.Rows(i).Cells(0).Value.ToString = "<None>" Then
                Rule_Add(DataGridDefault.Rows(i).Cells(0).Value, DataGridDefault.Rows(i).Cells(1).Value, DataGridDefault.Rows(i).Cells(2).Value, DataGridDefault.Rows(i).Cells(3).Value)
            End If
        Next


        '##### Error handling #####
        ' Delete all errors
        Error_Delete()

        ' Add the new rules
        Error_Add("required", requiredErrorAction.Text, "")
        ' Error entries take their numbers after the grid rules. For example, two rules give
        ' rule_0 and rule_1, then required_2, dependency_3 and overflow_4.
        Error_Add("dependency", relationErrorAction.Text, "")
        Error_Add("overflow", DataOverflowErrorAction.Text, "")

        ' Closing raises FormClosed, which hands focus back to the main form.
        Me.Close()
    End Sub


    Private Sub FormAttRules_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main form and then returns focus to it. Dispose releases this dialog, so
        ' each opening needs a new instance, whose counter starts at 0 again.
        FormMain.Enabled = True
        Me.Dispose()
        FormMain.Focus()
    End Sub


    ' Event to edit the gridview
    Private Sub DataGridObjecs_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridDefault.CellClick
        DataGridViewComboBoxOneClickDropDown(DataGridDefault)
    End Sub

    ''' <summary>
    ''' Opens a combo box's list on the first click, instead of needing one click to select the cell
    ''' and another to drop it down. Cells of other types are left alone.
    ''' </summary>
    Private Sub DataGridViewComboBoxOneClickDropDown(ByRef DataGridView As DataGridView)

        If DataGridView.CurrentCell.OwningColumn.CellType.Name = "DataGridViewComboBoxCell" Then
            DataGridView.BeginEdit(True)
            ' BeginEdit(True) creates the editing control, and for a combo column that control is
            ' the combo box editor, so the cast succeeds.
            Dim b As DataGridViewComboBoxEditingControl = DataGridView.EditingControl
            b.DroppedDown = True
        End If
    End Sub

#End Region

#Region "Rule Functions"
    ''' <summary>
    ''' Stores the condition as "field operator value" joined by single spaces, which is the layout
    ''' the Load handler splits apart again. Each call first invokes FormMain with only the group
    ''' name and then writes the action and value under the key rule_N.
    ''' </summary>
    Private Sub Rule_Add(ByVal sourceValue As String, ByVal conditionOperator As String, ByVal conditionValue As String, ByVal setValue As String)


        ' Add new attribute to XML
        If Not String.IsNullOrEmpty(sourceValue) Then
            FormMain.Attribute_MiscNode_Set("rules", "", "", "", "")
            FormMain.Attribute_MiscNode_Set("rules", "default", "rule_" & ruleCount, "action", sourceValue & " " & conditionOperator & " " & conditionValue)
            FormMain.Attribute_MiscNode_Set("rules", "default", "rule_" & ruleCount, "value", setValue)
            ' Only non-empty sources use up a number, so saved rule keys run from rule_0 without
            ' gaps.
            ruleCount = ruleCount + 1
        End If
    End Sub

    ''' <summary>
    ''' OK passes "rules", the same group that Error_Add writes to, so both the grid rules and the
    ''' error entries are cleared before they are written again.
    ''' </summary>
    Private Sub Rule_Delete(ByVal group As String)
        FormMain.Attribute_MiscNode_Delete_All(group)
    End Sub

    Private Sub Rule_GetAll()

    End Sub
#End Region

#Region "Error Functions"
    Private Sub Error_Add(ByVal errorName As String, ByVal errorAction As String, ByVal errorValue As String)
        If Not String.IsNullOrEmpty(errorAction) Then
            ' Normalised to lowercase with underscores, for example "Skip Row" becomes "skip_row",
            ' which is the form the Load handler matches against.
            errorAction = errorAction.Replace(" ", "_").ToLower
            FormMain.Attribute_MiscNode_Set("rules", "", "", "", "")
            FormMain.Attribute_MiscNode_Set("rules", errorName, errorName & "_" & ruleCount, "action", errorAction)
            FormMain.Attribute_MiscNode_Set("rules", errorName, errorName & "_" & ruleCount, "value", errorValue)
        End If

        ' The counter rises even when no action was chosen and nothing was written, so a later
        ' entry's number skips that value.
        ruleCount = ruleCount + 1
    End Sub

    Private Sub Error_Delete()

    End Sub

    Private Sub Error_GetAll()

    End Sub
#End Region

#Region "Match Functions"
    Private Sub Match_Add()

    End Sub

    Private Sub Match_delete()

    End Sub

    Private Sub Match_GetAll()

    End Sub
#End Region

#Region "Other Functions"
    ''' <summary>
    ''' Replaces a value the cell cannot accept with an empty string and flags it in the tooltip.
    ''' Handling this event keeps the grid from showing its default error dialog.
    ''' </summary>
    Private Sub DataGridDefault_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridDefault.DataError
        DataGridDefault.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ""
        DataGridDefault.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "Data error!"

    End Sub

    Private Sub DataGridDefault_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridDefault.CellContentClick

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub
#End Region
End Class
