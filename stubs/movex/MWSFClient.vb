' Stand-in for the Movex web-service client (Interop.MWSFClient.dll, a COM client that can't be
' had), written from its one caller, clsMovexEnd. It posts one web-service call with its fields
' to the Movex server at ServerURL/ApplicationName/<web service>/<method> (form-encoded, basic
' authentication) and returns the server's answer.
Imports System.Collections.Specialized
Imports System.Net
Imports System.Text

Public Class MWSClient
    Private myServerURL As String
    Private myApplicationName As String
    Private myFields As New NameValueCollection
    Private myWeb As New WebClient

    Public Sub New(ByVal serverURL As String, ByVal applicationName As String, ByVal username As String, ByVal password As String)
        myServerURL = serverURL.TrimEnd("/"c)
        myApplicationName = applicationName
        myWeb.Headers(HttpRequestHeader.Authorization) = "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(username & ":" & password))
    End Sub

    Public Sub SetField(ByVal name As String, ByVal value As String)
        myFields(name) = value
    End Sub

    ''' <summary>
    ''' Sends the fields set so far and clears them. A refused call throws a WebException.
    ''' </summary>
    Public Function Execute(ByVal webServiceName As String, ByVal methodName As String) As String
        Dim answer() As Byte = myWeb.UploadValues(myServerURL & "/" & myApplicationName & "/" & webServiceName & "/" & methodName, myFields)
        myFields.Clear()
        Return Encoding.UTF8.GetString(answer)
    End Function
End Class
