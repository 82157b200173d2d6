<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormServiceWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServiceWizard))
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelRulesLbl = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BtnStartMigration = New System.Windows.Forms.Button
        Me.GroupBoxSettings = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SelectedFolder = New System.Windows.Forms.TextBox
        Me.OpenFolderDialog = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RunIntervall = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DeployStatus = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.SyncGroupBox = New System.Windows.Forms.GroupBox
        Me.SyncOn = New System.Windows.Forms.CheckBox
        Me.ExpSyncDate = New System.Windows.Forms.TextBox
        Me.ImpSyncDate = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PanelRulesLbl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxSettings.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SyncGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 23)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Integration service deployment"
        '
        'PanelRulesLbl
        '
        Me.PanelRulesLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelRulesLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRulesLbl.Controls.Add(Me.Label1)
        Me.PanelRulesLbl.Location = New System.Drawing.Point(-1, -1)
        Me.PanelRulesLbl.Name = "PanelRulesLbl"
        Me.PanelRulesLbl.Size = New System.Drawing.Size(900, 45)
        Me.PanelRulesLbl.TabIndex = 133
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(-1, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(149, 45)
        Me.Label14.TabIndex = 130
        Me.Label14.Text = "Wizard"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(7, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(224, 195)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = resources.GetString("Label19.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 231)
        Me.GroupBox1.TabIndex = 131
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Instructions"
        '
        'BtnStartMigration
        '
        Me.BtnStartMigration.Enabled = False
        Me.BtnStartMigration.Font = New System.Drawing.Font("Tahoma", 12.75!)
        Me.BtnStartMigration.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnStartMigration.Location = New System.Drawing.Point(77, 380)
        Me.BtnStartMigration.Name = "BtnStartMigration"
        Me.BtnStartMigration.Size = New System.Drawing.Size(82, 52)
        Me.BtnStartMigration.TabIndex = 40
        Me.BtnStartMigration.Text = "Deploy"
        Me.BtnStartMigration.UseVisualStyleBackColor = True
        '
        'GroupBoxSettings
        '
        Me.GroupBoxSettings.Controls.Add(Me.Label5)
        Me.GroupBoxSettings.Controls.Add(Me.Label4)
        Me.GroupBoxSettings.Controls.Add(Me.SelectedFolder)
        Me.GroupBoxSettings.Controls.Add(Me.OpenFolderDialog)
        Me.GroupBoxSettings.Controls.Add(Me.Label2)
        Me.GroupBoxSettings.Controls.Add(Me.Label6)
        Me.GroupBoxSettings.Controls.Add(Me.RunIntervall)
        Me.GroupBoxSettings.Controls.Add(Me.Label3)
        Me.GroupBoxSettings.Controls.Add(Me.DeployStatus)
        Me.GroupBoxSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSettings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBoxSettings.Location = New System.Drawing.Point(501, 52)
        Me.GroupBoxSettings.Name = "GroupBoxSettings"
        Me.GroupBoxSettings.Size = New System.Drawing.Size(306, 386)
        Me.GroupBoxSettings.TabIndex = 132
        Me.GroupBoxSettings.TabStop = False
        Me.GroupBoxSettings.Text = "Service settings"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 148
        Me.Label5.Text = "Deployment status"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(6, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 13)
        Me.Label4.TabIndex = 147
        Me.Label4.Text = "Deployment directory"
        '
        'SelectedFolder
        '
        Me.SelectedFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedFolder.Location = New System.Drawing.Point(9, 93)
        Me.SelectedFolder.Name = "SelectedFolder"
        Me.SelectedFolder.Size = New System.Drawing.Size(218, 20)
        Me.SelectedFolder.TabIndex = 146
        '
        'OpenFolderDialog
        '
        Me.OpenFolderDialog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OpenFolderDialog.Location = New System.Drawing.Point(233, 91)
        Me.OpenFolderDialog.Name = "OpenFolderDialog"
        Me.OpenFolderDialog.Size = New System.Drawing.Size(67, 23)
        Me.OpenFolderDialog.TabIndex = 145
        Me.OpenFolderDialog.Text = "Open..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Running interval"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(231, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "minutes"
        '
        'RunIntervall
        '
        Me.RunIntervall.Location = New System.Drawing.Point(188, 39)
        Me.RunIntervall.Name = "RunIntervall"
        Me.RunIntervall.Size = New System.Drawing.Size(41, 20)
        Me.RunIntervall.TabIndex = 137
        Me.RunIntervall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(182, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "The integration service will run every "
        '
        'DeployStatus
        '
        Me.DeployStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeployStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeployStatus.Location = New System.Drawing.Point(9, 152)
        Me.DeployStatus.Multiline = True
        Me.DeployStatus.Name = "DeployStatus"
        Me.DeployStatus.ReadOnly = True
        Me.DeployStatus.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DeployStatus.Size = New System.Drawing.Size(291, 225)
        Me.DeployStatus.TabIndex = 139
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(661, 447)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 134
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Visible = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Close"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "Zalnoza mapping files|*.xml"
        '
        'FolderBrowserDialog
        '
        Me.FolderBrowserDialog.Description = "Select the folder where you want the Zalnoza Integration Service and it's compo" & _
            "nents to be installed."
        '
        'SyncGroupBox
        '
        Me.SyncGroupBox.Controls.Add(Me.SyncOn)
        Me.SyncGroupBox.Controls.Add(Me.ExpSyncDate)
        Me.SyncGroupBox.Controls.Add(Me.ImpSyncDate)
        Me.SyncGroupBox.Controls.Add(Me.Label7)
        Me.SyncGroupBox.Controls.Add(Me.Label8)
        Me.SyncGroupBox.Controls.Add(Me.Label9)
        Me.SyncGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SyncGroupBox.Location = New System.Drawing.Point(249, 93)
        Me.SyncGroupBox.Name = "SyncGroupBox"
        Me.SyncGroupBox.Size = New System.Drawing.Size(246, 345)
        Me.SyncGroupBox.TabIndex = 143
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 13)
        Me.Label7.TabIndex = 134
        Me.Label7.Text = "Export - Start sync datetime"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 229)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 13)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Import - Start sync datetime"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(3, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(243, 143)
        Me.Label9.TabIndex = 138
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'FormServiceWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(819, 488)
        Me.Controls.Add(Me.BtnStartMigration)
        Me.Controls.Add(Me.SyncGroupBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.PanelRulesLbl)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxSettings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormServiceWizard"
        Me.Text = "Zalnoza - Integration service deployment"
        Me.PanelRulesLbl.ResumeLayout(False)
        Me.PanelRulesLbl.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxSettings.ResumeLayout(False)
        Me.GroupBoxSettings.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SyncGroupBox.ResumeLayout(False)
        Me.SyncGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelRulesLbl As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxSettings As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RunIntervall As System.Windows.Forms.TextBox
    Friend WithEvents DeployStatus As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnStartMigration As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SelectedFolder As System.Windows.Forms.TextBox
    Friend WithEvents OpenFolderDialog As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SyncGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SyncOn As System.Windows.Forms.CheckBox
    Friend WithEvents ExpSyncDate As System.Windows.Forms.TextBox
    Friend WithEvents ImpSyncDate As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
