Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The main window as My.Application creates it (My.Forms.FormMain). The program reads its
''' templates beside its executable, so the window runs in a process of its own started from this
''' test's folder, where the build copies them; a registry of its own starts a fresh trial, so the
''' program is in evaluation mode.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowOpensAndNewProjectFillsTheSystemsFromTheTemplate()
        Dim run As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IntegrationSuite.Tests.exe") & """")
        run.UseShellExecute = False
        run.RedirectStandardOutput = True
        run.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim myRegistry As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        run.EnvironmentVariables("MONO_REGISTRY_PATH") = myRegistry
        Using myProcess As Process = Process.Start(run)
            ' A message box left open would keep it waiting.
            If Not myProcess.WaitForExit(60000) Then myProcess.Kill()
            Assert.Equal({"&File|&Edit|&Tools|&Help", "start page", _
                          "TabPageSettings", "Microsoft Dynamics CRM 4.0", "ODBC", "127.0.0.1,14330", "IntegrationSuite"}, _
                         myProcess.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
        End Using
        Directory.Delete(myRegistry, True)
    End Sub

    ''' <summary>
    ''' That process: shows the main window, answers the evaluation notice with Evaluate, clicks
    ''' File > New project and prints what the test reads.
    ''' </summary>
    Public Shared Sub Main()
        Dim myForms = Global.IntegrationSuite.My.MyProject.Forms
        AddHandler myForms.FormDemoInfo.Shown, Sub(sender, e) myForms.FormDemoInfo.Cancel_Button.PerformClick()
        Dim main As IntegrationSuite.FormMain = myForms.FormMain
        main.Show()
        Console.WriteLine(String.Join("|", main.MenuStripMain.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text)))
        If main.StartGroupBox.Visible And Not main.TabControlMain.Visible Then Console.WriteLine("start page")

        main.NewProjectToolStripMenuItem.PerformClick()
        If main.TabControlMain.Visible Then Console.WriteLine(main.TabControlMain.SelectedTab.Name)
        Console.WriteLine(String.Join("|", main.ComboBoxMainSystems.Items.Cast(Of String)))
        Console.WriteLine(String.Join("|", main.ComboBoxExtSystems.Items.Cast(Of String)))
        Console.WriteLine(DirectCast(main.PropGridMain.SelectedObject, Flobbster.Windows.Forms.PropertyTable)("sql-server"))
        Console.WriteLine(DirectCast(main.PropGridExt.SelectedObject, Flobbster.Windows.Forms.PropertyTable)("odbc"))
        File.Delete(main.myProject.XmlFilePath & main.myProject.TempXmlFileName)
    End Sub
End Class
