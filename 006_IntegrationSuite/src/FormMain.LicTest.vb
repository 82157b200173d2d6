' Validates a dash-separated license string by splitting it into five parts, storing them in the
' d_ fields, then asking EncryptKeyParts to rebuild the expected values from the caller's codes.
' It compares each k_ field with its d_ counterpart, and only a full match returns True.
Imports System.IO.FileStream
Imports System.IO.Path
Imports System.Drawing.Color
Imports System.Text
Imports System.String
Imports System.Web.Services.Protocols
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Data.SqlClient
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Partial Private Class LicTest

#Region "DeCoder"

        Friend Function licVerification(ByVal lic As String, ByVal prodCode As String, ByVal verCode As String, ByVal miscCode As String, ByVal ou As String, ByVal users As String) As Boolean
            Dim validity As Boolean = True
            Dim lical As String()
            Dim tComp As Boolean = True

            ' The string needs at least five dash-separated parts, or the indexing below throws;
            ' any parts after the fifth are ignored.
            lical = Strings.Split(lic, "-")

            d_keyProdText = lical(0)
            d_keyVerText = lical(1)
            d_keyDateText = lical(2)
            d_keyOUText = lical(3)
            d_keyAlgText = lical(4)

            ' The first license part, passed through getCeck, goes in as the last argument; a
            ' False result fails validation and shows a message.
            If EncryptKeyParts(prodCode, verCode, miscCode, ou, getCeck(lical(0))) Then

                ' Checks stop at the first part that differs.
                If Not k_keyProdText = d_keyProdText Then
                    validity = False
                ElseIf Not k_keyVerText = d_keyVerText Then
                    validity = False
                ElseIf Not k_keyDateText = d_keyDateText Then
                    validity = False
                ElseIf Not k_keyOUText = d_keyOUText Then
                    validity = False
                ElseIf Not k_keyAlgText = d_keyAlgText Then
                    validity = False
                Else
                    validity = True
                End If
            Else
                validity = False
                MsgBox("Unknown error!", MsgBoxStyle.Information, "Information")
            End If

            Return validity
        End Function

#End Region

    End Class


#End Region

End Class
