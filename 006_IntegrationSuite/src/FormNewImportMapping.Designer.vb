<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNewImportMapping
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormNewImportMapping))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DataGridObjecs = New System.Windows.Forms.DataGridView()
        Me.objectId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.objectAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.objectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.objectDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelBrowserLbl = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblSearchResult = New System.Windows.Forms.Label()
        Me.TextBoxDescription = New System.Windows.Forms.TextBox()
        Me.TextBoxName = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridObjecs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBrowserLbl.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(396, 433)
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 20.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Location = New System.Drawing.Point(-135, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 34)
        Me.Label15.TabIndex = 119
        Me.Label15.Text = "Object"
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
        Me.DataGridObjecs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.objectId, Me.objectAlias, Me.objectName, Me.objectDesc})
        Me.DataGridObjecs.GridColor = System.Drawing.SystemColors.Control
        Me.DataGridObjecs.Location = New System.Drawing.Point(0, 44)
        Me.DataGridObjecs.MultiSelect = False
        Me.DataGridObjecs.Name = "DataGridObjecs"
        Me.DataGridObjecs.ReadOnly = True
        Me.DataGridObjecs.RowHeadersVisible = False
        Me.DataGridObjecs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridObjecs.Size = New System.Drawing.Size(554, 308)
        Me.DataGridObjecs.TabIndex = 123
        '
        'objectId
        '
        Me.objectId.HeaderText = "objectId"
        Me.objectId.Name = "objectId"
        Me.objectId.ReadOnly = True
        Me.objectId.Visible = False
        '
        'objectAlias
        '
        Me.objectAlias.HeaderText = "Alias"
        Me.objectAlias.Name = "objectAlias"
        Me.objectAlias.ReadOnly = True
        Me.objectAlias.Width = 140
        '
        'objectName
        '
        Me.objectName.HeaderText = "Name"
        Me.objectName.Name = "objectName"
        Me.objectName.ReadOnly = True
        '
        'objectDesc
        '
        Me.objectDesc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.objectDesc.HeaderText = "Description"
        Me.objectDesc.Name = "objectDesc"
        Me.objectDesc.ReadOnly = True
        '
        'PanelBrowserLbl
        '
        Me.PanelBrowserLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelBrowserLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBrowserLbl.Controls.Add(Me.Label3)
        Me.PanelBrowserLbl.Location = New System.Drawing.Point(-1, -1)
        Me.PanelBrowserLbl.Name = "PanelBrowserLbl"
        Me.PanelBrowserLbl.Size = New System.Drawing.Size(558, 45)
        Me.PanelBrowserLbl.TabIndex = 125
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(2, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 23)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "New import mapping"
        '
        'LblSearchResult
        '
        Me.LblSearchResult.AutoSize = True
        Me.LblSearchResult.BackColor = System.Drawing.Color.Transparent
        Me.LblSearchResult.Location = New System.Drawing.Point(209, 224)
        Me.LblSearchResult.Name = "LblSearchResult"
        Me.LblSearchResult.Size = New System.Drawing.Size(152, 13)
        Me.LblSearchResult.TabIndex = 126
        Me.LblSearchResult.Text = "There are no objects to display"
        Me.LblSearchResult.Visible = False
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDescription.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBoxDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxDescription.Location = New System.Drawing.Point(8, 376)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.Size = New System.Drawing.Size(534, 44)
        Me.TextBoxDescription.TabIndex = 124
        '
        'TextBoxName
        '
        Me.TextBoxName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxName.Location = New System.Drawing.Point(6, 357)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.ReadOnly = True
        Me.TextBoxName.Size = New System.Drawing.Size(488, 13)
        Me.TextBoxName.TabIndex = 127
        '
        'FormNewImportMapping
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(554, 474)
        Me.Controls.Add(Me.TextBoxName)
        Me.Controls.Add(Me.TextBoxDescription)
        Me.Controls.Add(Me.LblSearchResult)
        Me.Controls.Add(Me.PanelBrowserLbl)
        Me.Controls.Add(Me.DataGridObjecs)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormNewImportMapping"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zalnoza - New import mapping"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridObjecs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBrowserLbl.ResumeLayout(False)
        Me.PanelBrowserLbl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DataGridObjecs As System.Windows.Forms.DataGridView
    Friend WithEvents PanelBrowserLbl As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblSearchResult As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents objectId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents objectDesc As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
