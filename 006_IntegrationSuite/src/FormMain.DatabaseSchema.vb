' Builds part of the main form: properties that show or hide menu items, a close prompt that can
' save the project, layout code that sizes controls from the form's dimensions, a type lookup in
' the source-object grid, and database helpers. Each database helper opens either a SQL Server
' connection with integrated security or an ODBC connection through a DSN. Each one shows a wait
' cursor while it works and restores the previous cursor on both the success and error paths.
' Errors are shown in a message box rather than thrown, so callers get an empty table or nothing
' back.
Imports IntegrationConfig
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security



Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
    
#Region "Declarations"


 
#End Region

#Region "Properties"

    ''' <summary>
    ''' Demo mode disables both the integration service menu and ToolStripButtonDepWiz, and turning
    ''' it off re-enables both. The setter is private, so only this class can switch the mode and
    ''' keep the controls in step.
    ''' </summary>
    Friend Property ISDEMOMODE() As Boolean
        Get
            Return myIsDemoMode
        End Get
        Private Set(ByVal value As Boolean)
            myIsDemoMode = value

            If (myIsDemoMode = True) Then
                Me.IntegrationServiceToolStripMenuItem.Enabled = False

                Me.ToolStripButtonDepWiz.Enabled = False
            Else
                Me.IntegrationServiceToolStripMenuItem.Enabled = True

                Me.ToolStripButtonDepWiz.Enabled = True
            End If

        End Set
    End Property

    ''' <summary>
    ''' The value is kept as a string in element 1 of myIsAdaptor, and the getter converts it back
    ''' with CInt. For example, setting 1 stores "1" and reading returns 1.
    ''' </summary>
    Friend Property ADAPTOR_MWS16MI() As Integer
        Get
            Return CInt(myIsAdaptor(1))
        End Get
        Private Set(ByVal value As Integer)

            ' The menu item is visible only when the value is 1 and the project's external
            ' connection type equals the tested enum member. VB's And evaluates both sides, so
            ' myProject is dereferenced even when the value is not 1.
            If value = 1 And myProject.ExtConnectionType = clsExternalSystemConnector.ExternalSystem.Movex Then

                Me.AddCustomAttributeToolStripMenuItem.Visible = True

            Else

                Me.AddCustomAttributeToolStripMenuItem.Visible = False
            End If

            myIsAdaptor(1) = CStr(value)
        End Set
    End Property

   
#End Region

#Region "Form Events"

    Private Sub FormMain_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' The prompt appears only for a project that has a name. Yes saves the settings first and then
    ''' the project XML, No closes without saving, and Cancel keeps the form open.
    ''' </summary>
    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        ' Any exception from the prompt or the save is caught here, shown, and the form stays open.
        Try
            If Not String.IsNullOrEmpty(myProject.Name) Then
                Select Case MsgBox(vbCrLf & vbCrLf & "Do you want to save your project before you exit?" & vbCrLf & vbCrLf, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "Exit")
                    Case vbYes
                        SaveSettings()
                        myProject.XmlFile_Save()

                    Case vbNo
                        '...do nothing

                    Case vbCancel
                        ' Setting e.Cancel stops the close. Exiting early skips nothing else,
                        ' because the Select is the last step.
                        e.Cancel = True
                        Exit Sub
                End Select

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            e.Cancel = True
        End Try
      

    End Sub

    ''' <summary>
    ''' Handles the form's resize and the Import and Settings tabs gaining focus. All of these, and
    ''' the splitter handler below, share the parameterless layout routine.
    ''' </summary>
    Private Sub Form_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize, TabPageImport.GotFocus, TabPageSettings.GotFocus
        Call Form_Resize()
    End Sub

    Private Sub Form_Resize()

        ' Centers the start box, lifted 30 pixels above center. For example, a width of 800 and a
        ' box of 300 give Left = 250. Math.Round uses banker's rounding, so 250.5 becomes 250.
        StartGroupBox.Left = Math.Round((Me.Width - StartGroupBox.Width) / 2)
        StartGroupBox.Top = Math.Round((Me.Height - StartGroupBox.Height) / 2) - 30

        TabControlMain.Height = Me.Height - TabControlMain.Top
        TabControlMain.Width = Me.Width - TabControlMain.Left

        TabControlBrowser.Height = Me.Height - TabControlBrowser.Top

        ' Both controls stretch to the bottom of the tab control, less a fixed 57-pixel margin.
        DataGridAttrSearch.Height = TabControlMain.Height - DataGridAttrSearch.Top - 57
        TreeViewMappings.Height = TabControlMain.Height - TreeViewMappings.Top - 57

        PictureBox1.Left = Me.Width - PictureBox1.Width
        SplitImport.Height = (TabPageImport.Height)
        SplitImport.Width = Me.Width - SplitImport.Left

        ' The entity grid takes the height left below the splitter, after its own top offset and
        ' the attribute label panel, plus 8 pixels back.
        DataGridEntityAttr.Height = SplitImport.Height - (SplitImport.SplitterDistance + DataGridEntityAttr.Top + PanelAttrLbl.Height - 8)
        DataGridEntityAttr.Width = Me.Width - TabControlMain.Left - 12

        PanelEntityLbl.Width = TabControlMain.Width
        PanelAttrLbl.Width = TabControlMain.Width

        PanelOverview.Width = TabControlMain.Width
        PanelSettings.Width = TabControlMain.Width

        ' When the two panels together fill or exceed the split container, the splitter moves to
        ' height − Panel1MinSize + 1. For example, a height of 500 and a minimum of 25 give 476.
        If SplitImport.Panel1.Height + SplitImport.Panel2.Height >= SplitImport.Height Then
            SplitImport.SplitterDistance = SplitImport.Height - SplitImport.Panel1MinSize + 1
        End If


    End Sub

#End Region

#Region "General Functions"

    ''' <summary>
    ''' Compares the name case-insensitively with column 1 of each row in SourceSqlObjecs and
    ''' returns column 2 of the first match in lower case. If no row matches, it returns "string".
    ''' The cells are read late-bound, so each compared cell must hold a value that has ToLower.
    ''' </summary>
    Public Function GetSourceType(ByVal name As String) As String
        Dim row1 As DataGridViewRow

        For Each row1 In Me.SourceSqlObjecs.Rows
            If name.ToLower = row1.Cells(1).Value.tolower() Then
                Return (row1.Cells(2).Value.tolower())

            End If
        Next
        Return "string"
    End Function

    ''' <summary>
    ''' Sizes the grid from panel 2 right after the drag, then runs the full layout, which
    ''' recomputes the grid's height again.
    ''' </summary>
    Private Sub SplitImport_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitImport.SplitterMoved
        DataGridEntityAttr.Height = SplitImport.Panel2.Height - 93
        DataGridEntityAttr.Width = SplitImport.Panel2.Width - 7

        Form_Resize()

    End Sub

#End Region

#Region "DatabaseSchema"

    ''' <summary>
    ''' Runs the query under the current Windows identity. Fill opens and closes the connection
    ''' itself, so there is no explicit Open. On failure, the table returned may be empty or partly
    ''' filled.
    ''' </summary>
    Private Function getDataTableBySQL(ByVal sqlQuery As String, ByVal databaseServer As String, ByVal databaseName As String) As DataTable

        Dim connection As New SqlConnection("Data Source=" & databaseServer & ";Initial Catalog=" & databaseName & ";Integrated Security=SSPI")
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter

        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        Try
            da.SelectCommand = New SqlCommand(sqlQuery, connection)
            da.Fill(dt)
            connection.Close()

        Catch ex As Exception
            Me.Cursor = oldCursor
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            connection.Close()

        End Try

        ' Reached on both paths; the catch restores the cursor early so the message box shows a
        ' normal cursor.
        Me.Cursor = oldCursor

        Return dt

    End Function

    ''' <summary>
    ''' Opens the connection and reads the "Tables" schema collection. Nothing is returned, and
    ''' connection errors appear only as a message box.
    ''' </summary>
    Public Sub getDatabaseStructureBySQL(ByVal databaseServer As String, ByVal databaseName As String)
        
        Dim connection As New SqlConnection("Data Source=" & databaseServer & ";Initial Catalog=" & databaseName & ";Integrated Security=SSPI")
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter

        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        Try
            connection.Open()
            Dim TablesTable As DataTable = connection.GetSchema("Tables")
            Dim Records As Boolean = False

            For Each row As DataRow In TablesTable.Rows
                If Not Records Then Records = True

            Next

            connection.Close()
        Catch ex As Exception
            Me.Cursor = oldCursor
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            connection.Close()
        End Try

        Me.Cursor = oldCursor
    End Sub

    ''' <summary>
    ''' Credentials go into the connection string only when a user name is given. Otherwise the DSN
    ''' alone is used, and authentication comes from the DSN or driver configuration.
    ''' </summary>
    Public Sub getDatabaseStructureByDSN(ByVal dsnName As String, Optional ByVal userName As String = "", Optional ByVal password As String = "")
       
        Dim connection As New OdbcConnection()
        Dim dt As New DataTable
        Dim da As New OdbcDataAdapter

        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        Try
            If Not String.IsNullOrEmpty(userName) Then
                connection.ConnectionString = "DSN=" & dsnName & ";UID=" & userName & ";PWD=" & password & ""
            Else
                connection.ConnectionString = "DSN=" & dsnName
            End If
            connection.Open()

            Dim TablesTable As DataTable = connection.GetSchema("Tables")
            Dim Records As Boolean = False

            For Each row As DataRow In TablesTable.Rows
                If Not Records Then Records = True

                If row(3).ToString = "TABLE" Then
                End If

            Next

            connection.Close()
        Catch ex As Exception
            Me.Cursor = oldCursor
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            connection.Close()
        End Try

        Me.Cursor = oldCursor

    End Sub

    ''' <summary>
    ''' FillSchema with SchemaType.Source fills the table with the query's columns, types and keys
    ''' from the database but no rows. It needs the explicit Open above.
    ''' </summary>
    Public Function getDataTableStructureBySQL(ByVal sqlQuery As String, ByVal databaseServer As String, ByVal databaseName As String) As DataTable
       
        Dim connection As New SqlConnection("Data Source=" & databaseServer & ";Initial Catalog=" & databaseName & ";Integrated Security=SSPI")
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter

        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        Try
            connection.Open()
            da.SelectCommand = New SqlCommand(sqlQuery, connection)
            da.FillSchema(dt, SchemaType.Source)

            connection.Close()
        Catch ex As Exception
            Me.Cursor = oldCursor
            connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try

        Me.Cursor = oldCursor

        Return dt

    End Function

    ''' <summary>
    ''' The ODBC counterpart of the schema query. It builds the connection string the same way as
    ''' the other DSN helpers, and the table has no columns if opening or querying fails.
    ''' </summary>
    Public Function getDataTableStructureByDSN(ByVal sqlQuery As String, ByVal dsnName As String, Optional ByVal userName As String = "", Optional ByVal password As String = "") As DataTable

        Dim connection As New OdbcConnection()
        Dim dt As New DataTable
        Dim da As New OdbcDataAdapter

        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        Try
            If Not String.IsNullOrEmpty(userName) Then
                connection.ConnectionString = "DSN=" & dsnName & ";UID=" & userName & ";PWD=" & password & ""
            Else
                connection.ConnectionString = "DSN=" & dsnName
            End If

            connection.Open()
            da.SelectCommand = New OdbcCommand(sqlQuery, connection)
            da.FillSchema(dt, SchemaType.Source)

            connection.Close()
        Catch ex As Exception
            Me.Cursor = oldCursor
            connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try

        Me.Cursor = oldCursor

        Return dt

    End Function

    ''' <summary>
    ''' Returns True only if the DSN connection opens. Any exception returns False without a
    ''' message, so callers decide how to report it.
    ''' </summary>
    Public Function getDataTestByDSN(ByVal dsnName As String, Optional ByVal userName As String = "", Optional ByVal password As String = "") As Boolean

        Dim connection As New OdbcConnection()
        Dim dt As New DataTable
        Dim da As New OdbcDataAdapter

        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        Try

            If Not String.IsNullOrEmpty(userName) Then
                connection.ConnectionString = "DSN=" & dsnName & ";UID=" & userName & ";PWD=" & password & ""
            Else
                connection.ConnectionString = "DSN=" & dsnName
            End If

            connection.Open()
            connection.Close()

        Catch ex As Exception
            Me.Cursor = oldCursor
            connection.Close()
            Return False
        End Try

        Me.Cursor = oldCursor

        Return True 'Success

    End Function

#End Region

End Class
