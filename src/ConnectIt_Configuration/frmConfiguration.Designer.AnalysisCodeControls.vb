Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control here is a Friend WithEvents field, so any handler with a Handles clause naming
    ''' it is attached to whatever control the field currently holds. Assigning a different control
    ''' to the field moves those handlers to the new control, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents lblProductCommentPurchase As System.Windows.Forms.Label
    Friend WithEvents cboProductDescriptionPurchase As System.Windows.Forms.ComboBox
    Friend WithEvents lblProductDescriptionPurchase As System.Windows.Forms.Label
    Friend WithEvents cboProductCodePurchase As System.Windows.Forms.ComboBox
    Friend WithEvents lblProductCodePurchase As System.Windows.Forms.Label
    Friend WithEvents tabpProductPurchaseAnalysisCodes As System.Windows.Forms.TabPage
    Friend WithEvents grpProductPurchaseAnalysisCodes As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The six purchase analysis code text boxes are declared in the order 1, 5, 4, 3, 2, 6. Field
    ''' order has no effect on where a control appears or on its tab order, so match each text box
    ''' to its label by the number at the end of the name.
    ''' </summary>
    Friend WithEvents txtPurchaseItemAnalysisCode1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseItemAnalysisCode1 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseItemAnalysisCode5 As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseItemAnalysisCode5 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseItemAnalysisCode4 As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseItemAnalysisCode4 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseItemAnalysisCode3 As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseItemAnalysisCode3 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseItemAnalysisCode2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseItemAnalysisCode2 As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseItemAnalysisCode6 As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseItemAnalysisCode6 As System.Windows.Forms.Label
    Friend WithEvents tabProductSalesDocuments As System.Windows.Forms.TabControl
    Friend WithEvents tabpProductSalesMain As System.Windows.Forms.TabPage
    Friend WithEvents tabpProductSalesAnalysisCodes As System.Windows.Forms.TabPage
    Friend WithEvents grpSalesProductAnalysisCodes As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The label for code 1 is named lblSalesItemAnalysisCode1, while the labels for codes 2 to 6
    ''' use the lblSalesLineItemAnalysis pattern. Pair each text box with its label by the trailing
    ''' number when searching or renaming.
    ''' </summary>
    Friend WithEvents txtSalesItemAnalysisCode1 As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesItemAnalysisCode1 As System.Windows.Forms.Label
    Friend WithEvents txtSalesItemAnalysisCode6 As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesLineItemAnalysis6 As System.Windows.Forms.Label
    Friend WithEvents txtSalesItemAnalysisCode5 As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesLineItemAnalysis5 As System.Windows.Forms.Label
    Friend WithEvents txtSalesItemAnalysisCode4 As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesLineItemAnalysis4 As System.Windows.Forms.Label
    Friend WithEvents txtSalesItemAnalysisCode3 As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesLineItemAnalysis3 As System.Windows.Forms.Label
    Friend WithEvents txtSalesItemAnalysisCode2 As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesLineItemAnalysis2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The requested and promised date inputs are plain TextBox controls, not date pickers, so
    ''' whatever they hold is free text with no date type enforced by the control itself.
    ''' </summary>
    Friend WithEvents txtLineItemRequestedDate As System.Windows.Forms.TextBox
    Friend WithEvents lblLineItemRequestedDate As System.Windows.Forms.Label
    Friend WithEvents chkSOAddressSelection As System.Windows.Forms.CheckBox
    Friend WithEvents txtLineItemPromisedDate As System.Windows.Forms.TextBox
    Friend WithEvents lblLineItemPromisedDate As System.Windows.Forms.Label
    Friend WithEvents tabpProductSalesAddCharge As System.Windows.Forms.TabPage
    Friend WithEvents grpSalesChargeItems As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Charge filtering uses a check box, a list text box, a separate text box for the list
    ''' separator, a note label and a check button. The separator is its own control, so it can
    ''' change independently of the list text.
    ''' </summary>
    Friend WithEvents chkChargeFiltering As System.Windows.Forms.CheckBox
    Friend WithEvents txtChargeFilteringListSeparator As System.Windows.Forms.TextBox
    Friend WithEvents lblChargeFilteringListSeparator As System.Windows.Forms.Label
    Friend WithEvents txtChargeFilteringList As System.Windows.Forms.TextBox
    Friend WithEvents lblChargeFilteringList As System.Windows.Forms.Label
    Friend WithEvents lblChargeFilteringNote As System.Windows.Forms.Label
    Friend WithEvents btnChargeFilteringCheck As System.Windows.Forms.Button
    Friend WithEvents chkTransferCountryCode As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Allowed tax rates are entered in a single TextBox, so they arrive as free text rather than
    ''' as numeric values.
    ''' </summary>
    Friend WithEvents txtAllowedTaxRates As System.Windows.Forms.TextBox
    Friend WithEvents lblAllowedTaxRates As System.Windows.Forms.Label
    Friend WithEvents tabpDocumentSales As System.Windows.Forms.TabPage
    Friend WithEvents tabpDocumentPurchase As System.Windows.Forms.TabPage
    Friend WithEvents tabAdvancedDocTrans As System.Windows.Forms.TabControl
    Friend WithEvents tabpAdvancedDocTransQuoteWerks As System.Windows.Forms.TabPage
    Friend WithEvents grpAdvancedDocTransQuoteWerks As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These four validation-suppression check boxes belong with the grpAdvancedDocTransQuoteWerks
    ''' fields. chkSuppressValidationCheckUpdatePrice is declared separately with the
    ''' grpAdvancedDocTransSageSales fields.
    ''' </summary>
    Friend WithEvents chkSuppressValidationCheckNegative As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressValidationCheckHidden As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressValidationCheckUnsupported As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressValidationCheckDirty As System.Windows.Forms.CheckBox
    Friend WithEvents tabpAdvancedDocTransSageSales As System.Windows.Forms.TabPage
    Friend WithEvents grpAdvancedDocTransSageSales As System.Windows.Forms.GroupBox
    Friend WithEvents chkSuppressValidationCheckUpdatePrice As System.Windows.Forms.CheckBox

End Class
End Namespace
