' Wraps a late-bound SDOEngine object, chosen by a version string, and answers lookups against it:
' connecting to a company, registering, finding customer and supplier account references, loading
' contact details, reading tax codes and rates, and listing departments and currencies. The
' constructors store the credentials and create the engine. Connect picks a company and hands its
' account to ConnectAccount. The lookups then create record objects through m_ws, so they need
' m_ws to hold a workspace. Lookups catch their own errors, show a fatal message through
' ErrorHandler or UserMessaging.FatalErrorMessage, and return their default result ("", False, -1,
' Nothing or a one-element array) instead of passing the exception to the caller.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace ConnectIt_Configuration
<ComVisible(False)> _
Partial Public Class hitSageConnection

    ''' <summary>
    ''' Defaults to "34.0", but every constructor passes a version to CreateObjects, which
    ''' overwrites it. So the engine actually created is always the one for the caller's version
    ''' string.
    ''' </summary>
    Protected m_version As String = "34.0"
    Protected m_isInstant As Boolean = False
    ''' <summary>
    ''' Holds the engine instance created by CreateObjects. It is typed As Object, so every member
    ''' used on it (Register, SelectCompany, Workspaces, LastError) is bound at run time.
    ''' </summary>
    Protected m_sdo As Object
    ''' <summary>
    ''' The workspace that every lookup calls CreateObject on. Connect and Disconnect call
    ''' Disconnect on it only while m_connected is True.
    ''' </summary>
    Protected m_ws As Object
    ''' <summary>
    ''' When True, Disconnect clears the engine's Workspaces collection before dropping the
    ''' connection.
    ''' </summary>
    Protected m_wsActive As Boolean = False
    Protected m_workspace As String = SystemInformation.ComputerName
    Protected m_logon As String = ""
    Protected m_password As String = ""
    ''' <summary>
    ''' An empty value makes the public Connect go down the ConnectAccount(m_account) path. A
    ''' non-empty value makes it select this company first.
    ''' </summary>
    Protected m_company As String = ""
    ''' <summary>
    ''' Replaced by the value SelectCompany returns whenever Connect(sCompany) runs. It is cleared
    ''' to "" before that call, so a failed selection leaves it empty.
    ''' </summary>
    Protected m_account As String = ""
    Protected m_connected As Boolean = False

    ''' <summary>
    ''' Creates only the engine. Logon, password, company and account stay empty, so Connect later
    ''' takes the default-company path.
    ''' </summary>
    Public Sub New(ByRef sVersion As String)
        CreateObjects(sVersion)
    End Sub

    ''' <summary>
    ''' Stores the credentials and leaves company and account empty. Connect() will then call
    ''' ConnectAccount with an empty account. The ByRef arguments are only read, never written back.
    ''' </summary>
    Public Sub New(ByRef sLogon As String, ByRef sPassword As String, ByRef sVersion As String, ByRef bIsInstant As Boolean)

        m_logon = sLogon
        m_password = sPassword
        m_version = sVersion
        m_isInstant = bIsInstant

        CreateObjects(m_version)

    End Sub

    ''' <summary>
    ''' Stores credentials, company and account before creating the engine. A non-empty sCompany
    ''' makes Connect() select that company and replace sAccount with the account SelectCompany
    ''' returns.
    ''' </summary>
    Public Sub New(ByRef sLogon As String, ByRef sPassword As String, ByRef sVersion As String, ByRef bIsInstant As Boolean, ByRef sCompany As String, ByRef sAccount As String)

        m_logon = sLogon
        m_password = sPassword
        m_version = sVersion
        m_isInstant = bIsInstant
        m_company = sCompany
        m_account = sAccount

        CreateObjects(m_version)

    End Sub

    Public ReadOnly Property Version() As String
        Get
            Return m_version
        End Get
    End Property

    Public ReadOnly Property IsInstant() As Boolean
        Get
            Return m_isInstant
        End Get
    End Property

    Public ReadOnly Property Account() As String
        Get
            Return m_account
        End Get
    End Property

    Public ReadOnly Property Logon() As String
        Get
            Return m_logon
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return m_password
        End Get
    End Property

    ''' <summary>
    ''' Maps the version string to the matching engine class by exact text, so "34.0" matches but
    ''' "34" does not. A string outside "29.0" to "34.0" creates no engine and leaves m_sdo as it
    ''' was. The function never assigns its Boolean result, so it returns False.
    ''' </summary>
    Private Function CreateObjects(ByRef sVersion As String) As Boolean
        m_version = sVersion

        Select Case m_version
            Case "29.0"
                m_sdo = New SageDataObject290.SDOEngine
            Case "30.0"
                m_sdo = New SageDataObject300.SDOEngine
            Case "31.0"
                m_sdo = New SageDataObject310.SDOEngine
            Case "32.0"
                m_sdo = New SageDataObject320.SDOEngine
            Case "33.0"
                m_sdo = New SageDataObject330.SDOEngine
            Case "34.0"
                m_sdo = New SageDataObject340.SDOEngine
        End Select

    End Function

    Public Function Register(ByRef sSerial As String, ByRef sKey As String, ByRef sName As String, ByRef bType As Byte) As Boolean

        ' Passes the WinForms Application.ProductName as the third argument, between the key and
        ' sName. The Boolean returned comes straight from the engine's Register call.
        Return m_sdo.Register(sSerial, sKey, Application.ProductName, sName, bType)

    End Function

    ''' <summary>
    ''' The only public way to connect. The company overload below is Private, so a non-empty
    ''' m_company reconnects to that same company on every call.
    ''' </summary>
    Public Function Connect() As Boolean

        If String.IsNullOrEmpty(m_company) Then
            ' Connect to the default company as defined in the sage integration settings
            Return ConnectAccount(m_account)
        Else
            Return Connect(m_company)
        End If

    End Function

    ''' <summary>
    ''' An existing connection is dropped first, and company, account and flag are reset before
    ''' anything can fail. A failed attempt therefore leaves the object disconnected, with m_account
    ''' empty and a result of False.
    ''' </summary>
    Private Function Connect(ByRef sCompany As String) As Boolean
        Const ERROR_DESC_SAGECONNECT_FAILED As String = "Logon to Sage failed. Please check the Sage Logon settings using the ConnectIt Configuration utility."

        Connect = False

        If m_connected Then m_ws.Disconnect()

        m_company = sCompany
        m_account = ""
        m_connected = False

        Try
            ' An empty account from SelectCompany skips ConnectAccount entirely, so the function
            ' returns False without showing any message.
            m_account = m_sdo.SelectCompany(sCompany)
            If m_account <> "" Then
                Connect = ConnectAccount(m_account)
            End If
        Catch ex As Exception
            ' Any exception from the engine or from ConnectAccount is reported with the
            ' logon-failed text. The function still returns the False set at the start.
            ErrorHandler(ERROR_DESC_SAGECONNECT_FAILED, ex)
        End Try

    End Function

    ''' <summary>
    ''' Clears workspaces only when m_wsActive is set and disconnects only when m_connected is set.
    ''' Both flags are then reset, so a second call does nothing. The result is True whenever no
    ''' exception escapes.
    ''' </summary>
    Public Function Disconnect() As Boolean

        Disconnect = False

        If m_wsActive Then m_sdo.Workspaces.Clear()
        m_wsActive = False

        If m_connected Then
            m_ws.Disconnect()
        End If
        m_connected = False

        Disconnect = True

    End Function

    ''' <summary>
    ''' Builds the message from the engine's LastError rather than from the exception alone. Code 0
    ''' appends the exception message to sError. Code 31 replaces sError with a fixed registration
    ''' message. Any other code appends "Error &lt;code&gt;: &lt;text&gt;". For example, code 7 with
    ''' text "X" gives sError, a blank line, then "Error 7: X". sError is ByVal, so the caller's
    ''' string is not changed.
    ''' </summary>
    Public Sub ErrorHandler(ByVal sError As String, ByRef ex As Exception)
        If m_sdo.LastError.Code = 0 Then
            sError = sError & vbNewLine & vbNewLine & ex.Message
        ElseIf m_sdo.LastError.Code = 31 Then
            sError = "Logon to Sage failed." & vbNewLine & vbNewLine & "Error 31: The SDO has not been registered on this machine or the registration may have 'timed out'. Please use the Enable 3rd Party Integration feature in Sage to register Sage Data Objects. See the Sage User Guide or ConnectIt FAQ for further information on Enabling 3rd Party Integration."
        Else
            sError = sError & vbNewLine & vbNewLine & "Error " & m_sdo.LastError.Code.ToString & ": " & m_sdo.LastError.Text
        End If
        UserMessaging.FatalErrorMessage(sError)
    End Sub

    ''' <summary>
    ''' Returns the first code, in order T0 to T99, whose rate equals dRate exactly as a Double. If
    ''' no code matches, or an error occurs, it returns "".
    ''' </summary>
    Public Function GetTaxCode(ByRef dRate As Double, Optional ByRef bAll As Boolean = False) As String
        'Retrieve name of Tax Code which has the specified rate

        GetTaxCode = ""

        Try
            Dim oCD As Object
            oCD = m_ws.CreateObject("ControlData")

            Dim sInUse As String
            Dim sRate As String

            For iCode As Integer = 0 To 99
                sInUse = "T" & iCode.ToString & "_INUSE"
                ' Or does not short-circuit, so the _INUSE field is read even when bAll is True.
                ' bAll only decides whether an unused code may match. For example, with T1 in use
                ' at rate 20, a dRate of 20 returns "T1".
                If bAll Or oCD.Fields.Item(sInUse).Value = 1 Then
                    sRate = "T" & iCode.ToString & "_RATE"
                    If CDbl(oCD.Fields.Item(sRate).Value) = dRate Then
                        Return "T" & iCode.ToString
                    End If
                End If
            Next
        Catch ex As Exception
            Const ERROR_DESC As String = "Fatal Error getting Tax Code data."
            UserMessaging.FatalErrorMessage(ERROR_DESC & vbNewLine & vbNewLine & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Creates a PurchaseData object and delegates to the field search overload, which does the
    ''' padding and the FindFirst call.
    ''' </summary>
    Public Function GetSupplierAccount(ByRef sField As String, ByRef sValue As String) As String
        GetSupplierAccount = ""

        Try
            Dim oPD As Object
            oPD = m_ws.CreateObject("PurchaseData")

            GetSupplierAccount = GetSupplierAccount(oPD, sField, sValue)

        Catch ex As Exception
            ErrorHandler("Fatal Error getting supplier account.", ex)
        End Try

    End Function


    ''' <summary>
    ''' Searches by any named field and returns the ACCOUNT_REF of the first record that matches, or
    ''' "" when none does.
    ''' </summary>
    Public Function GetSupplierAccount(ByRef oPurchaseData As Object, ByRef sField As String, ByVal sValue As String) As String
        GetSupplierAccount = ""

        Try

            Dim fld As Object = oPurchaseData.Fields.Item(sField)

            ' Fields of type 12 are padded with spaces to the field's Length before searching. For
            ' example, "ABC" in a field of length 8 becomes "ABC" followed by five spaces. A
            ' Nothing value becomes an all-space string. Other field types are searched with the
            ' value unchanged.
            If fld.Type = 12 Then

                Dim iLen As Integer = oPurchaseData.Fields.Item(sField).Length

                If String.IsNullOrEmpty(sValue) Then
                    sValue = ""
                End If
                sValue = sValue.PadRight(iLen)

            End If

            If oPurchaseData.FindFirst(sField, sValue) Then
                GetSupplierAccount = oPurchaseData.Fields.Item("ACCOUNT_REF").Value
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting supplier account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Runs the exact-name scan of the GetCustomerAccount(record, name, progress) overload over a
    ''' PurchaseRecord object. The NAME and ACCOUNT_REF fields are read the same way as for a sales
    ''' record.
    ''' </summary>
    Public Function GetSupplierAccount(ByRef sName As String, ByRef pro As ProgressBar) As String
        'Retreives the Supplier Account Reference for the given Company Name
        GetSupplierAccount = ""

        Try
            'instantiate PurchaseRecord object 
            Dim oPR As Object
            oPR = m_ws.CreateObject("PurchaseRecord")

            GetSupplierAccount = GetCustomerAccount(oPR, sName, pro)

        Catch ex As Exception
            ErrorHandler("Fatal Error getting supplier account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Creates a PurchaseRecord object and delegates to the prefix-match overload, which asks the
    ''' user to confirm each candidate.
    ''' </summary>
    Public Function GetSupplierAccount(ByRef sName As String, ByRef iChars As Integer, ByRef pro As ProgressBar) As String
        'Retreives the Supplier Account Reference for the given Company Name

        GetSupplierAccount = ""

        Try
            'instantiate PurchaseRecord object 
            Dim oPR As Object
            oPR = m_ws.CreateObject("PurchaseRecord")

            GetSupplierAccount = GetSupplierAccount(oPR, sName, iChars, pro)

        Catch ex As Exception
            ErrorHandler("Fatal Error getting supplier account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Walks every record from the first and compares the first iChars characters of NAME with the
    ''' first iChars of sName, ignoring case. For example, iChars 4 with "Acme Ltd" matches a NAME
    ''' of "ACME Supplies". Each hit is shown in a Yes/No prompt. On Yes the loop exits with the
    ''' cursor still on that record, so ACCOUNT_REF is read from it afterwards. If every hit is
    ''' declined, the result is "".
    ''' </summary>
    Public Function GetSupplierAccount(ByRef oPurchaseRecord As Object, ByVal sName As String, ByRef iChars As Integer, ByRef pro As ProgressBar) As String
        'Retreives the Supplier Account Reference for the given Company Name

        GetSupplierAccount = ""

        Dim i As Integer
        Dim iCount As Integer = oPurchaseRecord.Count
        ' The caller's visibility is saved so that the Finally block can restore it, even after an
        ' error.
        Dim bVisible As Boolean = pro.Visible
        Dim bUserMatch As Boolean = False

        Try

            oPurchaseRecord.MoveFirst()

            pro.Minimum = 0
            ' The maximum equals the record count, and the bar advances once per record that is
            ' passed over. Exiting on a confirmed match leaves the bar short of full.
            pro.Maximum = iCount
            pro.Value = 0
            pro.Visible = True

            ' sName is ByVal, so this truncation does not change the caller's string.
            sName = Left$(sName, iChars)

            For i = 1 To iCount

                If StrComp(Left$(oPurchaseRecord.fields.item("NAME").Value, iChars), sName, vbTextCompare) = 0 Then

                    If UserMessaging.YesNoMessage("An exact match for the supplier could not be found, but the first 'n' character customer account search found the following:" &
                                                      vbNewLine & vbNewLine & "    Account Reference: " & oPurchaseRecord.fields.item("ACCOUNT_REF").Value &
                                                      vbNewLine & "    Company Name: " & oPurchaseRecord.fields.item("NAME").Value &
                                                         vbNewLine & vbNewLine & "Do you want to create the QuoteWerks document against this Account?") = MsgBoxResult.Yes Then
                        bUserMatch = True
                        Exit For
                    End If

                End If

                oPurchaseRecord.MoveNext()
                pro.Increment(1)

            Next i

            If bUserMatch = True Then
                GetSupplierAccount = oPurchaseRecord.fields.item("ACCOUNT_REF").Value
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting supplier account.", ex)
        Finally
            pro.Visible = bVisible
        End Try

    End Function

    ''' <summary>
    ''' Has three outcomes. It returns a populated Contact when ACCOUNT_REF is found, an empty
    ''' Contact when it is not, and Nothing when an exception occurs, because of the assignment just
    ''' below.
    ''' </summary>
    Public Function GetSupplierInfo(ByRef sAcc As String, ByRef bSupplierTaxCodePOOverwrite As Boolean) As Contact

        Dim sngTaxRate As Single

        GetSupplierInfo = Nothing

        Try

            'instantiate PurchaseRecord object 

            Dim oPR As Object
            oPR = m_ws.CreateObject("PurchaseRecord")

            ' Find(False) searches on the value placed in ACCOUNT_REF here, which makes this an
            ' exact account lookup rather than a name scan.
            oPR.Fields.Item("ACCOUNT_REF").Value = sAcc

            If oPR.Find(False) Then

                ' The supplier's default tax code is turned into a rate here, so the Contact
                ' receives the rate and not the code. The version is passed as an Integer;
                ' CInt("34.0") gives 34.
                sngTaxRate = GetTaxRateFromTaxCode(oPR.Fields.Item("DEF_TAX_CODE").Value)

                Return New Contact(oPR, CInt(m_version), sngTaxRate, bSupplierTaxCodePOOverwrite)

            Else
                Return New Contact
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting supplier information.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Follows the same three outcomes as GetSupplierInfo: a populated Contact, an empty Contact,
    ''' or Nothing on error. Here the version is passed as the stored string, and no tax rate is
    ''' looked up.
    ''' </summary>
    Public Function GetCustomerInfo(ByRef sAcc As String, ByRef bDeliveryAddress As Boolean) As Contact

        GetCustomerInfo = Nothing

        Try

            'instantiate SalesRecord object 
            Dim oSR As Object
            oSR = m_ws.CreateObject("SalesRecord")

            oSR.Fields.Item("ACCOUNT_REF").Value = sAcc

            If oSR.Find(False) Then
                Return New Contact(oSR, m_version, bDeliveryAddress)
            Else
                Return New Contact
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer information.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Checks whether a supplier account exists. sAcc is ByRef and is cut to at most 8 characters,
    ''' so the caller's variable is truncated as well. For example, "SUPPLIER01" becomes "SUPPLIER".
    ''' </summary>
    Public Function CheckSupplierAccount(ByRef sAcc As String) As Boolean

        CheckSupplierAccount = False

        Try

            'instantiate PurchaseRecord object 

            Dim oPR As Object
            oPR = m_ws.CreateObject("PurchaseRecord")

            sAcc = Left(sAcc, 8)

            oPR.Fields.Item("ACCOUNT_REF").Value = Left(sAcc, 8)

            CheckSupplierAccount = oPR.Find(False)
        Catch ex As Exception
            ErrorHandler("Fatal Error checking supplier account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Looks for a NAME equal to the first 60 characters of sName, ignoring case, and stops at the
    ''' first one found. With no records the loop does not run and the result is "". The progress
    ''' bar is handled as in the supplier prefix scan, and its visibility is restored in Finally.
    ''' </summary>
    Public Function GetCustomerAccount(ByRef oSalesRecord As Object, ByRef sName As String, ByRef pro As ProgressBar) As String
        'Retreives the Customer Account Reference for the given Company Name

        GetCustomerAccount = ""

        Dim i As Integer
        Dim iCount As Integer = oSalesRecord.Count
        Dim bVisible As Boolean = pro.Visible
        Dim bUserMatch As Boolean = False

        Try

            oSalesRecord.MoveFirst()

            pro.Minimum = 0
            pro.Maximum = iCount
            pro.Value = 0
            pro.Visible = True

            For i = 1 To iCount

                If StrComp(oSalesRecord.fields.item("NAME").Value, Left$(sName, 60), vbTextCompare) = 0 Then
                    bUserMatch = True
                    Exit For
                End If

                oSalesRecord.MoveNext()
                pro.Increment(1)

            Next i

            If bUserMatch = True Then
                GetCustomerAccount = oSalesRecord.fields.item("ACCOUNT_REF").Value
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        Finally
            pro.Visible = bVisible
        End Try

    End Function

    ''' <summary>
    ''' Same exact-name scan as the progress overload, run on a new SalesRecord, without a progress
    ''' bar.
    ''' </summary>
    Public Function GetCustomerAccount(ByRef sName As String) As String
        'Retreives the Customer Account Reference for the given Company Name

        GetCustomerAccount = ""

        Try

            Dim oCR As Object
            oCR = m_ws.CreateObject("SalesRecord")

            GetCustomerAccount = GetCustomerAccount(oCR, sName)

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Creates a SalesData object and delegates to the field search overload, which pads type 12
    ''' values before calling FindFirst.
    ''' </summary>
    Public Function GetCustomerAccount(ByRef sField As String, ByRef sValue As String) As String
        GetCustomerAccount = ""

        Try
            Dim oSD As Object
            oSD = m_ws.CreateObject("SalesData")

            GetCustomerAccount = GetCustomerAccount(oSD, sField, sValue)

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        End Try

    End Function


    ''' <summary>
    ''' Calls Count on every pass through the loop test and returns the ACCOUNT_REF of the first
    ''' case-insensitive name match. Nothing is shown to the user.
    ''' </summary>
    Public Function GetCustomerAccount(ByRef oSalesRecord As Object, ByRef sName As String) As String

        'Retreives the Customer Account Reference for the given Company Name

        Dim i As Integer
        Dim bUserMatch As Boolean = False

        GetCustomerAccount = ""

        Try

            oSalesRecord.MoveFirst()

            For i = 1 To oSalesRecord.Count
                If StrComp(oSalesRecord.fields.item("NAME").Value, Left$(sName, 60), vbTextCompare) = 0 Then
                    bUserMatch = True
                    Exit For
                End If
                oSalesRecord.MoveNext()
            Next i

            If bUserMatch = True Then
                GetCustomerAccount = oSalesRecord.fields.item("ACCOUNT_REF").Value
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Mirrors the supplier field search. A type 12 field value is space-padded to the field
    ''' Length, and the ACCOUNT_REF of the first FindFirst hit is returned, or "" when there is
    ''' none.
    ''' </summary>
    Public Function GetCustomerAccount(ByRef oSalesData As Object, ByRef sField As String, ByVal sValue As String) As String

        'Retreives the Customer Account Reference for the given field value

        GetCustomerAccount = ""

        Try

            Dim fld As Object = oSalesData.Fields.Item(sField)

            If fld.Type = 12 Then

                Dim iLen As Integer = oSalesData.Fields.Item(sField).Length

                If String.IsNullOrEmpty(sValue) Then
                    sValue = ""
                End If
                sValue = sValue.PadRight(iLen)

            End If

            If oSalesData.FindFirst(sField, sValue) Then
                GetCustomerAccount = oSalesData.Fields.Item("ACCOUNT_REF").Value
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Creates a SalesRecord and runs the exact-name scan with the caller's progress bar.
    ''' </summary>
    Public Function GetCustomerAccount(ByRef sName As String, ByRef pro As ProgressBar) As String
        'Retreives the Customer Account Reference for the given Company Name
        GetCustomerAccount = ""

        Try

            'instantiate SalesRecord object 
            Dim oCR As Object
            oCR = m_ws.CreateObject("SalesRecord")

            GetCustomerAccount = GetCustomerAccount(oCR, sName, pro)

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Creates a SalesData object and delegates to the prefix overload, which lets the user pick
    ''' among the matches.
    ''' </summary>
    Public Function GetCustomerAccount(ByRef sField As String, ByRef sName As String, ByRef iChars As Integer) As String
        'Retreives the Customer Account Reference for the given Company Name

        GetCustomerAccount = ""

        Try

            'instantiate SalesData object 
            Dim oSD As Object
            oSD = m_ws.CreateObject("SalesData")

            GetCustomerAccount = GetCustomerAccount(oSD, sField, sName, iChars)

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Uses the engine's own FindFirst and FindNext instead of walking every record. Each hit is
    ''' offered to the user. Yes keeps the current record; No moves on to the next hit. The loop
    ''' ends when FindNext returns False, and the result is then "".
    ''' </summary>
    Public Function GetCustomerAccount(ByRef oSalesData As Object, ByRef sField As String, ByVal sName As String, ByRef iChars As Integer) As String

        Dim bUserMatch As Boolean = False
        GetCustomerAccount = ""

        Try

            ' Keeps iChars characters and appends "*" to form the pattern passed to both searches.
            ' For example, iChars 3 with "Widget Co" gives "Wid*".
            sName = Left$(sName, iChars) & "*"

            bUserMatch = oSalesData.FindFirst(sField, sName)

            Do While bUserMatch

                If UserMessaging.YesNoMessage("An exact match for the customer could not be found, but the first 'n' character customer account search found the following:" &
                                                  vbNewLine & vbNewLine & "    Account Reference: " & oSalesData.fields.item("ACCOUNT_REF").Value &
                                                  vbNewLine & "    Company Name: " & oSalesData.fields.item("NAME").Value &
                                                     vbNewLine & vbNewLine & "Do you want to create the QuoteWerks document against this Account?") = MsgBoxResult.Yes Then
                    bUserMatch = True
                    Exit Do
                Else
                    bUserMatch = oSalesData.FindNext(sField, sName)
                End If

            Loop

            If bUserMatch Then
                GetCustomerAccount = oSalesData.fields.item("ACCOUNT_REF").Value
            End If

        Catch ex As Exception
            ErrorHandler("Fatal Error getting customer account.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns -1 when Open fails or an error occurs; otherwise it returns the stored rate for code
    ''' T&lt;iCode&gt;. For example, iCode 1 reads "T1_RATE".
    ''' </summary>
    Public Function GetTaxRateFromTaxCode(ByRef iCode As Integer) As Single
        GetTaxRateFromTaxCode = -1

        Try

            Dim oCD As Object
            oCD = m_ws.CreateObject("ControlData")

            Dim sRate As String = "T" & iCode & "_RATE"

            If oCD.Open(0) Then
                GetTaxRateFromTaxCode = oCD.Fields(sRate).Value
            End If

            ' Close runs whether or not Open succeeded, but it is skipped when an exception is
            ' thrown.
            oCD.Close()

        Catch ex As Exception
            ErrorHandler("Fatal Error getting Tax Rate from Tax Code.", ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns one label per department record. Because sReturn starts as one empty element, an
    ''' empty list, or an error before the first record, returns a single "" rather than an empty
    ''' array.
    ''' </summary>
    Public Function GetDepartmentData() As String()

        Dim sReturn(0) As String
        Dim j, k As Integer
        k = -1
        sReturn(0) = ""

        Try

            Dim oDd As Object
            oDd = m_ws.CreateObject("DepartmentData")

            ' From version 13 on, the label uses the stored DEPT_REF padded to three digits. For
            ' example, DEPT_REF 5 with name Sales gives "005 - Sales". Earlier versions number the
            ' labels by position from 000 instead.
            If CInt(m_version) >= 13 Then

                Dim iCount As Integer = oDd.Count
                For j = 1 To iCount
                    k = k + 1
                    ' k starts at -1, so the first pass writes index 0 over the initial "". The
                    ' array then grows by exactly one element per record read.
                    ReDim Preserve sReturn(k)
                    oDd.Read(j)
                    sReturn(k) = CInt(oDd.Fields.Item("DEPT_REF").value).ToString("000") & " - " &
                    oDd.Fields.Item("NAME").value
                Next

            Else

                For j = 1 To oDd.Count
                    k = k + 1
                    ReDim Preserve sReturn(k)
                    oDd.Read(j)
                    sReturn(k) = k.ToString("000") & " - " &
                    oDd.Fields.Item("NAME").value
                Next

            End If

        Catch ex As Exception
            Const ERROR_DESC As String = "Fatal Error getting Department data."
            UserMessaging.FatalErrorMessage(ERROR_DESC & vbNewLine & vbNewLine & ex.Message)
        Finally
            ' The assignment is in Finally, so after an error the labels built so far are still
            ' returned.
            GetDepartmentData = sReturn
        End Try

    End Function

    ''' <summary>
    ''' Numbers the currencies by position from 01, not by any stored reference. The second record
    ''' read, for example, is labelled "02 - " followed by its CODE. As with departments, an empty
    ''' result is a single "".
    ''' </summary>
    Public Function GetCurrencyData() As String()

        Dim sReturn(0) As String
        Dim j, k As Integer
        k = -1
        sReturn(0) = ""

        Try

            Dim oCc As Object
            oCc = m_ws.CreateObject("CurrencyData")

            Dim iCount As Integer = oCc.Count
            For j = 1 To iCount
                k = k + 1
                ReDim Preserve sReturn(k)
                oCc.Read(j)
                sReturn(k) = (k + 1).ToString("00") & " - " &
                    oCc.Fields.Item("CODE").value.ToString
            Next

        Catch ex As Exception
            Const ERROR_DESC As String = "Fatal Error getting Department data."
            UserMessaging.FatalErrorMessage(ERROR_DESC & vbNewLine & vbNewLine & ex.Message)
        Finally
            GetCurrencyData = sReturn
        End Try

    End Function

    Public Function GetDefaultSalesCurrency() As Integer
        Dim sReturn As String = "0"

        Try

            Dim oSd As Object
            oSd = m_ws.CreateObject("SetupData")

            ' Reads setup record 1 and returns its SALES_CURRENCY field as an Integer. The string
            ' is converted with CInt, so a stored "2" returns 2.
            oSd.Read(1)
            sReturn = oSd.Fields("SALES_CURRENCY").value

        Catch ex As Exception
            Const ERROR_DESC As String = "Fatal Error getting default sage currency."
            UserMessaging.FatalErrorMessage(ERROR_DESC & vbNewLine & vbNewLine & ex.Message)
        Finally
            ' Runs in Finally, so after the error message is shown the result is 0.
            GetDefaultSalesCurrency = CInt(sReturn)
        End Try

    End Function

End Class
End Namespace
