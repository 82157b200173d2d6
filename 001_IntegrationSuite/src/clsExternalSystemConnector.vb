''' <summary>
''' Base of the connectors to the external system that clsXMLClassHandler reads from and writes to.
''' </summary>
Public MustInherit Class clsExternalSystemConnector

    ''' <summary>
    ''' The "type" attribute of the mapping's external node.
    ''' </summary>
    Public Enum ExternalSystem
        Movex = 1
        ODBC = 2
        OtherExternalSystem = 3
    End Enum

    ''' <summary>
    ''' Raised once per record written to the external system.
    ''' </summary>
    Public Event TransferedOK(ByVal entityName As String, ByVal bolIsInserted As Boolean)

    Public MustOverride ReadOnly Property LastTransfered() As DataSet
    Public MustOverride Property SourceData() As DataSet
    Public MustOverride Function GetDataFromExternalSystem(ByVal sqlStatment As String) As DataTable
    Public MustOverride Sub TransferDataToExternalSystem(ByRef data As DataSet, ByRef cls As clsXMLClass, ByRef ent As clsEntity, ByVal isSyncronized As Boolean, ByRef dsSource As DataSet)

    Protected Sub raiseTransferdEvent(ByVal entityName As String, ByVal bolIsInserted As Boolean)
        RaiseEvent TransferedOK(entityName, bolIsInserted)
    End Sub

End Class
