''' <summary>
''' Shows a QuickStart help page in an embedded browser when the form loads, and closes the form
''' with an OK result when the OK button is clicked.
''' </summary>
Public Class FormQuickStart
    Dim checked As Boolean

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing lets a caller that opened this form with ShowDialog
        ' read OK as the return value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub FormQuickStart_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub FormQuickStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The page path is built from the application's install directory, so the QuickStart
        ' folder must sit beside the executable.
        WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "\QuickStart\quickstart.htm")
    End Sub

    Private Sub chkAutoStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
