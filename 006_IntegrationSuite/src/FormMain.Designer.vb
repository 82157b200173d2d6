Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn8 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents PanelOverview As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabPageSettings As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripSettings As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnNewProject As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnOpeProject As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnTestConnections As System.Windows.Forms.Button
    Friend WithEvents BtnSaveSettings As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxProjectFile As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBoxProjectName As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents PanelSettings As System.Windows.Forms.Panel
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents BtnSaveProject As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewImportRuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonSaveProj As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewExportRuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectSettings As System.Windows.Forms.Panel
    Friend WithEvents ImageListSystemIcons As System.Windows.Forms.ImageList
    Friend WithEvents PropGridMain As System.Windows.Forms.PropertyGrid
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxExtSystems As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxMainSystems As System.Windows.Forms.ComboBox
    Friend WithEvents PropGridExt As System.Windows.Forms.PropertyGrid
    Friend WithEvents CloseProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControlImport As System.Windows.Forms.TabControl
    Friend WithEvents TabPageImpObject As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMainSourceSql As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LblMainObjectName As System.Windows.Forms.Label
    Friend WithEvents LblMainObjectDesc As System.Windows.Forms.Label
    Friend WithEvents TabPageImpRules As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboConflictRuleMulti As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.OpenFileDialogProject = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialogProject = New System.Windows.Forms.SaveFileDialog
        Me.EntityMetadataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewImportRuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewExportRuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.AddAttributeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoveAttributeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditLookupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditAttributeRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.AddCustomAttributeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MigrationWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntegrationServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterMVS610MIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Quickstart = New System.Windows.Forms.ToolStripMenuItem
        Me.ZalnozaOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.MSDNOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicrosoftCRM40StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicrosoftCRM40WebserviceClassesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CRM30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CRM30WebservceClassesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.AbouteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonNewProj = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonOpenProj = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSaveProj = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonNewImpMan = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonNewExpMain = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1BulkWiz = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDepWiz = New System.Windows.Forms.ToolStripButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.StartGroupBox = New System.Windows.Forms.GroupBox
        Me.NewProjectStartPic = New System.Windows.Forms.PictureBox
        Me.NewProjectStartHeader = New System.Windows.Forms.Label
        Me.NewProjectStartText = New System.Windows.Forms.Label
        Me.OpenProjectStartPic = New System.Windows.Forms.PictureBox
        Me.OpenProjectStartHeader = New System.Windows.Forms.Label
        Me.OpenProjectStartText = New System.Windows.Forms.Label
        Me.VisitIxbevanStartPic = New System.Windows.Forms.PictureBox
        Me.VisitIxbevanStartHeader = New System.Windows.Forms.Label
        Me.VisitIxbevanStartText = New System.Windows.Forms.Label
        Me.RightClickMenuOverview = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RightClickMenuOverview_Settings = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.RightClickMenuOverview_NewImport = New System.Windows.Forms.ToolStripMenuItem
        Me.RightClickMenuOverview_NewExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.RightClickMenuOverview_Edit = New System.Windows.Forms.ToolStripMenuItem
        Me.RightClickMenuOverview_Delete = New System.Windows.Forms.ToolStripMenuItem
        Me.RightClickMenuAttrExp = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RightClickMenuAttrExp_Add = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.RightClickMenuMappedAttr = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RightClickMenuMappedAttr_Remove = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.RightClickMenuMappedAttr_EditRelation = New System.Windows.Forms.ToolStripMenuItem
        Me.RightClickMenuMappedAttr_EditRules = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControlBrowser = New System.Windows.Forms.TabControl
        Me.TabPageMapTree = New System.Windows.Forms.TabPage
        Me.ToolStripOverview = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonNewImp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonNewExp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton
        Me.TreeViewMappings = New System.Windows.Forms.TreeView
        Me.TabPageAttExp = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBoxEntities = New System.Windows.Forms.ComboBox
        Me.TextBoxAttrSearch = New System.Windows.Forms.TextBox
        Me.BtnAttrSearch = New System.Windows.Forms.Button
        Me.LblSearchResult = New System.Windows.Forms.Label
        Me.PicKey = New System.Windows.Forms.PictureBox
        Me.PicAccount = New System.Windows.Forms.PictureBox
        Me.PicOwner = New System.Windows.Forms.PictureBox
        Me.PicLink = New System.Windows.Forms.PictureBox
        Me.PicList = New System.Windows.Forms.PictureBox
        Me.PicParty = New System.Windows.Forms.PictureBox
        Me.DataGridAttrSearch = New System.Windows.Forms.DataGridView
        Me.Pic = New System.Windows.Forms.DataGridViewImageColumn
        Me.attrName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.attrAlias = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.isNullable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IsLookup = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.lookupObjType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IsUnique = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.EntityId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntityName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LookupEntityName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PicklistItem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.attrDescr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControlMain = New System.Windows.Forms.TabControl
        Me.TabPageSettings = New System.Windows.Forms.TabPage
        Me.ToolStripSettings = New System.Windows.Forms.ToolStrip
        Me.BtnNewProject = New System.Windows.Forms.ToolStripButton
        Me.BtnOpeProject = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.BtnSaveProject = New System.Windows.Forms.ToolStripButton
        Me.PanelOverview = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.ProjectSettings = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBoxProjectName = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBoxProjectFile = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.ComboBoxProjectType = New System.Windows.Forms.ComboBox
        Me.PanelSettings = New System.Windows.Forms.Panel
        Me.Label84 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxMainSystems = New System.Windows.Forms.ComboBox
        Me.PropGridMain = New System.Windows.Forms.PropertyGrid
        Me.Label79 = New System.Windows.Forms.Label
        Me.ComboBoxExtSystems = New System.Windows.Forms.ComboBox
        Me.PropGridExt = New System.Windows.Forms.PropertyGrid
        Me.BtnTestConnections = New System.Windows.Forms.Button
        Me.BtnSaveSettings = New System.Windows.Forms.Button
        Me.TabPageImport = New System.Windows.Forms.TabPage
        Me.SplitImport = New System.Windows.Forms.SplitContainer
        Me.PanelEntityLbl = New System.Windows.Forms.Panel
        Me.LblMainObjectName = New System.Windows.Forms.Label
        Me.LblMainObjectDesc = New System.Windows.Forms.Label
        Me.LblTargetSystemAlias = New System.Windows.Forms.Label
        Me.LblImpTargetHeader = New System.Windows.Forms.Label
        Me.HiddenMainObjectName = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectAlias = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectDirection = New System.Windows.Forms.TextBox
        Me.HiddenMainObjectPK = New System.Windows.Forms.TextBox
        Me.HiddenOppSyncObj = New System.Windows.Forms.TextBox
        Me.HiddenSourceModDate = New System.Windows.Forms.TextBox
        Me.ToolStripImpEntity = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonEntAdd = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonEntDel = New System.Windows.Forms.ToolStripButton
        Me.TabControlImport = New System.Windows.Forms.TabControl
        Me.TabPageImpObject = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TextBoxMainSourceSql = New System.Windows.Forms.TextBox
        Me.ValidateSourceSql = New System.Windows.Forms.Button
        Me.SourceSqlObjecs = New System.Windows.Forms.DataGridView
        Me.objectId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.objectNull = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ExistenceSql = New System.Windows.Forms.TextBox
        Me.ButtonEdtExistenceSql = New System.Windows.Forms.Button
        Me.MovexParams = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Mowex_InsertWsName = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Mowex_InsertMethodName = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Mowex_UpdateWsName = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Mowex_UpdateMethodName = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Movex_TableName = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.EntityTableName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.EntityClassName = New System.Windows.Forms.TextBox
        Me.TabPageImpRules = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.ComboConflictRuleNo = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.ComboConflictRuleYes = New System.Windows.Forms.ComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.ComboConflictRuleMulti = New System.Windows.Forms.ComboBox
        Me.SyncGroupBox = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboTargetModDate = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboSourceModDate = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboOppSyncObj = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DataGridExistConditions = New System.Windows.Forms.DataGridView
        Me.ExistMatchTargetField = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttRulesOperator = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExistMatchSourceField = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonEditExistenceSQL_Misc = New System.Windows.Forms.Button
        Me.ddlTopic = New System.Windows.Forms.ComboBox
        Me.PanelAttrLbl = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.BtnSetPK = New System.Windows.Forms.Button
        Me.ToolStripImpAttr = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonAddAttr = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDelAttr = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonEditRel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonEditRules = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonAttrKey = New System.Windows.Forms.ToolStripButton
        Me.DataGridEntityAttr = New System.Windows.Forms.DataGridView
        Me.EntAttrPicKey = New System.Windows.Forms.DataGridViewImageColumn
        Me.EntAttrPicMatch = New System.Windows.Forms.DataGridViewImageColumn
        Me.EntAttrName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrDataType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrIsNullable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.EntAttrSourceName = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.EntAttrDefValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrMode = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.EntAttrRelationDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrRules = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrIsMatch = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.EntAttrEntityId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrEntityName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrDescr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrLookupEntityId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrLookupEntityName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrLookupAttribute = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrLookupReturnAttribute = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrPicklistItem = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.EntAttrSourceAlias = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrSourceDataType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrSourceSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntAttrSourceDescr = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.EntityMetadataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridAttrSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceSqlObjecs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridExistConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridEntityAttr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStripMain.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        Me.StartGroupBox.SuspendLayout()
        Me.TabControlBrowser.SuspendLayout()
        Me.TabControlMain.SuspendLayout()
        Me.TabPageMapTree.SuspendLayout()
        Me.TabPageAttExp.SuspendLayout()
        Me.TabPageSettings.SuspendLayout()
        Me.ProjectSettings.SuspendLayout()
        Me.TabPageImport.SuspendLayout()
        Me.SplitImport.Panel1.SuspendLayout()
        Me.SplitImport.Panel2.SuspendLayout()
        Me.SplitImport.SuspendLayout()
        Me.PanelEntityLbl.SuspendLayout()
        Me.TabControlImport.SuspendLayout()
        Me.TabPageImpObject.SuspendLayout()
        Me.TabPageImpRules.SuspendLayout()
        Me.PanelAttrLbl.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialogProject
        '
        Me.OpenFileDialogProject.Filter = "Mapping project (*.xml)|*.xml|All files (*.*)|*.*"
        Me.OpenFileDialogProject.Title = "Open project"
        '
        'SaveFileDialogProject
        '
        Me.SaveFileDialogProject.DefaultExt = "xml"
        Me.SaveFileDialogProject.Filter = "Mapping project (*.xml)|*.xml|All files (*.*)|*.*"
        Me.SaveFileDialogProject.Title = "Save project as"
        '
        'MenuStripMain
        '
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMain.Name = "MenuStripMain"
        Me.MenuStripMain.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewProjectToolStripMenuItem, Me.OpenProjectToolStripMenuItem, Me.CloseProjectToolStripMenuItem, Me.ToolStripSeparator8, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator9, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        Me.NewProjectToolStripMenuItem.Name = "NewProjectToolStripMenuItem"
        Me.NewProjectToolStripMenuItem.Text = "&New project"
        Me.OpenProjectToolStripMenuItem.Name = "OpenProjectToolStripMenuItem"
        Me.OpenProjectToolStripMenuItem.Text = "&Open project..."
        Me.CloseProjectToolStripMenuItem.Enabled = False
        Me.CloseProjectToolStripMenuItem.Name = "CloseProjectToolStripMenuItem"
        Me.CloseProjectToolStripMenuItem.Text = "&Close project"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "&Save"
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Text = "Save &as..."
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewImportRuleToolStripMenuItem, Me.NewExportRuleToolStripMenuItem, Me.ToolStripSeparator10, Me.AddAttributeToolStripMenuItem, Me.RemoveAttributeToolStripMenuItem, Me.EditLookupToolStripMenuItem, Me.EditAttributeRulesToolStripMenuItem, Me.ToolStripSeparator21, Me.AddCustomAttributeToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Text = "&Edit"
        Me.NewImportRuleToolStripMenuItem.Enabled = False
        Me.NewImportRuleToolStripMenuItem.Name = "NewImportRuleToolStripMenuItem"
        Me.NewImportRuleToolStripMenuItem.Text = "New &import mapping..."
        Me.NewExportRuleToolStripMenuItem.Enabled = False
        Me.NewExportRuleToolStripMenuItem.Name = "NewExportRuleToolStripMenuItem"
        Me.NewExportRuleToolStripMenuItem.Text = "New &export mapping..."
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.AddAttributeToolStripMenuItem.Enabled = False
        Me.AddAttributeToolStripMenuItem.Name = "AddAttributeToolStripMenuItem"
        Me.AddAttributeToolStripMenuItem.Text = "Add attribute"
        Me.RemoveAttributeToolStripMenuItem.Enabled = False
        Me.RemoveAttributeToolStripMenuItem.Name = "RemoveAttributeToolStripMenuItem"
        Me.RemoveAttributeToolStripMenuItem.Text = "Remove attribute"
        Me.EditLookupToolStripMenuItem.Enabled = False
        Me.EditLookupToolStripMenuItem.Name = "EditLookupToolStripMenuItem"
        Me.EditLookupToolStripMenuItem.Text = "Edit relationship..."
        Me.EditAttributeRulesToolStripMenuItem.Enabled = False
        Me.EditAttributeRulesToolStripMenuItem.Name = "EditAttributeRulesToolStripMenuItem"
        Me.EditAttributeRulesToolStripMenuItem.Text = "Edit attribute rules..."
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.AddCustomAttributeToolStripMenuItem.Name = "AddCustomAttributeToolStripMenuItem"
        Me.AddCustomAttributeToolStripMenuItem.Text = "Add custom attribute..."
        Me.AddCustomAttributeToolStripMenuItem.Visible = False
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MigrationWizardToolStripMenuItem, Me.IntegrationServiceToolStripMenuItem, Me.ToolStripSeparator3, Me.RegisterToolStripMenuItem, Me.RegisterMVS610MIToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        Me.MigrationWizardToolStripMenuItem.Enabled = False
        Me.MigrationWizardToolStripMenuItem.Name = "MigrationWizardToolStripMenuItem"
        Me.MigrationWizardToolStripMenuItem.Text = "&Bulk load wizard..."
        Me.IntegrationServiceToolStripMenuItem.Enabled = False
        Me.IntegrationServiceToolStripMenuItem.Name = "IntegrationServiceToolStripMenuItem"
        Me.IntegrationServiceToolStripMenuItem.Text = "&Integration service deployment..."
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Text = "&Register..."
        Me.RegisterMVS610MIToolStripMenuItem.Name = "RegisterMVS610MIToolStripMenuItem"
        Me.RegisterMVS610MIToolStripMenuItem.Text = "Register Movex adaptor"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Quickstart, Me.ZalnozaOnlineToolStripMenuItem, Me.ToolStripSeparator7, Me.MSDNOnlineToolStripMenuItem, Me.ToolStripSeparator13, Me.AbouteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        Me.Quickstart.Name = "Quickstart"
        Me.Quickstart.Text = "&Quick start"
        Me.ZalnozaOnlineToolStripMenuItem.Name = "ZalnozaOnlineToolStripMenuItem"
        Me.ZalnozaOnlineToolStripMenuItem.Text = "Getting started"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.MSDNOnlineToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MicrosoftCRM40StartToolStripMenuItem, Me.MicrosoftCRM40WebserviceClassesToolStripMenuItem, Me.CRM30ToolStripMenuItem, Me.CRM30WebservceClassesToolStripMenuItem})
        Me.MSDNOnlineToolStripMenuItem.Name = "MSDNOnlineToolStripMenuItem"
        Me.MSDNOnlineToolStripMenuItem.Text = "MSDN online"
        Me.MicrosoftCRM40StartToolStripMenuItem.Name = "MicrosoftCRM40StartToolStripMenuItem"
        Me.MicrosoftCRM40StartToolStripMenuItem.Text = "Microsoft CRM 4.0 SDK"
        Me.MicrosoftCRM40WebserviceClassesToolStripMenuItem.Name = "MicrosoftCRM40WebserviceClassesToolStripMenuItem"
        Me.MicrosoftCRM40WebserviceClassesToolStripMenuItem.Text = "Microsoft CRM 4.0 webservice classes"
        Me.CRM30ToolStripMenuItem.Name = "CRM30ToolStripMenuItem"
        Me.CRM30ToolStripMenuItem.Text = "Microsoft CRM 3.0 SDK"
        Me.CRM30WebservceClassesToolStripMenuItem.Name = "CRM30WebservceClassesToolStripMenuItem"
        Me.CRM30WebservceClassesToolStripMenuItem.Text = "Microsoft CRM 3.0 webservice classes"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.AbouteToolStripMenuItem.Name = "AbouteToolStripMenuItem"
        Me.AbouteToolStripMenuItem.Text = "&About"
        '
        'ToolStripMain
        '
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNewProj, Me.ToolStripButtonOpenProj, Me.ToolStripButtonSaveProj, Me.ToolStripSeparator1, Me.ToolStripButtonNewImpMan, Me.ToolStripButtonNewExpMain, Me.ToolStripSeparator19, Me.ToolStripButton1BulkWiz, Me.ToolStripButtonDepWiz})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 24)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.TabIndex = 1
        Me.ToolStripButtonNewProj.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonNewProj.Name = "ToolStripButtonNewProj"
        Me.ToolStripButtonNewProj.Text = "New project"
        Me.ToolStripButtonOpenProj.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonOpenProj.Name = "ToolStripButtonOpenProj"
        Me.ToolStripButtonOpenProj.Text = "Open project"
        Me.ToolStripButtonSaveProj.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSaveProj.Name = "ToolStripButtonSaveProj"
        Me.ToolStripButtonSaveProj.Text = "Save project"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripButtonNewImpMan.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonNewImpMan.Name = "ToolStripButtonNewImpMan"
        Me.ToolStripButtonNewImpMan.Text = "New import mapping"
        Me.ToolStripButtonNewExpMain.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonNewExpMain.Name = "ToolStripButtonNewExpMain"
        Me.ToolStripButtonNewExpMain.Text = "New export mapping"
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripButton1BulkWiz.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1BulkWiz.Name = "ToolStripButton1BulkWiz"
        Me.ToolStripButton1BulkWiz.Text = "Bulk load wizard"
        Me.ToolStripButtonDepWiz.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonDepWiz.Enabled = False
        Me.ToolStripButtonDepWiz.Name = "ToolStripButtonDepWiz"
        Me.ToolStripButtonDepWiz.Text = "Service deployment"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(840, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 25)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'StartGroupBox
        '
        Me.StartGroupBox.Controls.Add(Me.NewProjectStartPic)
        Me.StartGroupBox.Controls.Add(Me.NewProjectStartHeader)
        Me.StartGroupBox.Controls.Add(Me.NewProjectStartText)
        Me.StartGroupBox.Controls.Add(Me.OpenProjectStartPic)
        Me.StartGroupBox.Controls.Add(Me.OpenProjectStartHeader)
        Me.StartGroupBox.Controls.Add(Me.OpenProjectStartText)
        Me.StartGroupBox.Controls.Add(Me.VisitIxbevanStartPic)
        Me.StartGroupBox.Controls.Add(Me.VisitIxbevanStartHeader)
        Me.StartGroupBox.Controls.Add(Me.VisitIxbevanStartText)
        Me.StartGroupBox.Location = New System.Drawing.Point(290, 200)
        Me.StartGroupBox.Name = "StartGroupBox"
        Me.StartGroupBox.Size = New System.Drawing.Size(420, 240)
        Me.StartGroupBox.TabIndex = 3
        Me.StartGroupBox.TabStop = False
        Me.StartGroupBox.Text = "Start"
        Me.NewProjectStartPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewProjectStartPic.Image = My.Resources.Resources.file_16x16
        Me.NewProjectStartPic.Location = New System.Drawing.Point(20, 30)
        Me.NewProjectStartPic.Name = "NewProjectStartPic"
        Me.NewProjectStartPic.Size = New System.Drawing.Size(32, 32)
        Me.NewProjectStartPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.NewProjectStartPic.TabStop = False
        Me.NewProjectStartHeader.AutoSize = True
        Me.NewProjectStartHeader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewProjectStartHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NewProjectStartHeader.Location = New System.Drawing.Point(64, 30)
        Me.NewProjectStartHeader.Name = "NewProjectStartHeader"
        Me.NewProjectStartHeader.Text = "New project"
        Me.NewProjectStartText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewProjectStartText.Location = New System.Drawing.Point(64, 50)
        Me.NewProjectStartText.Name = "NewProjectStartText"
        Me.NewProjectStartText.Size = New System.Drawing.Size(340, 30)
        Me.NewProjectStartText.Text = "Create a new mapping project between the main system and an external system."
        Me.OpenProjectStartPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenProjectStartPic.Image = My.Resources.Resources.folder_open_16x16
        Me.OpenProjectStartPic.Location = New System.Drawing.Point(20, 100)
        Me.OpenProjectStartPic.Name = "OpenProjectStartPic"
        Me.OpenProjectStartPic.Size = New System.Drawing.Size(32, 32)
        Me.OpenProjectStartPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.OpenProjectStartPic.TabStop = False
        Me.OpenProjectStartHeader.AutoSize = True
        Me.OpenProjectStartHeader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenProjectStartHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.OpenProjectStartHeader.Location = New System.Drawing.Point(64, 100)
        Me.OpenProjectStartHeader.Name = "OpenProjectStartHeader"
        Me.OpenProjectStartHeader.Text = "Open project"
        Me.OpenProjectStartText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenProjectStartText.Location = New System.Drawing.Point(64, 120)
        Me.OpenProjectStartText.Name = "OpenProjectStartText"
        Me.OpenProjectStartText.Size = New System.Drawing.Size(340, 30)
        Me.OpenProjectStartText.Text = "Open an existing mapping project file."
        Me.VisitIxbevanStartPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VisitIxbevanStartPic.Image = My.Resources.Resources.help_16x16
        Me.VisitIxbevanStartPic.Location = New System.Drawing.Point(20, 170)
        Me.VisitIxbevanStartPic.Name = "VisitIxbevanStartPic"
        Me.VisitIxbevanStartPic.Size = New System.Drawing.Size(32, 32)
        Me.VisitIxbevanStartPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.VisitIxbevanStartPic.TabStop = False
        Me.VisitIxbevanStartHeader.AutoSize = True
        Me.VisitIxbevanStartHeader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VisitIxbevanStartHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.VisitIxbevanStartHeader.Location = New System.Drawing.Point(64, 170)
        Me.VisitIxbevanStartHeader.Name = "VisitIxbevanStartHeader"
        Me.VisitIxbevanStartHeader.Text = "Quick start"
        Me.VisitIxbevanStartText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VisitIxbevanStartText.Location = New System.Drawing.Point(64, 190)
        Me.VisitIxbevanStartText.Name = "VisitIxbevanStartText"
        Me.VisitIxbevanStartText.Size = New System.Drawing.Size(340, 30)
        Me.VisitIxbevanStartText.Text = "Read the quick start guide."
        '
        'RightClickMenuOverview
        '
        Me.RightClickMenuOverview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightClickMenuOverview_Settings, Me.ToolStripSeparator11, Me.RightClickMenuOverview_NewImport, Me.RightClickMenuOverview_NewExport, Me.ToolStripSeparator12, Me.RightClickMenuOverview_Edit, Me.RightClickMenuOverview_Delete})
        Me.RightClickMenuOverview.Name = "RightClickMenuOverview"
        Me.RightClickMenuOverview_Settings.Name = "RightClickMenuOverview_Settings"
        Me.RightClickMenuOverview_Settings.Text = "Project settings"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.RightClickMenuOverview_NewImport.Name = "RightClickMenuOverview_NewImport"
        Me.RightClickMenuOverview_NewImport.Text = "New import mapping..."
        Me.RightClickMenuOverview_NewExport.Name = "RightClickMenuOverview_NewExport"
        Me.RightClickMenuOverview_NewExport.Text = "New export mapping..."
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.RightClickMenuOverview_Edit.Name = "RightClickMenuOverview_Edit"
        Me.RightClickMenuOverview_Edit.Text = "Edit mapping"
        Me.RightClickMenuOverview_Delete.Name = "RightClickMenuOverview_Delete"
        Me.RightClickMenuOverview_Delete.Text = "Delete mapping"
        '
        'RightClickMenuAttrExp
        '
        Me.RightClickMenuAttrExp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightClickMenuAttrExp_Add, Me.ToolStripSeparator14, Me.ToolStripMenuItem8})
        Me.RightClickMenuAttrExp.Name = "RightClickMenuAttrExp"
        Me.RightClickMenuAttrExp_Add.Name = "RightClickMenuAttrExp_Add"
        Me.RightClickMenuAttrExp_Add.Text = "Add"
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "Project settings"
        '
        'RightClickMenuMappedAttr
        '
        Me.RightClickMenuMappedAttr.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightClickMenuMappedAttr_Remove, Me.ToolStripSeparator15, Me.RightClickMenuMappedAttr_EditRelation, Me.RightClickMenuMappedAttr_EditRules, Me.ToolStripSeparator17, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.RightClickMenuMappedAttr.Name = "RightClickMenuMappedAttr"
        Me.RightClickMenuMappedAttr_Remove.Name = "RightClickMenuMappedAttr_Remove"
        Me.RightClickMenuMappedAttr_Remove.Text = "Remove"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.RightClickMenuMappedAttr_EditRelation.Name = "RightClickMenuMappedAttr_EditRelation"
        Me.RightClickMenuMappedAttr_EditRelation.Text = "Edit relationship..."
        Me.RightClickMenuMappedAttr_EditRules.Name = "RightClickMenuMappedAttr_EditRules"
        Me.RightClickMenuMappedAttr_EditRules.Text = "Edit attribute rules..."
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "New import mapping..."
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "New export mapping..."
        '
        'TabControlBrowser
        '
        Me.TabControlBrowser.Controls.Add(Me.TabPageMapTree)
        Me.TabControlBrowser.Controls.Add(Me.TabPageAttExp)
        Me.TabControlBrowser.Location = New System.Drawing.Point(0, 52)
        Me.TabControlBrowser.Name = "TabControlBrowser"
        Me.TabControlBrowser.SelectedIndex = 0
        Me.TabControlBrowser.Size = New System.Drawing.Size(300, 648)
        Me.TabControlBrowser.TabIndex = 4
        Me.TabControlBrowser.Visible = False
        '
        'TabPageMapTree
        '
        Me.TabPageMapTree.Controls.Add(Me.TreeViewMappings)
        Me.TabPageMapTree.Controls.Add(Me.ToolStripOverview)
        Me.TabPageMapTree.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMapTree.Name = "TabPageMapTree"
        Me.TabPageMapTree.Size = New System.Drawing.Size(292, 622)
        Me.TabPageMapTree.Text = "Mappings"
        Me.TabPageMapTree.UseVisualStyleBackColor = True
        Me.ToolStripOverview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNewImp, Me.ToolStripButtonNewExp, Me.ToolStripSeparator6, Me.ToolStripButtonReload})
        Me.ToolStripOverview.Name = "ToolStripOverview"
        Me.ToolStripButtonNewImp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonNewImp.Name = "ToolStripButtonNewImp"
        Me.ToolStripButtonNewImp.Text = "New import"
        Me.ToolStripButtonNewExp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonNewExp.Name = "ToolStripButtonNewExp"
        Me.ToolStripButtonNewExp.Text = "New export"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripButtonReload.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonReload.Enabled = False
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Text = "Reload"
        Me.TreeViewMappings.ContextMenuStrip = Me.RightClickMenuOverview
        Me.TreeViewMappings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewMappings.HideSelection = False
        Me.TreeViewMappings.Name = "TreeViewMappings"
        Me.TreeViewMappings.TabIndex = 1
        '
        'TabPageAttExp
        '
        Me.TabPageAttExp.Controls.Add(Me.Label11)
        Me.TabPageAttExp.Controls.Add(Me.ComboBoxEntities)
        Me.TabPageAttExp.Controls.Add(Me.TextBoxAttrSearch)
        Me.TabPageAttExp.Controls.Add(Me.BtnAttrSearch)
        Me.TabPageAttExp.Controls.Add(Me.LblSearchResult)
        Me.TabPageAttExp.Controls.Add(Me.DataGridAttrSearch)
        Me.TabPageAttExp.Controls.Add(Me.PicKey)
        Me.TabPageAttExp.Controls.Add(Me.PicAccount)
        Me.TabPageAttExp.Controls.Add(Me.PicOwner)
        Me.TabPageAttExp.Controls.Add(Me.PicLink)
        Me.TabPageAttExp.Controls.Add(Me.PicList)
        Me.TabPageAttExp.Controls.Add(Me.PicParty)
        Me.TabPageAttExp.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAttExp.Name = "TabPageAttExp"
        Me.TabPageAttExp.Size = New System.Drawing.Size(292, 622)
        Me.TabPageAttExp.Text = "Attributes"
        Me.TabPageAttExp.UseVisualStyleBackColor = True
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(4, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Object"
        Me.ComboBoxEntities.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEntities.Location = New System.Drawing.Point(60, 6)
        Me.ComboBoxEntities.Name = "ComboBoxEntities"
        Me.ComboBoxEntities.Size = New System.Drawing.Size(224, 21)
        Me.ComboBoxEntities.TabIndex = 0
        Me.TextBoxAttrSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxAttrSearch.Location = New System.Drawing.Point(4, 33)
        Me.TextBoxAttrSearch.Name = "TextBoxAttrSearch"
        Me.TextBoxAttrSearch.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxAttrSearch.TabIndex = 1
        Me.BtnAttrSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAttrSearch.Enabled = False
        Me.BtnAttrSearch.Location = New System.Drawing.Point(209, 31)
        Me.BtnAttrSearch.Name = "BtnAttrSearch"
        Me.BtnAttrSearch.Size = New System.Drawing.Size(75, 23)
        Me.BtnAttrSearch.TabIndex = 2
        Me.BtnAttrSearch.Text = "Search"
        Me.BtnAttrSearch.UseVisualStyleBackColor = True
        Me.LblSearchResult.AutoSize = True
        Me.LblSearchResult.Location = New System.Drawing.Point(4, 64)
        Me.LblSearchResult.Name = "LblSearchResult"
        Me.LblSearchResult.Text = "No attributes found."
        Me.LblSearchResult.Visible = False
        Me.PicKey.Image = My.Resources.Resources.lock_16x16
        Me.PicKey.Name = "PicKey"
        Me.PicKey.Visible = False
        Me.PicAccount.Image = My.Resources.Resources.business_16x16
        Me.PicAccount.Name = "PicAccount"
        Me.PicAccount.Visible = False
        Me.PicOwner.Image = My.Resources.Resources.user1_16x16
        Me.PicOwner.Name = "PicOwner"
        Me.PicOwner.Visible = False
        Me.PicLink.Image = My.Resources.Resources.link_16x16
        Me.PicLink.Name = "PicLink"
        Me.PicLink.Visible = False
        Me.PicList.Image = My.Resources.Resources.ordered_list_16x16
        Me.PicList.Name = "PicList"
        Me.PicList.Visible = False
        Me.PicParty.Image = My.Resources.Resources.contact_16x16
        Me.PicParty.Name = "PicParty"
        Me.PicParty.Visible = False
        '
        'DataGridAttrSearch
        '
        Me.DataGridAttrSearch.AllowUserToAddRows = False
        Me.DataGridAttrSearch.AllowUserToDeleteRows = False
        Me.DataGridAttrSearch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridAttrSearch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Pic, Me.attrName, Me.attrAlias, Me.DataType, Me.DataSize, Me.isNullable, Me.IsLookup, Me.lookupObjType, Me.IsUnique, Me.EntityId, Me.EntityName, Me.LookupEntityName, Me.PicklistItem, Me.attrDescr})
        Me.DataGridAttrSearch.ContextMenuStrip = Me.RightClickMenuAttrExp
        Me.DataGridAttrSearch.Location = New System.Drawing.Point(0, 60)
        Me.DataGridAttrSearch.Name = "DataGridAttrSearch"
        Me.DataGridAttrSearch.ReadOnly = True
        Me.DataGridAttrSearch.RowHeadersVisible = False
        Me.DataGridAttrSearch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridAttrSearch.Size = New System.Drawing.Size(292, 560)
        Me.DataGridAttrSearch.TabIndex = 3
        Me.Pic.HeaderText = ""
        Me.Pic.Name = "Pic"
        Me.Pic.Width = 20
        Me.attrName.HeaderText = "Name"
        Me.attrName.Name = "attrName"
        Me.attrAlias.HeaderText = "Display name"
        Me.attrAlias.Name = "attrAlias"
        Me.DataType.HeaderText = "Type"
        Me.DataType.Name = "DataType"
        Me.DataSize.HeaderText = "Size"
        Me.DataSize.Name = "DataSize"
        Me.isNullable.HeaderText = "Required"
        Me.isNullable.Name = "isNullable"
        Me.IsLookup.HeaderText = "Lookup"
        Me.IsLookup.Name = "IsLookup"
        Me.lookupObjType.HeaderText = "Lookup object"
        Me.lookupObjType.Name = "lookupObjType"
        Me.IsUnique.Name = "IsUnique"
        Me.IsUnique.Visible = False
        Me.EntityId.Name = "EntityId"
        Me.EntityId.Visible = False
        Me.EntityName.Name = "EntityName"
        Me.EntityName.Visible = False
        Me.LookupEntityName.Name = "LookupEntityName"
        Me.LookupEntityName.Visible = False
        Me.PicklistItem.Name = "PicklistItem"
        Me.PicklistItem.Visible = False
        Me.attrDescr.Name = "attrDescr"
        Me.attrDescr.Visible = False
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.TabPageSettings)
        Me.TabControlMain.Controls.Add(Me.TabPageImport)
        Me.TabControlMain.Location = New System.Drawing.Point(303, 52)
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.Size = New System.Drawing.Size(697, 648)
        Me.TabControlMain.TabIndex = 5
        Me.TabControlMain.Visible = False
        '
        'TabPageSettings
        '
        Me.TabPageSettings.AutoScroll = True
        Me.TabPageSettings.Controls.Add(Me.ProjectSettings)
        Me.TabPageSettings.Controls.Add(Me.PanelOverview)
        Me.TabPageSettings.Controls.Add(Me.ToolStripSettings)
        Me.TabPageSettings.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSettings.Name = "TabPageSettings"
        Me.TabPageSettings.Size = New System.Drawing.Size(689, 622)
        Me.TabPageSettings.Text = "Project settings"
        Me.TabPageSettings.UseVisualStyleBackColor = True
        Me.ToolStripSettings.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNewProject, Me.BtnOpeProject, Me.ToolStripSeparator16, Me.BtnSaveProject})
        Me.ToolStripSettings.Name = "ToolStripSettings"
        Me.BtnNewProject.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnNewProject.Name = "BtnNewProject"
        Me.BtnNewProject.Text = "New"
        Me.BtnOpeProject.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnOpeProject.Name = "BtnOpeProject"
        Me.BtnOpeProject.Text = "Open"
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.BtnSaveProject.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnSaveProject.Enabled = False
        Me.BtnSaveProject.Name = "BtnSaveProject"
        Me.BtnSaveProject.Text = "Save"
        Me.PanelOverview.Controls.Add(Me.Label23)
        Me.PanelOverview.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelOverview.Name = "PanelOverview"
        Me.PanelOverview.Size = New System.Drawing.Size(689, 28)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(6, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Project settings"
        '
        'ProjectSettings
        '
        Me.ProjectSettings.Controls.Add(Me.GroupBox1)
        Me.ProjectSettings.Controls.Add(Me.PanelSettings)
        Me.ProjectSettings.Controls.Add(Me.GroupBox4)
        Me.ProjectSettings.Controls.Add(Me.BtnTestConnections)
        Me.ProjectSettings.Controls.Add(Me.BtnSaveSettings)
        Me.ProjectSettings.Location = New System.Drawing.Point(0, 56)
        Me.ProjectSettings.Name = "ProjectSettings"
        Me.ProjectSettings.Size = New System.Drawing.Size(680, 500)
        Me.ProjectSettings.TabIndex = 1
        Me.ProjectSettings.Visible = False
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.TextBoxProjectName)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.TextBoxProjectFile)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.ComboBoxProjectType)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(668, 102)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Project"
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(10, 22)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "Name"
        Me.TextBoxProjectName.Location = New System.Drawing.Point(100, 19)
        Me.TextBoxProjectName.Name = "TextBoxProjectName"
        Me.TextBoxProjectName.Size = New System.Drawing.Size(300, 20)
        Me.TextBoxProjectName.TabIndex = 0
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(10, 48)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "File"
        Me.TextBoxProjectFile.Location = New System.Drawing.Point(100, 45)
        Me.TextBoxProjectFile.Name = "TextBoxProjectFile"
        Me.TextBoxProjectFile.ReadOnly = True
        Me.TextBoxProjectFile.Size = New System.Drawing.Size(550, 20)
        Me.TextBoxProjectFile.TabIndex = 1
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(10, 74)
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "Type"
        Me.ComboBoxProjectType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxProjectType.Items.AddRange(New Object() {"Standard", "Synchronised"})
        Me.ComboBoxProjectType.Location = New System.Drawing.Point(100, 71)
        Me.ComboBoxProjectType.Name = "ComboBoxProjectType"
        Me.ComboBoxProjectType.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxProjectType.TabIndex = 2
        Me.PanelSettings.Controls.Add(Me.Label84)
        Me.PanelSettings.Location = New System.Drawing.Point(0, 110)
        Me.PanelSettings.Name = "PanelSettings"
        Me.PanelSettings.Size = New System.Drawing.Size(680, 24)
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label84.Location = New System.Drawing.Point(6, 4)
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "Connections"
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.ComboBoxMainSystems)
        Me.GroupBox4.Controls.Add(Me.PropGridMain)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.ComboBoxExtSystems)
        Me.GroupBox4.Controls.Add(Me.PropGridExt)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 136)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(668, 320)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Systems"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Main system"
        Me.ComboBoxMainSystems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMainSystems.Location = New System.Drawing.Point(10, 40)
        Me.ComboBoxMainSystems.Name = "ComboBoxMainSystems"
        Me.ComboBoxMainSystems.Size = New System.Drawing.Size(315, 21)
        Me.ComboBoxMainSystems.TabIndex = 0
        Me.PropGridMain.HelpVisible = False
        Me.PropGridMain.Location = New System.Drawing.Point(10, 67)
        Me.PropGridMain.Name = "PropGridMain"
        Me.PropGridMain.Size = New System.Drawing.Size(315, 240)
        Me.PropGridMain.TabIndex = 1
        Me.PropGridMain.ToolbarVisible = False
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(340, 22)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "External system"
        Me.ComboBoxExtSystems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExtSystems.Location = New System.Drawing.Point(340, 40)
        Me.ComboBoxExtSystems.Name = "ComboBoxExtSystems"
        Me.ComboBoxExtSystems.Size = New System.Drawing.Size(315, 21)
        Me.ComboBoxExtSystems.TabIndex = 2
        Me.PropGridExt.HelpVisible = False
        Me.PropGridExt.Location = New System.Drawing.Point(340, 67)
        Me.PropGridExt.Name = "PropGridExt"
        Me.PropGridExt.Size = New System.Drawing.Size(315, 240)
        Me.PropGridExt.TabIndex = 3
        Me.PropGridExt.ToolbarVisible = False
        Me.BtnTestConnections.Enabled = False
        Me.BtnTestConnections.Location = New System.Drawing.Point(6, 464)
        Me.BtnTestConnections.Name = "BtnTestConnections"
        Me.BtnTestConnections.Size = New System.Drawing.Size(130, 25)
        Me.BtnTestConnections.TabIndex = 2
        Me.BtnTestConnections.Text = "Test connections"
        Me.BtnTestConnections.UseVisualStyleBackColor = True
        Me.BtnSaveSettings.Location = New System.Drawing.Point(142, 464)
        Me.BtnSaveSettings.Name = "BtnSaveSettings"
        Me.BtnSaveSettings.Size = New System.Drawing.Size(130, 25)
        Me.BtnSaveSettings.TabIndex = 3
        Me.BtnSaveSettings.Text = "Save settings"
        Me.BtnSaveSettings.UseVisualStyleBackColor = True
        '
        'TabPageImport
        '
        Me.TabPageImport.Controls.Add(Me.SplitImport)
        Me.TabPageImport.Location = New System.Drawing.Point(4, 22)
        Me.TabPageImport.Name = "TabPageImport"
        Me.TabPageImport.Size = New System.Drawing.Size(689, 622)
        Me.TabPageImport.Text = "Mapping"
        Me.TabPageImport.UseVisualStyleBackColor = True
        '
        'SplitImport
        '
        Me.SplitImport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitImport.Name = "SplitImport"
        Me.SplitImport.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitImport.Panel1.Controls.Add(Me.TabControlImport)
        Me.SplitImport.Panel1.Controls.Add(Me.ToolStripImpEntity)
        Me.SplitImport.Panel1.Controls.Add(Me.PanelEntityLbl)
        Me.SplitImport.Panel1MinSize = 100
        Me.SplitImport.Panel2.Controls.Add(Me.DataGridEntityAttr)
        Me.SplitImport.Panel2.Controls.Add(Me.ToolStripImpAttr)
        Me.SplitImport.Panel2.Controls.Add(Me.PanelAttrLbl)
        Me.SplitImport.Panel2MinSize = 100
        Me.SplitImport.Size = New System.Drawing.Size(689, 622)
        Me.SplitImport.SplitterDistance = 330
        Me.SplitImport.TabIndex = 0
        '
        'PanelEntityLbl
        '
        Me.PanelEntityLbl.Controls.Add(Me.LblMainObjectName)
        Me.PanelEntityLbl.Controls.Add(Me.LblMainObjectDesc)
        Me.PanelEntityLbl.Controls.Add(Me.LblTargetSystemAlias)
        Me.PanelEntityLbl.Controls.Add(Me.LblImpTargetHeader)
        Me.PanelEntityLbl.Controls.Add(Me.HiddenMainObjectName)
        Me.PanelEntityLbl.Controls.Add(Me.HiddenMainObjectAlias)
        Me.PanelEntityLbl.Controls.Add(Me.HiddenMainObjectDirection)
        Me.PanelEntityLbl.Controls.Add(Me.HiddenMainObjectPK)
        Me.PanelEntityLbl.Controls.Add(Me.HiddenOppSyncObj)
        Me.PanelEntityLbl.Controls.Add(Me.HiddenSourceModDate)
        Me.PanelEntityLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEntityLbl.Name = "PanelEntityLbl"
        Me.PanelEntityLbl.Size = New System.Drawing.Size(689, 44)
        Me.LblMainObjectName.AutoSize = True
        Me.LblMainObjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblMainObjectName.Location = New System.Drawing.Point(6, 4)
        Me.LblMainObjectName.Name = "LblMainObjectName"
        Me.LblMainObjectDesc.AutoSize = True
        Me.LblMainObjectDesc.Location = New System.Drawing.Point(6, 24)
        Me.LblMainObjectDesc.Name = "LblMainObjectDesc"
        Me.LblTargetSystemAlias.AutoSize = True
        Me.LblTargetSystemAlias.Location = New System.Drawing.Point(400, 4)
        Me.LblTargetSystemAlias.Name = "LblTargetSystemAlias"
        Me.LblImpTargetHeader.AutoSize = True
        Me.LblImpTargetHeader.Location = New System.Drawing.Point(400, 24)
        Me.LblImpTargetHeader.Name = "LblImpTargetHeader"
        Me.HiddenMainObjectName.Name = "HiddenMainObjectName"
        Me.HiddenMainObjectName.Visible = False
        Me.HiddenMainObjectAlias.Name = "HiddenMainObjectAlias"
        Me.HiddenMainObjectAlias.Visible = False
        Me.HiddenMainObjectDirection.Name = "HiddenMainObjectDirection"
        Me.HiddenMainObjectDirection.Visible = False
        Me.HiddenMainObjectPK.Name = "HiddenMainObjectPK"
        Me.HiddenMainObjectPK.Visible = False
        Me.HiddenOppSyncObj.Name = "HiddenOppSyncObj"
        Me.HiddenOppSyncObj.Visible = False
        Me.HiddenSourceModDate.Name = "HiddenSourceModDate"
        Me.HiddenSourceModDate.Visible = False
        Me.ToolStripImpEntity.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonEntAdd, Me.ToolStripButtonEntDel})
        Me.ToolStripImpEntity.Name = "ToolStripImpEntity"
        Me.ToolStripButtonEntAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonEntAdd.Name = "ToolStripButtonEntAdd"
        Me.ToolStripButtonEntAdd.Text = "Add object"
        Me.ToolStripButtonEntDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonEntDel.Name = "ToolStripButtonEntDel"
        Me.ToolStripButtonEntDel.Text = "Delete object"
        '
        'TabControlImport
        '
        Me.TabControlImport.Controls.Add(Me.TabPageImpObject)
        Me.TabControlImport.Controls.Add(Me.TabPageImpRules)
        Me.TabControlImport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlImport.Name = "TabControlImport"
        Me.TabControlImport.SelectedIndex = 0
        Me.TabControlImport.TabIndex = 2
        Me.TabPageImpObject.AutoScroll = True
        Me.TabPageImpObject.Controls.Add(Me.GroupBox9)
        Me.TabPageImpObject.Controls.Add(Me.GroupBox3)
        Me.TabPageImpObject.Controls.Add(Me.MovexParams)
        Me.TabPageImpObject.Location = New System.Drawing.Point(4, 22)
        Me.TabPageImpObject.Name = "TabPageImpObject"
        Me.TabPageImpObject.Size = New System.Drawing.Size(681, 235)
        Me.TabPageImpObject.Text = "Object"
        Me.TabPageImpObject.UseVisualStyleBackColor = True
        Me.GroupBox9.Controls.Add(Me.TextBoxMainSourceSql)
        Me.GroupBox9.Controls.Add(Me.ValidateSourceSql)
        Me.GroupBox9.Controls.Add(Me.SourceSqlObjecs)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(670, 150)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Source SQL"
        Me.TextBoxMainSourceSql.Location = New System.Drawing.Point(6, 19)
        Me.TextBoxMainSourceSql.Multiline = True
        Me.TextBoxMainSourceSql.Name = "TextBoxMainSourceSql"
        Me.TextBoxMainSourceSql.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMainSourceSql.Size = New System.Drawing.Size(330, 96)
        Me.TextBoxMainSourceSql.TabIndex = 0
        Me.ValidateSourceSql.Location = New System.Drawing.Point(6, 120)
        Me.ValidateSourceSql.Name = "ValidateSourceSql"
        Me.ValidateSourceSql.Size = New System.Drawing.Size(100, 24)
        Me.ValidateSourceSql.TabIndex = 1
        Me.ValidateSourceSql.Text = "Validate SQL"
        Me.ValidateSourceSql.UseVisualStyleBackColor = True
        Me.SourceSqlObjecs.AllowUserToAddRows = False
        Me.SourceSqlObjecs.AllowUserToDeleteRows = False
        Me.SourceSqlObjecs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.objectId, Me.objectName, Me.objectType, Me.objectSize, Me.objectNull})
        Me.SourceSqlObjecs.Location = New System.Drawing.Point(342, 19)
        Me.SourceSqlObjecs.Name = "SourceSqlObjecs"
        Me.SourceSqlObjecs.ReadOnly = True
        Me.SourceSqlObjecs.RowHeadersVisible = False
        Me.SourceSqlObjecs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SourceSqlObjecs.Size = New System.Drawing.Size(322, 125)
        Me.SourceSqlObjecs.TabIndex = 2
        Me.objectId.Name = "objectId"
        Me.objectId.Visible = False
        Me.objectName.HeaderText = "Source column"
        Me.objectName.Name = "objectName"
        Me.objectType.HeaderText = "Type"
        Me.objectType.Name = "objectType"
        Me.objectSize.HeaderText = "Size"
        Me.objectSize.Name = "objectSize"
        Me.objectNull.HeaderText = "Nullable"
        Me.objectNull.Name = "objectNull"
        Me.GroupBox3.Controls.Add(Me.ExistenceSql)
        Me.GroupBox3.Controls.Add(Me.ButtonEdtExistenceSql)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 158)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(670, 90)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Check existence in target"
        Me.ExistenceSql.Location = New System.Drawing.Point(6, 19)
        Me.ExistenceSql.Multiline = True
        Me.ExistenceSql.Name = "ExistenceSql"
        Me.ExistenceSql.ReadOnly = True
        Me.ExistenceSql.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ExistenceSql.Size = New System.Drawing.Size(550, 64)
        Me.ExistenceSql.TabIndex = 0
        Me.ButtonEdtExistenceSql.Location = New System.Drawing.Point(564, 19)
        Me.ButtonEdtExistenceSql.Name = "ButtonEdtExistenceSql"
        Me.ButtonEdtExistenceSql.Size = New System.Drawing.Size(100, 24)
        Me.ButtonEdtExistenceSql.TabIndex = 1
        Me.ButtonEdtExistenceSql.Text = "Edit..."
        Me.ButtonEdtExistenceSql.UseVisualStyleBackColor = True
        '
        'MovexParams
        '
        Me.MovexParams.Controls.Add(Me.Label36)
        Me.MovexParams.Controls.Add(Me.Label30)
        Me.MovexParams.Controls.Add(Me.Mowex_InsertWsName)
        Me.MovexParams.Controls.Add(Me.Label31)
        Me.MovexParams.Controls.Add(Me.Mowex_InsertMethodName)
        Me.MovexParams.Controls.Add(Me.Label33)
        Me.MovexParams.Controls.Add(Me.Mowex_UpdateWsName)
        Me.MovexParams.Controls.Add(Me.Label32)
        Me.MovexParams.Controls.Add(Me.Mowex_UpdateMethodName)
        Me.MovexParams.Controls.Add(Me.Label35)
        Me.MovexParams.Controls.Add(Me.Movex_TableName)
        Me.MovexParams.Controls.Add(Me.Label37)
        Me.MovexParams.Controls.Add(Me.EntityTableName)
        Me.MovexParams.Controls.Add(Me.Label16)
        Me.MovexParams.Controls.Add(Me.EntityClassName)
        Me.MovexParams.Location = New System.Drawing.Point(3, 254)
        Me.MovexParams.Name = "MovexParams"
        Me.MovexParams.Size = New System.Drawing.Size(670, 110)
        Me.MovexParams.TabIndex = 2
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(3, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Movex adaptor"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(3, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Insert web service"
        Me.Mowex_InsertWsName.Location = New System.Drawing.Point(120, 23)
        Me.Mowex_InsertWsName.Name = "Mowex_InsertWsName"
        Me.Mowex_InsertWsName.Size = New System.Drawing.Size(200, 20)
        Me.Mowex_InsertWsName.TabIndex = 0
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(335, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Insert method"
        Me.Mowex_InsertMethodName.Location = New System.Drawing.Point(450, 23)
        Me.Mowex_InsertMethodName.Name = "Mowex_InsertMethodName"
        Me.Mowex_InsertMethodName.Size = New System.Drawing.Size(200, 20)
        Me.Mowex_InsertMethodName.TabIndex = 1
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(3, 52)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Update web service"
        Me.Mowex_UpdateWsName.Location = New System.Drawing.Point(120, 49)
        Me.Mowex_UpdateWsName.Name = "Mowex_UpdateWsName"
        Me.Mowex_UpdateWsName.Size = New System.Drawing.Size(200, 20)
        Me.Mowex_UpdateWsName.TabIndex = 2
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(335, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Update method"
        Me.Mowex_UpdateMethodName.Location = New System.Drawing.Point(450, 49)
        Me.Mowex_UpdateMethodName.Name = "Mowex_UpdateMethodName"
        Me.Mowex_UpdateMethodName.Size = New System.Drawing.Size(200, 20)
        Me.Mowex_UpdateMethodName.TabIndex = 3
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 78)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Movex table"
        Me.Movex_TableName.Location = New System.Drawing.Point(120, 75)
        Me.Movex_TableName.Name = "Movex_TableName"
        Me.Movex_TableName.Size = New System.Drawing.Size(100, 20)
        Me.Movex_TableName.TabIndex = 4
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(230, 78)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Table"
        Me.EntityTableName.Location = New System.Drawing.Point(270, 75)
        Me.EntityTableName.Name = "EntityTableName"
        Me.EntityTableName.Size = New System.Drawing.Size(150, 20)
        Me.EntityTableName.TabIndex = 5
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(430, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Class"
        Me.EntityClassName.Location = New System.Drawing.Point(470, 75)
        Me.EntityClassName.Name = "EntityClassName"
        Me.EntityClassName.Size = New System.Drawing.Size(180, 20)
        Me.EntityClassName.TabIndex = 6
        '
        'TabPageImpRules
        '
        Me.TabPageImpRules.AutoScroll = True
        Me.TabPageImpRules.Controls.Add(Me.GroupBox13)
        Me.TabPageImpRules.Controls.Add(Me.SyncGroupBox)
        Me.TabPageImpRules.Controls.Add(Me.GroupBox5)
        Me.TabPageImpRules.Controls.Add(Me.ddlTopic)
        Me.TabPageImpRules.Location = New System.Drawing.Point(4, 22)
        Me.TabPageImpRules.Name = "TabPageImpRules"
        Me.TabPageImpRules.Size = New System.Drawing.Size(681, 235)
        Me.TabPageImpRules.Text = "Rules"
        Me.TabPageImpRules.UseVisualStyleBackColor = True
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.ComboConflictRuleNo)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.ComboConflictRuleYes)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.ComboConflictRuleMulti)
        Me.GroupBox13.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(330, 105)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Conflict rules"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "No match in target"
        Me.ComboConflictRuleNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConflictRuleNo.Items.AddRange(New Object() {"Insert", "Skip object", "Stop execution"})
        Me.ComboConflictRuleNo.Location = New System.Drawing.Point(170, 19)
        Me.ComboConflictRuleNo.Name = "ComboConflictRuleNo"
        Me.ComboConflictRuleNo.Size = New System.Drawing.Size(150, 21)
        Me.ComboConflictRuleNo.TabIndex = 0
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 49)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "One match in target"
        Me.ComboConflictRuleYes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConflictRuleYes.Items.AddRange(New Object() {"Insert", "Update", "Skip object", "Stop execution"})
        Me.ComboConflictRuleYes.Location = New System.Drawing.Point(170, 46)
        Me.ComboConflictRuleYes.Name = "ComboConflictRuleYes"
        Me.ComboConflictRuleYes.Size = New System.Drawing.Size(150, 21)
        Me.ComboConflictRuleYes.TabIndex = 1
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 76)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Several matches in target"
        Me.ComboConflictRuleMulti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConflictRuleMulti.Items.AddRange(New Object() {"Insert", "Update", "Skip object", "Stop execution"})
        Me.ComboConflictRuleMulti.Location = New System.Drawing.Point(170, 73)
        Me.ComboConflictRuleMulti.Name = "ComboConflictRuleMulti"
        Me.ComboConflictRuleMulti.Size = New System.Drawing.Size(150, 21)
        Me.ComboConflictRuleMulti.TabIndex = 2
        '
        'SyncGroupBox
        '
        Me.SyncGroupBox.Controls.Add(Me.Label39)
        Me.SyncGroupBox.Controls.Add(Me.ComboTargetModDate)
        Me.SyncGroupBox.Controls.Add(Me.Label40)
        Me.SyncGroupBox.Controls.Add(Me.ComboSourceModDate)
        Me.SyncGroupBox.Controls.Add(Me.Label29)
        Me.SyncGroupBox.Controls.Add(Me.ComboOppSyncObj)
        Me.SyncGroupBox.Location = New System.Drawing.Point(340, 3)
        Me.SyncGroupBox.Name = "SyncGroupBox"
        Me.SyncGroupBox.Size = New System.Drawing.Size(333, 105)
        Me.SyncGroupBox.TabIndex = 1
        Me.SyncGroupBox.TabStop = False
        Me.SyncGroupBox.Text = "Synchronisation settings"
        Me.SyncGroupBox.Visible = False
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Target modified date"
        Me.ComboTargetModDate.Location = New System.Drawing.Point(150, 19)
        Me.ComboTargetModDate.Name = "ComboTargetModDate"
        Me.ComboTargetModDate.Size = New System.Drawing.Size(175, 21)
        Me.ComboTargetModDate.TabIndex = 0
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 49)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Source modified date"
        Me.ComboSourceModDate.Location = New System.Drawing.Point(150, 46)
        Me.ComboSourceModDate.Name = "ComboSourceModDate"
        Me.ComboSourceModDate.Size = New System.Drawing.Size(175, 21)
        Me.ComboSourceModDate.TabIndex = 1
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Opposite sync object"
        Me.ComboOppSyncObj.Location = New System.Drawing.Point(150, 73)
        Me.ComboOppSyncObj.Name = "ComboOppSyncObj"
        Me.ComboOppSyncObj.Size = New System.Drawing.Size(175, 21)
        Me.ComboOppSyncObj.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGridExistConditions)
        Me.GroupBox5.Controls.Add(Me.ButtonEditExistenceSQL_Misc)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 114)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(670, 150)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Check existence conditions"
        Me.DataGridExistConditions.AllowUserToAddRows = False
        Me.DataGridExistConditions.AllowUserToDeleteRows = False
        Me.DataGridExistConditions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExistMatchTargetField, Me.AttRulesOperator, Me.ExistMatchSourceField})
        Me.DataGridExistConditions.Location = New System.Drawing.Point(6, 19)
        Me.DataGridExistConditions.Name = "DataGridExistConditions"
        Me.DataGridExistConditions.ReadOnly = True
        Me.DataGridExistConditions.RowHeadersVisible = False
        Me.DataGridExistConditions.Size = New System.Drawing.Size(550, 125)
        Me.DataGridExistConditions.TabIndex = 0
        Me.ExistMatchTargetField.HeaderText = "Target attribute"
        Me.ExistMatchTargetField.Name = "ExistMatchTargetField"
        Me.ExistMatchTargetField.Width = 200
        Me.AttRulesOperator.HeaderText = "Operator"
        Me.AttRulesOperator.Name = "AttRulesOperator"
        Me.AttRulesOperator.Width = 80
        Me.ExistMatchSourceField.HeaderText = "Source attribute"
        Me.ExistMatchSourceField.Name = "ExistMatchSourceField"
        Me.ExistMatchSourceField.Width = 200
        Me.ButtonEditExistenceSQL_Misc.Location = New System.Drawing.Point(564, 19)
        Me.ButtonEditExistenceSQL_Misc.Name = "ButtonEditExistenceSQL_Misc"
        Me.ButtonEditExistenceSQL_Misc.Size = New System.Drawing.Size(100, 24)
        Me.ButtonEditExistenceSQL_Misc.TabIndex = 1
        Me.ButtonEditExistenceSQL_Misc.Text = "Edit..."
        Me.ButtonEditExistenceSQL_Misc.UseVisualStyleBackColor = True
        Me.ddlTopic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTopic.Name = "ddlTopic"
        Me.ddlTopic.Visible = False
        '
        'PanelAttrLbl
        '
        Me.PanelAttrLbl.Controls.Add(Me.Label4)
        Me.PanelAttrLbl.Controls.Add(Me.BtnSetPK)
        Me.PanelAttrLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAttrLbl.Name = "PanelAttrLbl"
        Me.PanelAttrLbl.Size = New System.Drawing.Size(689, 28)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(6, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Mapped attributes"
        Me.BtnSetPK.Location = New System.Drawing.Point(200, 2)
        Me.BtnSetPK.Name = "BtnSetPK"
        Me.BtnSetPK.Size = New System.Drawing.Size(120, 24)
        Me.BtnSetPK.TabIndex = 0
        Me.BtnSetPK.Text = "Set/unset key"
        Me.BtnSetPK.UseVisualStyleBackColor = True
        Me.ToolStripImpAttr.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAddAttr, Me.ToolStripButtonDelAttr, Me.ToolStripButtonEditRel, Me.ToolStripButtonEditRules, Me.ToolStripButtonAttrKey})
        Me.ToolStripImpAttr.Name = "ToolStripImpAttr"
        Me.ToolStripButtonAddAttr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonAddAttr.Enabled = False
        Me.ToolStripButtonAddAttr.Name = "ToolStripButtonAddAttr"
        Me.ToolStripButtonAddAttr.Text = "Add"
        Me.ToolStripButtonDelAttr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonDelAttr.Enabled = False
        Me.ToolStripButtonDelAttr.Name = "ToolStripButtonDelAttr"
        Me.ToolStripButtonDelAttr.Text = "Remove"
        Me.ToolStripButtonEditRel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonEditRel.Enabled = False
        Me.ToolStripButtonEditRel.Name = "ToolStripButtonEditRel"
        Me.ToolStripButtonEditRel.Text = "Relationship"
        Me.ToolStripButtonEditRules.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonEditRules.Enabled = False
        Me.ToolStripButtonEditRules.Name = "ToolStripButtonEditRules"
        Me.ToolStripButtonEditRules.Text = "Rules"
        Me.ToolStripButtonAttrKey.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonAttrKey.Name = "ToolStripButtonAttrKey"
        Me.ToolStripButtonAttrKey.Text = "Key"
        '
        'DataGridEntityAttr
        '
        Me.DataGridEntityAttr.AllowUserToAddRows = False
        Me.DataGridEntityAttr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EntAttrPicKey, Me.EntAttrPicMatch, Me.EntAttrName, Me.EntAttrDataType, Me.EntAttrSize, Me.EntAttrIsNullable, Me.EntAttrSourceName, Me.EntAttrDefValue, Me.EntAttrMode, Me.EntAttrRelationDesc, Me.EntAttrRules, Me.EntAttrIsMatch, Me.EntAttrEntityId, Me.EntAttrEntityName, Me.EntAttrDescr, Me.EntAttrLookupEntityId, Me.EntAttrLookupEntityName, Me.EntAttrLookupAttribute, Me.EntAttrLookupReturnAttribute, Me.EntAttrPicklistItem, Me.EntAttrSourceAlias, Me.EntAttrSourceDataType, Me.EntAttrSourceSize, Me.EntAttrSourceDescr})
        Me.DataGridEntityAttr.ContextMenuStrip = Me.RightClickMenuMappedAttr
        Me.DataGridEntityAttr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridEntityAttr.Name = "DataGridEntityAttr"
        Me.DataGridEntityAttr.RowHeadersWidth = 24
        Me.DataGridEntityAttr.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridEntityAttr.TabIndex = 2
        Me.EntAttrPicKey.HeaderText = ""
        Me.EntAttrPicKey.Name = "EntAttrPicKey"
        Me.EntAttrPicKey.ReadOnly = True
        Me.EntAttrPicKey.Width = 20
        Me.EntAttrPicMatch.HeaderText = "Key"
        Me.EntAttrPicMatch.Name = "EntAttrPicMatch"
        Me.EntAttrPicMatch.ReadOnly = True
        Me.EntAttrPicMatch.Width = 30
        Me.EntAttrName.HeaderText = "Target attribute"
        Me.EntAttrName.Name = "EntAttrName"
        Me.EntAttrName.ReadOnly = True
        Me.EntAttrName.Width = 130
        Me.EntAttrDataType.HeaderText = "Type"
        Me.EntAttrDataType.Name = "EntAttrDataType"
        Me.EntAttrDataType.ReadOnly = True
        Me.EntAttrDataType.Width = 70
        Me.EntAttrSize.HeaderText = "Size"
        Me.EntAttrSize.Name = "EntAttrSize"
        Me.EntAttrSize.ReadOnly = True
        Me.EntAttrSize.Width = 40
        Me.EntAttrIsNullable.HeaderText = "Required"
        Me.EntAttrIsNullable.Name = "EntAttrIsNullable"
        Me.EntAttrIsNullable.ReadOnly = True
        Me.EntAttrIsNullable.Width = 55
        Me.EntAttrSourceName.HeaderText = "Source attribute"
        Me.EntAttrSourceName.Name = "EntAttrSourceName"
        Me.EntAttrSourceName.Width = 130
        Me.EntAttrDefValue.HeaderText = "Default value"
        Me.EntAttrDefValue.Name = "EntAttrDefValue"
        Me.EntAttrMode.HeaderText = "Mode"
        Me.EntAttrMode.Items.AddRange(New Object() {"Insert and update", "Only insert", "Only update"})
        Me.EntAttrMode.Name = "EntAttrMode"
        Me.EntAttrMode.Width = 110
        Me.EntAttrRelationDesc.HeaderText = "Relationship"
        Me.EntAttrRelationDesc.Name = "EntAttrRelationDesc"
        Me.EntAttrRelationDesc.ReadOnly = True
        Me.EntAttrRelationDesc.Width = 200
        Me.EntAttrRules.HeaderText = "Rules"
        Me.EntAttrRules.Name = "EntAttrRules"
        Me.EntAttrRules.ReadOnly = True
        Me.EntAttrRules.Width = 40
        Me.EntAttrIsMatch.Name = "EntAttrIsMatch"
        Me.EntAttrIsMatch.Visible = False
        Me.EntAttrEntityId.Name = "EntAttrEntityId"
        Me.EntAttrEntityId.Visible = False
        Me.EntAttrEntityName.Name = "EntAttrEntityName"
        Me.EntAttrEntityName.Visible = False
        Me.EntAttrDescr.Name = "EntAttrDescr"
        Me.EntAttrDescr.Visible = False
        Me.EntAttrLookupEntityId.Name = "EntAttrLookupEntityId"
        Me.EntAttrLookupEntityId.Visible = False
        Me.EntAttrLookupEntityName.Name = "EntAttrLookupEntityName"
        Me.EntAttrLookupEntityName.Visible = False
        Me.EntAttrLookupAttribute.Name = "EntAttrLookupAttribute"
        Me.EntAttrLookupAttribute.Visible = False
        Me.EntAttrLookupReturnAttribute.Name = "EntAttrLookupReturnAttribute"
        Me.EntAttrLookupReturnAttribute.Visible = False
        Me.EntAttrPicklistItem.Name = "EntAttrPicklistItem"
        Me.EntAttrPicklistItem.Visible = False
        Me.EntAttrSourceAlias.Name = "EntAttrSourceAlias"
        Me.EntAttrSourceAlias.Visible = False
        Me.EntAttrSourceDataType.Name = "EntAttrSourceDataType"
        Me.EntAttrSourceDataType.Visible = False
        Me.EntAttrSourceSize.Name = "EntAttrSourceSize"
        Me.EntAttrSourceSize.Visible = False
        Me.EntAttrSourceDescr.Name = "EntAttrSourceDescr"
        Me.EntAttrSourceDescr.Visible = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.StartGroupBox)
        Me.Controls.Add(Me.TabControlMain)
        Me.Controls.Add(Me.TabControlBrowser)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Controls.Add(Me.MenuStripMain)
        Me.MainMenuStrip = Me.MenuStripMain
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zalnoza Integration Suite 2008"
        CType(Me.EntityMetadataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridAttrSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceSqlObjecs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridExistConditions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridEntityAttr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStripMain.ResumeLayout(False)
        Me.MenuStripMain.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.StartGroupBox.ResumeLayout(False)
        Me.StartGroupBox.PerformLayout()
        Me.TabControlBrowser.ResumeLayout(False)
        Me.TabControlMain.ResumeLayout(False)
        Me.TabPageMapTree.ResumeLayout(False)
        Me.TabPageMapTree.PerformLayout()
        Me.TabPageAttExp.ResumeLayout(False)
        Me.TabPageAttExp.PerformLayout()
        Me.TabPageSettings.ResumeLayout(False)
        Me.TabPageSettings.PerformLayout()
        Me.ProjectSettings.ResumeLayout(False)
        Me.ProjectSettings.PerformLayout()
        Me.TabPageImport.ResumeLayout(False)
        Me.TabPageImport.PerformLayout()
        Me.SplitImport.Panel1.ResumeLayout(False)
        Me.SplitImport.Panel1.PerformLayout()
        Me.SplitImport.Panel2.ResumeLayout(False)
        Me.SplitImport.Panel2.PerformLayout()
        Me.SplitImport.ResumeLayout(False)
        Me.PanelEntityLbl.ResumeLayout(False)
        Me.PanelEntityLbl.PerformLayout()
        Me.TabControlImport.ResumeLayout(False)
        Me.TabControlImport.PerformLayout()
        Me.TabPageImpObject.ResumeLayout(False)
        Me.TabPageImpObject.PerformLayout()
        Me.TabPageImpRules.ResumeLayout(False)
        Me.TabPageImpRules.PerformLayout()
        Me.PanelAttrLbl.ResumeLayout(False)
        Me.PanelAttrLbl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
