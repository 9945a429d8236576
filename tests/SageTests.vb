''' <summary>
''' Checks the form's work against the sample company: the logon test, the tax-code lists and
''' document deletion. FormFixture copies DemoData.xml into the work folder before each test, so
''' every test starts from the same orders. Failures appear as message boxes that end with the
''' exception text for a missing company. OrderNumbers reads DemoData.xml in the work folder back to
''' show what a delete saved.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class SageTests
    Inherits FormFixture

    <Test>
    Public Sub TestConnectionLogsOnToTheCompanyTyped()
        OpenForm("SageCompany", "DemoData")
        ' The single success box means the logon to the company named by the SageCompany option
        ' worked.
        CollectionAssert.AreEqual({"Logon Information Tested OK!"}, Raise(frm.btnTestSageConnection, "OnClick"))
    End Sub

    <Test>
    Public Sub TestConnectionToAnUnknownCompanySaysWhy()
        OpenForm("SageCompany", "DemoData")
        frm.txtSageCompany.Text = "Nowhere"
        ' A name with no company file makes the logon throw; the box joins the form's lead text
        ' with that exception's message, so both ends are checked.
        Dim strMessage As String = Raise(frm.btnTestSageConnection, "OnClick").Single
        StringAssert.StartsWith("Logon failed. Please check the details and try again.", strMessage)
        StringAssert.EndsWith("The Sage 200 company 'Nowhere' does not exist.", strMessage)
    End Sub

    <Test>
    Public Sub TaxCodeListsFillFromTheCompany()
        OpenForm("SageCompany", "DemoData")
        ' Each entry is a code and a name joined by " - "; both lists are filled from the same tax
        ' codes.
        Dim strCodes() As String = {"0 - Zero rated", "1 - Standard rate", "4 - EC sales goods"}
        CollectionAssert.AreEqual(strCodes, frm.cboEuroTaxCode.Items)
        CollectionAssert.AreEqual(strCodes, frm.cboZeroRatedTaxCode.Items)

        frm.chkCustVatRefInQW.Checked = True
        frm.chkEnableEuroTaxCode.Checked = True
        ' The euro list is enabled only once both boxes above are checked, and both lists then
        ' show the first code.
        Assert.IsTrue(frm.cboEuroTaxCode.Enabled)
        Assert.AreEqual("0 - Zero rated", frm.cboEuroTaxCode.Text)
        Assert.AreEqual("0 - Zero rated", frm.cboZeroRatedTaxCode.Text)
    End Sub

    <Test>
    Public Sub LeavingCompanyForAnUnknownOneReportsTheTaxCodesFailed()
        ' Both tax options are stored as True before the start, so the form opens with the tax
        ' settings on.
        OpenForm("SageCompany", "DemoData", "VatRefInQW", "True", "EnableEuroTaxCode", "True")
        frm.txtSageCompany.Text = "Nowhere"
        ' Losing focus reloads the tax lists for the new name; the missing-company exception
        ' appears in one box that names it as an application exception.
        Dim strMessage As String = Raise(frm.txtSageCompany, "OnLostFocus").Single
        StringAssert.StartsWith("An Application Exception occurred loading the Sage Tax Dropdowns.", strMessage)
        StringAssert.EndsWith("'Nowhere' does not exist.", strMessage)
    End Sub

    <Test>
    Public Sub DeleteDocumentDeletesTheCountedOrders()
        OpenForm("SageCompany", "DemoData")
        frm.cboDeleteDocumentType.Text = "Sales Order"
        ' A blank value matches orders whose DocumentNo is blank or missing, which the first
        ' confirmation shows as [Blank].
        frm.txtDeleteDocumentValue.Text = ""
        ' Yes answers the first confirmation and then the count; the third box, the result, gets
        ' OK.
        Dim strBoxes As List(Of String) = Raise(frm.btnDeleteDocument, "OnClick", DialogResult.Yes, DialogResult.Yes)
        StringAssert.Contains("DocumentNo '[Blank]'", strBoxes(0))
        StringAssert.StartsWith("You are about to delete 2 Sales Order Document(s) from Sage 200.", strBoxes(1))
        Assert.AreEqual("2 Document(s) deleted ok.", strBoxes(2))
        ' Of the three sample sales orders, only 1001 has a DocumentNo, so the other two are
        ' deleted and saved.
        CollectionAssert.AreEqual({"1001"}, OrderNumbers("SalesOrders"))
    End Sub

    <Test>
    Public Sub DeclinedUnsupportedOrUnmatchedDeleteLeavesTheOrders()
        OpenForm("SageCompany", "DemoData")
        frm.cboDeleteDocumentType.Text = "Purchase Order"
        frm.txtDeleteDocumentValue.Text = "Q1001"
        ' Answering No to the count box stops the delete.
        Dim strBoxes As List(Of String) = Raise(frm.btnDeleteDocument, "OnClick", DialogResult.Yes, DialogResult.No)
        StringAssert.StartsWith("You are about to delete 1 Purchase Order", strBoxes.Last)
        frm.cboDeleteDocumentType.Text = "Invoice"
        ' An unsupported type is refused after the first Yes, before any count or deletion.
        Assert.AreEqual("Deleting Document Type 'Invoice' is not supported!", Raise(frm.btnDeleteDocument, "OnClick", DialogResult.Yes).Last)
        frm.cboDeleteDocumentType.Text = "Sales Order"
        frm.txtDeleteDocumentValue.Text = "Q9'9"
        ' The quote in Q9'9 is doubled before it goes into the row filter, so the filter parses,
        ' matches nothing and reports zero deleted instead of failing.
        Assert.AreEqual("0 Document(s) deleted ok.", Raise(frm.btnDeleteDocument, "OnClick", DialogResult.Yes, DialogResult.Yes).Last)
        ' Declined, refused and empty deletes all leave every order in the saved file.
        CollectionAssert.AreEqual({"2001", "2002"}, OrderNumbers("PurchaseOrders"))
        CollectionAssert.AreEqual({"1001", "1002", "1003"}, OrderNumbers("SalesOrders"))
    End Sub

    Private Function OrderNumbers(ByVal strTable As String) As String()
        Dim dsCompany As New DataSet
        ' A new DataSet reads the saved file with its schema, so the result shows what was written
        ' to disk, not what the form holds in memory.
        dsCompany.ReadXml(Path.Combine(strWork, "DemoData.xml"), XmlReadMode.ReadSchema)
        Return dsCompany.Tables(strTable).Rows.Cast(Of DataRow).Select(Function(drOrder) drOrder("OrderNo").ToString).ToArray
    End Function

End Class
