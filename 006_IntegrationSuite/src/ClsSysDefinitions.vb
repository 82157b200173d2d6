''' <summary>
''' Reads the system and object definition template files from a templates folder beside the running
''' executable, returning them as DataSet tables or a looked-up system type. Each getter builds a
''' new DataSet from disk, so nothing is cached and file edits show on the next call. Path helpers
''' split a path at its last slash or backslash.
''' </summary>
Public Class ClsSysDefinitions
    Private myDefinitionFile As System.Xml.XmlDocument

    Public ReadOnly Property getPath() As String
        Get
            Return getSysPath() & "templates\_SystemDefinitionsFile.qbixtemplate"
        End Get
    End Property
    Public ReadOnly Property getPathObjDef() As String
        Get
            Return getSysPath() & "templates\_ObjectDefinitionsFile.qbixtemplate"
        End Get
    End Property

    Public Function getSystemId(ByVal name As String) As String
        Dim ds As DataSet = New DataSet
        ds.ReadXml(getPath)
        Dim system As DataRow
        ' Single quotes are doubled to keep the name inside the filter literal; with several
        ' matches the last row's type wins, and with none "0" is returned.
        Dim systemRows As DataRow() = ds.Tables("system").Select("name = '" & Replace(name, "'", "''") & "'")
        Dim id As Integer
        For Each system In systemRows
            id = system("type")
        Next
        Return CStr(id)
    End Function
    Public Function getSystemParameters() As DataTable
        Dim ds As DataSet = New DataSet
        ds.ReadXml(getPath)
        Return ds.Tables("parameter")
    End Function
    Public Function getObjectParameters() As DataTable
        Dim ds As DataSet = New DataSet
        ds.ReadXml(getPathObjDef)
        Return ds.Tables("parameter")
    End Function
    Public Function getSystems() As DataTable
        Dim ds As DataSet = New DataSet
        ds.ReadXml(getPath)
        Return ds.Tables("system")
    End Function
    Public Function getAll() As DataSet
        Dim ds As DataSet = New DataSet
        ds.ReadXml(getPath)
        Return ds
    End Function
    Public Function getFilePath(ByVal fullFileName As String)
        ' With no separator the index is -1, giving an empty string; "C:\a\b.txt" gives "C:\a\".
        Return fullFileName.Substring(0, fullFileName.LastIndexOfAny("\/".ToCharArray) + 1)
    End Function

    Public Function getFileName(ByVal fullFileName As String)
        Return fullFileName.Substring(fullFileName.LastIndexOfAny("\/".ToCharArray) + 1)
    End Function
    Public Function getSysPath() As String
        Dim path As String = Application.ExecutablePath.ToString()
        ' The result ends with a separator, so template names can be appended directly.
        Return path.Substring(0, path.LastIndexOfAny("\/".ToCharArray) + 1)
    End Function

End Class
