<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditExistenceSql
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEditExistenceSql))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.HiddenMainObjectAlias = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectName = New System.Windows.Forms.TextBox
        Me.LblMainObjectName = New System.Windows.Forms.Label
        Me.LblMainObjectDesc = New System.Windows.Forms.Label
        Me.DataGridExistConditions = New System.Windows.Forms.DataGridView
        Me.ExistMatchTargetField = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AttRulesOperator = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ExistMatchSourceField = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelRulesLbl = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboSourceModDate = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboTargetModDate = New System.Windows.Forms.ComboBox
        Me.ComboTargetPK = New System.Windows.Forms.ComboBox
        Me.SyncGroupBox = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DataGridExistConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRulesLbl.SuspendLayout()
        Me.SyncGroupBox.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(398, 412)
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
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectAlias)
        Me.GroupBox10.Controls.Add(Me.HiddenMainObjectName)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectName)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectDesc)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(7, 48)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(540, 110)
        Me.GroupBox10.TabIndex = 126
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
        Me.HiddenMainObjectName.Location = New System.Drawing.Point(304, 38)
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
        Me.LblMainObjectDesc.Size = New System.Drawing.Size(527, 50)
        Me.LblMainObjectDesc.TabIndex = 119
        Me.LblMainObjectDesc.Text = "None"
        '
        'DataGridExistConditions
        '
        Me.DataGridExistConditions.AllowUserToResizeColumns = False
        Me.DataGridExistConditions.AllowUserToResizeRows = False
        Me.DataGridExistConditions.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridExistConditions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridExistConditions.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridExistConditions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridExistConditions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridExistConditions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExistMatchTargetField, Me.AttRulesOperator, Me.ExistMatchSourceField})
        Me.DataGridExistConditions.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridExistConditions.Location = New System.Drawing.Point(3, 182)
        Me.DataGridExistConditions.Name = "DataGridExistConditions"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridExistConditions.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridExistConditions.RowHeadersVisible = False
        Me.DataGridExistConditions.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridExistConditions.Size = New System.Drawing.Size(551, 142)
        Me.DataGridExistConditions.TabIndex = 127
        '
        'ExistMatchTargetField
        '
        Me.ExistMatchTargetField.HeaderText = "Target field"
        Me.ExistMatchTargetField.Name = "ExistMatchTargetField"
        Me.ExistMatchTargetField.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExistMatchTargetField.Sorted = True
        Me.ExistMatchTargetField.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ExistMatchTargetField.Width = 245
        '
        'AttRulesOperator
        '
        Me.AttRulesOperator.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttRulesOperator.DefaultCellStyle = DataGridViewCellStyle3
        Me.AttRulesOperator.HeaderText = "Operator"
        Me.AttRulesOperator.Items.AddRange(New Object() {"=", "<>", "<", ">", "LIKE"})
        Me.AttRulesOperator.Name = "AttRulesOperator"
        Me.AttRulesOperator.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AttRulesOperator.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ExistMatchSourceField
        '
        Me.ExistMatchSourceField.HeaderText = "Source field"
        Me.ExistMatchSourceField.MaxDropDownItems = 25
        Me.ExistMatchSourceField.Name = "ExistMatchSourceField"
        Me.ExistMatchSourceField.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExistMatchSourceField.Sorted = True
        Me.ExistMatchSourceField.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ExistMatchSourceField.Width = 245
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(2, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(310, 23)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Edit check existence conditions"
        '
        'PanelRulesLbl
        '
        Me.PanelRulesLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelRulesLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRulesLbl.Controls.Add(Me.Label3)
        Me.PanelRulesLbl.Location = New System.Drawing.Point(-1, 0)
        Me.PanelRulesLbl.Name = "PanelRulesLbl"
        Me.PanelRulesLbl.Size = New System.Drawing.Size(558, 45)
        Me.PanelRulesLbl.TabIndex = 125
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 13)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "Source modified date field"
        '
        'ComboSourceModDate
        '
        Me.ComboSourceModDate.BackColor = System.Drawing.Color.White
        Me.ComboSourceModDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSourceModDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSourceModDate.FormattingEnabled = True
        Me.ComboSourceModDate.Location = New System.Drawing.Point(7, 41)
        Me.ComboSourceModDate.Name = "ComboSourceModDate"
        Me.ComboSourceModDate.Size = New System.Drawing.Size(264, 21)
        Me.ComboSourceModDate.Sorted = True
        Me.ComboSourceModDate.TabIndex = 133
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(273, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "Target modified date field"
        Me.Label1.Visible = False
        '
        'ComboTargetModDate
        '
        Me.ComboTargetModDate.BackColor = System.Drawing.Color.White
        Me.ComboTargetModDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTargetModDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTargetModDate.FormattingEnabled = True
        Me.ComboTargetModDate.Location = New System.Drawing.Point(276, 41)
        Me.ComboTargetModDate.Name = "ComboTargetModDate"
        Me.ComboTargetModDate.Size = New System.Drawing.Size(257, 21)
        Me.ComboTargetModDate.Sorted = True
        Me.ComboTargetModDate.TabIndex = 129
        Me.ComboTargetModDate.Visible = False
        '
        'ComboTargetPK
        '
        Me.ComboTargetPK.BackColor = System.Drawing.Color.White
        Me.ComboTargetPK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTargetPK.FormattingEnabled = True
        Me.ComboTargetPK.Location = New System.Drawing.Point(13, 303)
        Me.ComboTargetPK.Name = "ComboTargetPK"
        Me.ComboTargetPK.Size = New System.Drawing.Size(234, 21)
        Me.ComboTargetPK.Sorted = True
        Me.ComboTargetPK.TabIndex = 135
        Me.ComboTargetPK.Visible = False
        '
        'SyncGroupBox
        '
        Me.SyncGroupBox.Controls.Add(Me.Label4)
        Me.SyncGroupBox.Controls.Add(Me.ComboTargetModDate)
        Me.SyncGroupBox.Controls.Add(Me.ComboSourceModDate)
        Me.SyncGroupBox.Controls.Add(Me.Label1)
        Me.SyncGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SyncGroupBox.Location = New System.Drawing.Point(7, 330)
        Me.SyncGroupBox.Name = "SyncGroupBox"
        Me.SyncGroupBox.Size = New System.Drawing.Size(540, 71)
        Me.SyncGroupBox.TabIndex = 137
        Me.SyncGroupBox.TabStop = False
        Me.SyncGroupBox.Text = "Synchronisation settings"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(519, 18)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "Select <None> to omit row..."
        '
        'FormEditExistenceSql
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(556, 453)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SyncGroupBox)
        Me.Controls.Add(Me.DataGridExistConditions)
        Me.Controls.Add(Me.ComboTargetPK)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.PanelRulesLbl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEditExistenceSql"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zalnoza - Edit check existence conditions"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DataGridExistConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRulesLbl.ResumeLayout(False)
        Me.PanelRulesLbl.PerformLayout()
        Me.SyncGroupBox.ResumeLayout(False)
        Me.SyncGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents HiddenMainObjectAlias As System.Windows.Forms.TextBox
    Friend WithEvents HiddenMainObjectName As System.Windows.Forms.TextBox
    Friend WithEvents LblMainObjectName As System.Windows.Forms.Label
    Friend WithEvents LblMainObjectDesc As System.Windows.Forms.Label
    Friend WithEvents DataGridExistConditions As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelRulesLbl As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboSourceModDate As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboTargetModDate As System.Windows.Forms.ComboBox
    Friend WithEvents ComboTargetPK As System.Windows.Forms.ComboBox
    Friend WithEvents SyncGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ExistMatchTargetField As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AttRulesOperator As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ExistMatchSourceField As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
