Imports System.IO

''' <summary>
''' Shows the error log of the bulk wizard's last transfer, whose path FormBulkWizard keeps in
''' logFilePath.
''' </summary>
Public Class FormEvents

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ' Read each time the dialog appears, because the log grows with every transfer.
    Private Sub FormEvents_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            If Not String.IsNullOrEmpty(FormBulkWizard.logFilePath) AndAlso File.Exists(FormBulkWizard.logFilePath) Then
                TextBoxLog.Text = File.ReadAllText(FormBulkWizard.logFilePath)
            Else
                TextBoxLog.Text = ""
            End If
            LblLogFile.Text = FormBulkWizard.logFilePath
        End If
    End Sub
End Class
