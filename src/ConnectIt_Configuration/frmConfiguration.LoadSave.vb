' Runs the configuration window. On load it opens two XML-backed Settings objects and passes each
' group box to the main one's GetOptions. It binds the document grid to the second one's data set
' and fills the tax code combos from Sage. Save runs CheckEntries, passes the same groups in the
' same order to SetOptions, then stores both objects. SetControlStates enables, disables and
' resets dependent controls from the current check box and combo values, and every change handler
' calls it. It does nothing until pblnConfigLoaded is set at the end of a successful load.
Imports hit.Shared.General
Imports hit.Sage200

Imports System.Configuration

Namespace ConnectIt_Configuration
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region



#Region "Form Related Functions/Subs"

#Region "Form Load"
    ''' <summary>
    ''' Loads every option group, then turns on SetControlStates. The splash is closed whether
    ''' loading succeeds or fails.
    ''' </summary>
    Private Sub frmConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Declared outside the Try so the Catch can still close the splash if loading stops
        ' partway through.
        Dim scrSplash As Splash = Nothing
        Try
            Cursor = Cursors.AppStarting
            scrSplash = New Splash
            scrSplash.Show()
            scrSplash.Update()
            Me.Text = String.Format(Me.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)


            'Load the settings from the XML File
            pobjConfigMain = New Settings(If(String.IsNullOrEmpty(ConfigurationManager.AppSettings("ConfigFileNameMain")), My.Application.Info.DirectoryPath & "\cit_main.xml", ConfigurationManager.AppSettings("ConfigFileNameMain")), True)
            ' Uses the same rule as the main file: a missing or empty app setting falls back to a
            ' file in the executable's directory, otherwise the configured path is used as given.
            pobjConfigDoc = New Settings(If(String.IsNullOrEmpty(ConfigurationManager.AppSettings("ConfigFileNameDoc")), My.Application.Info.DirectoryPath & "\cit_doc.xml", ConfigurationManager.AppSettings("ConfigFileNameDoc")), True)

            'SETTINGS
            'Sage
            pobjConfigMain.GetOptions(grpSage)
            ' Connects to Sage with txtSageCompany.Text as it stands at this point. Because
            ' pblnConfigLoaded is still False, it loads the codes whether or not
            ' chkEnableEuroTaxCode is ticked. It reports its own errors and does not rethrow, so
            ' loading carries on.
            LoadTaxDropDowns()

            'QuoteWerks
            pobjConfigMain.GetOptions(grpQuoteWerks)

            'Customer
            pobjConfigMain.GetOptions(grpCustomers)

            'Suppliers
            pobjConfigMain.GetOptions(grpSuppliers)

            'Products/Sales Charges
            pobjConfigMain.GetOptions(grpProductSales)

            'Products/Sales Charges - Sales Product Analysis Codes
            pobjConfigMain.GetOptions(grpSalesProductAnalysisCodes)

            'Products/Sales Charges - Sales Charge Item Codes
            pobjConfigMain.GetOptions(grpSalesChargeItems)

            'Products/Purhcase Charges
            pobjConfigMain.GetOptions(grpProductPurchaseMain)

            'Products/Sales Charges
            pobjConfigMain.GetOptions(grpProductPurchaseAnalysisCodes)

            'Product All
            pobjConfigMain.GetOptions(grpProductAll)

            'Documents General
            pobjConfigMain.GetOptions(grpDocumentMain)

            'Documents Sage Defaults Sales
            pobjConfigMain.GetOptions(grpDocumentSageDefaultsSales)

            'Documents Sage Defaults General
            pobjConfigMain.GetOptions(grpDocumentSageDefaultsGeneral)

            'Documents Sales
            pobjConfigMain.GetOptions(grpDocumentSalesMain)
            ' Each GetOptions call here has a matching SetOptions call in btnSave_Click. A group
            ' added on one side needs the other too, or its values are read but never written
            ' back, or written without being loaded.
            pobjConfigMain.GetOptions(grpDocumentSalesHeader)
            pobjConfigMain.GetOptions(grpDocumentSalesItem)

            'Documents Purchase
            pobjConfigMain.GetOptions(grpDocumentPurchaseMain)
            pobjConfigMain.GetOptions(grpDocumentPurchaseHeader)
            pobjConfigMain.GetOptions(grpDocumentPurchaseItem)

            'Advanced Settings
            'Document transfer line items from QuoteWerks
            pobjConfigMain.GetOptions(grpAdvancedDocTransQuoteWerks)

            'Document transfer sales line items to Sage200
            pobjConfigMain.GetOptions(grpAdvancedDocTransSageSales)

            'Document transfer purchase line items to Sage200
            pobjConfigMain.GetOptions(grpAdvancedDocTransSagePurchase)

            'Wizard - Create or Update Customer
            pobjConfigMain.GetOptions(grpAdvancedWizardsCustomer)

            'Wizard - Create or Update Supplier
            pobjConfigMain.GetOptions(grpAdvancedWizardsSupplier)

            'Wizard - Prompt for Product, Charge or Supplier Product Code
            pobjConfigMain.GetOptions(grpAdvancedWizProdPrompts)

            'Wizard - Override field values taken from QW for Add/Update Product, Charge or Supplier Product Code
            pobjConfigMain.GetOptions(grpAdvancedWizProdOverride)

            'Document Options
            grdDocumentSettings.DataSource = pobjConfigDoc.DS
            ' The grid edits the "Document" table of pobjConfigDoc.DS directly, so saving only
            ' needs pobjConfigDoc.Store and no SetOptions calls for documents.
            grdDocumentSettings.DataMember = "Document"

            ' Set only after every group has been loaded. Until then SetControlStates and the
            ' company LostFocus handler do nothing, so change events raised while options are
            ' being filled in cannot clear or default their values. If loading fails it stays
            ' False, and those handlers keep doing nothing; Save is then disabled, so the groups
            ' never loaded cannot write their designer defaults over the stored options.
            pblnConfigLoaded = True
            ' Set to Nothing after closing so the Catch below cannot close it a second time.
            scrSplash.Close()
            scrSplash = Nothing
        Catch ex As Exception
            ' scrSplash is still Nothing if the Splash constructor itself threw.
            If scrSplash IsNot Nothing Then scrSplash.Close()
            btnSave.Enabled = False
            pobjUM.ErrorMessage("An error occurred starting the ConnectIt Configuration utility." & ControlChars.CrLf & ControlChars.CrLf & ex.Message)
        Finally
            ' On success this is the first pass with pblnConfigLoaded True, so dependent controls
            ' are brought into line with the loaded values. After a failure it returns without
            ' changing anything.
            SetControlStates()
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Save Button"
    ''' <summary>
    ''' Nothing is written unless CheckEntries passes. If it fails, the user has already seen a
    ''' message for each problem and the form stays open for correction.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'If all entries are okay Then save the information
        pblnDisplayGridError = True
        If CheckEntries() Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ' Validate commits any edit still pending in the focused control, such as a grid
                ' cell or text box, before the groups are read.
                Me.Validate()

                'SETTINGS
                'Sage
                pobjConfigMain.SetOptions(grpSage)

                'QuoteWerks
                pobjConfigMain.SetOptions(grpQuoteWerks)

                'Customer
                pobjConfigMain.SetOptions(grpCustomers)

                'Suppliers
                pobjConfigMain.SetOptions(grpSuppliers)

                'Products/Sales Charges
                pobjConfigMain.SetOptions(grpProductSales)

                'Products/Sales Charges - Sales Product Analysis Codes
                pobjConfigMain.SetOptions(grpSalesProductAnalysisCodes)

                'Products/Sales Charges - Sales Charge Item Codes
                pobjConfigMain.SetOptions(grpSalesChargeItems)

                'Products/Purhcase Charges
                pobjConfigMain.SetOptions(grpProductPurchaseMain)

                'Products/Sales Charges
                pobjConfigMain.SetOptions(grpProductPurchaseAnalysisCodes)

                'Product All
                pobjConfigMain.SetOptions(grpProductAll)

                'Documents General
                pobjConfigMain.SetOptions(grpDocumentMain)

                'Documents Sage Defaults Sales
                pobjConfigMain.SetOptions(grpDocumentSageDefaultsSales)

                'Documents Sage Defaults General
                pobjConfigMain.SetOptions(grpDocumentSageDefaultsGeneral)

                'Documents Sales
                pobjConfigMain.SetOptions(grpDocumentSalesMain)
                pobjConfigMain.SetOptions(grpDocumentSalesHeader)
                pobjConfigMain.SetOptions(grpDocumentSalesItem)

                'Documents Purchase
                pobjConfigMain.SetOptions(grpDocumentPurchaseMain)
                pobjConfigMain.SetOptions(grpDocumentPurchaseHeader)
                pobjConfigMain.SetOptions(grpDocumentPurchaseItem)

                'Advanced Settings
                'Document transfer line items from QuoteWerks
                pobjConfigMain.SetOptions(grpAdvancedDocTransQuoteWerks)

                'Document transfer sales line items to Sage200
                pobjConfigMain.SetOptions(grpAdvancedDocTransSageSales)

                'Document transfer purchase line items to Sage200
                pobjConfigMain.SetOptions(grpAdvancedDocTransSagePurchase)

                'Wizard - Create or Update Customer
                pobjConfigMain.SetOptions(grpAdvancedWizardsCustomer)

                'Wizard - Create or Update Supplier
                pobjConfigMain.SetOptions(grpAdvancedWizardsSupplier)

                'Wizard - Prompt for Product, Charge or Supplier Product Code
                pobjConfigMain.SetOptions(grpAdvancedWizProdPrompts)

                'Wizard - Override field values taken from QW for Add/Update Product, Charge or Supplier Product Code
                pobjConfigMain.SetOptions(grpAdvancedWizProdOverride)

                'Save the information
                pobjConfigMain.Store()
                ' Both stores run only after every SetOptions call has succeeded. If the main
                ' store succeeds and this one throws, the main file has already been written when
                ' the error is shown.
                pobjConfigDoc.Store()
                ' Re-applied so the dependent controls reflect the values just saved.
                SetControlStates()
                pobjUM.InformationMessage("Configuration saved ok!")
            Catch ex As Exception
                ' The entered values stay on the form, so the user can correct them and save
                ' again.
                pobjUM.ErrorMessage("Failed to save information from Configuration screen." & ControlChars.CrLf & "Please check the information entered and try again." & ControlChars.CrLf & ControlChars.CrLf & ex.Message)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
#End Region

#Region "Close Button"
    ''' <summary>
    ''' Closes without saving; changes not yet saved through btnSave are not written.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'close the form
        Me.Close()
    End Sub
#End Region


#Region "Asneeded Subs/Func"
    ''' <summary>
    ''' Runs every check instead of stopping at the first, so each problem gets its own message. It
    ''' returns True only if none failed. For example, with chkSageDocNumberTransferred ticked and
    ''' both destination combos blank and enabled, two messages are shown and False is returned.
    ''' </summary>
    Private Function CheckEntries() As Boolean
        'Checks to see if all necessary configuration items have been selected
        'It will return a false if anything is incorrect
        Dim blnChecksOk As Boolean = True

        If chkSageDocNumberTransferred.Checked Then
            'Check that if the transfer of the Document Number has been chosen then the destination field has been entered.
            If cboSageSalesDocNumberDestination.Text = "" Then
                blnChecksOk = False
                pobjUM.ErrorMessage("The field name for the Sage Sales Document Number destination has not been entered." & ControlChars.CrLf & ControlChars.CrLf & "Please enter a field name or deselect the '" & chkSageDocNumberTransferred.Text & "' tick box.")
            End If
            ' SetControlStates enables this combo together with the sales one whenever
            ' chkSageDocNumberTransferred is ticked, so the purchase destination is checked only
            ' in that state.
            If cboSagePurchaseDocNumberDestination.Enabled Then
                If cboSagePurchaseDocNumberDestination.Text = "" Then
                    blnChecksOk = False
                    pobjUM.ErrorMessage("The field name for the Sage Purchase Document Number destination has not been entered." _
                                        & ControlChars.CrLf & ControlChars.CrLf & "Please enter a field name or deselect the '" & chkSageDocNumberTransferred.Text & "' tick box.")
                End If
            End If
        End If

        ' Independent of the document-number check above. The destination text is compared exactly
        ' with the two names, so "CustomNumber02" with the box ticked reports an error and makes
        ' the result False.
        If chkSageMultiVendorAllowed.Checked Then
            'Check that if the destination field is not a numeric field
            If cboSagePurchaseDocNumberDestination.Text = "CustomNumber01" _
                Or cboSagePurchaseDocNumberDestination.Text = "CustomNumber02" Then
                blnChecksOk = False
                pobjUM.ErrorMessage("The field for the Sage Purchase Document Number destination cannot be a numeric field as the '" & chkSageMultiVendorAllowed.Text & "' tick box has been selected." _
                    & ControlChars.CrLf & ControlChars.CrLf & "Please select a text field name or deselect the '" & chkSageMultiVendorAllowed.Text & "' tick box.")
            End If
        End If
        ' False if any check above failed; a single failure is enough.
        Return blnChecksOk
    End Function

#End Region


#Region "ControlStates"

    ''' <summary>
    ''' TextboxChanged and RadioCheckedChanged have no Handles clause, so they run only for events
    ''' attached to them with AddHandler.
    ''' </summary>
    Private Sub TextboxChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlStates()
    End Sub
    ''' <summary>
    ''' A check box read by SetControlStates must be listed here, or have its own handler, for its
    ''' change to be applied at once rather than on the next unrelated change.
    ''' </summary>
    Private Sub CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCustSageAccRef.CheckedChanged, chkSageCreationDateDest.CheckedChanged, chkSageDocNumberTransferred.CheckedChanged, chkQWRehosted.CheckedChanged, chkSageSuppAccRef.CheckedChanged, chkProductNotExistAllowed.CheckedChanged, chkChargeNotExistAllowed.CheckedChanged, chkChargeFiltering.CheckedChanged, chkSuppressValidationCheckUpdatePrice.CheckedChanged, chkSuppressCustomerOnHoldError.CheckedChanged, chkPromisedDeliveryLineItem.CheckedChanged, chkRequestedDeliveryLineItem.CheckedChanged, chkSuppressValidationCheckUpdateCost.CheckedChanged, chkIgnoreSupplierOverLimit.CheckedChanged, chkTransferShippingCostSales.CheckedChanged, chkDefaultSupplyFromQuoteWerks.CheckedChanged, chkSagePriorityFromSageCustomer.CheckedChanged, chkSagePODeliveryAddress.CheckedChanged
        SetControlStates()
    End Sub
    Private Sub RadioCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlStates()
    End Sub
    ''' <summary>
    ''' cboQWEdition drives whether chkQWRehosted can be used; both combos simply recompute every
    ''' state.
    ''' </summary>
    Private Sub ComboSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSageVersion.SelectedIndexChanged, cboQWEdition.SelectedIndexChanged
        SetControlStates()
    End Sub
    ''' <summary>
    ''' Recomputes every dependent state from scratch, so calling it repeatedly gives the same
    ''' result. Setting Checked or SelectedIndex here can raise change events that run it again. For
    ''' example, switching away from Corporate clears chkQWRehosted, whose handler re-enters and
    ''' empties the QuoteWerks connection boxes. The nested pass sees settled values and changes
    ''' nothing further.
    ''' </summary>
    Private Sub SetControlStates()
        'Sets the visibility states of the various text boxes depending on the values of the checkboxes

        If pblnConfigLoaded = True Then
            If chkSageCompanyUserSelect.Checked Then
                lblSageCompany.Text = "Default Company"
            Else
                lblSageCompany.Text = "Company"
            End If

            ' Only the exact text "Corporate" enables the rehost option. Any other edition clears
            ' and locks it.
            If cboQWEdition.Text = "Corporate" Then
                chkQWRehosted.Enabled = True
            Else
                chkQWRehosted.Enabled = False
                chkQWRehosted.Checked = False
            End If

            ' Clearing the rehost option empties the five QuoteWerks connection boxes, so their
            ' old values are gone from the form.
            If chkQWRehosted.Checked Then
                lblQWServer.Enabled = True
                txtQWServer.Enabled = True
                lblQWLogon.Enabled = True
                txtQWLogon.Enabled = True
                lblQWPassword.Enabled = True
                txtQWPassword.Enabled = True
                lblQWDBName.Enabled = True
                txtQWDBName.Enabled = True
                lblQWDBOwner.Enabled = True
                txtQWDBOwner.Enabled = True
            Else
                lblQWServer.Enabled = False
                txtQWServer.Enabled = False
                txtQWServer.Text = ""
                lblQWLogon.Enabled = False
                txtQWLogon.Enabled = False
                txtQWLogon.Text = ""
                lblQWPassword.Enabled = False
                txtQWPassword.Enabled = False
                txtQWPassword.Text = ""
                lblQWDBName.Enabled = False
                txtQWDBName.Enabled = False
                txtQWDBName.Text = ""
                lblQWDBOwner.Enabled = False
                txtQWDBOwner.Enabled = False
                txtQWDBOwner.Text = ""
            End If

            ' This pattern is shared by the combos below. Ticking enables the combo and, if
            ' nothing is selected, picks index 0 so a value exists. Clearing disables it and sets
            ' SelectedIndex to -1. Setting index 0 requires the combo to hold at least one item.
            If chkSageSuppAccRef.Checked Then
                lblSageSuppAccRef.Enabled = True
                cboSageSuppAccRef.Enabled = True
                If cboSageSuppAccRef.SelectedIndex = -1 Then
                    cboSageSuppAccRef.SelectedIndex = 0
                End If
            Else
                lblSageSuppAccRef.Enabled = False
                cboSageSuppAccRef.Enabled = False
                cboSageSuppAccRef.SelectedIndex = -1
            End If

            ' One check box governs both the sales and purchase destination combos. CheckEntries
            ' relies on this when it checks the purchase combo only while it is enabled.
            If chkSageDocNumberTransferred.Checked Then
                lblSageSalesDocNumberDestination.Enabled = True
                cboSageSalesDocNumberDestination.Enabled = True
                If cboSageSalesDocNumberDestination.SelectedIndex = -1 Then
                    cboSageSalesDocNumberDestination.SelectedIndex = 0
                End If
                lblSagePurchaseDocNumberDestination.Enabled = True
                cboSagePurchaseDocNumberDestination.Enabled = True
                If cboSagePurchaseDocNumberDestination.SelectedIndex = -1 Then
                    cboSagePurchaseDocNumberDestination.SelectedIndex = 0
                End If
            Else
                lblSageSalesDocNumberDestination.Enabled = False
                cboSageSalesDocNumberDestination.Enabled = False
                cboSageSalesDocNumberDestination.SelectedIndex = -1
                lblSagePurchaseDocNumberDestination.Enabled = False
                cboSagePurchaseDocNumberDestination.Enabled = False
                cboSagePurchaseDocNumberDestination.SelectedIndex = -1
            End If

            If chkSageCreationDateDest.Checked Then
                lblSageCreationDateDest.Enabled = True
                cboSageCreationDateDest.Enabled = True
                If cboSageCreationDateDest.SelectedIndex = -1 Then
                    cboSageCreationDateDest.SelectedIndex = 0
                End If
            Else
                lblSageCreationDateDest.Enabled = False
                cboSageCreationDateDest.Enabled = False
                cboSageCreationDateDest.SelectedIndex = -1
            End If

            If chkCustSageAccRef.Checked Then
                lblCustSageAccRef.Enabled = True
                cboCustSageAccRef.Enabled = True
                If cboCustSageAccRef.SelectedIndex = -1 Then
                    cboCustSageAccRef.SelectedIndex = 0
                End If
            Else
                lblCustSageAccRef.Enabled = False
                cboCustSageAccRef.Enabled = False
                cboCustSageAccRef.SelectedIndex = -1
            End If

            ' Unlike the QuoteWerks boxes, the default code text boxes keep their text when
            ' disabled.
            If chkProductNotExistAllowed.Checked Then
                lblProductDefaultCodeTaxable.Enabled = True
                txtProductDefaultCodeTaxable.Enabled = True
                lblProductDefaultCodeNonTaxable.Enabled = True
                txtProductDefaultCodeNonTaxable.Enabled = True
            Else
                lblProductDefaultCodeTaxable.Enabled = False
                txtProductDefaultCodeTaxable.Enabled = False
                lblProductDefaultCodeNonTaxable.Enabled = False
                txtProductDefaultCodeNonTaxable.Enabled = False
            End If

            If chkChargeNotExistAllowed.Checked Then
                lblChargeDefaultCodeTaxable.Enabled = True
                txtChargeDefaultCodeTaxable.Enabled = True
                lblChargeDefaultCodeNonTaxable.Enabled = True
                txtChargeDefaultCodeNonTaxable.Enabled = True
            Else
                lblChargeDefaultCodeTaxable.Enabled = False
                txtChargeDefaultCodeTaxable.Enabled = False
                lblChargeDefaultCodeNonTaxable.Enabled = False
                txtChargeDefaultCodeNonTaxable.Enabled = False
            End If

            ' The dependent check box is cleared before it is disabled, so a locked box can never
            ' remain ticked. The next three pairs follow the same rule.
            If chkSuppressCustomerOnHoldError.Checked Then
                chkSalesDocumentOnHold.Enabled = True
            Else
                chkSalesDocumentOnHold.Checked = False
                chkSalesDocumentOnHold.Enabled = False
            End If

            If chkSuppressValidationCheckUpdatePrice.Checked Then
                chkSuppressValidationCheckOverridePrice.Enabled = True
            Else
                chkSuppressValidationCheckOverridePrice.Checked = False
                chkSuppressValidationCheckOverridePrice.Enabled = False
            End If

            If chkIgnoreSupplierOverLimit.Checked Then
                chkPurchaseDocumentOnHold.Enabled = True
            Else
                chkPurchaseDocumentOnHold.Checked = False
                chkPurchaseDocumentOnHold.Enabled = False
            End If

            If chkSuppressValidationCheckUpdateCost.Checked Then
                chkSuppressValidationCheckOverrideCost.Enabled = True
            Else
                chkSuppressValidationCheckOverrideCost.Checked = False
                chkSuppressValidationCheckOverrideCost.Enabled = False
            End If

            If chkEnableEuroTaxCode.Checked Then
                ' If the tax codes failed to load, the combos are not enabled, so an empty list
                ' cannot be offered. The block below gives the same result.
                If pblnTaxLoaded Then
                    cboEuroTaxCode.Enabled = True
                    cboZeroRatedTaxCode.Enabled = True
                End If
            Else
                cboEuroTaxCode.Enabled = False
                cboZeroRatedTaxCode.Enabled = False
            End If

            ' This block runs after the chkEnableEuroTaxCode block above. With chkCustVatRefInQW
            ' ticked, the tax combos keep the state that block gives them.
            If chkCustVatRefInQW.Checked Then
                cboCustVatRefField.Enabled = True
                chkCustWizardLoadTaxCode.Enabled = True
                chkEnableEuroTaxCode.Enabled = True
                cboEuroTaxCode.Enabled = chkEnableEuroTaxCode.Checked And pblnTaxLoaded
                cboZeroRatedTaxCode.Enabled = chkEnableEuroTaxCode.Checked And pblnTaxLoaded
            Else
                cboCustVatRefField.Enabled = False
                chkCustWizardLoadTaxCode.Enabled = False
                ' Without the VAT reference option, the euro tax option is forced off and locked,
                ' and both tax combos are locked with it.
                chkEnableEuroTaxCode.Checked = False
                chkEnableEuroTaxCode.Enabled = False
                cboEuroTaxCode.Enabled = False
                cboZeroRatedTaxCode.Enabled = False
            End If

            pblnDisplayGridError = True

            If chkChargeFiltering.Checked Then
                txtChargeFilteringListSeparator.Enabled = True
                txtChargeFilteringList.Enabled = True
                btnChargeFilteringCheck.Enabled = True
            Else
                txtChargeFilteringListSeparator.Enabled = False
                txtChargeFilteringList.Enabled = False
                btnChargeFilteringCheck.Enabled = False
            End If

            ' The sense is inverted here: ticking disables and empties the date box and locks its
            ' blank-handling combo. Clearing re-enables them without restoring the old text.
            If chkPromisedDeliveryLineItem.Checked Then
                lblLineItemPromisedDate.Enabled = False
                txtLineItemPromisedDate.Text = ""
                txtLineItemPromisedDate.Enabled = False
                lblLineItemPromisedDateBlank.Enabled = False
                cboLineItemPromisedDateBlank.Enabled = False
            Else
                lblLineItemPromisedDate.Enabled = True
                txtLineItemPromisedDate.Enabled = True
                lblLineItemPromisedDateBlank.Enabled = True
                cboLineItemPromisedDateBlank.Enabled = True
            End If

            If chkRequestedDeliveryLineItem.Checked Then
                lblLineItemRequestedDate.Enabled = False
                txtLineItemRequestedDate.Text = ""
                txtLineItemRequestedDate.Enabled = False
                lblLineItemRequestedDateBlank.Enabled = False
                cboLineItemRequestedDateBlank.Enabled = False
            Else
                lblLineItemRequestedDate.Enabled = True
                txtLineItemRequestedDate.Enabled = True
                lblLineItemRequestedDateBlank.Enabled = True
                cboLineItemRequestedDateBlank.Enabled = True
            End If

            ' Follows the same tick-selects-first, clear-selects-none pattern as the combos above.
            If chkDefaultSupplyFromQuoteWerks.Checked Then
                cboDefaultSupplyFromQuoteWerks.Enabled = True
                If cboDefaultSupplyFromQuoteWerks.SelectedIndex = -1 Then
                    cboDefaultSupplyFromQuoteWerks.SelectedIndex = 0
                End If
            Else
                cboDefaultSupplyFromQuoteWerks.Enabled = False
                cboDefaultSupplyFromQuoteWerks.SelectedIndex = -1
            End If

            If chkSagePriorityFromSageCustomer.Checked Then
                cboSagePriorityFromQuoteWerks.Enabled = True
                If cboSagePriorityFromQuoteWerks.SelectedIndex = -1 Then
                    cboSagePriorityFromQuoteWerks.SelectedIndex = 0
                End If
            Else
                cboSagePriorityFromQuoteWerks.Enabled = False
                cboSagePriorityFromQuoteWerks.SelectedIndex = -1
            End If

            ' These controls follow the check box directly. Their values are neither cleared nor
            ' defaulted when disabled.
            lblShippingCostLineTypeSales.Enabled = chkTransferShippingCostSales.Checked
            cboShippingCostLineTypeSales.Enabled = chkTransferShippingCostSales.Checked
            lblShippingCostCodeSales.Enabled = chkTransferShippingCostSales.Checked
            txtShippingCostCodeSales.Enabled = chkTransferShippingCostSales.Checked
            lblShippingCostDescriptionSales.Enabled = chkTransferShippingCostSales.Checked
            txtShippingCostDescriptionSales.Enabled = chkTransferShippingCostSales.Checked
            cboSagePODeliveryAddress.Enabled = chkSagePODeliveryAddress.Checked
        End If
    End Sub


    ''' <summary>
    ''' The tax codes are reloaded once when the company box is left, not on each keystroke, so Sage
    ''' is not connected to per character.
    ''' </summary>
    Private Sub txtSageCompany_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSageCompany.LostFocus
        ' Before loading finishes this does nothing, because the load handler calls
        ' LoadTaxDropDowns itself at the right point.
        If pblnConfigLoaded Then LoadTaxDropDowns()
    End Sub

    ''' <summary>
    ''' During loading it runs unconditionally; afterwards it runs only while chkEnableEuroTaxCode
    ''' is ticked. It connects to Sage as the current Windows user for the company in txtSageCompany
    ''' and reads the tax codes. ConcatArrays joins each key with its name using pcArrayKeyNameSep,
    ''' and the joined strings fill both combos. Errors are shown and not rethrown.
    ''' </summary>
    Private Sub LoadTaxDropDowns()
        'Load the Tax Codes in the dropdown lists
        If pblnConfigLoaded = False Or chkEnableEuroTaxCode.Checked Then
            Dim blnConnected As Boolean = False
            Try
                ' Each array starts with one element, and CombKeysNames(0) is tested below to tell
                ' whether any codes were returned.
                Dim Keys(0), Names(0), CombKeysNames(0) As String

                ' A new Functions object is created on every call and replaces the previous
                ' pobjSage.
                pobjSage = New hit.Sage200.Functions(Environment.UserDomainName & "\" & Environment.UserName, txtSageCompany.Text)
                ' blnConnected becomes True only if Connect returns True. If Connect throws or
                ' returns False, the Finally skips Disconnect.
                blnConnected = pobjSage.Connect(True)
                pobjSage.TaxCodeGetCodes(Keys, Names, "Name", "=", Nothing)
                pobjFunc.ConcatArrays(CombKeysNames, Keys, Names, pcArrayKeyNameSep)

                cboZeroRatedTaxCode.Items.Clear()
                ' An empty or Nothing first entry is treated as no codes, and the combo is left
                ' cleared.
                If Not String.IsNullOrEmpty(CombKeysNames(0)) Then cboZeroRatedTaxCode.Items.AddRange(CombKeysNames)
                cboEuroTaxCode.Items.Clear()
                If Not String.IsNullOrEmpty(CombKeysNames(0)) Then cboEuroTaxCode.Items.AddRange(CombKeysNames)
                ' Set only after both combos are filled. A later reload that fails leaves the flag
                ' as it was.
                pblnTaxLoaded = True

            Catch ex As ApplicationException
                ' ApplicationException derives from Exception, so it must be caught first. Both
                ' handlers only report the error and let the caller carry on.
                pobjUM.ErrorMessage("An Application Exception occurred loading the Sage Tax Dropdowns. This may be because this is the first time you have opened the ConnectIt-Sage200 Configuration and the Sage settings have not been set up yet." & ControlChars.CrLf & ControlChars.CrLf & ex.Message)

            Catch ex As Exception
                pobjUM.ErrorMessage("An Exception occurred loading the Sage Tax Dropdowns. This may be because this is the first time you have opened the ConnectIt-Sage200 Configuration and the Sage settings have not been set up yet." & ControlChars.CrLf & ControlChars.CrLf & ex.Message)

            Finally
                ' Runs on both the success and error paths, so a session that was opened is always
                ' closed.
                If blnConnected Then pobjSage.Disconnect()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Ticking the box always resets cboCustVatRefField to its first entry, replacing any earlier
    ''' choice. The combo needs at least one item. Clearing the box also clears
    ''' chkEnableEuroTaxCode.
    ''' </summary>
    Private Sub chkCustVatRefInQW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCustVatRefInQW.CheckedChanged
        ' Does nothing during loading, so the stored selection of cboCustVatRefField is not
        ' replaced by index 0 while options are filled in.
        If pblnConfigLoaded Then
            If chkCustVatRefInQW.Checked Then
                Me.cboCustVatRefField.Enabled = True
                Me.cboCustVatRefField.SelectedIndex = 0
                Me.chkEnableEuroTaxCode.Enabled = True
            Else
                Me.cboCustVatRefField.Enabled = False
                Me.cboCustVatRefField.SelectedIndex = -1
                Me.chkEnableEuroTaxCode.Enabled = False
                Me.chkEnableEuroTaxCode.Checked = False
            End If

        End If
    End Sub

#End Region

#End Region

End Class
End Namespace
