' Runs as a Windows service that repeatedly moves data in two directions through
' clsXMLClassHandler and writes progress to a daily log file. OnStart reads a minute interval from
' the settings XML through the nested systemParamters class, then either does one pass and stops
' or starts a background thread that sleeps and repeats. Each pass runs an export and then an
' import, and the finished-OK handlers pass each direction's last transferred DataSet to the other
' direction through dsExt and dsMain. systemParamters loads ZalvoLio.ini and the settings file it
' names when it is built, and all logging goes through its AppendTextToFile.
Imports System.ServiceProcess
Imports System.Xml
Imports System.IO
Imports IntegrationSuite
Imports XMLFileHandler

Public Class ZalvoLio
    Inherits System.ServiceProcess.ServiceBase
    Private myFullFileName As String
    Private myTreeNodeIndex As Integer
    ''' <summary>
    ''' Built as a field initializer, so the ini and settings files are read once, when the service
    ''' object is constructed in Main, before OnStart runs.
    ''' </summary>
    Private myParamContainer As New systemParamters

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below attach to whichever handler object
    ''' myInitService most recently assigned.
    ''' </summary>
    Private WithEvents myExport As clsXMLClassHandler
    Private WithEvents myImport As clsXMLClassHandler
    Private myFilePath As String
    Private myFileName As String
    ''' <summary>
    ''' Set when an export finishes and used as the source of the next import in Integration
    ''' projects.
    ''' </summary>
    Private dsExt As DataSet
    ''' <summary>
    ''' Set when an import finishes and used as the source of the next export in Integration
    ''' projects; on the first pass it is still Nothing.
    ''' </summary>
    Private dsMain As DataSet
    Private myDS As DataSet
    Private currentTable As String

    Private m_clsBackgroundThread As System.Threading.Thread
    ''' <summary>
    ''' Held in milliseconds once startServiceProcess has converted the configured minutes.
    ''' </summary>
    Private interval As Integer = 1000
    ''' <summary>
    ''' Read by the DoWork loop; it is set only in OnStop, after the thread has already been
    ''' aborted.
    ''' </summary>
    Private stopThis = False

    Private Delegate Sub UpdateProgressDelegate(ByVal Message As String)
    Private myTime As Long

#Region " Component Designer generated code "

    Public Sub New()
        MyBase.New()

        ' This call is required by the Component Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
    End Sub

    'UserService overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' The main entry point for the process
    <MTAThread()> _
    Shared Sub Main()
        ' ServiceBase.Run blocks and hands these objects to the service control manager, which
        ' then calls OnStart and OnStop.
        Dim ServicesToRun() As System.ServiceProcess.ServiceBase

        ' More than one NT Service may run within the same process. To add
        ' another service to this process, change the following line to
        ' create a second service object.
        ServicesToRun = New System.ServiceProcess.ServiceBase() {New ZalvoLio}

        System.ServiceProcess.ServiceBase.Run(ServicesToRun)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        '
        'ZalvoLio
        '
        Me.ServiceName = "ZalvoLio"

    End Sub

#End Region

#Region "Service Handling"

    Protected Overrides Sub OnStart(ByVal args() As String)
        startServiceProcess()
    End Sub

    Protected Overrides Sub OnStop()
        stopServiceProcess()
        stopThis = True

        ' Written after the thread is aborted, so this line follows any output from the last pass.
        myParamContainer.AppendTextToFile("*** Stopping the service: " & Me.ServiceName & " UTC: " & DateTime.UtcNow & " ***")
        myParamContainer.AppendTextToFile("")
        ' Disposes the service object here, so nothing may use it after OnStop returns.
        Me.Dispose()

    End Sub
    Private Sub startServiceProcess()
        initMessage()
        ' The setting is in minutes: "5" gives 5 * 60000 = 300000 ms. A missing or non-numeric
        ' value yields "" from getSystemParameter, fails TryParse, and becomes 0.
        If Integer.TryParse(myParamContainer.getSystemParameter("intervall"), interval) Then
            interval *= 1000 * 60
        Else
            interval = 0
        End If

        ' Any value below one second, including 0 and negatives, takes the run-once path:
        ' UpdateProgress does one export and one import, then Stop triggers OnStop.
        If interval < 1000 Then
            UpdateProgress("Run once, no timer inteval set!")
            Me.Stop()
        Else
            m_clsBackgroundThread = New System.Threading.Thread(AddressOf DoWork)
            m_clsBackgroundThread.Name = "Sample Background Thread"
            ' A background thread does not keep the process alive once the service has stopped.
            m_clsBackgroundThread.IsBackground = True
            m_clsBackgroundThread.Start()
        End If
    End Sub
    Private Sub stopServiceProcess()
        Try
            ' In run-once mode no thread was created, so the Nothing reference throws here and the
            ' empty Catch absorbs it.
            m_clsBackgroundThread.Abort()
        Catch ex As Exception
        End Try
    End Sub
#End Region


#Region "Runtime Method"
    Private Sub initMessage()
        myParamContainer.AppendTextToFile("*** Starting the service at UTC: " & DateTime.UtcNow & " ***")
        ' Each lookup reads mappings/settings/main in the settings XML; a missing element logs
        ' E1006 and prints an empty value.
        myParamContainer.AppendTextToFile("Crm, webservice path: " & myParamContainer.getConnectionParameter("main", "webservice"))
        myParamContainer.AppendTextToFile("Crm, db source: " & myParamContainer.getConnectionParameter("main", "sql-server"))
        myParamContainer.AppendTextToFile("Crm, db catalogue: " & myParamContainer.getConnectionParameter("main", "database"))

    End Sub
    Private Sub DoWork()
        While Not stopThis
            ' Sleeps before working, so the first transfer happens one full interval after the
            ' service starts.
            System.Threading.Thread.Sleep(interval)
            ' Converts back to minutes for the log, e.g. 300000 / 60000 gives "INT: 5min".
            Dim strMessage As String = "INT: " & interval / 60000 & "min"
            Dim args() As Object = {strMessage}
            UpdateProgress(strMessage)
        End While
    End Sub
    Private Sub UpdateProgress(ByVal Message As String)
        myParamContainer.AppendTextToFile("UTC: " & DateTime.UtcNow & " " & Message)
        ' Export runs before import so that a dsExt produced by the export's finish event can feed
        ' the import that follows.
        myInitService(myParamContainer.XMLFilePath, myParamContainer.XMLFileName, "export")
        myInitService(myParamContainer.XMLFilePath, myParamContainer.XMLFileName, "import")
    End Sub


    ''' <summary>
    ''' Replaces the handler for the given direction on each call and returns True once the job has
    ''' run and its SourceData has a first table; any exception is logged with E1002 or E1003, and
    ''' the function then falls through to return the default False. Any other direction string also
    ''' returns False.
    ''' </summary>
    Private Function myInitService(filepath As String, filename As String, direction As String) As Boolean
        myDS = Nothing
        If direction = "import" Then
            Try
                ' ProjectTypeCode is read from the XML again on every call, so a change to the
                ' settings file on disk does not take effect, but a failed read keeps the last
                ' value.
                If myParamContainer.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
                    myImport = New clsXMLClassHandler(clsXMLParser.ClassType.Mapping, dsExt, filename, filepath)

                    myImport.StartTransferJob()
                Else
                    myImport = New clsXMLClassHandler(clsXMLParser.ClassType.UpdateExtUsingSyncObj, Nothing, filename, filepath)
                    myImport.StartTransferJob()
                End If
                myDS = myImport.SourceData
                ' Throws, and is logged as E1002, if SourceData is Nothing or has no tables, even
                ' when the transfer itself succeeded.
                currentTable = myDS.Tables(0).TableName

                Return True
            Catch ex As Exception
                myParamContainer.AppendTextToFile("E1002: " & ex.Message)
            End Try
        ElseIf direction = "export" Then
            Try
                If myParamContainer.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
                    myExport = New clsXMLClassHandler(clsXMLParser.ClassType.MappingReverse, dsMain, filename, filepath)
                    myExport.StartTransferJob()
                Else
                    myExport = New clsXMLClassHandler(clsXMLParser.ClassType.UpdateMainUsingSyncObj, Nothing, filename, filepath)
                    myExport.StartTransferJob()
                End If
                myDS = myExport.SourceData
                currentTable = myDS.Tables(0).TableName

                Return True
            Catch ex As Exception
                myParamContainer.AppendTextToFile("E1003: " & ex.Message)
            End Try
        End If
    End Function
    Private Sub myImport_TransferOK(ByVal objName As String, ByVal boolIns As Boolean) Handles myImport.TransferOK
        Call TransCounter("import", objName, boolIns)
    End Sub
    Private Sub myImport_TransferFinishedOK(ByVal dsLastTransfered As System.Data.DataSet) Handles myImport.TransferFinishedOK
        myParamContainer.AppendTextToFile("Import finished UTC: " & DateTime.UtcNow)
        ' Stores the imported data so the next export can use it as its source.
        dsMain = dsLastTransfered
    End Sub
    Private Sub myImport_TransferFiishedWithError(ByVal ex As System.Exception) Handles myImport.TransferFiishedWithError
        myParamContainer.AppendTextToFile(ex.Message)
    End Sub
    Private Sub myExport_TransferOK(ByVal objName As String, ByVal boolIns As Boolean) Handles myExport.TransferOK
        Call TransCounter("export", objName, boolIns)
    End Sub
    Private Sub myExport_TransferFinishedOK(ByVal dsLastTransfered As System.Data.DataSet) Handles myExport.TransferFinishedOK
        myParamContainer.AppendTextToFile("Export finished UTC: " & DateTime.UtcNow)
        ' Stores the exported data so the following import can use it as its source.
        dsExt = dsLastTransfered
    End Sub
    Private Sub myExport_TransferFiishedWithError(ByVal ex As System.Exception) Handles myExport.TransferFiishedWithError
        myParamContainer.AppendTextToFile(ex.Message)
    End Sub

    Private Sub TransCounter(ByVal direction As String, ByVal objName As String, ByVal boolIns As Boolean)
    End Sub
#End Region

#Region "Class"

    ''' <summary>
    ''' Reads ZalvoLio.ini from the executable folder and loads the XML settings file it names. All
    ''' later lookups read that document.
    ''' </summary>
    Friend Class systemParamters
        ''' <summary>
        ''' Nested settings reader; every lookup walks the same XmlDocument loaded in New, so a
        ''' failed load leaves each lookup returning its empty or default value.
        ''' </summary>
        Private myFilePath As String
        Private mySettingsFileName As String
        Private myLogFileName As String

        Private myXMLFilePath As String
        Private myXMLFileName As String

        Private appPath As String
        Private mySettingsFile As New XmlDocument
        Private myMainConnName As String
        Private myMainConnType As Integer = -1
        Private myExtConnName As String
        Private myExtConnType As Integer = -1
        Private myProjectTypeCode As Integer = 0

        Public Property XMLFilePath() As String
            Get
                Return myXMLFilePath
            End Get
            Set(ByVal value As String)
                myXMLFilePath = value
            End Set
        End Property
        Public Property XMLFileName() As String
            Get
                Return myXMLFileName
            End Get
            Set(ByVal value As String)
                myXMLFileName = value
            End Set
        End Property
        Public Property FilePath() As String
            Get
                Return myFilePath
            End Get
            Set(ByVal value As String)
                myFilePath = value
            End Set
        End Property
        Public Property SettingsFileName() As String
            Get
                Return mySettingsFileName
            End Get
            Set(ByVal value As String)
                mySettingsFileName = value
            End Set
        End Property
        Public Property LogFileName() As String
            Get
                Return myLogFileName
            End Get
            Set(ByVal value As String)
                myLogFileName = value
            End Set
        End Property

        Public Sub New()
            Dim iniFileContent() As String
            Try

                ' Keeps everything up to and including the last slash, e.g. "C:\svc\ZalvoLio.exe"
                ' gives "C:\svc\", so file names can be appended directly.
                appPath = System.Reflection.Assembly.GetExecutingAssembly().Location.Substring(0, System.Reflection.Assembly.GetExecutingAssembly().Location.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
                iniFileContent = System.IO.File.ReadAllLines(appPath & "ZalvoLio.ini")

                ' The eighth ini line names the settings XML; the file is expected next to the
                ' executable.
                myXMLFileName = iniFileContent(7)
                myXMLFilePath = appPath

                SettingsFileName = appPath & iniFileContent(7)
                If File.Exists(SettingsFileName) Then
                    ' With no resolver the load does not fetch external resources the document
                    ' refers to.
                    mySettingsFile.XmlResolver = Nothing
                    mySettingsFile.Load(SettingsFileName)
                Else
                    Throw New Exception("File does not exist! " & SettingsFileName)
                End If

                ' Built from the fourth ini line, the same line the installer uses as the service
                ' name, plus the day of the year, e.g. "_45.log".
                LogFileName = appPath & iniFileContent(3) & "_" & Date.Today.DayOfYear & ".log"
                AppendTextToFile(mySettingsFileName)
            Catch ex As Exception
                AppendTextToFile("E1004: Settings file error: " & ex.Message)
            End Try
        End Sub
        Public Sub AppendTextToFile(ByVal strLine As String)
            Dim writer As StreamWriter
            Try
                ' Opens in append mode and closes on every call, so each line reaches disk at
                ' once. The name uses the product name and day of year, so a new file starts each
                ' day and the same day number a year later appends to the old file.
                writer = New StreamWriter(appPath & Windows.Forms.Application.ProductName & "_" & Date.Today.DayOfYear & ".log", True)
                writer.WriteLine(strLine)
                writer.Close()
            Catch ex As Exception
                ' A logging failure goes only to the console, which a service normally does not
                ' show.
                Console.WriteLine(ex.Message)
            End Try

        End Sub
        Public Function getFilePath(ByVal fullFileName As String)
            Return fullFileName.Substring(0, fullFileName.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
        End Function
        Public Function getFileName(ByVal fullFileName As String)
            Return fullFileName.Substring(fullFileName.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
        End Function
        Public Function getSystemParameter(ByVal key As String) As String
            Try
                ' Spaces are removed from the key, so "inter vall" finds the element intervall; a
                ' missing element makes the indexer return Nothing, InnerText throws, and "" is
                ' returned.
                getSystemParameter = mySettingsFile("mappings")("system")(key.Replace(" ", "")).InnerText
            Catch ex As Exception
                AppendTextToFile("E1005: System parameter error: " & ex.Message)
                getSystemParameter = ""
            End Try
        End Function
        Public Function getConnectionParameter(ByVal parent As String, ByVal key As String) As String
            Try
                getConnectionParameter = mySettingsFile("mappings")("settings")(parent)(key.Replace(" ", "")).InnerText
            Catch ex As Exception
                AppendTextToFile("E1006: Settings parameter error: " & ex.Message)
                getConnectionParameter = ""
            End Try
        End Function
        Public ReadOnly Property SyncOn() As Integer
            Get
                Try
                    ' Returns 0 both when the element is missing and when its text is not an
                    ' integer.
                    Return CInt(mySettingsFile("mappings")("system")("synchronise").InnerText)
                Catch ex As Exception
                    Return 0
                End Try
            End Get
        End Property

        Public ReadOnly Property ProjectTypeCode() As Integer
            Get
                Try
                    ' Only a numeric type attribute replaces the stored code; otherwise the
                    ' previous value, initially 0, is returned.
                    If IsNumeric(mySettingsFile("mappings")("settings")("project").Attributes("type").Value) Then
                        myProjectTypeCode = CInt(mySettingsFile("mappings")("settings")("project").Attributes("type").Value)
                    End If
                Catch ex As Exception
                    AppendTextToFile("E1007: Settings parameter error: " & ex.Message)
                End Try
                Return myProjectTypeCode
            End Get
        End Property
        Public ReadOnly Property MainConnectionName() As String
            Get
                Try
                    ' A numeric name is ignored and the last stored name, initially Nothing, is
                    ' returned.
                    If Not IsNumeric(mySettingsFile("mappings")("settings")("main").Attributes("name").Value) Then
                        myMainConnName = mySettingsFile("mappings")("settings")("main").Attributes("name").Value
                    End If
                Catch ex As Exception
                    AppendTextToFile("E1008: Settings parameter error: " & ex.Message)
                End Try
                Return myMainConnName
            End Get
        End Property
        Public ReadOnly Property MainConnectionType() As Integer
            Get
                Try
                    If IsNumeric(mySettingsFile("mappings")("settings")("main").Attributes("type").Value) Then
                        myMainConnType = CInt(mySettingsFile("mappings")("settings")("main").Attributes("type").Value)
                    End If
                Catch ex As Exception
                    AppendTextToFile("E1009: Settings parameter error: " & ex.Message)
                End Try
                Return myMainConnType
            End Get
        End Property

        Public ReadOnly Property ExtConnectionName() As String
            Get
                ' This lookup has no Try, so a missing external element or name attribute throws
                ' to the caller instead of being logged.
                If Not IsNumeric(mySettingsFile("mappings")("settings")("external").Attributes("name").Value) Then
                    myExtConnName = mySettingsFile("mappings")("settings")("external").Attributes("name").Value
                End If
                Return myExtConnName
            End Get
        End Property
        Public ReadOnly Property ExtConnectionType() As Integer
            Get
                Try
                    ' A non-numeric or missing type leaves the stored value, starting at -1.
                    If IsNumeric(mySettingsFile("mappings")("settings")("external").Attributes("type").Value) Then
                        myExtConnType = CInt(mySettingsFile("mappings")("settings")("external").Attributes("type").Value)
                    End If
                Catch ex As Exception
                    AppendTextToFile("E1010: Settings parameter error: " & ex.Message)
                End Try
                Return myExtConnType
            End Get
        End Property

    End Class
#End Region

End Class
