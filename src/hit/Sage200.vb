Namespace hit.Sage200
''' <summary>
''' A logon to one Sage 200 company, the Company box of the configuration.
''' </summary>
Public Class Connection

    Private mstrLogon As String
    Private mstrCompany As String
    Protected mobjCompany As Sage200StandIn.Company

    Public Sub New(ByVal strLogon As String, ByVal strCompany As String)
        mstrLogon = strLogon
        mstrCompany = strCompany
    End Sub

    ''' <summary>
    ''' Logs on to the company. When it cannot, it throws with the reason if blnThrowErrors is set,
    ''' and returns False otherwise.
    ''' </summary>
    Public Function Connect(ByVal blnThrowErrors As Boolean) As Boolean
        Try
            mobjCompany = Sage200StandIn.Company.Logon(mstrLogon, mstrCompany)
        Catch ex As Exception
            If blnThrowErrors Then Throw
            Return False
        End Try
        Return True
    End Function

    Public Sub Disconnect()
        mobjCompany = Nothing
    End Sub

End Class

''' <summary>
''' Reads and deletes records of the connected company. Each call takes a condition as a field, an
''' operator and a value; a blank value matches records whose field is blank or missing.
''' </summary>
Public Class Functions
    Inherits Connection

    Public Sub New(ByVal strLogon As String, ByVal strCompany As String)
        MyBase.New(strLogon, strCompany)
    End Sub

    ''' <summary>
    ''' The codes and names of the tax codes that match; a value of Nothing matches all of them. No
    ''' match leaves strKeys(0) empty.
    ''' </summary>
    Public Sub TaxCodeGetCodes(ByRef strKeys() As String, ByRef strNames() As String, ByVal strField As String, ByVal strOperator As String, ByVal strValue As String)
        Dim drRows() As DataRow = SelectRows("TaxCodes", strField, strOperator, strValue)
        ReDim strKeys(Math.Max(drRows.Length - 1, 0))
        ReDim strNames(strKeys.GetUpperBound(0))
        For intIndex As Integer = 0 To drRows.Length - 1
            strKeys(intIndex) = drRows(intIndex)("Code").ToString
            strNames(intIndex) = drRows(intIndex)("Name").ToString
        Next
    End Sub

    Public Function SalesOrderCount(ByVal strField As String, ByVal strValue As String, ByVal strOperator As String) As Integer
        Return SelectRows("SalesOrders", strField, strOperator, strValue).Length
    End Function

    Public Function SalesOrderDelete(ByVal strField As String, ByVal strValue As String, ByVal strOperator As String) As Boolean
        Return DeleteRows("SalesOrders", strField, strOperator, strValue)
    End Function

    Public Function PurchaseOrderCount(ByVal strField As String, ByVal strValue As String, ByVal strOperator As String) As Integer
        Return SelectRows("PurchaseOrders", strField, strOperator, strValue).Length
    End Function

    Public Function PurchaseOrderDelete(ByVal strField As String, ByVal strValue As String, ByVal strOperator As String) As Boolean
        Return DeleteRows("PurchaseOrders", strField, strOperator, strValue)
    End Function

    Private Function SelectRows(ByVal strTable As String, ByVal strField As String, ByVal strOperator As String, ByVal strValue As String) As DataRow()
        If strValue Is Nothing Then Return mobjCompany.Table(strTable).Select()
        ' Quotes in the value are doubled so that it stays one string in the filter.
        Return mobjCompany.Table(strTable).Select("ISNULL([" & strField & "], '') " & strOperator & " '" & strValue.Replace("'", "''") & "'")
    End Function

    Private Function DeleteRows(ByVal strTable As String, ByVal strField As String, ByVal strOperator As String, ByVal strValue As String) As Boolean
        For Each drRow As DataRow In SelectRows(strTable, strField, strOperator, strValue)
            drRow.Delete()
        Next
        mobjCompany.Save()
        Return True
    End Function

End Class
End Namespace
