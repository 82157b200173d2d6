''' <summary>
''' Shows the program's name and version and closes itself after WaitingTime milliseconds.
''' </summary>
Public NotInheritable Class SplashScreen

    Dim myWaitingTime As Integer = 2000
    ''' <summary>
    ''' Milliseconds the splash stays open; set it before ShowDialog. The value stays for the next
    ''' showing.
    ''' </summary>
    Public Property WaitingTime() As Integer
        Get
            Return myWaitingTime
        End Get
        Set(ByVal value As Integer)
            myWaitingTime = value
        End Set
    End Property

    ' Load runs only on the first showing, so the timer is started each time the splash appears.
    Private Sub SplashScreen_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            ApplicationTitle.Text = My.Application.Info.Title
            Version.Text = "Version " & My.Application.Info.Version.ToString
            TimerClose.Interval = myWaitingTime
            TimerClose.Start()
        End If
    End Sub

    Private Sub TimerClose_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        TimerClose.Stop()
        Me.Close()
    End Sub
End Class
