''' <summary>
''' Dialog that edits the lookup mapping of one attribute of an entity, fed by the properties the
''' caller sets before showing it. On load it lists the candidate lookup entities from
''' FormMain.getLookupEntities. For the chosen entity it fills the lookup and return attribute lists
''' from that entity's "import" attributes, and it copies the source attribute choices from
''' FormMain.EntAttrSourceName. Picking another entity in cbMulti, or leaving HiddenLookupObject,
''' reloads the attribute lists. OK sends the choices to FormMain.Lookup_Set, Remove calls
''' FormMain.Lookup_Remove, and any close re-enables FormMain and disposes this form.
''' </summary>
Public Class FormLookup

    Private myEntityName As String
    Private myEntityAlias As String
    Private myEntityDescr As String
    Private myAttributeName As String
    Private myAttributeAlias As String
    Private myAttributeDescr As String

    Private mySourceAttributeName As String
    Private myReturnAttributeName As String
    Private myLookupAttributeName As String
    Private myLookupEntity As String
    ''' <summary>
    ''' Comma-separated list of candidate lookup entities; the load handler overwrites whatever the
    ''' caller set here with the result of FormMain.getLookupEntities.
    ''' </summary>
    Private myMultiLookupEntity As String


    Private myProject As clsMappingProject

    Public Property Project() As clsMappingProject
        Get
            Project = myProject
        End Get
        Set(ByVal value As clsMappingProject)
            myProject = value
        End Set
    End Property


    Public Property MultiLookupEntity() As String
        Get
            Return myMultiLookupEntity
        End Get
        Set(ByVal value As String)
            myMultiLookupEntity = value
        End Set
    End Property

    Public Property LookupEntity() As String
        Get
            Return myLookupEntity
        End Get
        Set(ByVal value As String)
            myLookupEntity = value
        End Set
    End Property

    Public Property AttributeName() As String
        Get
            Return myAttributeName
        End Get
        Set(ByVal value As String)
            myAttributeName = value
        End Set
    End Property

    Public Property SourceAttributeName() As String
        Get
            Return mySourceAttributeName
        End Get
        Set(ByVal value As String)
            mySourceAttributeName = value
        End Set
    End Property

    Public Property ReturnAttributeName() As String
        Get
            Return myReturnAttributeName
        End Get
        Set(ByVal value As String)
            myReturnAttributeName = value
        End Set
    End Property

    Public Property LookupAttributeName() As String
        Get
            Return myLookupAttributeName
        End Get
        Set(ByVal value As String)
            myLookupAttributeName = value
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
    Public Property AttributeAlias() As String
        Get
            Return myAttributeAlias
        End Get
        Set(ByVal value As String)
            myAttributeAlias = value
        End Set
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
    Public Property AttributeDescr() As String
        Get
            Return myAttributeDescr
        End Get
        Set(ByVal value As String)
            myAttributeDescr = value
        End Set
    End Property


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ' The key passed is the attribute name given by the caller, while the entity and the three
        ' attribute names come from the controls as the user left them.
        FormMain.Lookup_Set(myAttributeName, HiddenLookupObject.Text, LookupAttr.Text, ReturnAttr.Text, SourceAttr.Text)
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FormLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For example, alias "Cust", name "customer" and attribute "id" give "Cust (customer) :
        ' id".
        LblMainObjectName.Text = myEntityAlias + " (" + myEntityName + ") : " + myAttributeName
        LblMainObjectDesc.Text = myAttributeDescr

        ' Set before the combo is filled, so the preset entity stays in the text box when no list
        ' item matches it.
        Me.HiddenLookupObject.Text = myLookupEntity

        myMultiLookupEntity = FormMain.getLookupEntities(myEntityName, myAttributeName)

        cbMulti.Items.Clear()

        If String.IsNullOrEmpty(myMultiLookupEntity) Then
            If Not String.IsNullOrEmpty(myLookupEntity) Then
                cbMulti.Items.Add(myLookupEntity.ToString)
                cbMulti.SelectedIndex = 0
            End If
        Else

            Dim counter As Integer = 0
            Dim entities() As String
            ' Split does no trimming, so "a, b" yields " b", which will not match a preset entity
            ' "b".
            entities = myMultiLookupEntity.Split(","c)

            ' Adding items does not select any, so nothing else happens until SelectedIndex is
            ' assigned below.
            For counter = 0 To UBound(entities)
                cbMulti.Items.Add(entities(counter))
            Next

            ' Each match sets SelectedIndex, which raises cbMulti_SelectedIndexChanged and reloads
            ' the attribute lists; with duplicate entries the last match stays selected.
            For counter = 0 To UBound(entities)
                If cbMulti.Items.Item(counter).ToString = myLookupEntity Then
                    cbMulti.SelectedIndex = counter
                End If
            Next


        End If

        HiddenMainObjectName.Text = myEntityName
        GroupBoxTarget.Text = "Target for " & FormMain.HiddenMainObjectDirection.Text
        GroupBoxSource.Text = "Source for " & FormMain.HiddenMainObjectDirection.Text

        TargetAttr.Text = myAttributeName
        ' With no preset entity the text box is enabled so the user can type one; leaving it then
        ' loads that entity's attributes.
        If String.IsNullOrEmpty(myLookupEntity) Then
            HiddenLookupObject.Enabled = True
        Else
            HiddenLookupObject.Text = myLookupEntity
        End If

        ' Runs even if the combo selection already loaded the lists; LookupAttribute_Set clears
        ' first, so the second call just rebuilds the same lists.
        LookupAttribute_Set()
        SourceAttribute_Set()
    End Sub

    ''' <summary>
    ''' Runs after both OK and Cancel as well as Remove, so FormMain is re-enabled on every exit
    ''' path.
    ''' </summary>
    Private Sub FormLookup_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        FormMain.Enabled = True
        FormMain.Focus()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Takes the entity from HiddenLookupObject, then rebuilds both combos from its column names.
    ''' The previous choices are restored only when a column matches them case-insensitively. For
    ''' example, a stored "CustID" stays selected for a column "custid", and it is dropped if the
    ''' new entity has no such column.
    ''' </summary>
    Private Sub LookupAttribute_Set()
        Dim tAttributes As New DataTable


        myLookupEntity = HiddenLookupObject.Text
        ReturnAttr.Items.Clear()
        LookupAttr.Items.Clear()
        ReturnAttr.Text = ""
        LookupAttr.Text = ""

        ' An empty entity leaves both lists empty and blank, with no attribute fetch.
        If myLookupEntity <> "" Then

            tAttributes = FormMain.EntityAttributes_Get("import", myLookupEntity)

            If tAttributes.Columns.Count > 0 Then
                For Each mycolumn As DataColumn In tAttributes.Columns
                    ReturnAttr.Items.Add(mycolumn.ColumnName)
                    LookupAttr.Items.Add(mycolumn.ColumnName)
                    ' ToLower on an unset name (Nothing) throws; the empty Catch just leaves that
                    ' combo blank.
                    Try
                        If myReturnAttributeName.ToLower = mycolumn.ColumnName.ToLower Then ReturnAttr.Text = myReturnAttributeName
                    Catch ex As Exception

                    End Try
                    Try
                        If myLookupAttributeName.ToLower = mycolumn.ColumnName.ToLower Then LookupAttr.Text = myLookupAttributeName
                    Catch ex As Exception

                    End Try
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies FormMain's source attribute choices, then shows the stored source attribute as the
    ''' text.
    ''' </summary>
    Private Sub SourceAttribute_Set()

        SourceAttr.Items.Clear()
        Dim item As String

        For Each item In FormMain.EntAttrSourceName.Items
            SourceAttr.Items.Add(item)
        Next

        SourceAttr.Text = mySourceAttributeName
    End Sub


    Private Sub Remove_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Remove_Button.Click
        ' Removes the mapping for the caller's attribute, whatever the controls currently show.
        FormMain.Lookup_Remove(myAttributeName)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picks up an entity typed by hand; each leave rebuilds the lists and drops choices not found
    ''' in the entity.
    ''' </summary>
    Private Sub HiddenLookupObject_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HiddenLookupObject.Leave
        LookupAttribute_Set()
    End Sub

    Private Sub cbMulti_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMulti.SelectedIndexChanged
        ' Ignores a cleared selection so that an empty combo does not wipe the entity in the text
        ' box.
        If Not String.IsNullOrEmpty(cbMulti.Text) Then
            HiddenLookupObject.Text = cbMulti.Text
            LookupAttribute_Set()
        End If

    End Sub
End Class
