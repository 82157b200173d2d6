''' <summary>
''' A dialog that runs bulk imports and exports through clsXMLClassHandler and shows per-object
''' progress in a grid. Each start button calls myInitService with FilePath, FileName and a
''' direction; it builds a handler, starts its job, then reads the handler's SourceData and error
''' log. The handler's TransferOK events feed TransCounter, which keeps running counts per direction
''' and object. Its finish events restore the cursor and store the last transferred DataSet in
''' dsMain (and dsExt after an export), and later sync runs pass these into the next handler. Sync
''' dates are read from and written to project system parameters around each run and when a date box
''' loses focus.
''' </summary>
Public Class FormBulkWizard

#Region " Working vars "

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below follow whichever instance is assigned; each
    ''' new run's handler replaces the previous one and takes over its event wiring.
    ''' </summary>
    Private WithEvents myExport As clsXMLClassHandler
    Private WithEvents myImport As clsXMLClassHandler
    Private myFilePath As String
    Private myFileName As String
    ''' <summary>
    ''' Passed into the handler only for a sync import; it is set only when an export finishes, and
    ''' Load clears it.
    ''' </summary>
    Private dsExt As DataSet
    ''' <summary>
    ''' Passed into the handler only for a sync export; it is set when either an import or an export
    ''' finishes, and Load clears it.
    ''' </summary>
    Private dsMain As DataSet
    Private myDS As DataSet
    Private currentTable As String
    ''' <summary>
    ''' Shared and not assigned in this class; it is handed to the handler's Errors call after each
    ''' run.
    ''' </summary>
    Public Shared logFilePath As String
    Public errorsWritten As Boolean
    ''' <summary>
    ''' Captured when the form is constructed, so finish, error and failure paths can restore the
    ''' pointer after the wait cursor.
    ''' </summary>
    Private oldCursor As Cursor = Cursor
#End Region

#Region " Public properties "

    ''' <summary>
    ''' Untyped, so it is an Object property backed by a String field; start buttons pass it as the
    ''' data path.
    ''' </summary>
    Public Property FilePath()
        Get
            Return myFilePath
        End Get
        Set(ByVal value)
            myFilePath = value
        End Set
    End Property
    Public Property FileName()
        Get
            Return myFileName
        End Get
        Set(ByVal value)
            myFileName = value
        End Set
    End Property

#End Region

#Region " Init bulk services "

    Private Function myInitService(ByVal dataPath As String, ByVal dataFile As String, ByVal direction As String) As Boolean
        WarningMigration.Visible = True
        DataGridObjecs.Rows.Clear()
        myDS = Nothing
        pbErrorLog.Visible = False
        Cursor = Cursors.WaitCursor
        ' Rows.Add(1) adds one row and returns its index, which holds the "Reading data..." status
        ' line.
        Dim r As Integer = DataGridObjecs.Rows.Add(1)
        DataGridObjecs.Rows(r).Cells(0).Value = direction
        DataGridObjecs.Rows(r).Cells(1).Value = "Reading data..."
        Update()
        If direction = "import" Then
            Try
                ' Sync mode needs both an Integration project and a checked SyncOn; otherwise a
                ' non-sync handler is built with no prior DataSet.
                If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration And SyncOn.CheckState = CheckState.Checked Then
                    myImport = New clsXMLClassHandler(clsXMLParser.ClassType.LEFT_SYNC, dsExt, dataFile, dataPath)
                    myImport.ISDEMOMODE = FormMain.ISDEMOMODE
                    myImport.StartTransferJob()
                Else
                    myImport = New clsXMLClassHandler(clsXMLParser.ClassType.NoSync, Nothing, dataFile, dataPath)
                    myImport.ISDEMOMODE = FormMain.ISDEMOMODE
                    myImport.StartTransferJob()
                End If
                ' Tables(0) must exist; if SourceData is empty or Nothing, the exception lands in
                ' the Catch and is shown as a message box.
                myDS = myImport.SourceData
                currentTable = myDS.Tables(0).TableName
                GetSyncDates()
                ' Errors reports whether anything was written to the log, and only then is the
                ' error-log icon shown.
                errorsWritten = myImport.Errors(logFilePath)
                If errorsWritten Then pbErrorLog.Visible = True
                Update()
                Return True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        ElseIf direction = "export" Then
            Try
                If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration And SyncOn.CheckState = CheckState.Checked Then
                    myExport = New clsXMLClassHandler(clsXMLParser.ClassType.RIGHT_SYNC, dsMain, dataFile, dataPath)
                    myExport.ISDEMOMODE = FormMain.ISDEMOMODE
                    myExport.StartTransferJob()
                Else
                    myExport = New clsXMLClassHandler(clsXMLParser.ClassType.RIGHT, Nothing, dataFile, dataPath)
                    myExport.ISDEMOMODE = FormMain.ISDEMOMODE
                    myExport.StartTransferJob()
                End If
                myDS = myExport.SourceData
                currentTable = myDS.Tables(0).TableName
                GetSyncDates()
                errorsWritten = myExport.Errors(logFilePath)
                If errorsWritten Then pbErrorLog.Visible = True
                Update()
                Return True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        End If
        WarningMigration.Visible = False
        Cursor = oldCursor
    End Function

#End Region

#Region " Myimport events "

    Private Sub myImport_TransferOK(ByVal objName As String, ByVal boolIns As Boolean) Handles myImport.TransferOK
        TransCounter("import", objName, boolIns)
    End Sub

    Private Sub myImport_TransferFinishedOK(ByVal dsLastTransfered As System.Data.DataSet) Handles myImport.TransferFinishedOK
        Dim r As Integer = DataGridObjecs.Rows.Add(1)
        DataGridObjecs.Rows(r).Cells(0).Value = "import"
        DataGridObjecs.Rows(r).Cells(1).Value = "Finished!"
        WarningMigration.Visible = False
        ' Kept so that a following sync export sends this result.
        dsMain = dsLastTransfered
        Cursor = oldCursor
        MsgBox(ControlChars.NewLine & "The import has finished!" & ControlChars.NewLine & ControlChars.NewLine, MsgBoxStyle.Information, "Finished")
    End Sub

    Private Sub myExport_TransferFinishedOK(ByVal dsLastTransfered As System.Data.DataSet) Handles myExport.TransferFinishedOK
        Dim r As Integer = DataGridObjecs.Rows.Add(1)
        DataGridObjecs.Rows(r).Cells(0).Value = "export"
        DataGridObjecs.Rows(r).Cells(1).Value = "Finished!"
        ' Both fields get the result, so the next sync import (dsExt) and the next sync export
        ' (dsMain) both start from it.
        dsExt = dsLastTransfered
        WarningMigration.Visible = False
        dsMain = dsLastTransfered
        Cursor = oldCursor
        MsgBox(ControlChars.NewLine & "The export has finished!" & ControlChars.NewLine & ControlChars.NewLine, MsgBoxStyle.Information, "Finished")
    End Sub

    ''' <summary>
    ''' Serves both handlers, and the grid row is labelled "errors" whichever direction failed.
    ''' </summary>
    Private Sub myImport_TransferFiishedWithError(ByVal ex As System.Exception) Handles myImport.TransferFiishedWithError, myExport.TransferFiishedWithError
        Dim r As Integer = DataGridObjecs.Rows.Add(1)
        DataGridObjecs.Rows(r).Cells(0).Value = "errors"
        DataGridObjecs.Rows(r).Cells(1).Value = "Finished!"
        WarningMigration.Visible = False
        Cursor = oldCursor
        MsgBox(ControlChars.NewLine & "The transfer finished with errors!" & ControlChars.NewLine & ControlChars.NewLine & ex.Message _
               , MsgBoxStyle.Information, "Error")
    End Sub

    Private Sub myExport_TransferOK(ByVal objName As String, ByVal boolIns As Boolean) Handles myExport.TransferOK
        TransCounter("export", objName, boolIns)
    End Sub

#End Region

#Region " Object report "

    ''' <summary>
    ''' Looks for rows whose first two cells equal the direction and object name and bumps inserts
    ''' or updates plus totals; if none matches, it adds a row starting at 1/0/1. Example: a first
    ''' import insert of "Customer" gives inserts 1, updates 0, totals 1; a later update of it gives
    ''' updates 1, totals 2.
    ''' </summary>
    Private Sub TransCounter(ByVal direction As String, ByVal objName As String, ByVal boolIns As Boolean)
        Dim found As Boolean = False
        currentTable = objName
        For Each rw As DataGridViewRow In DataGridObjecs.Rows
            If rw.Cells(0).Value = direction And rw.Cells(1).Value = currentTable Then
                Dim temp = 0
                Integer.TryParse(rw.Cells(2).Value, temp)
                If boolIns Then
                    ' The cell holds an Integer set when the row was created, so += is a
                    ' late-bound numeric add on the Object value.
                    rw.Cells.Item("inserts").Value += 1
                Else
                    rw.Cells.Item("updates").Value += 1
                End If
                rw.Cells.Item("totals").Value += 1
                found = True
            End If
        Next
        If Not found Then
            Dim r As Integer = DataGridObjecs.Rows.Add(1)
            DataGridObjecs.Rows(r).Cells(0).Value = direction
            DataGridObjecs.Rows(r).Cells(1).Value = currentTable
            If boolIns Then
                DataGridObjecs.Rows(r).Cells("inserts").Value = 1
                DataGridObjecs.Rows(r).Cells("updates").Value = 0
            Else
                DataGridObjecs.Rows(r).Cells("updates").Value = 1
                DataGridObjecs.Rows(r).Cells("inserts").Value = 0
            End If
            DataGridObjecs.Rows(r).Cells("totals").Value = 1
        End If
        Update()
    End Sub

#End Region

#Region " Form events "

    ''' <summary>
    ''' For Integration projects, it shows the sync controls and widens the form by 250 px when it
    ''' is under 800. Otherwise, it narrows the form by the same amount when it is over 800, so
    ''' repeated loads do not keep growing it.
    ''' </summary>
    Private Sub FormBulkWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dsMain = Nothing
        dsExt = Nothing
        If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
            SyncGroupBox.Visible = True
            If Me.Width < 800 Then
                GroupBoxProgress.Left = GroupBoxProgress.Left + 250
                Me.Width = Me.Width + 250
            End If
            GetSyncDates()
        Else
            SyncGroupBox.Visible = False
            If Me.Width > 800 Then
                GroupBoxProgress.Left = GroupBoxProgress.Left - 250
                Me.Width = Me.Width - 250
            End If
        End If
        StartImport.Enabled = True
        StartExportBtn.Enabled = True
        DataGridObjecs.Rows.Clear()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the project's temp XML first so the values read are current; an empty parameter
    ''' shows the current time as a string.
    ''' </summary>
    Private Sub GetSyncDates()
        If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
            FormMain.myProject.TempXmlFile_ReLoad()
            ImpSyncDate.Text = FormMain.myProject.getSystemParameter("lastsyncdate_main")
            If ImpSyncDate.Text = "" Then
                ImpSyncDate.Text = Date.Now.ToString
            End If
            ExpSyncDate.Text = FormMain.myProject.getSystemParameter("lastsyncdate_external")
            If ExpSyncDate.Text = "" Then
                ExpSyncDate.Text = Date.Now.ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the box text unvalidated and saves the project file, only for Integration projects.
    ''' </summary>
    Private Sub SetSyncDates()
        If FormMain.myProject.ProjectTypeCode = clsXMLParser.ProjectTypes.Integration Then
            FormMain.myProject.setSystemParameter("lastsyncdate_main", ImpSyncDate.Text)
            FormMain.myProject.setSystemParameter("lastsyncdate_external", ExpSyncDate.Text)
            FormMain.myProject.XmlFile_Save()
        End If
    End Sub

    ''' <summary>
    ''' The date boxes are editable only while sync is on; the colour change marks the disabled
    ''' state.
    ''' </summary>
    Private Sub SyncOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SyncOn.CheckedChanged
        If SyncOn.CheckState = CheckState.Checked Then
            ImpSyncDate.Enabled = True
            ExpSyncDate.Enabled = True
            ImpSyncDate.BackColor = Color.White
            ExpSyncDate.BackColor = Color.White
        Else
            ImpSyncDate.Enabled = False
            ExpSyncDate.Enabled = False
            ImpSyncDate.BackColor = Color.WhiteSmoke
            ExpSyncDate.BackColor = Color.WhiteSmoke
        End If
    End Sub

    ''' <summary>
    ''' Leaving either box saves both dates.
    ''' </summary>
    Private Sub SyncDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImpSyncDate.Leave, ExpSyncDate.Leave
        SetSyncDates()
    End Sub

    Private Sub StartImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartImport.Click

        '*************** Standard migration *******************

        myInitService(FilePath, FileName, "import")
        ' Reads the dates and then writes them back, so a blank parameter replaced by the current
        ' time becomes a stored value.
        GetSyncDates()
        SetSyncDates()
    End Sub

    Private Sub WarningButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarningButton.Click
        WarningMigration.Visible = False
    End Sub

    Private Sub StartExportBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartExportBtn.Click

        '*************** Standard migration *******************

        myInitService(FilePath, FileName, "export")
        GetSyncDates()
        SetSyncDates()

    End Sub

    ''' <summary>
    ''' If a direction's handler was never created, the field is Nothing; the assignment then throws
    ''' and the empty Catch ignores it, so the other handler still gets its flag.
    ''' </summary>
    Private Sub StopButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopButton.Click

        Try
            myImport.EXITBYSYSTEM = True
        Catch ex As Exception
        End Try

        Try
            myExport.EXITBYSYSTEM = True
        Catch ex As Exception
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Disposes the form on close and then returns focus to the main form.
    ''' </summary>
    Private Sub FormBulkWizard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
        FormMain.Focus()
    End Sub

    ''' <summary>
    ''' Opens the event log window modally.
    ''' </summary>
    Private Sub pbErrorLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbErrorLog.Click
        FormEvents.ShowDialog()
    End Sub
End Class
