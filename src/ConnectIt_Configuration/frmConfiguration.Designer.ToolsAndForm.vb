Namespace ConnectIt_Configuration
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguration))
		Me.grpAdvancedWizProdPrompts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grpAdvancedWizProdPrompts.Controls.Add(Me.chkSageSuppressTooLong)
		Me.grpAdvancedWizProdPrompts.Controls.Add(Me.chkSageSuppressDescNonStd)
		Me.grpAdvancedWizProdPrompts.Controls.Add(Me.chkSageSuppressCodeExists)
		Me.grpAdvancedWizProdPrompts.Location = New System.Drawing.Point(6, 6)
		Me.grpAdvancedWizProdPrompts.Name = "grpAdvancedWizProdPrompts"
		Me.grpAdvancedWizProdPrompts.Size = New System.Drawing.Size(581, 98)
		Me.grpAdvancedWizProdPrompts.TabIndex = 8
		Me.grpAdvancedWizProdPrompts.TabStop = False
		Me.grpAdvancedWizProdPrompts.Text = "Product Wizard Prompts"
		'
		'chkSageSuppressTooLong
		'
		Me.chkSageSuppressTooLong.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSageSuppressTooLong.Location = New System.Drawing.Point(6, 71)
		Me.chkSageSuppressTooLong.Name = "chkSageSuppressTooLong"
		Me.chkSageSuppressTooLong.Size = New System.Drawing.Size(383, 17)
		Me.chkSageSuppressTooLong.TabIndex = 18
		Me.chkSageSuppressTooLong.Tag = "WizardSuppressTooLong,Boolean,False"
		Me.chkSageSuppressTooLong.Text = "Suppress prompts that Product Codes or Descriptions are too long for Sage"
		Me.chkSageSuppressTooLong.UseVisualStyleBackColor = True
		'
		'chkSageSuppressDescNonStd
		'
		Me.chkSageSuppressDescNonStd.AutoSize = True
		Me.chkSageSuppressDescNonStd.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSageSuppressDescNonStd.Location = New System.Drawing.Point(6, 48)
		Me.chkSageSuppressDescNonStd.Name = "chkSageSuppressDescNonStd"
		Me.chkSageSuppressDescNonStd.Size = New System.Drawing.Size(383, 17)
		Me.chkSageSuppressDescNonStd.TabIndex = 17
		Me.chkSageSuppressDescNonStd.Tag = "WizardSuppressDescNonStd,Boolean,False"
		Me.chkSageSuppressDescNonStd.Text = "Suppress prompts that the Product Description has non-standard characters"
		Me.chkSageSuppressDescNonStd.UseVisualStyleBackColor = True
		'
		'chkSageSuppressCodeExists
		'
		Me.chkSageSuppressCodeExists.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSageSuppressCodeExists.Location = New System.Drawing.Point(6, 25)
		Me.chkSageSuppressCodeExists.Name = "chkSageSuppressCodeExists"
		Me.chkSageSuppressCodeExists.Size = New System.Drawing.Size(383, 17)
		Me.chkSageSuppressCodeExists.TabIndex = 16
		Me.chkSageSuppressCodeExists.Tag = "WizardSuppressCodeExists,Boolean,False"
		Me.chkSageSuppressCodeExists.Text = "Suppress prompts that the Product Code already exists in Sage"
		Me.chkSageSuppressCodeExists.UseVisualStyleBackColor = True
		'
		'tabpAdvancedTools
		'
		Me.tabpAdvancedTools.Controls.Add(Me.grpAdvancedWizardsToolsSage)
		Me.tabpAdvancedTools.Location = New System.Drawing.Point(4, 22)
		Me.tabpAdvancedTools.Name = "tabpAdvancedTools"
		Me.tabpAdvancedTools.Padding = New System.Windows.Forms.Padding(3)
		Me.tabpAdvancedTools.Size = New System.Drawing.Size(613, 300)
		Me.tabpAdvancedTools.TabIndex = 2
		Me.tabpAdvancedTools.Text = "Tools"
		Me.tabpAdvancedTools.UseVisualStyleBackColor = True
		'
		'grpAdvancedWizardsToolsSage
		'
		Me.grpAdvancedWizardsToolsSage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grpAdvancedWizardsToolsSage.Controls.Add(Me.lblDeleteNotes)
		Me.grpAdvancedWizardsToolsSage.Controls.Add(Me.cboDeleteDocumentField)
		Me.grpAdvancedWizardsToolsSage.Controls.Add(Me.txtDeleteDocumentValue)
		Me.grpAdvancedWizardsToolsSage.Controls.Add(Me.btnDeleteDocument)
		Me.grpAdvancedWizardsToolsSage.Controls.Add(Me.cboDeleteDocumentType)
		Me.grpAdvancedWizardsToolsSage.Controls.Add(Me.lblDeleteDocument)
		Me.grpAdvancedWizardsToolsSage.Location = New System.Drawing.Point(6, 6)
		Me.grpAdvancedWizardsToolsSage.Name = "grpAdvancedWizardsToolsSage"
		Me.grpAdvancedWizardsToolsSage.Size = New System.Drawing.Size(601, 288)
		Me.grpAdvancedWizardsToolsSage.TabIndex = 5
		Me.grpAdvancedWizardsToolsSage.TabStop = False
		Me.grpAdvancedWizardsToolsSage.Text = "Sage 200 Tools"
		'
		'lblDeleteNotes
		'
		Me.lblDeleteNotes.AutoSize = True
		Me.lblDeleteNotes.Location = New System.Drawing.Point(6, 52)
		Me.lblDeleteNotes.Name = "lblDeleteNotes"
		Me.lblDeleteNotes.Size = New System.Drawing.Size(504, 13)
		Me.lblDeleteNotes.TabIndex = 6
		Me.lblDeleteNotes.Text = "To resolve cannot insert duplicate key row errors, select the appropriate Documen" &
	"t Type and click delete."
		'
		'cboDeleteDocumentField
		'
		Me.cboDeleteDocumentField.Enabled = False
		Me.cboDeleteDocumentField.FormattingEnabled = True
		Me.cboDeleteDocumentField.Items.AddRange(New Object() {"DocumentNo"})
		Me.cboDeleteDocumentField.Location = New System.Drawing.Point(251, 22)
		Me.cboDeleteDocumentField.Name = "cboDeleteDocumentField"
		Me.cboDeleteDocumentField.Size = New System.Drawing.Size(135, 21)
		Me.cboDeleteDocumentField.TabIndex = 5
		Me.cboDeleteDocumentField.Text = "DocumentNo"
		'
		'txtDeleteDocumentValue
		'
		Me.txtDeleteDocumentValue.Enabled = False
		Me.txtDeleteDocumentValue.Location = New System.Drawing.Point(392, 22)
		Me.txtDeleteDocumentValue.Name = "txtDeleteDocumentValue"
		Me.txtDeleteDocumentValue.Size = New System.Drawing.Size(135, 20)
		Me.txtDeleteDocumentValue.TabIndex = 3
		Me.txtDeleteDocumentValue.Tag = "WizardCustomerCountryCode,String,GB"
		'
		'btnDeleteDocument
		'
		Me.btnDeleteDocument.Location = New System.Drawing.Point(533, 19)
		Me.btnDeleteDocument.Name = "btnDeleteDocument"
		Me.btnDeleteDocument.Size = New System.Drawing.Size(62, 25)
		Me.btnDeleteDocument.TabIndex = 4
		Me.btnDeleteDocument.Text = " &Delete"
		Me.tip.SetToolTip(Me.btnDeleteDocument, "Test QuoteWerks connection settings")
		Me.btnDeleteDocument.UseVisualStyleBackColor = True
		'
		'cboDeleteDocumentType
		'
		Me.cboDeleteDocumentType.FormattingEnabled = True
		Me.cboDeleteDocumentType.Items.AddRange(New Object() {"Purchase Order", "Sales Order"})
		Me.cboDeleteDocumentType.Location = New System.Drawing.Point(110, 22)
		Me.cboDeleteDocumentType.Name = "cboDeleteDocumentType"
		Me.cboDeleteDocumentType.Size = New System.Drawing.Size(135, 21)
		Me.cboDeleteDocumentType.TabIndex = 1
		Me.cboDeleteDocumentType.Text = "Sales Order"
		'
		'lblDeleteDocument
		'
		Me.lblDeleteDocument.AutoSize = True
		Me.lblDeleteDocument.Location = New System.Drawing.Point(6, 25)
		Me.lblDeleteDocument.Name = "lblDeleteDocument"
		Me.lblDeleteDocument.Size = New System.Drawing.Size(90, 13)
		Me.lblDeleteDocument.TabIndex = 0
		Me.lblDeleteDocument.Text = "Delete Document"
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnClose.Location = New System.Drawing.Point(545, 372)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(84, 25)
		Me.btnClose.TabIndex = 2
		Me.btnClose.Text = "&Close"
		Me.tip.SetToolTip(Me.btnClose, "Close ConnectIt Configuration utility")
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'btnSave
		'
		Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSave.Location = New System.Drawing.Point(455, 372)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(84, 25)
		Me.btnSave.TabIndex = 1
		Me.btnSave.Text = "&Save"
		Me.tip.SetToolTip(Me.btnSave, "Save ConnectIt Configuration settings")
		Me.btnSave.UseVisualStyleBackColor = True
		'
		'dlgDatabase
		'
		Me.dlgDatabase.DefaultExt = "*.mdb"
		Me.dlgDatabase.FileName = "*.mdb"
		Me.dlgDatabase.Filter = "Access files (*.mdb)|*.mdb|All files (*.*)|*.*"
		Me.dlgDatabase.Title = "Select Settings File"
		'
		'dlgFolder
		'
		Me.dlgFolder.ShowNewFolderButton = False
		'
		'frmConfiguration
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(641, 405)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnSave)
		Me.Controls.Add(Me.tabConfiguration)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "frmConfiguration"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ConnectIt Configuration utility v{0}.{1:0}.{2:0}.{3:0}"
		Me.tabConfiguration.ResumeLayout(False)
		Me.tabpSage.ResumeLayout(False)
		Me.grpSage.ResumeLayout(False)
		Me.grpSage.PerformLayout()
		Me.tabpQuoteWerks.ResumeLayout(False)
		Me.grpQuoteWerks.ResumeLayout(False)
		Me.grpQuoteWerks.PerformLayout()
		Me.tabpCustomer.ResumeLayout(False)
		Me.grpCustomers.ResumeLayout(False)
		Me.grpCustomers.PerformLayout()
		CType(Me.nudCustNCharacterFind, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabpSupplier.ResumeLayout(False)
		Me.grpSuppliers.ResumeLayout(False)
		Me.grpSuppliers.PerformLayout()
		CType(Me.nudSuppNCharFind, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabpProduct.ResumeLayout(False)
		Me.tabProducts.ResumeLayout(False)
		Me.tabpProductSales.ResumeLayout(False)
		Me.tabProductSalesDocuments.ResumeLayout(False)
		Me.tabpProductSalesMain.ResumeLayout(False)
		Me.grpProductSales.ResumeLayout(False)
		Me.grpProductSales.PerformLayout()
		Me.tabpProductSalesAnalysisCodes.ResumeLayout(False)
		Me.grpSalesProductAnalysisCodes.ResumeLayout(False)
		Me.grpSalesProductAnalysisCodes.PerformLayout()
		Me.tabpProductSalesAddCharge.ResumeLayout(False)
		Me.grpSalesChargeItems.ResumeLayout(False)
		Me.grpSalesChargeItems.PerformLayout()
		Me.tabpProductPurchase.ResumeLayout(False)
		Me.tabProductPurchaseDocuments.ResumeLayout(False)
		Me.tabpProductPurchaseMain.ResumeLayout(False)
		Me.grpProductPurchaseMain.ResumeLayout(False)
		Me.grpProductPurchaseMain.PerformLayout()
		Me.tabpProductPurchaseAnalysisCodes.ResumeLayout(False)
		Me.grpProductPurchaseAnalysisCodes.ResumeLayout(False)
		Me.grpProductPurchaseAnalysisCodes.PerformLayout()
		Me.tabpProductAll.ResumeLayout(False)
		Me.grpProductAll.ResumeLayout(False)
		Me.grpProductAll.PerformLayout()
		Me.tabpDocument.ResumeLayout(False)
		Me.tabDocuments.ResumeLayout(False)
		Me.tabpDocumentMain.ResumeLayout(False)
		Me.grpDocumentMain.ResumeLayout(False)
		Me.grpDocumentMain.PerformLayout()
		Me.tabpDocumentSageDef.ResumeLayout(False)
		Me.grpDocumentSageDefaultsGeneral.ResumeLayout(False)
		Me.grpDocumentSageDefaultsGeneral.PerformLayout()
		Me.grpDocumentSageDefaultsSales.ResumeLayout(False)
		Me.grpDocumentSageDefaultsSales.PerformLayout()
		CType(Me.nudSageSalesOrderDiscount, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudSageSalesEarlySettlementDays, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudSageSalesEarlySettlementDiscount, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabpDocumentSales.ResumeLayout(False)
		Me.tabDocumentSales.ResumeLayout(False)
		Me.tabpDocumentSalesMain.ResumeLayout(False)
		Me.grpDocumentSalesMain.ResumeLayout(False)
		Me.grpDocumentSalesMain.PerformLayout()
		Me.tabpDocumentSalesHeader.ResumeLayout(False)
		Me.grpDocumentSalesHeader.ResumeLayout(False)
		Me.grpDocumentSalesHeader.PerformLayout()
		Me.tabpDocumentSalesItem.ResumeLayout(False)
		Me.grpDocumentSalesItem.ResumeLayout(False)
		Me.grpDocumentSalesItem.PerformLayout()
		Me.tabpDocumentPurchase.ResumeLayout(False)
		Me.tabDocumentPurchase.ResumeLayout(False)
		Me.tabpDocumentPurchaseMain.ResumeLayout(False)
		Me.grpDocumentPurchaseMain.ResumeLayout(False)
		Me.grpDocumentPurchaseMain.PerformLayout()
		Me.tabpDocumentPurchaseHeader.ResumeLayout(False)
		Me.grpDocumentPurchaseHeader.ResumeLayout(False)
		Me.grpDocumentPurchaseHeader.PerformLayout()
		Me.tabpDocumentPurchaseItem.ResumeLayout(False)
		Me.grpDocumentPurchaseItem.ResumeLayout(False)
		Me.grpDocumentPurchaseItem.PerformLayout()
		Me.tabpDocumentTransfer.ResumeLayout(False)
		CType(Me.grdDocumentSettings, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabpAdvanced.ResumeLayout(False)
		Me.tabAdvanced.ResumeLayout(False)
		Me.tabpAdvancedDocumentTransfer.ResumeLayout(False)
		Me.tabAdvancedDocTrans.ResumeLayout(False)
		Me.tabpAdvancedDocTransQuoteWerks.ResumeLayout(False)
		Me.grpAdvancedDocTransQuoteWerks.ResumeLayout(False)
		Me.grpAdvancedDocTransQuoteWerks.PerformLayout()
		Me.tabpAdvancedDocTransSageSales.ResumeLayout(False)
		Me.grpAdvancedDocTransSageSales.ResumeLayout(False)
		Me.tabpAdvancedDocTransSagePurchase.ResumeLayout(False)
		Me.grpAdvancedDocTransSagePurchase.ResumeLayout(False)
		Me.tabpAdvancedWizards.ResumeLayout(False)
		Me.tabAdvancedWizards.ResumeLayout(False)
		Me.tabpAdvancedWizCustomer.ResumeLayout(False)
		Me.grpAdvancedWizardsCustomer.ResumeLayout(False)
		Me.grpAdvancedWizardsCustomer.PerformLayout()
		Me.tabpAdvancedWizSupplier.ResumeLayout(False)
		Me.grpAdvancedWizardsSupplier.ResumeLayout(False)
		Me.grpAdvancedWizardsSupplier.PerformLayout()
		Me.tabpAdvancedWizProduct.ResumeLayout(False)
		Me.grpAdvancedWizProdOverride.ResumeLayout(False)
		Me.grpAdvancedWizProdOverride.PerformLayout()
		CType(Me.nudWizardProductTaxCodeN, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudWizardProductTaxCodeY, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpAdvancedWizProdPrompts.ResumeLayout(False)
		Me.grpAdvancedWizProdPrompts.PerformLayout()
		Me.tabpAdvancedTools.ResumeLayout(False)
		Me.grpAdvancedWizardsToolsSage.ResumeLayout(False)
		Me.grpAdvancedWizardsToolsSage.PerformLayout()
		Me.ResumeLayout(False)

    End Sub
#End Region

End Class
End Namespace
