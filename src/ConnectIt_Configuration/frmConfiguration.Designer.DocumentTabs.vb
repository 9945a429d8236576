Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart3()
    Me.lblAllowedTaxRates.Size = New System.Drawing.Size(96, 13)
    Me.lblAllowedTaxRates.TabIndex = 50
    Me.lblAllowedTaxRates.Text = "Allowed Tax Rates"
    '
    'chkUseAlternatePrice
    '
    Me.chkUseAlternatePrice.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkUseAlternatePrice.Location = New System.Drawing.Point(6, 126)
    Me.chkUseAlternatePrice.Name = "chkUseAlternatePrice"
    Me.chkUseAlternatePrice.Size = New System.Drawing.Size(313, 17)
    Me.chkUseAlternatePrice.TabIndex = 48
    Me.chkUseAlternatePrice.Tag = "UseAlternatePriceFields,Boolean,False"
    Me.chkUseAlternatePrice.Text = "Use Alternate Currency fields for foreign currency documents"
    Me.chkUseAlternatePrice.UseVisualStyleBackColor = True
    '
    'chkSageDocNumberTransferred
    '
    Me.chkSageDocNumberTransferred.AutoSize = True
    Me.chkSageDocNumberTransferred.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSageDocNumberTransferred.Location = New System.Drawing.Point(6, 23)
    Me.chkSageDocNumberTransferred.Name = "chkSageDocNumberTransferred"
    Me.chkSageDocNumberTransferred.Size = New System.Drawing.Size(287, 17)
    Me.chkSageDocNumberTransferred.TabIndex = 0
    Me.chkSageDocNumberTransferred.Tag = "SageDocNumberTransferred,Boolean,False"
    Me.chkSageDocNumberTransferred.Text = "Transfer Sage Document Number back to QuoteWerks"
    Me.chkSageDocNumberTransferred.UseVisualStyleBackColor = True
    '
    'cboSageSalesDocNumberDestination
    '
    Me.cboSageSalesDocNumberDestination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboSageSalesDocNumberDestination.FormattingEnabled = True
    Me.cboSageSalesDocNumberDestination.Items.AddRange(New Object() {"CustomNumber01", "CustomNumber02", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomText11", "CustomText12", "CustomText13", "CustomText14", "CustomText15", "CustomText16", "CustomText17", "CustomText18", "CustomText19", "CustomText20", "CustomText21", "CustomText22", "CustomText23", "CustomText24"})
    Me.cboSageSalesDocNumberDestination.Location = New System.Drawing.Point(436, 21)
    Me.cboSageSalesDocNumberDestination.Name = "cboSageSalesDocNumberDestination"
    Me.cboSageSalesDocNumberDestination.Size = New System.Drawing.Size(159, 21)
    Me.cboSageSalesDocNumberDestination.TabIndex = 1
    Me.cboSageSalesDocNumberDestination.Tag = "SageSalesDocNumberDest,String,CustomText01"
    '
    'cboSagePurchaseDocNumberDestination
    '
    Me.cboSagePurchaseDocNumberDestination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboSagePurchaseDocNumberDestination.FormattingEnabled = True
    Me.cboSagePurchaseDocNumberDestination.Items.AddRange(New Object() {"CustomNumber01", "CustomNumber02", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomText11", "CustomText12", "CustomText13", "CustomText14", "CustomText15", "CustomText16", "CustomText17", "CustomText18", "CustomText19", "CustomText20", "CustomText21", "CustomText22", "CustomText23", "CustomText24"})
    Me.cboSagePurchaseDocNumberDestination.Location = New System.Drawing.Point(436, 48)
    Me.cboSagePurchaseDocNumberDestination.Name = "cboSagePurchaseDocNumberDestination"
    Me.cboSagePurchaseDocNumberDestination.Size = New System.Drawing.Size(159, 21)
    Me.cboSagePurchaseDocNumberDestination.TabIndex = 2
    Me.cboSagePurchaseDocNumberDestination.Tag = "SagePurchaseDocNumberDest,String,CustomText02"
    '
    'chkSageCreationDateDest
    '
    Me.chkSageCreationDateDest.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSageCreationDateDest.Location = New System.Drawing.Point(6, 77)
    Me.chkSageCreationDateDest.Name = "chkSageCreationDateDest"
    Me.chkSageCreationDateDest.Size = New System.Drawing.Size(283, 17)
    Me.chkSageCreationDateDest.TabIndex = 3
    Me.chkSageCreationDateDest.Tag = "SageCreationDateTransferred,Boolean,False"
    Me.chkSageCreationDateDest.Text = "Record Sage Document creation date in QuoteWerks"
    Me.chkSageCreationDateDest.UseVisualStyleBackColor = True
    '
    'cboSageCreationDateDest
    '
    Me.cboSageCreationDateDest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboSageCreationDateDest.FormattingEnabled = True
    Me.cboSageCreationDateDest.Items.AddRange(New Object() {"DocDate", "DocDueDate", "CustomDate01", "CustomDate02", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomText11", "CustomText12", "CustomText13", "CustomText14", "CustomText15", "CustomText16", "CustomText17", "CustomText18", "CustomText19", "CustomText20", "CustomText21", "CustomText22", "CustomText23", "CustomText24"})
    Me.cboSageCreationDateDest.Location = New System.Drawing.Point(436, 75)
    Me.cboSageCreationDateDest.Name = "cboSageCreationDateDest"
    Me.cboSageCreationDateDest.Size = New System.Drawing.Size(159, 21)
    Me.cboSageCreationDateDest.TabIndex = 4
    Me.cboSageCreationDateDest.Tag = "SageCreationDateDest,String,CustomDate01"
    '
    'chkSageUpdateDocDate
    '
    Me.chkSageUpdateDocDate.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSageUpdateDocDate.Location = New System.Drawing.Point(6, 103)
    Me.chkSageUpdateDocDate.Name = "chkSageUpdateDocDate"
    Me.chkSageUpdateDocDate.Size = New System.Drawing.Size(313, 17)
    Me.chkSageUpdateDocDate.TabIndex = 5
    Me.chkSageUpdateDocDate.Tag = "UpdateQWDocDate,Boolean,False"
    Me.chkSageUpdateDocDate.Text = "Amend the Document Date to today's date before transfer"
    Me.chkSageUpdateDocDate.UseVisualStyleBackColor = True
    '
    'lblSagePurchaseDocNumberDestination
    '
    Me.lblSagePurchaseDocNumberDestination.AutoSize = True
    Me.lblSagePurchaseDocNumberDestination.Location = New System.Drawing.Point(300, 51)
    Me.lblSagePurchaseDocNumberDestination.Name = "lblSagePurchaseDocNumberDestination"
    Me.lblSagePurchaseDocNumberDestination.Size = New System.Drawing.Size(135, 13)
    Me.lblSagePurchaseDocNumberDestination.TabIndex = 30
    Me.lblSagePurchaseDocNumberDestination.Text = "Purchase Doc number field"
    '
    'lblSageCreationDateDest
    '
    Me.lblSageCreationDateDest.AutoSize = True
    Me.lblSageCreationDateDest.Location = New System.Drawing.Point(300, 78)
    Me.lblSageCreationDateDest.Name = "lblSageCreationDateDest"
    Me.lblSageCreationDateDest.Size = New System.Drawing.Size(92, 13)
    Me.lblSageCreationDateDest.TabIndex = 27
    Me.lblSageCreationDateDest.Text = "Creation date field"
    '
    'lblSageSalesDocNumberDestination
    '
    Me.lblSageSalesDocNumberDestination.AutoSize = True
    Me.lblSageSalesDocNumberDestination.Location = New System.Drawing.Point(300, 24)
    Me.lblSageSalesDocNumberDestination.Name = "lblSageSalesDocNumberDestination"
    Me.lblSageSalesDocNumberDestination.Size = New System.Drawing.Size(116, 13)
    Me.lblSageSalesDocNumberDestination.TabIndex = 26
    Me.lblSageSalesDocNumberDestination.Text = "Sales Doc number field"
    '
    'tabpDocumentSageDef
    '
    Me.tabpDocumentSageDef.Controls.Add(Me.grpDocumentSageDefaultsGeneral)
    Me.tabpDocumentSageDef.Controls.Add(Me.grpDocumentSageDefaultsSales)
    Me.tabpDocumentSageDef.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentSageDef.Name = "tabpDocumentSageDef"
    Me.tabpDocumentSageDef.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpDocumentSageDef.Size = New System.Drawing.Size(613, 300)
    Me.tabpDocumentSageDef.TabIndex = 2
    Me.tabpDocumentSageDef.Text = "Sage Defaults"
    Me.tabpDocumentSageDef.UseVisualStyleBackColor = True
    '
    'grpDocumentSageDefaultsGeneral
    '
    Me.grpDocumentSageDefaultsGeneral.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grpDocumentSageDefaultsGeneral.Controls.Add(Me.txtSageGenDefaultCurrency)
    Me.grpDocumentSageDefaultsGeneral.Controls.Add(Me.lblDefaultCurrencyCode)
    Me.grpDocumentSageDefaultsGeneral.Location = New System.Drawing.Point(6, 6)
    Me.grpDocumentSageDefaultsGeneral.Name = "grpDocumentSageDefaultsGeneral"
    Me.grpDocumentSageDefaultsGeneral.Size = New System.Drawing.Size(601, 78)
    Me.grpDocumentSageDefaultsGeneral.TabIndex = 5
    Me.grpDocumentSageDefaultsGeneral.TabStop = False
    Me.grpDocumentSageDefaultsGeneral.Text = "General Document Defaults"
    '
    'txtSageGenDefaultCurrency
    '
    Me.txtSageGenDefaultCurrency.Location = New System.Drawing.Point(157, 19)
    Me.txtSageGenDefaultCurrency.MaxLength = 30
    Me.txtSageGenDefaultCurrency.Name = "txtSageGenDefaultCurrency"
    Me.txtSageGenDefaultCurrency.Size = New System.Drawing.Size(154, 20)
    Me.txtSageGenDefaultCurrency.TabIndex = 42
    Me.txtSageGenDefaultCurrency.Tag = "DefaultCurrencyCode,String,GBP"
    '
    'lblDefaultCurrencyCode
    '
    Me.lblDefaultCurrencyCode.AutoSize = True
    Me.lblDefaultCurrencyCode.Location = New System.Drawing.Point(13, 22)
    Me.lblDefaultCurrencyCode.Name = "lblDefaultCurrencyCode"
    Me.lblDefaultCurrencyCode.Size = New System.Drawing.Size(114, 13)
    Me.lblDefaultCurrencyCode.TabIndex = 43
    Me.lblDefaultCurrencyCode.Text = "Default Currency Code"
    '
    'grpDocumentSageDefaultsSales
    '
    Me.grpDocumentSageDefaultsSales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.chkRequestedDeliveryLineItem)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.chkPromisedDeliveryLineItem)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.txtRequestedDelivery)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.lblRequestedDelivery)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.txtPromisedDelivery)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.lblPromisedDelivery)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.lblSageSalesEarlySettlementDays2)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.nudSageSalesOrderDiscount)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.lblSageSalesOrderDiscount)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.nudSageSalesEarlySettlementDays)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.lblSageSalesEarlySettlementDays)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.nudSageSalesEarlySettlementDiscount)
    Me.grpDocumentSageDefaultsSales.Controls.Add(Me.lblSageSalesEarlySettlementDiscount)
    Me.grpDocumentSageDefaultsSales.Location = New System.Drawing.Point(6, 90)
    Me.grpDocumentSageDefaultsSales.Name = "grpDocumentSageDefaultsSales"
    Me.grpDocumentSageDefaultsSales.Size = New System.Drawing.Size(601, 204)
    Me.grpDocumentSageDefaultsSales.TabIndex = 4
    Me.grpDocumentSageDefaultsSales.TabStop = False
    Me.grpDocumentSageDefaultsSales.Text = "Sales Document Defaults"
    '
    'chkRequestedDeliveryLineItem
    '
    Me.chkRequestedDeliveryLineItem.AutoSize = True
    Me.chkRequestedDeliveryLineItem.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkRequestedDeliveryLineItem.Location = New System.Drawing.Point(317, 77)
    Me.chkRequestedDeliveryLineItem.Name = "chkRequestedDeliveryLineItem"
    Me.chkRequestedDeliveryLineItem.Size = New System.Drawing.Size(150, 17)
    Me.chkRequestedDeliveryLineItem.TabIndex = 5
    Me.chkRequestedDeliveryLineItem.Tag = "RequestedDeliveryLineItem,Boolean,False"
    Me.chkRequestedDeliveryLineItem.Text = "Transfer to Line Items also"
    Me.tip.SetToolTip(Me.chkRequestedDeliveryLineItem, "Please note that setting this value overrides that on the Products tab")
    Me.chkRequestedDeliveryLineItem.UseVisualStyleBackColor = True
    '
    'chkPromisedDeliveryLineItem
    '
    Me.chkPromisedDeliveryLineItem.AutoSize = True
    Me.chkPromisedDeliveryLineItem.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkPromisedDeliveryLineItem.Location = New System.Drawing.Point(317, 103)
    Me.chkPromisedDeliveryLineItem.Name = "chkPromisedDeliveryLineItem"
    Me.chkPromisedDeliveryLineItem.Size = New System.Drawing.Size(150, 17)
    Me.chkPromisedDeliveryLineItem.TabIndex = 7
    Me.chkPromisedDeliveryLineItem.Tag = "PromisedDeliveryLineItem,Boolean,False"
    Me.chkPromisedDeliveryLineItem.Text = "Transfer to Line Items also"
    Me.tip.SetToolTip(Me.chkPromisedDeliveryLineItem, "Please note that setting this value overrides that on the Products tab")
    Me.chkPromisedDeliveryLineItem.UseVisualStyleBackColor = True
    '
    'txtRequestedDelivery
    '
    Me.txtRequestedDelivery.Location = New System.Drawing.Point(157, 75)
    Me.txtRequestedDelivery.MaxLength = 30
    Me.txtRequestedDelivery.Name = "txtRequestedDelivery"
    Me.txtRequestedDelivery.Size = New System.Drawing.Size(154, 20)
    Me.txtRequestedDelivery.TabIndex = 4
    Me.txtRequestedDelivery.Tag = "RequestedDeliveryMacro,String,"
    '
    'lblRequestedDelivery
    '
    Me.lblRequestedDelivery.AutoSize = True
    Me.lblRequestedDelivery.Location = New System.Drawing.Point(6, 78)
    Me.lblRequestedDelivery.Name = "lblRequestedDelivery"
    Me.lblRequestedDelivery.Size = New System.Drawing.Size(126, 13)
    Me.lblRequestedDelivery.TabIndex = 47
    Me.lblRequestedDelivery.Text = "Requested Delivery Date"
    '
    'txtPromisedDelivery
    '
    Me.txtPromisedDelivery.Location = New System.Drawing.Point(157, 101)
    Me.txtPromisedDelivery.MaxLength = 30
    Me.txtPromisedDelivery.Name = "txtPromisedDelivery"
    Me.txtPromisedDelivery.Size = New System.Drawing.Size(154, 20)
    Me.txtPromisedDelivery.TabIndex = 6
    Me.txtPromisedDelivery.Tag = "PromisedDeliveryMacro,String,"
    '
    'lblPromisedDelivery
    '
    Me.lblPromisedDelivery.AutoSize = True
    Me.lblPromisedDelivery.Location = New System.Drawing.Point(6, 104)
    Me.lblPromisedDelivery.Name = "lblPromisedDelivery"
    Me.lblPromisedDelivery.Size = New System.Drawing.Size(117, 13)
    Me.lblPromisedDelivery.TabIndex = 45
    Me.lblPromisedDelivery.Text = "Promised Delivery Date"
    '
    'lblSageSalesEarlySettlementDays2
    '
    Me.lblSageSalesEarlySettlementDays2.AutoSize = True
    Me.lblSageSalesEarlySettlementDays2.Location = New System.Drawing.Point(332, 25)
    Me.lblSageSalesEarlySettlementDays2.Name = "lblSageSalesEarlySettlementDays2"
    Me.lblSageSalesEarlySettlementDays2.Size = New System.Drawing.Size(29, 13)
    Me.lblSageSalesEarlySettlementDays2.TabIndex = 2
    Me.lblSageSalesEarlySettlementDays2.Text = "days"
    '
    'nudSageSalesOrderDiscount
    '
    Me.nudSageSalesOrderDiscount.DecimalPlaces = 1
    Me.nudSageSalesOrderDiscount.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.nudSageSalesOrderDiscount.Location = New System.Drawing.Point(157, 49)
    Me.nudSageSalesOrderDiscount.Name = "nudSageSalesOrderDiscount"
    Me.nudSageSalesOrderDiscount.Size = New System.Drawing.Size(46, 20)
    Me.nudSageSalesOrderDiscount.TabIndex = 3
    Me.nudSageSalesOrderDiscount.Tag = "SageSalesOrderDiscount,Integer,0"
    Me.nudSageSalesOrderDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblSageSalesOrderDiscount
    '
    Me.lblSageSalesOrderDiscount.AutoSize = True
    Me.lblSageSalesOrderDiscount.Location = New System.Drawing.Point(6, 51)
    Me.lblSageSalesOrderDiscount.Name = "lblSageSalesOrderDiscount"
    Me.lblSageSalesOrderDiscount.Size = New System.Drawing.Size(95, 13)
    Me.lblSageSalesOrderDiscount.TabIndex = 33
    Me.lblSageSalesOrderDiscount.Text = "Order Discount (%)"
    '
    'nudSageSalesEarlySettlementDays
    '
    Me.nudSageSalesEarlySettlementDays.Location = New System.Drawing.Point(280, 23)
    Me.nudSageSalesEarlySettlementDays.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
    Me.nudSageSalesEarlySettlementDays.Name = "nudSageSalesEarlySettlementDays"
    Me.nudSageSalesEarlySettlementDays.Size = New System.Drawing.Size(46, 20)
    Me.nudSageSalesEarlySettlementDays.TabIndex = 1
    Me.nudSageSalesEarlySettlementDays.Tag = "SageSalesEarlySettlementDays,Integer,0"
    Me.nudSageSalesEarlySettlementDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblSageSalesEarlySettlementDays
    '
    Me.lblSageSalesEarlySettlementDays.AutoSize = True
    Me.lblSageSalesEarlySettlementDays.Location = New System.Drawing.Point(209, 25)
    Me.lblSageSalesEarlySettlementDays.Name = "lblSageSalesEarlySettlementDays"
    Me.lblSageSalesEarlySettlementDays.Size = New System.Drawing.Size(65, 13)
    Me.lblSageSalesEarlySettlementDays.TabIndex = 30
    Me.lblSageSalesEarlySettlementDays.Text = "if paid within"
    '
    'nudSageSalesEarlySettlementDiscount
    '
    Me.nudSageSalesEarlySettlementDiscount.DecimalPlaces = 1
    Me.nudSageSalesEarlySettlementDiscount.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.nudSageSalesEarlySettlementDiscount.Location = New System.Drawing.Point(157, 23)
    Me.nudSageSalesEarlySettlementDiscount.Name = "nudSageSalesEarlySettlementDiscount"
    Me.nudSageSalesEarlySettlementDiscount.Size = New System.Drawing.Size(46, 20)
    Me.nudSageSalesEarlySettlementDiscount.TabIndex = 0
    Me.nudSageSalesEarlySettlementDiscount.Tag = "SageSalesEarlySettlementDiscount,Integer,0"
    Me.nudSageSalesEarlySettlementDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblSageSalesEarlySettlementDiscount
    '
    Me.lblSageSalesEarlySettlementDiscount.AutoSize = True
    Me.lblSageSalesEarlySettlementDiscount.Location = New System.Drawing.Point(6, 25)
    Me.lblSageSalesEarlySettlementDiscount.Name = "lblSageSalesEarlySettlementDiscount"
    Me.lblSageSalesEarlySettlementDiscount.Size = New System.Drawing.Size(145, 13)
    Me.lblSageSalesEarlySettlementDiscount.TabIndex = 29
    Me.lblSageSalesEarlySettlementDiscount.Text = "Early Settlement Discount (%)"
    '
    'tabpDocumentSales
    '
    Me.tabpDocumentSales.Controls.Add(Me.tabDocumentSales)
    Me.tabpDocumentSales.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentSales.Name = "tabpDocumentSales"
    Me.tabpDocumentSales.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpDocumentSales.Size = New System.Drawing.Size(613, 300)
    Me.tabpDocumentSales.TabIndex = 3
    Me.tabpDocumentSales.Text = "Sales Documents"
    Me.tabpDocumentSales.UseVisualStyleBackColor = True
    '
    'tabDocumentSales
    '
    Me.tabDocumentSales.Controls.Add(Me.tabpDocumentSalesMain)
    Me.tabDocumentSales.Controls.Add(Me.tabpDocumentSalesHeader)
    Me.tabDocumentSales.Controls.Add(Me.tabpDocumentSalesItem)
    Me.tabDocumentSales.Location = New System.Drawing.Point(3, 6)
    Me.tabDocumentSales.Name = "tabDocumentSales"
    Me.tabDocumentSales.SelectedIndex = 0
    Me.tabDocumentSales.Size = New System.Drawing.Size(607, 291)
    Me.tabDocumentSales.TabIndex = 0
    '
    'tabpDocumentSalesMain
    '
    Me.tabpDocumentSalesMain.Controls.Add(Me.grpDocumentSalesMain)
    Me.tabpDocumentSalesMain.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentSalesMain.Name = "tabpDocumentSalesMain"
    Me.tabpDocumentSalesMain.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpDocumentSalesMain.Size = New System.Drawing.Size(599, 265)
    Me.tabpDocumentSalesMain.TabIndex = 0
    Me.tabpDocumentSalesMain.Text = "Main"
    Me.tabpDocumentSalesMain.UseVisualStyleBackColor = True
    '
    'grpDocumentSalesMain
    '
    Me.grpDocumentSalesMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grpDocumentSalesMain.Controls.Add(Me.lblPromptDuplicateCustomerPOSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkPromptDuplicateCustomerPOSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkPromptCustomerOnHoldSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.lblShippingCostLineTypeSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.cboShippingCostLineTypeSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.txtShippingCostCodeSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.lblShippingCostCodeSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.txtShippingCostDescriptionSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.lblShippingCostDescriptionSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkTransferShippingCostSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkPromptCreditLimitSales)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkDefaultSupplyFromQuoteWerks)
    Me.grpDocumentSalesMain.Controls.Add(Me.cboDefaultSupplyFromQuoteWerks)
    Me.grpDocumentSalesMain.Controls.Add(Me.cboSagePriorityFromQuoteWerks)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkSagePriorityFromSageCustomer)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkSageSOTaxFromSageCustomer)
    Me.grpDocumentSalesMain.Controls.Add(Me.chkSageSOQWExchangeRate)
    Me.grpDocumentSalesMain.Location = New System.Drawing.Point(6, 6)
    Me.grpDocumentSalesMain.Name = "grpDocumentSalesMain"
    Me.grpDocumentSalesMain.Size = New System.Drawing.Size(587, 256)
    Me.grpDocumentSalesMain.TabIndex = 4
    Me.grpDocumentSalesMain.TabStop = False
    Me.grpDocumentSalesMain.Text = "Main Sales Document Settings"
    '
    'lblPromptDuplicateCustomerPOSales
    '
    Me.lblPromptDuplicateCustomerPOSales.AutoSize = True
    Me.lblPromptDuplicateCustomerPOSales.Location = New System.Drawing.Point(6, 191)
    Me.lblPromptDuplicateCustomerPOSales.Name = "lblPromptDuplicateCustomerPOSales"
    Me.lblPromptDuplicateCustomerPOSales.Size = New System.Drawing.Size(238, 13)
    Me.lblPromptDuplicateCustomerPOSales.TabIndex = 16
    Me.lblPromptDuplicateCustomerPOSales.Text = "(NOTE: Sales Orders and Proformas check only.)"
    '
    'chkPromptDuplicateCustomerPOSales
    '
    Me.chkPromptDuplicateCustomerPOSales.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkPromptDuplicateCustomerPOSales.Location = New System.Drawing.Point(6, 171)
    Me.chkPromptDuplicateCustomerPOSales.Name = "chkPromptDuplicateCustomerPOSales"
    Me.chkPromptDuplicateCustomerPOSales.Size = New System.Drawing.Size(266, 17)
    Me.chkPromptDuplicateCustomerPOSales.TabIndex = 8
    Me.chkPromptDuplicateCustomerPOSales.Tag = "PromptDuplicateCustomerPOSales,Boolean,False"
    Me.chkPromptDuplicateCustomerPOSales.Text = "Prompt and ask if ok for duplicate Customer PO"
    Me.chkPromptDuplicateCustomerPOSales.UseVisualStyleBackColor = True
    '
    'chkPromptCustomerOnHoldSales
    '
    Me.chkPromptCustomerOnHoldSales.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkPromptCustomerOnHoldSales.Location = New System.Drawing.Point(6, 148)
    Me.chkPromptCustomerOnHoldSales.Name = "chkPromptCustomerOnHoldSales"
    Me.chkPromptCustomerOnHoldSales.Size = New System.Drawing.Size(266, 17)
    Me.chkPromptCustomerOnHoldSales.TabIndex = 7
    Me.chkPromptCustomerOnHoldSales.Tag = "PromptCustomerOnHoldSales,Boolean,False"
    Me.chkPromptCustomerOnHoldSales.Text = "Prompt and ask if ok for Customer On Hold"
    Me.chkPromptCustomerOnHoldSales.UseVisualStyleBackColor = True
    '
    'lblShippingCostLineTypeSales
    '
    Me.lblShippingCostLineTypeSales.AutoSize = True
    Me.lblShippingCostLineTypeSales.Location = New System.Drawing.Point(275, 172)
    Me.lblShippingCostLineTypeSales.Name = "lblShippingCostLineTypeSales"
    Me.lblShippingCostLineTypeSales.Size = New System.Drawing.Size(54, 13)
    Me.lblShippingCostLineTypeSales.TabIndex = 10
    Me.lblShippingCostLineTypeSales.Text = "Line Type"
    '
    'cboShippingCostLineTypeSales
    '
    Me.cboShippingCostLineTypeSales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboShippingCostLineTypeSales.FormattingEnabled = True
    Me.cboShippingCostLineTypeSales.Items.AddRange(New Object() {"Charge", "Product"})
    Me.cboShippingCostLineTypeSales.Location = New System.Drawing.Point(341, 169)
    Me.cboShippingCostLineTypeSales.Name = "cboShippingCostLineTypeSales"
    Me.cboShippingCostLineTypeSales.Size = New System.Drawing.Size(150, 21)
    Me.cboShippingCostLineTypeSales.TabIndex = 11
    Me.cboShippingCostLineTypeSales.Tag = "ShippingCostLineTypeSales,String,Charge"
    '
    'txtShippingCostCodeSales
    '
    Me.txtShippingCostCodeSales.Location = New System.Drawing.Point(341, 196)
    Me.txtShippingCostCodeSales.MaxLength = 30
    Me.txtShippingCostCodeSales.Name = "txtShippingCostCodeSales"
    Me.txtShippingCostCodeSales.Size = New System.Drawing.Size(150, 20)
    Me.txtShippingCostCodeSales.TabIndex = 13
    Me.txtShippingCostCodeSales.Tag = "ShippingCostCodeSales,String,SHIPPING"
    '
    'lblShippingCostCodeSales
    '
    Me.lblShippingCostCodeSales.AutoSize = True
    Me.lblShippingCostCodeSales.Location = New System.Drawing.Point(275, 199)
    Me.lblShippingCostCodeSales.Name = "lblShippingCostCodeSales"
    Me.lblShippingCostCodeSales.Size = New System.Drawing.Size(32, 13)
    Me.lblShippingCostCodeSales.TabIndex = 12
    Me.lblShippingCostCodeSales.Text = "Code"
    '
    'txtShippingCostDescriptionSales
    '
    Me.txtShippingCostDescriptionSales.Location = New System.Drawing.Point(341, 222)
    Me.txtShippingCostDescriptionSales.MaxLength = 30
    Me.txtShippingCostDescriptionSales.Name = "txtShippingCostDescriptionSales"
    Me.txtShippingCostDescriptionSales.Size = New System.Drawing.Size(240, 20)
    Me.txtShippingCostDescriptionSales.TabIndex = 15
    Me.txtShippingCostDescriptionSales.Tag = "ShippingCostDescriptionSales,String,Shipping Cost"
    '
    'lblShippingCostDescriptionSales
    '
    Me.lblShippingCostDescriptionSales.AutoSize = True
    Me.lblShippingCostDescriptionSales.Location = New System.Drawing.Point(275, 225)
    Me.lblShippingCostDescriptionSales.Name = "lblShippingCostDescriptionSales"
    Me.lblShippingCostDescriptionSales.Size = New System.Drawing.Size(60, 13)
    Me.lblShippingCostDescriptionSales.TabIndex = 14
    Me.lblShippingCostDescriptionSales.Text = "Description"
    '
    'chkTransferShippingCostSales
    '
    Me.chkTransferShippingCostSales.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkTransferShippingCostSales.Location = New System.Drawing.Point(278, 146)
    Me.chkTransferShippingCostSales.Name = "chkTransferShippingCostSales"
    Me.chkTransferShippingCostSales.Size = New System.Drawing.Size(266, 17)
    Me.chkTransferShippingCostSales.TabIndex = 9
    Me.chkTransferShippingCostSales.Tag = "TransferShippingCostSales,Boolean,False"
    Me.chkTransferShippingCostSales.Text = "Transfer Shipping Cost from QuoteWerks"
    Me.chkTransferShippingCostSales.UseVisualStyleBackColor = True
    '
    'chkPromptCreditLimitSales
    '
    Me.chkPromptCreditLimitSales.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkPromptCreditLimitSales.Location = New System.Drawing.Point(6, 125)
    Me.chkPromptCreditLimitSales.Name = "chkPromptCreditLimitSales"
    Me.chkPromptCreditLimitSales.Size = New System.Drawing.Size(266, 17)
    Me.chkPromptCreditLimitSales.TabIndex = 6
    Me.chkPromptCreditLimitSales.Tag = "PromptCreditLimitSales,Boolean,False"
    Me.chkPromptCreditLimitSales.Text = "Prompt and ask if ok to exceed Credit Limit"
    Me.chkPromptCreditLimitSales.UseVisualStyleBackColor = True
    '
    'chkDefaultSupplyFromQuoteWerks
    '
    Me.chkDefaultSupplyFromQuoteWerks.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkDefaultSupplyFromQuoteWerks.Location = New System.Drawing.Point(6, 75)
    Me.chkDefaultSupplyFromQuoteWerks.Name = "chkDefaultSupplyFromQuoteWerks"
    Me.chkDefaultSupplyFromQuoteWerks.Size = New System.Drawing.Size(266, 17)
    Me.chkDefaultSupplyFromQuoteWerks.TabIndex = 2
    Me.chkDefaultSupplyFromQuoteWerks.Tag = "DefaultSupplyFromQuoteWerks,Boolean,False"
    Me.chkDefaultSupplyFromQuoteWerks.Text = "By Default Supply from QuoteWerks"
    Me.chkDefaultSupplyFromQuoteWerks.UseVisualStyleBackColor = True
    '
    'cboDefaultSupplyFromQuoteWerks
    '
    Me.cboDefaultSupplyFromQuoteWerks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboDefaultSupplyFromQuoteWerks.FormattingEnabled = True
    Me.cboDefaultSupplyFromQuoteWerks.Items.AddRange(New Object() {"CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomText11", "CustomText12", "CustomText13", "CustomText14", "CustomText15", "CustomText16", "CustomText17", "CustomText18", "CustomText19", "CustomText20", "CustomText21", "CustomText22", "CustomText23", "CustomText24", "ShipVia", "FOB", "Terms", "SoldToCompany", "SoldToContact", "SoldToTitle", "SoldToAddress1", "SoldToAddress2", "SoldToAddress3", "SoldToCity", "SoldToState", "SoldToPostalCode", "SoldToCountry", "SoldToEmail", "SoldToPhone", "SoldToPhoneExt", "SoldToFax", "SoldToFaxExt", "SoldToMobile", "ShipToCompany", "ShipToContact", "ShipToTitle", "ShipToAddress1", "ShipToAddress2", "ShipToAddress3", "ShipToCity", "ShipToState", "ShipToPostalCode", "ShipToCountry", "ShipToEmail", "ShipToPhone", "ShipToPhoneExt", "ShipToFax", "ShipToFaxExt", "ShipToMobile", "BillToCompany", "BillToContact", "BillToTitle", "BillToAddress1", "BillToAddress2", "BillToAddress3", "BillToCity", "BillToState", "BillToPostalCode", "BillToCountry", "BillToEmail", "BillToPhone", "BillToPhoneExt", "BillToFax", "BillToFaxExt", "BillToMobile"})
    Me.cboDefaultSupplyFromQuoteWerks.Location = New System.Drawing.Point(278, 73)
    Me.cboDefaultSupplyFromQuoteWerks.Name = "cboDefaultSupplyFromQuoteWerks"
    Me.cboDefaultSupplyFromQuoteWerks.Size = New System.Drawing.Size(159, 21)
    Me.cboDefaultSupplyFromQuoteWerks.TabIndex = 3
    Me.cboDefaultSupplyFromQuoteWerks.Tag = "DefaultSupplyFromQuoteWerksField,String,"
    '
    'cboSagePriorityFromQuoteWerks
    '
    Me.cboSagePriorityFromQuoteWerks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboSagePriorityFromQuoteWerks.FormattingEnabled = True
    Me.cboSagePriorityFromQuoteWerks.Items.AddRange(New Object() {"CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomText11", "CustomText12", "CustomText13", "CustomText14", "CustomText15", "CustomText16", "CustomText17", "CustomText18", "CustomText19", "CustomText20", "CustomText21", "CustomText22", "CustomText23", "CustomText24", "ShipVia", "FOB", "Terms", "SoldToCompany", "SoldToContact", "SoldToTitle", "SoldToAddress1", "SoldToAddress2", "SoldToAddress3", "SoldToCity", "SoldToState", "SoldToPostalCode", "SoldToCountry", "SoldToEmail", "SoldToPhone", "SoldToPhoneExt", "SoldToFax", "SoldToFaxExt", "SoldToMobile", "ShipToCompany", "ShipToContact", "ShipToTitle", "ShipToAddress1", "ShipToAddress2", "ShipToAddress3", "ShipToCity", "ShipToState", "ShipToPostalCode", "ShipToCountry", "ShipToEmail", "ShipToPhone", "ShipToPhoneExt", "ShipToFax", "ShipToFaxExt", "ShipToMobile", "BillToCompany", "BillToContact", "BillToTitle", "BillToAddress1", "BillToAddress2", "BillToAddress3", "BillToCity", "BillToState", "BillToPostalCode", "BillToCountry", "BillToEmail", "BillToPhone", "BillToPhoneExt", "BillToFax", "BillToFaxExt", "BillToMobile"})
    Me.cboSagePriorityFromQuoteWerks.Location = New System.Drawing.Point(278, 100)
    Me.cboSagePriorityFromQuoteWerks.Name = "cboSagePriorityFromQuoteWerks"
    Me.cboSagePriorityFromQuoteWerks.Size = New System.Drawing.Size(159, 21)
    Me.cboSagePriorityFromQuoteWerks.TabIndex = 5
    Me.cboSagePriorityFromQuoteWerks.Tag = "SagePriorityFromQuoteWerksField,String,"
    '
    'chkSagePriorityFromSageCustomer
    '
    Me.chkSagePriorityFromSageCustomer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSagePriorityFromSageCustomer.Location = New System.Drawing.Point(6, 102)
    Me.chkSagePriorityFromSageCustomer.Name = "chkSagePriorityFromSageCustomer"
    Me.chkSagePriorityFromSageCustomer.Size = New System.Drawing.Size(266, 17)
    Me.chkSagePriorityFromSageCustomer.TabIndex = 4
    Me.chkSagePriorityFromSageCustomer.Tag = "SagePriorityFromQuoteWerks,Boolean,False"
    Me.chkSagePriorityFromSageCustomer.Text = "Order Priority from QuoteWerks"
    Me.chkSagePriorityFromSageCustomer.UseVisualStyleBackColor = True
    '
    'chkSageSOTaxFromSageCustomer
    '
    Me.chkSageSOTaxFromSageCustomer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSageSOTaxFromSageCustomer.Location = New System.Drawing.Point(6, 52)
    Me.chkSageSOTaxFromSageCustomer.Name = "chkSageSOTaxFromSageCustomer"
    Me.chkSageSOTaxFromSageCustomer.Size = New System.Drawing.Size(266, 17)
    Me.chkSageSOTaxFromSageCustomer.TabIndex = 1
    Me.chkSageSOTaxFromSageCustomer.Tag = "SageSOTaxFromSageCustomer,Boolean,False"
    Me.chkSageSOTaxFromSageCustomer.Text = "Tax Rate from Sage Customer "
    Me.chkSageSOTaxFromSageCustomer.UseVisualStyleBackColor = True
    '
    'chkSageSOQWExchangeRate
    '
    Me.chkSageSOQWExchangeRate.AutoSize = True
    Me.chkSageSOQWExchangeRate.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSageSOQWExchangeRate.Location = New System.Drawing.Point(6, 29)
    Me.chkSageSOQWExchangeRate.Name = "chkSageSOQWExchangeRate"
    Me.chkSageSOQWExchangeRate.Size = New System.Drawing.Size(266, 17)
    Me.chkSageSOQWExchangeRate.TabIndex = 0
    Me.chkSageSOQWExchangeRate.Tag = "SageSOQWExchangeRate,Boolean,False"
    Me.chkSageSOQWExchangeRate.Text = "Exchange Rate from QuoteWerks Exchange Rate "
    Me.chkSageSOQWExchangeRate.UseVisualStyleBackColor = True
    '
    'tabpDocumentSalesHeader
    '
    Me.tabpDocumentSalesHeader.Controls.Add(Me.grpDocumentSalesHeader)
    Me.tabpDocumentSalesHeader.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentSalesHeader.Name = "tabpDocumentSalesHeader"
    Me.tabpDocumentSalesHeader.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpDocumentSalesHeader.Size = New System.Drawing.Size(599, 265)
    Me.tabpDocumentSalesHeader.TabIndex = 1
    Me.tabpDocumentSalesHeader.Text = "Document Header Overrides"
    Me.tabpDocumentSalesHeader.UseVisualStyleBackColor = True
    '
    'grpDocumentSalesHeader
    '
    Me.grpDocumentSalesHeader.Controls.Add(Me.txtSalesOverrideHeaderBlanks)
    Me.grpDocumentSalesHeader.Controls.Add(Me.lblSalesOverrideHeaderBlanks)
    Me.grpDocumentSalesHeader.Controls.Add(Me.btnDocumentSalesHeaderTest)
    Me.grpDocumentSalesHeader.Controls.Add(Me.txtSalesOverrideHeaderValues)
    Me.grpDocumentSalesHeader.Controls.Add(Me.lblSalesOverrideHeaderValues)
    Me.grpDocumentSalesHeader.Controls.Add(Me.txtSalesOverrideHeaderFields)
    Me.grpDocumentSalesHeader.Controls.Add(Me.lblSalesOverrideHeaderFields)
    Me.grpDocumentSalesHeader.Location = New System.Drawing.Point(6, 6)
    Me.grpDocumentSalesHeader.Name = "grpDocumentSalesHeader"
    Me.grpDocumentSalesHeader.Size = New System.Drawing.Size(587, 253)
    Me.grpDocumentSalesHeader.TabIndex = 1
    Me.grpDocumentSalesHeader.TabStop = False
    Me.grpDocumentSalesHeader.Text = "Sales Document Header Override Settings"
    '
    'txtSalesOverrideHeaderBlanks
    '
    Me.txtSalesOverrideHeaderBlanks.Location = New System.Drawing.Point(110, 152)
    Me.txtSalesOverrideHeaderBlanks.MaxLength = 30
    Me.txtSalesOverrideHeaderBlanks.Name = "txtSalesOverrideHeaderBlanks"
    Me.txtSalesOverrideHeaderBlanks.Size = New System.Drawing.Size(390, 20)
    Me.txtSalesOverrideHeaderBlanks.TabIndex = 2
    Me.txtSalesOverrideHeaderBlanks.Tag = "SalesOverrideHeaderBlanks,String,"
    Me.tip.SetToolTip(Me.txtSalesOverrideHeaderBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'lblSalesOverrideHeaderBlanks
    '
    Me.lblSalesOverrideHeaderBlanks.AutoSize = True
    Me.lblSalesOverrideHeaderBlanks.Location = New System.Drawing.Point(6, 155)
    Me.lblSalesOverrideHeaderBlanks.Name = "lblSalesOverrideHeaderBlanks"
    Me.lblSalesOverrideHeaderBlanks.Size = New System.Drawing.Size(82, 13)
    Me.lblSalesOverrideHeaderBlanks.TabIndex = 47
    Me.lblSalesOverrideHeaderBlanks.Text = "Override Blanks"
    Me.tip.SetToolTip(Me.lblSalesOverrideHeaderBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'btnDocumentSalesHeaderTest
    '
    Me.btnDocumentSalesHeaderTest.Location = New System.Drawing.Point(506, 152)
    Me.btnDocumentSalesHeaderTest.Name = "btnDocumentSalesHeaderTest"
    Me.btnDocumentSalesHeaderTest.Size = New System.Drawing.Size(75, 23)
    Me.btnDocumentSalesHeaderTest.TabIndex = 3
    Me.btnDocumentSalesHeaderTest.Text = "&Test"
    Me.btnDocumentSalesHeaderTest.UseVisualStyleBackColor = True
    '
    'txtSalesOverrideHeaderValues
    '
    Me.txtSalesOverrideHeaderValues.Location = New System.Drawing.Point(110, 88)
    Me.txtSalesOverrideHeaderValues.Multiline = True
    Me.txtSalesOverrideHeaderValues.Name = "txtSalesOverrideHeaderValues"
    Me.txtSalesOverrideHeaderValues.Size = New System.Drawing.Size(471, 58)
    Me.txtSalesOverrideHeaderValues.TabIndex = 1
    Me.txtSalesOverrideHeaderValues.Tag = "SalesOverrideHeaderValues,String,"
    Me.tip.SetToolTip(Me.txtSalesOverrideHeaderValues, "Enter specific values or macros separated by pipes (""|"")")
    '
    'lblSalesOverrideHeaderValues
    '
    Me.lblSalesOverrideHeaderValues.AutoSize = True
    Me.lblSalesOverrideHeaderValues.Location = New System.Drawing.Point(6, 91)
    Me.lblSalesOverrideHeaderValues.Name = "lblSalesOverrideHeaderValues"
    Me.lblSalesOverrideHeaderValues.Size = New System.Drawing.Size(82, 13)
    Me.lblSalesOverrideHeaderValues.TabIndex = 15
    Me.lblSalesOverrideHeaderValues.Text = "Override Values"
    Me.tip.SetToolTip(Me.lblSalesOverrideHeaderValues, "Enter specific values or macros separated by pipes (""|"")")
    '
    'txtSalesOverrideHeaderFields
    '
    Me.txtSalesOverrideHeaderFields.Location = New System.Drawing.Point(110, 24)
    Me.txtSalesOverrideHeaderFields.Multiline = True
    Me.txtSalesOverrideHeaderFields.Name = "txtSalesOverrideHeaderFields"
    Me.txtSalesOverrideHeaderFields.Size = New System.Drawing.Size(471, 58)
    Me.txtSalesOverrideHeaderFields.TabIndex = 0
    Me.txtSalesOverrideHeaderFields.Tag = "SalesOverrideHeaderFields,String,"
    Me.tip.SetToolTip(Me.txtSalesOverrideHeaderFields, "Enter Sage field names separated by pipes (""|"")")
    '
    'lblSalesOverrideHeaderFields
    '
    Me.lblSalesOverrideHeaderFields.AutoSize = True
    Me.lblSalesOverrideHeaderFields.Location = New System.Drawing.Point(6, 27)
    Me.lblSalesOverrideHeaderFields.Name = "lblSalesOverrideHeaderFields"
    Me.lblSalesOverrideHeaderFields.Size = New System.Drawing.Size(105, 13)
    Me.lblSalesOverrideHeaderFields.TabIndex = 13
    Me.lblSalesOverrideHeaderFields.Text = "Sage Override Fields"
    Me.tip.SetToolTip(Me.lblSalesOverrideHeaderFields, "Enter Sage field names separated by pipes (""|"")")
    '
    'tabpDocumentSalesItem
    '
    Me.tabpDocumentSalesItem.Controls.Add(Me.grpDocumentSalesItem)
    Me.tabpDocumentSalesItem.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentSalesItem.Name = "tabpDocumentSalesItem"
    Me.tabpDocumentSalesItem.Size = New System.Drawing.Size(599, 265)
    Me.tabpDocumentSalesItem.TabIndex = 3
    Me.tabpDocumentSalesItem.Text = "Document Items Overrides"
    Me.tabpDocumentSalesItem.UseVisualStyleBackColor = True
    '
    'grpDocumentSalesItem
    '
    Me.grpDocumentSalesItem.Controls.Add(Me.txtSalesOverrideItemBlanks)
    Me.grpDocumentSalesItem.Controls.Add(Me.lblSalesOverrideItemBlanks)
    Me.grpDocumentSalesItem.Controls.Add(Me.btnDocumentSalesItemTest)
    Me.grpDocumentSalesItem.Controls.Add(Me.txtSalesOverrideItemValues)
    Me.grpDocumentSalesItem.Controls.Add(Me.lblSalesOverrideItemValues)
    Me.grpDocumentSalesItem.Controls.Add(Me.txtSalesOverrideItemFields)
    Me.grpDocumentSalesItem.Controls.Add(Me.lblSalesOverrideItemFields)
    Me.grpDocumentSalesItem.Location = New System.Drawing.Point(6, 6)
    Me.grpDocumentSalesItem.Name = "grpDocumentSalesItem"
    Me.grpDocumentSalesItem.Size = New System.Drawing.Size(587, 253)
    Me.grpDocumentSalesItem.TabIndex = 0
    Me.grpDocumentSalesItem.TabStop = False
    Me.grpDocumentSalesItem.Text = "Sales Document Items Override Settings"
    '
    'txtSalesOverrideItemBlanks
    '
    Me.txtSalesOverrideItemBlanks.Location = New System.Drawing.Point(110, 152)
    Me.txtSalesOverrideItemBlanks.MaxLength = 30
    Me.txtSalesOverrideItemBlanks.Name = "txtSalesOverrideItemBlanks"
    Me.txtSalesOverrideItemBlanks.Size = New System.Drawing.Size(390, 20)
    Me.txtSalesOverrideItemBlanks.TabIndex = 2
    Me.txtSalesOverrideItemBlanks.Tag = "SalesOverrideItemBlanks,String,"
    Me.tip.SetToolTip(Me.txtSalesOverrideItemBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'lblSalesOverrideItemBlanks
    '
    Me.lblSalesOverrideItemBlanks.AutoSize = True
    Me.lblSalesOverrideItemBlanks.Location = New System.Drawing.Point(6, 155)
    Me.lblSalesOverrideItemBlanks.Name = "lblSalesOverrideItemBlanks"
    Me.lblSalesOverrideItemBlanks.Size = New System.Drawing.Size(82, 13)
    Me.lblSalesOverrideItemBlanks.TabIndex = 49
    Me.lblSalesOverrideItemBlanks.Text = "Override Blanks"
    Me.tip.SetToolTip(Me.lblSalesOverrideItemBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'btnDocumentSalesItemTest
    '
    Me.btnDocumentSalesItemTest.Location = New System.Drawing.Point(506, 152)
    Me.btnDocumentSalesItemTest.Name = "btnDocumentSalesItemTest"
    Me.btnDocumentSalesItemTest.Size = New System.Drawing.Size(75, 23)
    Me.btnDocumentSalesItemTest.TabIndex = 3
    Me.btnDocumentSalesItemTest.Text = "&Test"
    Me.btnDocumentSalesItemTest.UseVisualStyleBackColor = True
    '
    'txtSalesOverrideItemValues
    '
    Me.txtSalesOverrideItemValues.Location = New System.Drawing.Point(110, 88)
    Me.txtSalesOverrideItemValues.Multiline = True
    Me.txtSalesOverrideItemValues.Name = "txtSalesOverrideItemValues"
    Me.txtSalesOverrideItemValues.Size = New System.Drawing.Size(471, 58)
    Me.txtSalesOverrideItemValues.TabIndex = 1
    Me.txtSalesOverrideItemValues.Tag = "SalesOverrideItemValues,String,"
    Me.tip.SetToolTip(Me.txtSalesOverrideItemValues, "Enter specific values or macros separated by pipes (""|"")")
    '
    'lblSalesOverrideItemValues
    '
    Me.lblSalesOverrideItemValues.AutoSize = True
    Me.lblSalesOverrideItemValues.Location = New System.Drawing.Point(6, 91)
    Me.lblSalesOverrideItemValues.Name = "lblSalesOverrideItemValues"
    Me.lblSalesOverrideItemValues.Size = New System.Drawing.Size(82, 13)
    Me.lblSalesOverrideItemValues.TabIndex = 19
    Me.lblSalesOverrideItemValues.Text = "Override Values"
    Me.tip.SetToolTip(Me.lblSalesOverrideItemValues, "Enter specific values or macros separated by pipes (""|"")")
    '
    'txtSalesOverrideItemFields
    '
    Me.txtSalesOverrideItemFields.Location = New System.Drawing.Point(110, 24)
    Me.txtSalesOverrideItemFields.Multiline = True
    Me.txtSalesOverrideItemFields.Name = "txtSalesOverrideItemFields"
    Me.txtSalesOverrideItemFields.Size = New System.Drawing.Size(471, 58)
    Me.txtSalesOverrideItemFields.TabIndex = 0
    Me.txtSalesOverrideItemFields.Tag = "SalesOverrideItemFields,String,"
    Me.tip.SetToolTip(Me.txtSalesOverrideItemFields, "Enter Sage field names separated by pipes (""|"")")
    '
    'lblSalesOverrideItemFields
    '
    Me.lblSalesOverrideItemFields.AutoSize = True
    Me.lblSalesOverrideItemFields.Location = New System.Drawing.Point(6, 27)
    Me.lblSalesOverrideItemFields.Name = "lblSalesOverrideItemFields"
    Me.lblSalesOverrideItemFields.Size = New System.Drawing.Size(105, 13)
    Me.lblSalesOverrideItemFields.TabIndex = 17
    Me.lblSalesOverrideItemFields.Text = "Sage Override Fields"
    Me.tip.SetToolTip(Me.lblSalesOverrideItemFields, "Enter Sage field names separated by pipes (""|"")")
    '
    'tabpDocumentPurchase
    '
    Me.tabpDocumentPurchase.Controls.Add(Me.tabDocumentPurchase)
    Me.tabpDocumentPurchase.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentPurchase.Name = "tabpDocumentPurchase"
    Me.tabpDocumentPurchase.Size = New System.Drawing.Size(613, 300)
    Me.tabpDocumentPurchase.TabIndex = 4
    Me.tabpDocumentPurchase.Text = "Purchase Documents"
    Me.tabpDocumentPurchase.UseVisualStyleBackColor = True
    '
    'tabDocumentPurchase
    '
    Me.tabDocumentPurchase.Controls.Add(Me.tabpDocumentPurchaseMain)
    Me.tabDocumentPurchase.Controls.Add(Me.tabpDocumentPurchaseHeader)
    Me.tabDocumentPurchase.Controls.Add(Me.tabpDocumentPurchaseItem)
    Me.tabDocumentPurchase.Location = New System.Drawing.Point(3, 6)
    Me.tabDocumentPurchase.Name = "tabDocumentPurchase"
    Me.tabDocumentPurchase.SelectedIndex = 0
    Me.tabDocumentPurchase.Size = New System.Drawing.Size(607, 291)
    Me.tabDocumentPurchase.TabIndex = 0
    '
    'tabpDocumentPurchaseMain
    '
    Me.tabpDocumentPurchaseMain.Controls.Add(Me.grpDocumentPurchaseMain)
    Me.tabpDocumentPurchaseMain.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentPurchaseMain.Name = "tabpDocumentPurchaseMain"
    Me.tabpDocumentPurchaseMain.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpDocumentPurchaseMain.Size = New System.Drawing.Size(599, 265)
    Me.tabpDocumentPurchaseMain.TabIndex = 0
    Me.tabpDocumentPurchaseMain.Text = "Main"
    Me.tabpDocumentPurchaseMain.UseVisualStyleBackColor = True
    '
    'grpDocumentPurchaseMain
    '
    Me.grpDocumentPurchaseMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grpDocumentPurchaseMain.Controls.Add(Me.chkSagePODeliveryAddress)
    Me.grpDocumentPurchaseMain.Controls.Add(Me.cboSagePODeliveryAddress)
    Me.grpDocumentPurchaseMain.Controls.Add(Me.chkSagePOTaxFromSageSupplier)
    Me.grpDocumentPurchaseMain.Controls.Add(Me.chkSageVendorSelect)
    Me.grpDocumentPurchaseMain.Controls.Add(Me.chkSageMultiVendorAllowed)
    Me.grpDocumentPurchaseMain.Location = New System.Drawing.Point(6, 6)
    Me.grpDocumentPurchaseMain.Name = "grpDocumentPurchaseMain"
    Me.grpDocumentPurchaseMain.Size = New System.Drawing.Size(587, 253)
    Me.grpDocumentPurchaseMain.TabIndex = 4
    Me.grpDocumentPurchaseMain.TabStop = False
    Me.grpDocumentPurchaseMain.Text = "Main Purchase Document Settings"
    '
    'chkSagePODeliveryAddress
    '
    Me.chkSagePODeliveryAddress.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSagePODeliveryAddress.Location = New System.Drawing.Point(6, 100)
    Me.chkSagePODeliveryAddress.Name = "chkSagePODeliveryAddress"
    Me.chkSagePODeliveryAddress.Size = New System.Drawing.Size(378, 17)
    Me.chkSagePODeliveryAddress.TabIndex = 48
    Me.chkSagePODeliveryAddress.Tag = "SagePODeliveryAddress,Boolean,False"
    Me.chkSagePODeliveryAddress.Text = "Use QuoteWerks address for Sage Purchase Order Delivery Address"
    Me.chkSagePODeliveryAddress.UseVisualStyleBackColor = True
    '
    'cboSagePODeliveryAddress
    '
    Me.cboSagePODeliveryAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboSagePODeliveryAddress.FormattingEnabled = True
    Me.cboSagePODeliveryAddress.Items.AddRange(New Object() {"SoldTo", "ShipTo", "BillTo"})
    Me.cboSagePODeliveryAddress.Location = New System.Drawing.Point(390, 98)
    Me.cboSagePODeliveryAddress.Name = "cboSagePODeliveryAddress"
    Me.cboSagePODeliveryAddress.Size = New System.Drawing.Size(67, 21)
    Me.cboSagePODeliveryAddress.TabIndex = 49
    Me.cboSagePODeliveryAddress.Tag = "SagePODeliveryAddressField,String,"
    '
    'chkSagePOTaxFromSageSupplier
    '
    Me.chkSagePOTaxFromSageSupplier.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSagePOTaxFromSageSupplier.Location = New System.Drawing.Point(6, 75)
    Me.chkSagePOTaxFromSageSupplier.Name = "chkSagePOTaxFromSageSupplier"
    Me.chkSagePOTaxFromSageSupplier.Size = New System.Drawing.Size(451, 17)
    Me.chkSagePOTaxFromSageSupplier.TabIndex = 47
    Me.chkSagePOTaxFromSageSupplier.Tag = "SagePOTaxFromSageSupplier,Boolean,False"
    Me.chkSagePOTaxFromSageSupplier.Text = "Purchase Order Tax Rate from Sage Supplier"
    Me.chkSagePOTaxFromSageSupplier.UseVisualStyleBackColor = True
    '
    'chkSageVendorSelect
    '
    Me.chkSageVendorSelect.AutoSize = True
    Me.chkSageVendorSelect.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSageVendorSelect.Location = New System.Drawing.Point(6, 52)
    Me.chkSageVendorSelect.Name = "chkSageVendorSelect"
    Me.chkSageVendorSelect.Size = New System.Drawing.Size(451, 17)
    Me.chkSageVendorSelect.TabIndex = 39
    Me.chkSageVendorSelect.Tag = "VendorSelect,Boolean,False"
    Me.chkSageVendorSelect.Text = "Select which Vendors to create Purchase Orders for in Sage from QuoteWerks docume" & _
        "nts"
    Me.chkSageVendorSelect.UseVisualStyleBackColor = True
    '
    'chkSageMultiVendorAllowed
    '
    Me.chkSageMultiVendorAllowed.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSageMultiVendorAllowed.Location = New System.Drawing.Point(6, 28)
    Me.chkSageMultiVendorAllowed.Name = "chkSageMultiVendorAllowed"
    Me.chkSageMultiVendorAllowed.Size = New System.Drawing.Size(451, 17)
    Me.chkSageMultiVendorAllowed.TabIndex = 8
    Me.chkSageMultiVendorAllowed.Tag = "MultiVendorAllowed,Boolean,False"
    Me.chkSageMultiVendorAllowed.Text = "Allow creation of Purchase Orders in Sage from multi-Vendor QuoteWerks Documents"
    Me.chkSageMultiVendorAllowed.UseVisualStyleBackColor = True
    '
    'tabpDocumentPurchaseHeader
    '
    Me.tabpDocumentPurchaseHeader.Controls.Add(Me.grpDocumentPurchaseHeader)
    Me.tabpDocumentPurchaseHeader.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentPurchaseHeader.Name = "tabpDocumentPurchaseHeader"
    Me.tabpDocumentPurchaseHeader.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpDocumentPurchaseHeader.Size = New System.Drawing.Size(599, 265)
    Me.tabpDocumentPurchaseHeader.TabIndex = 1
    Me.tabpDocumentPurchaseHeader.Text = "Document Header Overrides"
    Me.tabpDocumentPurchaseHeader.UseVisualStyleBackColor = True
    '
    'grpDocumentPurchaseHeader
    '
    Me.grpDocumentPurchaseHeader.Controls.Add(Me.txtPurchaseOverrideHeaderBlanks)
    Me.grpDocumentPurchaseHeader.Controls.Add(Me.lblPurchaseOverrideHeaderBlanks)
    Me.grpDocumentPurchaseHeader.Controls.Add(Me.btnDocumentPurchaseHeaderTest)
    Me.grpDocumentPurchaseHeader.Controls.Add(Me.txtPurchaseOverrideHeaderValues)
    Me.grpDocumentPurchaseHeader.Controls.Add(Me.lblPurchaseOverrideHeaderValues)
    Me.grpDocumentPurchaseHeader.Controls.Add(Me.txtPurchaseOverrideHeaderFields)
    Me.grpDocumentPurchaseHeader.Controls.Add(Me.lblPurchaseOverrideHeaderFields)
    Me.grpDocumentPurchaseHeader.Location = New System.Drawing.Point(6, 6)
    Me.grpDocumentPurchaseHeader.Name = "grpDocumentPurchaseHeader"
    Me.grpDocumentPurchaseHeader.Size = New System.Drawing.Size(587, 253)
    Me.grpDocumentPurchaseHeader.TabIndex = 0
    Me.grpDocumentPurchaseHeader.TabStop = False
    Me.grpDocumentPurchaseHeader.Text = "Purchase Document Header Override Settings"
    '
    'txtPurchaseOverrideHeaderBlanks
    '
    Me.txtPurchaseOverrideHeaderBlanks.Location = New System.Drawing.Point(110, 152)
    Me.txtPurchaseOverrideHeaderBlanks.MaxLength = 30
    Me.txtPurchaseOverrideHeaderBlanks.Name = "txtPurchaseOverrideHeaderBlanks"
    Me.txtPurchaseOverrideHeaderBlanks.Size = New System.Drawing.Size(390, 20)
    Me.txtPurchaseOverrideHeaderBlanks.TabIndex = 2
    Me.txtPurchaseOverrideHeaderBlanks.Tag = "PurchaseOverrideHeaderBlanks,String,"
    Me.tip.SetToolTip(Me.txtPurchaseOverrideHeaderBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'lblPurchaseOverrideHeaderBlanks
    '
    Me.lblPurchaseOverrideHeaderBlanks.AutoSize = True
    Me.lblPurchaseOverrideHeaderBlanks.Location = New System.Drawing.Point(6, 155)
    Me.lblPurchaseOverrideHeaderBlanks.Name = "lblPurchaseOverrideHeaderBlanks"
    Me.lblPurchaseOverrideHeaderBlanks.Size = New System.Drawing.Size(82, 13)
    Me.lblPurchaseOverrideHeaderBlanks.TabIndex = 51
    Me.lblPurchaseOverrideHeaderBlanks.Text = "Override Blanks"
    Me.tip.SetToolTip(Me.lblPurchaseOverrideHeaderBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'btnDocumentPurchaseHeaderTest
    '
    Me.btnDocumentPurchaseHeaderTest.Location = New System.Drawing.Point(506, 152)
    Me.btnDocumentPurchaseHeaderTest.Name = "btnDocumentPurchaseHeaderTest"
    Me.btnDocumentPurchaseHeaderTest.Size = New System.Drawing.Size(75, 23)
    Me.btnDocumentPurchaseHeaderTest.TabIndex = 3
    Me.btnDocumentPurchaseHeaderTest.Text = "&Test"
    Me.btnDocumentPurchaseHeaderTest.UseVisualStyleBackColor = True
    '
    'txtPurchaseOverrideHeaderValues
    '
    Me.txtPurchaseOverrideHeaderValues.Location = New System.Drawing.Point(110, 88)
    Me.txtPurchaseOverrideHeaderValues.Multiline = True
    Me.txtPurchaseOverrideHeaderValues.Name = "txtPurchaseOverrideHeaderValues"
    Me.txtPurchaseOverrideHeaderValues.Size = New System.Drawing.Size(471, 58)
    Me.txtPurchaseOverrideHeaderValues.TabIndex = 1
    Me.txtPurchaseOverrideHeaderValues.Tag = "PurchaseOverrideHeaderValues,String,"
    Me.tip.SetToolTip(Me.txtPurchaseOverrideHeaderValues, "Enter specific values or macros separated by pipes (""|"")")
    '
    'lblPurchaseOverrideHeaderValues
    '
    Me.lblPurchaseOverrideHeaderValues.AutoSize = True
    Me.lblPurchaseOverrideHeaderValues.Location = New System.Drawing.Point(6, 91)
    Me.lblPurchaseOverrideHeaderValues.Name = "lblPurchaseOverrideHeaderValues"
    Me.lblPurchaseOverrideHeaderValues.Size = New System.Drawing.Size(82, 13)
    Me.lblPurchaseOverrideHeaderValues.TabIndex = 15
    Me.lblPurchaseOverrideHeaderValues.Text = "Override Values"
    Me.tip.SetToolTip(Me.lblPurchaseOverrideHeaderValues, "Enter specific values or macros separated by pipes (""|"")")
    '
    'txtPurchaseOverrideHeaderFields
    '
    Me.txtPurchaseOverrideHeaderFields.Location = New System.Drawing.Point(110, 24)
    Me.txtPurchaseOverrideHeaderFields.Multiline = True
    Me.txtPurchaseOverrideHeaderFields.Name = "txtPurchaseOverrideHeaderFields"
    Me.txtPurchaseOverrideHeaderFields.Size = New System.Drawing.Size(471, 58)
    Me.txtPurchaseOverrideHeaderFields.TabIndex = 0
    Me.txtPurchaseOverrideHeaderFields.Tag = "PurchaseOverrideHeaderFields,String,"
    Me.tip.SetToolTip(Me.txtPurchaseOverrideHeaderFields, "Enter Sage field names separated by pipes (""|"")")
    '
    'lblPurchaseOverrideHeaderFields
    '
    Me.lblPurchaseOverrideHeaderFields.AutoSize = True
    Me.lblPurchaseOverrideHeaderFields.Location = New System.Drawing.Point(6, 27)
    Me.lblPurchaseOverrideHeaderFields.Name = "lblPurchaseOverrideHeaderFields"
    Me.lblPurchaseOverrideHeaderFields.Size = New System.Drawing.Size(105, 13)
    Me.lblPurchaseOverrideHeaderFields.TabIndex = 13
    Me.lblPurchaseOverrideHeaderFields.Text = "Sage Override Fields"
    Me.tip.SetToolTip(Me.lblPurchaseOverrideHeaderFields, "Enter Sage field names separated by pipes (""|"")")
    '
    'tabpDocumentPurchaseItem
    '
    Me.tabpDocumentPurchaseItem.Controls.Add(Me.grpDocumentPurchaseItem)
    Me.tabpDocumentPurchaseItem.Location = New System.Drawing.Point(4, 22)
    Me.tabpDocumentPurchaseItem.Name = "tabpDocumentPurchaseItem"
    Me.tabpDocumentPurchaseItem.Padding = New System.Windows.Forms.Padding(3)
    Me.tabpDocumentPurchaseItem.Size = New System.Drawing.Size(599, 265)
    Me.tabpDocumentPurchaseItem.TabIndex = 2
    Me.tabpDocumentPurchaseItem.Text = "Document Items Overrides"
    Me.tabpDocumentPurchaseItem.UseVisualStyleBackColor = True
    '
    'grpDocumentPurchaseItem
    '
    Me.grpDocumentPurchaseItem.Controls.Add(Me.txtPurchaseOverrideItemBlanks)
    Me.grpDocumentPurchaseItem.Controls.Add(Me.lblPurchaseOverrideItemBlanks)
    Me.grpDocumentPurchaseItem.Controls.Add(Me.btnDocumentPurchaseItemTest)
    Me.grpDocumentPurchaseItem.Controls.Add(Me.txtPurchaseOverrideItemValues)
    Me.grpDocumentPurchaseItem.Controls.Add(Me.lblPurchaseOverrideItemValues)
    Me.grpDocumentPurchaseItem.Controls.Add(Me.txtPurchaseOverrideItemFields)
    Me.grpDocumentPurchaseItem.Controls.Add(Me.lblPurchaseOverrideItemFields)
    Me.grpDocumentPurchaseItem.Location = New System.Drawing.Point(6, 6)
    Me.grpDocumentPurchaseItem.Name = "grpDocumentPurchaseItem"
    Me.grpDocumentPurchaseItem.Size = New System.Drawing.Size(587, 253)
    Me.grpDocumentPurchaseItem.TabIndex = 1
    Me.grpDocumentPurchaseItem.TabStop = False
    Me.grpDocumentPurchaseItem.Text = "Purchase Document Items Override Settings"
    '
    'txtPurchaseOverrideItemBlanks
    '
    Me.txtPurchaseOverrideItemBlanks.Location = New System.Drawing.Point(110, 152)
    Me.txtPurchaseOverrideItemBlanks.MaxLength = 30
    Me.txtPurchaseOverrideItemBlanks.Name = "txtPurchaseOverrideItemBlanks"
    Me.txtPurchaseOverrideItemBlanks.Size = New System.Drawing.Size(390, 20)
    Me.txtPurchaseOverrideItemBlanks.TabIndex = 2
    Me.txtPurchaseOverrideItemBlanks.Tag = "PurchaseOverrideItemBlanks,String,"
    Me.tip.SetToolTip(Me.txtPurchaseOverrideItemBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'lblPurchaseOverrideItemBlanks
    '
    Me.lblPurchaseOverrideItemBlanks.AutoSize = True
    Me.lblPurchaseOverrideItemBlanks.Location = New System.Drawing.Point(6, 155)
    Me.lblPurchaseOverrideItemBlanks.Name = "lblPurchaseOverrideItemBlanks"
    Me.lblPurchaseOverrideItemBlanks.Size = New System.Drawing.Size(82, 13)
    Me.lblPurchaseOverrideItemBlanks.TabIndex = 53
    Me.lblPurchaseOverrideItemBlanks.Text = "Override Blanks"
    Me.tip.SetToolTip(Me.lblPurchaseOverrideItemBlanks, "Enter ""True"" or ""False"" separated by pipes (""|"")")
    '
    'btnDocumentPurchaseItemTest
    '
    Me.btnDocumentPurchaseItemTest.Location = New System.Drawing.Point(506, 152)

  End Sub

End Class
End Namespace
