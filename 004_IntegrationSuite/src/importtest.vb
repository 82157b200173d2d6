' Test form that shows a fixed XML file in a rich text box on load, then builds clsXMLClassHandler
' objects for external import (Button1) and main export (Button3) and shows their data sets in one
' grid. myDS holds the data set being browsed; Button4 cycles its tables, while Button5 and
' Button6 switch it between the handler's source and mapped data. Button2 and Button7 start the
' export and import transfers, so Button3 must come before Button2 and Button1 before Button7. If
' they don't, the Nothing handler throws and the error is shown in a message box.
Imports System.IO
Public Class importtest

    Private xml As clsXMLParser

    Private WithEvents myExport As clsXMLClassHandler
    Private WithEvents myImport As clsXMLClassHandler
    Private dsExt As DataSet
    Private dsMain As DataSet

    Private crm As clsCRMConnector

    Private myDS As DataSet
    ''' <summary>
    ''' Button5 and Button6 share this toggle. After Button5 sets it to 1, a press of Button6 shows
    ''' the export source data, not its mapped data.
    ''' </summary>
    Private index As Integer = 0

    Private myFile As String = "campain test.xml"
    Private myPath As String = "C:\Documents and Settings\testuser\Skrivbord\Import test\"
    ''' <summary>
    ''' This index isn't reset when myDS changes. Button4 carries on from the old value and falls
    ''' back to 0 once the value passes the new table count.
    ''' </summary>
    Private tableIndex As Integer = 0

    Private Sub importtest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xml = New clsXMLParser(myFile, myPath)
        ' The path and file name are joined without a separator, so myPath has to end in a
        ' backslash.
        rtfXML.AppendText(File.ReadAllText(xml.XMLFilePath + xml.XMLFile))

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Button1.Enabled = False

        Try
            ' dsExt stays Nothing until an export transfer finishes and its event stores the
            ' result there.
            myImport = New clsXMLClassHandler(clsXMLParser.ClassType.Import_External, dsExt, myFile, myPath)

            ' Only the first table is shown here; Button4 pages through the rest.
            dgvImport.DataSource = myImport.SourceData.Tables(0)

            myDS = myImport.SourceData
            lblTable.Text = myDS.Tables(0).TableName

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

        Button1.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            ' myExport is Nothing until Button3 has run, and the resulting exception is caught
            ' below.
            myExport.StartTransferJob()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Button3.Enabled = False

        Try

            myExport = New clsXMLClassHandler(clsXMLParser.ClassType.Export_Main, dsMain, myFile, myPath)
            dgvImport.DataSource = myExport.SourceData.Tables(0)
            myDS = myExport.SourceData
            lblTable.Text = myDS.Tables(0).TableName

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Button3.Enabled = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Cycles through the tables of myDS; with three tables the index goes 0, 1, 2, 0. Until
        ' Import or Export has set myDS the click does nothing.
        If myDS Is Nothing Then Exit Sub

        tableIndex = tableIndex + 1

        If tableIndex >= myDS.Tables.Count Then
            tableIndex = 0
        End If

        lblTable.Text = myDS.Tables(tableIndex).TableName
        dgvImport.DataSource = myDS.Tables(tableIndex)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If myImport Is Nothing Then Exit Sub

        If index = 0 Then
            index = 1
            myDS = myImport.MappedData
        Else
            index = 0
            myDS = myImport.SourceData
        End If

        dgvImport.DataSource = myDS.Tables(0)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        If myExport Is Nothing Then Exit Sub

        If index = 0 Then
            index = 1
            myDS = myExport.MappedData
        Else
            index = 0
            myDS = myExport.SourceData
        End If

        dgvImport.DataSource = myDS.Tables(0)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Button7.Enabled = False

        Try
            ' myImport is Nothing until Button1 has run, and the resulting exception is caught
            ' below.
            myImport.StartTransferJob()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Button7.Enabled = True

    End Sub

    Private Sub myImport_TransferFinishedOK(ByVal dsLastTransfered As System.Data.DataSet) Handles myImport.TransferFinishedOK

        ' The import result lands in dsMain, which the next Button3 press passes to the export
        ' handler.
        dsMain = dsLastTransfered

        If dsMain.Tables.Count > 0 Then
            dgvImport.DataSource = dsMain.Tables(0)
        Else
            ' A result with no tables shows an empty grid instead of leaving the previous table on
            ' screen.
            dgvImport.DataSource = New DataTable
        End If

    End Sub

    Private Sub myExport_TransferFinishedOK(ByVal dsLastTransfered As System.Data.DataSet) Handles myExport.TransferFinishedOK

        ' The export result lands in dsExt, which the next Button1 press passes to the import
        ' handler.
        dsExt = dsLastTransfered

        If dsExt.Tables.Count > 0 Then
            dgvImport.DataSource = dsExt.Tables(0)
        Else
            dgvImport.DataSource = New DataTable
        End If

    End Sub
End Class
