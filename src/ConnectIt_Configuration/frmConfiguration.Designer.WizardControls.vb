Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these controls WithEvents lets methods of this partial class attach to their
    ''' events through Handles clauses. Assigning a different control to one of these fields moves
    ''' those handlers from the old instance to the new one, so swapping a control keeps its event
    ''' wiring. Friend access means any code in the same assembly can reach each control directly.
    ''' </summary>
    Friend WithEvents chkSuppressValidationCheckOverridePrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkOverrideNoFreeStock As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressCustomerOnHoldError As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressItemNotAvailable As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each requested or promised date combo box is declared next to a label with the same name
    ''' suffix. Nothing in these declarations links the two, so keep both names in step when
    ''' renaming.
    ''' </summary>
    Friend WithEvents cboLineItemRequestedDateBlank As System.Windows.Forms.ComboBox
    Friend WithEvents lblLineItemRequestedDateBlank As System.Windows.Forms.Label
    Friend WithEvents cboLineItemPromisedDateBlank As System.Windows.Forms.ComboBox
    Friend WithEvents lblLineItemPromisedDateBlank As System.Windows.Forms.Label
    Friend WithEvents chkPromisedDeliveryLineItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkRequestedDeliveryLineItem As System.Windows.Forms.CheckBox
    Friend WithEvents txtLineItemWarehouse As System.Windows.Forms.TextBox
    Friend WithEvents lblLineItemWarehouse As System.Windows.Forms.Label
    Friend WithEvents chkSuppressDeliveryDatePast As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These fields only hold references. Which TabControl or GroupBox shows a page or control
    ''' depends on Controls collections, not on the order of these declarations.
    ''' </summary>
    Friend WithEvents tabpAdvancedTools As System.Windows.Forms.TabPage
    Friend WithEvents grpAdvancedWizardsToolsSage As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The delete-document controls are a button, a type combo box, a field combo box and a value
    ''' text box. Only these fields tie them together, not any grouping in the declarations.
    ''' </summary>
    Friend WithEvents btnDeleteDocument As System.Windows.Forms.Button
    Friend WithEvents cboDeleteDocumentType As System.Windows.Forms.ComboBox
    Friend WithEvents lblDeleteDocument As System.Windows.Forms.Label
    Friend WithEvents txtDeleteDocumentValue As System.Windows.Forms.TextBox
    Friend WithEvents cboDeleteDocumentField As System.Windows.Forms.ComboBox
    Friend WithEvents lblDeleteNotes As System.Windows.Forms.Label
    Friend WithEvents tabAdvancedWizards As System.Windows.Forms.TabControl
    Friend WithEvents tabpAdvancedWizCustomer As System.Windows.Forms.TabPage
    Friend WithEvents grpAdvancedWizardsCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents txtCustomerCountryCode As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerCountryCode As System.Windows.Forms.Label
    Friend WithEvents tabpAdvancedWizSupplier As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The customer, supplier and product groups each declare the same set: a test button, a values
    ''' text box and a fields text box, each text box with its label. The sets differ only by the
    ''' Cust, Supp and Prod suffix, so keep the three in step when one changes.
    ''' </summary>
    Friend WithEvents btnWizardOverrideTestCust As System.Windows.Forms.Button
    Friend WithEvents txtWizardOverrideValuesCust As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardOverrideValuesCust As System.Windows.Forms.Label
    Friend WithEvents txtWizardOverrideFieldsCust As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardOverrideFieldsCust As System.Windows.Forms.Label
    Friend WithEvents grpAdvancedWizardsSupplier As System.Windows.Forms.GroupBox
    Friend WithEvents btnWizardOverrideTestSupp As System.Windows.Forms.Button
    Friend WithEvents txtWizardOverrideValuesSupp As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardOverrideValuesSupp As System.Windows.Forms.Label
    Friend WithEvents txtWizardOverrideFieldsSupp As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardOverrideFieldsSupp As System.Windows.Forms.Label
    Friend WithEvents txtSupplierCountryCode As System.Windows.Forms.TextBox
    Friend WithEvents lblSupplierCountryCode As System.Windows.Forms.Label
    Friend WithEvents tabpAdvancedWizProduct As System.Windows.Forms.TabPage
    Friend WithEvents grpAdvancedWizProdOverride As System.Windows.Forms.GroupBox
    Friend WithEvents btnWizardOverrideTestProd As System.Windows.Forms.Button
    Friend WithEvents txtWizardOverrideValuesProd As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardOverrideValuesProd As System.Windows.Forms.Label
    Friend WithEvents txtWizardOverrideFieldsProd As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardOverrideFieldsProd As System.Windows.Forms.Label
    Friend WithEvents grpAdvancedWizProdPrompts As System.Windows.Forms.GroupBox
    Friend WithEvents chkSageSuppressTooLong As System.Windows.Forms.CheckBox
    Friend WithEvents chkSageSuppressDescNonStd As System.Windows.Forms.CheckBox
    Friend WithEvents chkSageSuppressCodeExists As System.Windows.Forms.CheckBox
    Friend WithEvents txtWizardProductWarehouseCode As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardProductWarehouseCode As System.Windows.Forms.Label
    Friend WithEvents txtWizardProductWarehouseBin As System.Windows.Forms.TextBox
    Friend WithEvents lblWizardProductWarehouseBin As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown exposes its Value as a Decimal held between its Minimum and Maximum, so
    ''' treating it as a whole tax code needs a conversion. The N and Y inputs share the single
    ''' label declared after them.
    ''' </summary>
    Friend WithEvents nudWizardProductTaxCodeN As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudWizardProductTaxCodeY As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblWizardProductTaxCode As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike most inputs here, the seed, format and plain account reference text boxes have no
    ''' matching label field among these declarations.
    ''' </summary>
    Friend WithEvents txtWizardCustomerAccountRefSeed As System.Windows.Forms.TextBox
    Friend WithEvents txtWizardCustomerAccountRefFormat As System.Windows.Forms.TextBox
    Friend WithEvents txtWizardCustomerAccountRef As System.Windows.Forms.TextBox
End Class
End Namespace
