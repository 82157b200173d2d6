''' <summary>
''' Edits a SELECT against one entity whose WHERE clause compares target fields with
''' "[source:field]" placeholders, one condition per row of target field, operator and source field.
''' The caller sets the properties before showing the form. Load copies them into labels and combos,
''' fills the pick lists from FormMain, and parses any existing ExistenceSql back into the combos
''' and grid. OK_Button_Click rebuilds the statement from the combos and grid, writes it and the
''' chosen source modification date into FormMain's controls, and closes with OK. FormMain's
''' direction text and project type decide the select list's columns and the form's height.
''' </summary>
Public Class FormEditExistenceSql

#Region "Public Properties"

    ''' <summary>
    ''' Backing fields that the caller fills through the properties before the form loads. Load and
    ''' OK_Button_Click read them directly.
    ''' </summary>
    Private myEntityName As String
    Private myEntityAlias As String
    Private myEntityDescr As String
    Private myExistenceSql As String
    Private myTargetModDate As String
    Private mySourceModDate As String
    Private myRelObjSourceSql As String

    ''' <summary>
    ''' SQL of a related object. OK_Button_Click passes it to FormMain.getPKfieldsFromSql, and only
    ''' when it is non-empty are "qbx_pk" columns appended to the select list.
    ''' </summary>
    Public Property RelObjSourceSql() As String
        Get
            Return myRelObjSourceSql
        End Get
        Set(ByVal value As String)
            myRelObjSourceSql = value
        End Set
    End Property

    ''' <summary>
    ''' Copied into ComboSourceModDate on load.
    ''' </summary>
    Public Property SourceModDate() As String
        Get
            Return mySourceModDate
        End Get
        Set(ByVal value As String)
            mySourceModDate = value
        End Set
    End Property

    Public Property TargetModDate() As String
        Get
            Return myTargetModDate
        End Get
        Set(ByVal value As String)
            myTargetModDate = value
        End Set
    End Property

    ''' <summary>
    ''' The setter trims surrounding whitespace, such as the space left after OK_Button_Click cuts
    ''' at the last "AND", before Load parses the value.
    ''' </summary>
    Public Property ExistenceSql() As String
        Get
            Return myExistenceSql
        End Get
        Set(ByVal value As String)
            myExistenceSql = value.Trim()
        End Set
    End Property

    ''' <summary>
    ''' Used as the FROM table, in the deletion-column test and in the target attribute lookup, so
    ''' it must be set before the form loads.
    ''' </summary>
    Public Property EntityName() As String
        Get
            Return myEntityName
        End Get
        Set(ByVal value As String)
            myEntityName = value
        End Set
    End Property

    ''' <summary>
    ''' Shown with EntityName in the header label as "Alias(Name)".
    ''' </summary>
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

#End Region

#Region "Subs"

    ''' <summary>
    ''' Builds "select &lt;mod date&gt;, &lt;pk&gt;, &lt;deletion&gt;[, pk columns] from
    ''' &lt;entity&gt; where c1 AND c2...". For example, an import integration on account with mod
    ''' date "modifiedon" and PK "accountid" gives "select modifiedon, accountid, deletionStateCode
    ''' from account where ...".
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim HideDeletion As String = ""

        ' Only the import direction with a listed entity (compared upper-cased) reads the real
        ' deletionStateCode. All other cases select constant 0 under that alias, so the third
        ' column always exists with the same name.
        If FormMain.HiddenMainObjectDirection.Text = "import" Then
            If UCase(myEntityName) = "ACCOUNT" Or UCase(myEntityName) = "APPOINTMENT" Or UCase(myEntityName) = "CAMPAIGN" Or UCase(myEntityName) = "CAMPAIGNACTIVITY" Or UCase(myEntityName) = "CAMPAIGNRESPONSE" Or UCase(myEntityName) = "COMPETITOR" Or UCase(myEntityName) = "CONTACT" Or UCase(myEntityName) = "CONTRACT" Or UCase(myEntityName) = "CONTRACTDETAIL" Or UCase(myEntityName) = "CUSTOMERADDRESS" Or UCase(myEntityName) = "INTERNALADDRESS" Or UCase(myEntityName) = "INVOICE" Or UCase(myEntityName) = "INVOICEDETAIL" Or UCase(myEntityName) = "LEAD" Or UCase(myEntityName) = "OPPORTUNITY" Or UCase(myEntityName) = "OPPORTUNITYCLOSE" Or UCase(myEntityName) = "ORDERCLOSE" Or UCase(myEntityName) = "PRICELEVEL" Or UCase(myEntityName) = "PRODUCT" Or UCase(myEntityName) = "QUOTE" Or UCase(myEntityName) = "QUOTECLOSE" Or UCase(myEntityName) = "QUOTEDETAIL" Or UCase(myEntityName) = "SUBJECT" Or UCase(myEntityName) = "TASK" Or UCase(myEntityName) = "INCIDENT" Or UCase(myEntityName) = "INCIDENTRESOLUTION" Then
                HideDeletion = "deletionStateCode"
            Else
                HideDeletion = "0 as deletionStateCode"
            End If
        Else
            HideDeletion = "0 as deletionStateCode"
        End If


        Try
            Dim RelObjAttributeList As String()
            RelObjAttributeList = FormMain.getPKfieldsFromSql(RelObjSourceSql)

            Dim TempExistenceSql As String
            ' Integration projects put a target modification-date column first, while other
            ' projects put constant 1 there. The export direction always puts constant 1 in place
            ' of the PK.
            If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
                'delta integration
                Dim TempTargetModDate As String
                TempTargetModDate = ComboTargetModDate.Text
                For Each ObjTmp As String In RelObjAttributeList
                    ' An attribute from the related SQL that contains "qbx_modifiedon" at an index
                    ' above zero overrides the combo choice. If several match, the last one wins.
                    If Not String.IsNullOrEmpty(ObjTmp) AndAlso ObjTmp.ToLower().LastIndexOf("qbx_modifiedon") > 0 Then TempTargetModDate = ObjTmp
                Next

                ' With no mod date chosen, the empty literal '' keeps the first column in place.
                If String.IsNullOrEmpty(TempTargetModDate) Then TempTargetModDate = "''"
                If FormMain.HiddenMainObjectDirection.Text = "import" Then
                    TempExistenceSql = "select " & TempTargetModDate & ", " & FormMain.HiddenMainObjectPK.Text & ", " & HideDeletion
                Else
                    TempExistenceSql = "select " & TempTargetModDate & ", " & 1 & ", " & HideDeletion
                End If
            Else

                If FormMain.HiddenMainObjectDirection.Text = "import" Then
                    'simple integration
                    TempExistenceSql = "select " & 1 & ", " & FormMain.HiddenMainObjectPK.Text & ", " & HideDeletion
                Else
                    'simple integration
                    TempExistenceSql = "select " & 1 & ", " & 1 & ", " & HideDeletion
                End If
            End If

            ' Appends each related attribute containing "qbx_pk" at an index above zero as ",
            ' attr" after the fixed three columns.
            If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration And Not String.IsNullOrEmpty(RelObjSourceSql) Then
                Dim pkList As String = ""
                For Each RelObjPkAttr As String In RelObjAttributeList
                    If Not String.IsNullOrEmpty(RelObjPkAttr) AndAlso RelObjPkAttr.ToLower().LastIndexOf("qbx_pk") > 0 Then
                        pkList = pkList & ", " & RelObjPkAttr
                    End If
                Next
                TempExistenceSql = TempExistenceSql & pkList
            End If


            TempExistenceSql = TempExistenceSql & " from " & myEntityName & " where "


            For Each row As DataGridViewRow In DataGridExistConditions.Rows
                ' A row is used if any of its three cells has a value. Rows whose target field is
                ' the "<None>" placeholder added by TargetAttributes_LoadCombos are skipped.
                If Not String.IsNullOrEmpty(row.Cells(0).Value) Or Not String.IsNullOrEmpty(row.Cells(1).Value) Or Not String.IsNullOrEmpty(row.Cells(2).Value) Then
                    If row.Cells(0).Value <> "<None>" Then
                        Dim quote As String = "'"
                        ' The source field's type decides quoting. For example, target "name",
                        ' operator "=" and varchar source "custname" give "name =
                        ' '[source:custname]' AND ", while an int source "custid" gives "id =
                        ' [source:custid] AND ".
                        Select Case FormMain.GetSourceType(row.Cells(2).Value)
                            Case "bigint", "bit", "decimal", "float", "int", "money", "numeric", "real", "smallint", "smallmoney", "timestamp", "tinyint"
                                quote = ""
                            Case Else
                                quote = "'"
                        End Select
                        TempExistenceSql = TempExistenceSql + (row.Cells(0).Value & " " & row.Cells(1).Value & " " & quote & "[source:" & row.Cells(2).Value & "]" & quote & " AND ")
                    End If
                End If
            Next
            ' Cuts from the last "AND", dropping the trailing connector but leaving one space.
            ' With no condition row there is no "AND", so LastIndexOf returns -1 and Substring
            ' throws. The catch below then shows the message and the dialog stays open.
            TempExistenceSql = TempExistenceSql.Substring(0, TempExistenceSql.LastIndexOf("AND"))
            FormMain.ExistenceSql.Text = TempExistenceSql
            FormMain.HiddenSourceModDate.Text = ComboSourceModDate.Text
            ' Set last: Mono closes a modal form, and so disposes this one, as soon as it is set.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' Any failure leaves DialogResult unset, so the form stays open and FormMain's fields
            ' are unchanged.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the drop-down list as soon as a combo cell is clicked, instead of needing one click to
    ''' enter edit mode and another to open the list.
    ''' </summary>
    Private Sub DataGridViewComboBoxOneClickDropDown(ByRef DataGridView As DataGridView)
        If DataGridView.CurrentCell.OwningColumn.CellType.Name = "DataGridViewComboBoxCell" Then
            DataGridView.BeginEdit(True)
            Dim combo As DataGridViewComboBoxEditingControl = _
                CType(DataGridView.EditingControl, DataGridViewComboBoxEditingControl)
            combo.DroppedDown = True
        End If
    End Sub

    Private Sub DataGridExistConditions_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridExistConditions.CellClick
        DataGridViewComboBoxOneClickDropDown(DataGridExistConditions)
    End Sub

    ''' <summary>
    ''' Labels and pick lists must be filled before the parse below assigns combo text and grid
    ''' values.
    ''' </summary>
    Private Sub FormEditExistenceSql_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.HiddenMainObjectAlias.Text = myEntityAlias
        Me.HiddenMainObjectName.Text = myEntityName
        Me.LblMainObjectName.Text = myEntityAlias + "(" + myEntityName + ")"
        Me.LblMainObjectDesc.Text = myEntityDescr


        TargetAttributes_LoadCombos()
        SourceAttributes_LoadCombos()

        ComboSourceModDate.Text = mySourceModDate


        DataGridExistConditions.Rows.Clear()
        Dim FieldsCount As Int32 = 0

        If FormMain.HiddenMainObjectDirection.Text = "import" Then
            FieldsCount = 0
            ComboTargetPK.Visible = False
        Else
            FieldsCount = 2
            ComboTargetPK.Visible = False
        End If


        ' The sync group box, and the extra height that shows it, appear only for integration
        ' projects.
        If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
            SyncGroupBox.Visible = True
            Me.Height = 475
        Else
            SyncGroupBox.Visible = False
            Me.Height = 410
        End If

        If Not String.IsNullOrEmpty(myExistenceSql) Then
            Dim TempSplitSql As String
            Dim TempSplitSqlPK() As String
            Dim TempSplitSqlCondition() As String
            Dim TempRule As String
            Dim WhereSqlStart As String
            Dim parDepth As Integer
            Dim fldDepth As Integer
            Try
                TempSplitSql = ""
                TempRule = ""
                parDepth = 0
                fldDepth = 0
                WhereSqlStart = myExistenceSql
                ' This finds the top-level "from" and splits off the select list and the where
                ' clause. Parse failures are reported and leave the grid partly filled.
                For Each ch As Char In WhereSqlStart
                    Select Case ch
                        Case "("c
                            parDepth += 1
                        Case ")"c
                            parDepth -= 1
                        Case Else
                            If parDepth > 0 And ch = "," Then
                                ' Commas nested in parentheses become "QBX_COMMA" in
                                ' WhereSqlStart. The extra 8 added to fldDepth keeps it indexing
                                ' the rewritten string, while For Each still walks the characters
                                ' of the original string.
                                WhereSqlStart = WhereSqlStart.Substring(0, fldDepth) & "QBX_COMMA" & WhereSqlStart.Substring(fldDepth + 1)
                                fldDepth += 8
                            ElseIf parDepth = 0 And fldDepth > 0 AndAlso WhereSqlStart.Substring(fldDepth - 1, 6).ToLower() = " from " Then
                                ' Skips the 7 characters of "select " and takes everything up to
                                ' the "from". TempRule starts after "from" and then after "where
                                ' ".
                                TempSplitSql = WhereSqlStart.Substring(7, fldDepth - 7)
                                TempRule = WhereSqlStart.Substring(fldDepth + 4)
                                TempRule = TempRule.Substring(TempRule.ToLower.IndexOf("where") + 6)
                                Exit For
                            End If
                    End Select
                    fldDepth += 1
                Next
                ' For example, "modifiedon, accountid, deletionStateCode " becomes tokens
                ' "modifiedon" and "accountid" at indexes 0 and 1. Removing quotes turns the ''
                ' placeholder back into an empty mod date.
                TempSplitSql = (TempSplitSql.Replace(", ", " ")).Replace("'", "")
                TempSplitSqlPK = TempSplitSql.Split(New Char() {" "c})

                ComboTargetModDate.Text = TempSplitSqlPK(0)
                ComboTargetPK.Text = TempSplitSqlPK(1)

                TempRule = (TempRule.Replace(", ", " ")).Replace("'", "")
                TempSplitSqlCondition = TempRule.Split(New Char() {" "c})
                ' Conditions come as "field op [source:x] AND ...". Substring(8, len - 9) strips
                ' "[source:" and "]". Adding 3 here plus the loop's own step moves i by 4, past
                ' the "AND" token to the next field.
                For i = 0 To (TempSplitSqlCondition.Length - 1)
                    Dim RowId As Integer
                    RowId = Me.DataGridExistConditions.Rows.Add(1)
                    Me.DataGridExistConditions.Rows.Item(RowId).Cells(0).Value = TempSplitSqlCondition(i).Trim
                    Me.DataGridExistConditions.Rows.Item(RowId).Cells(1).Value = TempSplitSqlCondition(i + 1).Trim
                    Dim TempValue As String = TempSplitSqlCondition(i + 2).Substring(8, TempSplitSqlCondition(i + 2).Length - 9)
                    TempValue = TempValue.Trim()
                    Me.DataGridExistConditions.Rows.Item(RowId).Cells(2).Value = TempValue
                    i = i + 3
                Next
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The blank first entry in ComboSourceModDate lets the user choose no source modification
    ''' date. Both lists mirror FormMain.EntAttrSourceName.
    ''' </summary>
    Private Sub SourceAttributes_LoadCombos()
        ExistMatchSourceField.Items.Clear()
        ComboSourceModDate.Items.Clear()
        ComboSourceModDate.Items.Add("")
        For Each SourceAtt As String In FormMain.EntAttrSourceName.Items
            ExistMatchSourceField.Items.Add(SourceAtt)
            ComboSourceModDate.Items.Add(SourceAtt)
        Next
    End Sub

    Private Sub TargetAttributes_LoadCombos()
        ' Target attributes are the column names of the DataTable returned for this entity.
        ' "<None>" heads the match list as the placeholder that OK_Button_Click skips.
        Dim TempTargetAttributesDataTable As DataTable = FormMain.EntityAttributes_Get("import", myEntityName)
        ComboTargetModDate.Items.Clear()
        ComboTargetPK.Items.Clear()
        ExistMatchTargetField.Items.Clear()
        ComboTargetModDate.Items.Add("")
        ExistMatchTargetField.Items.Add("<None>")
        If TempTargetAttributesDataTable.Columns.Count > 0 Then
            For Each Col As DataColumn In TempTargetAttributesDataTable.Columns
                ComboTargetModDate.Items.Add(Col.ColumnName)
                ComboTargetPK.Items.Add(Col.ColumnName)
                ExistMatchTargetField.Items.Add(Col.ColumnName)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Handling the event replaces the grid's default error dialog. The bad value is blanked and
    ''' flagged with a tooltip.
    ''' </summary>
    Private Sub DataGridExistConditions_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridExistConditions.DataError
        DataGridExistConditions.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ""
        DataGridExistConditions.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "Data error!"
    End Sub

    ''' <summary>
    ''' Disposes the form once it has closed and returns focus to FormMain.
    ''' </summary>
    Private Sub FormEditExistenceSql_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
        FormMain.Focus()
    End Sub

#End Region

#Region "Others"

    Private Sub DataGridExistConditions_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridExistConditions.CellContentClick

    End Sub


#End Region

End Class
