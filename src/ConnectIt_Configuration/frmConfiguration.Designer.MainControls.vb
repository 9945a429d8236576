Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so any method of this class can subscribe to this control's events with
    ''' a Handles clause. Assigning a new object to the field detaches those handlers from the old
    ''' one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents tabConfiguration As System.Windows.Forms.TabControl
    Friend WithEvents tabpSage As System.Windows.Forms.TabPage
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tabpProduct As System.Windows.Forms.TabPage
    ''' <summary>
    ''' After ShowDialog returns DialogResult.OK, FileName holds the chosen path. Reading it after a
    ''' cancel gives whatever value it already had.
    ''' </summary>
    Friend WithEvents dlgDatabase As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A single ToolTip component can serve many controls, because each control's text is
    ''' registered separately with SetToolTip.
    ''' </summary>
    Friend WithEvents tip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' SelectedPath holds the chosen folder only when ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents dlgFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents tabpCustomer As System.Windows.Forms.TabPage
    Friend WithEvents grpCustomers As System.Windows.Forms.GroupBox
    Friend WithEvents lblCustSageAccRef As System.Windows.Forms.Label
    Friend WithEvents cboCustSageAccRef As System.Windows.Forms.ComboBox
    Friend WithEvents chkCustSageAccRef As System.Windows.Forms.CheckBox
    Friend WithEvents grpSage As System.Windows.Forms.GroupBox
    Friend WithEvents cboSageVersion As System.Windows.Forms.ComboBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnTestSageConnection As System.Windows.Forms.Button
    Friend WithEvents tabpAdvanced As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Value is a Decimal kept between Minimum and Maximum. It needs an explicit conversion before
    ''' use as an integer count.
    ''' </summary>
    Friend WithEvents nudCustNCharacterFind As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCustNCharacterFind As System.Windows.Forms.Label
    Friend WithEvents tabpDocument As System.Windows.Forms.TabPage
    Friend WithEvents tabDocuments As System.Windows.Forms.TabControl
    Friend WithEvents tabpDocumentMain As System.Windows.Forms.TabPage
    Friend WithEvents grpDocumentMain As System.Windows.Forms.GroupBox
    Friend WithEvents chkSageUpdateDocDate As System.Windows.Forms.CheckBox
    Friend WithEvents lblSageCreationDateDest As System.Windows.Forms.Label
    Friend WithEvents lblSageSalesDocNumberDestination As System.Windows.Forms.Label
    Friend WithEvents cboSageCreationDateDest As System.Windows.Forms.ComboBox
    Friend WithEvents chkSageCreationDateDest As System.Windows.Forms.CheckBox
    Friend WithEvents cboSageSalesDocNumberDestination As System.Windows.Forms.ComboBox
    Friend WithEvents chkSageDocNumberTransferred As System.Windows.Forms.CheckBox
    Friend WithEvents tabpDocumentTransfer As System.Windows.Forms.TabPage
    Friend WithEvents tabpQuoteWerks As System.Windows.Forms.TabPage
    Friend WithEvents grpQuoteWerks As System.Windows.Forms.GroupBox
    Friend WithEvents lblQWDBOwner As System.Windows.Forms.Label
    Friend WithEvents lblQWEdition As System.Windows.Forms.Label
    Friend WithEvents btnTestQWConnection As System.Windows.Forms.Button
    Friend WithEvents lblQWDBName As System.Windows.Forms.Label
    Friend WithEvents lblQWPassword As System.Windows.Forms.Label
    Friend WithEvents lblQWLogon As System.Windows.Forms.Label
    Friend WithEvents lblQWServer As System.Windows.Forms.Label
    Friend WithEvents txtQWServer As System.Windows.Forms.TextBox
    Friend WithEvents txtQWDBOwner As System.Windows.Forms.TextBox
    Friend WithEvents txtQWDBName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Typed characters are shown in plain form unless PasswordChar or UseSystemPasswordChar is set
    ''' on this box.
    ''' </summary>
    Friend WithEvents txtQWPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtQWLogon As System.Windows.Forms.TextBox
    Friend WithEvents chkQWRehosted As System.Windows.Forms.CheckBox
    Friend WithEvents cboQWEdition As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' From here on, declarations use short type names. This file has no Imports, so these names
    ''' depend on the namespaces the project imports.
    ''' </summary>
    Friend WithEvents tabpSupplier As TabPage
    Friend WithEvents grpSuppliers As GroupBox
    Friend WithEvents nudSuppNCharFind As NumericUpDown
    Friend WithEvents lblSuppNCharFind As Label
    Friend WithEvents lblSageSuppAccRef As Label
    Friend WithEvents cboSageSuppAccRef As ComboBox
    Friend WithEvents chkSageSuppAccRef As CheckBox
    Friend WithEvents chkSuppInfoInSage As CheckBox
    Friend WithEvents lblSagePurchaseDocNumberDestination As Label
    Friend WithEvents cboSagePurchaseDocNumberDestination As ComboBox
    ''' <summary>
    ''' A cell still in edit mode may not have committed its typed value yet, so code that reads the
    ''' grid can see the previous value.
    ''' </summary>
    Friend WithEvents grdDocumentSettings As DataGridView
    Friend WithEvents txtSageCompany As TextBox
    Friend WithEvents lblSageCompany As Label
    ''' <summary>
    ''' This is a TabControl and is separate from the tabpAdvanced TabPage; the two names differ by
    ''' one letter.
    ''' </summary>
    Friend WithEvents tabAdvanced As TabControl
End Class
End Namespace
