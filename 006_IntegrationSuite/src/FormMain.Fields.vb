' Holds the main form's shared state: the mapping project, system definitions, CRM metadata and
' service proxies, two property tables, source and target object and attribute tables, and mode
' flags, all created with the form. The constructor builds the designer controls, and Dispose
' frees the designer's components before the base form.
Imports System.Resources
Imports System.Resources.ResourceSet
Imports IntegrationSuite.MsCrmMetadataService
Imports IntegrationSuite.MsCrmService
Imports System.Web.Services.Protocols
Imports IntegrationSuite.Quickstart
Imports LMR = Microsoft.Win32.Registry
Imports IntegrationSuite.Exceptional

Imports System.Security.Cryptography
Imports IntegrationSuite.Updater

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public myProject As New clsMappingProject
    Dim mySysDef As New ClsSysDefinitions
    Dim MsCrmMetadata As New MsCrmMetadataService.MetadataService
    Dim MsCrm As New CRM_crm99.CrmService
    Dim QuickstartShown As Boolean = False
    Dim myPropTableMain As New Flobbster.Windows.Forms.PropertyTable
    Dim myPropTableExt As New Flobbster.Windows.Forms.PropertyTable
    Dim myTargetObjects As New DataTable
    Dim myTargetObjAttr As New DataTable
    Dim mySourceObjects As New DataTable
    Dim mySourceObjAttr As New DataTable
    Dim searchIsOn As Boolean = False

    Dim myIsDemoMode As Boolean = True
    ''' <summary>
    ''' Has 101 slots, indices 0 through 100, because a Visual Basic array bound names the last
    ''' index.
    ''' </summary>
    Dim myIsAdaptor(100) As String
    Friend ReadOnly myAppName As String = Me.Text

    Dim ruleCount As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
