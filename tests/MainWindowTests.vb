Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The main window as My.Application creates it (My.Forms.FormMain), in evaluation mode on a trial
''' that starts now (a registry of its own), with the templates the build copies beside the program.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowHasItsMenusStartPageAndTabsAndNewProjectFillsTheSystemsFromTheTemplate()
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "IntegrationSuite.Tests.registry." & Guid.NewGuid().ToString("N")))
        Dim main As IntegrationSuite.FormMain = Global.IntegrationSuite.My.MyProject.Forms.FormMain

        Assert.Equal({"File", "Edit", "Tools", "Help"}, main.MenuStripMain.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text.Replace("&", "")))
        Assert.Same(main, main.StartGroupBox.FindForm())
        Assert.Contains(main.TabPageSettings, main.TabControlMain.TabPages.Cast(Of TabPage))
        Assert.Contains(main.TabPageImport, main.TabControlMain.TabPages.Cast(Of TabPage))

        main.NewProjectToolStripMenuItem.PerformClick()
        Try
            Assert.Equal({"Microsoft Dynamics CRM 4.0"}, main.ComboBoxMainSystems.Items.Cast(Of String))
            Assert.Equal({"ODBC"}, main.ComboBoxExtSystems.Items.Cast(Of String))
            Dim mainSettings = DirectCast(main.PropGridMain.SelectedObject, Flobbster.Windows.Forms.PropertyTable)
            Assert.Equal("127.0.0.1,14330", mainSettings("sql-server"))
            Assert.Equal("IntegrationSuite", DirectCast(main.PropGridExt.SelectedObject, Flobbster.Windows.Forms.PropertyTable)("odbc"))
        Finally
            File.Delete(main.myProject.XmlFilePath & main.myProject.TempXmlFileName)
        End Try
    End Sub
End Class
