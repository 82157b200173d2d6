Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports IntegrationSuite.MsCrmService
Imports IntegrationSuite.MsCrmMetadataService
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports IntegrationSuite.XmlFileHandler
Imports IntegrationSuite.ClsIntegrationDB
Imports IntegrationSuite.ClsZalnoza
Imports IntegrationSuite.ClsMirror

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Non-visual components added to this container are disposed together with it. An object
    ''' created by hand and never added here has to be disposed separately.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each dialog is a single instance reused on every call. FileName, Filter and InitialDirectory
    ''' left from the previous use carry into the next ShowDialog. FileName is not cleared when the
    ''' user cancels, so check the DialogResult before reading it.
    ''' </summary>
    Friend WithEvents OpenFileDialogProject As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' SaveFileDialog by default asks before replacing an existing file and appends DefaultExt when
    ''' the typed name has no extension, so the path read from FileName after OK can differ from
    ''' what the user typed.
    ''' </summary>
    Friend WithEvents SaveFileDialogProject As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' This dialog is a separate instance from the project dialogs, so the folder and filter used
    ''' to pick import files do not carry into project open or save. While Multiselect is False,
    ''' FileName holds one path; if Multiselect is turned on, FileNames must be read to get every
    ''' chosen file.
    ''' </summary>
    Friend WithEvents OpenFileDialogImport As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Assigning a new object to any WithEvents field here moves every Handles clause from the old
    ''' object to the new one; handlers added with AddHandler are not moved. Being Friend, other
    ''' classes in the assembly can reach these controls. Like all Windows Forms controls, they must
    ''' be touched only on the thread that created the form, so background work has to go through
    ''' Invoke.
    ''' </summary>
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' A label treats "&amp;" as an access-key marker unless UseMnemonic is False, so a name read
    ''' from data such as "Sales &amp; Support" loses the ampersand and shows an underlined letter
    ''' instead.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no item is chosen.
    ''' SelectedIndexChanged fires when code sets the index as well as when the user picks, so its
    ''' handler also runs while lists are being filled.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Click is raised by a mouse click, by Space or Enter while the button has focus, by
    ''' PerformClick, and by Enter when the button is the form's AcceptButton, so its handler cannot
    ''' assume the mouse was used.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' While AllowUserToAddRows is True the grid keeps one blank new row at the end. With three
    ''' data rows Rows.Count is 4, the last row's IsNewRow is True and its cells hold Nothing, so
    ''' loops over Rows must skip it.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Cells(n) uses the column's Index, which follows the order in which columns were added, while
    ''' DisplayIndex changes when columns are reordered on screen. Code that reads cells by number
    ''' therefore depends on the add order staying fixed; reading by Name does not.
    ''' </summary>
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A click on a check box cell changes only the edited value. The cell's Value and
    ''' CellValueChanged follow only when the edit is committed, for example when focus leaves the
    ''' cell or when CommitEdit is called from CurrentCellDirtyStateChanged.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Setting a TabPage's Visible to False does not remove its tab header. A page is hidden only
    ''' by removing it from TabPages and shown again by inserting it, and either step shifts the
    ''' index of every page after it.
    ''' </summary>
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPageImport As System.Windows.Forms.TabPage
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControlBrowser As System.Windows.Forms.TabControl
    Friend WithEvents TabPageAttExp As System.Windows.Forms.TabPage
    Friend WithEvents PicAccount As System.Windows.Forms.PictureBox
    Friend WithEvents PicList As System.Windows.Forms.PictureBox
    Friend WithEvents PicOwner As System.Windows.Forms.PictureBox
    Friend WithEvents PicLink As System.Windows.Forms.PictureBox
    Friend WithEvents PicKey As System.Windows.Forms.PictureBox
    Friend WithEvents LblSearchResult As System.Windows.Forms.Label
    ''' <summary>
    ''' When DataSource is set and AutoGenerateColumns is True, the grid creates a column for each
    ''' field of the source, named after that field, next to any columns defined by hand.
    ''' </summary>
    Friend WithEvents DataGridAttrSearch As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Once DataSource is set, Items.Add or Items.Clear throws an ArgumentException. The list then
    ''' changes only through its source, and DataSource must be set to Nothing before Items can be
    ''' filled by hand.
    ''' </summary>
    Friend WithEvents ComboBoxEntities As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextChanged fires on every keystroke and on every assignment to Text from code, so work tied
    ''' to it runs once per character typed. Work started from a button runs only when the button is
    ''' pressed.
    ''' </summary>
    Friend WithEvents TextBoxAttrSearch As System.Windows.Forms.TextBox
    Friend WithEvents BtnAttrSearch As System.Windows.Forms.Button
    ''' <summary>
    ''' SplitterDistance must stay between Panel1MinSize and the container's size minus
    ''' SplitterWidth and Panel2MinSize. Setting it outside that range, which can happen while the
    ''' form is still small during load, raises an exception.
    ''' </summary>
    Friend WithEvents SplitImport As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' ToolStrip items take no focus when clicked, so a grid cell still in edit mode keeps its
    ''' uncommitted value and the grid raises no Leave or Validating. A toolbar handler that reads
    ''' grid values should call EndEdit first.
    ''' </summary>
    Friend WithEvents ToolStripImpEntity As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonEntAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEntDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PanelEntityLbl As System.Windows.Forms.Panel
    Friend WithEvents LblImpTargetHeader As System.Windows.Forms.Label
    Friend WithEvents ToolStripImpAttr As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelAttrLbl As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Cell Value is typed Object. A cell never set gives Nothing, a cell bound to a DataTable
    ''' gives DBNull.Value for a missing field, and text typed by the user is parsed to the column's
    ''' ValueType.
    ''' </summary>
    Friend WithEvents DataGridEntityAttr As System.Windows.Forms.DataGridView
    Friend WithEvents TabPageMapTree As System.Windows.Forms.TabPage
    Friend WithEvents NewProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MigrationWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntegrationServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbouteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' TreeNode.Index counts only within the parent's Nodes collection, so the first root node and
    ''' the first child of every node all have Index 0. Finding a node again needs its parent as
    ''' well, or FullPath, or a key used with Nodes.Find. SelectedNode is Nothing while no node is
    ''' selected.
    ''' </summary>
    Friend WithEvents TreeViewMappings As System.Windows.Forms.TreeView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn5 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn6 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewProjectStartText As System.Windows.Forms.Label
    Friend WithEvents NewProjectStartHeader As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels and picture boxes cannot receive focus, so start-page items built from them respond
    ''' only to a mouse click and cannot be reached with Tab or activated with Enter.
    ''' </summary>
    Friend WithEvents VisitIxbevanStartPic As System.Windows.Forms.PictureBox
    Friend WithEvents OpenProjectStartPic As System.Windows.Forms.PictureBox
    Friend WithEvents VisitIxbevanStartText As System.Windows.Forms.Label
    Friend WithEvents VisitIxbevanStartHeader As System.Windows.Forms.Label
    Friend WithEvents OpenProjectStartText As System.Windows.Forms.Label
    Friend WithEvents OpenProjectStartHeader As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting a GroupBox's Enabled to False disables every control placed inside it. Each child's
    ''' Enabled then also reads False even though it was never set on that child.
    ''' </summary>
    Friend WithEvents SyncGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' In the default DropDown style the user can type text that matches no item. SelectedIndex
    ''' then stays -1 while Text holds the typed value, so reading SelectedItem alone misses it.
    ''' Only the DropDownList style limits input to the list.
    ''' </summary>
    Friend WithEvents ComboTargetModDate As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboSourceModDate As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridExistConditions As System.Windows.Forms.DataGridView
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ButtonEditExistenceSQL_Misc As System.Windows.Forms.Button
    Friend WithEvents ComboOppSyncObj As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox keeps its Text and raises TextChanged whether or not it is visible. A text box
    ''' used only to hold a value still fires handlers when that value is set, and the value it
    ''' holds is always a String.
    ''' </summary>
    Friend WithEvents HiddenMainObjectPK As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A text column keeps what the user typed, including leading and trailing spaces, and a cell
    ''' never edited holds Nothing. Values taken from these cells may need trimming and a null check
    ''' before use.
    ''' </summary>
    Friend WithEvents ExistMatchTargetField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttRulesOperator As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExistMatchSourceField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenOppSyncObj As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxProjectType As System.Windows.Forms.ComboBox
    Friend WithEvents ExportMappingWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PicParty As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Setting e.Cancel in Opening stops the menu from showing, and SourceControl gives the control
    ''' the menu was opened over, which lets one menu serve several controls. On a grid or a tree, a
    ''' right click does not by itself select the row or node under the pointer.
    ''' </summary>
    Friend WithEvents RightClickMenuOverview As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RightClickMenuOverview_Settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenuOverview_NewImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenuOverview_NewExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RightClickMenuOverview_Edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenuOverview_Delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenuAttrExp As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RightClickMenuAttrExp_Add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenuAttrExp_Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenuMappedAttr As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RightClickMenuMappedAttr_Remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickMenuMappedAttr_Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RightClickMenuMappedAttr_EditRelation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PicklistItem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents attrAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents attrName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents attrDescr As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box cell's Value is Nothing until something sets it. In Visual Basic CBool(Nothing)
    ''' gives False, but a DBNull coming from a bound DataTable makes CBool throw an
    ''' InvalidCastException, so reads of these cells need a null check first.
    ''' </summary>
    Friend WithEvents IsLookup As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' A text box column keeps typed input as text. CInt throws InvalidCastException for input such
    ''' as "abc", and it rounds "2.5" to 2 because it rounds halves to the even number.
    ''' </summary>
    Friend WithEvents DataType As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Sorting by a column header compares String values as text, so sizes "100", "20" and "3" sort
    ''' in that order, with "100" first.
    ''' </summary>
    Friend WithEvents DataSize As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' While ThreeState is False a check box cell toggles only between True and False. An
    ''' indeterminate state appears only once ThreeState is set.
    ''' </summary>
    Friend WithEvents isNullable As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsUnique As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' An image cell whose value is Nothing shows the grid's default placeholder image unless the
    ''' column's DefaultCellStyle.NullValue is set. Rows that should show no icon need that value
    ''' set or an explicit blank image.
    ''' </summary>
    Friend WithEvents EntAttrPicMatch As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents EntAttrIsMatch As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EntAttrPicKey As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents EntAttrDataType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrEntityName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrEntityId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrDescr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrLookupEntityName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrLookupEntityId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrLookupAttribute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrLookupReturnAttribute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrLookupAttributeSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrLookupAttributeType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrRelationDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A combo box cell accepts only a value found in its column's Items or data source. Any other
    ''' value, for example a name read from a saved project that the current list lacks, makes the
    ''' grid raise DataError when the cell is formatted, and without a handler the grid shows its
    ''' own error dialog. The same rule applies to the other combo box columns on this form.
    ''' </summary>
    Friend WithEvents EntAttrPicklistItem As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents EntAttrSize As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' When a combo box column's items are objects and ValueMember is set, the cell's Value holds
    ''' the value member, not the DisplayMember text the user sees. Code that reads the cell gets
    ''' that value back.
    ''' </summary>
    Friend WithEvents EntAttrSourceName As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents EntAttrSourceDataType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrSourceSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrSourceAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrSourceDescr As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A combo box cell opens its list only after the cell enters edit mode, which takes more than
    ''' one click unless the grid's EditMode is EditOnEnter.
    ''' </summary>
    Friend WithEvents EntAttrMode As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents EntAttrDefValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntAttrRules As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box in a ReadOnly column, row or grid ignores clicks. Its value then changes only
    ''' when code sets it.
    ''' </summary>
    Friend WithEvents EntAttrIsNullable As System.Windows.Forms.DataGridViewCheckBoxColumn

        ''' <summary>
        ''' An Integer field starts at 0, which is also the index of the first node. The default
        ''' cannot tell "nothing chosen yet" from "first node chosen", so code that needs that
        ''' difference must store a value such as -1 itself.
        ''' </summary>
        Dim myTreeNodeIndex As Integer

        '---------------------------------------------------------------
        '-------- Declare global variables for Property Grid -----------
        '---------------------------------------------------------------

        'This is a variable to hold the old highlight color
        Dim oldColorHighlight As Drawing.Color

End Class
