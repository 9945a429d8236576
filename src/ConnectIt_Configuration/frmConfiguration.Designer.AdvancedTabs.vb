Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.btnDocumentPurchaseItemTest.Name = "btnDocumentPurchaseItemTest"
        Me.btnDocumentPurchaseItemTest.Size = New System.Drawing.Size(75, 23)
        Me.btnDocumentPurchaseItemTest.TabIndex = 3
        Me.btnDocumentPurchaseItemTest.Text = "&Test"
        Me.btnDocumentPurchaseItemTest.UseVisualStyleBackColor = True
        '
        'txtPurchaseOverrideItemValues
        '
        Me.txtPurchaseOverrideItemValues.Location = New System.Drawing.Point(110, 88)
        Me.txtPurchaseOverrideItemValues.Multiline = True
        Me.txtPurchaseOverrideItemValues.Name = "txtPurchaseOverrideItemValues"
        Me.txtPurchaseOverrideItemValues.Size = New System.Drawing.Size(471, 58)
        Me.txtPurchaseOverrideItemValues.TabIndex = 1
        Me.txtPurchaseOverrideItemValues.Tag = "PurchaseOverrideItemValues,String,"
        Me.tip.SetToolTip(Me.txtPurchaseOverrideItemValues, "Enter specific values or macros separated by pipes (""|"")")
        '
        'lblPurchaseOverrideItemValues
        '
        Me.lblPurchaseOverrideItemValues.AutoSize = True
        Me.lblPurchaseOverrideItemValues.Location = New System.Drawing.Point(6, 91)
        Me.lblPurchaseOverrideItemValues.Name = "lblPurchaseOverrideItemValues"
        Me.lblPurchaseOverrideItemValues.Size = New System.Drawing.Size(82, 13)
        Me.lblPurchaseOverrideItemValues.TabIndex = 19
        Me.lblPurchaseOverrideItemValues.Text = "Override Values"
        Me.tip.SetToolTip(Me.lblPurchaseOverrideItemValues, "Enter specific values or macros separated by pipes (""|"")")
        '
        'txtPurchaseOverrideItemFields
        '
        Me.txtPurchaseOverrideItemFields.Location = New System.Drawing.Point(110, 24)
        Me.txtPurchaseOverrideItemFields.Multiline = True
        Me.txtPurchaseOverrideItemFields.Name = "txtPurchaseOverrideItemFields"
        Me.txtPurchaseOverrideItemFields.Size = New System.Drawing.Size(471, 58)
        Me.txtPurchaseOverrideItemFields.TabIndex = 0
        Me.txtPurchaseOverrideItemFields.Tag = "PurchaseOverrideItemFields,String,"
        Me.tip.SetToolTip(Me.txtPurchaseOverrideItemFields, "Enter Sage field names separated by pipes (""|"")")
        '
        'lblPurchaseOverrideItemFields
        '
        Me.lblPurchaseOverrideItemFields.AutoSize = True
        Me.lblPurchaseOverrideItemFields.Location = New System.Drawing.Point(6, 27)
        Me.lblPurchaseOverrideItemFields.Name = "lblPurchaseOverrideItemFields"
        Me.lblPurchaseOverrideItemFields.Size = New System.Drawing.Size(105, 13)
        Me.lblPurchaseOverrideItemFields.TabIndex = 17
        Me.lblPurchaseOverrideItemFields.Text = "Sage Override Fields"
        Me.tip.SetToolTip(Me.lblPurchaseOverrideItemFields, "Enter Sage field names separated by pipes (""|"")")
        '
        'tabpDocumentTransfer
        '
        Me.tabpDocumentTransfer.Controls.Add(Me.grdDocumentSettings)
        Me.tabpDocumentTransfer.Location = New System.Drawing.Point(4, 22)
        Me.tabpDocumentTransfer.Name = "tabpDocumentTransfer"
        Me.tabpDocumentTransfer.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDocumentTransfer.Size = New System.Drawing.Size(613, 300)
        Me.tabpDocumentTransfer.TabIndex = 1
        Me.tabpDocumentTransfer.Text = "Transfer Details"
        Me.tabpDocumentTransfer.UseVisualStyleBackColor = True
        '
        'grdDocumentSettings
        '
        Me.grdDocumentSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDocumentSettings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDocumentSettings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QWDocumentType, Me.QWStartingStatus, Me.QWEndingStatus, Me.SageDocumentType, Me.ChangeSign, Me.Active, Me.Address, Me.DeliveryAddress, Me.SalesDocExclude, Me.SalesDocDontPrint, Me.SalesDocCharge, Me.SalesDocDiscount, Me.SalesDocComment, Me.SalesDocGroupHeader, Me.SalesDocSubTotal, Me.SalesDocRunningSubTotal, Me.SalesDocPickingListComment, Me.SalesDocDespatchNoteComment, Me.SalesAnalysisCode1, Me.SalesAnalysisCode2, Me.SalesAnalysisCode3, Me.SalesAnalysisCode4, Me.SalesAnalysisCode5, Me.SalesAnalysisCode6, Me.PurchaseDocExclude, Me.PurchaseDocDontPrint, Me.PurchaseDocCharge, Me.PurchaseDocDiscount, Me.PurchaseDocComment, Me.PurchaseDocGroupHeader, Me.PurchaseDocSubTotal, Me.PurchaseDocRunningSubTotal, Me.PurchaseDocPickingListComment, Me.PurchaseDocDespatchNoteComment, Me.PurchaseDocAnalysis1, Me.PurchaseDocAnalysis2, Me.PurchaseDocAnalysis3, Me.PurchaseDocAnalysis4, Me.PurchaseDocAnalysis5, Me.PurchaseDocAnalysis6})
        Me.grdDocumentSettings.Location = New System.Drawing.Point(6, 6)
        Me.grdDocumentSettings.Name = "grdDocumentSettings"
        Me.grdDocumentSettings.Size = New System.Drawing.Size(601, 288)
        Me.grdDocumentSettings.TabIndex = 2
        '
        'QWDocumentType
        '
        Me.QWDocumentType.DataPropertyName = "QWDocumentType"
        Me.QWDocumentType.HeaderText = "QW Doc Type"
        Me.QWDocumentType.Items.AddRange(New Object() {"QUOTE", "ORDER", "INVOICE"})
        Me.QWDocumentType.Name = "QWDocumentType"
        Me.QWDocumentType.ToolTipText = "QuoteWerks Document Type"
        '
        'QWStartingStatus
        '
        Me.QWStartingStatus.DataPropertyName = "QWStartingStatus"
        Me.QWStartingStatus.HeaderText = "QW Starting Status"
        Me.QWStartingStatus.Name = "QWStartingStatus"
        Me.QWStartingStatus.ToolTipText = "QuoteWerks Starting Document Status"
        Me.QWStartingStatus.Width = 150
        '
        'QWEndingStatus
        '
        Me.QWEndingStatus.DataPropertyName = "QWEndingStatus"
        Me.QWEndingStatus.HeaderText = "QW Ending Status"
        Me.QWEndingStatus.Name = "QWEndingStatus"
        Me.QWEndingStatus.ToolTipText = "QuoteWerks Ending Document Status"
        Me.QWEndingStatus.Width = 150
        '
        'SageDocumentType
        '
        Me.SageDocumentType.DataPropertyName = "SageDocumentType"
        Me.SageDocumentType.HeaderText = "Sage Doc Type"
        Me.SageDocumentType.Items.AddRange(New Object() {"Sales Order", "Sales Order Line Update", "Purchase Order", "Pro Forma Invoice", "Invoice", "Credit Note", "Sales Order & Purchase Order", "Pro Forma Invoice & Purchase Order", "Invoice & Purchase Order"})
        Me.SageDocumentType.Name = "SageDocumentType"
        Me.SageDocumentType.ToolTipText = "Sage Document Type to create from this QuoteWerks Document Type / Status combina" & _
    "tion"
        Me.SageDocumentType.Width = 150
        '
        'ChangeSign
        '
        Me.ChangeSign.DataPropertyName = "ChangeSign"
        Me.ChangeSign.HeaderText = "  +/-"
        Me.ChangeSign.Name = "ChangeSign"
        Me.ChangeSign.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChangeSign.ToolTipText = "Change the positive values to negative and negative values to positive when trans" & _
    "ferring Documents to Sage"
        Me.ChangeSign.Width = 50
        '
        'Active
        '
        Me.Active.DataPropertyName = "Active"
        Me.Active.HeaderText = "Active"
        Me.Active.Name = "Active"
        Me.Active.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Active.ToolTipText = "Is this QuoteWerks Document Type / Status is available for ConnectIt transfers?"
        Me.Active.Width = 50
        '
        'Address
        '
        Me.Address.DataPropertyName = "Address"
        Me.Address.HeaderText = "Address"
        Me.Address.Items.AddRange(New Object() {"SoldTo", "ShipTo", "BillTo"})
        Me.Address.Name = "Address"
        Me.Address.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Address.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Address.ToolTipText = "QuoteWerks Address fields to use when creating Documents in Sage"
        Me.Address.Width = 110
        '
        'DeliveryAddress
        '
        Me.DeliveryAddress.DataPropertyName = "DeliveryAddress"
        Me.DeliveryAddress.HeaderText = "Delivery Address"
        Me.DeliveryAddress.Items.AddRange(New Object() {"SoldTo", "ShipTo", "BillTo"})
        Me.DeliveryAddress.Name = "DeliveryAddress"
        Me.DeliveryAddress.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DeliveryAddress.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DeliveryAddress.ToolTipText = "QuoteWerks Address fields to use when creating Documents in Sage"
        Me.DeliveryAddress.Width = 110
        '
        'SalesDocExclude
        '
        Me.SalesDocExclude.DataPropertyName = "SalesDocExclude"
        Me.SalesDocExclude.HeaderText = "Sales Doc Exclude"
        Me.SalesDocExclude.Name = "SalesDocExclude"
        Me.SalesDocExclude.Width = 125
        '
        'SalesDocDontPrint
        '
        Me.SalesDocDontPrint.DataPropertyName = "SalesDocDontPrint"
        Me.SalesDocDontPrint.HeaderText = "Sales Doc Don't Print"
        Me.SalesDocDontPrint.Name = "SalesDocDontPrint"
        Me.SalesDocDontPrint.Width = 125
        '
        'SalesDocCharge
        '
        Me.SalesDocCharge.DataPropertyName = "SalesDocCharge"
        Me.SalesDocCharge.HeaderText = "Sales Doc Charge"
        Me.SalesDocCharge.Name = "SalesDocCharge"
        Me.SalesDocCharge.Width = 125
        '
        'SalesDocDiscount
        '
        Me.SalesDocDiscount.DataPropertyName = "SalesDocDiscount"
        Me.SalesDocDiscount.HeaderText = "Sales Doc Discount"
        Me.SalesDocDiscount.Name = "SalesDocDiscount"
        Me.SalesDocDiscount.Width = 125
        '
        'SalesDocComment
        '
        Me.SalesDocComment.DataPropertyName = "SalesDocComment"
        Me.SalesDocComment.HeaderText = "Sales Doc Comment"
        Me.SalesDocComment.Name = "SalesDocComment"
        Me.SalesDocComment.Width = 125
        '
        'SalesDocGroupHeader
        '
        Me.SalesDocGroupHeader.DataPropertyName = "SalesDocGroupHeader"
        Me.SalesDocGroupHeader.HeaderText = "Sales Doc Group Header"
        Me.SalesDocGroupHeader.Name = "SalesDocGroupHeader"
        Me.SalesDocGroupHeader.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SalesDocGroupHeader.Width = 150
        '
        'SalesDocSubTotal
        '
        Me.SalesDocSubTotal.DataPropertyName = "SalesDocSubTotal"
        Me.SalesDocSubTotal.HeaderText = "Sales Doc Sub Total"
        Me.SalesDocSubTotal.Name = "SalesDocSubTotal"
        Me.SalesDocSubTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SalesDocSubTotal.Width = 150
        '
        'SalesDocRunningSubTotal
        '
        Me.SalesDocRunningSubTotal.DataPropertyName = "SalesDocRunningSubTotal"
        Me.SalesDocRunningSubTotal.HeaderText = "Sales Doc Running Sub Total"
        Me.SalesDocRunningSubTotal.Name = "SalesDocRunningSubTotal"
        Me.SalesDocRunningSubTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SalesDocRunningSubTotal.Width = 175
        '
        'SalesDocPickingListComment
        '
        Me.SalesDocPickingListComment.DataPropertyName = "SalesDocPickingListComment"
        Me.SalesDocPickingListComment.HeaderText = "Sales Doc Picking List Comment"
        Me.SalesDocPickingListComment.MaxInputLength = 255
        Me.SalesDocPickingListComment.Name = "SalesDocPickingListComment"
        Me.SalesDocPickingListComment.ToolTipText = "Macro formula field - see the Step-by-Step Guide to Configuration"
        Me.SalesDocPickingListComment.Width = 225
        '
        'SalesDocDespatchNoteComment
        '
        Me.SalesDocDespatchNoteComment.DataPropertyName = "SalesDocDespatchNoteComment"
        Me.SalesDocDespatchNoteComment.HeaderText = "Sales Doc Despatch Note Comment"
        Me.SalesDocDespatchNoteComment.MaxInputLength = 255
        Me.SalesDocDespatchNoteComment.Name = "SalesDocDespatchNoteComment"
        Me.SalesDocDespatchNoteComment.ToolTipText = "Macro formula field - see the Step-by-Step Guide to Configuration"
        Me.SalesDocDespatchNoteComment.Width = 225
        '
        'SalesAnalysisCode1
        '
        Me.SalesAnalysisCode1.DataPropertyName = "SalesAnalysis1"
        Me.SalesAnalysisCode1.HeaderText = "Sales Doc Analysis Code 1"
        Me.SalesAnalysisCode1.Name = "SalesAnalysisCode1"
        Me.SalesAnalysisCode1.Width = 225
        '
        'SalesAnalysisCode2
        '
        Me.SalesAnalysisCode2.DataPropertyName = "SalesAnalysis2"
        Me.SalesAnalysisCode2.HeaderText = "Sales Doc Analysis Code 2"
        Me.SalesAnalysisCode2.Name = "SalesAnalysisCode2"
        Me.SalesAnalysisCode2.Width = 225
        '
        'SalesAnalysisCode3
        '
        Me.SalesAnalysisCode3.DataPropertyName = "SalesAnalysis3"
        Me.SalesAnalysisCode3.HeaderText = "Sales Doc Analysis Code 3"
        Me.SalesAnalysisCode3.Name = "SalesAnalysisCode3"
        Me.SalesAnalysisCode3.Width = 225
        '
        'SalesAnalysisCode4
        '
        Me.SalesAnalysisCode4.DataPropertyName = "SalesAnalysis4"
        Me.SalesAnalysisCode4.HeaderText = "Sales Doc Analysis Code 4"
        Me.SalesAnalysisCode4.Name = "SalesAnalysisCode4"
        Me.SalesAnalysisCode4.Width = 225
        '
        'SalesAnalysisCode5
        '
        Me.SalesAnalysisCode5.DataPropertyName = "SalesAnalysis5"
        Me.SalesAnalysisCode5.HeaderText = "Sales Doc Analysis Code 5"
        Me.SalesAnalysisCode5.Name = "SalesAnalysisCode5"
        Me.SalesAnalysisCode5.Width = 225
        '
        'SalesAnalysisCode6
        '
        Me.SalesAnalysisCode6.DataPropertyName = "SalesAnalysis6"
        Me.SalesAnalysisCode6.HeaderText = "Sales Doc Analysis Code 6"
        Me.SalesAnalysisCode6.Name = "SalesAnalysisCode6"
        Me.SalesAnalysisCode6.Width = 225
        '
        'PurchaseDocExclude
        '
        Me.PurchaseDocExclude.DataPropertyName = "PurchaseDocExclude"
        Me.PurchaseDocExclude.HeaderText = "Purchase Doc Exclude"
        Me.PurchaseDocExclude.Name = "PurchaseDocExclude"
        Me.PurchaseDocExclude.Width = 150
        '
        'PurchaseDocDontPrint
        '
        Me.PurchaseDocDontPrint.DataPropertyName = "PurchaseDocDontPrint"
        Me.PurchaseDocDontPrint.HeaderText = "Purchase Doc Don't Print"
        Me.PurchaseDocDontPrint.Name = "PurchaseDocDontPrint"
        Me.PurchaseDocDontPrint.Width = 150
        '
        'PurchaseDocCharge
        '
        Me.PurchaseDocCharge.DataPropertyName = "PurchaseDocCharge"
        Me.PurchaseDocCharge.HeaderText = "Purchase Doc Charge"
        Me.PurchaseDocCharge.Name = "PurchaseDocCharge"
        Me.PurchaseDocCharge.Width = 150
        '
        'PurchaseDocDiscount
        '
        Me.PurchaseDocDiscount.DataPropertyName = "PurchaseDocDiscount"
        Me.PurchaseDocDiscount.HeaderText = "Purchase Doc Discount"
        Me.PurchaseDocDiscount.Name = "PurchaseDocDiscount"
        Me.PurchaseDocDiscount.Width = 150
        '
        'PurchaseDocComment
        '
        Me.PurchaseDocComment.DataPropertyName = "PurchaseDocComment"
        Me.PurchaseDocComment.HeaderText = "Purchase Doc Comment"
        Me.PurchaseDocComment.Name = "PurchaseDocComment"
        Me.PurchaseDocComment.Width = 150
        '
        'PurchaseDocGroupHeader
        '
        Me.PurchaseDocGroupHeader.DataPropertyName = "PurchaseDocGroupHeader"
        Me.PurchaseDocGroupHeader.HeaderText = "Purchase Doc Group Header"
        Me.PurchaseDocGroupHeader.Name = "PurchaseDocGroupHeader"
        Me.PurchaseDocGroupHeader.Width = 175
        '
        'PurchaseDocSubTotal
        '
        Me.PurchaseDocSubTotal.DataPropertyName = "PurchaseDocSubTotal"
        Me.PurchaseDocSubTotal.HeaderText = "Purchase Doc Sub Total"
        Me.PurchaseDocSubTotal.Name = "PurchaseDocSubTotal"
        Me.PurchaseDocSubTotal.Width = 175
        '
        'PurchaseDocRunningSubTotal
        '
        Me.PurchaseDocRunningSubTotal.DataPropertyName = "PurchaseDocRunningSubTotal"
        Me.PurchaseDocRunningSubTotal.HeaderText = "Purchase Doc Running Sub Total"
        Me.PurchaseDocRunningSubTotal.Name = "PurchaseDocRunningSubTotal"
        Me.PurchaseDocRunningSubTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PurchaseDocRunningSubTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PurchaseDocRunningSubTotal.Width = 200
        '
        'PurchaseDocPickingListComment
        '
        Me.PurchaseDocPickingListComment.DataPropertyName = "PurchaseDocPickingListComment"
        Me.PurchaseDocPickingListComment.HeaderText = "Purchase Doc Picking List Comment"
        Me.PurchaseDocPickingListComment.Name = "PurchaseDocPickingListComment"
        Me.PurchaseDocPickingListComment.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PurchaseDocPickingListComment.ToolTipText = "Macro formula field - see the Step-by-Step Guide to Configuration"
        Me.PurchaseDocPickingListComment.Width = 225
        '
        'PurchaseDocDespatchNoteComment
        '
        Me.PurchaseDocDespatchNoteComment.DataPropertyName = "PurchaseDocDespatchNoteComment"
        Me.PurchaseDocDespatchNoteComment.HeaderText = "Purchase Doc Despatch Note Comment"
        Me.PurchaseDocDespatchNoteComment.MaxInputLength = 255
        Me.PurchaseDocDespatchNoteComment.Name = "PurchaseDocDespatchNoteComment"
        Me.PurchaseDocDespatchNoteComment.ToolTipText = "Macro formula field - see the Step-by-Step Guide to Configuration"
        Me.PurchaseDocDespatchNoteComment.Width = 225
        '
        'PurchaseDocAnalysis1
        '
        Me.PurchaseDocAnalysis1.DataPropertyName = "PurchaseAnalysis1"
        Me.PurchaseDocAnalysis1.HeaderText = "Purchase Doc Analysis 1"
        Me.PurchaseDocAnalysis1.Name = "PurchaseDocAnalysis1"
        Me.PurchaseDocAnalysis1.Width = 225
        '
        'PurchaseDocAnalysis2
        '
        Me.PurchaseDocAnalysis2.DataPropertyName = "PurchaseAnalysis2"
        Me.PurchaseDocAnalysis2.HeaderText = "Purchase Doc Analysis 2"
        Me.PurchaseDocAnalysis2.Name = "PurchaseDocAnalysis2"
        Me.PurchaseDocAnalysis2.Width = 225
        '
        'PurchaseDocAnalysis3
        '
        Me.PurchaseDocAnalysis3.DataPropertyName = "PurchaseAnalysis3"
        Me.PurchaseDocAnalysis3.HeaderText = "Purchase Doc Analysis 3"
        Me.PurchaseDocAnalysis3.Name = "PurchaseDocAnalysis3"
        Me.PurchaseDocAnalysis3.Width = 225
        '
        'PurchaseDocAnalysis4
        '
        Me.PurchaseDocAnalysis4.DataPropertyName = "PurchaseAnalysis4"
        Me.PurchaseDocAnalysis4.HeaderText = "Purchase Doc Analysis 4"
        Me.PurchaseDocAnalysis4.Name = "PurchaseDocAnalysis4"
        Me.PurchaseDocAnalysis4.Width = 225
        '
        'PurchaseDocAnalysis5
        '
        Me.PurchaseDocAnalysis5.DataPropertyName = "PurchaseAnalysis5"
        Me.PurchaseDocAnalysis5.HeaderText = "Purchase Doc Analysis 5"
        Me.PurchaseDocAnalysis5.Name = "PurchaseDocAnalysis5"
        Me.PurchaseDocAnalysis5.Width = 225
        '
        'PurchaseDocAnalysis6
        '
        Me.PurchaseDocAnalysis6.DataPropertyName = "PurchaseAnalysis6"
        Me.PurchaseDocAnalysis6.HeaderText = "Purchase Doc Analysis 6"
        Me.PurchaseDocAnalysis6.Name = "PurchaseDocAnalysis6"
        Me.PurchaseDocAnalysis6.Width = 225
        '
        'tabpAdvanced
        '
        Me.tabpAdvanced.Controls.Add(Me.tabAdvanced)
        Me.tabpAdvanced.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvanced.Name = "tabpAdvanced"
        Me.tabpAdvanced.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvanced.Size = New System.Drawing.Size(630, 338)
        Me.tabpAdvanced.TabIndex = 4
        Me.tabpAdvanced.Text = "Advanced"
        Me.tabpAdvanced.UseVisualStyleBackColor = True
        '
        'tabAdvanced
        '
        Me.tabAdvanced.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAdvanced.Controls.Add(Me.tabpAdvancedDocumentTransfer)
        Me.tabAdvanced.Controls.Add(Me.tabpAdvancedWizards)
        Me.tabAdvanced.Controls.Add(Me.tabpAdvancedTools)
        Me.tabAdvanced.Location = New System.Drawing.Point(3, 6)
        Me.tabAdvanced.Name = "tabAdvanced"
        Me.tabAdvanced.SelectedIndex = 0
        Me.tabAdvanced.Size = New System.Drawing.Size(621, 326)
        Me.tabAdvanced.TabIndex = 0
        '
        'tabpAdvancedDocumentTransfer
        '
        Me.tabpAdvancedDocumentTransfer.Controls.Add(Me.tabAdvancedDocTrans)
        Me.tabpAdvancedDocumentTransfer.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedDocumentTransfer.Name = "tabpAdvancedDocumentTransfer"
        Me.tabpAdvancedDocumentTransfer.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvancedDocumentTransfer.Size = New System.Drawing.Size(613, 300)
        Me.tabpAdvancedDocumentTransfer.TabIndex = 0
        Me.tabpAdvancedDocumentTransfer.Text = "Document Transfer"
        Me.tabpAdvancedDocumentTransfer.UseVisualStyleBackColor = True
        '
        'tabAdvancedDocTrans
        '
        Me.tabAdvancedDocTrans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAdvancedDocTrans.Controls.Add(Me.tabpAdvancedDocTransQuoteWerks)
        Me.tabAdvancedDocTrans.Controls.Add(Me.tabpAdvancedDocTransSageSales)
        Me.tabAdvancedDocTrans.Controls.Add(Me.tabpAdvancedDocTransSagePurchase)
        Me.tabAdvancedDocTrans.Location = New System.Drawing.Point(3, 6)
        Me.tabAdvancedDocTrans.Name = "tabAdvancedDocTrans"
        Me.tabAdvancedDocTrans.SelectedIndex = 0
        Me.tabAdvancedDocTrans.Size = New System.Drawing.Size(604, 288)
        Me.tabAdvancedDocTrans.TabIndex = 0
        '
        'tabpAdvancedDocTransQuoteWerks
        '
        Me.tabpAdvancedDocTransQuoteWerks.Controls.Add(Me.grpAdvancedDocTransQuoteWerks)
        Me.tabpAdvancedDocTransQuoteWerks.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedDocTransQuoteWerks.Name = "tabpAdvancedDocTransQuoteWerks"
        Me.tabpAdvancedDocTransQuoteWerks.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvancedDocTransQuoteWerks.Size = New System.Drawing.Size(596, 262)
        Me.tabpAdvancedDocTransQuoteWerks.TabIndex = 0
        Me.tabpAdvancedDocTransQuoteWerks.Text = "QuoteWerks"
        Me.tabpAdvancedDocTransQuoteWerks.UseVisualStyleBackColor = True
        '
        'grpAdvancedDocTransQuoteWerks
        '
        Me.grpAdvancedDocTransQuoteWerks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAdvancedDocTransQuoteWerks.Controls.Add(Me.chkSuppressValidationCheckNegative)
        Me.grpAdvancedDocTransQuoteWerks.Controls.Add(Me.chkSuppressValidationCheckHidden)
        Me.grpAdvancedDocTransQuoteWerks.Controls.Add(Me.chkSuppressValidationCheckUnsupported)
        Me.grpAdvancedDocTransQuoteWerks.Controls.Add(Me.chkSuppressValidationCheckDirty)
        Me.grpAdvancedDocTransQuoteWerks.Location = New System.Drawing.Point(6, 6)
        Me.grpAdvancedDocTransQuoteWerks.Name = "grpAdvancedDocTransQuoteWerks"
        Me.grpAdvancedDocTransQuoteWerks.Size = New System.Drawing.Size(584, 253)
        Me.grpAdvancedDocTransQuoteWerks.TabIndex = 3
        Me.grpAdvancedDocTransQuoteWerks.TabStop = False
        Me.grpAdvancedDocTransQuoteWerks.Text = "When transferring Documents..."
        '
        'chkSuppressValidationCheckNegative
        '
        Me.chkSuppressValidationCheckNegative.AutoSize = True
        Me.chkSuppressValidationCheckNegative.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckNegative.Location = New System.Drawing.Point(6, 94)
        Me.chkSuppressValidationCheckNegative.Name = "chkSuppressValidationCheckNegative"
        Me.chkSuppressValidationCheckNegative.Size = New System.Drawing.Size(407, 17)
        Me.chkSuppressValidationCheckNegative.TabIndex = 3
        Me.chkSuppressValidationCheckNegative.Tag = "SuppressValidationCheckNegative,Boolean,False"
        Me.chkSuppressValidationCheckNegative.Text = "Suppress prompts that there are line items with negative values on the Document"
        Me.chkSuppressValidationCheckNegative.UseVisualStyleBackColor = True
        '
        'chkSuppressValidationCheckHidden
        '
        Me.chkSuppressValidationCheckHidden.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckHidden.Location = New System.Drawing.Point(6, 71)
        Me.chkSuppressValidationCheckHidden.Name = "chkSuppressValidationCheckHidden"
        Me.chkSuppressValidationCheckHidden.Size = New System.Drawing.Size(407, 17)
        Me.chkSuppressValidationCheckHidden.TabIndex = 2
        Me.chkSuppressValidationCheckHidden.Tag = "SuppressValidationCheckHidden,Boolean,False"
        Me.chkSuppressValidationCheckHidden.Text = "Suppress prompts that there are hidden line types on the Document"
        Me.chkSuppressValidationCheckHidden.UseVisualStyleBackColor = True
        '
        'chkSuppressValidationCheckUnsupported
        '
        Me.chkSuppressValidationCheckUnsupported.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckUnsupported.Location = New System.Drawing.Point(6, 48)
        Me.chkSuppressValidationCheckUnsupported.Name = "chkSuppressValidationCheckUnsupported"
        Me.chkSuppressValidationCheckUnsupported.Size = New System.Drawing.Size(407, 17)
        Me.chkSuppressValidationCheckUnsupported.TabIndex = 1
        Me.chkSuppressValidationCheckUnsupported.Tag = "SuppressValidationCheckUnsupported,Boolean,False"
        Me.chkSuppressValidationCheckUnsupported.Text = "Suppress prompts that there are unsupported line types on the Document"
        Me.chkSuppressValidationCheckUnsupported.UseVisualStyleBackColor = True
        '
        'chkSuppressValidationCheckDirty
        '
        Me.chkSuppressValidationCheckDirty.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckDirty.Location = New System.Drawing.Point(6, 25)
        Me.chkSuppressValidationCheckDirty.Name = "chkSuppressValidationCheckDirty"
        Me.chkSuppressValidationCheckDirty.Size = New System.Drawing.Size(407, 17)
        Me.chkSuppressValidationCheckDirty.TabIndex = 0
        Me.chkSuppressValidationCheckDirty.Tag = "SuppressValidationCheckDirty,Boolean,False"
        Me.chkSuppressValidationCheckDirty.Text = "Suppress prompts that the Document is unsaved"
        Me.chkSuppressValidationCheckDirty.UseVisualStyleBackColor = True
        '
        'tabpAdvancedDocTransSageSales
        '
        Me.tabpAdvancedDocTransSageSales.Controls.Add(Me.grpAdvancedDocTransSageSales)
        Me.tabpAdvancedDocTransSageSales.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedDocTransSageSales.Name = "tabpAdvancedDocTransSageSales"
        Me.tabpAdvancedDocTransSageSales.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvancedDocTransSageSales.Size = New System.Drawing.Size(596, 262)
        Me.tabpAdvancedDocTransSageSales.TabIndex = 1
        Me.tabpAdvancedDocTransSageSales.Text = "Sage 200 (Sales)"
        Me.tabpAdvancedDocTransSageSales.UseVisualStyleBackColor = True
        '
        'grpAdvancedDocTransSageSales
        '
        Me.grpAdvancedDocTransSageSales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkDoNotAllocateStock)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkSalesDocumentOnHold)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkSuppressDeliveryDatePast)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkSuppressItemNotAvailable)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkSuppressValidationCheckUpdatePrice)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkSuppressValidationCheckOverridePrice)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkOverrideNoFreeStock)
        Me.grpAdvancedDocTransSageSales.Controls.Add(Me.chkSuppressCustomerOnHoldError)
        Me.grpAdvancedDocTransSageSales.Location = New System.Drawing.Point(6, 6)
        Me.grpAdvancedDocTransSageSales.Name = "grpAdvancedDocTransSageSales"
        Me.grpAdvancedDocTransSageSales.Size = New System.Drawing.Size(581, 253)
        Me.grpAdvancedDocTransSageSales.TabIndex = 3
        Me.grpAdvancedDocTransSageSales.TabStop = False
        Me.grpAdvancedDocTransSageSales.Text = "When transferring Documents..."
        '
        'chkDoNotAllocateStock
        '
        Me.chkDoNotAllocateStock.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDoNotAllocateStock.Location = New System.Drawing.Point(6, 94)
        Me.chkDoNotAllocateStock.Name = "chkDoNotAllocateStock"
        Me.chkDoNotAllocateStock.Size = New System.Drawing.Size(407, 17)
        Me.chkDoNotAllocateStock.TabIndex = 13
        Me.chkDoNotAllocateStock.Tag = "DoNotAllocateStock,Boolean,False"
        Me.chkDoNotAllocateStock.Text = "Do not Allocate Stock in Sage 200 even though option set in Sage 200"
        Me.chkDoNotAllocateStock.UseVisualStyleBackColor = True
        '
        'chkSalesDocumentOnHold
        '
        Me.chkSalesDocumentOnHold.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSalesDocumentOnHold.Location = New System.Drawing.Point(34, 48)
        Me.chkSalesDocumentOnHold.Name = "chkSalesDocumentOnHold"
        Me.chkSalesDocumentOnHold.Size = New System.Drawing.Size(379, 17)
        Me.chkSalesDocumentOnHold.TabIndex = 12
        Me.chkSalesDocumentOnHold.Tag = "SalesDocumentOnHold,Boolean,False"
        Me.chkSalesDocumentOnHold.Text = "Place Sales Document 'On Hold' in Sage 200 if Customer 'On Hold'"
        Me.chkSalesDocumentOnHold.UseVisualStyleBackColor = True
        '
        'chkSuppressDeliveryDatePast
        '
        Me.chkSuppressDeliveryDatePast.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressDeliveryDatePast.Location = New System.Drawing.Point(8, 186)
        Me.chkSuppressDeliveryDatePast.Name = "chkSuppressDeliveryDatePast"
        Me.chkSuppressDeliveryDatePast.Size = New System.Drawing.Size(405, 17)
        Me.chkSuppressDeliveryDatePast.TabIndex = 11
        Me.chkSuppressDeliveryDatePast.Tag = "SuppressDeliveryDatePast,Boolean,False"
        Me.chkSuppressDeliveryDatePast.Text = "Suppress prompts that Delivery Dates are in the past"
        Me.chkSuppressDeliveryDatePast.UseVisualStyleBackColor = True
        '
        'chkSuppressItemNotAvailable
        '
        Me.chkSuppressItemNotAvailable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressItemNotAvailable.Location = New System.Drawing.Point(8, 163)
        Me.chkSuppressItemNotAvailable.Name = "chkSuppressItemNotAvailable"
        Me.chkSuppressItemNotAvailable.Size = New System.Drawing.Size(405, 17)
        Me.chkSuppressItemNotAvailable.TabIndex = 10
        Me.chkSuppressItemNotAvailable.Tag = "SuppressItemNotAvailable,Boolean,False"
        Me.chkSuppressItemNotAvailable.Text = "Suppress prompts that an Item is not available from the default Warehouse"
        Me.chkSuppressItemNotAvailable.UseVisualStyleBackColor = True
        '
        'chkSuppressValidationCheckUpdatePrice
        '
        Me.chkSuppressValidationCheckUpdatePrice.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckUpdatePrice.Location = New System.Drawing.Point(6, 117)
        Me.chkSuppressValidationCheckUpdatePrice.Name = "chkSuppressValidationCheckUpdatePrice"
        Me.chkSuppressValidationCheckUpdatePrice.Size = New System.Drawing.Size(407, 17)
        Me.chkSuppressValidationCheckUpdatePrice.TabIndex = 4
        Me.chkSuppressValidationCheckUpdatePrice.Tag = "SuppressValidationCheckUpdatePrice,Boolean,False"
        Me.chkSuppressValidationCheckUpdatePrice.Text = "Suppress prompts that Sage 200 Selling Prices may not be updated"
        Me.chkSuppressValidationCheckUpdatePrice.UseVisualStyleBackColor = True
        '
        'chkSuppressValidationCheckOverridePrice
        '
        Me.chkSuppressValidationCheckOverridePrice.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckOverridePrice.Location = New System.Drawing.Point(34, 140)
        Me.chkSuppressValidationCheckOverridePrice.Name = "chkSuppressValidationCheckOverridePrice"
        Me.chkSuppressValidationCheckOverridePrice.Size = New System.Drawing.Size(379, 17)
        Me.chkSuppressValidationCheckOverridePrice.TabIndex = 5
        Me.chkSuppressValidationCheckOverridePrice.Tag = "SuppressValidationCheckOverridePrice,Boolean,False"
        Me.chkSuppressValidationCheckOverridePrice.Text = "Override Sage 200 Selling Prices even though User does not have option"
        Me.chkSuppressValidationCheckOverridePrice.UseVisualStyleBackColor = True
        '
        'chkOverrideNoFreeStock
        '
        Me.chkOverrideNoFreeStock.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOverrideNoFreeStock.Location = New System.Drawing.Point(6, 71)
        Me.chkOverrideNoFreeStock.Name = "chkOverrideNoFreeStock"
        Me.chkOverrideNoFreeStock.Size = New System.Drawing.Size(407, 17)
        Me.chkOverrideNoFreeStock.TabIndex = 9
        Me.chkOverrideNoFreeStock.Tag = "OverrideNoFreeStock,Boolean,False"
        Me.chkOverrideNoFreeStock.Text = "Transfer document even if no Free Stock is available in Sage 200"
        Me.chkOverrideNoFreeStock.UseVisualStyleBackColor = True
        '
        'chkSuppressCustomerOnHoldError
        '
        Me.chkSuppressCustomerOnHoldError.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressCustomerOnHoldError.Location = New System.Drawing.Point(6, 25)
        Me.chkSuppressCustomerOnHoldError.Name = "chkSuppressCustomerOnHoldError"
        Me.chkSuppressCustomerOnHoldError.Size = New System.Drawing.Size(407, 17)
        Me.chkSuppressCustomerOnHoldError.TabIndex = 8
        Me.chkSuppressCustomerOnHoldError.Tag = "IgnoreCustomerOnHoldError,Boolean,False"
        Me.chkSuppressCustomerOnHoldError.Text = "Transfer Sales Document even if the Customer is 'On Hold' in Sage 200"
        Me.chkSuppressCustomerOnHoldError.UseVisualStyleBackColor = True
        '
        'tabpAdvancedDocTransSagePurchase
        '
        Me.tabpAdvancedDocTransSagePurchase.Controls.Add(Me.grpAdvancedDocTransSagePurchase)
        Me.tabpAdvancedDocTransSagePurchase.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedDocTransSagePurchase.Name = "tabpAdvancedDocTransSagePurchase"
        Me.tabpAdvancedDocTransSagePurchase.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvancedDocTransSagePurchase.Size = New System.Drawing.Size(596, 262)
        Me.tabpAdvancedDocTransSagePurchase.TabIndex = 2
        Me.tabpAdvancedDocTransSagePurchase.Text = "Sage 200 (Purchase)"
        Me.tabpAdvancedDocTransSagePurchase.UseVisualStyleBackColor = True
        '
        'grpAdvancedDocTransSagePurchase
        '
        Me.grpAdvancedDocTransSagePurchase.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAdvancedDocTransSagePurchase.Controls.Add(Me.chkPurchaseDocumentOnHold)
        Me.grpAdvancedDocTransSagePurchase.Controls.Add(Me.chkIgnoreSupplierOverLimit)
        Me.grpAdvancedDocTransSagePurchase.Controls.Add(Me.chkSuppressValidationCheckUpdateCost)
        Me.grpAdvancedDocTransSagePurchase.Controls.Add(Me.chkSuppressValidationCheckOverrideCost)
        Me.grpAdvancedDocTransSagePurchase.Location = New System.Drawing.Point(6, 6)
        Me.grpAdvancedDocTransSagePurchase.Name = "grpAdvancedDocTransSagePurchase"
        Me.grpAdvancedDocTransSagePurchase.Size = New System.Drawing.Size(581, 253)
        Me.grpAdvancedDocTransSagePurchase.TabIndex = 4
        Me.grpAdvancedDocTransSagePurchase.TabStop = False
        Me.grpAdvancedDocTransSagePurchase.Text = "When transferring Documents..."
        '
        'chkPurchaseDocumentOnHold
        '
        Me.chkPurchaseDocumentOnHold.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPurchaseDocumentOnHold.Location = New System.Drawing.Point(34, 48)
        Me.chkPurchaseDocumentOnHold.Name = "chkPurchaseDocumentOnHold"
        Me.chkPurchaseDocumentOnHold.Size = New System.Drawing.Size(379, 17)
        Me.chkPurchaseDocumentOnHold.TabIndex = 14
        Me.chkPurchaseDocumentOnHold.Tag = "PurchaseDocumentOnHold,Boolean,False"
        Me.chkPurchaseDocumentOnHold.Text = "Place Purchase Document 'On Hold' in Sage 200 if Supplier is over Limit"
        Me.chkPurchaseDocumentOnHold.UseVisualStyleBackColor = True
        '
        'chkIgnoreSupplierOverLimit
        '
        Me.chkIgnoreSupplierOverLimit.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIgnoreSupplierOverLimit.Location = New System.Drawing.Point(6, 25)
        Me.chkIgnoreSupplierOverLimit.Name = "chkIgnoreSupplierOverLimit"
        Me.chkIgnoreSupplierOverLimit.Size = New System.Drawing.Size(407, 17)
        Me.chkIgnoreSupplierOverLimit.TabIndex = 13
        Me.chkIgnoreSupplierOverLimit.Tag = "IgnoreSupplierOverLimit,Boolean,False"
        Me.chkIgnoreSupplierOverLimit.Text = "Transfer Purchase Document even if the Supplier is over their Credit Limit"
        Me.chkIgnoreSupplierOverLimit.UseVisualStyleBackColor = True
        '
        'chkSuppressValidationCheckUpdateCost
        '
        Me.chkSuppressValidationCheckUpdateCost.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckUpdateCost.Location = New System.Drawing.Point(6, 71)
        Me.chkSuppressValidationCheckUpdateCost.Name = "chkSuppressValidationCheckUpdateCost"
        Me.chkSuppressValidationCheckUpdateCost.Size = New System.Drawing.Size(407, 17)
        Me.chkSuppressValidationCheckUpdateCost.TabIndex = 6
        Me.chkSuppressValidationCheckUpdateCost.Tag = "SuppressValidationCheckUpdateCost,Boolean,False"
        Me.chkSuppressValidationCheckUpdateCost.Text = "Suppress prompts that Sage 200 Cost Prices may not be updated"
        Me.chkSuppressValidationCheckUpdateCost.UseVisualStyleBackColor = True
        '
        'chkSuppressValidationCheckOverrideCost
        '
        Me.chkSuppressValidationCheckOverrideCost.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSuppressValidationCheckOverrideCost.Location = New System.Drawing.Point(32, 94)
        Me.chkSuppressValidationCheckOverrideCost.Name = "chkSuppressValidationCheckOverrideCost"
        Me.chkSuppressValidationCheckOverrideCost.Size = New System.Drawing.Size(381, 17)
        Me.chkSuppressValidationCheckOverrideCost.TabIndex = 7
        Me.chkSuppressValidationCheckOverrideCost.Tag = "SuppressValidationCheckOverrideCost,Boolean,False"
        Me.chkSuppressValidationCheckOverrideCost.Text = "Override Sage 200 Cost Prices even though User does not have option"
        Me.chkSuppressValidationCheckOverrideCost.UseVisualStyleBackColor = True
        '
        'tabpAdvancedWizards
        '
        Me.tabpAdvancedWizards.Controls.Add(Me.tabAdvancedWizards)
        Me.tabpAdvancedWizards.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedWizards.Name = "tabpAdvancedWizards"
        Me.tabpAdvancedWizards.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvancedWizards.Size = New System.Drawing.Size(613, 300)
        Me.tabpAdvancedWizards.TabIndex = 1
        Me.tabpAdvancedWizards.Text = "Wizards"
        Me.tabpAdvancedWizards.UseVisualStyleBackColor = True
        '
        'tabAdvancedWizards
        '
        Me.tabAdvancedWizards.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAdvancedWizards.Controls.Add(Me.tabpAdvancedWizCustomer)
        Me.tabAdvancedWizards.Controls.Add(Me.tabpAdvancedWizSupplier)
        Me.tabAdvancedWizards.Controls.Add(Me.tabpAdvancedWizProduct)
        Me.tabAdvancedWizards.Location = New System.Drawing.Point(6, 6)
        Me.tabAdvancedWizards.Name = "tabAdvancedWizards"
        Me.tabAdvancedWizards.SelectedIndex = 0
        Me.tabAdvancedWizards.Size = New System.Drawing.Size(601, 288)
        Me.tabAdvancedWizards.TabIndex = 0
        '
        'tabpAdvancedWizCustomer
        '
        Me.tabpAdvancedWizCustomer.Controls.Add(Me.grpAdvancedWizardsCustomer)
        Me.tabpAdvancedWizCustomer.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedWizCustomer.Name = "tabpAdvancedWizCustomer"
        Me.tabpAdvancedWizCustomer.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvancedWizCustomer.Size = New System.Drawing.Size(593, 262)
        Me.tabpAdvancedWizCustomer.TabIndex = 0
        Me.tabpAdvancedWizCustomer.Text = "Customer"
        Me.tabpAdvancedWizCustomer.UseVisualStyleBackColor = True
        '
        'grpAdvancedWizardsCustomer
        '
        Me.grpAdvancedWizardsCustomer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.chkWizardCustomerAccountRef)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.txtWizardCustomerAccountRefSeed)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.txtWizardCustomerAccountRefFormat)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.txtWizardCustomerAccountRef)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.lblWizardCustomerAccountRef)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.btnWizardOverrideTestCust)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.txtWizardOverrideValuesCust)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.lblWizardOverrideValuesCust)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.txtWizardOverrideFieldsCust)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.lblWizardOverrideFieldsCust)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.txtCustomerCountryCode)
        Me.grpAdvancedWizardsCustomer.Controls.Add(Me.lblCustomerCountryCode)
        Me.grpAdvancedWizardsCustomer.Location = New System.Drawing.Point(6, 6)
        Me.grpAdvancedWizardsCustomer.Name = "grpAdvancedWizardsCustomer"
        Me.grpAdvancedWizardsCustomer.Size = New System.Drawing.Size(581, 250)
        Me.grpAdvancedWizardsCustomer.TabIndex = 8
        Me.grpAdvancedWizardsCustomer.TabStop = False
        Me.grpAdvancedWizardsCustomer.Text = "Customer Wizard"
        '
        'chkWizardCustomerAccountRef
        '
        Me.chkWizardCustomerAccountRef.AutoSize = True
        Me.chkWizardCustomerAccountRef.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkWizardCustomerAccountRef.Checked = True
        Me.chkWizardCustomerAccountRef.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWizardCustomerAccountRef.Location = New System.Drawing.Point(6, 25)
        Me.chkWizardCustomerAccountRef.Name = "chkWizardCustomerAccountRef"
        Me.chkWizardCustomerAccountRef.Size = New System.Drawing.Size(517, 17)
        Me.chkWizardCustomerAccountRef.TabIndex = 47
        Me.chkWizardCustomerAccountRef.Tag = "WizardCustomerAccountRef,Boolean,False"
        Me.chkWizardCustomerAccountRef.Text = "Auto-generate a Customer Account Reference when using the  Create SoldTo / ShipTo" & _
    " / BillTo features"
        Me.chkWizardCustomerAccountRef.UseVisualStyleBackColor = True
        '
        'txtWizardCustomerAccountRefSeed
        '
        Me.txtWizardCustomerAccountRefSeed.Location = New System.Drawing.Point(392, 49)
        Me.txtWizardCustomerAccountRefSeed.MaxLength = 8
        Me.txtWizardCustomerAccountRefSeed.Name = "txtWizardCustomerAccountRefSeed"
        Me.txtWizardCustomerAccountRefSeed.Size = New System.Drawing.Size(135, 20)
        Me.txtWizardCustomerAccountRefSeed.TabIndex = 2
        Me.txtWizardCustomerAccountRefSeed.Tag = "WizardCustomerAccountRefSeed,Integer,"
        Me.tip.SetToolTip(Me.txtWizardCustomerAccountRefSeed, "Account Reference Seed; note that the maximum length for a Customer Account Refer" & _
        "ence in Sage 200 is 8 characters")
        '
        'txtWizardCustomerAccountRefFormat
        '
        Me.txtWizardCustomerAccountRefFormat.Location = New System.Drawing.Point(251, 49)
        Me.txtWizardCustomerAccountRefFormat.MaxLength = 8
        Me.txtWizardCustomerAccountRefFormat.Name = "txtWizardCustomerAccountRefFormat"
        Me.txtWizardCustomerAccountRefFormat.Size = New System.Drawing.Size(135, 20)
        Me.txtWizardCustomerAccountRefFormat.TabIndex = 1
        Me.txtWizardCustomerAccountRefFormat.Tag = "WizardCustomerAccountRefFormat,String,"
        Me.tip.SetToolTip(Me.txtWizardCustomerAccountRefFormat, "Account Reference Format; note that the maximum length for a Customer Account Ref" & _
        "erence in Sage 200 is 8 characters")
        '
        'txtWizardCustomerAccountRef
        '
        Me.txtWizardCustomerAccountRef.Location = New System.Drawing.Point(110, 49)
        Me.txtWizardCustomerAccountRef.MaxLength = 8
        Me.txtWizardCustomerAccountRef.Name = "txtWizardCustomerAccountRef"
        Me.txtWizardCustomerAccountRef.Size = New System.Drawing.Size(135, 20)
        Me.txtWizardCustomerAccountRef.TabIndex = 0
        Me.txtWizardCustomerAccountRef.Tag = "WizardCustomerAccountRefPrefix,String,"
        Me.tip.SetToolTip(Me.txtWizardCustomerAccountRef, "Account Reference Prefix; note that the maximum length for a Customer Account Ref" & _
        "erence in Sage 200 is 8 characters")
        '
        'lblWizardCustomerAccountRef
        '
        Me.lblWizardCustomerAccountRef.AutoSize = True
        Me.lblWizardCustomerAccountRef.Location = New System.Drawing.Point(6, 52)
        Me.lblWizardCustomerAccountRef.Name = "lblWizardCustomerAccountRef"
        Me.lblWizardCustomerAccountRef.Size = New System.Drawing.Size(70, 13)
        Me.lblWizardCustomerAccountRef.TabIndex = 46
        Me.lblWizardCustomerAccountRef.Text = "Account Ref."
        '
        'btnWizardOverrideTestCust
        '
        Me.btnWizardOverrideTestCust.Location = New System.Drawing.Point(455, 153)
        Me.btnWizardOverrideTestCust.Name = "btnWizardOverrideTestCust"
        Me.btnWizardOverrideTestCust.Size = New System.Drawing.Size(120, 25)
        Me.btnWizardOverrideTestCust.TabIndex = 6
        Me.btnWizardOverrideTestCust.Text = " &Test Separators"
        Me.tip.SetToolTip(Me.btnWizardOverrideTestCust, "Test Override settings number of separators")
        Me.btnWizardOverrideTestCust.UseVisualStyleBackColor = True
        '
        'txtWizardOverrideValuesCust
        '
        Me.txtWizardOverrideValuesCust.Location = New System.Drawing.Point(110, 127)
        Me.txtWizardOverrideValuesCust.Name = "txtWizardOverrideValuesCust"
        Me.txtWizardOverrideValuesCust.Size = New System.Drawing.Size(465, 20)
        Me.txtWizardOverrideValuesCust.TabIndex = 5
        Me.txtWizardOverrideValuesCust.Tag = "WizardOverrideValuesCust,String,"
        '
        'lblWizardOverrideValuesCust
        '
        Me.lblWizardOverrideValuesCust.AutoSize = True
        Me.lblWizardOverrideValuesCust.Location = New System.Drawing.Point(6, 130)
        Me.lblWizardOverrideValuesCust.Name = "lblWizardOverrideValuesCust"
        Me.lblWizardOverrideValuesCust.Size = New System.Drawing.Size(82, 13)
        Me.lblWizardOverrideValuesCust.TabIndex = 43
        Me.lblWizardOverrideValuesCust.Text = "Override Values"
        '
        'txtWizardOverrideFieldsCust
        '
        Me.txtWizardOverrideFieldsCust.Location = New System.Drawing.Point(110, 101)
        Me.txtWizardOverrideFieldsCust.Name = "txtWizardOverrideFieldsCust"
        Me.txtWizardOverrideFieldsCust.Size = New System.Drawing.Size(465, 20)
        Me.txtWizardOverrideFieldsCust.TabIndex = 4
        Me.txtWizardOverrideFieldsCust.Tag = "WizardOverrideFieldsCust,String,"
        '
        'lblWizardOverrideFieldsCust
        '
        Me.lblWizardOverrideFieldsCust.AutoSize = True
        Me.lblWizardOverrideFieldsCust.Location = New System.Drawing.Point(6, 104)
        Me.lblWizardOverrideFieldsCust.Name = "lblWizardOverrideFieldsCust"
        Me.lblWizardOverrideFieldsCust.Size = New System.Drawing.Size(77, 13)
        Me.lblWizardOverrideFieldsCust.TabIndex = 41
        Me.lblWizardOverrideFieldsCust.Text = "Override Fields"
        '
        'txtCustomerCountryCode
        '
        Me.txtCustomerCountryCode.Location = New System.Drawing.Point(110, 75)
        Me.txtCustomerCountryCode.Name = "txtCustomerCountryCode"
        Me.txtCustomerCountryCode.Size = New System.Drawing.Size(135, 20)
        Me.txtCustomerCountryCode.TabIndex = 3
        Me.txtCustomerCountryCode.Tag = "WizardCustomerCountryCode,String,GB"
        '
        'lblCustomerCountryCode
        '
        Me.lblCustomerCountryCode.AutoSize = True
        Me.lblCustomerCountryCode.Location = New System.Drawing.Point(6, 78)
        Me.lblCustomerCountryCode.Name = "lblCustomerCountryCode"
        Me.lblCustomerCountryCode.Size = New System.Drawing.Size(71, 13)
        Me.lblCustomerCountryCode.TabIndex = 3
        Me.lblCustomerCountryCode.Text = "Country Code"
        '
        'tabpAdvancedWizSupplier
        '
        Me.tabpAdvancedWizSupplier.Controls.Add(Me.grpAdvancedWizardsSupplier)
        Me.tabpAdvancedWizSupplier.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedWizSupplier.Name = "tabpAdvancedWizSupplier"
        Me.tabpAdvancedWizSupplier.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdvancedWizSupplier.Size = New System.Drawing.Size(593, 262)
        Me.tabpAdvancedWizSupplier.TabIndex = 1
        Me.tabpAdvancedWizSupplier.Text = "Supplier"
        Me.tabpAdvancedWizSupplier.UseVisualStyleBackColor = True
        '
        'grpAdvancedWizardsSupplier
        '
        Me.grpAdvancedWizardsSupplier.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAdvancedWizardsSupplier.Controls.Add(Me.btnWizardOverrideTestSupp)
        Me.grpAdvancedWizardsSupplier.Controls.Add(Me.txtWizardOverrideValuesSupp)
        Me.grpAdvancedWizardsSupplier.Controls.Add(Me.lblWizardOverrideValuesSupp)
        Me.grpAdvancedWizardsSupplier.Controls.Add(Me.txtWizardOverrideFieldsSupp)
        Me.grpAdvancedWizardsSupplier.Controls.Add(Me.lblWizardOverrideFieldsSupp)
        Me.grpAdvancedWizardsSupplier.Controls.Add(Me.txtSupplierCountryCode)
        Me.grpAdvancedWizardsSupplier.Controls.Add(Me.lblSupplierCountryCode)
        Me.grpAdvancedWizardsSupplier.Location = New System.Drawing.Point(6, 6)
        Me.grpAdvancedWizardsSupplier.Name = "grpAdvancedWizardsSupplier"
        Me.grpAdvancedWizardsSupplier.Size = New System.Drawing.Size(581, 250)
        Me.grpAdvancedWizardsSupplier.TabIndex = 10
        Me.grpAdvancedWizardsSupplier.TabStop = False
        Me.grpAdvancedWizardsSupplier.Text = "Supplier Wizard"
        '
        'btnWizardOverrideTestSupp
        '
        Me.btnWizardOverrideTestSupp.Location = New System.Drawing.Point(455, 101)
        Me.btnWizardOverrideTestSupp.Name = "btnWizardOverrideTestSupp"
        Me.btnWizardOverrideTestSupp.Size = New System.Drawing.Size(120, 25)
        Me.btnWizardOverrideTestSupp.TabIndex = 45
        Me.btnWizardOverrideTestSupp.Text = " &Test Separators"
        Me.tip.SetToolTip(Me.btnWizardOverrideTestSupp, "Test Override settings number of separators")
        Me.btnWizardOverrideTestSupp.UseVisualStyleBackColor = True
        '
        'txtWizardOverrideValuesSupp
        '
        Me.txtWizardOverrideValuesSupp.Location = New System.Drawing.Point(110, 75)
        Me.txtWizardOverrideValuesSupp.Name = "txtWizardOverrideValuesSupp"
        Me.txtWizardOverrideValuesSupp.Size = New System.Drawing.Size(465, 20)
        Me.txtWizardOverrideValuesSupp.TabIndex = 44
        Me.txtWizardOverrideValuesSupp.Tag = "WizardOverrideValuesSupp,String,"
        '
        'lblWizardOverrideValuesSupp
        '
        Me.lblWizardOverrideValuesSupp.AutoSize = True
        Me.lblWizardOverrideValuesSupp.Location = New System.Drawing.Point(6, 78)
        Me.lblWizardOverrideValuesSupp.Name = "lblWizardOverrideValuesSupp"
        Me.lblWizardOverrideValuesSupp.Size = New System.Drawing.Size(82, 13)
        Me.lblWizardOverrideValuesSupp.TabIndex = 43
        Me.lblWizardOverrideValuesSupp.Text = "Override Values"
        '
        'txtWizardOverrideFieldsSupp
        '
        Me.txtWizardOverrideFieldsSupp.Location = New System.Drawing.Point(110, 49)
        Me.txtWizardOverrideFieldsSupp.Name = "txtWizardOverrideFieldsSupp"
        Me.txtWizardOverrideFieldsSupp.Size = New System.Drawing.Size(465, 20)
        Me.txtWizardOverrideFieldsSupp.TabIndex = 42
        Me.txtWizardOverrideFieldsSupp.Tag = "WizardOverrideFieldsSupp,String,"
        '
        'lblWizardOverrideFieldsSupp
        '
        Me.lblWizardOverrideFieldsSupp.AutoSize = True
        Me.lblWizardOverrideFieldsSupp.Location = New System.Drawing.Point(6, 52)
        Me.lblWizardOverrideFieldsSupp.Name = "lblWizardOverrideFieldsSupp"
        Me.lblWizardOverrideFieldsSupp.Size = New System.Drawing.Size(77, 13)
        Me.lblWizardOverrideFieldsSupp.TabIndex = 41
        Me.lblWizardOverrideFieldsSupp.Text = "Override Fields"
        '
        'txtSupplierCountryCode
        '
        Me.txtSupplierCountryCode.Location = New System.Drawing.Point(110, 23)
        Me.txtSupplierCountryCode.Name = "txtSupplierCountryCode"
        Me.txtSupplierCountryCode.Size = New System.Drawing.Size(135, 20)
        Me.txtSupplierCountryCode.TabIndex = 4
        Me.txtSupplierCountryCode.Tag = "WizardSupplierCountryCode,String,GB"
        '
        'lblSupplierCountryCode
        '
        Me.lblSupplierCountryCode.AutoSize = True
        Me.lblSupplierCountryCode.Location = New System.Drawing.Point(6, 26)
        Me.lblSupplierCountryCode.Name = "lblSupplierCountryCode"
        Me.lblSupplierCountryCode.Size = New System.Drawing.Size(71, 13)
        Me.lblSupplierCountryCode.TabIndex = 3
        Me.lblSupplierCountryCode.Text = "Country Code"
        '
        'tabpAdvancedWizProduct
        '
        Me.tabpAdvancedWizProduct.Controls.Add(Me.grpAdvancedWizProdOverride)
        Me.tabpAdvancedWizProduct.Controls.Add(Me.grpAdvancedWizProdPrompts)
        Me.tabpAdvancedWizProduct.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdvancedWizProduct.Name = "tabpAdvancedWizProduct"
        Me.tabpAdvancedWizProduct.Size = New System.Drawing.Size(593, 262)
        Me.tabpAdvancedWizProduct.TabIndex = 2
        Me.tabpAdvancedWizProduct.Text = "Product"
        Me.tabpAdvancedWizProduct.UseVisualStyleBackColor = True
        '
        'grpAdvancedWizProdOverride
        '
        Me.grpAdvancedWizProdOverride.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.nudWizardProductTaxCodeN)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.nudWizardProductTaxCodeY)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.lblWizardProductTaxCode)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.txtWizardProductWarehouseBin)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.lblWizardProductWarehouseBin)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.txtWizardProductWarehouseCode)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.lblWizardProductWarehouseCode)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.btnWizardOverrideTestProd)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.txtWizardOverrideValuesProd)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.lblWizardOverrideValuesProd)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.txtWizardOverrideFieldsProd)
        Me.grpAdvancedWizProdOverride.Controls.Add(Me.lblWizardOverrideFieldsProd)
        Me.grpAdvancedWizProdOverride.Location = New System.Drawing.Point(6, 110)
        Me.grpAdvancedWizProdOverride.Name = "grpAdvancedWizProdOverride"
        Me.grpAdvancedWizProdOverride.Size = New System.Drawing.Size(581, 149)
        Me.grpAdvancedWizProdOverride.TabIndex = 9
        Me.grpAdvancedWizProdOverride.TabStop = False
        Me.grpAdvancedWizProdOverride.Text = "Product Wizard Overrides"
        '
        'nudWizardProductTaxCodeN
        '
        Me.nudWizardProductTaxCodeN.Location = New System.Drawing.Point(162, 100)
        Me.nudWizardProductTaxCodeN.Name = "nudWizardProductTaxCodeN"
        Me.nudWizardProductTaxCodeN.Size = New System.Drawing.Size(46, 20)
        Me.nudWizardProductTaxCodeN.TabIndex = 7
        Me.nudWizardProductTaxCodeN.Tag = "WizardProductTaxCodeN,Integer,2"
        Me.nudWizardProductTaxCodeN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudWizardProductTaxCodeN.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudWizardProductTaxCodeY
        '
        Me.nudWizardProductTaxCodeY.Location = New System.Drawing.Point(110, 100)
        Me.nudWizardProductTaxCodeY.Name = "nudWizardProductTaxCodeY"
        Me.nudWizardProductTaxCodeY.Size = New System.Drawing.Size(46, 20)
        Me.nudWizardProductTaxCodeY.TabIndex = 6
        Me.nudWizardProductTaxCodeY.Tag = "WizardProductTaxCodeY,Integer,1"
        Me.nudWizardProductTaxCodeY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudWizardProductTaxCodeY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblWizardProductTaxCode
        '
        Me.lblWizardProductTaxCode.AutoSize = True
        Me.lblWizardProductTaxCode.Location = New System.Drawing.Point(6, 103)
        Me.lblWizardProductTaxCode.Name = "lblWizardProductTaxCode"
        Me.lblWizardProductTaxCode.Size = New System.Drawing.Size(82, 13)
        Me.lblWizardProductTaxCode.TabIndex = 45
        Me.lblWizardProductTaxCode.Text = "Tax Code (Y/N)"
        '
        'txtWizardProductWarehouseBin
        '
        Me.txtWizardProductWarehouseBin.Location = New System.Drawing.Point(417, 22)
        Me.txtWizardProductWarehouseBin.Name = "txtWizardProductWarehouseBin"
        Me.txtWizardProductWarehouseBin.Size = New System.Drawing.Size(135, 20)
        Me.txtWizardProductWarehouseBin.TabIndex = 3
        Me.txtWizardProductWarehouseBin.Tag = "WizardProductWarehouseBin,String,"
        '
        'lblWizardProductWarehouseBin
        '
        Me.lblWizardProductWarehouseBin.AutoSize = True
        Me.lblWizardProductWarehouseBin.Location = New System.Drawing.Point(313, 25)
        Me.lblWizardProductWarehouseBin.Name = "lblWizardProductWarehouseBin"
        Me.lblWizardProductWarehouseBin.Size = New System.Drawing.Size(80, 13)
        Me.lblWizardProductWarehouseBin.TabIndex = 43
        Me.lblWizardProductWarehouseBin.Text = "Warehouse Bin"
        '
        'txtWizardProductWarehouseCode
        '
        Me.txtWizardProductWarehouseCode.Location = New System.Drawing.Point(110, 22)
        Me.txtWizardProductWarehouseCode.Name = "txtWizardProductWarehouseCode"
        Me.txtWizardProductWarehouseCode.Size = New System.Drawing.Size(135, 20)
        Me.txtWizardProductWarehouseCode.TabIndex = 2
        Me.txtWizardProductWarehouseCode.Tag = "WizardProductWarehouseCode,String,"
        '
        'lblWizardProductWarehouseCode
        '
        Me.lblWizardProductWarehouseCode.AutoSize = True
        Me.lblWizardProductWarehouseCode.Location = New System.Drawing.Point(6, 25)
        Me.lblWizardProductWarehouseCode.Name = "lblWizardProductWarehouseCode"
        Me.lblWizardProductWarehouseCode.Size = New System.Drawing.Size(90, 13)
        Me.lblWizardProductWarehouseCode.TabIndex = 41
        Me.lblWizardProductWarehouseCode.Text = "Warehouse Code"
        '
        'btnWizardOverrideTestProd
        '
        Me.btnWizardOverrideTestProd.Location = New System.Drawing.Point(455, 100)
        Me.btnWizardOverrideTestProd.Name = "btnWizardOverrideTestProd"
        Me.btnWizardOverrideTestProd.Size = New System.Drawing.Size(120, 25)
        Me.btnWizardOverrideTestProd.TabIndex = 40
        Me.btnWizardOverrideTestProd.Text = " &Test Separators"
        Me.tip.SetToolTip(Me.btnWizardOverrideTestProd, "Test Override settings number of separators")
        Me.btnWizardOverrideTestProd.UseVisualStyleBackColor = True
        '
        'txtWizardOverrideValuesProd
        '
        Me.txtWizardOverrideValuesProd.Location = New System.Drawing.Point(110, 74)
        Me.txtWizardOverrideValuesProd.Name = "txtWizardOverrideValuesProd"
        Me.txtWizardOverrideValuesProd.Size = New System.Drawing.Size(465, 20)
        Me.txtWizardOverrideValuesProd.TabIndex = 5
        Me.txtWizardOverrideValuesProd.Tag = "WizardOverrideValuesProd,String,"
        '
        'lblWizardOverrideValuesProd
        '
        Me.lblWizardOverrideValuesProd.AutoSize = True
        Me.lblWizardOverrideValuesProd.Location = New System.Drawing.Point(6, 77)
        Me.lblWizardOverrideValuesProd.Name = "lblWizardOverrideValuesProd"
        Me.lblWizardOverrideValuesProd.Size = New System.Drawing.Size(82, 13)
        Me.lblWizardOverrideValuesProd.TabIndex = 38
        Me.lblWizardOverrideValuesProd.Text = "Override Values"
        '
        'txtWizardOverrideFieldsProd
        '
        Me.txtWizardOverrideFieldsProd.Location = New System.Drawing.Point(110, 48)
        Me.txtWizardOverrideFieldsProd.Name = "txtWizardOverrideFieldsProd"
        Me.txtWizardOverrideFieldsProd.Size = New System.Drawing.Size(465, 20)
        Me.txtWizardOverrideFieldsProd.TabIndex = 4
        Me.txtWizardOverrideFieldsProd.Tag = "WizardOverrideFieldsProd,String,"
        '
        'lblWizardOverrideFieldsProd
        '
        Me.lblWizardOverrideFieldsProd.AutoSize = True
        Me.lblWizardOverrideFieldsProd.Location = New System.Drawing.Point(6, 51)
        Me.lblWizardOverrideFieldsProd.Name = "lblWizardOverrideFieldsProd"
        Me.lblWizardOverrideFieldsProd.Size = New System.Drawing.Size(77, 13)
        Me.lblWizardOverrideFieldsProd.TabIndex = 36
        Me.lblWizardOverrideFieldsProd.Text = "Override Fields"

    End Sub

End Class
End Namespace
