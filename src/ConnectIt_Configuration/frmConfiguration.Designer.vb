Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabConfiguration = New System.Windows.Forms.TabControl()
        Me.tabpSage = New System.Windows.Forms.TabPage()
        Me.grpSage = New System.Windows.Forms.GroupBox()
        Me.chkSageCompanyUserSelect = New System.Windows.Forms.CheckBox()
        Me.txtSageCompany = New System.Windows.Forms.TextBox()
        Me.lblSageCompany = New System.Windows.Forms.Label()
        Me.cboSageVersion = New System.Windows.Forms.ComboBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.btnTestSageConnection = New System.Windows.Forms.Button()
        Me.tabpQuoteWerks = New System.Windows.Forms.TabPage()
        Me.grpQuoteWerks = New System.Windows.Forms.GroupBox()
        Me.cboQWEdition = New System.Windows.Forms.ComboBox()
        Me.chkQWRehosted = New System.Windows.Forms.CheckBox()
        Me.txtQWServer = New System.Windows.Forms.TextBox()
        Me.txtQWDBOwner = New System.Windows.Forms.TextBox()
        Me.txtQWDBName = New System.Windows.Forms.TextBox()
        Me.txtQWPassword = New System.Windows.Forms.TextBox()
        Me.txtQWLogon = New System.Windows.Forms.TextBox()
        Me.lblQWServer = New System.Windows.Forms.Label()
        Me.lblQWDBOwner = New System.Windows.Forms.Label()
        Me.lblQWEdition = New System.Windows.Forms.Label()
        Me.btnTestQWConnection = New System.Windows.Forms.Button()
        Me.lblQWDBName = New System.Windows.Forms.Label()
        Me.lblQWPassword = New System.Windows.Forms.Label()
        Me.lblQWLogon = New System.Windows.Forms.Label()
        Me.tabpCustomer = New System.Windows.Forms.TabPage()
        Me.grpCustomers = New System.Windows.Forms.GroupBox()
        Me.chkTransferCountryCode = New System.Windows.Forms.CheckBox()
        Me.chkSOAddressSelection = New System.Windows.Forms.CheckBox()
        Me.cboZeroRatedTaxCode = New System.Windows.Forms.ComboBox()
        Me.lblZeroRatedTaxCode = New System.Windows.Forms.Label()
        Me.cboEuroTaxCode = New System.Windows.Forms.ComboBox()
        Me.lblEuroTaxCode = New System.Windows.Forms.Label()
        Me.chkEnableEuroTaxCode = New System.Windows.Forms.CheckBox()
        Me.lblCustVatRefField = New System.Windows.Forms.Label()
        Me.cboCustVatRefField = New System.Windows.Forms.ComboBox()
        Me.chkCustVatRefInQW = New System.Windows.Forms.CheckBox()
        Me.chkCustWizardLoadTaxCode = New System.Windows.Forms.CheckBox()
        Me.chkCustWizardLoadCurrency = New System.Windows.Forms.CheckBox()
        Me.nudCustNCharacterFind = New System.Windows.Forms.NumericUpDown()
        Me.lblCustNCharacterFind = New System.Windows.Forms.Label()
        Me.lblCustSageAccRef = New System.Windows.Forms.Label()
        Me.cboCustSageAccRef = New System.Windows.Forms.ComboBox()
        Me.chkCustSageAccRef = New System.Windows.Forms.CheckBox()
        Me.tabpSupplier = New System.Windows.Forms.TabPage()
        Me.grpSuppliers = New System.Windows.Forms.GroupBox()
        Me.chkSuppInfoInSage = New System.Windows.Forms.CheckBox()
        Me.nudSuppNCharFind = New System.Windows.Forms.NumericUpDown()
        Me.lblSuppNCharFind = New System.Windows.Forms.Label()
        Me.lblSageSuppAccRef = New System.Windows.Forms.Label()
        Me.cboSageSuppAccRef = New System.Windows.Forms.ComboBox()
        Me.chkSageSuppAccRef = New System.Windows.Forms.CheckBox()
        Me.tabpProduct = New System.Windows.Forms.TabPage()
        Me.tabProducts = New System.Windows.Forms.TabControl()
        Me.tabpProductSales = New System.Windows.Forms.TabPage()
        Me.tabProductSalesDocuments = New System.Windows.Forms.TabControl()
        Me.tabpProductSalesMain = New System.Windows.Forms.TabPage()
        Me.grpProductSales = New System.Windows.Forms.GroupBox()
        Me.txtLineItemWarehouse = New System.Windows.Forms.TextBox()
        Me.lblLineItemWarehouse = New System.Windows.Forms.Label()
        Me.cboLineItemPromisedDateBlank = New System.Windows.Forms.ComboBox()
        Me.lblLineItemPromisedDateBlank = New System.Windows.Forms.Label()
        Me.cboLineItemRequestedDateBlank = New System.Windows.Forms.ComboBox()
        Me.lblLineItemRequestedDateBlank = New System.Windows.Forms.Label()
        Me.txtLineItemPromisedDate = New System.Windows.Forms.TextBox()
        Me.lblLineItemPromisedDate = New System.Windows.Forms.Label()
        Me.txtLineItemRequestedDate = New System.Windows.Forms.TextBox()
        Me.lblLineItemRequestedDate = New System.Windows.Forms.Label()
        Me.chkProductOverrideDescriptionSales = New System.Windows.Forms.CheckBox()
        Me.chkProductZeroPriceSales = New System.Windows.Forms.CheckBox()
        Me.chkProductZeroQuantitySales = New System.Windows.Forms.CheckBox()
        Me.cboProductCommentSales = New System.Windows.Forms.ComboBox()
        Me.lblProductCommentSales = New System.Windows.Forms.Label()
        Me.cboProductDescriptionSales = New System.Windows.Forms.ComboBox()
        Me.lblProductDescriptionSales = New System.Windows.Forms.Label()
        Me.cboProductCodeSales = New System.Windows.Forms.ComboBox()
        Me.lblProductCodeSales = New System.Windows.Forms.Label()
        Me.tabpProductSalesAnalysisCodes = New System.Windows.Forms.TabPage()
        Me.grpSalesProductAnalysisCodes = New System.Windows.Forms.GroupBox()
        Me.txtSalesItemAnalysisCode6 = New System.Windows.Forms.TextBox()
        Me.lblSalesLineItemAnalysis6 = New System.Windows.Forms.Label()
        Me.txtSalesItemAnalysisCode5 = New System.Windows.Forms.TextBox()
        Me.lblSalesLineItemAnalysis5 = New System.Windows.Forms.Label()
        Me.txtSalesItemAnalysisCode4 = New System.Windows.Forms.TextBox()
        Me.lblSalesLineItemAnalysis4 = New System.Windows.Forms.Label()
        Me.txtSalesItemAnalysisCode3 = New System.Windows.Forms.TextBox()
        Me.lblSalesLineItemAnalysis3 = New System.Windows.Forms.Label()
        Me.txtSalesItemAnalysisCode2 = New System.Windows.Forms.TextBox()
        Me.lblSalesLineItemAnalysis2 = New System.Windows.Forms.Label()
        Me.txtSalesItemAnalysisCode1 = New System.Windows.Forms.TextBox()
        Me.lblSalesItemAnalysisCode1 = New System.Windows.Forms.Label()
        Me.tabpProductSalesAddCharge = New System.Windows.Forms.TabPage()
        Me.grpSalesChargeItems = New System.Windows.Forms.GroupBox()
        Me.btnChargeFilteringCheck = New System.Windows.Forms.Button()
        Me.lblChargeFilteringNote = New System.Windows.Forms.Label()
        Me.chkChargeFiltering = New System.Windows.Forms.CheckBox()
        Me.txtChargeFilteringListSeparator = New System.Windows.Forms.TextBox()
        Me.lblChargeFilteringListSeparator = New System.Windows.Forms.Label()
        Me.txtChargeFilteringList = New System.Windows.Forms.TextBox()
        Me.lblChargeFilteringList = New System.Windows.Forms.Label()
        Me.tabpProductPurchase = New System.Windows.Forms.TabPage()
        Me.tabProductPurchaseDocuments = New System.Windows.Forms.TabControl()
        Me.tabpProductPurchaseMain = New System.Windows.Forms.TabPage()
        Me.grpProductPurchaseMain = New System.Windows.Forms.GroupBox()
        Me.chkProductOverrideDescriptionPurchase = New System.Windows.Forms.CheckBox()
        Me.chkProductZeroPricePurchase = New System.Windows.Forms.CheckBox()
        Me.chkProductZeroQuantityPurchase = New System.Windows.Forms.CheckBox()
        Me.cboProductCommentPurchase = New System.Windows.Forms.ComboBox()
        Me.lblProductCommentPurchase = New System.Windows.Forms.Label()
        Me.cboProductDescriptionPurchase = New System.Windows.Forms.ComboBox()
        Me.lblProductDescriptionPurchase = New System.Windows.Forms.Label()
        Me.cboProductCodePurchase = New System.Windows.Forms.ComboBox()
        Me.lblProductCodePurchase = New System.Windows.Forms.Label()
        Me.tabpProductPurchaseAnalysisCodes = New System.Windows.Forms.TabPage()
        Me.grpProductPurchaseAnalysisCodes = New System.Windows.Forms.GroupBox()
        Me.txtPurchaseItemAnalysisCode6 = New System.Windows.Forms.TextBox()
        Me.lblPurchaseItemAnalysisCode6 = New System.Windows.Forms.Label()
        Me.txtPurchaseItemAnalysisCode5 = New System.Windows.Forms.TextBox()
        Me.lblPurchaseItemAnalysisCode5 = New System.Windows.Forms.Label()
        Me.txtPurchaseItemAnalysisCode4 = New System.Windows.Forms.TextBox()
        Me.lblPurchaseItemAnalysisCode4 = New System.Windows.Forms.Label()
        Me.txtPurchaseItemAnalysisCode3 = New System.Windows.Forms.TextBox()
        Me.lblPurchaseItemAnalysisCode3 = New System.Windows.Forms.Label()
        Me.txtPurchaseItemAnalysisCode2 = New System.Windows.Forms.TextBox()
        Me.lblPurchaseItemAnalysisCode2 = New System.Windows.Forms.Label()
        Me.txtPurchaseItemAnalysisCode1 = New System.Windows.Forms.TextBox()
        Me.lblPurchaseItemAnalysisCode1 = New System.Windows.Forms.Label()
        Me.tabpProductAll = New System.Windows.Forms.TabPage()
        Me.grpProductAll = New System.Windows.Forms.GroupBox()
        Me.cboProductVendorName = New System.Windows.Forms.ComboBox()
        Me.txtChargeDefaultCodeNonTaxable = New System.Windows.Forms.TextBox()
        Me.lblChargeDefaultCodeNonTaxable = New System.Windows.Forms.Label()
        Me.txtChargeDefaultCodeTaxable = New System.Windows.Forms.TextBox()
        Me.lblChargeDefaultCodeTaxable = New System.Windows.Forms.Label()
        Me.chkChargeNotExistAllowed = New System.Windows.Forms.CheckBox()
        Me.txtProductDefaultCodeNonTaxable = New System.Windows.Forms.TextBox()
        Me.lblProductDefaultCodeNonTaxable = New System.Windows.Forms.Label()
        Me.txtProductDefaultCodeTaxable = New System.Windows.Forms.TextBox()
        Me.lblProductDefaultCodeTaxable = New System.Windows.Forms.Label()
        Me.lblProductVendorName = New System.Windows.Forms.Label()
        Me.chkProductNotExistAllowed = New System.Windows.Forms.CheckBox()
        Me.tabpDocument = New System.Windows.Forms.TabPage()
        Me.tabDocuments = New System.Windows.Forms.TabControl()
        Me.tabpDocumentMain = New System.Windows.Forms.TabPage()
        Me.grpDocumentMain = New System.Windows.Forms.GroupBox()
        Me.txtAllowedTaxRates = New System.Windows.Forms.TextBox()
        Me.lblAllowedTaxRates = New System.Windows.Forms.Label()
        Me.chkUseAlternatePrice = New System.Windows.Forms.CheckBox()
        Me.chkSageDocNumberTransferred = New System.Windows.Forms.CheckBox()
        Me.cboSageSalesDocNumberDestination = New System.Windows.Forms.ComboBox()
        Me.cboSagePurchaseDocNumberDestination = New System.Windows.Forms.ComboBox()
        Me.chkSageCreationDateDest = New System.Windows.Forms.CheckBox()
        Me.cboSageCreationDateDest = New System.Windows.Forms.ComboBox()
        Me.chkSageUpdateDocDate = New System.Windows.Forms.CheckBox()
        Me.lblSagePurchaseDocNumberDestination = New System.Windows.Forms.Label()
        Me.lblSageCreationDateDest = New System.Windows.Forms.Label()
        Me.lblSageSalesDocNumberDestination = New System.Windows.Forms.Label()
        Me.tabpDocumentSageDef = New System.Windows.Forms.TabPage()
        Me.grpDocumentSageDefaultsGeneral = New System.Windows.Forms.GroupBox()
        Me.txtSageGenDefaultCurrency = New System.Windows.Forms.TextBox()
        Me.lblDefaultCurrencyCode = New System.Windows.Forms.Label()
        Me.grpDocumentSageDefaultsSales = New System.Windows.Forms.GroupBox()
        Me.chkRequestedDeliveryLineItem = New System.Windows.Forms.CheckBox()
        Me.chkPromisedDeliveryLineItem = New System.Windows.Forms.CheckBox()
        Me.txtRequestedDelivery = New System.Windows.Forms.TextBox()
        Me.lblRequestedDelivery = New System.Windows.Forms.Label()
        Me.txtPromisedDelivery = New System.Windows.Forms.TextBox()
        Me.lblPromisedDelivery = New System.Windows.Forms.Label()
        Me.lblSageSalesEarlySettlementDays2 = New System.Windows.Forms.Label()
        Me.nudSageSalesOrderDiscount = New System.Windows.Forms.NumericUpDown()
        Me.lblSageSalesOrderDiscount = New System.Windows.Forms.Label()
        Me.nudSageSalesEarlySettlementDays = New System.Windows.Forms.NumericUpDown()
        Me.lblSageSalesEarlySettlementDays = New System.Windows.Forms.Label()
        Me.nudSageSalesEarlySettlementDiscount = New System.Windows.Forms.NumericUpDown()
        Me.lblSageSalesEarlySettlementDiscount = New System.Windows.Forms.Label()
        Me.tabpDocumentSales = New System.Windows.Forms.TabPage()
        Me.tabDocumentSales = New System.Windows.Forms.TabControl()
        Me.tabpDocumentSalesMain = New System.Windows.Forms.TabPage()
        Me.grpDocumentSalesMain = New System.Windows.Forms.GroupBox()
        Me.lblPromptDuplicateCustomerPOSales = New System.Windows.Forms.Label()
        Me.chkPromptDuplicateCustomerPOSales = New System.Windows.Forms.CheckBox()
        Me.chkPromptCustomerOnHoldSales = New System.Windows.Forms.CheckBox()
        Me.lblShippingCostLineTypeSales = New System.Windows.Forms.Label()
        Me.cboShippingCostLineTypeSales = New System.Windows.Forms.ComboBox()
        Me.txtShippingCostCodeSales = New System.Windows.Forms.TextBox()
        Me.lblShippingCostCodeSales = New System.Windows.Forms.Label()
        Me.txtShippingCostDescriptionSales = New System.Windows.Forms.TextBox()
        Me.lblShippingCostDescriptionSales = New System.Windows.Forms.Label()
        Me.chkTransferShippingCostSales = New System.Windows.Forms.CheckBox()
        Me.chkPromptCreditLimitSales = New System.Windows.Forms.CheckBox()
        Me.chkDefaultSupplyFromQuoteWerks = New System.Windows.Forms.CheckBox()
        Me.cboDefaultSupplyFromQuoteWerks = New System.Windows.Forms.ComboBox()
        Me.cboSagePriorityFromQuoteWerks = New System.Windows.Forms.ComboBox()
        Me.chkSagePriorityFromSageCustomer = New System.Windows.Forms.CheckBox()
        Me.chkSageSOTaxFromSageCustomer = New System.Windows.Forms.CheckBox()
        Me.chkSageSOQWExchangeRate = New System.Windows.Forms.CheckBox()
        Me.tabpDocumentSalesHeader = New System.Windows.Forms.TabPage()
        Me.grpDocumentSalesHeader = New System.Windows.Forms.GroupBox()
        Me.txtSalesOverrideHeaderBlanks = New System.Windows.Forms.TextBox()
        Me.lblSalesOverrideHeaderBlanks = New System.Windows.Forms.Label()
        Me.btnDocumentSalesHeaderTest = New System.Windows.Forms.Button()
        Me.txtSalesOverrideHeaderValues = New System.Windows.Forms.TextBox()
        Me.lblSalesOverrideHeaderValues = New System.Windows.Forms.Label()
        Me.txtSalesOverrideHeaderFields = New System.Windows.Forms.TextBox()
        Me.lblSalesOverrideHeaderFields = New System.Windows.Forms.Label()
        Me.tabpDocumentSalesItem = New System.Windows.Forms.TabPage()
        Me.grpDocumentSalesItem = New System.Windows.Forms.GroupBox()
        Me.txtSalesOverrideItemBlanks = New System.Windows.Forms.TextBox()
        Me.lblSalesOverrideItemBlanks = New System.Windows.Forms.Label()
        Me.btnDocumentSalesItemTest = New System.Windows.Forms.Button()
        Me.txtSalesOverrideItemValues = New System.Windows.Forms.TextBox()
        Me.lblSalesOverrideItemValues = New System.Windows.Forms.Label()
        Me.txtSalesOverrideItemFields = New System.Windows.Forms.TextBox()
        Me.lblSalesOverrideItemFields = New System.Windows.Forms.Label()
        Me.tabpDocumentPurchase = New System.Windows.Forms.TabPage()
        Me.tabDocumentPurchase = New System.Windows.Forms.TabControl()
        Me.tabpDocumentPurchaseMain = New System.Windows.Forms.TabPage()
        Me.grpDocumentPurchaseMain = New System.Windows.Forms.GroupBox()
        Me.chkSagePODeliveryAddress = New System.Windows.Forms.CheckBox()
        Me.cboSagePODeliveryAddress = New System.Windows.Forms.ComboBox()
        Me.chkSagePOTaxFromSageSupplier = New System.Windows.Forms.CheckBox()
        Me.chkSageVendorSelect = New System.Windows.Forms.CheckBox()
        Me.chkSageMultiVendorAllowed = New System.Windows.Forms.CheckBox()
        Me.tabpDocumentPurchaseHeader = New System.Windows.Forms.TabPage()
        Me.grpDocumentPurchaseHeader = New System.Windows.Forms.GroupBox()
        Me.txtPurchaseOverrideHeaderBlanks = New System.Windows.Forms.TextBox()
        Me.lblPurchaseOverrideHeaderBlanks = New System.Windows.Forms.Label()
        Me.btnDocumentPurchaseHeaderTest = New System.Windows.Forms.Button()
        Me.txtPurchaseOverrideHeaderValues = New System.Windows.Forms.TextBox()
        Me.lblPurchaseOverrideHeaderValues = New System.Windows.Forms.Label()
        Me.txtPurchaseOverrideHeaderFields = New System.Windows.Forms.TextBox()
        Me.lblPurchaseOverrideHeaderFields = New System.Windows.Forms.Label()
        Me.tabpDocumentPurchaseItem = New System.Windows.Forms.TabPage()
        Me.grpDocumentPurchaseItem = New System.Windows.Forms.GroupBox()
        Me.txtPurchaseOverrideItemBlanks = New System.Windows.Forms.TextBox()
        Me.lblPurchaseOverrideItemBlanks = New System.Windows.Forms.Label()
        Me.btnDocumentPurchaseItemTest = New System.Windows.Forms.Button()
        Me.txtPurchaseOverrideItemValues = New System.Windows.Forms.TextBox()
        Me.lblPurchaseOverrideItemValues = New System.Windows.Forms.Label()
        Me.txtPurchaseOverrideItemFields = New System.Windows.Forms.TextBox()
        Me.lblPurchaseOverrideItemFields = New System.Windows.Forms.Label()
        Me.tabpDocumentTransfer = New System.Windows.Forms.TabPage()
        Me.grdDocumentSettings = New System.Windows.Forms.DataGridView()
        Me.QWDocumentType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.QWStartingStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QWEndingStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SageDocumentType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ChangeSign = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DeliveryAddress = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SalesDocExclude = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocDontPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocCharge = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocDiscount = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocComment = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocGroupHeader = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocSubTotal = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocRunningSubTotal = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SalesDocPickingListComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesDocDespatchNoteComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesAnalysisCode1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesAnalysisCode2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesAnalysisCode3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesAnalysisCode4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesAnalysisCode5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesAnalysisCode6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocExclude = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocDontPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocCharge = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocDiscount = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocComment = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocGroupHeader = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocSubTotal = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocRunningSubTotal = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PurchaseDocPickingListComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocDespatchNoteComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocAnalysis1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocAnalysis2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocAnalysis3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocAnalysis4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocAnalysis5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseDocAnalysis6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tabpAdvanced = New System.Windows.Forms.TabPage()
        Me.tabAdvanced = New System.Windows.Forms.TabControl()
        Me.tabpAdvancedDocumentTransfer = New System.Windows.Forms.TabPage()
        Me.tabAdvancedDocTrans = New System.Windows.Forms.TabControl()
        Me.tabpAdvancedDocTransQuoteWerks = New System.Windows.Forms.TabPage()
        Me.grpAdvancedDocTransQuoteWerks = New System.Windows.Forms.GroupBox()
        Me.chkSuppressValidationCheckNegative = New System.Windows.Forms.CheckBox()
        Me.chkSuppressValidationCheckHidden = New System.Windows.Forms.CheckBox()
        Me.chkSuppressValidationCheckUnsupported = New System.Windows.Forms.CheckBox()
        Me.chkSuppressValidationCheckDirty = New System.Windows.Forms.CheckBox()
        Me.tabpAdvancedDocTransSageSales = New System.Windows.Forms.TabPage()
        Me.grpAdvancedDocTransSageSales = New System.Windows.Forms.GroupBox()
        Me.chkDoNotAllocateStock = New System.Windows.Forms.CheckBox()
        Me.chkSalesDocumentOnHold = New System.Windows.Forms.CheckBox()
        Me.chkSuppressDeliveryDatePast = New System.Windows.Forms.CheckBox()
        Me.chkSuppressItemNotAvailable = New System.Windows.Forms.CheckBox()
        Me.chkSuppressValidationCheckUpdatePrice = New System.Windows.Forms.CheckBox()
        Me.chkSuppressValidationCheckOverridePrice = New System.Windows.Forms.CheckBox()
        Me.chkOverrideNoFreeStock = New System.Windows.Forms.CheckBox()
        Me.chkSuppressCustomerOnHoldError = New System.Windows.Forms.CheckBox()
        Me.tabpAdvancedDocTransSagePurchase = New System.Windows.Forms.TabPage()
        Me.grpAdvancedDocTransSagePurchase = New System.Windows.Forms.GroupBox()
        Me.chkPurchaseDocumentOnHold = New System.Windows.Forms.CheckBox()
        Me.chkIgnoreSupplierOverLimit = New System.Windows.Forms.CheckBox()
        Me.chkSuppressValidationCheckUpdateCost = New System.Windows.Forms.CheckBox()
        Me.chkSuppressValidationCheckOverrideCost = New System.Windows.Forms.CheckBox()
        Me.tabpAdvancedWizards = New System.Windows.Forms.TabPage()
        Me.tabAdvancedWizards = New System.Windows.Forms.TabControl()
        Me.tabpAdvancedWizCustomer = New System.Windows.Forms.TabPage()
        Me.grpAdvancedWizardsCustomer = New System.Windows.Forms.GroupBox()
        Me.chkWizardCustomerAccountRef = New System.Windows.Forms.CheckBox()
        Me.txtWizardCustomerAccountRefSeed = New System.Windows.Forms.TextBox()
        Me.txtWizardCustomerAccountRefFormat = New System.Windows.Forms.TextBox()
        Me.txtWizardCustomerAccountRef = New System.Windows.Forms.TextBox()
        Me.lblWizardCustomerAccountRef = New System.Windows.Forms.Label()
        Me.btnWizardOverrideTestCust = New System.Windows.Forms.Button()
        Me.txtWizardOverrideValuesCust = New System.Windows.Forms.TextBox()
        Me.lblWizardOverrideValuesCust = New System.Windows.Forms.Label()
        Me.txtWizardOverrideFieldsCust = New System.Windows.Forms.TextBox()
        Me.lblWizardOverrideFieldsCust = New System.Windows.Forms.Label()
        Me.txtCustomerCountryCode = New System.Windows.Forms.TextBox()
        Me.lblCustomerCountryCode = New System.Windows.Forms.Label()
        Me.tabpAdvancedWizSupplier = New System.Windows.Forms.TabPage()
        Me.grpAdvancedWizardsSupplier = New System.Windows.Forms.GroupBox()
        Me.btnWizardOverrideTestSupp = New System.Windows.Forms.Button()
        Me.txtWizardOverrideValuesSupp = New System.Windows.Forms.TextBox()
        Me.lblWizardOverrideValuesSupp = New System.Windows.Forms.Label()
        Me.txtWizardOverrideFieldsSupp = New System.Windows.Forms.TextBox()
        Me.lblWizardOverrideFieldsSupp = New System.Windows.Forms.Label()
        Me.txtSupplierCountryCode = New System.Windows.Forms.TextBox()
        Me.lblSupplierCountryCode = New System.Windows.Forms.Label()
        Me.tabpAdvancedWizProduct = New System.Windows.Forms.TabPage()
        Me.grpAdvancedWizProdOverride = New System.Windows.Forms.GroupBox()
        Me.nudWizardProductTaxCodeN = New System.Windows.Forms.NumericUpDown()
        Me.nudWizardProductTaxCodeY = New System.Windows.Forms.NumericUpDown()
        Me.lblWizardProductTaxCode = New System.Windows.Forms.Label()
        Me.txtWizardProductWarehouseBin = New System.Windows.Forms.TextBox()
        Me.lblWizardProductWarehouseBin = New System.Windows.Forms.Label()
        Me.txtWizardProductWarehouseCode = New System.Windows.Forms.TextBox()
        Me.lblWizardProductWarehouseCode = New System.Windows.Forms.Label()
        Me.btnWizardOverrideTestProd = New System.Windows.Forms.Button()
        Me.txtWizardOverrideValuesProd = New System.Windows.Forms.TextBox()
        Me.lblWizardOverrideValuesProd = New System.Windows.Forms.Label()
        Me.txtWizardOverrideFieldsProd = New System.Windows.Forms.TextBox()
        Me.lblWizardOverrideFieldsProd = New System.Windows.Forms.Label()
        Me.grpAdvancedWizProdPrompts = New System.Windows.Forms.GroupBox()
        Me.chkSageSuppressTooLong = New System.Windows.Forms.CheckBox()
        Me.chkSageSuppressDescNonStd = New System.Windows.Forms.CheckBox()
        Me.chkSageSuppressCodeExists = New System.Windows.Forms.CheckBox()
        Me.tabpAdvancedTools = New System.Windows.Forms.TabPage()
        Me.grpAdvancedWizardsToolsSage = New System.Windows.Forms.GroupBox()
        Me.lblDeleteNotes = New System.Windows.Forms.Label()
        Me.cboDeleteDocumentField = New System.Windows.Forms.ComboBox()
        Me.txtDeleteDocumentValue = New System.Windows.Forms.TextBox()
        Me.btnDeleteDocument = New System.Windows.Forms.Button()
        Me.cboDeleteDocumentType = New System.Windows.Forms.ComboBox()
        Me.lblDeleteDocument = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.dlgDatabase = New System.Windows.Forms.OpenFileDialog()
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.dlgFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.tabConfiguration.SuspendLayout()
        Me.tabpSage.SuspendLayout()
        Me.grpSage.SuspendLayout()
        Me.tabpQuoteWerks.SuspendLayout()
        Me.grpQuoteWerks.SuspendLayout()
        Me.tabpCustomer.SuspendLayout()
        Me.grpCustomers.SuspendLayout()
        CType(Me.nudCustNCharacterFind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpSupplier.SuspendLayout()
        Me.grpSuppliers.SuspendLayout()
        CType(Me.nudSuppNCharFind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpProduct.SuspendLayout()
        Me.tabProducts.SuspendLayout()
        Me.tabpProductSales.SuspendLayout()
        Me.tabProductSalesDocuments.SuspendLayout()
        Me.tabpProductSalesMain.SuspendLayout()
        Me.grpProductSales.SuspendLayout()
        Me.tabpProductSalesAnalysisCodes.SuspendLayout()
        Me.grpSalesProductAnalysisCodes.SuspendLayout()
        Me.tabpProductSalesAddCharge.SuspendLayout()
        Me.grpSalesChargeItems.SuspendLayout()
        Me.tabpProductPurchase.SuspendLayout()
        Me.tabProductPurchaseDocuments.SuspendLayout()
        Me.tabpProductPurchaseMain.SuspendLayout()
        Me.grpProductPurchaseMain.SuspendLayout()
        Me.tabpProductPurchaseAnalysisCodes.SuspendLayout()
        Me.grpProductPurchaseAnalysisCodes.SuspendLayout()
        Me.tabpProductAll.SuspendLayout()
        Me.grpProductAll.SuspendLayout()
        Me.tabpDocument.SuspendLayout()
        Me.tabDocuments.SuspendLayout()
        Me.tabpDocumentMain.SuspendLayout()
        Me.grpDocumentMain.SuspendLayout()
        Me.tabpDocumentSageDef.SuspendLayout()
        Me.grpDocumentSageDefaultsGeneral.SuspendLayout()
        Me.grpDocumentSageDefaultsSales.SuspendLayout()
        CType(Me.nudSageSalesOrderDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSageSalesEarlySettlementDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSageSalesEarlySettlementDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpDocumentSales.SuspendLayout()
        Me.tabDocumentSales.SuspendLayout()
        Me.tabpDocumentSalesMain.SuspendLayout()
        Me.grpDocumentSalesMain.SuspendLayout()
        Me.tabpDocumentSalesHeader.SuspendLayout()
        Me.grpDocumentSalesHeader.SuspendLayout()
        Me.tabpDocumentSalesItem.SuspendLayout()
        Me.grpDocumentSalesItem.SuspendLayout()
        Me.tabpDocumentPurchase.SuspendLayout()
        Me.tabDocumentPurchase.SuspendLayout()
        Me.tabpDocumentPurchaseMain.SuspendLayout()
        Me.grpDocumentPurchaseMain.SuspendLayout()
        Me.tabpDocumentPurchaseHeader.SuspendLayout()
        Me.grpDocumentPurchaseHeader.SuspendLayout()
        Me.tabpDocumentPurchaseItem.SuspendLayout()
        Me.grpDocumentPurchaseItem.SuspendLayout()
        Me.tabpDocumentTransfer.SuspendLayout()
        CType(Me.grdDocumentSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpAdvanced.SuspendLayout()
        Me.tabAdvanced.SuspendLayout()
        Me.tabpAdvancedDocumentTransfer.SuspendLayout()
        Me.tabAdvancedDocTrans.SuspendLayout()
        Me.tabpAdvancedDocTransQuoteWerks.SuspendLayout()
        Me.grpAdvancedDocTransQuoteWerks.SuspendLayout()
        Me.tabpAdvancedDocTransSageSales.SuspendLayout()
        Me.grpAdvancedDocTransSageSales.SuspendLayout()
        Me.tabpAdvancedDocTransSagePurchase.SuspendLayout()
        Me.grpAdvancedDocTransSagePurchase.SuspendLayout()
        Me.tabpAdvancedWizards.SuspendLayout()
        Me.tabAdvancedWizards.SuspendLayout()
        Me.tabpAdvancedWizCustomer.SuspendLayout()
        Me.grpAdvancedWizardsCustomer.SuspendLayout()
        Me.tabpAdvancedWizSupplier.SuspendLayout()
        Me.grpAdvancedWizardsSupplier.SuspendLayout()
        Me.tabpAdvancedWizProduct.SuspendLayout()
        Me.grpAdvancedWizProdOverride.SuspendLayout()
        CType(Me.nudWizardProductTaxCodeN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudWizardProductTaxCodeY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdvancedWizProdPrompts.SuspendLayout()
        Me.tabpAdvancedTools.SuspendLayout()
        Me.grpAdvancedWizardsToolsSage.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabConfiguration
        '
        Me.tabConfiguration.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabConfiguration.Controls.Add(Me.tabpSage)
        Me.tabConfiguration.Controls.Add(Me.tabpQuoteWerks)
        Me.tabConfiguration.Controls.Add(Me.tabpCustomer)
        Me.tabConfiguration.Controls.Add(Me.tabpSupplier)
        Me.tabConfiguration.Controls.Add(Me.tabpProduct)
        Me.tabConfiguration.Controls.Add(Me.tabpDocument)
        Me.tabConfiguration.Controls.Add(Me.tabpAdvanced)
        Me.tabConfiguration.Location = New System.Drawing.Point(2, 1)
        Me.tabConfiguration.Name = "tabConfiguration"
        Me.tabConfiguration.SelectedIndex = 0
        Me.tabConfiguration.Size = New System.Drawing.Size(638, 364)
        Me.tabConfiguration.TabIndex = 0
        '
        'tabpSage
        '
        Me.tabpSage.Controls.Add(Me.grpSage)
        Me.tabpSage.Location = New System.Drawing.Point(4, 22)
        Me.tabpSage.Name = "tabpSage"
        Me.tabpSage.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSage.Size = New System.Drawing.Size(630, 338)
        Me.tabpSage.TabIndex = 0
        Me.tabpSage.Text = "Sage"
        Me.tabpSage.UseVisualStyleBackColor = True
        '
        'grpSage
        '
        Me.grpSage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpSage.Controls.Add(Me.chkSageCompanyUserSelect)
        Me.grpSage.Controls.Add(Me.txtSageCompany)
        Me.grpSage.Controls.Add(Me.lblSageCompany)
        Me.grpSage.Controls.Add(Me.cboSageVersion)
        Me.grpSage.Controls.Add(Me.lblVersion)
        Me.grpSage.Controls.Add(Me.btnTestSageConnection)
        Me.grpSage.Location = New System.Drawing.Point(6, 6)
        Me.grpSage.Name = "grpSage"
        Me.grpSage.Size = New System.Drawing.Size(618, 326)
        Me.grpSage.TabIndex = 3
        Me.grpSage.TabStop = False
        Me.grpSage.Text = "Sage Logon Settings"
        '
        'chkSageCompanyUserSelect
        '
        Me.chkSageCompanyUserSelect.AutoSize = True
        Me.chkSageCompanyUserSelect.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSageCompanyUserSelect.Checked = True
        Me.chkSageCompanyUserSelect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSageCompanyUserSelect.Location = New System.Drawing.Point(261, 54)
        Me.chkSageCompanyUserSelect.Name = "chkSageCompanyUserSelect"
        Me.chkSageCompanyUserSelect.Size = New System.Drawing.Size(256, 17)
        Me.chkSageCompanyUserSelect.TabIndex = 13
        Me.chkSageCompanyUserSelect.Tag = "SageCompanyUserSelect,Boolean,False"
        Me.chkSageCompanyUserSelect.Text = "Allow User to Select Company For Each Transfer"
        Me.tip.SetToolTip(Me.chkSageCompanyUserSelect, "Tick this box if your QuoteWerks has been re-hosted to SQL Server, MSDE or SQL Ex" &
        "press")
        Me.chkSageCompanyUserSelect.UseVisualStyleBackColor = True
        '
        'txtSageCompany
        '
        Me.txtSageCompany.Location = New System.Drawing.Point(110, 51)
        Me.txtSageCompany.Name = "txtSageCompany"
        Me.txtSageCompany.Size = New System.Drawing.Size(135, 20)
        Me.txtSageCompany.TabIndex = 6
        Me.txtSageCompany.Tag = "SageCompany,String,DemoData"
        '
        'lblSageCompany
        '
        Me.lblSageCompany.AutoSize = True
        Me.lblSageCompany.Location = New System.Drawing.Point(6, 54)
        Me.lblSageCompany.Name = "lblSageCompany"
        Me.lblSageCompany.Size = New System.Drawing.Size(51, 13)
        Me.lblSageCompany.TabIndex = 12
        Me.lblSageCompany.Text = "Company"
        '
        'cboSageVersion
        '
        Me.cboSageVersion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSageVersion.FormattingEnabled = True
        Me.cboSageVersion.Items.AddRange(New Object() {"2025"})
        Me.cboSageVersion.Location = New System.Drawing.Point(110, 24)
        Me.cboSageVersion.Name = "cboSageVersion"
        Me.cboSageVersion.Size = New System.Drawing.Size(54, 21)
        Me.cboSageVersion.TabIndex = 0
        Me.cboSageVersion.Tag = "SageVersion,Integer,2025"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(6, 27)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(42, 13)
        Me.lblVersion.TabIndex = 7
        Me.lblVersion.Text = "Version"
        '
        'btnTestSageConnection
        '
        Me.btnTestSageConnection.Location = New System.Drawing.Point(110, 77)
        Me.btnTestSageConnection.Name = "btnTestSageConnection"
        Me.btnTestSageConnection.Size = New System.Drawing.Size(120, 25)
        Me.btnTestSageConnection.TabIndex = 7
        Me.btnTestSageConnection.Text = " &Test Connection"
        Me.tip.SetToolTip(Me.btnTestSageConnection, "Test Sage connection settings")
        Me.btnTestSageConnection.UseVisualStyleBackColor = True
        '
        'tabpQuoteWerks
        '
        Me.tabpQuoteWerks.Controls.Add(Me.grpQuoteWerks)
        Me.tabpQuoteWerks.Location = New System.Drawing.Point(4, 22)
        Me.tabpQuoteWerks.Name = "tabpQuoteWerks"
        Me.tabpQuoteWerks.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpQuoteWerks.Size = New System.Drawing.Size(630, 338)
        Me.tabpQuoteWerks.TabIndex = 6
        Me.tabpQuoteWerks.Text = "QuoteWerks"
        Me.tabpQuoteWerks.UseVisualStyleBackColor = True
        '
        'grpQuoteWerks
        '
        Me.grpQuoteWerks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpQuoteWerks.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpQuoteWerks.Controls.Add(Me.cboQWEdition)
        Me.grpQuoteWerks.Controls.Add(Me.chkQWRehosted)
        Me.grpQuoteWerks.Controls.Add(Me.txtQWServer)
        Me.grpQuoteWerks.Controls.Add(Me.txtQWDBOwner)
        Me.grpQuoteWerks.Controls.Add(Me.txtQWDBName)
        Me.grpQuoteWerks.Controls.Add(Me.txtQWPassword)
        Me.grpQuoteWerks.Controls.Add(Me.txtQWLogon)
        Me.grpQuoteWerks.Controls.Add(Me.lblQWServer)
        Me.grpQuoteWerks.Controls.Add(Me.lblQWDBOwner)
        Me.grpQuoteWerks.Controls.Add(Me.lblQWEdition)
        Me.grpQuoteWerks.Controls.Add(Me.btnTestQWConnection)
        Me.grpQuoteWerks.Controls.Add(Me.lblQWDBName)
        Me.grpQuoteWerks.Controls.Add(Me.lblQWPassword)
        Me.grpQuoteWerks.Controls.Add(Me.lblQWLogon)
        Me.grpQuoteWerks.Location = New System.Drawing.Point(6, 6)
        Me.grpQuoteWerks.Name = "grpQuoteWerks"
        Me.grpQuoteWerks.Size = New System.Drawing.Size(618, 326)
        Me.grpQuoteWerks.TabIndex = 4
        Me.grpQuoteWerks.TabStop = False
        Me.grpQuoteWerks.Text = "QuoteWerks Logon Settings"
        '
        'cboQWEdition
        '
        Me.cboQWEdition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQWEdition.FormattingEnabled = True
        Me.cboQWEdition.Items.AddRange(New Object() {"Standard", "Professional", "Corporate"})
        Me.cboQWEdition.Location = New System.Drawing.Point(110, 24)
        Me.cboQWEdition.Name = "cboQWEdition"
        Me.cboQWEdition.Size = New System.Drawing.Size(135, 21)
        Me.cboQWEdition.TabIndex = 0
        Me.cboQWEdition.Tag = "QWEdition,String,Standard"
        '
        'chkQWRehosted
        '
        Me.chkQWRehosted.AutoSize = True
        Me.chkQWRehosted.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkQWRehosted.Checked = True
        Me.chkQWRehosted.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkQWRehosted.Location = New System.Drawing.Point(251, 26)
        Me.chkQWRehosted.Name = "chkQWRehosted"
        Me.chkQWRehosted.Size = New System.Drawing.Size(282, 17)
        Me.chkQWRehosted.TabIndex = 1
        Me.chkQWRehosted.Tag = "QWRehosted,Boolean,False"
        Me.chkQWRehosted.Text = "Is Re-hosted to SQL Server (or MSDE or other variant)"
        Me.tip.SetToolTip(Me.chkQWRehosted, "Tick this box if your QuoteWerks has been re-hosted to SQL Server, MSDE or SQL E" &
        "xpress")
        Me.chkQWRehosted.UseVisualStyleBackColor = True
        '
        'txtQWServer
        '
        Me.txtQWServer.Location = New System.Drawing.Point(110, 51)
        Me.txtQWServer.Name = "txtQWServer"
        Me.txtQWServer.Size = New System.Drawing.Size(135, 20)
        Me.txtQWServer.TabIndex = 2
        Me.txtQWServer.Tag = "QWServerName,String,"
        '
        'txtQWDBOwner
        '
        Me.txtQWDBOwner.Location = New System.Drawing.Point(110, 155)
        Me.txtQWDBOwner.Name = "txtQWDBOwner"
        Me.txtQWDBOwner.Size = New System.Drawing.Size(135, 20)
        Me.txtQWDBOwner.TabIndex = 6
        Me.txtQWDBOwner.Tag = "QWDatabaseOwner,String,"
        '
        'txtQWDBName
        '
        Me.txtQWDBName.Location = New System.Drawing.Point(110, 129)
        Me.txtQWDBName.Name = "txtQWDBName"
        Me.txtQWDBName.Size = New System.Drawing.Size(135, 20)
        Me.txtQWDBName.TabIndex = 5
        Me.txtQWDBName.Tag = "QWDatabaseName,String,"
        '
        'txtQWPassword
        '
        Me.txtQWPassword.Location = New System.Drawing.Point(110, 103)
        Me.txtQWPassword.Name = "txtQWPassword"
        Me.txtQWPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtQWPassword.Size = New System.Drawing.Size(135, 20)
        Me.txtQWPassword.TabIndex = 4
        Me.txtQWPassword.Tag = "QWPassword,String,"
        '
        'txtQWLogon
        '
        Me.txtQWLogon.Location = New System.Drawing.Point(110, 77)
        Me.txtQWLogon.Name = "txtQWLogon"
        Me.txtQWLogon.Size = New System.Drawing.Size(135, 20)
        Me.txtQWLogon.TabIndex = 3
        Me.txtQWLogon.Tag = "QWLogon,String,"
        '
        'lblQWServer
        '
        Me.lblQWServer.AutoSize = True
        Me.lblQWServer.Location = New System.Drawing.Point(6, 54)
        Me.lblQWServer.Name = "lblQWServer"
        Me.lblQWServer.Size = New System.Drawing.Size(69, 13)
        Me.lblQWServer.TabIndex = 11
        Me.lblQWServer.Text = "Server Name"
        '
        'lblQWDBOwner
        '
        Me.lblQWDBOwner.AutoSize = True
        Me.lblQWDBOwner.Location = New System.Drawing.Point(6, 158)
        Me.lblQWDBOwner.Name = "lblQWDBOwner"
        Me.lblQWDBOwner.Size = New System.Drawing.Size(87, 13)
        Me.lblQWDBOwner.TabIndex = 10
        Me.lblQWDBOwner.Text = "Database Owner"
        '
        'lblQWEdition
        '
        Me.lblQWEdition.AutoSize = True
        Me.lblQWEdition.Location = New System.Drawing.Point(6, 27)
        Me.lblQWEdition.Name = "lblQWEdition"
        Me.lblQWEdition.Size = New System.Drawing.Size(39, 13)
        Me.lblQWEdition.TabIndex = 7
        Me.lblQWEdition.Text = "Edition"
        '
        'btnTestQWConnection
        '
        Me.btnTestQWConnection.Location = New System.Drawing.Point(110, 181)
        Me.btnTestQWConnection.Name = "btnTestQWConnection"
        Me.btnTestQWConnection.Size = New System.Drawing.Size(120, 25)
        Me.btnTestQWConnection.TabIndex = 7
        Me.btnTestQWConnection.Text = " &Test Connection"
        Me.tip.SetToolTip(Me.btnTestQWConnection, "Test QuoteWerks connection settings")
        Me.btnTestQWConnection.UseVisualStyleBackColor = True
        '
        'lblQWDBName
        '
        Me.lblQWDBName.AutoSize = True
        Me.lblQWDBName.Location = New System.Drawing.Point(6, 132)
        Me.lblQWDBName.Name = "lblQWDBName"
        Me.lblQWDBName.Size = New System.Drawing.Size(84, 13)
        Me.lblQWDBName.TabIndex = 4
        Me.lblQWDBName.Text = "Database Name"
        '
        'lblQWPassword
        '
        Me.lblQWPassword.AutoSize = True
        Me.lblQWPassword.Location = New System.Drawing.Point(6, 106)
        Me.lblQWPassword.Name = "lblQWPassword"
        Me.lblQWPassword.Size = New System.Drawing.Size(53, 13)
        Me.lblQWPassword.TabIndex = 2
        Me.lblQWPassword.Text = "Password"
        '
        'lblQWLogon
        '
        Me.lblQWLogon.AutoSize = True
        Me.lblQWLogon.Location = New System.Drawing.Point(6, 80)
        Me.lblQWLogon.Name = "lblQWLogon"
        Me.lblQWLogon.Size = New System.Drawing.Size(37, 13)
        Me.lblQWLogon.TabIndex = 0
        Me.lblQWLogon.Text = "Logon"
        '
        'tabpCustomer
        '
        Me.tabpCustomer.Controls.Add(Me.grpCustomers)
        Me.tabpCustomer.Location = New System.Drawing.Point(4, 22)
        Me.tabpCustomer.Name = "tabpCustomer"
        Me.tabpCustomer.Size = New System.Drawing.Size(630, 338)
        Me.tabpCustomer.TabIndex = 3
        Me.tabpCustomer.Text = "Customers"
        Me.tabpCustomer.UseVisualStyleBackColor = True
        '
        'grpCustomers
        '
        Me.grpCustomers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCustomers.Controls.Add(Me.chkTransferCountryCode)
        Me.grpCustomers.Controls.Add(Me.chkSOAddressSelection)
        Me.grpCustomers.Controls.Add(Me.cboZeroRatedTaxCode)
        Me.grpCustomers.Controls.Add(Me.lblZeroRatedTaxCode)
        Me.grpCustomers.Controls.Add(Me.cboEuroTaxCode)
        Me.grpCustomers.Controls.Add(Me.lblEuroTaxCode)
        Me.grpCustomers.Controls.Add(Me.chkEnableEuroTaxCode)
        Me.grpCustomers.Controls.Add(Me.lblCustVatRefField)
        Me.grpCustomers.Controls.Add(Me.cboCustVatRefField)
        Me.grpCustomers.Controls.Add(Me.chkCustVatRefInQW)
        Me.grpCustomers.Controls.Add(Me.chkCustWizardLoadTaxCode)
        Me.grpCustomers.Controls.Add(Me.chkCustWizardLoadCurrency)
        Me.grpCustomers.Controls.Add(Me.nudCustNCharacterFind)
        Me.grpCustomers.Controls.Add(Me.lblCustNCharacterFind)
        Me.grpCustomers.Controls.Add(Me.lblCustSageAccRef)
        Me.grpCustomers.Controls.Add(Me.cboCustSageAccRef)
        Me.grpCustomers.Controls.Add(Me.chkCustSageAccRef)
        Me.grpCustomers.Location = New System.Drawing.Point(6, 6)
        Me.grpCustomers.Name = "grpCustomers"
        Me.grpCustomers.Size = New System.Drawing.Size(619, 326)
        Me.grpCustomers.TabIndex = 2
        Me.grpCustomers.TabStop = False
        Me.grpCustomers.Text = "Customer Settings"
        '
        'chkTransferCountryCode
        '
        Me.chkTransferCountryCode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTransferCountryCode.Location = New System.Drawing.Point(6, 85)
        Me.chkTransferCountryCode.Name = "chkTransferCountryCode"
        Me.chkTransferCountryCode.Size = New System.Drawing.Size(448, 17)
        Me.chkTransferCountryCode.TabIndex = 51
        Me.chkTransferCountryCode.Tag = "TransferCustomerCountryCode,Boolean,False"
        Me.chkTransferCountryCode.Text = "Calculate Sage Sales Document Country Code from QuoteWerks Delivery Address Count" &
    "ry"
        Me.chkTransferCountryCode.UseVisualStyleBackColor = True
        '
        'chkSOAddressSelection
        '
        Me.chkSOAddressSelection.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSOAddressSelection.Location = New System.Drawing.Point(6, 248)
        Me.chkSOAddressSelection.Name = "chkSOAddressSelection"
        Me.chkSOAddressSelection.Size = New System.Drawing.Size(278, 17)
        Me.chkSOAddressSelection.TabIndex = 50
        Me.chkSOAddressSelection.Tag = "SOAddressSelection,Boolean,False"
        Me.chkSOAddressSelection.Text = "Select Sales Delivery Address for each transfer"
        Me.chkSOAddressSelection.UseVisualStyleBackColor = True
        '
        'cboZeroRatedTaxCode
        '
        Me.cboZeroRatedTaxCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeroRatedTaxCode.FormattingEnabled = True
        Me.cboZeroRatedTaxCode.Location = New System.Drawing.Point(441, 172)
        Me.cboZeroRatedTaxCode.Name = "cboZeroRatedTaxCode"
        Me.cboZeroRatedTaxCode.Size = New System.Drawing.Size(159, 21)
        Me.cboZeroRatedTaxCode.TabIndex = 48
        Me.cboZeroRatedTaxCode.Tag = "ZeroRatedTaxCode,String,"
        '
        'lblZeroRatedTaxCode
        '
        Me.lblZeroRatedTaxCode.AutoSize = True
        Me.lblZeroRatedTaxCode.Location = New System.Drawing.Point(313, 175)
        Me.lblZeroRatedTaxCode.Name = "lblZeroRatedTaxCode"
        Me.lblZeroRatedTaxCode.Size = New System.Drawing.Size(110, 13)
        Me.lblZeroRatedTaxCode.TabIndex = 49
        Me.lblZeroRatedTaxCode.Text = "Zero Rated Tax Code"
        '
        'cboEuroTaxCode
        '
        Me.cboEuroTaxCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEuroTaxCode.FormattingEnabled = True
        Me.cboEuroTaxCode.Location = New System.Drawing.Point(441, 143)
        Me.cboEuroTaxCode.Name = "cboEuroTaxCode"
        Me.cboEuroTaxCode.Size = New System.Drawing.Size(159, 21)
        Me.cboEuroTaxCode.TabIndex = 46
        Me.cboEuroTaxCode.Tag = "EuroTaxCode,String,"
        '
        'lblEuroTaxCode
        '
        Me.lblEuroTaxCode.AutoSize = True
        Me.lblEuroTaxCode.Location = New System.Drawing.Point(313, 146)
        Me.lblEuroTaxCode.Name = "lblEuroTaxCode"
        Me.lblEuroTaxCode.Size = New System.Drawing.Size(78, 13)
        Me.lblEuroTaxCode.TabIndex = 47
        Me.lblEuroTaxCode.Text = "Euro Tax Code"
        '
        'chkEnableEuroTaxCode
        '
        Me.chkEnableEuroTaxCode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEnableEuroTaxCode.Location = New System.Drawing.Point(6, 145)
        Me.chkEnableEuroTaxCode.Name = "chkEnableEuroTaxCode"
        Me.chkEnableEuroTaxCode.Size = New System.Drawing.Size(278, 17)
        Me.chkEnableEuroTaxCode.TabIndex = 45
        Me.chkEnableEuroTaxCode.Tag = "EnableEuroTaxCode,Boolean,False"
        Me.chkEnableEuroTaxCode.Text = "Enable Tax Code Calculation"
        Me.chkEnableEuroTaxCode.UseVisualStyleBackColor = True
        '
        'lblCustVatRefField
        '
        Me.lblCustVatRefField.AutoSize = True
        Me.lblCustVatRefField.Location = New System.Drawing.Point(313, 114)
        Me.lblCustVatRefField.Name = "lblCustVatRefField"
        Me.lblCustVatRefField.Size = New System.Drawing.Size(123, 13)
        Me.lblCustVatRefField.TabIndex = 32
        Me.lblCustVatRefField.Text = "VAT No. Reference field"
        '
        'cboCustVatRefField
        '
        Me.cboCustVatRefField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustVatRefField.FormattingEnabled = True
        Me.cboCustVatRefField.Items.AddRange(New Object() {"CustomNumber01", "CustomNumber02", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomText11", "CustomText12", "CustomText13", "CustomText14", "CustomText15", "CustomText16", "CustomText17", "CustomText18", "CustomText19", "CustomText20", "CustomText21", "CustomText22", "CustomText23", "CustomText24", "SoldToCompany", "SoldToContact", "SoldToTitle", "SoldToAddress1", "SoldToAddress2", "SoldToAddress3", "SoldToCity", "SoldToState", "SoldToPostalCode", "SoldToCountry", "SoldToEmail", "SoldToPhone", "SoldToPhoneExt", "SoldToFax", "SoldToFaxExt", "SoldToMobile", "ShipToCompany", "ShipToContact", "ShipToTitle", "ShipToAddress1", "ShipToAddress2", "ShipToAddress3", "ShipToCity", "ShipToState", "ShipToPostalCode", "ShipToCountry", "ShipToEmail", "ShipToPhone", "ShipToPhoneExt", "ShipToFax", "ShipToFaxExt", "ShipToMobile", "BillToCompany", "BillToContact", "BillToTitle", "BillToAddress1", "BillToAddress2", "BillToAddress3", "BillToCity", "BillToState", "BillToPostalCode", "BillToCountry", "BillToEmail", "BillToPhone", "BillToPhoneExt", "BillToFax", "BillToFaxExt", "BillToMobile"})
        Me.cboCustVatRefField.Location = New System.Drawing.Point(441, 111)
        Me.cboCustVatRefField.Name = "cboCustVatRefField"
        Me.cboCustVatRefField.Size = New System.Drawing.Size(159, 21)
        Me.cboCustVatRefField.TabIndex = 31
        Me.cboCustVatRefField.Tag = "VatNoRefField,String,"
        '
        'chkCustVatRefInQW
        '
        Me.chkCustVatRefInQW.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCustVatRefInQW.Location = New System.Drawing.Point(6, 113)
        Me.chkCustVatRefInQW.Name = "chkCustVatRefInQW"
        Me.chkCustVatRefInQW.Size = New System.Drawing.Size(278, 17)
        Me.chkCustVatRefInQW.TabIndex = 30
        Me.chkCustVatRefInQW.Tag = "VatRefInQW,Boolean,False"
        Me.chkCustVatRefInQW.Text = "Customer VAT No. Reference is in QuoteWerks"
        Me.chkCustVatRefInQW.UseVisualStyleBackColor = True
        '
        'chkCustWizardLoadTaxCode
        '
        Me.chkCustWizardLoadTaxCode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCustWizardLoadTaxCode.Location = New System.Drawing.Point(6, 197)
        Me.chkCustWizardLoadTaxCode.Name = "chkCustWizardLoadTaxCode"
        Me.chkCustWizardLoadTaxCode.Size = New System.Drawing.Size(278, 17)
        Me.chkCustWizardLoadTaxCode.TabIndex = 29
        Me.chkCustWizardLoadTaxCode.Tag = "CustWizardLoadTaxCode,Boolean,False"
        Me.chkCustWizardLoadTaxCode.Text = "Customer Wizard to load Default Tax Code"
        Me.chkCustWizardLoadTaxCode.UseVisualStyleBackColor = True
        '
        'chkCustWizardLoadCurrency
        '
        Me.chkCustWizardLoadCurrency.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCustWizardLoadCurrency.Location = New System.Drawing.Point(6, 223)
        Me.chkCustWizardLoadCurrency.Name = "chkCustWizardLoadCurrency"
        Me.chkCustWizardLoadCurrency.Size = New System.Drawing.Size(278, 17)
        Me.chkCustWizardLoadCurrency.TabIndex = 28
        Me.chkCustWizardLoadCurrency.Tag = "CustWizardLoadCurrency,Boolean,False"
        Me.chkCustWizardLoadCurrency.Text = "Create Customer Wizard to load Alternate Currency"
        Me.chkCustWizardLoadCurrency.UseVisualStyleBackColor = True
        '
        'nudCustNCharacterFind
        '
        Me.nudCustNCharacterFind.Location = New System.Drawing.Point(268, 52)
        Me.nudCustNCharacterFind.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudCustNCharacterFind.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCustNCharacterFind.Name = "nudCustNCharacterFind"
        Me.nudCustNCharacterFind.Size = New System.Drawing.Size(46, 20)
        Me.nudCustNCharacterFind.TabIndex = 27
        Me.nudCustNCharacterFind.Tag = "CustNCharacterFind,Integer,30"
        Me.nudCustNCharacterFind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tip.SetToolTip(Me.nudCustNCharacterFind, "Setting this value to the maximum 60 turns the 'n' character search off")
        Me.nudCustNCharacterFind.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'lblCustNCharacterFind
        '
        Me.lblCustNCharacterFind.AutoSize = True
        Me.lblCustNCharacterFind.Location = New System.Drawing.Point(6, 54)
        Me.lblCustNCharacterFind.Name = "lblCustNCharacterFind"
        Me.lblCustNCharacterFind.Size = New System.Drawing.Size(241, 13)
        Me.lblCustNCharacterFind.TabIndex = 26
        Me.lblCustNCharacterFind.Tag = ""
        Me.lblCustNCharacterFind.Text = "# characters to use in Customer 'n' character Find"
        Me.tip.SetToolTip(Me.lblCustNCharacterFind, "Setting this value to the maximum 60 turns the 'n' character search off")
        '
        'lblCustSageAccRef
        '
        Me.lblCustSageAccRef.AutoSize = True
        Me.lblCustSageAccRef.Location = New System.Drawing.Point(313, 26)
        Me.lblCustSageAccRef.Name = "lblCustSageAccRef"
        Me.lblCustSageAccRef.Size = New System.Drawing.Size(122, 13)
        Me.lblCustSageAccRef.TabIndex = 25
        Me.lblCustSageAccRef.Text = "Account Reference field"
        '
        'cboCustSageAccRef
        '
        Me.cboCustSageAccRef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustSageAccRef.FormattingEnabled = True
        Me.cboCustSageAccRef.Items.AddRange(New Object() {"CustomNumber01", "CustomNumber02", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomText11", "CustomText12", "CustomText13", "CustomText14", "CustomText15", "CustomText16", "CustomText17", "CustomText18", "CustomText19", "CustomText20", "CustomText21", "CustomText22", "CustomText23", "CustomText24", "FOB", "SoldToCompany", "SoldToContact", "SoldToTitle", "SoldToAddress1", "SoldToAddress2", "SoldToAddress3", "SoldToCity", "SoldToState", "SoldToPostalCode", "SoldToCountry", "SoldToEmail", "SoldToPhone", "SoldToPhoneExt", "SoldToFax", "SoldToFaxExt", "SoldToMobile", "ShipToCompany", "ShipToContact", "ShipToTitle", "ShipToAddress1", "ShipToAddress2", "ShipToAddress3", "ShipToCity", "ShipToState", "ShipToPostalCode", "ShipToCountry", "ShipToEmail", "ShipToPhone", "ShipToPhoneExt", "ShipToFax", "ShipToFaxExt", "ShipToMobile", "BillToCompany", "BillToContact", "BillToTitle", "BillToAddress1", "BillToAddress2", "BillToAddress3", "BillToCity", "BillToState", "BillToPostalCode", "BillToCountry", "BillToEmail", "BillToPhone", "BillToPhoneExt", "BillToFax", "BillToFaxExt", "BillToMobile"})
        Me.cboCustSageAccRef.Location = New System.Drawing.Point(441, 23)
        Me.cboCustSageAccRef.Name = "cboCustSageAccRef"
        Me.cboCustSageAccRef.Size = New System.Drawing.Size(159, 21)
        Me.cboCustSageAccRef.TabIndex = 24
        Me.cboCustSageAccRef.Tag = "SageCustAccountQWField,String,"
        '
        'chkCustSageAccRef
        '
        Me.chkCustSageAccRef.AutoSize = True
        Me.chkCustSageAccRef.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCustSageAccRef.Location = New System.Drawing.Point(6, 25)
        Me.chkCustSageAccRef.Name = "chkCustSageAccRef"
        Me.chkCustSageAccRef.Size = New System.Drawing.Size(278, 17)
        Me.chkCustSageAccRef.TabIndex = 23
        Me.chkCustSageAccRef.Tag = "SageCustAccountInQW,Boolean,False"
        Me.chkCustSageAccRef.Text = "Sage Customer Account Reference is in QuoteWerks"
        Me.chkCustSageAccRef.UseVisualStyleBackColor = True
        '
        'tabpSupplier
        '
        Me.tabpSupplier.Controls.Add(Me.grpSuppliers)
        Me.tabpSupplier.Location = New System.Drawing.Point(4, 22)
        Me.tabpSupplier.Name = "tabpSupplier"
        Me.tabpSupplier.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSupplier.Size = New System.Drawing.Size(630, 338)
        Me.tabpSupplier.TabIndex = 7
        Me.tabpSupplier.Text = "Suppliers"
        Me.tabpSupplier.UseVisualStyleBackColor = True
        '
        'grpSuppliers
        '
        Me.grpSuppliers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSuppliers.Controls.Add(Me.chkSuppInfoInSage)
        Me.grpSuppliers.Controls.Add(Me.nudSuppNCharFind)
        Me.grpSuppliers.Controls.Add(Me.lblSuppNCharFind)
        Me.grpSuppliers.Controls.Add(Me.lblSageSuppAccRef)
        Me.grpSuppliers.Controls.Add(Me.cboSageSuppAccRef)
        Me.grpSuppliers.Controls.Add(Me.chkSageSuppAccRef)
        Me.grpSuppliers.Location = New System.Drawing.Point(6, 6)
        Me.grpSuppliers.Name = "grpSuppliers"
        Me.grpSuppliers.Size = New System.Drawing.Size(618, 326)
        Me.grpSuppliers.TabIndex = 3
        Me.grpSuppliers.TabStop = False
        Me.grpSuppliers.Text = "Supplier Settings"
        '
        'chkSuppInfoInSage
        '
        Me.chkSuppInfoInSage.AutoSize = True
        Me.chkSuppInfoInSage.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppInfoInSage.Location = New System.Drawing.Point(6, 25)
        Me.chkSuppInfoInSage.Name = "chkSuppInfoInSage"
        Me.chkSuppInfoInSage.Size = New System.Drawing.Size(343, 17)
        Me.chkSuppInfoInSage.TabIndex = 0
        Me.chkSuppInfoInSage.Tag = "SageSuppAddressInSage,Boolean,False"
        Me.chkSuppInfoInSage.Text = "Supplier Address information is maintained in Sage not QuoteWerks"
        Me.chkSuppInfoInSage.UseVisualStyleBackColor = True
        '
        'nudSuppNCharFind
        '
        Me.nudSuppNCharFind.Location = New System.Drawing.Point(260, 81)
        Me.nudSuppNCharFind.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSuppNCharFind.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSuppNCharFind.Name = "nudSuppNCharFind"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
End Namespace
