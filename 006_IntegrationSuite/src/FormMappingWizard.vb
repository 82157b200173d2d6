''' <summary>
''' Guides the user through setting up an import mapping on a set of tab pages. The selected tab
''' sets the instruction text in LblWizardSays, and OK or Cancel closes the form with the matching
''' DialogResult. Loading the form first opens FormNewImportMapping modally with the project's
''' metadata web service parameter.
''' </summary>
Public Class FormMappingWizard

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TabControlMappingWizard_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlMappingWizard.SelectedIndexChanged
        Dim thisTab As String
        ' Matched by the tab page Name, so renaming a tab in the designer silently drops its
        ' instructions. The Rules and Attributes tabs have no case and show no instructions.
        thisTab = TabControlMappingWizard.SelectedTab.Name
        Select Case thisTab

            Case "TCMW_Object"
                LblWizardSays.Text = "Welcome! This wizard will guide you trough the djungle of CRM integrations and mappings!"
            Case "TCMW_SourceSql"
                LblWizardSays.Text = "Tell me what data to recieve from your source system by adding a SQL query"
            Case "TCMW_CheckExistence"
                LblWizardSays.Text = "I need to know how to determine if your objects allready exists in the target system"
            Case Else
                LblWizardSays.Text = ""
        End Select
    End Sub

    Private Sub FormMappingWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If TCMW_Object is already the selected tab, no SelectedIndexChanged fires, so the
        ' welcome text is not set from here.
        TabControlMappingWizard.SelectedTab = TCMW_Object
        ' Assigned before ShowDialog so the new-mapping form already holds it when it loads.
        FormNewImportMapping.CrmMetaDataService = FormMain.myProject.getConnectionParameter("main", "metadata_webservice")
        ' ShowDialog blocks inside Load, so the wizard appears only after this dialog closes.
        FormNewImportMapping.ShowDialog()

    End Sub
End Class
