''' <summary>
''' Subclass of clsEntity whose constructor only passes the name on.
''' </summary>
Public Class clsExportEntity
    Inherits clsEntity
    Public Sub New(ByVal name As String)
        MyBase.New(name)

    End Sub
End Class
