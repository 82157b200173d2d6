<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMappingWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMappingWizard))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TabControlMappingWizard = New System.Windows.Forms.TabControl
        Me.TCMW_Object = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.HiddenOppSyncObj = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectPK = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectDirection = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectAlias = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectName = New System.Windows.Forms.TextBox
        Me.LblMainObjectName = New System.Windows.Forms.Label
        Me.LblMainObjectDesc = New System.Windows.Forms.Label
        Me.TCMW_SourceSql = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ValidateSourceSql = New System.Windows.Forms.Button
        Me.TextBoxMainSourceSql = New System.Windows.Forms.TextBox
        Me.SourceSqlObjecs = New System.Windows.Forms.DataGridView
        Me.objectId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectNull = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.TCMW_CheckExistence = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DataGridExistConditions = New System.Windows.Forms.DataGridView
        Me.ExistMatchTargetField = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttRulesOperator = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExistMatchSourceField = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label42 = New System.Windows.Forms.Label
        Me.TCMW_Rules = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ComboConflictRuleMulti = New System.Windows.Forms.ComboBox
        Me.ComboConflictRuleYes = New System.Windows.Forms.ComboBox
        Me.ComboConflictRuleNo = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.SyncGroupBox = New System.Windows.Forms.GroupBox
        Me.ComboOppSyncObj = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboTargetModDate = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboSourceModDate = New System.Windows.Forms.ComboBox
        Me.TCMW_Attributes = New System.Windows.Forms.TabPage
        Me.PanelBrowserLbl = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblWizardSays = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControlMappingWizard.SuspendLayout()
        Me.TCMW_Object.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TCMW_SourceSql.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceSqlObjecs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCMW_CheckExistence.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridExistConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCMW_Rules.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SyncGroupBox.SuspendLayout()
        Me.PanelBrowserLbl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(538, 613)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'TabControlMappingWizard
        '
        Me.TabControlMappingWizard.Controls.Add(Me.TCMW_Object)
        Me.TabControlMappingWizard.Controls.Add(Me.TCMW_SourceSql)
        Me.TabControlMappingWizard.Controls.Add(Me.TCMW_CheckExistence)
        Me.TabControlMappingWizard.Controls.Add(Me.TCMW_Rules)
        Me.TabControlMappingWizard.Controls.Add(Me.TCMW_Attributes)
        Me.TabControlMappingWizard.ItemSize = New System.Drawing.Size(105, 18)
        Me.TabControlMappingWizard.Location = New System.Drawing.Point(5, 150)
        Me.TabControlMappingWizard.Name = "TabControlMappingWizard"
        Me.TabControlMappingWizard.SelectedIndex = 0
        Me.TabControlMappingWizard.Size = New System.Drawing.Size(685, 459)
        Me.TabControlMappingWizard.TabIndex = 1
        '
        'TCMW_Object
        '
        Me.TCMW_Object.Controls.Add(Me.GroupBox10)
        Me.TCMW_Object.Location = New System.Drawing.Point(4, 22)
        Me.TCMW_Object.Name = "TCMW_Object"
        Me.TCMW_Object.Padding = New System.Windows.Forms.Padding(3)
        Me.TCMW_Object.Size = New System.Drawing.Size(677, 433)
        Me.TCMW_Object.TabIndex = 0
        Me.TCMW_Object.Text = "Target object"
        Me.TCMW_Object.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.HiddenOppSyncObj)
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectPK)
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectDirection)
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectAlias)
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectName)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectName)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectDesc)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(666, 421)
        Me.GroupBox10.TabIndex = 122
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Object informaion"
        '
        'HiddenOppSyncObj
        '
        Me.HiddenOppSyncObj.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HiddenOppSyncObj.Location = New System.Drawing.Point(401, 41)
        Me.HiddenOppSyncObj.Name = "HiddenOppSyncObj"
        Me.HiddenOppSyncObj.ReadOnly = True
        Me.HiddenOppSyncObj.Size = New System.Drawing.Size(228, 20)
        Me.HiddenOppSyncObj.TabIndex = 124
        Me.HiddenOppSyncObj.Visible = False
        '
        'HiddenMainObjectPK
        '
        Me.HiddenMainObjectPK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HiddenMainObjectPK.Location = New System.Drawing.Point(408, 44)
        Me.HiddenMainObjectPK.Name = "HiddenMainObjectPK"
        Me.HiddenMainObjectPK.ReadOnly = True
        Me.HiddenMainObjectPK.Size = New System.Drawing.Size(228, 20)
        Me.HiddenMainObjectPK.TabIndex = 123
        Me.HiddenMainObjectPK.Visible = False
        '
        'HiddenMainObjectDirection
        '
        Me.HiddenMainObjectDirection.Enabled = False
        Me.HiddenMainObjectDirection.Location = New System.Drawing.Point(415, 47)
        Me.HiddenMainObjectDirection.Name = "HiddenMainObjectDirection"
        Me.HiddenMainObjectDirection.Size = New System.Drawing.Size(228, 20)
        Me.HiddenMainObjectDirection.TabIndex = 122
        Me.HiddenMainObjectDirection.Visible = False
        '
        'HiddenMainObjectAlias
        '
        Me.HiddenMainObjectAlias.Enabled = False
        Me.HiddenMainObjectAlias.Location = New System.Drawing.Point(422, 50)
        Me.HiddenMainObjectAlias.Name = "HiddenMainObjectAlias"
        Me.HiddenMainObjectAlias.Size = New System.Drawing.Size(228, 20)
        Me.HiddenMainObjectAlias.TabIndex = 121
        Me.HiddenMainObjectAlias.Visible = False
        '
        'HiddenMainObjectName
        '
        Me.HiddenMainObjectName.Enabled = False
        Me.HiddenMainObjectName.Location = New System.Drawing.Point(428, 53)
        Me.HiddenMainObjectName.Name = "HiddenMainObjectName"
        Me.HiddenMainObjectName.Size = New System.Drawing.Size(228, 20)
        Me.HiddenMainObjectName.TabIndex = 120
        Me.HiddenMainObjectName.Visible = False
        '
        'LblMainObjectName
        '
        Me.LblMainObjectName.AutoSize = True
        Me.LblMainObjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblMainObjectName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblMainObjectName.Location = New System.Drawing.Point(3, 27)
        Me.LblMainObjectName.Name = "LblMainObjectName"
        Me.LblMainObjectName.Size = New System.Drawing.Size(51, 20)
        Me.LblMainObjectName.TabIndex = 118
        Me.LblMainObjectName.Text = "None"
        '
        'LblMainObjectDesc
        '
        Me.LblMainObjectDesc.AutoSize = True
        Me.LblMainObjectDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMainObjectDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblMainObjectDesc.Location = New System.Drawing.Point(7, 59)
        Me.LblMainObjectDesc.Name = "LblMainObjectDesc"
        Me.LblMainObjectDesc.Size = New System.Drawing.Size(33, 13)
        Me.LblMainObjectDesc.TabIndex = 119
        Me.LblMainObjectDesc.Text = "None"
        '
        'TCMW_SourceSql
        '
        Me.TCMW_SourceSql.Controls.Add(Me.GroupBox9)
        Me.TCMW_SourceSql.Location = New System.Drawing.Point(4, 22)
        Me.TCMW_SourceSql.Name = "TCMW_SourceSql"
        Me.TCMW_SourceSql.Padding = New System.Windows.Forms.Padding(3)
        Me.TCMW_SourceSql.Size = New System.Drawing.Size(677, 433)
        Me.TCMW_SourceSql.TabIndex = 1
        Me.TCMW_SourceSql.Text = "Source data"
        Me.TCMW_SourceSql.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.DataGridView1)
        Me.GroupBox9.Controls.Add(Me.ValidateSourceSql)
        Me.GroupBox9.Controls.Add(Me.TextBoxMainSourceSql)
        Me.GroupBox9.Controls.Add(Me.SourceSqlObjecs)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(666, 421)
        Me.GroupBox9.TabIndex = 124
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Select source data - SQL query"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(9, 196)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(649, 219)
        Me.DataGridView1.TabIndex = 126
        '
        'ValidateSourceSql
        '
        Me.ValidateSourceSql.Image = My.Resources.Resources.refresh_16x16
        Me.ValidateSourceSql.Location = New System.Drawing.Point(635, 13)
        Me.ValidateSourceSql.Name = "ValidateSourceSql"
        Me.ValidateSourceSql.Size = New System.Drawing.Size(24, 23)
        Me.ValidateSourceSql.TabIndex = 125
        Me.ValidateSourceSql.UseVisualStyleBackColor = True
        '
        'TextBoxMainSourceSql
        '
        Me.TextBoxMainSourceSql.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMainSourceSql.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxMainSourceSql.Location = New System.Drawing.Point(8, 39)
        Me.TextBoxMainSourceSql.Multiline = True
        Me.TextBoxMainSourceSql.Name = "TextBoxMainSourceSql"
        Me.TextBoxMainSourceSql.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxMainSourceSql.Size = New System.Drawing.Size(650, 151)
        Me.TextBoxMainSourceSql.TabIndex = 102
        '
        'SourceSqlObjecs
        '
        Me.SourceSqlObjecs.AllowUserToAddRows = False
        Me.SourceSqlObjecs.AllowUserToDeleteRows = False
        Me.SourceSqlObjecs.AllowUserToOrderColumns = True
        Me.SourceSqlObjecs.AllowUserToResizeRows = False
        Me.SourceSqlObjecs.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.SourceSqlObjecs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SourceSqlObjecs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SourceSqlObjecs.ColumnHeadersVisible = False
        Me.SourceSqlObjecs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.objectId, Me.objectName, Me.objectType, Me.objectSize, Me.objectNull})
        Me.SourceSqlObjecs.GridColor = System.Drawing.SystemColors.Control
        Me.SourceSqlObjecs.Location = New System.Drawing.Point(364, 9)
        Me.SourceSqlObjecs.MultiSelect = False
        Me.SourceSqlObjecs.Name = "SourceSqlObjecs"
        Me.SourceSqlObjecs.ReadOnly = True
        Me.SourceSqlObjecs.RowHeadersVisible = False
        Me.SourceSqlObjecs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SourceSqlObjecs.Size = New System.Drawing.Size(216, 57)
        Me.SourceSqlObjecs.TabIndex = 124
        Me.SourceSqlObjecs.Visible = False
        '
        'objectId
        '
        Me.objectId.HeaderText = "objectId"
        Me.objectId.Name = "objectId"
        Me.objectId.ReadOnly = True
        Me.objectId.Visible = False
        '
        'objectName
        '
        Me.objectName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.objectName.HeaderText = "Name"
        Me.objectName.Name = "objectName"
        Me.objectName.ReadOnly = True
        '
        'objectType
        '
        Me.objectType.HeaderText = "Type"
        Me.objectType.Name = "objectType"
        Me.objectType.ReadOnly = True
        Me.objectType.Visible = False
        Me.objectType.Width = 50
        '
        'objectSize
        '
        Me.objectSize.HeaderText = "Size"
        Me.objectSize.Name = "objectSize"
        Me.objectSize.ReadOnly = True
        Me.objectSize.Visible = False
        Me.objectSize.Width = 50
        '
        'objectNull
        '
        Me.objectNull.HeaderText = "Nullable"
        Me.objectNull.Name = "objectNull"
        Me.objectNull.ReadOnly = True
        Me.objectNull.Visible = False
        Me.objectNull.Width = 70
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Submit your SQL query selecting the data to retrive from the other system."
        '
        'TCMW_CheckExistence
        '
        Me.TCMW_CheckExistence.Controls.Add(Me.GroupBox5)
        Me.TCMW_CheckExistence.Location = New System.Drawing.Point(4, 22)
        Me.TCMW_CheckExistence.Name = "TCMW_CheckExistence"
        Me.TCMW_CheckExistence.Padding = New System.Windows.Forms.Padding(3)
        Me.TCMW_CheckExistence.Size = New System.Drawing.Size(677, 433)
        Me.TCMW_CheckExistence.TabIndex = 2
        Me.TCMW_CheckExistence.Text = "Check existence"
        Me.TCMW_CheckExistence.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGridExistConditions)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(662, 421)
        Me.GroupBox5.TabIndex = 146
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Check existence in target"
        '
        'DataGridExistConditions
        '
        Me.DataGridExistConditions.AllowUserToResizeColumns = False
        Me.DataGridExistConditions.AllowUserToResizeRows = False
        Me.DataGridExistConditions.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridExistConditions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridExistConditions.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridExistConditions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridExistConditions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExistMatchTargetField, Me.AttRulesOperator, Me.ExistMatchSourceField})
        Me.DataGridExistConditions.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridExistConditions.Location = New System.Drawing.Point(210, 7)
        Me.DataGridExistConditions.Name = "DataGridExistConditions"
        Me.DataGridExistConditions.ReadOnly = True
        Me.DataGridExistConditions.RowHeadersVisible = False
        Me.DataGridExistConditions.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridExistConditions.Size = New System.Drawing.Size(450, 408)
        Me.DataGridExistConditions.TabIndex = 128
        '
        'ExistMatchTargetField
        '
        Me.ExistMatchTargetField.HeaderText = "Target field"
        Me.ExistMatchTargetField.Name = "ExistMatchTargetField"
        Me.ExistMatchTargetField.ReadOnly = True
        Me.ExistMatchTargetField.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExistMatchTargetField.Width = 185
        '
        'AttRulesOperator
        '
        Me.AttRulesOperator.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttRulesOperator.DefaultCellStyle = DataGridViewCellStyle1
        Me.AttRulesOperator.HeaderText = "Operator"
        Me.AttRulesOperator.Name = "AttRulesOperator"
        Me.AttRulesOperator.ReadOnly = True
        Me.AttRulesOperator.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ExistMatchSourceField
        '
        Me.ExistMatchSourceField.HeaderText = "Source field"
        Me.ExistMatchSourceField.Name = "ExistMatchSourceField"
        Me.ExistMatchSourceField.ReadOnly = True
        Me.ExistMatchSourceField.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExistMatchSourceField.Width = 185
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(6, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(193, 39)
        Me.Label42.TabIndex = 103
        Me.Label42.Text = "Add your check existence conditions to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "determine if the sel" & _
            "ected objects exists" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in your target system." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TCMW_Rules
        '
        Me.TCMW_Rules.Controls.Add(Me.GroupBox13)
        Me.TCMW_Rules.Controls.Add(Me.SyncGroupBox)
        Me.TCMW_Rules.Location = New System.Drawing.Point(4, 22)
        Me.TCMW_Rules.Name = "TCMW_Rules"
        Me.TCMW_Rules.Padding = New System.Windows.Forms.Padding(3)
        Me.TCMW_Rules.Size = New System.Drawing.Size(677, 433)
        Me.TCMW_Rules.TabIndex = 3
        Me.TCMW_Rules.Text = "Rules & misc"
        Me.TCMW_Rules.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ComboConflictRuleMulti)
        Me.GroupBox13.Controls.Add(Me.ComboConflictRuleYes)
        Me.GroupBox13.Controls.Add(Me.ComboConflictRuleNo)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(326, 421)
        Me.GroupBox13.TabIndex = 146
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Object conflict rules"
        '
        'ComboConflictRuleMulti
        '
        Me.ComboConflictRuleMulti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConflictRuleMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboConflictRuleMulti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboConflictRuleMulti.FormattingEnabled = True
        Me.ComboConflictRuleMulti.Items.AddRange(New Object() {"Insert", "Update", "Skip object", "Stop execution"})
        Me.ComboConflictRuleMulti.Location = New System.Drawing.Point(167, 77)
        Me.ComboConflictRuleMulti.Name = "ComboConflictRuleMulti"
        Me.ComboConflictRuleMulti.Size = New System.Drawing.Size(150, 21)
        Me.ComboConflictRuleMulti.TabIndex = 117
        '
        'ComboConflictRuleYes
        '
        Me.ComboConflictRuleYes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConflictRuleYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboConflictRuleYes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboConflictRuleYes.FormattingEnabled = True
        Me.ComboConflictRuleYes.Items.AddRange(New Object() {"Insert", "Update", "Skip object", "Stop execution"})
        Me.ComboConflictRuleYes.Location = New System.Drawing.Point(167, 50)
        Me.ComboConflictRuleYes.Name = "ComboConflictRuleYes"
        Me.ComboConflictRuleYes.Size = New System.Drawing.Size(150, 21)
        Me.ComboConflictRuleYes.TabIndex = 116
        '
        'ComboConflictRuleNo
        '
        Me.ComboConflictRuleNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConflictRuleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboConflictRuleNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboConflictRuleNo.FormattingEnabled = True
        Me.ComboConflictRuleNo.Items.AddRange(New Object() {"Insert", "Update", "Skip object", "Stop execution"})
        Me.ComboConflictRuleNo.Location = New System.Drawing.Point(167, 23)
        Me.ComboConflictRuleNo.Name = "ComboConflictRuleNo"
        Me.ComboConflictRuleNo.Size = New System.Drawing.Size(150, 21)
        Me.ComboConflictRuleNo.TabIndex = 115
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(6, 80)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(75, 13)
        Me.Label52.TabIndex = 114
        Me.Label52.Text = "Multiple match"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(6, 53)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(119, 13)
        Me.Label53.TabIndex = 113
        Me.Label53.Text = "Unique matching object"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(6, 26)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(74, 13)
        Me.Label54.TabIndex = 112
        Me.Label54.Text = "Does not exist"
        '
        'SyncGroupBox
        '
        Me.SyncGroupBox.Controls.Add(Me.ComboOppSyncObj)
        Me.SyncGroupBox.Controls.Add(Me.Label29)
        Me.SyncGroupBox.Controls.Add(Me.Label39)
        Me.SyncGroupBox.Controls.Add(Me.ComboTargetModDate)
        Me.SyncGroupBox.Controls.Add(Me.Label40)
        Me.SyncGroupBox.Controls.Add(Me.ComboSourceModDate)
        Me.SyncGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SyncGroupBox.Location = New System.Drawing.Point(342, 6)
        Me.SyncGroupBox.Name = "SyncGroupBox"
        Me.SyncGroupBox.Size = New System.Drawing.Size(326, 421)
        Me.SyncGroupBox.TabIndex = 147
        Me.SyncGroupBox.TabStop = False
        Me.SyncGroupBox.Text = "Synchronisation settings"
        Me.SyncGroupBox.Visible = False
        '
        'ComboOppSyncObj
        '
        Me.ComboOppSyncObj.BackColor = System.Drawing.Color.White
        Me.ComboOppSyncObj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboOppSyncObj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboOppSyncObj.FormattingEnabled = True
        Me.ComboOppSyncObj.Location = New System.Drawing.Point(166, 23)
        Me.ComboOppSyncObj.Name = "ComboOppSyncObj"
        Me.ComboOppSyncObj.Size = New System.Drawing.Size(151, 21)
        Me.ComboOppSyncObj.Sorted = True
        Me.ComboOppSyncObj.TabIndex = 141
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(6, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(145, 13)
        Me.Label29.TabIndex = 142
        Me.Label29.Text = "Corresponds to source object"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 53)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(129, 13)
        Me.Label39.TabIndex = 134
        Me.Label39.Text = "Source modified date field"
        '
        'ComboTargetModDate
        '
        Me.ComboTargetModDate.BackColor = System.Drawing.Color.White
        Me.ComboTargetModDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTargetModDate.Enabled = False
        Me.ComboTargetModDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTargetModDate.FormattingEnabled = True
        Me.ComboTargetModDate.Location = New System.Drawing.Point(167, 77)
        Me.ComboTargetModDate.Name = "ComboTargetModDate"
        Me.ComboTargetModDate.Size = New System.Drawing.Size(150, 21)
        Me.ComboTargetModDate.Sorted = True
        Me.ComboTargetModDate.TabIndex = 129
        Me.ComboTargetModDate.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 80)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(126, 13)
        Me.Label40.TabIndex = 130
        Me.Label40.Text = "Target modified date field"
        Me.Label40.Visible = False
        '
        'ComboSourceModDate
        '
        Me.ComboSourceModDate.BackColor = System.Drawing.Color.White
        Me.ComboSourceModDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSourceModDate.Enabled = False
        Me.ComboSourceModDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSourceModDate.FormattingEnabled = True
        Me.ComboSourceModDate.Location = New System.Drawing.Point(167, 50)
        Me.ComboSourceModDate.Name = "ComboSourceModDate"
        Me.ComboSourceModDate.Size = New System.Drawing.Size(150, 21)
        Me.ComboSourceModDate.Sorted = True
        Me.ComboSourceModDate.TabIndex = 133
        '
        'TCMW_Attributes
        '
        Me.TCMW_Attributes.Location = New System.Drawing.Point(4, 22)
        Me.TCMW_Attributes.Name = "TCMW_Attributes"
        Me.TCMW_Attributes.Padding = New System.Windows.Forms.Padding(3)
        Me.TCMW_Attributes.Size = New System.Drawing.Size(677, 433)
        Me.TCMW_Attributes.TabIndex = 4
        Me.TCMW_Attributes.Text = "Target attributes"
        Me.TCMW_Attributes.UseVisualStyleBackColor = True
        '
        'PanelBrowserLbl
        '
        Me.PanelBrowserLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelBrowserLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBrowserLbl.Controls.Add(Me.Label3)
        Me.PanelBrowserLbl.Location = New System.Drawing.Point(-1, -1)
        Me.PanelBrowserLbl.Name = "PanelBrowserLbl"
        Me.PanelBrowserLbl.Size = New System.Drawing.Size(702, 45)
        Me.PanelBrowserLbl.TabIndex = 126
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(2, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(162, 23)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Mapping wizard"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(582, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(105, 142)
        Me.PictureBox1.TabIndex = 100
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.LblWizardSays)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(571, 94)
        Me.GroupBox1.TabIndex = 127
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Instructions"
        '
        'LblWizardSays
        '
        Me.LblWizardSays.Location = New System.Drawing.Point(6, 18)
        Me.LblWizardSays.Name = "LblWizardSays"
        Me.LblWizardSays.Size = New System.Drawing.Size(559, 69)
        Me.LblWizardSays.TabIndex = 0
        Me.LblWizardSays.Text = "LblWizardSays"
        '
        'FormMappingWizard
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(696, 654)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelBrowserLbl)
        Me.Controls.Add(Me.TabControlMappingWizard)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormMappingWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TorleNia 2008 - Import mapping wizard"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControlMappingWizard.ResumeLayout(False)
        Me.TCMW_Object.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TCMW_SourceSql.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceSqlObjecs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCMW_CheckExistence.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridExistConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCMW_Rules.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.SyncGroupBox.ResumeLayout(False)
        Me.SyncGroupBox.PerformLayout()
        Me.PanelBrowserLbl.ResumeLayout(False)
        Me.PanelBrowserLbl.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TabControlMappingWizard As System.Windows.Forms.TabControl
    Friend WithEvents TCMW_Object As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents HiddenOppSyncObj As System.Windows.Forms.TextBox
    Friend WithEvents HiddenMainObjectPK As System.Windows.Forms.TextBox
    Friend WithEvents HiddenMainObjectDirection As System.Windows.Forms.TextBox
    Friend WithEvents HiddenMainObjectAlias As System.Windows.Forms.TextBox
    Friend WithEvents HiddenMainObjectName As System.Windows.Forms.TextBox
    Friend WithEvents LblMainObjectName As System.Windows.Forms.Label
    Friend WithEvents LblMainObjectDesc As System.Windows.Forms.Label
    Friend WithEvents TCMW_SourceSql As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ValidateSourceSql As System.Windows.Forms.Button
    Friend WithEvents TextBoxMainSourceSql As System.Windows.Forms.TextBox
    Friend WithEvents SourceSqlObjecs As System.Windows.Forms.DataGridView
    Friend WithEvents objectId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectNull As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TCMW_CheckExistence As System.Windows.Forms.TabPage
    Friend WithEvents TCMW_Rules As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboConflictRuleMulti As System.Windows.Forms.ComboBox
    Friend WithEvents ComboConflictRuleYes As System.Windows.Forms.ComboBox
    Friend WithEvents ComboConflictRuleNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents SyncGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ComboOppSyncObj As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboTargetModDate As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboSourceModDate As System.Windows.Forms.ComboBox
    Friend WithEvents PanelBrowserLbl As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridExistConditions As System.Windows.Forms.DataGridView
    Friend WithEvents ExistMatchTargetField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttRulesOperator As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExistMatchSourceField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TCMW_Attributes As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblWizardSays As System.Windows.Forms.Label
End Class
