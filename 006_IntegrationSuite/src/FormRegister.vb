' Dialog that fills its three text fields from FormMain on load, hands the key field's text to
' FormMain when asked to validate, and closes with an OK or Cancel result.
Imports System.Windows.Forms

Public Class FormRegister

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValidate.Click
        ' Only the key field's current text is passed; edits to the business or server fields are
        ' not used here.
        FormMain.validateLicOU_parser(Me.KeyField.Text)
    End Sub

    Private Sub FormRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyField.Text = FormMain.GetRegLicense()
        Me.BusinessField.Text = FormMain.GetRegOU()
        Me.ServerField.Text = FormMain.GetRegSrv()
        Me.ValidateMessage.Text = ""
    End Sub

    Private Sub FormRegister_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' After this, the instance cannot be shown again.
        Me.Dispose()
    End Sub
End Class
