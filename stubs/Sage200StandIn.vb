' Stand-in for the Sage 200 application, a host program that is not rebuilt here. A company is a
' DataSet XML file named after it (tables TaxCodes, SalesOrders, PurchaseOrders) in the folder
' that the app setting Sage200DataFolder names, relative to the program's folder. Sign-in takes
' any user name.
Imports System.Configuration
Imports System.IO

Namespace Sage200StandIn
Public Class Company

    Private mstrFile As String
    Private mdsData As New DataSet

    Public Shared Function Logon(ByVal strLogon As String, ByVal strCompany As String) As Company
        Dim objCompany As New Company
        objCompany.mstrFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigurationManager.AppSettings("Sage200DataFolder"), strCompany & ".xml")
        If String.IsNullOrEmpty(strCompany) OrElse Not File.Exists(objCompany.mstrFile) Then
            Throw New ApplicationException("The Sage 200 company '" & strCompany & "' does not exist.")
        End If
        objCompany.mdsData.ReadXml(objCompany.mstrFile, XmlReadMode.ReadSchema)
        Return objCompany
    End Function

    Public Function Table(ByVal strName As String) As DataTable
        Return mdsData.Tables(strName)
    End Function

    Public Sub Save()
        mdsData.WriteXml(mstrFile, XmlWriteMode.WriteSchema)
    End Sub

End Class
End Namespace
