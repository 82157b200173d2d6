Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The main window as My.Application creates it (My.Forms.FormMain). The program reads its
''' templates beside its executable, so the window runs in a process of its own started from this
''' test's folder, where the build copies them; a registry of its own starts a fresh trial, so the
''' program is in evaluation mode. The process (Main below) does one job, named by its first
''' argument, as a user does it with the mouse, and prints what the test reads, message boxes
''' included.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' External ODBC system; the gui_person and gui_contact tables of these tests live here.
    ''' </summary>
    Private Const cExternal As String = "DSN=IntegrationSuite;uid=integration;pwd=integration"
    Private Const cStore As String = "DSN=crm;uid=crm;pwd=crm"
    ''' <summary>
    ''' A new random folder for each test instance. It ends in a directory separator, so file names
    ''' are appended by plain concatenation (myFolder &amp; "GuiProject.xml"). The child process
    ''' saves its projects and keeps its registry here.
    ''' </summary>
    Private myFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(myFolder)
        ' Removes contacts left by earlier runs, matched by the gui- prefix on lastname.
        TransferJobTests.Execute(cStore, "DELETE FROM contact WHERE lastname LIKE 'gui-%'")
        ' Dropping and recreating empties the tables and restarts their serial ids. The bulk test
        ' expects gui_contact to hold only what its own export wrote.
        TransferJobTests.Execute(cExternal, "DROP TABLE IF EXISTS gui_person; CREATE TABLE gui_person (id serial PRIMARY KEY, firstname varchar(50), lastname varchar(50))")
        TransferJobTests.Execute(cExternal, "DROP TABLE IF EXISTS gui_contact; CREATE TABLE gui_contact (id serial PRIMARY KEY, firstname varchar(50), lastname varchar(50))")
        ' The bulk test expects Ann to arrive as Anna, both in the CRM contacts and in
        ' gui_contact.
        TransferJobTests.Execute(cExternal, "INSERT INTO gui_person (firstname, lastname) VALUES ('Ann', 'gui-Smith'), ('Bob', 'gui-Jones')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive delete also removes the saved projects, the registry folder and any logs
        ' written beside them.
        Directory.Delete(myFolder, True)
    End Sub

    <Fact>
    Public Sub MainWindowOpensAndNewProjectFillsTheSystemsFromTheTemplate()
        ' The lines come in the order the "new" case prints them: menu captions, the start-page
        ' marker, the selected tab, the two system lists, then one property from each property
        ' grid.
        Assert.Equal({"&File|&Edit|&Tools|&Help", "start page", _
                      "TabPageSettings", "Microsoft Dynamics CRM 4.0", "ODBC", "127.0.0.1,14330", "IntegrationSuite"}, Run("new"))
    End Sub

    <Fact>
    Public Sub NewProjectIsSavedItsConnectionsTestedAndItOpensAgain()
        ' Answer echoes message boxes as they open, so their texts sit between Main's own lines.
        ' First come the tab and object label, then the two connection-test boxes, then the save
        ' prompt raised by opening a project, and last the reopened project's fields.
        Assert.Equal({"TabPageSettings|None", "Connection test for ""CRM"" successful!", "Connection test for ""ODBC"" successful!", _
                      "Do you want to save your project before you close it?", _
                      myFolder & "GuiProject.xml|GuiProject|Microsoft Dynamics CRM 4.0|ODBC"}, Run("project"))
    End Sub

    ''' <summary>
    ''' What the GUI saved, read by clsXMLClassHandler as the import job reads it.
    ''' </summary>
    <Fact>
    Public Sub MappingsEditedWithTheDialogsAreSavedAsTheHandlerReadsThem()
        ' The expected lines, in order: the sorted entity list, the marker for OK with no choice,
        ' the contact attributes found, the gui_contact columns found, and finally the warning box
        ' about unset existence conditions.
        Assert.Equal({"account|businessunit|contact|systemuser", "still open", "birthdate|contactid|firstname|lastname|ownerid|parentcustomerid", "firstname|id|lastname", _
                      "The ""check existence in target"" conditions are not set for this object! This must be set before any bulk load operation are runned, or a service are deployed!"}, Run("mapping"))
        ' Reads the file the child process saved into myFolder, as a NoSync handler.
        Dim handler As New clsXMLClassHandler(clsXMLParser.ClassType.NoSync, Nothing, "GuiMapping.xml", myFolder)
        handler.SetCurrentClass(handler.GetAllClasses()(0))
        Dim map()() As String = handler.GetEntityAttributesMappings("contact", "insert")
        Assert.Equal({"contact"}, handler.GetAllClassEntities())
        ' Entries that are Nothing are dropped before comparing. map(1) holds lastname because of
        ' the lookup's source attribute set at 329.
        Assert.Equal({"firstname", "parentcustomerid"}, map(0).Where(Function(s) s IsNot Nothing))
        Assert.Equal({"firstname", "lastname"}, map(1).Where(Function(s) s IsNot Nothing))
        ' This is the rule added in the FormAttRules grid at 318. The second opening at 323 was
        ' expected to leave it unchanged.
        Assert.Equal("firstname = Ann", handler.GetEntityAttributeRules("contact", "firstname")(0).Action)
        Dim saved As New XmlDocument
        saved.Load(myFolder & "GuiMapping.xml")
        ' The condition row added at 334 is expected back as SQL with a [source:firstname]
        ' placeholder; the trailing space is part of the expected text.
        Assert.Equal("select 1, contactid, deletionStateCode from contact where firstname = '[source:firstname]' ", saved.SelectSingleNode("//import//existencesql").InnerText)
        ' Index 2 chosen at 338 is expected to be saved as skip_object.
        Assert.Equal("skip_object", saved.SelectSingleNode("//import//conflict[@name='rule_yes']/@action").Value)
        ' Collects the lookup element's attribute values in document order, leaving out
        ' lookup_table.
        Assert.Equal("account|name|accountid", String.Join("|", saved.SelectSingleNode("//target[@name='parentcustomerid']/lookup").Attributes.Cast(Of XmlAttribute).Where(Function(a) a.Name <> "lookup_table").Select(Function(a) a.Value)))
        ' Only lastname was added to the export mapping at 345.
        Assert.Equal({"lastname"}, saved.SelectNodes("//export//target/@name").Cast(Of XmlNode).Select(Function(a) a.Value))
    End Sub

    <Fact>
    Public Sub BulkWizardImportsAndExportsTheProjectAndShowsTheErrorLog()
        ' Starts from a prepared project rather than from the one the mapping test saves, so the
        ' result does not depend on the order in which tests run.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "gui_project.xml"), myFolder & "gui_project.xml")
        ' The eventlog line is printed only if the log dialog's text equals the log file's
        ' content. The file name expected is the log of the project's temporary copy.
        Assert.Equal({"source : firstname|source : lastname", "The import has finished!", "import|contact|2|0|2", "eventlog: ~$gui_project.xml.tmp.log", "The export has finished!", "export|gui_contact|2|0|2"}, Run("bulk"))
        ' ORDER BY lastname DESC puts gui-Smith before gui-Jones.
        Assert.Equal({"Anna|gui-Smith", "Bob|gui-Jones"}, TransferJobTests.Rows(cStore, "SELECT firstname, lastname FROM contact WHERE lastname LIKE 'gui-%' ORDER BY lastname DESC"))
        Assert.Equal({"Anna|gui-Smith", "Bob|gui-Jones"}, TransferJobTests.Rows(cExternal, "SELECT firstname, lastname FROM gui_contact ORDER BY lastname DESC"))
    End Sub

    <Fact>
    Public Sub QuickStartPageOpensFromTheHelpMenu()
        Assert.Equal({"Quick Start"}, Run("quickstart"))
    End Sub

    Private Function Run(ByVal job As String) As String()
        ' Runs this same test assembly under mono as a program. Its Main below receives the job
        ' name and the quoted folder.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IntegrationSuite.Tests.exe") & """ " & job & " """ & myFolder & """")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        ' Lets Mono match file names regardless of letter case and path separators.
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        ' Mono keeps its emulated registry in this folder, which Dispose deletes with the rest.
        start.EnvironmentVariables("MONO_REGISTRY_PATH") = myFolder & "registry"
        Using myProcess As Process = Process.Start(start)
            ' A dialog left open would keep it waiting.
            If Not myProcess.WaitForExit(120000) Then myProcess.Kill()
            ' The output is read once the process has ended or been killed, so a killed run yields
            ' what it printed before. Lines are split on LF, and empty ones are dropped.
            Return myProcess.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ''' <summary>
    ''' Shared, because the shared Main and the timer handler Answer both work on it.
    ''' </summary>
    Private Shared myMain As IntegrationSuite.FormMain
    ''' <summary>
    ''' The path Answer types into whichever file dialog is open. It must be set before the click
    ''' that opens that dialog.
    ''' </summary>
    Private Shared myFile As String

    ''' <summary>
    ''' That process: shows the main window, answers the evaluation notice with Evaluate, does the
    ''' job and prints what the test reads. Message boxes and file dialogs are answered as they open.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim myForms = Global.IntegrationSuite.My.MyProject.Forms
        ' Attached before the main window is shown, so it is in place whenever the notice appears.
        AddHandler myForms.FormDemoInfo.Shown, Sub(sender, e) myForms.FormDemoInfo.Cancel_Button.PerformClick()
        myMain = myForms.FormMain
        myMain.Show()
        ' A Windows Forms timer ticks on the UI thread and keeps ticking inside the modal loops of
        ' message boxes and dialogs. That is how Answer runs while a PerformClick below is blocked
        ' on a dialog.
        Dim answering As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler answering.Tick, AddressOf Answer
        ' args(0) is the job and args(1) the folder, which ends with a separator.
        Select Case args(0)
            Case "new"
                Console.WriteLine(String.Join("|", myMain.MenuStripMain.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text)))
                ' Before any project exists, the start page is expected to be shown and the tab
                ' control hidden.
                If myMain.StartGroupBox.Visible And Not myMain.TabControlMain.Visible Then Console.WriteLine("start page")

                myMain.NewProjectToolStripMenuItem.PerformClick()
                If myMain.TabControlMain.Visible Then Console.WriteLine(myMain.TabControlMain.SelectedTab.Name)
                Console.WriteLine(String.Join("|", myMain.ComboBoxMainSystems.Items.Cast(Of String)))
                Console.WriteLine(String.Join("|", myMain.ComboBoxExtSystems.Items.Cast(Of String)))
                Console.WriteLine(DirectCast(myMain.PropGridMain.SelectedObject, Flobbster.Windows.Forms.PropertyTable)("sql-server"))
                Console.WriteLine(DirectCast(myMain.PropGridExt.SelectedObject, Flobbster.Windows.Forms.PropertyTable)("odbc"))
                File.Delete(myMain.myProject.XmlFilePath & myMain.myProject.TempXmlFileName)
            Case "project"
                ' The Save As dialog opened by NewProject is answered by Answer with this path.
                NewProject(args(1) & "GuiProject.xml")
                Console.WriteLine(myMain.TabControlMain.SelectedTab.Name & "|" & myMain.LblMainObjectName.Text)
                ' WhoAmI and the metadata service's Discover, then the CRM database and the DSN.
                myMain.BtnTestConnections.PerformClick()
                ' Opening a project raises the save prompt the test expects, and Answer confirms
                ' it with the first button. The Open dialog then gets the same myFile, so the
                ' fields printed next are those of the file just saved.
                myMain.OpenProjectToolStripMenuItem.PerformClick()
                Console.WriteLine(String.Join("|", myMain.TextBoxProjectFile.Text, myMain.TextBoxProjectName.Text, myMain.ComboBoxMainSystems.Text, myMain.ComboBoxExtSystems.Text))
            Case "mapping"
                NewProject(args(1) & "GuiMapping.xml")
                ' Import: the entity list of RetrieveMetadata, the attributes of RetrieveEntityMetadata.
                WhenShown(myForms.FormNewImportMapping, Sub()
                    Dim grid As DataGridView = myForms.FormNewImportMapping.DataGridObjecs
                    Console.WriteLine(String.Join("|", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("objectName").Value).OrderBy(Function(s) s)))
                    ' OK with no object chosen keeps the dialog open.
                    grid.ClearSelection()
                    myForms.FormNewImportMapping.OK_Button.PerformClick()
                    If myForms.FormNewImportMapping.Visible Then Console.WriteLine("still open")
                    grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("objectName").Value = "contact").Cells(0)
                    myForms.FormNewImportMapping.OK_Button.PerformClick()
                End Sub)
                myMain.NewImportRuleToolStripMenuItem.PerformClick()
                ' Prints the contact attributes found, then adds firstname and parentcustomerid to
                ' the mapping.
                AddAttributes("select id QBX_PK_ID, firstname, lastname from gui_person", "firstname", "parentcustomerid")
                SetSource("firstname", "firstname")
                myMain.BtnSetPK.PerformClick()
                WhenShown(myForms.FormAttRules, Sub()
                    myForms.FormAttRules.DataGridDefault.Rows.Add("firstname", "=", "Ann", "Anna")
                    myForms.FormAttRules.OK_Button.PerformClick()
                End Sub)
                myMain.EditAttributeRulesToolStripMenuItem.PerformClick()
                ' Opened again and closed as it loads: the rule stays as it was.
                WhenShown(myForms.FormAttRules, Sub() myForms.FormAttRules.OK_Button.PerformClick())
                myMain.EditAttributeRulesToolStripMenuItem.PerformClick()
                ' EditLookup works on the current row of the attribute grid, so parentcustomerid
                ' is made current first.
                SelectRow(myMain.DataGridEntityAttr, "EntAttrName", "parentcustomerid")
                WhenShown(myForms.FormLookup, Sub()
                    myForms.FormLookup.ReturnAttr.Text = "accountid"
                    myForms.FormLookup.LookupAttr.Text = "name"
                    myForms.FormLookup.SourceAttr.Text = "lastname"
                    myForms.FormLookup.OK_Button.PerformClick()
                End Sub)
                myMain.EditLookupToolStripMenuItem.PerformClick()
                WhenShown(myForms.FormEditExistenceSql, Sub()
                    myForms.FormEditExistenceSql.DataGridExistConditions.Rows.Add("firstname", "=", "firstname")
                    myForms.FormEditExistenceSql.OK_Button.PerformClick()
                End Sub)
                myMain.ButtonEdtExistenceSql.PerformClick()
                ' Index 2 is the choice the mapping test expects to be saved as skip_object.
                myMain.ComboConflictRuleYes.SelectedIndex = 2
                ' Export: the columns of the external table.
                WhenShown(myForms.FormNewExportMapping, Sub()
                    myForms.FormNewExportMapping.EntityName.Text = "gui_contact"
                    myForms.FormNewExportMapping.OK_Button.PerformClick()
                End Sub)
                myMain.NewExportRuleToolStripMenuItem.PerformClick()
                ' For the export, the search lists the columns of gui_contact, named in the dialog
                ' at 341; the test expects "firstname|id|lastname".
                AddAttributes("select contactid QBX_PK_ID, firstname, lastname from contact", "lastname")
                SetSource("lastname", "lastname")
                ' Saves to the file named by myFile at 301, which the test reads after the process
                ' ends.
                myMain.ToolStripButtonSaveProj.PerformClick()
            Case "bulk"
                ' Set before the Open click at 350, so Answer fills the Open dialog with this
                ' path.
                myFile = args(1) & "gui_project.xml"
                myMain.OpenProjectToolStripMenuItem.PerformClick()
                ' The same source attribute can appear under several mapping nodes, so repeated
                ' names are printed once.
                Console.WriteLine(String.Join("|", myMain.TreeViewMappings.Nodes.Find("source", True).Select(Function(n) n.Text).Distinct))
                ' Registered ahead of the wizard, because FormEvents opens from the error-log
                ' button pressed at 363.
                WhenShown(myForms.FormEvents, Sub()
                    If myForms.FormEvents.TextBoxLog.Text = File.ReadAllText(myForms.FormEvents.LblLogFile.Text) Then Console.WriteLine("eventlog: " & Path.GetFileName(myForms.FormEvents.LblLogFile.Text))
                    myForms.FormEvents.OK_Button.PerformClick()
                End Sub)
                WhenShown(myForms.FormBulkWizard, Sub()
                    Dim wizard As FormBulkWizard = myForms.FormBulkWizard
                    ' Import first, then export, reading the same grid after each. Only rows with
                    ' a value in "inserts" are printed.
                    For Each start As Button In {wizard.StartImport, wizard.StartExportBtn}
                        start.PerformClick()
                        For Each r As DataGridViewRow In wizard.DataGridObjecs.Rows
                            If r.Cells("inserts").Value IsNot Nothing Then Console.WriteLine(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
                        Next
                        ' The error-log button is pressed only when it is visible, and pressing it
                        ' shows FormEvents.
                        If wizard.pbErrorLog.Visible Then wizard.pbErrorLog.PerformClick()
                    Next
                    ' Closing the wizard ends its modal loop, so the click at 367 returns and Main
                    ' finishes.
                    wizard.Cancel_Button.PerformClick()
                End Sub)
                myMain.MigrationWizardToolStripMenuItem.PerformClick()
            Case "quickstart"
                myMain.Quickstart.PerformClick()
                If myForms.FormQuickStart.Visible Then Console.WriteLine(myForms.FormQuickStart.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Does what the user does in the dialog once it is up, its modal loop running.
    ''' </summary>
    Private Shared Sub WhenShown(ByVal dialog As Form, ByVal action As Action)
        ' BeginInvoke queues the action on the dialog's thread, so it runs after the Shown
        ' handlers have returned, within the dialog's modal loop. Each call adds a further handler
        ' and none is removed.
        AddHandler dialog.Shown, Sub(sender, e) dialog.BeginInvoke(action)
    End Sub

    ''' <summary>
    ''' New project, named after the file, saved there through the Save As dialog.
    ''' </summary>
    Private Shared Sub NewProject(ByVal fileName As String)
        myFile = fileName
        myMain.NewProjectToolStripMenuItem.PerformClick()
        ' The project name comes from the file name: "GuiProject.xml" gives "GuiProject", the name
        ' the project test expects.
        myMain.TextBoxProjectName.Text = Path.GetFileNameWithoutExtension(fileName)
        ' Saving the settings is the step that brings up the Save As dialog answered with myFile.
        myMain.BtnSaveSettings.PerformClick()
    End Sub

    ''' <summary>
    ''' Gives the open mapping its source SQL, searches the target's attributes and adds those named.
    ''' </summary>
    Private Shared Sub AddAttributes(ByVal sourceSql As String, ByVal ParamArray names() As String)
        myMain.TextBoxMainSourceSql.Text = sourceSql
        myMain.ValidateSourceSql.PerformClick()
        ' The attribute search is run with the attribute tab selected.
        myMain.TabControlBrowser.SelectedTab = myMain.TabPageAttExp
        myMain.BtnAttrSearch.PerformClick()
        Console.WriteLine(String.Join("|", myMain.DataGridAttrSearch.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("attrName").Value)))
        For Each name As String In names
            SelectRow(myMain.DataGridAttrSearch, "attrName", name)
            myMain.AddAttributeToolStripMenuItem.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Types the source into the EntAttrSourceName cell through the grid's editing control, as a
    ''' user would, and EndEdit commits the value to the row.
    ''' </summary>
    Private Shared Sub SetSource(ByVal attribute As String, ByVal source As String)
        SelectRow(myMain.DataGridEntityAttr, "EntAttrName", attribute)
        myMain.DataGridEntityAttr.CurrentCell = myMain.DataGridEntityAttr.CurrentRow.Cells("EntAttrSourceName")
        myMain.DataGridEntityAttr.BeginEdit(False)
        myMain.DataGridEntityAttr.EditingControl.Text = source
        myMain.DataGridEntityAttr.EndEdit()
    End Sub

    Private Shared Sub SelectRow(ByVal grid As DataGridView, ByVal column As String, ByVal value As String)
        ' First throws when no row holds the value. Setting CurrentCell makes that row CurrentRow,
        ' the row the grid's menu actions work on.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(column).Value = value).Cells(column)
    End Sub

    ''' <summary>
    ''' Prints and confirms each message box, and gives the file dialogs myFile (Mono's dialogs).
    ''' </summary>
    Private Shared Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        ' MessageBoxForm is Mono's message box form; its text and buttons are private fields read
        ' by reflection. ToArray takes a snapshot, because the click closes the form while
        ' OpenForms is being walked. CR and LF are removed, so a multi-line message prints as one
        ' line joined by spaces.
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").ToArray
            Console.WriteLine(String.Join(" ", CStr(Field(box.GetType, box, "msgbox_text")).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)))
            DirectCast(Field(box.GetType, box, "buttons"), Button())(0).PerformClick()
        Next
        ' Mono's FileDialog shows a form of its own. When it is visible, myFile is typed into its
        ' name box and its open/save button is clicked.
        For Each dialog As FileDialog In {myMain.SaveFileDialogProject, myMain.OpenFileDialogProject}
            Dim form As Form = Field(GetType(FileDialog), dialog, "form")
            If form IsNot Nothing AndAlso form.Visible Then
                DirectCast(Field(GetType(FileDialog), dialog, "fileNameComboBox"), ComboBox).Text = myFile
                DirectCast(Field(GetType(FileDialog), dialog, "openSaveButton"), Button).PerformClick()
            End If
        Next
    End Sub

    Private Shared Function Field(ByVal type As Type, ByVal target As Object, ByVal name As String) As Object
        ' GetField returns Nothing when no such private instance field exists, and GetValue then
        ' throws, so these reads depend on Mono's form classes.
        Return type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function
End Class
