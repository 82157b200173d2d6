''' <summary>
''' Form for entering a customer, with fields for the current customer's name and number, customer
''' and attribute tables, and a view. Pressing Create first clears the preview box; if the number
''' box is empty, it shows a message asking for a name and customer number.
''' </summary>
Public Class Form2


    Private myCurrentCustomerName As String
    Private myCurrentCutomerNo As String
    Private dtCustomer As DataTable
    Private dtCustomerAttributes As DataTable
    Private dvInsert As DataView

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreate.Click

        txtPreview.Text = ""

        If Not txtNumber.Text = "" Then

        Else
            MsgBox("Ange ett namn och kundnummer för kunden")
        End If

    End Sub

    Private Sub cmdAddCustParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

    End Sub

End Class
