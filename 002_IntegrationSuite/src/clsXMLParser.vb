Option Strict Off
Option Explicit On

Imports System.IO

''' <summary>
''' Loads one mapping file (the format clsMappingProject writes) and answers the handler and the
''' connectors: nodes by name, system variables, the last sync dates and the error log that lies
''' beside the mapping file.
''' </summary>
Public Class clsXMLParser

    ''' <summary>
    ''' The four kinds of job. The callers name them in several ways; each other name below is the
    ''' same job as the one it is set to.
    ''' </summary>
    Public Enum ClassType
        CRM_to_External = 1
        CRM_to_External_Syncronised = 2
        External_to_CRM = 3
        External_to_CRM_Syncronised = 4

        RIGHT = CRM_to_External
        UpdateMainUsingSyncObj = CRM_to_External
        Export_Main = CRM_to_External
        RIGHT_SYNC = CRM_to_External_Syncronised
        MappingReverse = CRM_to_External_Syncronised
        NoSync = External_to_CRM
        UpdateExtUsingSyncObj = External_to_CRM
        Import_External = External_to_CRM
        LEFT_SYNC = External_to_CRM_Syncronised
        Mapping = External_to_CRM_Syncronised
    End Enum

    ''' <summary>
    ''' Project type codes as the GUI stores them; Integration is the synchronised type 1.
    ''' </summary>
    Public Enum ProjectTypes
        Integration = 1
    End Enum

    Private myXMLFile As String
    Private myXMLFilePath As String
    Private myDoc As New XmlDocument
    Private myErrorsLogged As Boolean = False
    Const cSystem = "[system:"

    Public ReadOnly Property XMLFile() As String
        Get
            Return myXMLFile
        End Get
    End Property
    Public ReadOnly Property XMLFilePath() As String
        Get
            Return myXMLFilePath
        End Get
    End Property
    Public ReadOnly Property Export() As String
        Get
            Return "export"
        End Get
    End Property
    Public ReadOnly Property Import() As String
        Get
            Return "import"
        End Get
    End Property
    Public ReadOnly Property Settings() As String
        Get
            Return "settings"
        End Get
    End Property
    ''' <summary>
    ''' The error log lies beside the mapping file and takes its name.
    ''' </summary>
    Private ReadOnly Property ErrorLogFile() As String
        Get
            Return myXMLFilePath & myXMLFile & ".log"
        End Get
    End Property

    ''' <summary>
    ''' Path and file name are joined as they are, so the path must end with a separator.
    ''' </summary>
    Public Sub New(ByVal fileName As String, ByVal filePath As String)
        myXMLFile = fileName
        myXMLFilePath = filePath
        myDoc.Load(myXMLFilePath & myXMLFile)
    End Sub

    ''' <summary>
    ''' The first element of that name anywhere in the document, or Nothing.
    ''' </summary>
    Public Function GetElementNode(ByVal name As String) As XmlNode
        Dim nodes As XmlNodeList = myDoc.GetElementsByTagName(name)
        If nodes.Count = 0 Then
            Return Nothing
        End If
        Return nodes(0)
    End Function

    Public Function GetNodeChildren(ByVal node As XmlNode) As XmlNodeList
        If IsNothing(node) Then
            Return Nothing
        End If
        Return node.ChildNodes
    End Function

    ''' <summary>
    ''' Appends one line to the error log; a row adds its values after the message.
    ''' </summary>
    Public Sub WriteToErrorLogg(ByVal message As String, Optional ByVal row As DataRow = Nothing)
        Dim line As String = Now.ToString & " " & message
        If Not IsNothing(row) Then
            For Each value As Object In row.ItemArray
                line &= " | " & value.ToString
            Next
        End If
        File.AppendAllText(ErrorLogFile, line & Environment.NewLine)
        myErrorsLogged = True
    End Sub

    ''' <summary>
    ''' True when this run logged an error; logPath gets the log's path either way.
    ''' </summary>
    Public Function Errors(ByRef logPath As String) As Boolean
        logPath = ErrorLogFile
        Return myErrorsLogged
    End Function

    ''' <summary>
    ''' Each [system:Name] token is swapped for the text of mappings/system/name. [system:lastsyncdate]
    ''' is the last sync date of the job's direction: lastsyncdate_external for CRM-to-external jobs,
    ''' lastsyncdate_main otherwise. Single quotes are doubled as in ReplaceSourceVariables.
    ''' </summary>
    Public Function ReplaceSystemVariables(ByVal sql As String, ByVal classType As ClassType) As String
        If IsNothing(sql) Then
            Return sql
        End If
        Dim systemNode As XmlNode = GetElementNode("system")
        Dim startPos As Integer = sql.IndexOf(cSystem)
        Do While startPos >= 0
            Dim endPos As Integer = sql.IndexOf("]", startPos)
            Dim token As String = sql.Substring(startPos, endPos - startPos + 1)
            Dim name As String = token.Substring(cSystem.Length, token.Length - cSystem.Length - 1).ToLower
            If name = "lastsyncdate" Then
                If classType = ClassType.CRM_to_External Or classType = ClassType.CRM_to_External_Syncronised Then
                    name = "lastsyncdate_external"
                Else
                    name = "lastsyncdate_main"
                End If
            End If
            Dim value As String = ""
            If Not IsNothing(systemNode) AndAlso Not IsNothing(systemNode.Item(name)) Then
                value = systemNode.Item(name).InnerText
            End If
            sql = sql.Replace(token, value.Replace("'", "''"))
            startPos = sql.IndexOf(cSystem)
        Loop
        Return sql
    End Function

    ''' <summary>
    ''' Stores the date as lastsyncdate_external for CRM-to-external jobs (bolToCRMn True) and as
    ''' lastsyncdate_main otherwise, under mappings/system, and saves the mapping file.
    ''' </summary>
    Public Sub ChangeLastSyncDate(ByVal syncDate As String, ByVal bolToCRMn As Boolean)
        Dim name As String = "lastsyncdate_main"
        If bolToCRMn Then
            name = "lastsyncdate_external"
        End If
        Dim systemNode As XmlNode = GetElementNode("system")
        If IsNothing(systemNode) Then
            systemNode = myDoc.DocumentElement.AppendChild(myDoc.CreateElement("system"))
        End If
        If IsNothing(systemNode.Item(name)) Then
            systemNode.AppendChild(myDoc.CreateElement(name))
        End If
        systemNode.Item(name).InnerText = syncDate
        myDoc.Save(myXMLFilePath & myXMLFile)
    End Sub

End Class
