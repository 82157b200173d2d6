<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBulkWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBulkWizard))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.StartExportBtn = New System.Windows.Forms.Button
        Me.StartImport = New System.Windows.Forms.Button
        Me.GroupBoxProgress = New System.Windows.Forms.GroupBox
        Me.WarningMigration = New System.Windows.Forms.Panel
        Me.WarningButton = New System.Windows.Forms.Button
        Me.StopButton = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.DataGridObjecs = New System.Windows.Forms.DataGridView
        Me.objectDirection = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inserts = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.updates = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.totals = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelRulesLbl = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.pbErrorLog = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SyncGroupBox = New System.Windows.Forms.GroupBox
        Me.SyncOn = New System.Windows.Forms.CheckBox
        Me.ExpSyncDate = New System.Windows.Forms.TextBox
        Me.ImpSyncDate = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxProgress.SuspendLayout()
        Me.WarningMigration.SuspendLayout()
        CType(Me.DataGridObjecs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRulesLbl.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SyncGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 343)
        Me.GroupBox1.TabIndex = 137
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Instructions"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(231, 208)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = resources.GetString("Label19.Text")
        '
        'StartExportBtn
        '
        Me.StartExportBtn.Enabled = False
        Me.StartExportBtn.Font = New System.Drawing.Font("Tahoma", 12.75!)
        Me.StartExportBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StartExportBtn.Location = New System.Drawing.Point(12, 388)
        Me.StartExportBtn.Name = "StartExportBtn"
        Me.StartExportBtn.Size = New System.Drawing.Size(225, 32)
        Me.StartExportBtn.TabIndex = 40
        Me.StartExportBtn.Text = "Start export"
        Me.StartExportBtn.UseVisualStyleBackColor = True
        '
        'StartImport
        '
        Me.StartImport.Enabled = False
        Me.StartImport.Font = New System.Drawing.Font("Tahoma", 12.75!)
        Me.StartImport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StartImport.Location = New System.Drawing.Point(11, 329)
        Me.StartImport.Name = "StartImport"
        Me.StartImport.Size = New System.Drawing.Size(226, 32)
        Me.StartImport.TabIndex = 39
        Me.StartImport.Text = "Start import"
        Me.StartImport.UseVisualStyleBackColor = True
        '
        'GroupBoxProgress
        '
        Me.GroupBoxProgress.Controls.Add(Me.WarningMigration)
        Me.GroupBoxProgress.Controls.Add(Me.DataGridObjecs)
        Me.GroupBoxProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBoxProgress.Location = New System.Drawing.Point(508, 50)
        Me.GroupBoxProgress.Name = "GroupBoxProgress"
        Me.GroupBoxProgress.Size = New System.Drawing.Size(304, 386)
        Me.GroupBoxProgress.TabIndex = 138
        Me.GroupBoxProgress.TabStop = False
        Me.GroupBoxProgress.Text = "Work progress"
        '
        'WarningMigration
        '
        Me.WarningMigration.BackColor = System.Drawing.Color.Transparent
        Me.WarningMigration.Controls.Add(Me.WarningButton)
        Me.WarningMigration.Controls.Add(Me.StopButton)
        Me.WarningMigration.Controls.Add(Me.Label10)
        Me.WarningMigration.Controls.Add(Me.Label9)
        Me.WarningMigration.ForeColor = System.Drawing.Color.DarkBlue
        Me.WarningMigration.Location = New System.Drawing.Point(31, 128)
        Me.WarningMigration.Name = "WarningMigration"
        Me.WarningMigration.Size = New System.Drawing.Size(246, 157)
        Me.WarningMigration.TabIndex = 141
        Me.WarningMigration.Visible = False
        '
        'WarningButton
        '
        Me.WarningButton.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.WarningButton.Location = New System.Drawing.Point(224, 3)
        Me.WarningButton.Margin = New System.Windows.Forms.Padding(0)
        Me.WarningButton.Name = "WarningButton"
        Me.WarningButton.Size = New System.Drawing.Size(17, 17)
        Me.WarningButton.TabIndex = 3
        Me.WarningButton.Text = "X"
        Me.WarningButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.WarningButton.UseVisualStyleBackColor = True
        Me.WarningButton.Visible = False
        '
        'StopButton
        '
        Me.StopButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StopButton.Location = New System.Drawing.Point(89, 115)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(59, 29)
        Me.StopButton.TabIndex = 2
        Me.StopButton.Text = "Cancel"
        Me.StopButton.UseVisualStyleBackColor = True
        Me.StopButton.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(17, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(219, 65)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Do not log off or turn off this computer while " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the bulk load operation is in prog" & _
            "ress!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will result in a termination of the " & _
            "import or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "export work and can cause data loss!"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(44, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Work in progress!"
        '
        'DataGridObjecs
        '
        Me.DataGridObjecs.AllowUserToAddRows = False
        Me.DataGridObjecs.AllowUserToDeleteRows = False
        Me.DataGridObjecs.AllowUserToOrderColumns = True
        Me.DataGridObjecs.AllowUserToResizeRows = False
        Me.DataGridObjecs.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridObjecs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridObjecs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridObjecs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.objectDirection, Me.objectName, Me.inserts, Me.updates, Me.totals})
        Me.DataGridObjecs.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridObjecs.Location = New System.Drawing.Point(4, 20)
        Me.DataGridObjecs.MultiSelect = False
        Me.DataGridObjecs.Name = "DataGridObjecs"
        Me.DataGridObjecs.ReadOnly = True
        Me.DataGridObjecs.RowHeadersVisible = False
        Me.DataGridObjecs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridObjecs.Size = New System.Drawing.Size(296, 360)
        Me.DataGridObjecs.TabIndex = 124
        '
        'objectDirection
        '
        Me.objectDirection.HeaderText = "Dir"
        Me.objectDirection.Name = "objectDirection"
        Me.objectDirection.ReadOnly = True
        Me.objectDirection.ToolTipText = "Target : system alias"
        Me.objectDirection.Width = 50
        '
        'objectName
        '
        Me.objectName.HeaderText = "Object"
        Me.objectName.Name = "objectName"
        Me.objectName.ReadOnly = True
        Me.objectName.Width = 120
        '
        'inserts
        '
        Me.inserts.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.inserts.HeaderText = "Ins"
        Me.inserts.Name = "inserts"
        Me.inserts.ReadOnly = True
        '
        'updates
        '
        Me.updates.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.updates.HeaderText = "Upd"
        Me.updates.Name = "updates"
        Me.updates.ReadOnly = True
        '
        'totals
        '
        Me.totals.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.totals.HeaderText = "Tot"
        Me.totals.Name = "totals"
        Me.totals.ReadOnly = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(-1, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(149, 45)
        Me.Label14.TabIndex = 136
        Me.Label14.Text = "Wizard"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 23)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Bulk load - import and export"
        '
        'PanelRulesLbl
        '
        Me.PanelRulesLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelRulesLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRulesLbl.Controls.Add(Me.Label1)
        Me.PanelRulesLbl.Location = New System.Drawing.Point(-1, -1)
        Me.PanelRulesLbl.Name = "PanelRulesLbl"
        Me.PanelRulesLbl.Size = New System.Drawing.Size(826, 45)
        Me.PanelRulesLbl.TabIndex = 139
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.93399!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.033!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.033!))
        Me.TableLayoutPanel1.Controls.Add(Me.pbErrorLog, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(555, 445)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(253, 29)
        Me.TableLayoutPanel1.TabIndex = 140
        '
        'pbErrorLog
        '
        Me.pbErrorLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pbErrorLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbErrorLog.ForeColor = System.Drawing.Color.Red
        Me.pbErrorLog.Location = New System.Drawing.Point(3, 3)
        Me.pbErrorLog.Name = "pbErrorLog"
        Me.pbErrorLog.Size = New System.Drawing.Size(95, 23)
        Me.pbErrorLog.TabIndex = 143
        Me.pbErrorLog.Text = "Eventlog..."
        Me.pbErrorLog.Visible = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(181, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Close"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(105, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Visible = False
        '
        'SyncGroupBox
        '
        Me.SyncGroupBox.Controls.Add(Me.SyncOn)
        Me.SyncGroupBox.Controls.Add(Me.ExpSyncDate)
        Me.SyncGroupBox.Controls.Add(Me.ImpSyncDate)
        Me.SyncGroupBox.Controls.Add(Me.Label4)
        Me.SyncGroupBox.Controls.Add(Me.Label2)
        Me.SyncGroupBox.Controls.Add(Me.Label3)
        Me.SyncGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SyncGroupBox.Location = New System.Drawing.Point(252, 93)
        Me.SyncGroupBox.Name = "SyncGroupBox"
        Me.SyncGroupBox.Size = New System.Drawing.Size(246, 343)
        Me.SyncGroupBox.TabIndex = 142
        Me.SyncGroupBox.TabStop = False
        Me.SyncGroupBox.Text = "Synchronization settings"
        Me.SyncGroupBox.Visible = False
        '
        'SyncOn
        '
        Me.SyncOn.AutoSize = True
        Me.SyncOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncOn.Location = New System.Drawing.Point(6, 192)
        Me.SyncOn.Name = "SyncOn"
        Me.SyncOn.Size = New System.Drawing.Size(143, 17)
        Me.SyncOn.TabIndex = 137
        Me.SyncOn.Text = "Synchronize systems"
        Me.SyncOn.UseVisualStyleBackColor = True
        '
        'ExpSyncDate
        '
        Me.ExpSyncDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExpSyncDate.Enabled = False
        Me.ExpSyncDate.Location = New System.Drawing.Point(6, 304)
        Me.ExpSyncDate.Name = "ExpSyncDate"
        Me.ExpSyncDate.Size = New System.Drawing.Size(234, 20)
        Me.ExpSyncDate.TabIndex = 136
        '
        'ImpSyncDate
        '
        Me.ImpSyncDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ImpSyncDate.Enabled = False
        Me.ImpSyncDate.Location = New System.Drawing.Point(6, 245)
        Me.ImpSyncDate.Name = "ImpSyncDate"
        Me.ImpSyncDate.Size = New System.Drawing.Size(234, 20)
        Me.ImpSyncDate.TabIndex = 135
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 288)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 13)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "Export - Start sync datetime"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 229)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 13)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "Import - Start sync datetime"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(241, 156)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'FormBulkWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(819, 486)
        Me.Controls.Add(Me.StartExportBtn)
        Me.Controls.Add(Me.StartImport)
        Me.Controls.Add(Me.SyncGroupBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PanelRulesLbl)
        Me.Controls.Add(Me.GroupBoxProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormBulkWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zalnoza - Bulk load wizard"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxProgress.ResumeLayout(False)
        Me.WarningMigration.ResumeLayout(False)
        Me.WarningMigration.PerformLayout()
        CType(Me.DataGridObjecs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRulesLbl.ResumeLayout(False)
        Me.PanelRulesLbl.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SyncGroupBox.ResumeLayout(False)
        Me.SyncGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProgress As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelRulesLbl As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents StartImport As System.Windows.Forms.Button
    Friend WithEvents DataGridObjecs As System.Windows.Forms.DataGridView
    Friend WithEvents StartExportBtn As System.Windows.Forms.Button
    Friend WithEvents WarningMigration As System.Windows.Forms.Panel
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SyncGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SyncOn As System.Windows.Forms.CheckBox
    Friend WithEvents ExpSyncDate As System.Windows.Forms.TextBox
    Friend WithEvents ImpSyncDate As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents objectDirection As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inserts As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents updates As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totals As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarningButton As System.Windows.Forms.Button
    Friend WithEvents pbErrorLog As System.Windows.Forms.Button
End Class
