''' <summary>
''' The public calls that the transfer tool makes on the settings folder.
''' </summary>
<TestFixture>
Public Class SettingsTests

    ''' <summary>
    ''' A folder of its own beside the tests, separate from FormFixture's work folder, rebuilt
    ''' before each test.
    ''' </summary>
    Private strFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "settings")

    <SetUp>
    Public Sub WriteSettingsFolder()
        If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        Directory.CreateDirectory(strFolder)
        ' With True the argument is one file to edit; the one-argument constructor below takes a
        ' folder instead.
        Dim objMain As New Settings(Path.Combine(strFolder, "cit_main.xml"), True)
        objMain.SetOption("SageCompany", "DemoData")
        objMain.SetOption("AllowMultiVendor", "True")
        objMain.SetOption("CustomerFind", "45")
        objMain.Store()

        ' A document file in the columns that the document settings are read from.
        Dim dsDoc As New DataSet("Config")
        Dim tblDocument As DataTable = dsDoc.Tables.Add("Document")
        ' Only Active is typed Boolean, so flags such as ChangeSign are stored as text.
        For Each strColumn As String In Split("QWDocumentType QWStartingStatus Active DestinationDocType QWEndingStatus ChangeSign Address DeliveryAddress StopExclude StopDontPrint TransferCommentLines TransferGroupHeaderLines TransferHeaderLines TransferPODocComments SalesDocumentNotes01 SalesDocumentNotes02 SalesDocumentNotes03 SalesDocRef PurchaseDocumentNotes01 PurchaseDocumentNotes02 PurchaseDocumentNotes03 PurchaseDocRef Comment1Field Comment2Field")
            tblDocument.Columns.Add(strColumn, If(strColumn = "Active", GetType(Boolean), GetType(String)))
        Next
        ' Values fill the first fourteen columns; the notes, references and comment columns stay
        ' null.
        tblDocument.Rows.Add("QUOTE", "Won", True, "Sales Order", "Ordered", "False", "SoldTo", "ShipTo", "False", "False", "True", "False", "False", "False")
        ' Same type as the first row, but Lost and inactive.
        tblDocument.Rows.Add("QUOTE", "Lost", False, "Sales Order")
        dsDoc.WriteXml(Path.Combine(strFolder, "cit_doc.xml"), XmlWriteMode.WriteSchema)
    End Sub

    <Test>
    Public Sub FolderIsReadIntoTheTypedProperties()
        Dim objSettings As New Settings(strFolder)
        Assert.IsTrue(objSettings.Initialised)
        Assert.AreEqual("DemoData", objSettings.SageCompany)
        Assert.IsTrue(objSettings.AllowMultiVendor)
        ' CustomerFind, stored as the text 45, reads back as the number 45.
        Assert.AreEqual(45, objSettings.CustomerFind)
    End Sub

    <Test>
    Public Sub DocumentSettingsArePickedByTypeAndActiveStartingStatus()
        ' Type and status match regardless of case, so quote and WON pick the QUOTE/Won row.
        Dim objSettings As New Settings(strFolder, "quote", "WON")
        Assert.IsTrue(objSettings.DocTypeOK)
        Assert.AreEqual("Sales Order", objSettings.DestinationDocType)
        Assert.AreEqual("Ordered", objSettings.StatusEnd)
        ' SalesDocumentNotes01 is null in that row, yet a value is returned.
        Assert.AreEqual("&QWDH_DocNo", objSettings.MacroSalesNotes01)
        ' An inactive row, an unknown type and a missing document file each give DocTypeOK False
        ' rather than an exception.
        Assert.IsFalse(New Settings(strFolder, "QUOTE", "Lost").DocTypeOK)
        Assert.IsFalse(New Settings(strFolder, "ORDER", "Won").DocTypeOK)
        File.Delete(Path.Combine(strFolder, "cit_doc.xml"))
        Assert.IsFalse(New Settings(strFolder, "QUOTE", "Won").DocTypeOK)
    End Sub

    <Test>
    Public Sub MissingMainFileIsReportedByName()
        File.Delete(Path.Combine(strFolder, "cit_main.xml"))
        Dim objMissing As Settings
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Sub() objMissing = New Settings(strFolder))
        StringAssert.Contains("cit_main.xml", ex.Message)
        StringAssert.EndsWith("File not found", ex.Message)
    End Sub

    <Test>
    Public Sub OptionsAreSetStoredAndReadBack()
        Dim strFile As String = Path.Combine(strFolder, "cit_main.xml")
        Dim objSettings As New Settings(strFile, True)
        objSettings.SetOption("SageCompany", "Other")
        objSettings.SetOption("NewOption", "1")
        objSettings.Store()
        Dim objRead As New Settings(strFile, True)
        Assert.AreEqual("Other", objRead.GetOption("SageCompany"))
        Assert.AreEqual("1", objRead.GetOption("NewOption"))
        Assert.AreEqual("", objRead.GetOption("Absent"))
        ' Setting an option that already exists replaces its value, so there is still only one
        ' SageCompany row.
        Assert.AreEqual(1, objRead.DS.Tables("ConfigValues").Select("OptionName='SageCompany'").Length)
    End Sub

End Class
