Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly. WithEvents lets
    ''' methods with Handles clauses receive their events, and assigning a new instance to a field
    ''' moves those handlers to it automatically; until a field is assigned it is Nothing.
    ''' </summary>
    Friend WithEvents lblSalesOverrideHeaderBlanks As System.Windows.Forms.Label
    Friend WithEvents txtSalesOverrideItemBlanks As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesOverrideItemBlanks As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseOverrideHeaderBlanks As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseOverrideHeaderBlanks As System.Windows.Forms.Label
    Friend WithEvents txtPurchaseOverrideItemBlanks As System.Windows.Forms.TextBox
    Friend WithEvents lblPurchaseOverrideItemBlanks As System.Windows.Forms.Label
    Friend WithEvents lblShippingCostLineTypeSales As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other controls here, this combo box is declared with its plain type name, so the
    ''' file relies on System.Windows.Forms being imported at project level.
    ''' </summary>
    Friend WithEvents cboShippingCostLineTypeSales As ComboBox
    Friend WithEvents chkPromptCustomerOnHoldSales As CheckBox
    Friend WithEvents chkPromptDuplicateCustomerPOSales As CheckBox
    Friend WithEvents lblPromptDuplicateCustomerPOSales As Label
    Friend WithEvents chkSagePODeliveryAddress As CheckBox
    Friend WithEvents cboSagePODeliveryAddress As ComboBox
    ''' <summary>
    ''' A combo box column only accepts cell values found among its items; the grid raises DataError
    ''' when a cell holds anything else, so the items must be in place before the rows are filled.
    ''' </summary>
    Friend WithEvents QWDocumentType As DataGridViewComboBoxColumn
    Friend WithEvents QWStartingStatus As DataGridViewTextBoxColumn
    Friend WithEvents QWEndingStatus As DataGridViewTextBoxColumn
    Friend WithEvents SageDocumentType As DataGridViewComboBoxColumn
    ''' <summary>
    ''' Check box columns hold Boolean cell values unless ThreeState is set, in which case they hold
    ''' CheckState values. A cell in a newly added row can still hold Nothing, so code that reads
    ''' these cells must allow for that.
    ''' </summary>
    Friend WithEvents ChangeSign As DataGridViewCheckBoxColumn
    Friend WithEvents Active As DataGridViewCheckBoxColumn
    Friend WithEvents Address As DataGridViewComboBoxColumn
    Friend WithEvents DeliveryAddress As DataGridViewComboBoxColumn
    ''' <summary>
    ''' The sales and purchase column sets mirror each other: each has eight check box flags, two
    ''' comment text columns and six analysis text columns, in the same order.
    ''' </summary>
    Friend WithEvents SalesDocExclude As DataGridViewCheckBoxColumn
    Friend WithEvents SalesDocDontPrint As DataGridViewCheckBoxColumn
    Friend WithEvents SalesDocCharge As DataGridViewCheckBoxColumn
    Friend WithEvents SalesDocDiscount As DataGridViewCheckBoxColumn
    Friend WithEvents SalesDocComment As DataGridViewCheckBoxColumn
    Friend WithEvents SalesDocGroupHeader As DataGridViewCheckBoxColumn
    Friend WithEvents SalesDocSubTotal As DataGridViewCheckBoxColumn
    Friend WithEvents SalesDocRunningSubTotal As DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Text box columns store the typed string as it is; a cell that was never edited holds
    ''' Nothing.
    ''' </summary>
    Friend WithEvents SalesDocPickingListComment As DataGridViewTextBoxColumn
    Friend WithEvents SalesDocDespatchNoteComment As DataGridViewTextBoxColumn
    Friend WithEvents SalesAnalysisCode1 As DataGridViewTextBoxColumn
    Friend WithEvents SalesAnalysisCode2 As DataGridViewTextBoxColumn
    Friend WithEvents SalesAnalysisCode3 As DataGridViewTextBoxColumn
    Friend WithEvents SalesAnalysisCode4 As DataGridViewTextBoxColumn
    Friend WithEvents SalesAnalysisCode5 As DataGridViewTextBoxColumn
    Friend WithEvents SalesAnalysisCode6 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDocExclude As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocDontPrint As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocCharge As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocDiscount As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocComment As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocGroupHeader As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocSubTotal As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocRunningSubTotal As DataGridViewCheckBoxColumn
    Friend WithEvents PurchaseDocPickingListComment As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDocDespatchNoteComment As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These columns are named PurchaseDocAnalysis, not after the SalesAnalysisCode pattern. Code
    ''' that builds column names from a prefix plus a number therefore needs a different prefix for
    ''' each grid.
    ''' </summary>
    Friend WithEvents PurchaseDocAnalysis1 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDocAnalysis2 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDocAnalysis3 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDocAnalysis4 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDocAnalysis5 As DataGridViewTextBoxColumn
    Friend WithEvents PurchaseDocAnalysis6 As DataGridViewTextBoxColumn
End Class
End Namespace
