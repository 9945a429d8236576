Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field below is Friend, so any code in the same assembly can reach the control. Each is
    ''' also WithEvents, so a method whose Handles clause names the field is hooked up when a
    ''' control instance is assigned to it and unhooked when the field is replaced or set to
    ''' Nothing.
    ''' </summary>
    Friend WithEvents lblWizardCustomerAccountRef As System.Windows.Forms.Label
    ''' <summary>
    ''' A new CheckBox starts unchecked until code sets Checked. While ThreeState stays False, a
    ''' click toggles it only between checked and unchecked.
    ''' </summary>
    Friend WithEvents chkWizardCustomerAccountRef As System.Windows.Forms.CheckBox
    Friend WithEvents chkDoNotAllocateStock As System.Windows.Forms.CheckBox
    Friend WithEvents chkSalesDocumentOnHold As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Until an instance is assigned, this field and every other field here is Nothing, so reading
    ''' a member such as Checked or Text first throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents tabpAdvancedDocTransSagePurchase As System.Windows.Forms.TabPage
    Friend WithEvents grpAdvancedDocTransSagePurchase As System.Windows.Forms.GroupBox
    Friend WithEvents chkSuppressValidationCheckUpdateCost As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressValidationCheckOverrideCost As System.Windows.Forms.CheckBox
    Friend WithEvents chkIgnoreSupplierOverLimit As System.Windows.Forms.CheckBox
    Friend WithEvents chkPurchaseDocumentOnHold As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A TabControl shows only the pages added to its TabPages collection, so declaring the page
    ''' fields next to it does not place them on it.
    ''' </summary>
    Friend WithEvents tabDocumentPurchase As System.Windows.Forms.TabControl
    Friend WithEvents tabpDocumentPurchaseMain As System.Windows.Forms.TabPage
    Friend WithEvents grpDocumentPurchaseMain As System.Windows.Forms.GroupBox
    Friend WithEvents chkSagePOTaxFromSageSupplier As System.Windows.Forms.CheckBox
    Friend WithEvents chkSageVendorSelect As System.Windows.Forms.CheckBox
    Friend WithEvents chkSageMultiVendorAllowed As System.Windows.Forms.CheckBox
    Friend WithEvents tabpDocumentPurchaseHeader As System.Windows.Forms.TabPage
    Friend WithEvents grpDocumentPurchaseHeader As System.Windows.Forms.GroupBox
    Friend WithEvents tabpDocumentPurchaseItem As System.Windows.Forms.TabPage
    Friend WithEvents grpDocumentPurchaseItem As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The text boxes and labels declared side by side are separate objects, and a Label's text
    ''' changes only when code sets it, whatever the neighbouring TextBox holds.
    ''' </summary>
    Friend WithEvents txtPurchaseOverrideHeaderValues As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseOverrideHeaderValues As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseOverrideHeaderFields As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseOverrideHeaderFields As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseOverrideItemValues As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseOverrideItemValues As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseOverrideItemFields As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseOverrideItemFields As System.Windows.Forms.Label
    ''' <summary>
    ''' The sales and purchase tab controls share no controls, so a handler attached to a field of
    ''' one set never fires for events raised in the other.
    ''' </summary>
    Friend WithEvents tabDocumentSales As System.Windows.Forms.TabControl
    Friend WithEvents tabpDocumentSalesMain As System.Windows.Forms.TabPage
    Friend WithEvents grpDocumentSalesMain As System.Windows.Forms.GroupBox
    Friend WithEvents txtShippingCostCodeSales As System.Windows.Forms.TextBox
    Friend WithEvents lblShippingCostCodeSales As System.Windows.Forms.Label
    Friend WithEvents txtShippingCostDescriptionSales As System.Windows.Forms.TextBox
    Friend WithEvents lblShippingCostDescriptionSales As System.Windows.Forms.Label
    Friend WithEvents chkTransferShippingCostSales As System.Windows.Forms.CheckBox
    Friend WithEvents chkPromptCreditLimitSales As System.Windows.Forms.CheckBox
    Friend WithEvents chkDefaultSupplyFromQuoteWerks As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' While nothing is chosen, a ComboBox has SelectedIndex -1 and SelectedItem is Nothing, so
    ''' code reading it must handle that case.
    ''' </summary>
    Friend WithEvents cboDefaultSupplyFromQuoteWerks As System.Windows.Forms.ComboBox
    Friend WithEvents cboSagePriorityFromQuoteWerks As System.Windows.Forms.ComboBox
    Friend WithEvents chkSagePriorityFromSageCustomer As System.Windows.Forms.CheckBox
    Friend WithEvents chkSageSOTaxFromSageCustomer As System.Windows.Forms.CheckBox
    Friend WithEvents chkSageSOQWExchangeRate As System.Windows.Forms.CheckBox
    Friend WithEvents tabpDocumentSalesHeader As System.Windows.Forms.TabPage
    Friend WithEvents grpDocumentSalesHeader As System.Windows.Forms.GroupBox
    Friend WithEvents txtSalesOverrideHeaderValues As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesOverrideHeaderValues As System.Windows.Forms.Label
    Friend WithEvents txtSalesOverrideHeaderFields As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesOverrideHeaderFields As System.Windows.Forms.Label
    Friend WithEvents tabpDocumentSalesItem As System.Windows.Forms.TabPage
    Friend WithEvents grpDocumentSalesItem As System.Windows.Forms.GroupBox
    Friend WithEvents txtSalesOverrideItemValues As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesOverrideItemValues As System.Windows.Forms.Label
    Friend WithEvents txtSalesOverrideItemFields As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesOverrideItemFields As System.Windows.Forms.Label
    ''' <summary>
    ''' Each test button raises Click only to handlers whose Handles clause names this exact field.
    ''' Renaming the field means renaming it in every such clause.
    ''' </summary>
    Friend WithEvents btnDocumentSalesItemTest As System.Windows.Forms.Button
    Friend WithEvents btnDocumentSalesHeaderTest As System.Windows.Forms.Button
    Friend WithEvents btnDocumentPurchaseHeaderTest As System.Windows.Forms.Button
    Friend WithEvents btnDocumentPurchaseItemTest As System.Windows.Forms.Button
    ''' <summary>
    ''' The compiler resolves Handles clauses and Friend references by field name, so removing or
    ''' renaming this field, like any field here, breaks every place in the assembly that names it.
    ''' </summary>
    Friend WithEvents txtSalesOverrideHeaderBlanks As System.Windows.Forms.TextBox
End Class
End Namespace
