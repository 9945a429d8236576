Namespace ConnectIt_Configuration
Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguration))
        Me.nudSuppNCharFind.Size = New System.Drawing.Size(46, 20)
        Me.nudSuppNCharFind.TabIndex = 4
        Me.nudSuppNCharFind.Tag = "SuppNCharacterFind,Integer,30"
        Me.nudSuppNCharFind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tip.SetToolTip(Me.nudSuppNCharFind, "Setting this value to the maximum 60 turns the 'n' character search off")
        Me.nudSuppNCharFind.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'lblSuppNCharFind
        '
        Me.lblSuppNCharFind.AutoSize = True
        Me.lblSuppNCharFind.Location = New System.Drawing.Point(6, 83)
        Me.lblSuppNCharFind.Name = "lblSuppNCharFind"
        Me.lblSuppNCharFind.Size = New System.Drawing.Size(235, 13)
        Me.lblSuppNCharFind.TabIndex = 3
        Me.lblSuppNCharFind.Text = "# characters to use in Supplier 'n' character Find"
        Me.tip.SetToolTip(Me.lblSuppNCharFind, "Setting this value to the maximum 60 turns the 'n' character search off")
        '
        'lblSageSuppAccRef
        '
        Me.lblSageSuppAccRef.AutoSize = True
        Me.lblSageSuppAccRef.Location = New System.Drawing.Point(315, 55)
        Me.lblSageSuppAccRef.Name = "lblSageSuppAccRef"
        Me.lblSageSuppAccRef.Size = New System.Drawing.Size(122, 13)
        Me.lblSageSuppAccRef.TabIndex = 25
        Me.lblSageSuppAccRef.Text = "Account Reference field"
        '
        'cboSageSuppAccRef
        '
        Me.cboSageSuppAccRef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSageSuppAccRef.FormattingEnabled = True
        Me.cboSageSuppAccRef.Items.AddRange(New Object() {"AccountNumber", "SalesRep", "Title", "Department", "Address1", "Address2", "Address3", "City", "State", "PostalCode", "Country", "Phone", "PhoneExt", "Fax", "FaxExt", "Mobile", "Email", "ReturnContact", "ReturnAddress1", "ReturnAddress2", "ReturnAddress3", "ReturnCity", "ReturnState", "ReturnPostalCode", "ReturnCountry", "ReturnPhone", "ReturnFax", "Terms"})
        Me.cboSageSuppAccRef.Location = New System.Drawing.Point(443, 52)
        Me.cboSageSuppAccRef.Name = "cboSageSuppAccRef"
        Me.cboSageSuppAccRef.Size = New System.Drawing.Size(159, 21)
        Me.cboSageSuppAccRef.TabIndex = 2
        Me.cboSageSuppAccRef.Tag = "SageSuppAccountQWField,String,"
        '
        'chkSageSuppAccRef
        '
        Me.chkSageSuppAccRef.AutoSize = True
        Me.chkSageSuppAccRef.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSageSuppAccRef.Location = New System.Drawing.Point(6, 54)
        Me.chkSageSuppAccRef.Name = "chkSageSuppAccRef"
        Me.chkSageSuppAccRef.Size = New System.Drawing.Size(272, 17)
        Me.chkSageSuppAccRef.TabIndex = 1
        Me.chkSageSuppAccRef.Tag = "SageSuppAccountInQW,Boolean,False"
        Me.chkSageSuppAccRef.Text = "Sage Supplier Account Reference is in QuoteWerks"
        Me.chkSageSuppAccRef.UseVisualStyleBackColor = True
        '
        'tabpProduct
        '
        Me.tabpProduct.Controls.Add(Me.tabProducts)
        Me.tabpProduct.Location = New System.Drawing.Point(4, 22)
        Me.tabpProduct.Name = "tabpProduct"
        Me.tabpProduct.Size = New System.Drawing.Size(630, 338)
        Me.tabpProduct.TabIndex = 2
        Me.tabpProduct.Text = "Products"
        Me.tabpProduct.UseVisualStyleBackColor = True
        '
        'tabProducts
        '
        Me.tabProducts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabProducts.Controls.Add(Me.tabpProductSales)
        Me.tabProducts.Controls.Add(Me.tabpProductPurchase)
        Me.tabProducts.Controls.Add(Me.tabpProductAll)
        Me.tabProducts.Location = New System.Drawing.Point(3, 6)
        Me.tabProducts.Name = "tabProducts"
        Me.tabProducts.SelectedIndex = 0
        Me.tabProducts.Size = New System.Drawing.Size(621, 332)
        Me.tabProducts.TabIndex = 0
        '
        'tabpProductSales
        '
        Me.tabpProductSales.Controls.Add(Me.tabProductSalesDocuments)
        Me.tabpProductSales.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductSales.Name = "tabpProductSales"
        Me.tabpProductSales.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProductSales.Size = New System.Drawing.Size(613, 306)
        Me.tabpProductSales.TabIndex = 0
        Me.tabpProductSales.Text = "Sales Documents"
        Me.tabpProductSales.UseVisualStyleBackColor = True
        '
        'tabProductSalesDocuments
        '
        Me.tabProductSalesDocuments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabProductSalesDocuments.Controls.Add(Me.tabpProductSalesMain)
        Me.tabProductSalesDocuments.Controls.Add(Me.tabpProductSalesAnalysisCodes)
        Me.tabProductSalesDocuments.Controls.Add(Me.tabpProductSalesAddCharge)
        Me.tabProductSalesDocuments.Location = New System.Drawing.Point(0, 3)
        Me.tabProductSalesDocuments.Name = "tabProductSalesDocuments"
        Me.tabProductSalesDocuments.SelectedIndex = 0
        Me.tabProductSalesDocuments.Size = New System.Drawing.Size(613, 304)
        Me.tabProductSalesDocuments.TabIndex = 6
        '
        'tabpProductSalesMain
        '
        Me.tabpProductSalesMain.Controls.Add(Me.grpProductSales)
        Me.tabpProductSalesMain.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductSalesMain.Name = "tabpProductSalesMain"
        Me.tabpProductSalesMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProductSalesMain.Size = New System.Drawing.Size(605, 278)
        Me.tabpProductSalesMain.TabIndex = 0
        Me.tabpProductSalesMain.Text = "Main"
        Me.tabpProductSalesMain.UseVisualStyleBackColor = True
        '
        'grpProductSales
        '
        Me.grpProductSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpProductSales.Controls.Add(Me.txtLineItemWarehouse)
        Me.grpProductSales.Controls.Add(Me.lblLineItemWarehouse)
        Me.grpProductSales.Controls.Add(Me.cboLineItemPromisedDateBlank)
        Me.grpProductSales.Controls.Add(Me.lblLineItemPromisedDateBlank)
        Me.grpProductSales.Controls.Add(Me.cboLineItemRequestedDateBlank)
        Me.grpProductSales.Controls.Add(Me.lblLineItemRequestedDateBlank)
        Me.grpProductSales.Controls.Add(Me.txtLineItemPromisedDate)
        Me.grpProductSales.Controls.Add(Me.lblLineItemPromisedDate)
        Me.grpProductSales.Controls.Add(Me.txtLineItemRequestedDate)
        Me.grpProductSales.Controls.Add(Me.lblLineItemRequestedDate)
        Me.grpProductSales.Controls.Add(Me.chkProductOverrideDescriptionSales)
        Me.grpProductSales.Controls.Add(Me.chkProductZeroPriceSales)
        Me.grpProductSales.Controls.Add(Me.chkProductZeroQuantitySales)
        Me.grpProductSales.Controls.Add(Me.cboProductCommentSales)
        Me.grpProductSales.Controls.Add(Me.lblProductCommentSales)
        Me.grpProductSales.Controls.Add(Me.cboProductDescriptionSales)
        Me.grpProductSales.Controls.Add(Me.lblProductDescriptionSales)
        Me.grpProductSales.Controls.Add(Me.cboProductCodeSales)
        Me.grpProductSales.Controls.Add(Me.lblProductCodeSales)
        Me.grpProductSales.Location = New System.Drawing.Point(3, 6)
        Me.grpProductSales.Name = "grpProductSales"
        Me.grpProductSales.Size = New System.Drawing.Size(598, 266)
        Me.grpProductSales.TabIndex = 3
        Me.grpProductSales.TabStop = False
        Me.grpProductSales.Text = "Product Sales Document Settings"
        '
        'txtLineItemWarehouse
        '
        Me.txtLineItemWarehouse.Location = New System.Drawing.Point(165, 207)
        Me.txtLineItemWarehouse.Name = "txtLineItemWarehouse"
        Me.txtLineItemWarehouse.Size = New System.Drawing.Size(154, 20)
        Me.txtLineItemWarehouse.TabIndex = 10
        Me.txtLineItemWarehouse.Tag = "LineItemWarehouse,String,"
        '
        'lblLineItemWarehouse
        '
        Me.lblLineItemWarehouse.AutoSize = True
        Me.lblLineItemWarehouse.Location = New System.Drawing.Point(7, 210)
        Me.lblLineItemWarehouse.Name = "lblLineItemWarehouse"
        Me.lblLineItemWarehouse.Size = New System.Drawing.Size(90, 13)
        Me.lblLineItemWarehouse.TabIndex = 46
        Me.lblLineItemWarehouse.Text = "Warehouse Code"
        '
        'cboLineItemPromisedDateBlank
        '
        Me.cboLineItemPromisedDateBlank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLineItemPromisedDateBlank.FormattingEnabled = True
        Me.cboLineItemPromisedDateBlank.Items.AddRange(New Object() {"No Action", "Display Warning", "Fail Transfer"})
        Me.cboLineItemPromisedDateBlank.Location = New System.Drawing.Point(402, 180)
        Me.cboLineItemPromisedDateBlank.Name = "cboLineItemPromisedDateBlank"
        Me.cboLineItemPromisedDateBlank.Size = New System.Drawing.Size(104, 21)
        Me.cboLineItemPromisedDateBlank.TabIndex = 9
        Me.cboLineItemPromisedDateBlank.Tag = "LineItemPromisedDateBlank,String,No Action"
        '
        'lblLineItemPromisedDateBlank
        '
        Me.lblLineItemPromisedDateBlank.AutoSize = True
        Me.lblLineItemPromisedDateBlank.Location = New System.Drawing.Point(325, 184)
        Me.lblLineItemPromisedDateBlank.Name = "lblLineItemPromisedDateBlank"
        Me.lblLineItemPromisedDateBlank.Size = New System.Drawing.Size(71, 13)
        Me.lblLineItemPromisedDateBlank.TabIndex = 44
        Me.lblLineItemPromisedDateBlank.Text = "If Blank Then"
        '
        'cboLineItemRequestedDateBlank
        '
        Me.cboLineItemRequestedDateBlank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLineItemRequestedDateBlank.FormattingEnabled = True
        Me.cboLineItemRequestedDateBlank.Items.AddRange(New Object() {"No Action", "Display Warning", "Fail Transfer"})
        Me.cboLineItemRequestedDateBlank.Location = New System.Drawing.Point(402, 154)
        Me.cboLineItemRequestedDateBlank.Name = "cboLineItemRequestedDateBlank"
        Me.cboLineItemRequestedDateBlank.Size = New System.Drawing.Size(104, 21)
        Me.cboLineItemRequestedDateBlank.TabIndex = 7
        Me.cboLineItemRequestedDateBlank.Tag = "LineItemRequestedDateBlank,String,No Action"
        '
        'lblLineItemRequestedDateBlank
        '
        Me.lblLineItemRequestedDateBlank.AutoSize = True
        Me.lblLineItemRequestedDateBlank.Location = New System.Drawing.Point(325, 158)
        Me.lblLineItemRequestedDateBlank.Name = "lblLineItemRequestedDateBlank"
        Me.lblLineItemRequestedDateBlank.Size = New System.Drawing.Size(71, 13)
        Me.lblLineItemRequestedDateBlank.TabIndex = 42
        Me.lblLineItemRequestedDateBlank.Text = "If Blank Then"
        '
        'txtLineItemPromisedDate
        '
        Me.txtLineItemPromisedDate.Location = New System.Drawing.Point(165, 181)
        Me.txtLineItemPromisedDate.Name = "txtLineItemPromisedDate"
        Me.txtLineItemPromisedDate.Size = New System.Drawing.Size(154, 20)
        Me.txtLineItemPromisedDate.TabIndex = 8
        Me.txtLineItemPromisedDate.Tag = "LineItemPromisedDate,String,"
        '
        'lblLineItemPromisedDate
        '
        Me.lblLineItemPromisedDate.AutoSize = True
        Me.lblLineItemPromisedDate.Location = New System.Drawing.Point(7, 184)
        Me.lblLineItemPromisedDate.Name = "lblLineItemPromisedDate"
        Me.lblLineItemPromisedDate.Size = New System.Drawing.Size(117, 13)
        Me.lblLineItemPromisedDate.TabIndex = 40
        Me.lblLineItemPromisedDate.Text = "Promised Delivery Date"
        '
        'txtLineItemRequestedDate
        '
        Me.txtLineItemRequestedDate.Location = New System.Drawing.Point(165, 155)
        Me.txtLineItemRequestedDate.Name = "txtLineItemRequestedDate"
        Me.txtLineItemRequestedDate.Size = New System.Drawing.Size(154, 20)
        Me.txtLineItemRequestedDate.TabIndex = 6
        Me.txtLineItemRequestedDate.Tag = "LineItemRequestedDate,String,"
        '
        'lblLineItemRequestedDate
        '
        Me.lblLineItemRequestedDate.AutoSize = True
        Me.lblLineItemRequestedDate.Location = New System.Drawing.Point(7, 158)
        Me.lblLineItemRequestedDate.Name = "lblLineItemRequestedDate"
        Me.lblLineItemRequestedDate.Size = New System.Drawing.Size(126, 13)
        Me.lblLineItemRequestedDate.TabIndex = 38
        Me.lblLineItemRequestedDate.Text = "Requested Delivery Date"
        '
        'chkProductOverrideDescriptionSales
        '
        Me.chkProductOverrideDescriptionSales.AutoSize = True
        Me.chkProductOverrideDescriptionSales.Location = New System.Drawing.Point(325, 52)
        Me.chkProductOverrideDescriptionSales.Name = "chkProductOverrideDescriptionSales"
        Me.chkProductOverrideDescriptionSales.Size = New System.Drawing.Size(190, 17)
        Me.chkProductOverrideDescriptionSales.TabIndex = 2
        Me.chkProductOverrideDescriptionSales.Tag = "ProductOverrideDescriptionSales,Boolean,True"
        Me.chkProductOverrideDescriptionSales.Text = "Override Sage Product Description"
        Me.chkProductOverrideDescriptionSales.UseVisualStyleBackColor = True
        '
        'chkProductZeroPriceSales
        '
        Me.chkProductZeroPriceSales.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkProductZeroPriceSales.Location = New System.Drawing.Point(5, 132)
        Me.chkProductZeroPriceSales.Name = "chkProductZeroPriceSales"
        Me.chkProductZeroPriceSales.Size = New System.Drawing.Size(238, 17)
        Me.chkProductZeroPriceSales.TabIndex = 5
        Me.chkProductZeroPriceSales.Tag = "ProductZeroPriceSales,Boolean,False"
        Me.chkProductZeroPriceSales.Text = "Transfer Line Items that have a zero Price"
        Me.chkProductZeroPriceSales.UseVisualStyleBackColor = True
        '
        'chkProductZeroQuantitySales
        '
        Me.chkProductZeroQuantitySales.AutoSize = True
        Me.chkProductZeroQuantitySales.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkProductZeroQuantitySales.Location = New System.Drawing.Point(5, 105)
        Me.chkProductZeroQuantitySales.Name = "chkProductZeroQuantitySales"
        Me.chkProductZeroQuantitySales.Size = New System.Drawing.Size(238, 17)
        Me.chkProductZeroQuantitySales.TabIndex = 4
        Me.chkProductZeroQuantitySales.Tag = "ProductZeroQuantitySales,Boolean,False"
        Me.chkProductZeroQuantitySales.Text = "Transfer Line Items that have a zero Quantity"
        Me.chkProductZeroQuantitySales.UseVisualStyleBackColor = True
        '
        'cboProductCommentSales
        '
        Me.cboProductCommentSales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductCommentSales.FormattingEnabled = True
        Me.cboProductCommentSales.Items.AddRange(New Object() {"[Do Not Transfer]", "ManufacturerPartNumber", "VendorPartNumber", "Description", "ItemType", "Manufacturer", "Notes", "Vendor", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomMemo01", "CustomMemo02"})
        Me.cboProductCommentSales.Location = New System.Drawing.Point(165, 77)
        Me.cboProductCommentSales.Name = "cboProductCommentSales"
        Me.cboProductCommentSales.Size = New System.Drawing.Size(154, 21)
        Me.cboProductCommentSales.TabIndex = 3
        Me.cboProductCommentSales.Tag = "ProductCommentSales,String,Description"
        '
        'lblProductCommentSales
        '
        Me.lblProductCommentSales.AutoSize = True
        Me.lblProductCommentSales.Location = New System.Drawing.Point(6, 80)
        Me.lblProductCommentSales.Name = "lblProductCommentSales"
        Me.lblProductCommentSales.Size = New System.Drawing.Size(116, 13)
        Me.lblProductCommentSales.TabIndex = 31
        Me.lblProductCommentSales.Text = "Product Comment Field"
        '
        'cboProductDescriptionSales
        '
        Me.cboProductDescriptionSales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductDescriptionSales.FormattingEnabled = True
        Me.cboProductDescriptionSales.Items.AddRange(New Object() {"ManufacturerPartNumber", "VendorPartNumber", "Description", "ItemType", "Manufacturer", "Notes", "Vendor", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomMemo01", "CustomMemo02"})
        Me.cboProductDescriptionSales.Location = New System.Drawing.Point(165, 50)
        Me.cboProductDescriptionSales.Name = "cboProductDescriptionSales"
        Me.cboProductDescriptionSales.Size = New System.Drawing.Size(154, 21)
        Me.cboProductDescriptionSales.TabIndex = 1
        Me.cboProductDescriptionSales.Tag = "ProductDescriptionSales,String,Description"
        '
        'lblProductDescriptionSales
        '
        Me.lblProductDescriptionSales.AutoSize = True
        Me.lblProductDescriptionSales.Location = New System.Drawing.Point(6, 53)
        Me.lblProductDescriptionSales.Name = "lblProductDescriptionSales"
        Me.lblProductDescriptionSales.Size = New System.Drawing.Size(125, 13)
        Me.lblProductDescriptionSales.TabIndex = 29
        Me.lblProductDescriptionSales.Text = "Product Description Field"
        '
        'cboProductCodeSales
        '
        Me.cboProductCodeSales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductCodeSales.FormattingEnabled = True
        Me.cboProductCodeSales.Items.AddRange(New Object() {"ManufacturerPartNumber", "VendorPartNumber", "Description", "ItemType", "Manufacturer", "Notes", "Vendor", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomMemo01", "CustomMemo02"})
        Me.cboProductCodeSales.Location = New System.Drawing.Point(165, 23)
        Me.cboProductCodeSales.Name = "cboProductCodeSales"
        Me.cboProductCodeSales.Size = New System.Drawing.Size(154, 21)
        Me.cboProductCodeSales.TabIndex = 0
        Me.cboProductCodeSales.Tag = "ProductCodeSales,String,ManufacturerPartNumber"
        '
        'lblProductCodeSales
        '
        Me.lblProductCodeSales.AutoSize = True
        Me.lblProductCodeSales.Location = New System.Drawing.Point(6, 26)
        Me.lblProductCodeSales.Name = "lblProductCodeSales"
        Me.lblProductCodeSales.Size = New System.Drawing.Size(97, 13)
        Me.lblProductCodeSales.TabIndex = 25
        Me.lblProductCodeSales.Text = "Product Code Field"
        '
        'tabpProductSalesAnalysisCodes
        '
        Me.tabpProductSalesAnalysisCodes.Controls.Add(Me.grpSalesProductAnalysisCodes)
        Me.tabpProductSalesAnalysisCodes.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductSalesAnalysisCodes.Name = "tabpProductSalesAnalysisCodes"
        Me.tabpProductSalesAnalysisCodes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProductSalesAnalysisCodes.Size = New System.Drawing.Size(605, 278)
        Me.tabpProductSalesAnalysisCodes.TabIndex = 1
        Me.tabpProductSalesAnalysisCodes.Text = "Analysis Codes"
        Me.tabpProductSalesAnalysisCodes.UseVisualStyleBackColor = True
        '
        'grpSalesProductAnalysisCodes
        '
        Me.grpSalesProductAnalysisCodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.txtSalesItemAnalysisCode6)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.lblSalesLineItemAnalysis6)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.txtSalesItemAnalysisCode5)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.lblSalesLineItemAnalysis5)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.txtSalesItemAnalysisCode4)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.lblSalesLineItemAnalysis4)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.txtSalesItemAnalysisCode3)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.lblSalesLineItemAnalysis3)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.txtSalesItemAnalysisCode2)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.lblSalesLineItemAnalysis2)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.txtSalesItemAnalysisCode1)
        Me.grpSalesProductAnalysisCodes.Controls.Add(Me.lblSalesItemAnalysisCode1)
        Me.grpSalesProductAnalysisCodes.Location = New System.Drawing.Point(3, 3)
        Me.grpSalesProductAnalysisCodes.Name = "grpSalesProductAnalysisCodes"
        Me.grpSalesProductAnalysisCodes.Size = New System.Drawing.Size(596, 269)
        Me.grpSalesProductAnalysisCodes.TabIndex = 0
        Me.grpSalesProductAnalysisCodes.TabStop = False
        Me.grpSalesProductAnalysisCodes.Text = "Analysis Codes"
        '
        'txtSalesItemAnalysisCode6
        '
        Me.txtSalesItemAnalysisCode6.Location = New System.Drawing.Point(164, 152)
        Me.txtSalesItemAnalysisCode6.Name = "txtSalesItemAnalysisCode6"
        Me.txtSalesItemAnalysisCode6.Size = New System.Drawing.Size(154, 20)
        Me.txtSalesItemAnalysisCode6.TabIndex = 47
        Me.txtSalesItemAnalysisCode6.Tag = "SalesLineItemAnalysis6,String,"
        '
        'lblSalesLineItemAnalysis6
        '
        Me.lblSalesLineItemAnalysis6.AutoSize = True
        Me.lblSalesLineItemAnalysis6.Location = New System.Drawing.Point(6, 155)
        Me.lblSalesLineItemAnalysis6.Name = "lblSalesLineItemAnalysis6"
        Me.lblSalesLineItemAnalysis6.Size = New System.Drawing.Size(82, 13)
        Me.lblSalesLineItemAnalysis6.TabIndex = 46
        Me.lblSalesLineItemAnalysis6.Text = "Analysis Code 6"
        '
        'txtSalesItemAnalysisCode5
        '
        Me.txtSalesItemAnalysisCode5.Location = New System.Drawing.Point(164, 126)
        Me.txtSalesItemAnalysisCode5.Name = "txtSalesItemAnalysisCode5"
        Me.txtSalesItemAnalysisCode5.Size = New System.Drawing.Size(154, 20)
        Me.txtSalesItemAnalysisCode5.TabIndex = 45
        Me.txtSalesItemAnalysisCode5.Tag = "SalesLineItemAnalysis5,String,"
        '
        'lblSalesLineItemAnalysis5
        '
        Me.lblSalesLineItemAnalysis5.AutoSize = True
        Me.lblSalesLineItemAnalysis5.Location = New System.Drawing.Point(6, 129)
        Me.lblSalesLineItemAnalysis5.Name = "lblSalesLineItemAnalysis5"
        Me.lblSalesLineItemAnalysis5.Size = New System.Drawing.Size(82, 13)
        Me.lblSalesLineItemAnalysis5.TabIndex = 44
        Me.lblSalesLineItemAnalysis5.Text = "Analysis Code 5"
        '
        'txtSalesItemAnalysisCode4
        '
        Me.txtSalesItemAnalysisCode4.Location = New System.Drawing.Point(164, 100)
        Me.txtSalesItemAnalysisCode4.Name = "txtSalesItemAnalysisCode4"
        Me.txtSalesItemAnalysisCode4.Size = New System.Drawing.Size(154, 20)
        Me.txtSalesItemAnalysisCode4.TabIndex = 43
        Me.txtSalesItemAnalysisCode4.Tag = "SalesLineItemAnalysis4,String,"
        '
        'lblSalesLineItemAnalysis4
        '
        Me.lblSalesLineItemAnalysis4.AutoSize = True
        Me.lblSalesLineItemAnalysis4.Location = New System.Drawing.Point(6, 103)
        Me.lblSalesLineItemAnalysis4.Name = "lblSalesLineItemAnalysis4"
        Me.lblSalesLineItemAnalysis4.Size = New System.Drawing.Size(82, 13)
        Me.lblSalesLineItemAnalysis4.TabIndex = 42
        Me.lblSalesLineItemAnalysis4.Text = "Analysis Code 4"
        '
        'txtSalesItemAnalysisCode3
        '
        Me.txtSalesItemAnalysisCode3.Location = New System.Drawing.Point(164, 74)
        Me.txtSalesItemAnalysisCode3.Name = "txtSalesItemAnalysisCode3"
        Me.txtSalesItemAnalysisCode3.Size = New System.Drawing.Size(154, 20)
        Me.txtSalesItemAnalysisCode3.TabIndex = 41
        Me.txtSalesItemAnalysisCode3.Tag = "SalesLineItemAnalysis3,String,"
        '
        'lblSalesLineItemAnalysis3
        '
        Me.lblSalesLineItemAnalysis3.AutoSize = True
        Me.lblSalesLineItemAnalysis3.Location = New System.Drawing.Point(6, 77)
        Me.lblSalesLineItemAnalysis3.Name = "lblSalesLineItemAnalysis3"
        Me.lblSalesLineItemAnalysis3.Size = New System.Drawing.Size(82, 13)
        Me.lblSalesLineItemAnalysis3.TabIndex = 40
        Me.lblSalesLineItemAnalysis3.Text = "Analysis Code 3"
        '
        'txtSalesItemAnalysisCode2
        '
        Me.txtSalesItemAnalysisCode2.Location = New System.Drawing.Point(164, 48)
        Me.txtSalesItemAnalysisCode2.Name = "txtSalesItemAnalysisCode2"
        Me.txtSalesItemAnalysisCode2.Size = New System.Drawing.Size(154, 20)
        Me.txtSalesItemAnalysisCode2.TabIndex = 39
        Me.txtSalesItemAnalysisCode2.Tag = "SalesLineItemAnalysis2,String,"
        '
        'lblSalesLineItemAnalysis2
        '
        Me.lblSalesLineItemAnalysis2.AutoSize = True
        Me.lblSalesLineItemAnalysis2.Location = New System.Drawing.Point(6, 51)
        Me.lblSalesLineItemAnalysis2.Name = "lblSalesLineItemAnalysis2"
        Me.lblSalesLineItemAnalysis2.Size = New System.Drawing.Size(82, 13)
        Me.lblSalesLineItemAnalysis2.TabIndex = 38
        Me.lblSalesLineItemAnalysis2.Text = "Analysis Code 2"
        '
        'txtSalesItemAnalysisCode1
        '
        Me.txtSalesItemAnalysisCode1.Location = New System.Drawing.Point(164, 22)
        Me.txtSalesItemAnalysisCode1.Name = "txtSalesItemAnalysisCode1"
        Me.txtSalesItemAnalysisCode1.Size = New System.Drawing.Size(154, 20)
        Me.txtSalesItemAnalysisCode1.TabIndex = 37
        Me.txtSalesItemAnalysisCode1.Tag = "SalesLineItemAnalysis1,String,"
        '
        'lblSalesItemAnalysisCode1
        '
        Me.lblSalesItemAnalysisCode1.AutoSize = True
        Me.lblSalesItemAnalysisCode1.Location = New System.Drawing.Point(6, 25)
        Me.lblSalesItemAnalysisCode1.Name = "lblSalesItemAnalysisCode1"
        Me.lblSalesItemAnalysisCode1.Size = New System.Drawing.Size(82, 13)
        Me.lblSalesItemAnalysisCode1.TabIndex = 36
        Me.lblSalesItemAnalysisCode1.Text = "Analysis Code 1"
        '
        'tabpProductSalesAddCharge
        '
        Me.tabpProductSalesAddCharge.Controls.Add(Me.grpSalesChargeItems)
        Me.tabpProductSalesAddCharge.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductSalesAddCharge.Name = "tabpProductSalesAddCharge"
        Me.tabpProductSalesAddCharge.Size = New System.Drawing.Size(605, 278)
        Me.tabpProductSalesAddCharge.TabIndex = 2
        Me.tabpProductSalesAddCharge.Text = "Additional Charges"
        Me.tabpProductSalesAddCharge.UseVisualStyleBackColor = True
        '
        'grpSalesChargeItems
        '
        Me.grpSalesChargeItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpSalesChargeItems.Controls.Add(Me.btnChargeFilteringCheck)
        Me.grpSalesChargeItems.Controls.Add(Me.lblChargeFilteringNote)
        Me.grpSalesChargeItems.Controls.Add(Me.chkChargeFiltering)
        Me.grpSalesChargeItems.Controls.Add(Me.txtChargeFilteringListSeparator)
        Me.grpSalesChargeItems.Controls.Add(Me.lblChargeFilteringListSeparator)
        Me.grpSalesChargeItems.Controls.Add(Me.txtChargeFilteringList)
        Me.grpSalesChargeItems.Controls.Add(Me.lblChargeFilteringList)
        Me.grpSalesChargeItems.Location = New System.Drawing.Point(4, 6)
        Me.grpSalesChargeItems.Name = "grpSalesChargeItems"
        Me.grpSalesChargeItems.Size = New System.Drawing.Size(596, 265)
        Me.grpSalesChargeItems.TabIndex = 1
        Me.grpSalesChargeItems.TabStop = False
        Me.grpSalesChargeItems.Text = "Additional Charges"
        '
        'btnChargeFilteringCheck
        '
        Me.btnChargeFilteringCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChargeFilteringCheck.Location = New System.Drawing.Point(503, 236)
        Me.btnChargeFilteringCheck.Name = "btnChargeFilteringCheck"
        Me.btnChargeFilteringCheck.Size = New System.Drawing.Size(78, 23)
        Me.btnChargeFilteringCheck.TabIndex = 50
        Me.btnChargeFilteringCheck.Text = "Check Filters"
        Me.btnChargeFilteringCheck.UseVisualStyleBackColor = True
        '
        'lblChargeFilteringNote
        '
        Me.lblChargeFilteringNote.Location = New System.Drawing.Point(6, 23)
        Me.lblChargeFilteringNote.Name = "lblChargeFilteringNote"
        Me.lblChargeFilteringNote.Size = New System.Drawing.Size(584, 42)
        Me.lblChargeFilteringNote.TabIndex = 49
        Me.lblChargeFilteringNote.Text = resources.GetString("lblChargeFilteringNote.Text")
        '
        'chkChargeFiltering
        '
        Me.chkChargeFiltering.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkChargeFiltering.Location = New System.Drawing.Point(6, 68)
        Me.chkChargeFiltering.Name = "chkChargeFiltering"
        Me.chkChargeFiltering.Size = New System.Drawing.Size(201, 17)
        Me.chkChargeFiltering.TabIndex = 48
        Me.chkChargeFiltering.Tag = "ChargeFiltering,Boolean,False"
        Me.chkChargeFiltering.Text = "Activate Additional Charge filtering"
        Me.chkChargeFiltering.UseVisualStyleBackColor = True
        '
        'txtChargeFilteringListSeparator
        '
        Me.txtChargeFilteringListSeparator.AcceptsTab = True
        Me.txtChargeFilteringListSeparator.Location = New System.Drawing.Point(193, 91)
        Me.txtChargeFilteringListSeparator.Name = "txtChargeFilteringListSeparator"
        Me.txtChargeFilteringListSeparator.Size = New System.Drawing.Size(26, 20)
        Me.txtChargeFilteringListSeparator.TabIndex = 39
        Me.txtChargeFilteringListSeparator.Tag = "ChargeFilteringListSeparator,String,|"
        '
        'lblChargeFilteringListSeparator
        '
        Me.lblChargeFilteringListSeparator.AutoSize = True
        Me.lblChargeFilteringListSeparator.Location = New System.Drawing.Point(35, 94)
        Me.lblChargeFilteringListSeparator.Name = "lblChargeFilteringListSeparator"
        Me.lblChargeFilteringListSeparator.Size = New System.Drawing.Size(53, 13)
        Me.lblChargeFilteringListSeparator.TabIndex = 38
        Me.lblChargeFilteringListSeparator.Text = "Separator"
        '
        'txtChargeFilteringList
        '
        Me.txtChargeFilteringList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtChargeFilteringList.Location = New System.Drawing.Point(193, 117)
        Me.txtChargeFilteringList.Multiline = True
        Me.txtChargeFilteringList.Name = "txtChargeFilteringList"
        Me.txtChargeFilteringList.Size = New System.Drawing.Size(388, 113)
        Me.txtChargeFilteringList.TabIndex = 37
        Me.txtChargeFilteringList.Tag = "ChargeFilteringList,String,"
        '
        'lblChargeFilteringList
        '
        Me.lblChargeFilteringList.AutoSize = True
        Me.lblChargeFilteringList.Location = New System.Drawing.Point(35, 120)
        Me.lblChargeFilteringList.Name = "lblChargeFilteringList"
        Me.lblChargeFilteringList.Size = New System.Drawing.Size(143, 13)
        Me.lblChargeFilteringList.TabIndex = 36
        Me.lblChargeFilteringList.Text = "Manufacturer Part Number(s)"
        '
        'tabpProductPurchase
        '
        Me.tabpProductPurchase.Controls.Add(Me.tabProductPurchaseDocuments)
        Me.tabpProductPurchase.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductPurchase.Name = "tabpProductPurchase"
        Me.tabpProductPurchase.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProductPurchase.Size = New System.Drawing.Size(613, 306)
        Me.tabpProductPurchase.TabIndex = 1
        Me.tabpProductPurchase.Text = "Purchase Documents"
        Me.tabpProductPurchase.UseVisualStyleBackColor = True
        '
        'tabProductPurchaseDocuments
        '
        Me.tabProductPurchaseDocuments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabProductPurchaseDocuments.Controls.Add(Me.tabpProductPurchaseMain)
        Me.tabProductPurchaseDocuments.Controls.Add(Me.tabpProductPurchaseAnalysisCodes)
        Me.tabProductPurchaseDocuments.Location = New System.Drawing.Point(0, 3)
        Me.tabProductPurchaseDocuments.Name = "tabProductPurchaseDocuments"
        Me.tabProductPurchaseDocuments.SelectedIndex = 0
        Me.tabProductPurchaseDocuments.Size = New System.Drawing.Size(613, 297)
        Me.tabProductPurchaseDocuments.TabIndex = 5
        '
        'tabpProductPurchaseMain
        '
        Me.tabpProductPurchaseMain.Controls.Add(Me.grpProductPurchaseMain)
        Me.tabpProductPurchaseMain.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductPurchaseMain.Name = "tabpProductPurchaseMain"
        Me.tabpProductPurchaseMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProductPurchaseMain.Size = New System.Drawing.Size(605, 271)
        Me.tabpProductPurchaseMain.TabIndex = 0
        Me.tabpProductPurchaseMain.Text = "Main"
        Me.tabpProductPurchaseMain.UseVisualStyleBackColor = True
        '
        'grpProductPurchaseMain
        '
        Me.grpProductPurchaseMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpProductPurchaseMain.Controls.Add(Me.chkProductOverrideDescriptionPurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.chkProductZeroPricePurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.chkProductZeroQuantityPurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.cboProductCommentPurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.lblProductCommentPurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.cboProductDescriptionPurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.lblProductDescriptionPurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.cboProductCodePurchase)
        Me.grpProductPurchaseMain.Controls.Add(Me.lblProductCodePurchase)
        Me.grpProductPurchaseMain.Location = New System.Drawing.Point(4, 3)
        Me.grpProductPurchaseMain.Name = "grpProductPurchaseMain"
        Me.grpProductPurchaseMain.Size = New System.Drawing.Size(598, 262)
        Me.grpProductPurchaseMain.TabIndex = 5
        Me.grpProductPurchaseMain.TabStop = False
        Me.grpProductPurchaseMain.Text = "Product Purchase Document Settings"
        '
        'chkProductOverrideDescriptionPurchase
        '
        Me.chkProductOverrideDescriptionPurchase.AutoSize = True
        Me.chkProductOverrideDescriptionPurchase.Location = New System.Drawing.Point(325, 52)
        Me.chkProductOverrideDescriptionPurchase.Name = "chkProductOverrideDescriptionPurchase"
        Me.chkProductOverrideDescriptionPurchase.Size = New System.Drawing.Size(190, 17)
        Me.chkProductOverrideDescriptionPurchase.TabIndex = 33
        Me.chkProductOverrideDescriptionPurchase.Tag = "ProductOverrideDescriptionPurchase,Boolean,True"
        Me.chkProductOverrideDescriptionPurchase.Text = "Override Sage Product Description"
        Me.chkProductOverrideDescriptionPurchase.UseVisualStyleBackColor = True
        '
        'chkProductZeroPricePurchase
        '
        Me.chkProductZeroPricePurchase.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkProductZeroPricePurchase.Location = New System.Drawing.Point(5, 133)
        Me.chkProductZeroPricePurchase.Name = "chkProductZeroPricePurchase"
        Me.chkProductZeroPricePurchase.Size = New System.Drawing.Size(238, 17)
        Me.chkProductZeroPricePurchase.TabIndex = 8
        Me.chkProductZeroPricePurchase.Tag = "ProductZeroPricePurchase,Boolean,False"
        Me.chkProductZeroPricePurchase.Text = "Transfer Line Items that have a zero Price"
        Me.chkProductZeroPricePurchase.UseVisualStyleBackColor = True
        '
        'chkProductZeroQuantityPurchase
        '
        Me.chkProductZeroQuantityPurchase.AutoSize = True
        Me.chkProductZeroQuantityPurchase.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkProductZeroQuantityPurchase.Location = New System.Drawing.Point(5, 106)
        Me.chkProductZeroQuantityPurchase.Name = "chkProductZeroQuantityPurchase"
        Me.chkProductZeroQuantityPurchase.Size = New System.Drawing.Size(238, 17)
        Me.chkProductZeroQuantityPurchase.TabIndex = 7
        Me.chkProductZeroQuantityPurchase.Tag = "ProductZeroQuantityPurchase,Boolean,False"
        Me.chkProductZeroQuantityPurchase.Text = "Transfer Line Items that have a zero Quantity"
        Me.chkProductZeroQuantityPurchase.UseVisualStyleBackColor = True
        '
        'cboProductCommentPurchase
        '
        Me.cboProductCommentPurchase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductCommentPurchase.FormattingEnabled = True
        Me.cboProductCommentPurchase.Items.AddRange(New Object() {"[Do Not Transfer]", "ManufacturerPartNumber", "VendorPartNumber", "Description", "ItemType", "Manufacturer", "Notes", "Vendor", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomMemo01", "CustomMemo02"})
        Me.cboProductCommentPurchase.Location = New System.Drawing.Point(165, 77)
        Me.cboProductCommentPurchase.Name = "cboProductCommentPurchase"
        Me.cboProductCommentPurchase.Size = New System.Drawing.Size(154, 21)
        Me.cboProductCommentPurchase.TabIndex = 2
        Me.cboProductCommentPurchase.Tag = "ProductCommentPurchase,String,Description"
        '
        'lblProductCommentPurchase
        '
        Me.lblProductCommentPurchase.AutoSize = True
        Me.lblProductCommentPurchase.Location = New System.Drawing.Point(6, 80)
        Me.lblProductCommentPurchase.Name = "lblProductCommentPurchase"
        Me.lblProductCommentPurchase.Size = New System.Drawing.Size(116, 13)
        Me.lblProductCommentPurchase.TabIndex = 31
        Me.lblProductCommentPurchase.Text = "Product Comment Field"
        '
        'cboProductDescriptionPurchase
        '
        Me.cboProductDescriptionPurchase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductDescriptionPurchase.FormattingEnabled = True
        Me.cboProductDescriptionPurchase.Items.AddRange(New Object() {"ManufacturerPartNumber", "VendorPartNumber", "Description", "ItemType", "Manufacturer", "Notes", "Vendor", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomMemo01", "CustomMemo02"})
        Me.cboProductDescriptionPurchase.Location = New System.Drawing.Point(165, 50)
        Me.cboProductDescriptionPurchase.Name = "cboProductDescriptionPurchase"
        Me.cboProductDescriptionPurchase.Size = New System.Drawing.Size(154, 21)
        Me.cboProductDescriptionPurchase.TabIndex = 1
        Me.cboProductDescriptionPurchase.Tag = "ProductDescriptionPurchase,String,Description"
        '
        'lblProductDescriptionPurchase
        '
        Me.lblProductDescriptionPurchase.AutoSize = True
        Me.lblProductDescriptionPurchase.Location = New System.Drawing.Point(6, 53)
        Me.lblProductDescriptionPurchase.Name = "lblProductDescriptionPurchase"
        Me.lblProductDescriptionPurchase.Size = New System.Drawing.Size(125, 13)
        Me.lblProductDescriptionPurchase.TabIndex = 29
        Me.lblProductDescriptionPurchase.Text = "Product Description Field"
        '
        'cboProductCodePurchase
        '
        Me.cboProductCodePurchase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductCodePurchase.FormattingEnabled = True
        Me.cboProductCodePurchase.Items.AddRange(New Object() {"ManufacturerPartNumber", "VendorPartNumber", "Description", "ItemType", "Manufacturer", "Notes", "Vendor", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomMemo01", "CustomMemo02"})
        Me.cboProductCodePurchase.Location = New System.Drawing.Point(165, 23)
        Me.cboProductCodePurchase.Name = "cboProductCodePurchase"
        Me.cboProductCodePurchase.Size = New System.Drawing.Size(154, 21)
        Me.cboProductCodePurchase.TabIndex = 0
        Me.cboProductCodePurchase.Tag = "ProductCodePurchase,String,ManufacturerPartNumber"
        '
        'lblProductCodePurchase
        '
        Me.lblProductCodePurchase.AutoSize = True
        Me.lblProductCodePurchase.Location = New System.Drawing.Point(6, 26)
        Me.lblProductCodePurchase.Name = "lblProductCodePurchase"
        Me.lblProductCodePurchase.Size = New System.Drawing.Size(97, 13)
        Me.lblProductCodePurchase.TabIndex = 25
        Me.lblProductCodePurchase.Text = "Product Code Field"
        '
        'tabpProductPurchaseAnalysisCodes
        '
        Me.tabpProductPurchaseAnalysisCodes.Controls.Add(Me.grpProductPurchaseAnalysisCodes)
        Me.tabpProductPurchaseAnalysisCodes.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductPurchaseAnalysisCodes.Name = "tabpProductPurchaseAnalysisCodes"
        Me.tabpProductPurchaseAnalysisCodes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProductPurchaseAnalysisCodes.Size = New System.Drawing.Size(605, 271)
        Me.tabpProductPurchaseAnalysisCodes.TabIndex = 1
        Me.tabpProductPurchaseAnalysisCodes.Text = "Analysis Codes"
        Me.tabpProductPurchaseAnalysisCodes.UseVisualStyleBackColor = True
        '
        'grpProductPurchaseAnalysisCodes
        '
        Me.grpProductPurchaseAnalysisCodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.txtPurchaseItemAnalysisCode6)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.lblPurchaseItemAnalysisCode6)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.txtPurchaseItemAnalysisCode5)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.lblPurchaseItemAnalysisCode5)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.txtPurchaseItemAnalysisCode4)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.lblPurchaseItemAnalysisCode4)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.txtPurchaseItemAnalysisCode3)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.lblPurchaseItemAnalysisCode3)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.txtPurchaseItemAnalysisCode2)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.lblPurchaseItemAnalysisCode2)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.txtPurchaseItemAnalysisCode1)
        Me.grpProductPurchaseAnalysisCodes.Controls.Add(Me.lblPurchaseItemAnalysisCode1)
        Me.grpProductPurchaseAnalysisCodes.Location = New System.Drawing.Point(3, 3)
        Me.grpProductPurchaseAnalysisCodes.Name = "grpProductPurchaseAnalysisCodes"
        Me.grpProductPurchaseAnalysisCodes.Size = New System.Drawing.Size(596, 262)
        Me.grpProductPurchaseAnalysisCodes.TabIndex = 0
        Me.grpProductPurchaseAnalysisCodes.TabStop = False
        Me.grpProductPurchaseAnalysisCodes.Text = "Analysis Codes"
        '
        'txtPurchaseItemAnalysisCode6
        '
        Me.txtPurchaseItemAnalysisCode6.Location = New System.Drawing.Point(164, 152)
        Me.txtPurchaseItemAnalysisCode6.Name = "txtPurchaseItemAnalysisCode6"
        Me.txtPurchaseItemAnalysisCode6.Size = New System.Drawing.Size(154, 20)
        Me.txtPurchaseItemAnalysisCode6.TabIndex = 47
        Me.txtPurchaseItemAnalysisCode6.Tag = "PurchaseLineItemAnalysis6,String,"
        '
        'lblPurchaseItemAnalysisCode6
        '
        Me.lblPurchaseItemAnalysisCode6.AutoSize = True
        Me.lblPurchaseItemAnalysisCode6.Location = New System.Drawing.Point(6, 155)
        Me.lblPurchaseItemAnalysisCode6.Name = "lblPurchaseItemAnalysisCode6"
        Me.lblPurchaseItemAnalysisCode6.Size = New System.Drawing.Size(82, 13)
        Me.lblPurchaseItemAnalysisCode6.TabIndex = 46
        Me.lblPurchaseItemAnalysisCode6.Text = "Analysis Code 6"
        '
        'txtPurchaseItemAnalysisCode5
        '
        Me.txtPurchaseItemAnalysisCode5.Location = New System.Drawing.Point(164, 126)
        Me.txtPurchaseItemAnalysisCode5.Name = "txtPurchaseItemAnalysisCode5"
        Me.txtPurchaseItemAnalysisCode5.Size = New System.Drawing.Size(154, 20)
        Me.txtPurchaseItemAnalysisCode5.TabIndex = 45
        Me.txtPurchaseItemAnalysisCode5.Tag = "PurchaseLineItemAnalysis5,String,"
        '
        'lblPurchaseItemAnalysisCode5
        '
        Me.lblPurchaseItemAnalysisCode5.AutoSize = True
        Me.lblPurchaseItemAnalysisCode5.Location = New System.Drawing.Point(6, 129)
        Me.lblPurchaseItemAnalysisCode5.Name = "lblPurchaseItemAnalysisCode5"
        Me.lblPurchaseItemAnalysisCode5.Size = New System.Drawing.Size(82, 13)
        Me.lblPurchaseItemAnalysisCode5.TabIndex = 44
        Me.lblPurchaseItemAnalysisCode5.Text = "Analysis Code 5"
        '
        'txtPurchaseItemAnalysisCode4
        '
        Me.txtPurchaseItemAnalysisCode4.Location = New System.Drawing.Point(164, 100)
        Me.txtPurchaseItemAnalysisCode4.Name = "txtPurchaseItemAnalysisCode4"
        Me.txtPurchaseItemAnalysisCode4.Size = New System.Drawing.Size(154, 20)
        Me.txtPurchaseItemAnalysisCode4.TabIndex = 43
        Me.txtPurchaseItemAnalysisCode4.Tag = "PurchaseLineItemAnalysis4,String,"
        '
        'lblPurchaseItemAnalysisCode4
        '
        Me.lblPurchaseItemAnalysisCode4.AutoSize = True
        Me.lblPurchaseItemAnalysisCode4.Location = New System.Drawing.Point(6, 103)
        Me.lblPurchaseItemAnalysisCode4.Name = "lblPurchaseItemAnalysisCode4"
        Me.lblPurchaseItemAnalysisCode4.Size = New System.Drawing.Size(82, 13)
        Me.lblPurchaseItemAnalysisCode4.TabIndex = 42
        Me.lblPurchaseItemAnalysisCode4.Text = "Analysis Code 4"
        '
        'txtPurchaseItemAnalysisCode3
        '
        Me.txtPurchaseItemAnalysisCode3.Location = New System.Drawing.Point(164, 74)
        Me.txtPurchaseItemAnalysisCode3.Name = "txtPurchaseItemAnalysisCode3"
        Me.txtPurchaseItemAnalysisCode3.Size = New System.Drawing.Size(154, 20)
        Me.txtPurchaseItemAnalysisCode3.TabIndex = 41
        Me.txtPurchaseItemAnalysisCode3.Tag = "PurchaseLineItemAnalysis3,String,"
        '
        'lblPurchaseItemAnalysisCode3
        '
        Me.lblPurchaseItemAnalysisCode3.AutoSize = True
        Me.lblPurchaseItemAnalysisCode3.Location = New System.Drawing.Point(6, 77)
        Me.lblPurchaseItemAnalysisCode3.Name = "lblPurchaseItemAnalysisCode3"
        Me.lblPurchaseItemAnalysisCode3.Size = New System.Drawing.Size(82, 13)
        Me.lblPurchaseItemAnalysisCode3.TabIndex = 40
        Me.lblPurchaseItemAnalysisCode3.Text = "Analysis Code 3"
        '
        'txtPurchaseItemAnalysisCode2
        '
        Me.txtPurchaseItemAnalysisCode2.Location = New System.Drawing.Point(164, 48)
        Me.txtPurchaseItemAnalysisCode2.Name = "txtPurchaseItemAnalysisCode2"
        Me.txtPurchaseItemAnalysisCode2.Size = New System.Drawing.Size(154, 20)
        Me.txtPurchaseItemAnalysisCode2.TabIndex = 39
        Me.txtPurchaseItemAnalysisCode2.Tag = "PurchaseLineItemAnalysis2,String,"
        '
        'lblPurchaseItemAnalysisCode2
        '
        Me.lblPurchaseItemAnalysisCode2.AutoSize = True
        Me.lblPurchaseItemAnalysisCode2.Location = New System.Drawing.Point(6, 51)
        Me.lblPurchaseItemAnalysisCode2.Name = "lblPurchaseItemAnalysisCode2"
        Me.lblPurchaseItemAnalysisCode2.Size = New System.Drawing.Size(82, 13)
        Me.lblPurchaseItemAnalysisCode2.TabIndex = 38
        Me.lblPurchaseItemAnalysisCode2.Text = "Analysis Code 2"
        '
        'txtPurchaseItemAnalysisCode1
        '
        Me.txtPurchaseItemAnalysisCode1.Location = New System.Drawing.Point(164, 22)
        Me.txtPurchaseItemAnalysisCode1.Name = "txtPurchaseItemAnalysisCode1"
        Me.txtPurchaseItemAnalysisCode1.Size = New System.Drawing.Size(154, 20)
        Me.txtPurchaseItemAnalysisCode1.TabIndex = 37
        Me.txtPurchaseItemAnalysisCode1.Tag = "PurchaseLineItemAnalysis1,String,"
        '
        'lblPurchaseItemAnalysisCode1
        '
        Me.lblPurchaseItemAnalysisCode1.AutoSize = True
        Me.lblPurchaseItemAnalysisCode1.Location = New System.Drawing.Point(6, 25)
        Me.lblPurchaseItemAnalysisCode1.Name = "lblPurchaseItemAnalysisCode1"
        Me.lblPurchaseItemAnalysisCode1.Size = New System.Drawing.Size(82, 13)
        Me.lblPurchaseItemAnalysisCode1.TabIndex = 36
        Me.lblPurchaseItemAnalysisCode1.Text = "Analysis Code 1"
        '
        'tabpProductAll
        '
        Me.tabpProductAll.Controls.Add(Me.grpProductAll)
        Me.tabpProductAll.Location = New System.Drawing.Point(4, 22)
        Me.tabpProductAll.Name = "tabpProductAll"
        Me.tabpProductAll.Size = New System.Drawing.Size(613, 306)
        Me.tabpProductAll.TabIndex = 2
        Me.tabpProductAll.Text = "All Documents"
        Me.tabpProductAll.UseVisualStyleBackColor = True
        '
        'grpProductAll
        '
        Me.grpProductAll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpProductAll.Controls.Add(Me.cboProductVendorName)
        Me.grpProductAll.Controls.Add(Me.txtChargeDefaultCodeNonTaxable)
        Me.grpProductAll.Controls.Add(Me.lblChargeDefaultCodeNonTaxable)
        Me.grpProductAll.Controls.Add(Me.txtChargeDefaultCodeTaxable)
        Me.grpProductAll.Controls.Add(Me.lblChargeDefaultCodeTaxable)
        Me.grpProductAll.Controls.Add(Me.chkChargeNotExistAllowed)
        Me.grpProductAll.Controls.Add(Me.txtProductDefaultCodeNonTaxable)
        Me.grpProductAll.Controls.Add(Me.lblProductDefaultCodeNonTaxable)
        Me.grpProductAll.Controls.Add(Me.txtProductDefaultCodeTaxable)
        Me.grpProductAll.Controls.Add(Me.lblProductDefaultCodeTaxable)
        Me.grpProductAll.Controls.Add(Me.lblProductVendorName)
        Me.grpProductAll.Controls.Add(Me.chkProductNotExistAllowed)
        Me.grpProductAll.Location = New System.Drawing.Point(6, 6)
        Me.grpProductAll.Name = "grpProductAll"
        Me.grpProductAll.Size = New System.Drawing.Size(601, 297)
        Me.grpProductAll.TabIndex = 0
        Me.grpProductAll.TabStop = False
        Me.grpProductAll.Text = "Product All Document Settings"
        '
        'cboProductVendorName
        '
        Me.cboProductVendorName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductVendorName.FormattingEnabled = True
        Me.cboProductVendorName.Items.AddRange(New Object() {"Vendor", "Manufacturer", "ManufacturerPartNumber", "VendorPartNumber", "Description", "ItemType", "Notes", "CustomText01", "CustomText02", "CustomText03", "CustomText04", "CustomText05", "CustomText06", "CustomText07", "CustomText08", "CustomText09", "CustomText10", "CustomMemo01", "CustomMemo02"})
        Me.cboProductVendorName.Location = New System.Drawing.Point(165, 23)
        Me.cboProductVendorName.Name = "cboProductVendorName"
        Me.cboProductVendorName.Size = New System.Drawing.Size(154, 21)
        Me.cboProductVendorName.TabIndex = 40
        Me.cboProductVendorName.Tag = "ProductVendorField,String,Vendor"
        '
        'txtChargeDefaultCodeNonTaxable
        '
        Me.txtChargeDefaultCodeNonTaxable.Location = New System.Drawing.Point(164, 200)
        Me.txtChargeDefaultCodeNonTaxable.MaxLength = 20
        Me.txtChargeDefaultCodeNonTaxable.Name = "txtChargeDefaultCodeNonTaxable"
        Me.txtChargeDefaultCodeNonTaxable.Size = New System.Drawing.Size(154, 20)
        Me.txtChargeDefaultCodeNonTaxable.TabIndex = 37
        Me.txtChargeDefaultCodeNonTaxable.Tag = "ChargeDefaultCodeNonTaxable,String,"
        '
        'lblChargeDefaultCodeNonTaxable
        '
        Me.lblChargeDefaultCodeNonTaxable.AutoSize = True
        Me.lblChargeDefaultCodeNonTaxable.Location = New System.Drawing.Point(5, 203)
        Me.lblChargeDefaultCodeNonTaxable.Name = "lblChargeDefaultCodeNonTaxable"
        Me.lblChargeDefaultCodeNonTaxable.Size = New System.Drawing.Size(147, 13)
        Me.lblChargeDefaultCodeNonTaxable.TabIndex = 39
        Me.lblChargeDefaultCodeNonTaxable.Text = "Code for non-taxable Charges"
        '
        'txtChargeDefaultCodeTaxable
        '
        Me.txtChargeDefaultCodeTaxable.AcceptsReturn = True
        Me.txtChargeDefaultCodeTaxable.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtChargeDefaultCodeTaxable.Location = New System.Drawing.Point(164, 174)
        Me.txtChargeDefaultCodeTaxable.MaxLength = 20
        Me.txtChargeDefaultCodeTaxable.Name = "txtChargeDefaultCodeTaxable"
        Me.txtChargeDefaultCodeTaxable.Size = New System.Drawing.Size(154, 20)
        Me.txtChargeDefaultCodeTaxable.TabIndex = 36
        Me.txtChargeDefaultCodeTaxable.Tag = "ChargeDefaultCodeTaxable,String,"
        '
        'lblChargeDefaultCodeTaxable
        '
        Me.lblChargeDefaultCodeTaxable.AutoSize = True
        Me.lblChargeDefaultCodeTaxable.Location = New System.Drawing.Point(5, 177)
        Me.lblChargeDefaultCodeTaxable.Name = "lblChargeDefaultCodeTaxable"
        Me.lblChargeDefaultCodeTaxable.Size = New System.Drawing.Size(126, 13)
        Me.lblChargeDefaultCodeTaxable.TabIndex = 38
        Me.lblChargeDefaultCodeTaxable.Text = "Code for taxable Charges"
        '
        'chkChargeNotExistAllowed
        '
        Me.chkChargeNotExistAllowed.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkChargeNotExistAllowed.Location = New System.Drawing.Point(5, 148)
        Me.chkChargeNotExistAllowed.Name = "chkChargeNotExistAllowed"
        Me.chkChargeNotExistAllowed.Size = New System.Drawing.Size(401, 17)
        Me.chkChargeNotExistAllowed.TabIndex = 35
        Me.chkChargeNotExistAllowed.Tag = "ChargeNotExistAllowed,Boolean,False"
        Me.chkChargeNotExistAllowed.Text = "Allow Documents to be created even if the Charge Code does not exist in Sage"
        Me.chkChargeNotExistAllowed.UseVisualStyleBackColor = True
        '
        'txtProductDefaultCodeNonTaxable
        '
        Me.txtProductDefaultCodeNonTaxable.Location = New System.Drawing.Point(165, 111)
        Me.txtProductDefaultCodeNonTaxable.MaxLength = 30
        Me.txtProductDefaultCodeNonTaxable.Name = "txtProductDefaultCodeNonTaxable"
        Me.txtProductDefaultCodeNonTaxable.Size = New System.Drawing.Size(154, 20)
        Me.txtProductDefaultCodeNonTaxable.TabIndex = 31
        Me.txtProductDefaultCodeNonTaxable.Tag = "ProductDefaultCodeNonTaxable,String,"
        '
        'lblProductDefaultCodeNonTaxable
        '
        Me.lblProductDefaultCodeNonTaxable.AutoSize = True
        Me.lblProductDefaultCodeNonTaxable.Location = New System.Drawing.Point(6, 114)
        Me.lblProductDefaultCodeNonTaxable.Name = "lblProductDefaultCodeNonTaxable"
        Me.lblProductDefaultCodeNonTaxable.Size = New System.Drawing.Size(150, 13)
        Me.lblProductDefaultCodeNonTaxable.TabIndex = 33
        Me.lblProductDefaultCodeNonTaxable.Text = "Code for non-taxable Products"
        '
        'txtProductDefaultCodeTaxable
        '
        Me.txtProductDefaultCodeTaxable.Location = New System.Drawing.Point(165, 85)
        Me.txtProductDefaultCodeTaxable.MaxLength = 30
        Me.txtProductDefaultCodeTaxable.Name = "txtProductDefaultCodeTaxable"
        Me.txtProductDefaultCodeTaxable.Size = New System.Drawing.Size(154, 20)
        Me.txtProductDefaultCodeTaxable.TabIndex = 30
        Me.txtProductDefaultCodeTaxable.Tag = "ProductDefaultCodeTaxable,String,"
        '
        'lblProductDefaultCodeTaxable
        '
        Me.lblProductDefaultCodeTaxable.AutoSize = True
        Me.lblProductDefaultCodeTaxable.Location = New System.Drawing.Point(6, 88)
        Me.lblProductDefaultCodeTaxable.Name = "lblProductDefaultCodeTaxable"
        Me.lblProductDefaultCodeTaxable.Size = New System.Drawing.Size(129, 13)
        Me.lblProductDefaultCodeTaxable.TabIndex = 32
        Me.lblProductDefaultCodeTaxable.Text = "Code for taxable Products"
        '
        'lblProductVendorName
        '
        Me.lblProductVendorName.AutoSize = True
        Me.lblProductVendorName.Location = New System.Drawing.Point(6, 26)
        Me.lblProductVendorName.Name = "lblProductVendorName"
        Me.lblProductVendorName.Size = New System.Drawing.Size(97, 13)
        Me.lblProductVendorName.TabIndex = 34
        Me.lblProductVendorName.Text = "Vendor Name Field"
        '
        'chkProductNotExistAllowed
        '
        Me.chkProductNotExistAllowed.AutoSize = True
        Me.chkProductNotExistAllowed.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkProductNotExistAllowed.Location = New System.Drawing.Point(6, 59)
        Me.chkProductNotExistAllowed.Name = "chkProductNotExistAllowed"
        Me.chkProductNotExistAllowed.Size = New System.Drawing.Size(402, 17)
        Me.chkProductNotExistAllowed.TabIndex = 29
        Me.chkProductNotExistAllowed.Tag = "ProductNotExistAllowed,Boolean,False"
        Me.chkProductNotExistAllowed.Text = "Allow Documents to be created even if the Product Code does not exist in Sage"
        Me.chkProductNotExistAllowed.UseVisualStyleBackColor = True
        '
        'tabpDocument
        '
        Me.tabpDocument.Controls.Add(Me.tabDocuments)
        Me.tabpDocument.Location = New System.Drawing.Point(4, 22)
        Me.tabpDocument.Name = "tabpDocument"
        Me.tabpDocument.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDocument.Size = New System.Drawing.Size(630, 338)
        Me.tabpDocument.TabIndex = 5
        Me.tabpDocument.Text = "Documents"
        Me.tabpDocument.UseVisualStyleBackColor = True
        '
        'tabDocuments
        '
        Me.tabDocuments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabDocuments.Controls.Add(Me.tabpDocumentMain)
        Me.tabDocuments.Controls.Add(Me.tabpDocumentSageDef)
        Me.tabDocuments.Controls.Add(Me.tabpDocumentSales)
        Me.tabDocuments.Controls.Add(Me.tabpDocumentPurchase)
        Me.tabDocuments.Controls.Add(Me.tabpDocumentTransfer)
        Me.tabDocuments.Location = New System.Drawing.Point(3, 6)
        Me.tabDocuments.Name = "tabDocuments"
        Me.tabDocuments.SelectedIndex = 0
        Me.tabDocuments.Size = New System.Drawing.Size(621, 326)
        Me.tabDocuments.TabIndex = 0
        '
        'tabpDocumentMain
        '
        Me.tabpDocumentMain.Controls.Add(Me.grpDocumentMain)
        Me.tabpDocumentMain.Location = New System.Drawing.Point(4, 22)
        Me.tabpDocumentMain.Name = "tabpDocumentMain"
        Me.tabpDocumentMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDocumentMain.Size = New System.Drawing.Size(613, 300)
        Me.tabpDocumentMain.TabIndex = 0
        Me.tabpDocumentMain.Text = "Main"
        Me.tabpDocumentMain.UseVisualStyleBackColor = True
        '
        'grpDocumentMain
        '
        Me.grpDocumentMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpDocumentMain.Controls.Add(Me.txtAllowedTaxRates)
        Me.grpDocumentMain.Controls.Add(Me.lblAllowedTaxRates)
        Me.grpDocumentMain.Controls.Add(Me.chkUseAlternatePrice)
        Me.grpDocumentMain.Controls.Add(Me.chkSageDocNumberTransferred)
        Me.grpDocumentMain.Controls.Add(Me.cboSageSalesDocNumberDestination)
        Me.grpDocumentMain.Controls.Add(Me.cboSagePurchaseDocNumberDestination)
        Me.grpDocumentMain.Controls.Add(Me.chkSageCreationDateDest)
        Me.grpDocumentMain.Controls.Add(Me.cboSageCreationDateDest)
        Me.grpDocumentMain.Controls.Add(Me.chkSageUpdateDocDate)
        Me.grpDocumentMain.Controls.Add(Me.lblSagePurchaseDocNumberDestination)
        Me.grpDocumentMain.Controls.Add(Me.lblSageCreationDateDest)
        Me.grpDocumentMain.Controls.Add(Me.lblSageSalesDocNumberDestination)
        Me.grpDocumentMain.Location = New System.Drawing.Point(6, 6)
        Me.grpDocumentMain.Name = "grpDocumentMain"
        Me.grpDocumentMain.Size = New System.Drawing.Size(601, 288)
        Me.grpDocumentMain.TabIndex = 2
        Me.grpDocumentMain.TabStop = False
        Me.grpDocumentMain.Text = "Document Settings"
        '
        'txtAllowedTaxRates
        '
        Me.txtAllowedTaxRates.Location = New System.Drawing.Point(165, 152)
        Me.txtAllowedTaxRates.MaxLength = 30
        Me.txtAllowedTaxRates.Name = "txtAllowedTaxRates"
        Me.txtAllowedTaxRates.Size = New System.Drawing.Size(154, 20)
        Me.txtAllowedTaxRates.TabIndex = 49
        Me.txtAllowedTaxRates.Tag = "AllowedTaxRates,String,0|20"
        '
        'lblAllowedTaxRates
        '
        Me.lblAllowedTaxRates.AutoSize = True
        Me.lblAllowedTaxRates.Location = New System.Drawing.Point(8, 155)
        Me.lblAllowedTaxRates.Name = "lblAllowedTaxRates"
    End Sub

End Class
End Namespace
