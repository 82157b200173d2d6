''' <summary>
''' Movex adaptor: adds a target attribute with a name the user types to the entity open in
''' FormMain. The attribute is stored like one picked from the search grid and the entity is then
''' reloaded, which lists it in the mapping grid.
''' </summary>
Public Class FormCustomAttr

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TextBoxAttrName.Text.Trim = "" Then
            MsgBox("Enter the name of the attribute.", MsgBoxStyle.Information, "Custom attribute")
            Exit Sub
        End If
        Dim entAttr As New clsMappingProject.entity.attribute
        entAttr.Direction = FormMain.HiddenMainObjectDirection.Text
        entAttr.TargetName = TextBoxAttrName.Text.Trim
        entAttr.TargetDescription = TextBoxAttrDescr.Text
        entAttr.Attribute_Set(FormMain.HiddenMainObjectName.Text, FormMain.myProject)
        FormMain.Entity_Get(FormMain.HiddenMainObjectName.Text, FormMain.HiddenMainObjectDirection.Text, False, False)

        TextBoxAttrName.Text = ""
        TextBoxAttrDescr.Text = ""
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
