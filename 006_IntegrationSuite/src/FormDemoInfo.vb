' Dialog that shows the evaluation days left, set through DaysLeft before it loads, and decides
' what happens when it closes. OK closes it and opens FormRegister modally; Cancel closes it and,
' at exactly zero days, shows an expiry message and closes FormMain. Two labels open web pages and
' report any launch failure in a message box.
Option Strict On
Option Explicit On

Public Class FormDemoInfo

    Dim myDaysLeft As Integer
    ''' <summary>
    ''' Set this before the dialog is shown, because the Load handler reads it only once to fill the
    ''' label and enable or disable Cancel.
    ''' </summary>
    Public Property DaysLeft() As Integer
        Get
            Return myDaysLeft
        End Get
        Set(ByVal Value As Integer)
            myDaysLeft = Value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        ' Close runs first, but this handler does not return until FormRegister is dismissed.
        FormRegister.ShowDialog()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        If myDaysLeft = 0 Then
            MsgBox("This evaluation copy has expired!")
            FormMain.Close()
        End If
    End Sub

    Private Sub VisitIxbevanStartHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitIxbevanStartHeader.Click
        Dim IxbevanWebSite As String = "http://www.vendor.example"
        Try
            System.Diagnostics.Process.Start(IxbevanWebSite)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Private Sub FormDemoInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblDaysLeft.Text = CStr(myDaysLeft)
        ' For example, 0 or a negative count disables Cancel, so the dialog can only be closed
        ' with OK.
        If myDaysLeft < 1 Then
            Cancel_Button.Enabled = False
        Else
            Cancel_Button.Enabled = True
        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim IxbevanWebSite As String = "http://shop.vendor.example/en/shop.php"
        Try
            System.Diagnostics.Process.Start(IxbevanWebSite)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub
End Class
