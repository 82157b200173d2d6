' Manages a mapping project stored as XML, keeping the project file on disk apart from a working
' copy that every edit goes to. XmlFile_Open or XmlFile_New must run first: they set the folder
' and file name, load or template the working document and write it to a temporary file beside the
' project file. Properties and the set/get helpers read and change nodes under the mappings root,
' mostly under settings, system and the entity list of each direction, and nearly every write
' saves the working copy to that temporary file at once. XmlFile_Save clones the working copy into
' the project document and writes both files. The nested entity and attribute classes copy one
' entity's or one target's values into fields and write them back into the working copy of the
' instance passed as sender.
Imports System.IO
Imports System.Xml

Public Class clsMappingProject
#Region "Declarations"
    Dim myDataSet As DataSet
    Dim myDataTable As DataTable
    Dim myProjectName As String
    ''' <summary>
    ''' Becomes True only when XmlFile_Save finishes writing both files; TempXmlFile_Save, a failed
    ''' save and close set it back to False.
    ''' </summary>
    Dim myProjectSaved As Boolean = False
    ''' <summary>
    ''' -1 means no type is known; XmlFile_New uses template 0 for any code of 0 or less, so -1 and
    ''' 0 give the same template.
    ''' </summary>
    Dim myProjectTypeCode As Integer = -1
    ''' <summary>
    ''' Default returned by ProjectTypeName when the working copy has no type name attribute; close
    ''' restores it.
    ''' </summary>
    Dim myProjectTypeName As String = "Standard"
    ''' <summary>
    ''' Folder of the project file; the XmlFilePath setter keeps it ending with a separator unless
    ''' it is empty, so file paths are built by plain concatenation.
    ''' </summary>
    Dim myXmlFilePath As String = ""
    Dim myXmlFileName As String = ""
    ''' <summary>
    ''' Project document as last loaded from or written to the project file; XmlFile_Save replaces
    ''' this object with a clone of the working copy.
    ''' </summary>
    Dim myXmlFile As New XmlDocument
    ''' <summary>
    ''' Temporary file name derived in the XmlFileName setter; it lives in the same folder as the
    ''' project file.
    ''' </summary>
    Dim myTempXmlFileName As String = ""
    ''' <summary>
    ''' Full path of an earlier temporary file that XmlFile_Save deletes when it differs from the
    ''' current temporary path.
    ''' </summary>
    Dim myTempXmlFileOld As String = ""
    ''' <summary>
    ''' Working copy that all set helpers and the nested classes edit; most edits are followed by
    ''' saving it to XmlFilePath plus TempXmlFileName, so the temporary file normally matches it.
    ''' </summary>
    Dim myTempXmlFile As New XmlDocument
    ''' <summary>
    ''' The four connection fields are caches returned when the working copy lacks a usable
    ''' attribute; -1 marks an unknown type.
    ''' </summary>
    Dim myMainConnName As String
    Dim myMainConnType As Integer = -1
    Dim myExtConnName As String
    Dim myExtConnType As Integer = -1
    ''' <summary>
    ''' Element name under each direction node that holds the entity elements; it is Shared so the
    ''' nested classes can use it while walking the sender's document.
    ''' </summary>
    Private Shared myObjectClass As String = "entities"
#End Region

#Region "Properties"
    ''' <summary>
    ''' Reads the name attribute of mappings/settings/main from the working copy and caches it; a
    ''' missing node shows a message box and the cached value comes back instead.
    ''' </summary>
    Public Property MainConnectionName() As String
        Get
            Try
                ' A purely numeric name is not taken, so the previously cached name is returned;
                ' for example an attribute value of 12 leaves the cache unchanged.
                If Not (IsNumeric(myTempXmlFile.Item("mappings").Item("settings").Item("main").Attributes("name").Value)) Then
                    myMainConnName = myTempXmlFile.Item("mappings").Item("settings").Item("main").Attributes("name").Value
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
            Return myMainConnName
        End Get
        Set(ByVal value As String)
            ' Cache first, then write the attribute, which also saves the working copy. When the
            ' main element is missing, setXmlNodeAttr receives Nothing and nothing is written,
            ' without any message.
            myMainConnName = value
            setXmlNodeAttr(myTempXmlFile.Item("mappings").Item("settings").Item("main"), "name", value)
        End Set
    End Property
    ''' <summary>
    ''' Takes the type attribute of the main element only when it is numeric, converting it
    ''' implicitly to Integer; otherwise, or on any error, which is ignored silently, the cached
    ''' value, -1 at first, is returned.
    ''' </summary>
    Public Property MainConnectionType() As Integer
        Get
            Try
                If IsNumeric(myTempXmlFile.Item("mappings").Item("settings").Item("main").Attributes("type").Value) Then
                    myMainConnType = myTempXmlFile.Item("mappings").Item("settings").Item("main").Attributes("type").Value
                End If
            Catch ex As Exception
            End Try
            Return myMainConnType
        End Get
        Set(ByVal value As Integer)
            myMainConnType = value
            ' The Integer is stored as its decimal text, so 3 becomes "3"; 0 is written too, since
            ' setXmlNodeAttr skips only empty strings.
            setXmlNodeAttr(myTempXmlFile.Item("mappings").Item("settings").Item("main"), "type", value)
        End Set
    End Property
    ''' <summary>
    ''' Works like MainConnectionName for the external element, but without a Try, so a missing
    ''' external element or name attribute raises an exception to the caller instead of showing a
    ''' message box.
    ''' </summary>
    Public Property ExtConnectionName() As String
        Get
            If Not (IsNumeric(myTempXmlFile.Item("mappings").Item("settings").Item("external").Attributes("name").Value)) Then
                myExtConnName = myTempXmlFile.Item("mappings").Item("settings").Item("external").Attributes("name").Value
            End If
            Return myExtConnName
        End Get
        Set(ByVal value As String)
            myExtConnName = value
            setXmlNodeAttr(myTempXmlFile.Item("mappings").Item("settings").Item("external"), "name", value)
        End Set
    End Property
    ''' <summary>
    ''' Same rule as MainConnectionType for the external element: numeric values only, errors
    ''' ignored, cached value as fallback.
    ''' </summary>
    Public Property ExtConnectionType() As Integer
        Get
            Try
                If IsNumeric(myTempXmlFile.Item("mappings").Item("settings").Item("external").Attributes("type").Value) Then
                    myExtConnType = myTempXmlFile.Item("mappings").Item("settings").Item("external").Attributes("type").Value
                End If
            Catch ex As Exception
            End Try
            Return myExtConnType
        End Get
        Set(ByVal value As Integer)
            myExtConnType = value
            setXmlNodeAttr(myTempXmlFile.Item("mappings").Item("settings").Item("external"), "type", value)
        End Set
    End Property
    ''' <summary>
    ''' Reads the name attribute of the project element; if the element or attribute is missing the
    ''' exception is ignored and the last cached name is returned.
    ''' </summary>
    Public Property Name() As String
        Get
            Try
                myProjectName = myTempXmlFile.Item("mappings").Item("settings").Item("project").Attributes("name").InnerText
            Catch ex As Exception
            End Try
            Return myProjectName
        End Get
        Set(ByVal value As String)
            myProjectName = value
            Try
                ' Calling setXmlNode with empty text only makes sure a project element exists,
                ' adding an empty one if needed, so the attribute write that follows has a target.
                setXmlNode(myTempXmlFile.Item("mappings").Item("settings"), "project", "")
                setXmlNodeAttr(myTempXmlFile.Item("mappings").Item("settings").Item("project"), "name", value)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Reads the type name from the project element, trying the lower-case attribute first and the
    ''' mixed-case one only when the first is absent; with neither present the exception is ignored
    ''' and the cached value, initially Standard, is returned.
    ''' </summary>
    Public Property ProjectTypeName() As String
        Get
            Try
                Dim myProjectNode As XmlNode = myTempXmlFile.Item("mappings").Item("settings").Item("project")
                myProjectTypeName = If(myProjectNode.Attributes("typename"), myProjectNode.Attributes("TypeName")).InnerText
            Catch ex As Exception
            End Try
            Return myProjectTypeName
        End Get
        Set(ByVal value As String)
            myProjectTypeName = value
            setXmlNode(myTempXmlFile.Item("mappings").Item("settings"), "project", "")
            ' setXmlNodeAttr lower-cases the key, so this writes typename, the spelling the getter
            ' tries first.
            setXmlNodeAttr(myTempXmlFile.Item("mappings").Item("settings").Item("project"), "TypeName", value)
        End Set
    End Property
    ''' <summary>
    ''' Returns the numeric type attribute of the project element, falling back to the cached code;
    ''' XmlFile_New consults this to choose its template.
    ''' </summary>
    Public Property ProjectTypeCode() As Integer
        Get
            Try
                If IsNumeric(myTempXmlFile.Item("mappings").Item("settings").Item("project").Attributes("type").Value) Then
                    myProjectTypeCode = myTempXmlFile.Item("mappings").Item("settings").Item("project").Attributes("type").Value
                End If
            Catch ex As Exception
            End Try
            Return myProjectTypeCode
        End Get
        Set(ByVal value As Integer)
            myProjectTypeCode = value
            setXmlNode(myTempXmlFile.Item("mappings").Item("settings"), "project", "")
            setXmlNodeAttr(myTempXmlFile.Item("mappings").Item("settings").Item("project"), "type", value)
        End Set
    End Property

    Public Property XmlFilePath() As String
        Get
            Return myXmlFilePath
        End Get
        Set(ByVal value As String)
            If Not myXmlFilePath.LastIndexOf("\") = myXmlFilePath.Length Then
                myXmlFilePath &= "\"
            End If
            myXmlFilePath = value
            ' Adds a backslash unless the last slash or backslash is already the final character.
            ' For example data\maps becomes data\maps\ and data\maps/ stays as it is; an empty
            ' value gives -1 on both sides and so stays empty, which XmlFile_Open and XmlFile_New
            ' then reject.
            If Not myXmlFilePath.LastIndexOfAny("\/".ToCharArray) = myXmlFilePath.Length - 1 Then
                myXmlFilePath &= "\"
            End If

        End Set
    End Property
    Public Property XmlFileName() As String
        Get
            Return myXmlFileName
        End Get
        Set(ByVal value As String)
            myXmlFileName = value
            ' The temporary name is derived here, so assigning XmlFileName changes where the
            ' working copy is saved; for example map.xml gives ~$map.xml.tmp in the same folder.
            myTempXmlFileName = "~$" & myXmlFileName & ".tmp"
        End Set
    End Property
    Public ReadOnly Property TempXmlFileName() As String
        Get
            Return myTempXmlFileName
        End Get
    End Property
    ''' <summary>
    ''' Set by XmlFile_New to the temporary path in use; a caller can set it to a previous temporary
    ''' file so that XmlFile_Save removes it.
    ''' </summary>
    Public Property TempXmlFileOld() As String
        Get
            Return myTempXmlFileOld
        End Get
        Set(ByVal value As String)
            myTempXmlFileOld = value
        End Set
    End Property
    ''' <summary>
    ''' Reloads the project file from disk on every read, replacing whatever myXmlFile held in
    ''' memory; Load throws if the file is missing.
    ''' </summary>
    Public ReadOnly Property XmlFile() As XmlDocument
        Get
            myXmlFile.Load(XmlFilePath & XmlFileName)
            Return myXmlFile
        End Get
    End Property
    ''' <summary>
    ''' Reloads the working copy from the temporary file on every read, so edits made in memory but
    ''' not yet saved are replaced by the disk contents; several nested-class methods read through
    ''' this before navigating.
    ''' </summary>
    Public ReadOnly Property TempXmlFile() As XmlDocument
        Get
            myTempXmlFile.Load(XmlFilePath & TempXmlFileName)
            Return myTempXmlFile
        End Get
    End Property
    ''' <summary>
    ''' What the main form's licence check returns for this project; "" when the check fails.
    ''' </summary>
    Public ReadOnly Property LicenseKey() As String
        Get
            Try
                Return FormMain.BusinessUnitValidator(Me)
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property
#End Region

#Region "-- Functions --"
    ''' <summary>
    ''' Assigns through the properties so the folder gains its trailing separator and the temporary
    ''' name is derived before the file is opened.
    ''' </summary>
    Public Function XmlFile_Open(ByVal path As String, ByVal name As String) As XmlDocument

        XmlFilePath = path
        XmlFileName = name

        Return XmlFile_Open()

    End Function
    ''' <summary>
    ''' Splits at the last slash or backslash; for example data\maps\a.xml gives the folder
    ''' data\maps\ and the name a.xml.
    ''' </summary>
    Public Function XmlFile_Open(ByVal fullFileName As String) As XmlDocument

        XmlFilePath = getFilePath(fullFileName)
        XmlFileName = getFileName(fullFileName)

        Return XmlFile_Open()

    End Function
    ''' <summary>
    ''' Sets one attribute on parent under a key lower-cased with spaces turned into underscores,
    ''' creating it when absent, then saves the working copy. The attribute indexer returns Nothing
    ''' for a missing attribute, so reading Value throws and the catch appends a new one; an empty
    ''' value leaves an existing attribute untouched but still creates a missing one with empty
    ''' text. New attributes come from myTempXmlFile, so parent must belong to that document,
    ''' otherwise the append fails silently.
    ''' </summary>
    Private Function setXmlNodeAttr(ByRef parent As XmlNode, ByVal key As String, ByVal value As String) As String
        Try
            If Not String.IsNullOrEmpty(value) Then
                parent.Attributes(key.Replace(" ", "_").ToLower).Value = value
            Else
                ' Only reads the attribute, which raises the exception that leads to creation when
                ' it is missing.
                Dim doNothing = parent.Attributes(key.Replace(" ", "_").ToLower).Value
            End If
        Catch
            Try
                Dim myNewAttr As XmlAttribute = myTempXmlFile.CreateAttribute(key.Replace(" ", "_").ToLower)
                myNewAttr.Value = value
                parent.Attributes.Append(myNewAttr)
            Catch ex As Exception

            End Try
        End Try
        ' Saved whether or not the write succeeded.
        myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
        ' Reads back with the key exactly as passed, so the returned text matches what was written
        ' only when the key was already lower case without spaces; otherwise it is empty.
        Return getXmlNodeAttr(parent, key)
    End Function
    ''' <summary>
    ''' Returns an empty string when parent or the attribute is missing.
    ''' </summary>
    Private Function getXmlNodeAttr(ByRef parent As System.Xml.XmlNode, ByVal key As String) As String
        Try
            Return parent.Attributes(key).Value
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Ensures a child element named by the normalised localName exists under parent and, when
    ''' innerText is not empty, replaces its text, which also removes any child elements it had.
    ''' With empty text it acts as an ensure call: setXmlNode(settings, "project", "") adds an empty
    ''' project element the first time and changes nothing afterwards. A Nothing parent ends in a
    ''' message box from the failed append.
    ''' </summary>
    Private Function setXmlNode(ByRef parent As XmlNode, ByVal localName As String, ByVal innerText As String) As String
        Try
            If Not String.IsNullOrEmpty(innerText) Then
                parent.Item(localName.Replace(" ", "_").ToLower).InnerText = innerText
            Else
                Dim doNothing = parent.Item(localName.Replace(" ", "_").ToLower).InnerText
            End If
        Catch
            Try
                Dim myNewAttr As XmlElement = myTempXmlFile.CreateElement(localName.Replace(" ", "_").ToLower)
                myNewAttr.InnerText = innerText
                parent.AppendChild(myNewAttr)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        End Try
        myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
        Return getXmlNode(parent, localName)
    End Function
    ''' <summary>
    ''' Finds a child of parent, whatever its element name, whose name attribute equals name in
    ''' lower case, and sets its text when innerText is not empty; otherwise appends a new element
    ''' with the normalised localName carrying name unchanged. The working copy is saved in the
    ''' Finally block even after an error, and the result is the text of the first child called
    ''' localName, not necessarily the matched one.
    ''' </summary>
    Private Function setXmlNode(ByRef parent As XmlNode, ByVal localName As String, ByVal name As String, ByVal innerText As String) As String
        Dim myRequestedNode As XmlNode
        Try
            Dim myTemp As Integer = -1
            Dim myNodeName As Boolean = False
            Dim i As Integer
            For i = 0 To parent.ChildNodes.Count - 1
                Try
                    ' The comparison is case-sensitive against the lower-cased name, so a stored
                    ' name with capitals is not matched here; when several children match, the
                    ' last one wins.
                    If parent.ChildNodes.Item(i).Attributes("name").Value = name.ToLower Then
                        myNodeName = True
                        myTemp = i
                    End If
                Catch ex As Exception
                    ' A child without a name attribute clears the flag while leaving myTemp, so a
                    ' match only counts if no such child follows it.
                    myNodeName = False
                End Try
            Next
            If myNodeName = True Then
                'a node with that name already exists so edit it without overwriting the name
                myRequestedNode = parent.ChildNodes.Item(myTemp)
                If Not String.IsNullOrEmpty(innerText) Then
                    myRequestedNode.InnerText = innerText
                Else
                    'do nothing
                End If
            Else
                'add it
                Try
                    Dim myNewAttr As XmlElement = myTempXmlFile.CreateElement(localName.Replace(" ", "_").ToLower)
                    myNewAttr.InnerText = innerText
                    ' The name attribute is added only for a non-empty name, so an empty name
                    ' gives an element that later searches by name cannot find.
                    If Not String.IsNullOrEmpty(name) Then
                        Dim myNameAttr As XmlAttribute = myTempXmlFile.CreateAttribute("name")
                        myNameAttr.Value = name
                        myNewAttr.Attributes.Append(myNameAttr)
                    End If
                    myRequestedNode = parent.AppendChild(myNewAttr)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        Finally
            myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
        End Try
        Return getXmlNode(parent, localName)
    End Function
    ''' <summary>
    ''' Normalises the key like the setters and returns an empty string when the child or parent is
    ''' missing.
    ''' </summary>
    Private Function getXmlNode(ByRef parent As System.Xml.XmlNode, ByVal key As String) As String
        Try
            Return parent.Item(key.Replace(" ", "_").ToLower).InnerText
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Ensures mappings has a system element, then sets a child of it. For example
    ''' setSystemParameter("Log Level", "3") gives a log_level element with text 3 and returns "3";
    ''' an empty value creates the element if needed but keeps existing text.
    ''' </summary>
    Public Function setSystemParameter(ByVal key As String, ByVal value As String) As String
        setXmlNode(myTempXmlFile.Item("mappings"), "system", "")
        Return setXmlNode(myTempXmlFile.Item("mappings").Item("system"), key.Replace(" ", "_").ToLower, value)
    End Function
    ''' <summary>
    ''' Looks up the same normalised child under mappings/system; any missing level gives an empty
    ''' string.
    ''' </summary>
    Public Function getSystemParameter(ByVal key As String) As String
        Try
            Return myTempXmlFile.Item("mappings").Item("system").Item(key.Replace(" ", "_").ToLower).InnerText
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' parent names a child of mappings/settings and is used as given, not normalised. If that
    ''' child is missing, setXmlNode gets Nothing, shows a message box and the result is empty.
    ''' </summary>
    Public Function setConnectionParameter(ByVal parent As String, ByVal key As String, ByVal value As String) As String
        Return setXmlNode(myTempXmlFile.Item("mappings").Item("settings").Item(parent), key.Replace(" ", "_").ToLower, value)
    End Function
    Public Function getConnectionParameter(ByVal parent As String, ByVal key As String) As String
        Try
            Return myTempXmlFile.Item("mappings").Item("settings").Item(parent).Item(key.Replace(" ", "_").ToLower).InnerText
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Setting InnerXml to empty removes every child element of that settings child but keeps its
    ''' own attributes; unlike the setters this does not save, so the temporary file changes only on
    ''' a later save.
    ''' </summary>
    Public Sub clearConnectionParameters(ByVal parent As String)
        myTempXmlFile.Item("mappings").Item("settings").Item(parent).InnerXml = ""
    End Sub
    ''' <summary>
    ''' Returns every field to its declared default and empties both documents; files on disk,
    ''' including the temporary one, are left in place.
    ''' </summary>
    Public Sub close()
        myProjectName = ""
        myProjectSaved = False
        myProjectTypeCode = -1
        myProjectTypeName = "Standard"
        myXmlFilePath = ""
        myXmlFileName = ""
        myXmlFile.RemoveAll()
        myTempXmlFileName = ""
        myTempXmlFileOld = ""
        myTempXmlFile.RemoveAll()
        myMainConnName = ""
        myMainConnType = -1
        myExtConnName = ""
        myExtConnType = -1
    End Sub
    ''' <summary>
    ''' Loads the project file into both documents and writes the working copy over the temporary
    ''' file, discarding any earlier temporary contents. It returns myXmlFile, which keeps its
    ''' previous contents if loading fails.
    ''' </summary>
    Public Function XmlFile_Open() As XmlDocument

        ' This check is outside the Try, so a missing path or name reaches the caller as an
        ' exception.
        If XmlFilePath = "" Or XmlFileName = "" Then
            Throw New Exception("No filename or filepath specified!")
        End If
        Try
            If File.Exists(myXmlFilePath & myXmlFileName) = True Then
                myXmlFile.Load(XmlFilePath & XmlFileName)
                ' Loading the working copy separately from the same file gives two independent
                ' documents, so edits to the working copy do not touch myXmlFile.
                myTempXmlFile.Load(XmlFilePath & XmlFileName)
                myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
            Else
                ' Thrown inside the Try, so a missing file ends in the message box below rather
                ' than reaching the caller.
                Throw New Exception("File does not exist! " & myXmlFilePath & myXmlFileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        Return myXmlFile

    End Function
    Public Function XmlFile_New(ByVal path As String, ByVal name As String) As XmlDocument
        XmlFilePath = path
        XmlFileName = name
        Return XmlFile_New()
    End Function
    Public Function XmlFile_New(ByVal fullFileName As String) As XmlDocument
        XmlFilePath = getFilePath(fullFileName)
        XmlFileName = getFileName(fullFileName)
        Return XmlFile_New()
    End Function
    ''' <summary>
    ''' Builds a new working copy from a template in the templates folder beside the executable and
    ''' writes it to the temporary file; nothing is written to the project file until XmlFile_Save.
    ''' The returned myXmlFile is not loaded here, so it still holds whatever was opened before, or
    ''' nothing.
    ''' </summary>
    Public Function XmlFile_New() As XmlDocument

        If XmlFilePath = "" Or XmlFileName = "" Then
            Throw New Exception("No filename or filepath specified!")
        End If
        Try
            ' The template file name ends with the project type code; ProjectTypeCode reads the
            ' currently loaded working copy first and falls back to the cached code, so a code of
            ' 2 selects template 2 and a code of -1 keeps template 0.
            Dim myPath As String = getSysPath() & "templates\_NewMappingXml_0.qbixtemplate"
            'select project type template
            If ProjectTypeCode > 0 Then
                myPath = getSysPath() & "templates\_NewMappingXml_" & ProjectTypeCode & ".qbixtemplate"
            End If
            ' A missing template ends in the message box below, and nothing is written to the
            ' temporary path.
            myTempXmlFile.Load(myPath)
            myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
            ' If XmlFileName changes before saving, this recorded path no longer matches: a new
            ' a.xml renamed to b.xml saves b.xml and ~$b.xml.tmp, and XmlFile_Save then deletes
            ' ~$a.xml.tmp.
            myTempXmlFileOld = XmlFilePath & TempXmlFileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        Return myXmlFile

    End Function
    ''' <summary>
    ''' Makes the working copy the saved project: both files are written and the flag is set only
    ''' after both writes succeed; any error shows a message box and leaves the flag False.
    ''' </summary>
    Public Function XmlFile_Save() As XmlDocument
        Try
            ' Copies the working document, so afterwards the two fields are separate documents
            ' with the same content. Loading myXmlFile from disk later leaves the working copy
            ' alone.
            myXmlFile = CType(myTempXmlFile.Clone(), XmlDocument)
            myXmlFile.Save(XmlFilePath & XmlFileName)
            myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
            myProjectSaved = True

            ' XmlFile_New sets myTempXmlFileOld to the current temp path, so for a new project it
            ' names the temp copy written just above, which is kept. After XmlFile_Open it is "" unless a
            ' caller set TempXmlFileOld, and File.Exists("") is False.
            If File.Exists(myTempXmlFileOld) AndAlso Not myTempXmlFileOld = XmlFilePath & TempXmlFileName Then
                File.Delete(myTempXmlFileOld)
            End If
        Catch ex As Exception
            myProjectSaved = False
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        Return myXmlFile
    End Function
    ''' <summary>
    ''' Throws away in-memory edits of the working copy by reloading the temporary file; Load throws
    ''' if that file is missing.
    ''' </summary>
    Public Sub TempXmlFile_ReLoad()
        myTempXmlFile.Load(XmlFilePath & TempXmlFileName)
    End Sub
    ''' <summary>
    ''' Writes the working copy to the temporary file only, so the project counts as unsaved
    ''' afterwards; the returned document is reloaded from that file by the TempXmlFile property.
    ''' </summary>
    Public Function TempXmlFile_Save() As XmlDocument
        Try
            myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
            myProjectSaved = False
        Catch ex As Exception
            myProjectSaved = False
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        Return TempXmlFile
    End Function
    ''' <summary>
    ''' Reads the project file from disk through XmlFile, so it shows the last saved state rather
    ''' than the working copy, and shows one message box per entity whose name matches, listing its
    ''' attributes. It returns False whenever it returns; a missing node or an entity without a name
    ''' attribute raises an exception to the caller.
    ''' </summary>
    Public Function Object_Get(ByVal objectName As String, ByVal parent As String) As Boolean
        Dim myNode = XmlFile.Item("mappings").Item(parent).Item(myObjectClass)
        For i = 0 To myNode.ChildNodes.Count - 1
            If myNode.ChildNodes(i).Attributes("name").Value = objectName Then
                Dim result As String
                For j = 0 To myNode.ChildNodes(i).Attributes.Count - 1
                    ' result starts as Nothing, which the & operator treats as empty text.
                    result &= vbCrLf & "   " & myNode.ChildNodes(i).Attributes(j).Name & "='" & myNode.ChildNodes(i).Attributes(j).Value & "'"
                Next
                MsgBox(objectName & result)
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Writes one attribute into a two-level structure below parent: a group element, then a child
    ''' found or created by its name attribute. For example MiscNode_Set(entity, "Filters",
    ''' "filter", "Status", "value", "open") leads to filters, then a filter element named status,
    ''' and sets value to open. Every argument except value is lower-cased with spaces turned into
    ''' underscores, and the result is the value read back, or empty when name or localName is empty
    ''' or a step fails.
    ''' </summary>
    Friend Function MiscNode_Set(ByVal parent As XmlNode, ByVal group As String, ByVal localName As String, ByVal name As String, ByVal key As String, ByVal value As String) As String
        Dim myNode As XmlNode = parent
        Dim myTempString As String = ""

        group = group.Replace(" ", "_").ToLower
        localName = localName.Replace(" ", "_").ToLower
        name = name.Replace(" ", "_").ToLower
        key = key.Replace(" ", "_").ToLower
        value = value

        Try
            'Error handling for when entries are unwillingly empty
            If Not myNode.Name = group.ToLower And Not String.IsNullOrEmpty(group) Then
                'cleanup: try to find the base xml node (only one of those) by name (first level)

                'this currentnode is my current parent on which I can begin working down deeper: next steps
                setXmlNode(myNode, group, "")
                'jump child node search doesn't work when child node is empty
                Dim myNodeTemp As Integer = -1
                ' The last child with the group name is taken; if none exists even after
                ' setXmlNode, the index stays -1, Item returns Nothing and the following steps
                ' fail into the silent catch.
                For i = 0 To myNode.ChildNodes.Count - 1
                    If myNode.ChildNodes.Item(i).Name.ToLower = group.ToLower Then
                        myNodeTemp = i
                    End If
                Next
                myNode = myNode.ChildNodes.Item(myNodeTemp)
            End If
            'second level
            If Not String.IsNullOrEmpty(name) And Not String.IsNullOrEmpty(localName) Then
                Try
                    Dim myTemp As Integer = -1
                    Dim myNodeName As Boolean = False
                    Dim i As Integer
                    For i = 0 To myNode.ChildNodes.Count - 1
                        Try
                            ' Here the match ignores case, unlike the overload of setXmlNode;
                            ' because name is already lower-cased, nodes created below also carry
                            ' the lower-case name.
                            If myNode.ChildNodes.Item(i).Attributes("name").Value.ToLower = name.ToLower Then
                                myNodeName = True
                                myTemp = i
                            End If
                        Catch ex As Exception
                            ' As in setXmlNode, a following child without a name attribute clears
                            ' the match and leads to the add branch.
                            myNodeName = False
                        End Try
                    Next

                    If myNodeName = True Then
                        'a node with that name already exists so edit it without overwriting the name
                        myNode = myNode.ChildNodes.Item(myTemp)
                        ' With an empty key the named child is only located, and nothing is
                        ' written.
                        If Not String.IsNullOrEmpty(key) Then
                            myTempString = setXmlNodeAttr(myNode, key, value)
                        Else
                            'do nothing
                        End If
                    Else
                        'add it
                        setXmlNode(myNode, localName, name, "")

                        Dim loopNode As Boolean = False
                        Dim myNodeTemp As Integer = -1
                        ' This second search has no Try of its own, so any child without a name
                        ' attribute sends control to the silent catch and the key is not written.
                        For i = 0 To myNode.ChildNodes.Count - 1
                            If myNode.ChildNodes.Item(i).Attributes("name").Value.ToLower = name.ToLower Then
                                myNodeTemp = i
                                loopNode = True
                            End If
                        Next
                        myNode = myNode.ChildNodes.Item(myNodeTemp)

                        If Not String.IsNullOrEmpty(key) And loopNode = True Then
                            myTempString = setXmlNodeAttr(myNode, key, value)
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
        Return myTempString
    End Function
    ''' <summary>
    ''' Reads the entities of one direction straight from the working copy in memory, without
    ''' reloading it; MiscNode_Get gives the table layout.
    ''' </summary>
    Public Function Entities_Get(ByVal direction As String) As DataTable
        Dim myNode As XmlNode = myTempXmlFile.Item("mappings").Item(direction)
        Return MiscNode_Get(myNode, "entities")
    End Function
    ''' <summary>
    ''' Turns the children of parent's group element into a table: column 0 holds each child's
    ''' element name and the other columns come from the first child's attributes in their order.
    ''' Values are placed by attribute position, not by name, so children must list attributes in
    ''' the same order; a child with more attributes than the first raises an error and the table is
    ''' returned as filled so far. A missing or empty group gives a table with only the tag_name
    ''' column and no rows.
    ''' </summary>
    Public Function MiscNode_Get(ByVal parent As XmlNode, ByVal group As String) As DataTable
        Dim returnTable As New DataTable
        Try
            Dim MyParentNode = parent.Item(group)
            returnTable.Columns.Add("tag_name")
            For h = 0 To MyParentNode.ChildNodes.Item(0).Attributes.Count - 1
                returnTable.Columns.Add(MyParentNode.ChildNodes.Item(0).Attributes(h).Name)
            Next
            For i = 0 To MyParentNode.ChildNodes.Count - 1
                Dim newRow As DataRow = returnTable.Rows.Add()
                newRow(0) = MyParentNode.ChildNodes.Item(i).Name
                For j = 0 To MyParentNode.ChildNodes.Item(i).Attributes.Count - 1
                    newRow(j + 1) = MyParentNode.ChildNodes.Item(i).Attributes(j).Value
                Next
            Next
        Catch ex As Exception

        End Try
        Return returnTable
    End Function
    ''' <summary>
    ''' Setting InnerText to empty removes all child elements of the group but keeps the group and
    ''' its attributes; the working copy is then saved. False means the group was not found, and
    ''' then nothing is saved.
    ''' </summary>
    Public Function MiscNode_Delete_All(ByRef parent As XmlNode, ByVal group As String) As Boolean
        Try
            parent.Item(group).InnerText = ""
            myTempXmlFile.Save(XmlFilePath & TempXmlFileName)
            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function
#End Region

#Region "-- Subs & Functions --"
    ''' <summary>
    ''' Keeps everything up to and including the last slash or backslash; a bare name such as a.xml
    ''' gives an empty folder, which the open and new methods then reject.
    ''' </summary>
    Public Function getFilePath(ByVal fullFileName As String)
        Return fullFileName.Substring(0, fullFileName.LastIndexOfAny("\/".ToCharArray) + 1)
    End Function
    ''' <summary>
    ''' Everything after the last separator; with no separator the whole text is returned.
    ''' </summary>
    Public Function getFileName(ByVal fullFileName As String)
        Return fullFileName.Substring(fullFileName.LastIndexOfAny("\/".ToCharArray) + 1)
    End Function
    ''' <summary>
    ''' Folder of the running executable with its trailing separator, used to find the templates
    ''' folder.
    ''' </summary>
    Public Function getSysPath() As String
        Dim myPath As String = System.Windows.Forms.Application.ExecutablePath.ToString
        Return myPath.Substring(0, myPath.LastIndexOfAny("\/".ToCharArray) + 1)
    End Function
#End Region

#Region "Classes"
    ''' <summary>
    ''' Holds one entity of a direction: Entity_Get copies its attributes and SQL texts from the
    ''' sender's working copy into the fields, the properties expose them for editing, and
    ''' Entity_Set writes them back. Direction can only be set by Entity_Get finding the entity, and
    ''' the MiscNode methods locate the entity by EntityName and Direction, so Entity_Get must have
    ''' found it before they are used.
    ''' </summary>
    Friend Class entity
#Region "Declarations"
        Dim myEntityName As String
        Dim myDirection As String
        Dim myEntityPK As String
        Dim myEntityAlias As String
        Dim myEntityDescr As String
        Dim mySourceSql As String
        Dim myExistenceSql As String
        Dim mySourceSqlModDate As String
        Dim myOppSyncObj As String
        Dim myMowex_InsertMethodName As String
        Dim myMowex_InsertWsName As String
        Dim myMowex_UpdateMethodName As String
        Dim myMowex_UpdateWsName As String
        Dim myMowex_TableName As String

#End Region
#Region "Properties"
        Public Property Mowex_InsertMethodName() As String
            Get
                Return myMowex_InsertMethodName
            End Get
            Set(ByVal value As String)
                myMowex_InsertMethodName = value
            End Set
        End Property
        Public Property Mowex_InsertWsName() As String
            Get
                Return myMowex_InsertWsName
            End Get
            Set(ByVal value As String)
                myMowex_InsertWsName = value
            End Set
        End Property
        Public Property Mowex_UpdateMethodName() As String
            Get
                Return myMowex_UpdateMethodName
            End Get
            Set(ByVal value As String)
                myMowex_UpdateMethodName = value
            End Set
        End Property
        Public Property Mowex_UpdateWsName() As String
            Get
                Return myMowex_UpdateWsName
            End Get
            Set(ByVal value As String)
                myMowex_UpdateWsName = value
            End Set
        End Property
        Public Property Mowex_TableName() As String
            Get
                Return myMowex_TableName
            End Get
            Set(ByVal value As String)
                myMowex_TableName = value
            End Set
        End Property
        Public Property EntityName() As String
            Get
                Return myEntityName
            End Get
            Set(ByVal value As String)
                myEntityName = value
            End Set
        End Property
        Public Property EntityPK() As String
            Get
                Return myEntityPK
            End Get
            Set(ByVal value As String)
                myEntityPK = value
            End Set
        End Property
        Public ReadOnly Property Direction() As String
            Get
                Return myDirection
            End Get
        End Property
        Public Property EntityAlias() As String
            Get
                Return myEntityAlias
            End Get
            Set(ByVal value As String)
                myEntityAlias = value
            End Set
        End Property
        Public Property EntityDescr() As String
            Get
                Return myEntityDescr
            End Get
            Set(ByVal value As String)
                myEntityDescr = value
            End Set
        End Property
        Public Property SourceSql() As String
            Get
                Return mySourceSql
            End Get
            Set(ByVal value As String)
                mySourceSql = value
            End Set
        End Property
        Public Property ExistenceSql() As String
            Get
                Return myExistenceSql
            End Get
            Set(ByVal value As String)
                myExistenceSql = value
            End Set
        End Property
        Public Property SourceSqlModDate() As String
            Get
                Return mySourceSqlModDate
            End Get
            Set(ByVal value As String)
                mySourceSqlModDate = value
            End Set
        End Property
        Public Property OppSyncObj() As String
            Get
                Return myOppSyncObj
            End Get
            Set(ByVal value As String)
                myOppSyncObj = value
            End Set
        End Property
#End Region
#Region "Functions"
#Region " Entity "
        ''' <summary>
        ''' Clears the fields, except the direction, then looks for the entity whose name attribute
        ''' equals name exactly; if several match, the last one wins. It returns True whether or not
        ''' an entity matched, so an empty EntityName afterwards is the sign that nothing was found;
        ''' False comes only from an error such as a missing entities element or an entity without a
        ''' name attribute.
        ''' </summary>
        Public Function Entity_Get(ByVal name As String, ByVal direction As String, ByRef sender As clsMappingProject, Optional ByVal className As String = "") As Boolean
            Try
                'try resetting
                myEntityName = ""
                myEntityPK = ""
                myEntityAlias = ""
                myEntityDescr = ""
                mySourceSql = ""
                mySourceSqlModDate = ""
                myExistenceSql = ""
                myOppSyncObj = ""
                myMowex_InsertMethodName = ""
                myMowex_InsertWsName = ""
                myMowex_UpdateMethodName = ""
                myMowex_UpdateWsName = ""

                ' The entity list is read from the sender's in-memory working copy, not reloaded
                ' from disk.
                Dim myNode = sender.myTempXmlFile.Item("mappings").Item(direction).Item("entities")
                For i = 0 To myNode.ChildNodes.Count - 1
                    If myNode.ChildNodes(i).Attributes("name").Value = name Then
                        Try
                            For j = 0 To myNode.ChildNodes(i).Attributes.Count - 1
                                ' Only the listed attribute names are taken, each trimmed; other
                                ' attributes are ignored.
                                Select Case myNode.ChildNodes(i).Attributes(j).Name
                                    Case "primary_key"
                                        myEntityPK = Trim(myNode.ChildNodes(i).Attributes(j).Value)
                                    Case "name"
                                        myEntityName = Trim(myNode.ChildNodes(i).Attributes(j).Value)
                                    Case "alias"
                                        myEntityAlias = Trim(myNode.ChildNodes(i).Attributes(j).Value)
                                    Case "description"
                                        myEntityDescr = Trim(myNode.ChildNodes(i).Attributes(j).Value)
                                    Case "opp_sync_obj"
                                        myOppSyncObj = Trim(myNode.ChildNodes(i).Attributes(j).Value)
                                End Select
                            Next
                            Try
                                ' These three reads share one Try, so a missing sourcesql element
                                ' or a missing modified_date_field attribute also leaves
                                ' ExistenceSql empty.
                                mySourceSql = Trim(myNode.ChildNodes(i).Item("sourcesql").InnerText)
                                mySourceSqlModDate = Trim(myNode.ChildNodes(i).Item("sourcesql").Attributes.GetNamedItem("modified_date_field").Value)
                                myExistenceSql = Trim(myNode.ChildNodes(i).Item("existencesql").InnerText)
                            Catch ex As Exception
                                'ignore empty SqlNodes
                            End Try
                            Try
                                ' The settings under entity_settings are read only when
                                ' FormMain.ADAPTOR_MWS16MI is 1 and the external connection type
                                ' of FormMain.myProject, not of sender, equals the given
                                ' clsExternalSystemConnector value.
                                If FormMain.ADAPTOR_MWS16MI = 1 And FormMain.myProject.ExtConnectionType = clsExternalSystemConnector.ExternalSystem.Movex Then
                                    myMowex_InsertMethodName = myNode.ChildNodes(i).Item("entity_settings").Item("movex_ws").Attributes("insertmethodname").Value
                                    myMowex_InsertWsName = myNode.ChildNodes(i).Item("entity_settings").Item("movex_ws").Attributes("insertwsname").Value
                                    ' The update values come from the first child of
                                    ' entity_settings, while the insert values come from its named
                                    ' child, so both come from the same element only when that
                                    ' named child is first.
                                    myMowex_UpdateMethodName = myNode.ChildNodes(i).Item("entity_settings").ChildNodes(0).Attributes("updatemethodname").Value
                                    myMowex_UpdateWsName = myNode.ChildNodes(i).Item("entity_settings").ChildNodes(0).Attributes("updatewsname").Value
                                End If
                            Catch ex As Exception
                                'ignore empty Nodes
                            End Try

                            ' Direction is set only for a matching entity, which is what lets the
                            ' MiscNode methods find it later.
                            myDirection = direction
                        Catch ex As Exception

                        End Try
                    End If
                Next
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
        ''' <summary>
        ''' Updates or adds the entity in the sender's working copy. The lookup uses the name
        ''' argument, but the edit branch writes the EntityName property into the name attribute, so
        ''' after Entity_Get("cust", ...) setting EntityName to customer and calling
        ''' Entity_Set("cust", ...) renames the entity. The return value is reloaded from the
        ''' temporary file.
        ''' </summary>
        Public Function Entity_Set(ByVal name As String, ByVal direction As String, ByRef sender As clsMappingProject, Optional ByVal className As String = "") As XmlDocument
            Dim myNode As XmlNode = sender.myTempXmlFile.Item("mappings").Item(direction).Item("entities")
            Dim myEntityFound As Boolean
            Dim myPosition As Integer = -1
            myEntityFound = False
            'check if entity already exists
            Try
                For i = 0 To myNode.ChildNodes.Count - 1
                    If myNode.ChildNodes.Item(i).Attributes("name").Value = name Then
                        myEntityFound = True
                        myPosition = i
                    End If
                Next
                If myEntityFound = True Then
                    'edit existing entity
                    sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "name", EntityName)
                    sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "primary_key", EntityPK)
                    sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "alias", EntityAlias)
                    sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "description", EntityDescr)
                    sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "opp_sync_obj", OppSyncObj)
                    ' setXmlNode creates sourcesql when missing, even with empty SourceSql, so the
                    ' attribute write below has an element to target.
                    sender.setXmlNode(myNode.ChildNodes.Item(myPosition), "sourcesql", SourceSql)
                    sender.setXmlNode(myNode.ChildNodes.Item(myPosition), "existencesql", ExistenceSql)
                    sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("sourcesql"), "modified_date_field", SourceSqlModDate)
                    Try
                        If FormMain.ADAPTOR_MWS16MI = 1 And FormMain.myProject.ExtConnectionType = clsExternalSystemConnector.ExternalSystem.Movex Then
                            ' These two ensure calls create entity_settings and its child; the
                            ' attribute writes then target ChildNodes(0), the first child of
                            ' entity_settings.
                            sender.setXmlNode(myNode.ChildNodes.Item(myPosition), "entity_settings", "")
                            sender.setXmlNode(myNode.ChildNodes.Item(myPosition).Item("entity_settings"), "movex_ws", "")
                            sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("entity_settings").ChildNodes(0), "insertmethodname", myMowex_InsertMethodName)
                            sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("entity_settings").ChildNodes(0), "insertwsname", myMowex_InsertWsName)
                            sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("entity_settings").ChildNodes(0), "updatemethodname", myMowex_UpdateMethodName)
                            sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("entity_settings").ChildNodes(0), "updatewsname", myMowex_UpdateWsName)
                        End If
                    Catch ex As Exception
                        'ignore empty Nodes
                    End Try

                Else
                    ' A new entity gets sourcesql with its modified_date_field attribute,
                    ' existencesql and an empty attributes element, which Attribute_Set needs to
                    ' add targets; entity_settings is not created here, only in the edit branch.
                    ' The name attribute takes the name argument.
                    Dim newEntity As XmlElement = sender.myTempXmlFile.CreateElement("entity")
                    Dim newEntitySourceSql As XmlElement = sender.myTempXmlFile.CreateElement("sourcesql")
                    newEntitySourceSql.InnerText = SourceSql
                    Dim newEntitySourceSqlModDate As XmlAttribute = sender.myTempXmlFile.CreateAttribute("modified_date_field")
                    newEntitySourceSqlModDate.Value = SourceSqlModDate
                    newEntitySourceSql.Attributes.Append(newEntitySourceSqlModDate)
                    Dim newEntityExistenceSql As XmlElement = sender.myTempXmlFile.CreateElement("existencesql")
                    newEntityExistenceSql.InnerText = ExistenceSql
                    Dim newEntityAttributes As XmlElement = sender.myTempXmlFile.CreateElement("attributes")
                    newEntityAttributes.InnerText = ""
                    newEntity.AppendChild(newEntitySourceSql)
                    newEntity.AppendChild(newEntityExistenceSql)
                    newEntity.AppendChild(newEntityAttributes)
                    Dim newEntityName As XmlAttribute = sender.myTempXmlFile.CreateAttribute("name")
                    newEntityName.Value = name
                    newEntity.Attributes.Append(newEntityName)
                    Dim newEntityPK As XmlAttribute = sender.myTempXmlFile.CreateAttribute("primary_key")
                    newEntityPK.Value = EntityPK
                    newEntity.Attributes.Append(newEntityPK)
                    Dim newEntityAlias As XmlAttribute = sender.myTempXmlFile.CreateAttribute("alias")
                    newEntityAlias.Value = EntityAlias
                    newEntity.Attributes.Append(newEntityAlias)
                    Dim newEntityDescr As XmlAttribute = sender.myTempXmlFile.CreateAttribute("description")
                    newEntityDescr.Value = EntityDescr
                    newEntity.Attributes.Append(newEntityDescr)
                    Dim newEntitySyncObj As XmlAttribute = sender.myTempXmlFile.CreateAttribute("opp_sync_obj")
                    newEntitySyncObj.Value = OppSyncObj
                    newEntity.Attributes.Append(newEntitySyncObj)
                    'add it to the node
                    myNode.AppendChild(newEntity)
                    ' Unlike the edit branch, the add branch saves only once, after appending.
                    sender.myTempXmlFile.Save(sender.XmlFilePath & sender.TempXmlFileName)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
            Return sender.TempXmlFile
        End Function
        ''' <summary>
        ''' Removes the first entity whose name matches exactly and saves; it returns True also when
        ''' nothing matched, and False only after an error such as a missing entities element or an
        ''' entity without a name attribute.
        ''' </summary>
        Public Function Entity_Delete(ByVal name As String, ByVal direction As String, ByRef sender As clsMappingProject, Optional ByVal className As String = "") As Boolean
            Try
                Dim myNode As XmlNode = sender.myTempXmlFile.Item("mappings").Item(direction).Item(myObjectClass)
                For i = 0 To myNode.ChildNodes.Count - 1
                    If myNode.ChildNodes.Item(i).Attributes("name").Value = name Then
                        myNode.RemoveChild(sender.myTempXmlFile.Item("mappings").Item(direction).Item(myObjectClass).ChildNodes.Item(i))
                        sender.myTempXmlFile.Save(sender.XmlFilePath & sender.TempXmlFileName)
                        Return True
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                Return False
            End Try
            Return True
        End Function
        ''' <summary>
        ''' Locates this entity by EntityName, ignoring case, within Direction, and hands it to
        ''' MiscNode_Set, which saves the working copy. The TempXmlFile read reloads the working
        ''' copy from disk first, so unsaved in-memory changes are lost.
        ''' </summary>
        Public Function Entity_MiscNode_Set(ByVal group As String, ByVal localName As String, ByVal name As String, ByVal key As String, ByVal value As String, ByRef sender As clsMappingProject, Optional ByVal className As String = "") As Boolean
            Dim myEntity As String = EntityName
            Dim myDirection As String = Direction
            Dim myNode As XmlNode = sender.TempXmlFile.Item("mappings").Item(Direction).Item(myObjectClass)

            Try
                Dim myTemp As Integer = -1
                Dim myNodeName As Boolean = False
                For i = 0 To myNode.ChildNodes.Count - 1
                    If myNode.ChildNodes.Item(i).Attributes("name").Value.ToLower = myEntity.ToLower Then
                        myNodeName = True
                        myTemp = i
                    End If
                Next
                If myNodeName = True Then
                    myNode = myNode.ChildNodes.Item(myTemp)
                    sender.MiscNode_Set(myNode, group, localName, name, key, value)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try

        End Function
        ''' <summary>
        ''' Reads a group below this entity as a table through MiscNode_Get. The match compares the
        ''' stored name with EntityName lower-cased, so only entities stored in lower case are
        ''' found; otherwise the table comes back empty.
        ''' </summary>
        Public Function Entity_MiscNode_Get(ByVal group As String, ByVal sender As clsMappingProject) As DataTable
            Dim myEntity As String = EntityName
            Dim myDirection As String = Direction
            Dim myNode As XmlNode = sender.TempXmlFile.Item("mappings").Item(myDirection).Item("entities")
            Dim returnTable As New DataTable

            Try
                Dim myTemp As Integer = -1
                Dim myNodeName As Boolean = False
                For i = 0 To myNode.ChildNodes.Count - 1
                    If myNode.ChildNodes.Item(i).Attributes("name").Value = myEntity.ToLower Then
                        myNodeName = True
                        myTemp = i
                    End If
                Next
                If myNodeName = True Then
                    myNode = myNode.ChildNodes.Item(myTemp)
                    returnTable = sender.MiscNode_Get(myNode, group)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try

            Return returnTable
        End Function
        Public Function Entity_MiscNode_Delete(ByVal parameter As String, ByVal key As String, ByVal entity As String, ByVal direction As String, ByRef sender As clsMappingProject, Optional ByVal className As String = "") As Boolean

        End Function
#End Region
#Region " Attribute "
        ''' <summary>
        ''' Holds one target attribute of an entity: its own values sit on a target element inside
        ''' the entity's attributes element, with lookup and source child elements. Direction must
        ''' be set before Attribute_Set, and EntityName and TargetName as well before the MiscNode
        ''' methods; Attribute_Get sets the direction but not EntityName.
        ''' </summary>
        Friend Class attribute
#Region " Declarations "
            Dim myEntityName As String
            Dim myDirection As String
            Dim myTargetName As String
            Dim myTargetAlias As String
            Dim myTargetDescr As String
            Dim myTargetSize As Integer
            Dim myTargetType As String
            Dim myTargetDefault As String
            Dim myTargetNullable As Boolean
            Dim mySourceName As String
            Dim mySourceAlias As String
            Dim mySourceDescr As String
            Dim mySourceSize As Integer
            Dim mySourceType As String
            Dim myLookupEntity As String
            Dim myLookUpAttr As String
            Dim myLookUpReturnAttr As String
            Dim myLookUpSize As Integer
            Dim myLookUpType As String
            Dim myIsLookUp As Boolean
            Dim myLookUpObjType As String
            Dim myPickListItem As String
            Dim myPickListValue As String
            Dim myPickListIndex As Integer
            Dim myIsMatch As Boolean = False
            Dim myMode As String
#End Region
#Region " Properties "
            Public Property EntityName() As String
                Get
                    Return myEntityName
                End Get
                Set(ByVal value As String)
                    myEntityName = value
                End Set
            End Property
            Public Property TargetName() As String
                Get
                    Return myTargetName
                End Get
                Set(ByVal value As String)
                    myTargetName = value
                End Set
            End Property
            Public Property TargetAlias() As String
                Get
                    Return myTargetAlias
                End Get
                Set(ByVal value As String)
                    myTargetAlias = value
                End Set
            End Property
            Public Property TargetDescription() As String
                Get
                    Return myTargetDescr
                End Get
                Set(ByVal value As String)
                    myTargetDescr = value
                End Set
            End Property
            Public Property TargetSize() As Integer
                Get
                    Return myTargetSize
                End Get
                Set(ByVal value As Integer)
                    myTargetSize = value
                End Set
            End Property
            Public Property TargetType() As String
                Get
                    Return myTargetType
                End Get
                Set(ByVal value As String)
                    myTargetType = value
                End Set
            End Property
            ''' <summary>
            ''' An empty value is stored as a single space. setXmlNodeAttr skips empty values, so
            ''' the space is what lets Attribute_Set overwrite a previous default; Attribute_Get
            ''' trims it back to empty.
            ''' </summary>
            Public Property TargetDefault() As String
                Get
                    Return myTargetDefault
                End Get
                Set(ByVal value As String)
                    If String.IsNullOrEmpty(value) Then
                        myTargetDefault = " "
                    Else
                        myTargetDefault = value
                    End If
                End Set
            End Property
            Public Property TargetNullable() As Boolean
                Get
                    Return myTargetNullable
                End Get
                Set(ByVal value As Boolean)
                    myTargetNullable = value
                End Set
            End Property
            Public Property SourceName() As String
                Get
                    Return mySourceName
                End Get
                Set(ByVal value As String)
                    mySourceName = value
                End Set
            End Property
            Public Property SourceAlias() As String
                Get
                    Return mySourceAlias
                End Get
                Set(ByVal value As String)
                    mySourceAlias = value
                End Set
            End Property
            Public Property SourceDescription() As String
                Get
                    Return mySourceDescr
                End Get
                Set(ByVal value As String)
                    mySourceDescr = value
                End Set
            End Property
            Public Property SourceSize() As Integer
                Get
                    Return mySourceSize
                End Get
                Set(ByVal value As Integer)
                    mySourceSize = value
                End Set
            End Property
            Public Property SourceType() As String
                Get
                    Return mySourceType
                End Get
                Set(ByVal value As String)
                    mySourceType = value
                End Set
            End Property
            Public Property LookupEntity() As String
                Get
                    Return myLookupEntity
                End Get
                Set(ByVal value As String)
                    ' Same single-space rule as TargetDefault, so a cleared lookup entity
                    ' overwrites the stored one; the lookup and picklist setters below follow it
                    ' too.
                    If String.IsNullOrEmpty(value) Then
                        myLookupEntity = " "
                    Else
                        myLookupEntity = value
                    End If
                End Set
            End Property
            Public Property LookUpAttr() As String
                Get
                    Return myLookUpAttr
                End Get
                Set(ByVal value As String)
                    If String.IsNullOrEmpty(value) Then
                        myLookUpAttr = " "
                    Else
                        myLookUpAttr = value
                    End If
                End Set
            End Property
            Public Property LookUpReturnAttr() As String
                Get
                    Return myLookUpReturnAttr
                End Get
                Set(ByVal value As String)
                    If String.IsNullOrEmpty(value) Then
                        myLookUpReturnAttr = " "
                    Else
                        myLookUpReturnAttr = value
                    End If
                End Set
            End Property
            Public Property LookUpSize() As Integer
                Get
                    Return myLookUpSize
                End Get
                Set(ByVal value As Integer)
                    myLookUpSize = value
                End Set
            End Property
            Public Property LookUpType() As String
                Get
                    Return myLookUpType
                End Get
                Set(ByVal value As String)
                    If String.IsNullOrEmpty(value) Then
                        myLookUpType = " "
                    Else
                        myLookUpType = value
                    End If
                End Set
            End Property
            Public Property PickListValue() As String
                Get
                    Return myPickListValue
                End Get
                Set(ByVal value As String)
                    myPickListValue = value
                End Set
            End Property
            Public Property PickListIndex() As Integer
                Get
                    Return myPickListIndex
                End Get
                Set(ByVal value As Integer)
                    myPickListIndex = value
                End Set
            End Property
            Public Property Direction() As String
                Get
                    Return myDirection
                End Get
                Set(ByVal value As String)
                    myDirection = value
                End Set
            End Property
            Public Property IsLookUp() As Boolean
                Get
                    Return myIsLookUp
                End Get
                Set(ByVal value As Boolean)
                    myIsLookUp = value
                End Set
            End Property
            Public Property LookUpObjType() As String
                Get
                    Return myLookUpObjType
                End Get
                Set(ByVal value As String)
                    If String.IsNullOrEmpty(value) Then
                        myLookUpObjType = " "
                    Else
                        myLookUpObjType = value
                    End If
                End Set
            End Property
            Public Property PicklistItem() As String
                Get
                    Return myPickListItem
                End Get
                Set(ByVal value As String)
                    If String.IsNullOrEmpty(value) Then
                        myPickListItem = " "
                    Else
                        myPickListItem = value
                    End If
                End Set
            End Property
            Public Property IsMatch() As Boolean
                Get
                    Return myIsMatch
                End Get
                Set(ByVal value As Boolean)
                    myIsMatch = value
                End Set
            End Property
            Public Property Mode() As String
                Get
                    Return myMode
                End Get
                Set(ByVal value As String)
                    ' Maps display labels to codes: Only insert or i gives i, Only update or u
                    ' gives u, and anything else, including empty, gives iu. Attribute_Get writes
                    ' the field directly, so a code read from the file bypasses this mapping.
                    Select Case value
                        Case "Only insert", "i"
                            myMode = "i"
                        Case "Only update", "u"
                            myMode = "u"
                        Case Else
                            myMode = "iu"
                    End Select
                End Set
            End Property
#End Region
#Region " Functions "
            ''' <summary>
            ''' Finds the entity whose name equals EntityName in lower case, then the target whose
            ''' name equals TargetName exactly, and passes that target to MiscNode_Set. When the
            ''' entity is missing, myAttributes stays Nothing and the inner catch shows a message
            ''' box; a missing target does nothing. The working copy is reloaded from disk first
            ''' through TempXmlFile.
            ''' </summary>
            Public Function Attribute_MiscNode_Set(ByVal group As String, ByVal localName As String, ByVal name As String, ByVal key As String, ByVal value As String, ByRef sender As clsMappingProject, Optional ByVal className As String = "") As Boolean
                Dim myAttributes As XmlNode
                Dim myEntity As String = EntityName
                Dim myTarget As String = TargetName
                Dim myDirection As String = Direction
                Dim myNode As XmlNode = sender.TempXmlFile.Item("mappings").Item(Direction).Item(myObjectClass)

                Try
                    Dim myTemp As Integer = -1
                    Dim myNodeName As Boolean = False
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = myEntity.ToLower Then
                            myNodeName = True
                            myTemp = i
                        End If
                    Next
                    If myNodeName = True Then
                        myAttributes = myNode.ChildNodes.Item(myTemp).Item("attributes")
                    End If
                    Dim myTemp2 As Integer = -1
                    Dim myNodeName2 As Boolean = False
                    Try
                        For i = 0 To myAttributes.ChildNodes.Count - 1
                            If myAttributes.ChildNodes.Item(i).Attributes("name").Value = myTarget Then
                                myNodeName2 = True
                                myTemp2 = i
                            End If
                        Next
                        If myNodeName2 = True Then
                            myNode = myAttributes.ChildNodes.Item(myTemp2)
                            sender.MiscNode_Set(myNode, group, localName, name, key, value)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                    End Try

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try

            End Function
            ''' <summary>
            ''' Same search as Attribute_MiscNode_Set, but returns the group below the target as a
            ''' table from MiscNode_Get, or an empty table when the entity or target is not found.
            ''' </summary>
            Public Function Attribute_MiscNode_Get(ByVal group As String, ByVal sender As clsMappingProject) As DataTable
                Dim myAttributes As XmlNode
                Dim myEntity As String = EntityName
                Dim myTarget As String = TargetName
                Dim myDirection As String = Direction
                Dim myNode As XmlNode = sender.TempXmlFile.Item("mappings").Item(myDirection).Item("entities")
                Dim returnTable As New DataTable

                Try
                    Dim myTemp As Integer = -1
                    Dim myNodeName As Boolean = False
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = myEntity.ToLower Then
                            myNodeName = True
                            myTemp = i
                        End If
                    Next
                    If myNodeName = True Then
                        myAttributes = myNode.ChildNodes.Item(myTemp).Item("attributes")
                    End If
                    Dim myTemp2 As Integer = -1
                    Dim myNodeName2 As Boolean = False
                    Try
                        For i = 0 To myAttributes.ChildNodes.Count - 1
                            If myAttributes.ChildNodes.Item(i).Attributes("name").Value = myTarget Then
                                myNodeName2 = True
                                myTemp2 = i
                            End If
                        Next
                        If myNodeName2 = True Then
                            myNode = myAttributes.ChildNodes.Item(myTemp2)
                            returnTable = sender.MiscNode_Get(myNode, group)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                    End Try


                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try

                Return returnTable

            End Function
            ''' <summary>
            ''' Same search again, then clears the group through MiscNode_Delete_All. It returns
            ''' True once the target is found even if the group itself was missing, and False when
            ''' the entity or target is missing.
            ''' </summary>
            Public Function Attribute_MiscNode_Delete_All(ByVal group As String, ByVal sender As clsMappingProject) As Boolean

                Dim myAttributes As XmlNode
                Dim myEntity As String = EntityName
                Dim myTarget As String = TargetName
                Dim myDirection As String = Direction
                Dim myNode As XmlNode = sender.TempXmlFile.Item("mappings").Item(Direction).Item(myObjectClass)
                Dim returnTable As New DataTable

                Try
                    Dim myTemp As Integer = -1
                    Dim myNodeName As Boolean = False
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = myEntity.ToLower Then
                            myNodeName = True
                            myTemp = i
                        End If
                    Next
                    If myNodeName = True Then
                        myAttributes = myNode.ChildNodes.Item(myTemp).Item("attributes")
                    End If
                    Dim myTemp2 As Integer = -1
                    Dim myNodeName2 As Boolean = False
                    Try
                        For i = 0 To myAttributes.ChildNodes.Count - 1
                            If myAttributes.ChildNodes.Item(i).Attributes("name").Value = myTarget Then
                                myNodeName2 = True
                                myTemp2 = i
                            End If
                        Next
                        If myNodeName2 = True Then
                            myNode = myAttributes.ChildNodes.Item(myTemp2)
                            sender.MiscNode_Delete_All(myNode, group)
                            Return True
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                    End Try

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try
                Return False

            End Function
            ''' <summary>
            ''' Returns the attributes element of the last entity whose name equals parent exactly,
            ''' or Nothing when none matches.
            ''' </summary>
            Public Function Attribute_GetAll(ByVal parent As String, ByVal direction As String, ByRef sender As clsMappingProject) As XmlNode
                Dim returnTable As New DataTable
                Dim myNode As XmlNode = sender.TempXmlFile.Item("mappings").Item(direction).Item(myObjectClass)

                Try
                    Dim myTemp As Integer = -1
                    Dim myNodeName As Boolean = False
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = parent Then
                            myNodeName = True
                            myTemp = i
                        End If
                    Next
                    If myNodeName = True Then
                        Return myNode.ChildNodes.Item(myTemp).Item("attributes")
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try
            End Function
            ''' <summary>
            ''' Clears the target, source and lookup name fields, then finds the entity by parent
            ''' ignoring case and the target by name exactly, copying their trimmed attribute values
            ''' into the fields. Size, nullable and match are converted implicitly, so a non-numeric
            ''' size or a non-Boolean flag ends that Try and skips the attributes after it. Returns
            ''' True even when no target matched; a missing entity gives a message box and False.
            ''' </summary>
            Public Function Attribute_Get(ByVal name As String, ByVal parent As String, ByVal direction As String, ByRef sender As clsMappingProject) As Boolean
                Try
                    'try resetting
                    myTargetName = ""
                    myTargetAlias = ""
                    myTargetDescr = ""
                    myTargetSize = 0
                    myTargetType = ""
                    myTargetDefault = ""
                    myTargetNullable = False
                    myIsMatch = False
                    myMode = ""

                    mySourceName = ""
                    mySourceName = ""
                    mySourceAlias = ""
                    mySourceName = ""
                    mySourceAlias = ""
                    mySourceDescr = ""
                    mySourceSize = 0
                    mySourceType = ""

                    mySourceType = ""

                    myLookupEntity = ""
                    myLookUpAttr = ""
                    myLookUpReturnAttr = ""

                    myPickListItem = ""

                    Dim myTemp As Integer = -1
                    ' Read from the in-memory working copy, unlike the MiscNode methods, which
                    ' reload it from disk.
                    Dim myNode As XmlNode = sender.myTempXmlFile.Item("mappings").Item(direction).Item(myObjectClass)
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value.ToLower = parent.ToLower Then
                            myTemp = i
                        End If
                    Next
                    myNode = myNode.ChildNodes.Item(myTemp).Item("attributes")
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = name Then
                            Try
                                For j = 0 To myNode.ChildNodes.Item(i).Attributes.Count - 1
                                    Select Case myNode.ChildNodes.Item(i).Attributes(j).Name
                                        Case "name"
                                            myTargetName = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "alias"
                                            myTargetAlias = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "description"
                                            myTargetDescr = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "size"
                                            myTargetSize = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "type"
                                            myTargetType = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "default"
                                            myTargetDefault = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "nullable"
                                            myTargetNullable = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "match"
                                            myIsMatch = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                        Case "mode"
                                            myMode = Trim(myNode.ChildNodes.Item(i).Attributes(j).Value)
                                    End Select
                                Next
                            Catch ex As Exception
                            End Try
                            Try
                                For j = 0 To myNode.ChildNodes.Item(i).Item("source").Attributes.Count - 1
                                    Select Case myNode.ChildNodes.Item(i).Item("source").Attributes(j).Name
                                        Case "name"
                                            mySourceName = Trim(myNode.ChildNodes.Item(i).Item("source").Attributes(j).Value)
                                        Case "alias"
                                            mySourceAlias = Trim(myNode.ChildNodes.Item(i).Item("source").Attributes(j).Value)
                                        Case "description"
                                            mySourceDescr = Trim(myNode.ChildNodes.Item(i).Item("source").Attributes(j).Value)
                                        Case "size"
                                            mySourceSize = Trim(myNode.ChildNodes.Item(i).Item("source").Attributes(j).Value)
                                        Case "type"
                                            mySourceType = Trim(myNode.ChildNodes.Item(i).Item("source").Attributes(j).Value)
                                        ' Both type and info fill SourceType, so whichever
                                        ' attribute comes later on the source element wins.
                                        Case "info"
                                            mySourceType = Trim(myNode.ChildNodes.Item(i).Item("source").Attributes(j).Value)
                                    End Select
                                Next
                            Catch ex As Exception
                            End Try
                            Try
                                For j = 0 To myNode.ChildNodes.Item(i).Item("lookup").Attributes.Count - 1
                                    Select Case myNode.ChildNodes.Item(i).Item("lookup").Attributes(j).Name
                                        Case "entity"
                                            myLookupEntity = Trim(myNode.ChildNodes.Item(i).Item("lookup").Attributes(j).Value)
                                        Case "attribute"
                                            myLookUpAttr = Trim(myNode.ChildNodes.Item(i).Item("lookup").Attributes(j).Value)
                                        Case "return_attribute"
                                            myLookUpReturnAttr = Trim(myNode.ChildNodes.Item(i).Item("lookup").Attributes(j).Value)
                                        ' lookup_type and lookup_size are matched but not stored,
                                        ' and those fields are not cleared above, so they keep
                                        ' their previous values.
                                        Case "lookup_type"
                                        Case "lookup_size"
                                    End Select
                                Next
                            Catch ex As Exception
                            End Try

                            ' Sets the direction field only for a matching target, so an unmatched
                            ' name keeps the previous direction.
                            myDirection = direction
                        End If
                    Next
                    Return True
                Catch ex As Exception
                    MsgBox("Could not get the object '" & name & "': " & ex.Message)
                    Return False
                End Try
            End Function
            ''' <summary>
            ''' Adds or updates this target under the entity named parent, compared without case, in
            ''' the entity list of Direction. If the entity or its attributes element cannot be
            ''' found, a message box appears and the working copy is returned unchanged. Both
            ''' branches save the temporary file.
            ''' </summary>
            Public Function Attribute_Set(ByRef parent As String, ByRef sender As clsMappingProject) As XmlDocument

                Dim myNode As XmlNode
                Dim myParentFound As Integer = -1

                Try 'double handling because of verry low trial depth (this is a bug in itself)
                    myNode = sender.myTempXmlFile.Item("mappings").Item(Direction).Item(myObjectClass)
                Catch ex As Exception
                End Try
                Try
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value.ToLower = parent.ToLower Then
                            myParentFound = i
                        End If
                    Next
                    myNode = sender.myTempXmlFile.Item("mappings").Item(Direction).Item(myObjectClass).ChildNodes.Item(myParentFound).Item("attributes")
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                    Return sender.myTempXmlFile
                End Try

                'check if attribute already exists
                Dim myAttributeFound As Boolean
                Dim myPosition As Integer = -1
                myAttributeFound = False
                Try
                    For i = 0 To myNode.ChildNodes.Count - 1
                        ' Targets are matched by TargetName exactly; the last match is edited.
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = TargetName Then
                            myAttributeFound = True
                            myPosition = i
                        End If
                    Next
                    If myAttributeFound = True Then
                        'edit existing entity
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "name", TargetName)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "alias", TargetAlias)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "default", TargetDefault)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "match", IsMatch)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "mode", Mode)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "type", TargetType)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "size", TargetSize)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "description", TargetDescription)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition), "nullable", TargetNullable)

                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("lookup"), "entity", LookupEntity)
                        ' The lookup entity is written twice, under entity and under lookup_table.
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("lookup"), "lookup_table", LookupEntity)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("lookup"), "attribute", LookUpAttr)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("lookup"), "return_attribute", LookUpReturnAttr)

                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("source"), "name", SourceName)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("source"), "alias", SourceAlias)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("source"), "size", SourceSize)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("source"), "type", SourceType)
                        sender.setXmlNodeAttr(myNode.ChildNodes.Item(myPosition).Item("source"), "description", SourceDescription)

                        sender.myTempXmlFile.Save(sender.XmlFilePath & sender.TempXmlFileName)
                        Return sender.myTempXmlFile
                    Else
                        ' A new target carries name, alias, type, description, size, default and
                        ' nullable, and its lookup child only entity and attribute; match, mode,
                        ' return_attribute and the source values are not written here. Calling
                        ' Attribute_Set again for the same TargetName takes the edit branch above
                        ' and fills them in.
                        Dim attributeRoot As XmlElement = sender.myTempXmlFile.CreateElement("target")
                        Dim lkpRoot As XmlElement = sender.myTempXmlFile.CreateElement("lookup")
                        Dim srcRoot As XmlElement = sender.myTempXmlFile.CreateElement("source")
                        attributeRoot.AppendChild(lkpRoot)
                        attributeRoot.AppendChild(srcRoot)
                        Dim attributeName As XmlAttribute = sender.myTempXmlFile.CreateAttribute("name")
                        attributeName.Value = TargetName
                        attributeRoot.Attributes.Append(attributeName)
                        Dim attributeAlias As XmlAttribute = sender.myTempXmlFile.CreateAttribute("alias")
                        attributeAlias.Value = TargetAlias
                        attributeRoot.Attributes.Append(attributeAlias)
                        Dim targetTypeAttr As XmlAttribute = sender.myTempXmlFile.CreateAttribute("type")
                        targetTypeAttr.Value = TargetType
                        attributeRoot.Attributes.Append(targetTypeAttr)
                        Dim targetDescr As XmlAttribute = sender.myTempXmlFile.CreateAttribute("description")
                        targetDescr.Value = TargetDescription
                        attributeRoot.Attributes.Append(targetDescr)
                        Dim targetSizeAttr As XmlAttribute = sender.myTempXmlFile.CreateAttribute("size")
                        targetSizeAttr.Value = TargetSize
                        attributeRoot.Attributes.Append(targetSizeAttr)
                        Dim targetDefaultAttr As XmlAttribute = sender.myTempXmlFile.CreateAttribute("default")
                        targetDefaultAttr.Value = TargetDefault
                        attributeRoot.Attributes.Append(targetDefaultAttr)
                        Dim targetNullableAttr As XmlAttribute = sender.myTempXmlFile.CreateAttribute("nullable")
                        targetNullableAttr.Value = TargetNullable
                        attributeRoot.Attributes.Append(targetNullableAttr)
                        Dim lkpBo As XmlAttribute = sender.myTempXmlFile.CreateAttribute("entity")
                        lkpBo.Value = LookupEntity
                        lkpRoot.Attributes.Append(lkpBo)
                        Dim lkpAttr As XmlAttribute = sender.myTempXmlFile.CreateAttribute("attribute")
                        lkpAttr.Value = LookUpAttr
                        lkpRoot.Attributes.Append(lkpAttr)

                        myNode.AppendChild(attributeRoot)
                    End If
                    sender.myTempXmlFile.Save(sender.XmlFilePath & sender.TempXmlFileName)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                End Try

                Return sender.myTempXmlFile

            End Function
            ''' <summary>
            ''' Removes the last target whose name equals name exactly from the entity whose name
            ''' equals parent exactly, then saves. A missing entity shows a message box and returns
            ''' False; a missing target returns False without a message.
            ''' </summary>
            Public Function Attribute_Delete(ByVal name As String, ByVal parent As String, ByVal direction As String, ByRef sender As clsMappingProject) As Boolean
                Dim myNode As XmlNode = sender.myTempXmlFile.Item("mappings").Item(direction).Item(myObjectClass)
                Dim myParentEntity As Integer = -1
                Try
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = parent Then
                            myParentEntity = i
                        End If
                    Next
                    myNode = sender.myTempXmlFile.Item("mappings").Item(direction).Item(myObjectClass).ChildNodes.Item(myParentEntity).Item("attributes")
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
                    Return False
                End Try

                Dim myTemp As Integer = 0
                Dim myNodeName As Boolean = False
                Try
                    For i = 0 To myNode.ChildNodes.Count - 1
                        If myNode.ChildNodes.Item(i).Attributes("name").Value = name Then
                            myNodeName = True
                            myTemp = i
                        End If
                    Next
                    If myNodeName = True Then
                        ' RemoveChild is given the same node reached again from the document root,
                        ' which is a child of myNode as RemoveChild requires.
                        myNode.RemoveChild(sender.myTempXmlFile.Item("mappings").Item(direction).Item(myObjectClass).ChildNodes.Item(myParentEntity).Item("attributes").ChildNodes.Item(myTemp))
                        sender.myTempXmlFile.Save(sender.XmlFilePath & sender.TempXmlFileName)
                        Return True
                    End If
                Catch ex As Exception
                    Return False
                End Try
                Return False

            End Function
#End Region
        End Class
#End Region
#End Region
    End Class
#End Region
End Class
