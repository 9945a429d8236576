''' <summary>
''' Drives the configuration form the way a user would. Each test writes options to cit_main.xml
''' through OpenForm and opens the form in the fresh work folder that FormFixture's SetUp builds. It
''' then changes controls or raises clicks and focus changes, and checks control values, the saved
''' files, and the message-box texts that Answer collects. Boxes are answered from a timer while the
''' action runs, so the answers a test passes are used in the order the boxes appear, and texts are
''' read by position. The STA apartment is set because Windows Forms controls need a single-threaded
''' apartment.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class FormTests
    Inherits FormFixture

    <Test>
    Public Sub StartFillsTabsFromTheFilesAndTitleCarriesVersion()
        ' Settings opened with True on a file name edits that one file; the row's values go in
        ' column order, so the second value is the one the grid shows as QWStartingStatus.
        Dim objDoc As New Settings("cit_doc.xml", True)
        objDoc.DS.Tables("Document").Rows.Add("ORDER", "Open")
        objDoc.Store()
        ' Options are passed as name, value pairs; the returned list holds every box the start
        ' showed, so an empty list means the form opened without any message.
        Dim strBoxes As List(Of String) = OpenForm("SageCompany", "DemoData", "MultiVendorAllowed", "True")

        CollectionAssert.IsEmpty(strBoxes)
        Assert.AreEqual("DemoData", frm.txtSageCompany.Text)
        Assert.IsTrue(frm.chkSageMultiVendorAllowed.Checked)
        ' CustNCharacterFind was never written, so 30 is the value the form is expected to show
        ' when the option is absent.
        Assert.AreEqual(30, frm.nudCustNCharacterFind.Value)
        Assert.AreEqual("2025", frm.cboSageVersion.Text)
        Assert.AreEqual("Open", frm.grdDocumentSettings.Rows(0).Cells("QWStartingStatus").Value)
        ' The title must end in v plus the version of the assembly holding frmConfiguration,
        ' formatted as Version.ToString gives it.
        StringAssert.EndsWith("v" & GetType(frmConfiguration).Assembly.GetName.Version.ToString, frm.Text)
    End Sub

    <Test>
    Public Sub SaveWritesBothFilesAndASecondStartShowsThem()
        ' Only SageCompany is written, so every value read back after the second start must have
        ' come from Save.
        OpenForm("SageCompany", "DemoData")
        frm.txtChargeFilteringList.Text = "P1|P2"
        frm.nudCustNCharacterFind.Value = 12
        ' The grid is bound to a DataSet, so adding to its Document table puts a new settings row
        ' in the grid without typing into cells.
        CType(frm.grdDocumentSettings.DataSource, DataSet).Tables("Document").Rows.Add("INVOICE", "Won")

        ' Exactly one box with this text is expected; any validation message or error would add to
        ' the list and fail the comparison.
        CollectionAssert.AreEqual({"Configuration saved ok!"}, Raise(frm.btnSave, "OnClick"))
        frm.Dispose()
        ' A new form reads both files again; OpenForm with no options stores cit_main.xml without
        ' changing it, so the saved values are still there.
        OpenForm()
        Assert.AreEqual("P1|P2", frm.txtChargeFilteringList.Text)
        Assert.AreEqual(12, frm.nudCustNCharacterFind.Value)
        Assert.AreEqual("Won", frm.grdDocumentSettings.Rows(0).Cells("QWStartingStatus").Value)
    End Sub

    <Test>
    Public Sub SaveChecksShowTheirMessagesAndSaveNothing()
        OpenForm("SageCompany", "DemoData")
        ' These three settings together are expected to fail two checks, one on the cleared sales
        ' destination and one on the purchase destination.
        frm.chkSageDocNumberTransferred.Checked = True
        frm.cboSageSalesDocNumberDestination.SelectedIndex = -1
        frm.chkSageMultiVendorAllowed.Checked = True

        Dim strBoxes As List(Of String) = Raise(frm.btnSave, "OnClick")
        ' A count of two means both checks report and no success box follows.
        Assert.AreEqual(2, strBoxes.Count)
        StringAssert.StartsWith("The field name for the Sage Sales Document Number destination has not been entered.", strBoxes(0))
        StringAssert.StartsWith("The field for the Sage Purchase Document Number destination cannot be a numeric field", strBoxes(1))
        ' Reading the file directly shows that Save wrote nothing: GetOption gives an empty string
        ' for an option that was never stored.
        Assert.AreEqual("", New Settings("cit_main.xml", True).GetOption("MultiVendorAllowed"))

        ' A start that fails partway leaves Save disabled, so no default is written over the file.
        frm.Dispose()
        ' A CustNCharacterFind of 99 is expected to make the start fail with exactly one error
        ' box.
        StringAssert.StartsWith("An error occurred starting the ConnectIt Configuration utility.", OpenForm("CustNCharacterFind", "99").Single)
        Assert.IsFalse(frm.btnSave.Enabled)
    End Sub

    <Test>
    Public Sub CloseClosesTheWindow()
        OpenForm("SageCompany", "DemoData")
        Raise(frm.btnClose, "OnClick")
        ' Clicking Close must dispose the form, not just hide it.
        Assert.IsTrue(frm.IsDisposed)
    End Sub

    <Test>
    Public Sub DependentControlsFollowTheirBoxes()
        OpenForm("SageCompany", "DemoData")
        ' Checking the box enables the destination list and selects its first entry; unchecking
        ' disables it and clears the selection to -1.
        frm.chkSageDocNumberTransferred.Checked = True
        Assert.IsTrue(frm.cboSageSalesDocNumberDestination.Enabled)
        Assert.AreEqual(0, frm.cboSageSalesDocNumberDestination.SelectedIndex)
        frm.chkSageDocNumberTransferred.Checked = False
        Assert.IsFalse(frm.cboSageSalesDocNumberDestination.Enabled)
        Assert.AreEqual(-1, frm.cboSageSalesDocNumberDestination.SelectedIndex)

        frm.chkCustVatRefInQW.Checked = True
        Assert.IsTrue(frm.chkEnableEuroTaxCode.Enabled)
        Assert.AreEqual(0, frm.cboCustVatRefField.SelectedIndex)
        frm.chkCustVatRefInQW.Checked = False
        Assert.IsFalse(frm.chkEnableEuroTaxCode.Enabled)

        ' Checking this box shows a warning, so the assignment runs inside Answer, which closes
        ' the box with OK and returns its text.
        Dim strBoxes As List(Of String) = Answer(Sub() frm.chkSageCompanyUserSelect.Checked = True)
        Assert.AreEqual("Default Company", frm.lblSageCompany.Text)
        StringAssert.StartsWith("Please ensure that the Tax and Currency codes do not differ", strBoxes.Single)
    End Sub

    <Test>
    Public Sub OverrideChecksCompareTheCountsOfEachList()
        OpenForm("SageCompany", "DemoData")
        CheckCounts(frm.btnDocumentSalesHeaderTest, frm.txtSalesOverrideHeaderFields, frm.txtSalesOverrideHeaderValues, frm.txtSalesOverrideHeaderBlanks)
        CheckCounts(frm.btnDocumentSalesItemTest, frm.txtSalesOverrideItemFields, frm.txtSalesOverrideItemValues, frm.txtSalesOverrideItemBlanks)
        CheckCounts(frm.btnDocumentPurchaseHeaderTest, frm.txtPurchaseOverrideHeaderFields, frm.txtPurchaseOverrideHeaderValues, frm.txtPurchaseOverrideHeaderBlanks)
        CheckCounts(frm.btnDocumentPurchaseItemTest, frm.txtPurchaseOverrideItemFields, frm.txtPurchaseOverrideItemValues, frm.txtPurchaseOverrideItemBlanks)
        ' The wizard override checks take only fields and values, so CheckCounts gets two lists
        ' instead of three.
        CheckCounts(frm.btnWizardOverrideTestCust, frm.txtWizardOverrideFieldsCust, frm.txtWizardOverrideValuesCust)
        CheckCounts(frm.btnWizardOverrideTestSupp, frm.txtWizardOverrideFieldsSupp, frm.txtWizardOverrideValuesSupp)
        CheckCounts(frm.btnWizardOverrideTestProd, frm.txtWizardOverrideFieldsProd, frm.txtWizardOverrideValuesProd)
    End Sub

    ''' <summary>
    ''' Equal counts pass; the last list one short names each list's count.
    ''' </summary>
    Private Sub CheckCounts(ByVal btnTest As Button, ParamArray txtLists() As TextBox)
        ' A trailing pipe counts as an empty last value, so "A|B|" has 3 values in every list and
        ' the check passes.
        For Each txtList As TextBox In txtLists
            txtList.Text = "A|B|"
        Next
        StringAssert.EndsWith("tested OK!", Raise(btnTest, "OnClick").Single)
        ' Dropping the trailing pipe gives the last list 2 values against 3 in the others, and the
        ' message must name both counts.
        txtLists.Last.Text = "A|B"
        Dim strMessage As String = Raise(btnTest, "OnClick").Single
        StringAssert.StartsWith("The number of pipe-separated values in each option do not match.", strMessage)
        StringAssert.Contains(": 3 values", strMessage)
        StringAssert.Contains(": 2 values", strMessage)
    End Sub

    <Test>
    Public Sub ChargeFilteringCheckListsThePartNumbersOrSaysWhatIsMissing()
        OpenForm("SageCompany", "DemoData")
        frm.txtChargeFilteringListSeparator.Text = ";"
        ' With ";" as the separator, each part number goes on its own line, with a comma after
        ' every one but the last, which ends with a full stop.
        frm.txtChargeFilteringList.Text = "P1;P2"
        Assert.AreEqual("The following Manufacturer Part Numbers will be converted to additional charges: " & vbCrLf & "P1," & vbCrLf & "P2.", Raise(frm.btnChargeFilteringCheck, "OnClick").Single)
        ' The list still holds P1;P2, so only the missing separator is reported.
        frm.txtChargeFilteringListSeparator.Text = ""
        Assert.AreEqual("Filter check error: No separator entered.", Raise(frm.btnChargeFilteringCheck, "OnClick").Single)
        ' With both boxes empty, the missing list is reported rather than the missing separator.
        frm.txtChargeFilteringList.Text = ""
        Assert.AreEqual("Filter check error: No Manufacturer Part Numbers entered.", Raise(frm.btnChargeFilteringCheck, "OnClick").Single)
    End Sub

    <Test>
    Public Sub GridRowAddedByTheUserGetsTheDefaults()
        OpenForm("SageCompany", "DemoData")
        Dim grd As DataGridView = ShowGrid()
        ' The user enters the grid's new row; the row then being edited holds the defaults.
        grd.CurrentCell = grd.Rows(grd.NewRowIndex).Cells("QWStartingStatus")
        Dim rowAdded As DataGridViewRow = grd.CurrentRow
        ' Entering the new row fills each default checked below; PurchaseDocAnalysis6 gets an
        ' empty string, not a null.
        Assert.AreEqual("QUOTE", rowAdded.Cells("QWDocumentType").Value)
        Assert.AreEqual("Sales Order", rowAdded.Cells("SageDocumentType").Value)
        Assert.AreEqual(True, rowAdded.Cells("Active").Value)
        Assert.AreEqual("SoldTo", rowAdded.Cells("DeliveryAddress").Value)
        Assert.AreEqual(False, rowAdded.Cells("PurchaseDocRunningSubTotal").Value)
        Assert.AreEqual("", rowAdded.Cells("PurchaseDocAnalysis6").Value)
    End Sub

    <Test>
    Public Sub GridBadEntryShowsOneMessage()
        OpenForm("SageCompany", "DemoData")
        Dim grd As DataGridView = ShowGrid()
        ' OnDataError is protected, so reflection invokes it to raise DataError as a failed commit
        ' would; False means no built-in error dialog is shown when no handler is attached.
        Dim objOnDataError As Reflection.MethodInfo = GetType(DataGridView).GetMethod("OnDataError", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim strBoxes As List(Of String) = Answer(Sub()
                                                     ' Two errors in a row must produce only one box.
                                                     For intTry As Integer = 1 To 2
                                                         objOnDataError.Invoke(grd, New Object() {False, New DataGridViewDataErrorEventArgs(New FormatException("Not a Boolean."), 0, 0, DataGridViewDataErrorContexts.Commit)})
                                                     Next
                                                 End Sub)
        StringAssert.StartsWith("There is a problem with the information in the Document Settings grid.", strBoxes.Single)
        ' The box starts with the form's own text and ends with the exception's message.
        StringAssert.EndsWith("Not a Boolean.", strBoxes.Single)
    End Sub

    Private Function ShowGrid() As DataGridView
        ' Selecting the outer tab and then the inner one, then letting DoEvents process pending
        ' messages, lets the grid be shown and laid out before the test uses its rows.
        frm.tabConfiguration.SelectedTab = frm.tabpDocument
        frm.tabDocuments.SelectedTab = frm.tabpDocumentTransfer
        Application.DoEvents()
        Return frm.grdDocumentSettings
    End Function

End Class
