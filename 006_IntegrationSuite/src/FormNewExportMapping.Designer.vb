<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNewExportMapping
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormNewExportMapping))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelBrowserLbl = New System.Windows.Forms.Panel()
        Me.EntityName = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EntityClassName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EntityTableName = New System.Windows.Forms.TextBox()
        Me.EntityAlias = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EntityDescription = New System.Windows.Forms.TextBox()
        Me.LblMainObjectName = New System.Windows.Forms.Label()
        Me.HiddenMainObjectName = New System.Windows.Forms.TextBox()
        Me.GroupBoxMWS16MI = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Movex_TableName = New System.Windows.Forms.TextBox()
        Me.MovexParams = New System.Windows.Forms.Panel()
        Me.Mowex_InsertWsName = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Mowex_InsertMethodName = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Mowex_UpdateMethodName = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Mowex_UpdateWsName = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelBrowserLbl.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBoxMWS16MI.SuspendLayout()
        Me.MovexParams.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(396, 464)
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
        Me.Label3.Size = New System.Drawing.Size(210, 23)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "New export mapping"
        '
        'PanelBrowserLbl
        '
        Me.PanelBrowserLbl.BackColor = System.Drawing.Color.Gray
        Me.PanelBrowserLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBrowserLbl.Controls.Add(Me.Label3)
        Me.PanelBrowserLbl.Location = New System.Drawing.Point(0, -1)
        Me.PanelBrowserLbl.Name = "PanelBrowserLbl"
        Me.PanelBrowserLbl.Size = New System.Drawing.Size(558, 45)
        Me.PanelBrowserLbl.TabIndex = 127
        '
        'EntityName
        '
        Me.EntityName.BackColor = System.Drawing.Color.White
        Me.EntityName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntityName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EntityName.Location = New System.Drawing.Point(9, 73)
        Me.EntityName.Name = "EntityName"
        Me.EntityName.Size = New System.Drawing.Size(298, 20)
        Me.EntityName.TabIndex = 167
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.EntityClassName)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.EntityTableName)
        Me.GroupBox10.Controls.Add(Me.EntityAlias)
        Me.GroupBox10.Controls.Add(Me.Label6)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.EntityDescription)
        Me.GroupBox10.Controls.Add(Me.LblMainObjectName)
        Me.GroupBox10.Controls.Add(Me.EntityName)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(9, 51)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(535, 184)
        Me.GroupBox10.TabIndex = 166
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Object information"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(336, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 13)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = "- working name for this object"
        '
        'EntityClassName
        '
        Me.EntityClassName.BackColor = System.Drawing.Color.White
        Me.EntityClassName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntityClassName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EntityClassName.Location = New System.Drawing.Point(287, 198)
        Me.EntityClassName.Name = "EntityClassName"
        Me.EntityClassName.Size = New System.Drawing.Size(239, 20)
        Me.EntityClassName.TabIndex = 201
        Me.EntityClassName.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(284, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 13)
        Me.Label7.TabIndex = 200
        Me.Label7.Text = "Class grouping name"
        Me.Label7.Visible = False
        '
        'EntityTableName
        '
        Me.EntityTableName.BackColor = System.Drawing.Color.White
        Me.EntityTableName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntityTableName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EntityTableName.Location = New System.Drawing.Point(8, 198)
        Me.EntityTableName.Name = "EntityTableName"
        Me.EntityTableName.Size = New System.Drawing.Size(270, 20)
        Me.EntityTableName.TabIndex = 199
        Me.EntityTableName.Visible = False
        '
        'EntityAlias
        '
        Me.EntityAlias.BackColor = System.Drawing.Color.White
        Me.EntityAlias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntityAlias.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EntityAlias.Location = New System.Drawing.Point(313, 73)
        Me.EntityAlias.Name = "EntityAlias"
        Me.EntityAlias.Size = New System.Drawing.Size(213, 20)
        Me.EntityAlias.TabIndex = 189
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(312, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 177
        Me.Label6.Text = "Alias"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(523, 32)
        Me.Label5.TabIndex = 176
        Me.Label5.Text = "New export mapping: Fill in the name of the object. This name should be equivalent" & _
            " to the name used in a webservice or the tablename for an ODBC-export connection" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "Description"
        '
        'EntityDescription
        '
        Me.EntityDescription.BackColor = System.Drawing.Color.White
        Me.EntityDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntityDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EntityDescription.Location = New System.Drawing.Point(9, 114)
        Me.EntityDescription.Multiline = True
        Me.EntityDescription.Name = "EntityDescription"
        Me.EntityDescription.Size = New System.Drawing.Size(517, 61)
        Me.EntityDescription.TabIndex = 169
        '
        'LblMainObjectName
        '
        Me.LblMainObjectName.AutoSize = True
        Me.LblMainObjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblMainObjectName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblMainObjectName.Location = New System.Drawing.Point(6, 57)
        Me.LblMainObjectName.Name = "LblMainObjectName"
        Me.LblMainObjectName.Size = New System.Drawing.Size(39, 13)
        Me.LblMainObjectName.TabIndex = 118
        Me.LblMainObjectName.Text = "Name"
        '
        'HiddenMainObjectName
        '
        Me.HiddenMainObjectName.BackColor = System.Drawing.Color.White
        Me.HiddenMainObjectName.Enabled = False
        Me.HiddenMainObjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiddenMainObjectName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HiddenMainObjectName.Location = New System.Drawing.Point(45, 112)
        Me.HiddenMainObjectName.Name = "HiddenMainObjectName"
        Me.HiddenMainObjectName.Size = New System.Drawing.Size(154, 20)
        Me.HiddenMainObjectName.TabIndex = 164
        '
        'GroupBoxMWS16MI
        '
        Me.GroupBoxMWS16MI.Controls.Add(Me.Label8)
        Me.GroupBoxMWS16MI.Controls.Add(Me.Label4)
        Me.GroupBoxMWS16MI.Controls.Add(Me.Label36)
        Me.GroupBoxMWS16MI.Controls.Add(Me.Movex_TableName)
        Me.GroupBoxMWS16MI.Controls.Add(Me.MovexParams)
        Me.GroupBoxMWS16MI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMWS16MI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBoxMWS16MI.Location = New System.Drawing.Point(9, 246)
        Me.GroupBoxMWS16MI.Name = "GroupBoxMWS16MI"
        Me.GroupBoxMWS16MI.Size = New System.Drawing.Size(535, 212)
        Me.GroupBoxMWS16MI.TabIndex = 204
        Me.GroupBoxMWS16MI.TabStop = False
        Me.GroupBoxMWS16MI.Text = "Only for Movex Webservices"
        Me.GroupBoxMWS16MI.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(73, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(450, 13)
        Me.Label8.TabIndex = 205
        Me.Label8.Text = "- for checking existence. (Include katalouge name. Ex: mymovexcatalouge.ocusma)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 203
        Me.Label4.Text = "Table name"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(6, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(523, 42)
        Me.Label36.TabIndex = 176
        Me.Label36.Text = resources.GetString("Label36.Text")
        '
        'Movex_TableName
        '
        Me.Movex_TableName.BackColor = System.Drawing.Color.White
        Me.Movex_TableName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Movex_TableName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Movex_TableName.Location = New System.Drawing.Point(6, 88)
        Me.Movex_TableName.Name = "Movex_TableName"
        Me.Movex_TableName.Size = New System.Drawing.Size(517, 20)
        Me.Movex_TableName.TabIndex = 204
        '
        'MovexParams
        '
        Me.MovexParams.BackColor = System.Drawing.Color.Transparent
        Me.MovexParams.Controls.Add(Me.Mowex_InsertWsName)
        Me.MovexParams.Controls.Add(Me.Label30)
        Me.MovexParams.Controls.Add(Me.Mowex_InsertMethodName)
        Me.MovexParams.Controls.Add(Me.Label31)
        Me.MovexParams.Controls.Add(Me.Mowex_UpdateMethodName)
        Me.MovexParams.Controls.Add(Me.Label32)
        Me.MovexParams.Controls.Add(Me.Mowex_UpdateWsName)
        Me.MovexParams.Controls.Add(Me.Label33)
        Me.MovexParams.Location = New System.Drawing.Point(0, 114)
        Me.MovexParams.Name = "MovexParams"
        Me.MovexParams.Size = New System.Drawing.Size(535, 90)
        Me.MovexParams.TabIndex = 203
        '
        'Mowex_InsertWsName
        '
        Me.Mowex_InsertWsName.BackColor = System.Drawing.Color.White
        Me.Mowex_InsertWsName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mowex_InsertWsName.ForeColor = System.Drawing.Color.Black
        Me.Mowex_InsertWsName.Location = New System.Drawing.Point(7, 20)
        Me.Mowex_InsertWsName.Name = "Mowex_InsertWsName"
        Me.Mowex_InsertWsName.Size = New System.Drawing.Size(248, 20)
        Me.Mowex_InsertWsName.TabIndex = 172
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(4, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(141, 13)
        Me.Label30.TabIndex = 173
        Me.Label30.Text = "Insert webservice name"
        '
        'Mowex_InsertMethodName
        '
        Me.Mowex_InsertMethodName.BackColor = System.Drawing.Color.White
        Me.Mowex_InsertMethodName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mowex_InsertMethodName.ForeColor = System.Drawing.Color.Black
        Me.Mowex_InsertMethodName.Location = New System.Drawing.Point(267, 20)
        Me.Mowex_InsertMethodName.Name = "Mowex_InsertMethodName"
        Me.Mowex_InsertMethodName.Size = New System.Drawing.Size(256, 20)
        Me.Mowex_InsertMethodName.TabIndex = 174
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(264, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(118, 13)
        Me.Label31.TabIndex = 175
        Me.Label31.Text = "Insert method name"
        '
        'Mowex_UpdateMethodName
        '
        Me.Mowex_UpdateMethodName.BackColor = System.Drawing.Color.White
        Me.Mowex_UpdateMethodName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mowex_UpdateMethodName.ForeColor = System.Drawing.Color.Black
        Me.Mowex_UpdateMethodName.Location = New System.Drawing.Point(267, 61)
        Me.Mowex_UpdateMethodName.Name = "Mowex_UpdateMethodName"
        Me.Mowex_UpdateMethodName.Size = New System.Drawing.Size(256, 20)
        Me.Mowex_UpdateMethodName.TabIndex = 179
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(264, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(127, 13)
        Me.Label32.TabIndex = 180
        Me.Label32.Text = "Update method name"
        '
        'Mowex_UpdateWsName
        '
        Me.Mowex_UpdateWsName.BackColor = System.Drawing.Color.White
        Me.Mowex_UpdateWsName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mowex_UpdateWsName.ForeColor = System.Drawing.Color.Black
        Me.Mowex_UpdateWsName.Location = New System.Drawing.Point(6, 61)
        Me.Mowex_UpdateWsName.Name = "Mowex_UpdateWsName"
        Me.Mowex_UpdateWsName.Size = New System.Drawing.Size(248, 20)
        Me.Mowex_UpdateWsName.TabIndex = 181
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(4, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(150, 13)
        Me.Label33.TabIndex = 182
        Me.Label33.Text = "Update webservice name"
        '
        'FormNewExportMapping
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(554, 505)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.HiddenMainObjectName)
        Me.Controls.Add(Me.PanelBrowserLbl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBoxMWS16MI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormNewExportMapping"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zalnoza - New export mapping"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelBrowserLbl.ResumeLayout(False)
        Me.PanelBrowserLbl.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBoxMWS16MI.ResumeLayout(False)
        Me.GroupBoxMWS16MI.PerformLayout()
        Me.MovexParams.ResumeLayout(False)
        Me.MovexParams.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelBrowserLbl As System.Windows.Forms.Panel
    Friend WithEvents EntityName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EntityDescription As System.Windows.Forms.TextBox
    Friend WithEvents LblMainObjectName As System.Windows.Forms.Label
    Friend WithEvents HiddenMainObjectName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EntityAlias As System.Windows.Forms.TextBox
    Friend WithEvents EntityClassName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EntityTableName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxMWS16MI As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents MovexParams As System.Windows.Forms.Panel
    Friend WithEvents Mowex_InsertWsName As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Mowex_InsertMethodName As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Mowex_UpdateMethodName As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Mowex_UpdateWsName As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Movex_TableName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
