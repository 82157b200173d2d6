''' <summary>
''' A modal dialog that deploys the current project as a Windows service into a folder the user
''' picks, and keeps the deploy and sync settings in the project's XML parameters. On load it lays
''' out the form for integration or other project types and fills its fields from the stored
''' parameters. The start button saves those fields, copies the mapping file, then copies the
''' runtime files and writes an INI file and three batch files beside them. Progress and errors
''' build up in the status text box. Every settings change calls XmlFile_Save at once, so the
''' project file on disk matches the form without waiting for OK.
''' </summary>
Public Class FormServiceWizard
    '----------------------------------------------------------------------
    'Properties
    '----------------------------------------------------------------------
    Dim myService As New Dummy
    ''' <summary>
    ''' Handed to InitService during Load and not read anywhere else here, so it must be set before
    ''' the form is shown.
    ''' </summary>
    Private myFilePath As String
    Private myFileName As String

    ''' <summary>
    ''' Untyped property over a String field, so a value of another type is converted when it is
    ''' stored.
    ''' </summary>
    Public Property FilePath()
        Get
            Return myFilePath
        End Get
        Set(ByVal Value)
            myFilePath = Value
        End Set
    End Property

    ''' <summary>
    ''' Untyped property over a String field, so a value of another type is converted when it is
    ''' stored.
    ''' </summary>
    Public Property FileName()
        Get
            Return myFileName
        End Get
        Set(ByVal Value)
            myFileName = Value
        End Set
    End Property

    '----------------------------------------------------------------------
    'Local procedures and functions
    '----------------------------------------------------------------------
    Private Sub FormServiceWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Status is cleared on each load, because deploy runs only append to it.
        DeployStatus.Text = ""
        ' Adds or removes 250 pixels and shifts the settings group by the same amount, with 800 as
        ' the threshold. For example, a 600-wide form in an integration project grows to 850. At
        ' 850 in another project type it shrinks back to 600. Reopening in the same mode leaves it
        ' unchanged.
        If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
            SyncGroupBox.Visible = True
            If Me.Width < 800 Then
                GroupBoxSettings.Left = GroupBoxSettings.Left + 250
                Me.Width = Me.Width + 250
            End If
            ' Runs outside the Try below, so a failed parameter read here ends Load with an
            ' exception.
            GetSyncDates()
        Else
            SyncGroupBox.Visible = False
            If Me.Width > 800 Then
                GroupBoxSettings.Left = GroupBoxSettings.Left - 250
                Me.Width = Me.Width - 250
            End If
        End If
        ' The return value is ignored, and the stub only returns True.
        myService.InitService(FilePath, FileName)
        BtnStartMigration.Enabled = True
        ' A failed parameter read is swallowed, so the interval and folder boxes keep their
        ' designer text.
        Try
            RunIntervall.Text = FormMain.myProject.getSystemParameter("intervall")
            SelectedFolder.Text = FormMain.myProject.getSystemParameter("deploy_path")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors SetSyncDates through the same two parameter keys.
    ''' </summary>
    Private Sub GetSyncDates()
        ImpSyncDate.Text = FormMain.myProject.getSystemParameter("lastsyncdate_main")
        ExpSyncDate.Text = FormMain.myProject.getSystemParameter("lastsyncdate_external")
    End Sub
    ''' <summary>
    ''' Writes both dates together and saves the project file, even when only one date box was
    ''' edited.
    ''' </summary>
    Private Sub SetSyncDates()
        FormMain.myProject.setSystemParameter("lastsyncdate_main", ImpSyncDate.Text)
        FormMain.myProject.setSystemParameter("lastsyncdate_external", ExpSyncDate.Text)
        FormMain.myProject.XmlFile_Save()
    End Sub

    Private Sub SyncOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncOn.CheckedChanged
        ' Dims and locks the two date boxes when sync is off. The flag is stored as "1" or "0" and
        ' saved on every toggle.
        If SyncOn.CheckState = CheckState.Checked Then
            ImpSyncDate.Enabled = True
            ExpSyncDate.Enabled = True
            ImpSyncDate.BackColor = Color.White
            ExpSyncDate.BackColor = Color.White
            FormMain.myProject.setSystemParameter("synchronise", "1")
            FormMain.myProject.XmlFile_Save()
        Else
            ImpSyncDate.Enabled = False
            ExpSyncDate.Enabled = False
            ImpSyncDate.BackColor = Color.WhiteSmoke
            ExpSyncDate.BackColor = Color.WhiteSmoke
            FormMain.myProject.setSystemParameter("synchronise", "0")
            FormMain.myProject.XmlFile_Save()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both date boxes, so leaving either one stores both values.
    ''' </summary>
    Private Sub SyncDate_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpSyncDate.Leave, ExpSyncDate.Leave
        SetSyncDates()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnStartMigration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStartMigration.Click
        ' The interval and folder are stored and saved before they are checked, so blank values
        ' are also written to the project file.
        FormMain.myProject.setSystemParameter("intervall", RunIntervall.Text)
        FormMain.myProject.setSystemParameter("deploy_path", SelectedFolder.Text)
        FormMain.myProject.XmlFile_Save()
        DeployStatus.Text = ""
        Try
            ' Checking for blank text here keeps an empty string out of Path_TBS, which fails on
            ' zero-length input.
            If String.IsNullOrEmpty(RunIntervall.Text.Trim) Then
                Throw New Exception("No running intervall is set!")
            End If
            If String.IsNullOrEmpty(SelectedFolder.Text.Trim) Then
                Throw New Exception("No deployment directory is selected!")
            End If
            ' The mapping file goes first. If its copy fails, no service file is copied and the
            ' run ends in the Catch below.
            If CopyXmlFile(SelectedFolder.Text.Trim) = False Then
                Throw New Exception("An error occured while trying to save the xml mapping file!")
            End If
            ' CopyServiceFiles shows its own error box before returning False, so a failure there
            ' shows two message boxes.
            If CopyServiceFiles(SelectedFolder.Text.Trim) = False Then
                Throw New Exception("An error occured while trying to save the Integration Service files!")
            End If
            DeployStatus.Text += "--- DEPLOYMENT COMPLETED! ---"
        Catch ex As Exception
            ' The status box keeps the lines already added by the copy steps, so it shows how far
            ' the run got before it stopped.
            MsgBox("Deployment is aborted!" & vbNewLine & ex.Message)
            DeployStatus.Text += "--- DEPLOYMENT ABORTED! ---" & vbNewLine
            DeployStatus.Text += ex.Message & vbNewLine
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when any copy or write fails and True once every file is in place. Files
    ''' written before a failure stay in the folder.
    ''' </summary>
    Private Function CopyServiceFiles(ByVal path As String) As Boolean
        Dim serviceFilePath As String
        Dim serviceName As String = FormMain.myProject.XmlFileName
        ' Everything after the last dot of the mapping file name is dropped, so a name with no dot
        ' throws here. This line runs before the Try, so the error reaches the caller's handler.
        ' Replacements run after ToLower, so only lowercase å, ä and ö need mapping. For example,
        ' "Kö Data.xml" becomes "Zalnoza_koe_data".
        Dim winServiceName As String = "Zalnoza_" & serviceName.Substring(0, serviceName.LastIndexOf(".")).ToLower.Replace(" ", "_").Replace("å", "aa").Replace("ä", "ae").Replace("ö", "oe")
        ' The display name keeps the case, spaces and accented letters of the mapping file name.
        ' For example, "Kö Data.xml" gives the suffix "Kö Data".
        Dim winServiceDispName As String = "Zalnoza " & serviceName.Substring(0, serviceName.LastIndexOf("."))
        ' The description holds the full path of the mapping file, for example "...running
        ' 'C:\Svc\Kö Data.xml'" for the folder "C:\Svc".
        Dim winServiceDescription As String = "Zalnoza Integration Serivce running '" & Path_TBS(path) & serviceName & "'"
        ' Used only as the common prefix for the three batch file names, not as a service name.
        Dim winServiceIniFileName As String = "Zalnoza_Integration_Serivce"
        Dim winServiceIniFile As System.IO.StreamWriter
        Dim batchFileStartFile As System.IO.StreamWriter
        Dim batchFileInstallFile As System.IO.StreamWriter
        Dim batchFileUnInstallFile As System.IO.StreamWriter
        Try
            ' Adds a trailing backslash, so each file name below can be joined straight onto the
            ' path.
            path = Path_TBS(path)

            'Copy the Integration file
            System.IO.File.Copy(Application.StartupPath & "\IntegrationMain.exe", path & "IntegrationMain.exe", True)
            ' Every copy passes True, so files already in the folder are overwritten. A missing
            ' source file throws and ends the method with False.
            DeployStatus.Text += "Saving service logics file: " & vbNewLine & path & "IntegrationMain.exe" & vbNewLine & vbNewLine
            'Copy the CrmConnector
            System.IO.File.Copy(Application.StartupPath & "\CrmConnector.dll", path & "CrmConnector.dll", True)
            DeployStatus.Text += "Saving service logics file: " & vbNewLine & path & "CrmConnector.dll" & vbNewLine & vbNewLine
            'Copy the ExternalSystemConnector
            System.IO.File.Copy(Application.StartupPath & "\ExternalSystemConnector.dll", path & "ExternalSystemConnector.dll", True)
            DeployStatus.Text += "Saving service logics file: " & vbNewLine & path & "ExternalSystemConnector.dll" & vbNewLine & vbNewLine
            'Copy the XmlFileHandler
            System.IO.File.Copy(Application.StartupPath & "\XMLFileHandler.dll", path & "XMLFileHandler.dll", True)
            DeployStatus.Text += "Saving service logics file: " & vbNewLine & path & "XMLFileHandler.dll" & vbNewLine & vbNewLine

            'Copy the external system client (if in use)
            If FormMain.myProject.ExtConnectionType = clsExternalSystemConnector.ExternalSystem.Movex Then
                ' This client library is copied only for one external connection type. Other types
                ' deploy without it.
                System.IO.File.Copy(Application.StartupPath & "\Interop.MWSFClient.dll", path & "Interop.MWSFClient.dll", True)
                DeployStatus.Text += "Saving service logics file: " & vbNewLine & path & "Interop.MWSFClient.dll" & vbNewLine & vbNewLine
            End If

            'Copy the Service installer
            System.IO.File.Copy(Application.StartupPath & "\Service_Installer\InstallUtil.exe", path & "InstallUtil.exe", True)
            DeployStatus.Text += "Saving service installer file: " & vbNewLine & path & "InstallUtil.exe" & vbNewLine & vbNewLine

            'Copy the Service Application
            Dim serviceAppName As String = "ZalvoLio.exe"
            Dim serviceFile As String = path & serviceAppName
            ' The service executable is copied with overwrite on, so an existing copy in the
            ' folder is replaced.
            System.IO.File.Copy(Application.StartupPath & "\Service_Installer\ZalvoLio.exe", serviceFile, True)
            DeployStatus.Text += "Saving 'Zalnoza Integration Service' file: " & serviceFile & vbNewLine & vbNewLine

            'Create INI-file
            serviceFilePath = path & "ZalvoLio.ini"
            ' Any existing file is deleted and a new one written, so no content from an earlier
            ' deploy is kept.
            If System.IO.File.Exists(serviceFilePath) Then System.IO.File.Delete(serviceFilePath)
            winServiceIniFile = New System.IO.StreamWriter(serviceFilePath, False)
            ' The INI takes the service name made from the lowercased file name, with spaces and
            ' å/ä/ö replaced, along with the display name, the description and the bare mapping
            ' file name.
            winServiceIniFile.WriteLine(INI_Create(winServiceName, winServiceDispName, winServiceDescription, serviceName))
            winServiceIniFile.Close()
            DeployStatus.Text += "Saving Zalnoza Integration Service INI-file: " & vbNewLine & serviceFilePath & vbNewLine & vbNewLine

            'Create Install.bat
            serviceFilePath = path & winServiceIniFileName & "_Install.bat"
            If System.IO.File.Exists(serviceFilePath) Then System.IO.File.Delete(serviceFilePath)
            batchFileInstallFile = New System.IO.StreamWriter(serviceFilePath, False)
            ' Passes the executable name, not the Windows service name, because InstallUtil works
            ' on the assembly file.
            batchFileInstallFile.WriteLine(InstallBat_Create(serviceAppName))
            batchFileInstallFile.Close()
            DeployStatus.Text += "Saving Zalnoza Integration Service install BAT-file: " & vbNewLine & serviceFilePath & vbNewLine & vbNewLine

            'Create UnInstall.bat
            serviceFilePath = path & winServiceIniFileName & "_UnInstall.bat"
            If System.IO.File.Exists(serviceFilePath) Then System.IO.File.Delete(serviceFilePath)
            batchFileUnInstallFile = New System.IO.StreamWriter(serviceFilePath, False)
            batchFileUnInstallFile.WriteLine(UnInstallBat_Create(serviceAppName))
            batchFileUnInstallFile.Close()
            DeployStatus.Text += "Saving Zalnoza Integration Service uninstall BAT-file: " & vbNewLine & serviceFilePath & vbNewLine & vbNewLine

            'Create Starter.bat file
            serviceFilePath = path & winServiceIniFileName & "_Starter.bat"
            If System.IO.File.Exists(serviceFilePath) Then System.IO.File.Delete(serviceFilePath)
            batchFileStartFile = New System.IO.StreamWriter(serviceFilePath, False)
            ' The starter batch starts the service by its Windows service name rather than by the
            ' executable.
            batchFileStartFile.WriteLine(RunOnceBat_Create(winServiceName))
            batchFileStartFile.Close()
            DeployStatus.Text += "Saving Zalnoza Integration Service Starter BAT-file: " & vbNewLine & serviceFilePath & vbNewLine & vbNewLine

            ' This success box appears before BtnStartMigration appends its own completion line.
            MsgBox(vbNewLine & "Deployment completed!" & vbNewLine & "Path: " & path & vbNewLine, vbInformation, "Information")

            Return True
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns False on any copy error and puts the error message in the status box. It shows no
    ''' error dialog of its own.
    ''' </summary>
    Private Function CopyXmlFile(ByVal path As String) As Boolean
        Try
            Dim overwrite As Boolean = False
            path = Path_TBS(path)
            If System.IO.File.Exists(path & FormMain.myProject.XmlFileName) Then
                ' If the user answers Cancel, overwrite stays False and File.Copy throws because
                ' the target exists. The method then returns False and the deploy is aborted.
                If MsgBox("The file '" & path & FormMain.myProject.XmlFileName & "' already exists!" & vbNewLine & "Do you want to replace it?", vbOKCancel) = MsgBoxResult.Ok Then
                    overwrite = True
                End If
            End If
            ' The source is XmlFilePath joined directly to XmlFileName, so XmlFilePath has to end
            ' with a separator already.
            System.IO.File.Copy(FormMain.myProject.XmlFilePath & FormMain.myProject.XmlFileName, path & FormMain.myProject.XmlFileName, overwrite)
            DeployStatus.Text += "Saving mapping file: " & vbNewLine & path & FormMain.myProject.XmlFileName & vbNewLine & vbNewLine
            Return True
        Catch ex As Exception
            DeployStatus.Text += ex.Message & vbNewLine
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds a backslash only when one is missing. "C:\Svc" becomes "C:\Svc\", and "C:\Svc\" is
    ''' returned as it is. An empty string makes Substring throw.
    ''' </summary>
    Private Function Path_TBS(ByVal path As String) As String
        If Not path.Substring(path.Length - 1, 1) = "\" Then
            path = path & "\"
        End If
        Return path
    End Function

    ''' <summary>
    ''' Writes four fixed pairs, each a "#" label line followed by its value line, in a set order:
    ''' display name, service name, description, mapping file.
    ''' </summary>
    Private Function INI_Create(ByVal winServiceName As String, ByVal winServiceDispName As String, ByVal winServiceDescription As String, ByVal mappingFileName As String) As String
        Dim iniString As String
        iniString = "#Display name:" & vbNewLine
        iniString = iniString & winServiceDispName & vbNewLine
        iniString = iniString & "#Service name:" & vbNewLine
        iniString = iniString & winServiceName & vbNewLine
        iniString = iniString & "#Description:" & vbNewLine
        iniString = iniString & winServiceDescription & vbNewLine
        iniString = iniString & "#Mapping file:" & vbNewLine
        iniString = iniString & mappingFileName & vbNewLine
        Return iniString
    End Function

    ''' <summary>
    ''' Returns Nothing for an empty name, so the starter file then gets only a line break.
    ''' </summary>
    Private Function RunOnceBat_Create(ByVal winServiceName As String) As String
        Dim batString As String = Nothing
        If Not String.IsNullOrEmpty(winServiceName) Then
            batString = "@ECHO Running Service:" & vbNewLine
            ' Double quotes are removed from the name before it is wrapped in quotes, so NET START
            ' gets a single quoted argument. "Zalnoza_koe_data" gives @NET START
            ' "Zalnoza_koe_data".
            batString = batString & "@NET START """ & winServiceName.Replace("""", "") & """" & vbNewLine
            batString = batString & "@ECHO Look in the service log file for additional information about errors and transfer status!" & vbNewLine
        End If
        Return batString
    End Function

    Private Function InstallBat_Create(ByVal serviceName As String) As String
        Dim batString As String
        batString = "@ECHO Installing Service:" & vbNewLine
        ' The executable is named without a folder, so it is found relative to the working
        ' directory when the batch runs. The pause keeps the console open for reading.
        batString = batString & "@InstallUtil " & serviceName & vbNewLine
        batString = batString & "@ECHO Install Done" & vbNewLine
        batString = batString & "@pause" & vbNewLine
        Return batString
    End Function

    Private Function UnInstallBat_Create(ByVal serviceName As String) As String
        Dim batString As String
        batString = "@ECHO Installing Service:" & vbNewLine
        ' Same layout as the install batch, but with the /u switch, which makes InstallUtil
        ' uninstall the service.
        batString = batString & "@InstallUtil /u " & serviceName & vbNewLine
        batString = batString & "@ECHO Install Done" & vbNewLine
        batString = batString & "@pause" & vbNewLine
        Return batString
    End Function


    Private Sub OpenFolderDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFolderDialog.Click
        Try
            ' Presetting the dialog from the text box is best effort, and any error there is
            ' ignored.
            FolderBrowserDialog.SelectedPath = SelectedFolder.Text
        Catch ex As Exception
        End Try
        ' The folder text changes only when the user confirms. Cancelling keeps the earlier value.
        If FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SelectedFolder.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub FormServiceWizard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed when it closes, so one instance cannot be shown again after
        ' closing.
        Me.Dispose()
    End Sub


    '----------------------------------------------------------------------
    'Objects
    '----------------------------------------------------------------------
    Friend Class Dummy

        ''' <summary>
        ''' Returns True without reading its arguments.
        ''' </summary>
        Function InitService(ByVal filepath As String, ByVal filename As String) As Boolean
            Return True
        End Function

    End Class

End Class
