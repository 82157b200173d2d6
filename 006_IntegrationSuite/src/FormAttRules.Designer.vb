<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAttRules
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAttRules))
        Me.PanelRulesLbl = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabControlRules = New System.Windows.Forms.TabControl
        Me.TabPageDefault = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DataGridDefault = New System.Windows.Forms.DataGridView
        Me.TabPageError = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.DataOverflowErrorAction = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.relationErrorAction = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.requiredErrorAction = New System.Windows.Forms.ComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.HiddenMainObjectAlias = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectName = New System.Windows.Forms.TextBox
        Me.LblMainObjectName = New System.Windows.Forms.Label
        Me.LblMainObjectDesc = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.AttRuleSourceAttr = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AttRulesOperator = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AttRulesValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttRulesFinalValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelRulesLbl.SuspendLayout()
        Me.TabControlRules.SuspendLayout()
        Me.TabPageDefault.SuspendLayout()
        CType(Me.DataGridDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageError.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelRulesLbl
        '
        Me.PanelRulesLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelRulesLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRulesLbl.Controls.Add(Me.Label3)
        Me.PanelRulesLbl.Location = New System.Drawing.Point(-1, -1)
        Me.PanelRulesLbl.Name = "PanelRulesLbl"
        Me.PanelRulesLbl.Size = New System.Drawing.Size(558, 45)
        Me.PanelRulesLbl.TabIndex = 104
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(2, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 23)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Attribute rules"
        '
        'TabControlRules
        '
        Me.TabControlRules.Controls.Add(Me.TabPageDefault)
        Me.TabControlRules.Controls.Add(Me.TabPageError)
        Me.TabControlRules.ItemSize = New System.Drawing.Size(130, 18)
        Me.TabControlRules.Location = New System.Drawing.Point(7, 155)
        Me.TabControlRules.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControlRules.Name = "TabControlRules"
        Me.TabControlRules.SelectedIndex = 0
        Me.TabControlRules.Size = New System.Drawing.Size(542, 272)
        Me.TabControlRules.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlRules.TabIndex = 111
        '
        'TabPageDefault
        '
        Me.TabPageDefault.BackColor = System.Drawing.Color.White
        Me.TabPageDefault.Controls.Add(Me.Label12)
        Me.TabPageDefault.Controls.Add(Me.Label5)
        Me.TabPageDefault.Controls.Add(Me.Label4)
        Me.TabPageDefault.Controls.Add(Me.DataGridDefault)
        Me.TabPageDefault.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDefault.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPageDefault.Name = "TabPageDefault"
        Me.TabPageDefault.Size = New System.Drawing.Size(534, 246)
        Me.TabPageDefault.TabIndex = 2
        Me.TabPageDefault.Text = "- Transformations -"
        Me.TabPageDefault.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(3, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(504, 35)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "- Make sure your source field is the same datatype as the value you're assigning." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Selec" & _
            "t <None> to omit the row." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(186, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(291, 14)
        Me.Label5.TabIndex = 129
        Me.Label5.Text = "These values are used if the specified conditions are true"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 14)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Transformations, updates etc. -"
        '
        'DataGridDefault
        '
        Me.DataGridDefault.AllowUserToResizeColumns = False
        Me.DataGridDefault.AllowUserToResizeRows = False
        Me.DataGridDefault.BackgroundColor = System.Drawing.Color.White
        Me.DataGridDefault.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridDefault.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDefault.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridDefault.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDefault.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AttRuleSourceAttr, Me.AttRulesOperator, Me.AttRulesValue, Me.AttRulesFinalValue})
        Me.DataGridDefault.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridDefault.Location = New System.Drawing.Point(0, 71)
        Me.DataGridDefault.Name = "DataGridDefault"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDefault.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridDefault.RowHeadersVisible = False
        Me.DataGridDefault.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridDefault.Size = New System.Drawing.Size(536, 172)
        Me.DataGridDefault.TabIndex = 124
        '
        'TabPageError
        '
        Me.TabPageError.Controls.Add(Me.Label11)
        Me.TabPageError.Controls.Add(Me.Label10)
        Me.TabPageError.Controls.Add(Me.Label8)
        Me.TabPageError.Controls.Add(Me.Label9)
        Me.TabPageError.Controls.Add(Me.DataOverflowErrorAction)
        Me.TabPageError.Controls.Add(Me.Label7)
        Me.TabPageError.Controls.Add(Me.relationErrorAction)
        Me.TabPageError.Controls.Add(Me.Label6)
        Me.TabPageError.Controls.Add(Me.requiredErrorAction)
        Me.TabPageError.Controls.Add(Me.Label54)
        Me.TabPageError.Location = New System.Drawing.Point(4, 22)
        Me.TabPageError.Name = "TabPageError"
        Me.TabPageError.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageError.Size = New System.Drawing.Size(534, 246)
        Me.TabPageError.TabIndex = 0
        Me.TabPageError.Text = "- Error handling -"
        Me.TabPageError.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(234, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(219, 14)
        Me.Label11.TabIndex = 135
        Me.Label11.Text = "Error handling event"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(3, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(219, 14)
        Me.Label10.TabIndex = 134
        Me.Label10.Text = "Error type"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(3, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(477, 14)
        Me.Label8.TabIndex = 133
        Me.Label8.Text = "This tab allows error handling at attribute level. Tihs is optional."
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(3, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(219, 14)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "Error handling settings for attribute"
        '
        'DataOverflowErrorAction
        '
        Me.DataOverflowErrorAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataOverflowErrorAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataOverflowErrorAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DataOverflowErrorAction.FormattingEnabled = True
        Me.DataOverflowErrorAction.Items.AddRange(New Object() {"Truncate", "Set default", "Skip attribute", "Skip object", "Stop execution"})
        Me.DataOverflowErrorAction.Location = New System.Drawing.Point(237, 141)
        Me.DataOverflowErrorAction.Name = "DataOverflowErrorAction"
        Me.DataOverflowErrorAction.Size = New System.Drawing.Size(291, 21)
        Me.DataOverflowErrorAction.TabIndex = 131
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(3, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 13)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Data size or value overflow"
        '
        'relationErrorAction
        '
        Me.relationErrorAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.relationErrorAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.relationErrorAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.relationErrorAction.FormattingEnabled = True
        Me.relationErrorAction.Items.AddRange(New Object() {"Set default", "Skip attribute", "Skip object", "Stop execution"})
        Me.relationErrorAction.Location = New System.Drawing.Point(237, 114)
        Me.relationErrorAction.Name = "relationErrorAction"
        Me.relationErrorAction.Size = New System.Drawing.Size(291, 21)
        Me.relationErrorAction.TabIndex = 129
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(3, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 13)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "Object relationship error"
        '
        'requiredErrorAction
        '
        Me.requiredErrorAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.requiredErrorAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.requiredErrorAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.requiredErrorAction.FormattingEnabled = True
        Me.requiredErrorAction.Items.AddRange(New Object() {"Set default", "Skip object", "Stop execution"})
        Me.requiredErrorAction.Location = New System.Drawing.Point(237, 87)
        Me.requiredErrorAction.Name = "requiredErrorAction"
        Me.requiredErrorAction.Size = New System.Drawing.Size(291, 21)
        Me.requiredErrorAction.TabIndex = 127
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(3, 91)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(155, 13)
        Me.Label54.TabIndex = 126
        Me.Label54.Text = "If required value is null or empty"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectAlias)
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectName)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectName)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectDesc)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(7, 47)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(540, 104)
        Me.GroupBox10.TabIndex = 121
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Object informaion"
        '
        'HiddenMainObjectAlias
        '
        Me.HiddenMainObjectAlias.Enabled = False
        Me.HiddenMainObjectAlias.Location = New System.Drawing.Point(304, 19)
        Me.HiddenMainObjectAlias.Name = "HiddenMainObjectAlias"
        Me.HiddenMainObjectAlias.Size = New System.Drawing.Size(228, 20)
        Me.HiddenMainObjectAlias.TabIndex = 121
        Me.HiddenMainObjectAlias.Visible = False
        '
        'HiddenMainObjectName
        '
        Me.HiddenMainObjectName.Enabled = False
        Me.HiddenMainObjectName.Location = New System.Drawing.Point(304, 45)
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
        Me.LblMainObjectName.Location = New System.Drawing.Point(2, 25)
        Me.LblMainObjectName.Name = "LblMainObjectName"
        Me.LblMainObjectName.Size = New System.Drawing.Size(51, 20)
        Me.LblMainObjectName.TabIndex = 118
        Me.LblMainObjectName.Text = "None"
        '
        'LblMainObjectDesc
        '
        Me.LblMainObjectDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMainObjectDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblMainObjectDesc.Location = New System.Drawing.Point(5, 57)
        Me.LblMainObjectDesc.Name = "LblMainObjectDesc"
        Me.LblMainObjectDesc.Size = New System.Drawing.Size(437, 42)
        Me.LblMainObjectDesc.TabIndex = 119
        Me.LblMainObjectDesc.Text = "None"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(396, 433)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 122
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
        'AttRuleSourceAttr
        '
        Me.AttRuleSourceAttr.HeaderText = "If source field"
        Me.AttRuleSourceAttr.MaxDropDownItems = 25
        Me.AttRuleSourceAttr.Name = "AttRuleSourceAttr"
        Me.AttRuleSourceAttr.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AttRuleSourceAttr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AttRuleSourceAttr.ToolTipText = "If set to <None>, the row will be deleted."
        Me.AttRuleSourceAttr.Width = 140
        '
        'AttRulesOperator
        '
        Me.AttRulesOperator.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttRulesOperator.DefaultCellStyle = DataGridViewCellStyle2
        Me.AttRulesOperator.HeaderText = "Operator"
        Me.AttRulesOperator.Items.AddRange(New Object() {"=", "<>", "<", ">"})
        Me.AttRulesOperator.Name = "AttRulesOperator"
        Me.AttRulesOperator.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AttRulesOperator.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AttRulesOperator.Width = 55
        '
        'AttRulesValue
        '
        Me.AttRulesValue.HeaderText = "Value"
        Me.AttRulesValue.Name = "AttRulesValue"
        Me.AttRulesValue.Width = 140
        '
        'AttRulesFinalValue
        '
        Me.AttRulesFinalValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttRulesFinalValue.DefaultCellStyle = DataGridViewCellStyle4
        Me.AttRulesFinalValue.HeaderText = "Final value"
        Me.AttRulesFinalValue.Name = "AttRulesFinalValue"
        '
        'FormAttRules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(554, 474)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.TabControlRules)
        Me.Controls.Add(Me.PanelRulesLbl)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormAttRules"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zalnoza - Attribute rules"
        Me.PanelRulesLbl.ResumeLayout(False)
        Me.PanelRulesLbl.PerformLayout()
        Me.TabControlRules.ResumeLayout(False)
        Me.TabPageDefault.ResumeLayout(False)
        CType(Me.DataGridDefault, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageError.ResumeLayout(False)
        Me.TabPageError.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelRulesLbl As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControlRules As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDefault As System.Windows.Forms.TabPage
    Friend WithEvents TabPageError As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents HiddenMainObjectAlias As System.Windows.Forms.TextBox
    Friend WithEvents HiddenMainObjectName As System.Windows.Forms.TextBox
    Friend WithEvents LblMainObjectName As System.Windows.Forms.Label
    Friend WithEvents LblMainObjectDesc As System.Windows.Forms.Label
    Friend WithEvents DataGridDefault As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataOverflowErrorAction As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents relationErrorAction As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents requiredErrorAction As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AttRuleSourceAttr As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AttRulesOperator As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AttRulesValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttRulesFinalValue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
