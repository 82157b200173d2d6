<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLookup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLookup))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelRulesLbl = New System.Windows.Forms.Panel
        Me.GroupBoxTarget = New System.Windows.Forms.GroupBox
        Me.cbMulti = New System.Windows.Forms.ComboBox
        Me.HiddenLookupObject = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectName = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TargetAttr = New System.Windows.Forms.TextBox
        Me.ReturnAttr = New System.Windows.Forms.ComboBox
        Me.LookupAttr = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SourceAttr = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.LblMainObjectName = New System.Windows.Forms.Label
        Me.LblMainObjectDesc = New System.Windows.Forms.Label
        Me.GroupBoxSource = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Remove_Button = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelRulesLbl.SuspendLayout()
        Me.GroupBoxTarget.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBoxSource.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(440, 420)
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(2, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(193, 23)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Object relationship"
        '
        'PanelRulesLbl
        '
        Me.PanelRulesLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelRulesLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRulesLbl.Controls.Add(Me.Label3)
        Me.PanelRulesLbl.Location = New System.Drawing.Point(-1, -1)
        Me.PanelRulesLbl.Name = "PanelRulesLbl"
        Me.PanelRulesLbl.Size = New System.Drawing.Size(646, 45)
        Me.PanelRulesLbl.TabIndex = 105
        '
        'GroupBoxTarget
        '
        Me.GroupBoxTarget.Controls.Add(Me.cbMulti)
        Me.GroupBoxTarget.Controls.Add(Me.HiddenLookupObject)
        Me.GroupBoxTarget.Controls.Add(Me.HiddenMainObjectName)
        Me.GroupBoxTarget.Controls.Add(Me.Label9)
        Me.GroupBoxTarget.Controls.Add(Me.Label8)
        Me.GroupBoxTarget.Controls.Add(Me.Label7)
        Me.GroupBoxTarget.Controls.Add(Me.Label6)
        Me.GroupBoxTarget.Controls.Add(Me.Label4)
        Me.GroupBoxTarget.Controls.Add(Me.Label2)
        Me.GroupBoxTarget.Controls.Add(Me.TargetAttr)
        Me.GroupBoxTarget.Controls.Add(Me.ReturnAttr)
        Me.GroupBoxTarget.Controls.Add(Me.LookupAttr)
        Me.GroupBoxTarget.Controls.Add(Me.Panel1)
        Me.GroupBoxTarget.Controls.Add(Me.Panel2)
        Me.GroupBoxTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTarget.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBoxTarget.Location = New System.Drawing.Point(6, 157)
        Me.GroupBoxTarget.Name = "GroupBoxTarget"
        Me.GroupBoxTarget.Size = New System.Drawing.Size(369, 211)
        Me.GroupBoxTarget.TabIndex = 131
        Me.GroupBoxTarget.TabStop = False
        Me.GroupBoxTarget.Text = "Import target"
        '
        'cbMulti
        '
        Me.cbMulti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMulti.FormattingEnabled = True
        Me.cbMulti.Location = New System.Drawing.Point(204, 51)
        Me.cbMulti.Name = "cbMulti"
        Me.cbMulti.Size = New System.Drawing.Size(154, 21)
        Me.cbMulti.Sorted = True
        Me.cbMulti.TabIndex = 163
        '
        'HiddenLookupObject
        '
        Me.HiddenLookupObject.BackColor = System.Drawing.Color.White
        Me.HiddenLookupObject.Enabled = False
        Me.HiddenLookupObject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenLookupObject.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HiddenLookupObject.Location = New System.Drawing.Point(209, 0)
        Me.HiddenLookupObject.Name = "HiddenLookupObject"
        Me.HiddenLookupObject.Size = New System.Drawing.Size(154, 20)
        Me.HiddenLookupObject.TabIndex = 122
        Me.HiddenLookupObject.Visible = False
        '
        'HiddenMainObjectName
        '
        Me.HiddenMainObjectName.BackColor = System.Drawing.Color.White
        Me.HiddenMainObjectName.Enabled = False
        Me.HiddenMainObjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenMainObjectName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HiddenMainObjectName.Location = New System.Drawing.Point(9, 52)
        Me.HiddenMainObjectName.Name = "HiddenMainObjectName"
        Me.HiddenMainObjectName.Size = New System.Drawing.Size(154, 20)
        Me.HiddenMainObjectName.TabIndex = 120
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(172, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 160
        Me.Label9.Text = "<---"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(205, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(147, 13)
        Me.Label8.TabIndex = 155
        Me.Label8.Text = "Return attribute (e.g. ID)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(12, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 13)
        Me.Label7.TabIndex = 154
        Me.Label7.Text = "Attribute (e.g. ID)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(205, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 153
        Me.Label6.Text = "Lookup attribute"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(26, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 20)
        Me.Label4.TabIndex = 151
        Me.Label4.Text = "Target object"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(218, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 20)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "Related object"
        '
        'TargetAttr
        '
        Me.TargetAttr.BackColor = System.Drawing.Color.White
        Me.TargetAttr.Enabled = False
        Me.TargetAttr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetAttr.ForeColor = System.Drawing.Color.Black
        Me.TargetAttr.Location = New System.Drawing.Point(11, 105)
        Me.TargetAttr.Name = "TargetAttr"
        Me.TargetAttr.Size = New System.Drawing.Size(150, 20)
        Me.TargetAttr.TabIndex = 148
        '
        'ReturnAttr
        '
        Me.ReturnAttr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnAttr.FormattingEnabled = True
        Me.ReturnAttr.Location = New System.Drawing.Point(206, 106)
        Me.ReturnAttr.Name = "ReturnAttr"
        Me.ReturnAttr.Size = New System.Drawing.Size(150, 21)
        Me.ReturnAttr.Sorted = True
        Me.ReturnAttr.TabIndex = 147
        '
        'LookupAttr
        '
        Me.LookupAttr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookupAttr.FormattingEnabled = True
        Me.LookupAttr.Location = New System.Drawing.Point(206, 157)
        Me.LookupAttr.Name = "LookupAttr"
        Me.LookupAttr.Size = New System.Drawing.Size(150, 21)
        Me.LookupAttr.Sorted = True
        Me.LookupAttr.TabIndex = 146
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(9, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(154, 107)
        Me.Panel1.TabIndex = 161
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(204, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(154, 107)
        Me.Panel2.TabIndex = 162
        '
        'SourceAttr
        '
        Me.SourceAttr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceAttr.FormattingEnabled = True
        Me.SourceAttr.Location = New System.Drawing.Point(14, 157)
        Me.SourceAttr.Name = "SourceAttr"
        Me.SourceAttr.Size = New System.Drawing.Size(150, 21)
        Me.SourceAttr.Sorted = True
        Me.SourceAttr.TabIndex = 158
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "Attribute"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(28, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "Source object"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(15, 381)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(571, 42)
        Me.Label12.TabIndex = 135
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.LblMainObjectName)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectDesc)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(7, 47)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(582, 104)
        Me.GroupBox10.TabIndex = 132
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Object information"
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
        Me.LblMainObjectDesc.Size = New System.Drawing.Size(567, 42)
        Me.LblMainObjectDesc.TabIndex = 119
        Me.LblMainObjectDesc.Text = "None"
        '
        'GroupBoxSource
        '
        Me.GroupBoxSource.Controls.Add(Me.TextBox1)
        Me.GroupBoxSource.Controls.Add(Me.Label1)
        Me.GroupBoxSource.Controls.Add(Me.SourceAttr)
        Me.GroupBoxSource.Controls.Add(Me.Label5)
        Me.GroupBoxSource.Controls.Add(Me.Panel3)
        Me.GroupBoxSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSource.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBoxSource.Location = New System.Drawing.Point(413, 157)
        Me.GroupBoxSource.Name = "GroupBoxSource"
        Me.GroupBoxSource.Size = New System.Drawing.Size(176, 211)
        Me.GroupBoxSource.TabIndex = 159
        Me.GroupBoxSource.TabStop = False
        Me.GroupBoxSource.Text = "Import source"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(12, 52)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(154, 20)
        Me.TextBox1.TabIndex = 163
        Me.TextBox1.Text = "Source SQL-query"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(12, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(154, 107)
        Me.Panel3.TabIndex = 162
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(381, 317)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "<---"
        '
        'Remove_Button
        '
        Me.Remove_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Remove_Button.Location = New System.Drawing.Point(15, 423)
        Me.Remove_Button.Name = "Remove_Button"
        Me.Remove_Button.Size = New System.Drawing.Size(154, 23)
        Me.Remove_Button.TabIndex = 162
        Me.Remove_Button.Text = "Remove relationship"
        '
        'FormLookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(598, 461)
        Me.Controls.Add(Me.Remove_Button)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBoxSource)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBoxTarget)
        Me.Controls.Add(Me.PanelRulesLbl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormLookup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zalnoza - Object repationship"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelRulesLbl.ResumeLayout(False)
        Me.PanelRulesLbl.PerformLayout()
        Me.GroupBoxTarget.ResumeLayout(False)
        Me.GroupBoxTarget.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBoxSource.ResumeLayout(False)
        Me.GroupBoxSource.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelRulesLbl As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxTarget As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents HiddenMainObjectName As System.Windows.Forms.TextBox
    Friend WithEvents LblMainObjectName As System.Windows.Forms.Label
    Friend WithEvents LblMainObjectDesc As System.Windows.Forms.Label
    Friend WithEvents SourceAttr As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TargetAttr As System.Windows.Forms.TextBox
    Friend WithEvents ReturnAttr As System.Windows.Forms.ComboBox
    Friend WithEvents LookupAttr As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxSource As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents HiddenLookupObject As System.Windows.Forms.TextBox
    Friend WithEvents Remove_Button As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cbMulti As System.Windows.Forms.ComboBox
End Class
