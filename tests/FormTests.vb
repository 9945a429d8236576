<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class FormTests
    Inherits FormFixture

    <Test>
    Public Sub StartFillsTabsFromTheFilesAndTitleCarriesVersion()
        Dim objDoc As New Settings("cit_doc.xml", True)
        objDoc.DS.Tables("Document").Rows.Add("ORDER", "Open")
        objDoc.Store()
        Dim strBoxes As List(Of String) = OpenForm("SageCompany", "DemoData", "MultiVendorAllowed", "True")

        CollectionAssert.IsEmpty(strBoxes)
        Assert.AreEqual("DemoData", frm.txtSageCompany.Text)
        Assert.IsTrue(frm.chkSageMultiVendorAllowed.Checked)
        Assert.AreEqual(30, frm.nudCustNCharacterFind.Value)
        Assert.AreEqual("Open", frm.grdDocumentSettings.Rows(0).Cells("QWStartingStatus").Value)
        StringAssert.EndsWith("v" & GetType(frmConfiguration).Assembly.GetName.Version.ToString, frm.Text)
    End Sub

End Class
