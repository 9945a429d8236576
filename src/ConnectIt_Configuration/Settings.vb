Imports System.IO
Imports System.Data.OleDb

Namespace ConnectIt_Configuration
''' <summary>
''' Holds the tool's options in two forms. The folder-based constructors read cit_main.xml, and
''' optionally cit_doc.xml, into the typed read-only properties used during a transfer. The
''' file-based constructors keep one option file as a DataSet for GetOption, SetOption, GetOptions,
''' SetOptions and Store. Those constructors never run GetSettingsInfo, so the typed properties keep
''' their field initialisers and do not follow SetOption. ComVisible(False) keeps the class out of
''' COM type export even when the assembly as a whole is COM visible.
''' </summary>
<System.Runtime.InteropServices.ComVisible(False)> _
Public Class Settings

    ''' <summary>
    ''' Positions within a control's Tag, which is split on commas as
    ''' OptionName,DataType,DefaultValue. GetOptions and SetOptions both index it with these.
    ''' </summary>
    Private Const pcTagSplitOptionName As Integer = 0
    ''' <summary>
    ''' Index 1 of the split tag names the ValidateValue rule used by both SetOptions and
    ''' GetOptions. A misspelt or unknown type name matches none of the cases there, so every value
    ''' for that control fails validation.
    ''' </summary>
    Private Const pcTagSplitDataType As Integer = 1
    ''' <summary>
    ''' A two-part tag splits into a two-element array, so reading this index throws
    ''' IndexOutOfRangeException. GetOptions reads it only when the stored value fails
    ''' ValidateValue, and SetOptions never reads it, so a two-part tag works until a value fails
    ''' validation.
    ''' </summary>
    Private Const pcTagSplitDefaultValue As Integer = 2

    ''' <summary>
    ''' Full path of the option file. It is set by the editing constructors and by Store with a
    ''' name; the folder-based constructors leave it unset.
    ''' </summary>
    Private m_sConfigFileName As String
    ''' <summary>
    ''' The option file as loaded by GetData, or, after the three-argument constructor and when
    ''' cit_doc.xml exists, that file's DataSet.
    ''' </summary>
    Private m_ds As DataSet
    ''' <summary>
    ''' Stays False only on an object whose constructor threw. In the three-argument constructor the
    ''' value is then replaced by GetDocumentSettingsInfo's result, which is True on every path that
    ''' returns.
    ''' </summary>
    Private m_Initialised As Boolean = False
    ''' <summary>
    ''' Nothing resets it after it is set, and each object runs at most one document scan, so the
    ''' value reflects that single scan.
    ''' </summary>
    Private m_DocTypeOK As Boolean = False
    ''' <summary>
    ''' This and the other string fields without an initialiser stay Nothing when cit_main.xml lacks
    ''' their option. A present but empty option gives an empty string, so callers testing for a
    ''' blank value need to allow for both.
    ''' </summary>
    Private m_SageVersion As String
    ''' <summary>
    ''' Stored as a Boolean, but the SageIsInstant property is declared As String, so callers
    ''' receive the text True or False.
    ''' </summary>
    Private m_SageIsInstant As Boolean
    Private m_SageLogon As String
    Private m_SagePassword As String
    Private m_SageCompany As String
    Private m_SageAccount As String
    ''' <summary>
    ''' Filled from the QWEdition option. The import takes it from the legacy column SpareText04,
    ''' and the five QWDB options that follow come from SpareText05 to SpareText09 in the same order
    ''' as these fields.
    ''' </summary>
    Private m_QWEdition As String
    ''' <summary>
    ''' Read with plain CBool, so the option must be absent or hold True, False or a number. A blank
    ''' value throws and ends the read.
    ''' </summary>
    Private m_QWIsOnSQL As Boolean
    Private m_QWDBServer As String
    Private m_QWDBLogon As String
    Private m_QWDBPassword As String
    Private m_QWDBName As String
    Private m_QWDBOwner As String
    ''' <summary>
    ''' Set by a case-insensitive comparison with the text true rather than by CBool, so a stored 1
    ''' gives False here. EmailPreview and EmailEnableSSL are read the same way.
    ''' </summary>
    Private m_EmailEnabled As Boolean
    ''' <summary>
    ''' Kept as the raw option text. The read applies no check to what it holds.
    ''' </summary>
    Private m_EmailSendUsing As String
    Private m_EmailPreview As Boolean
    Private m_EmailHost As String
    ''' <summary>
    ''' Kept when EmailPort is missing from the file or not numeric.
    ''' </summary>
    Private m_EmailPort As Integer = 25
    Private m_EmailUsername As String
    Private m_EmailPassword As String
    ''' <summary>
    ''' Kept when EmailTimeout is missing from the file or not numeric.
    ''' </summary>
    Private m_EmailTimeout As Integer = 100
    Private m_EmailEnableSSL As Boolean
    Private m_EmailFrom As String
    Private m_EmailTo As String
    Private m_EmailCC As String
    Private m_EmailBCC As String
    Private m_EmailTitle As String
    Private m_EmailBody As String
    ''' <summary>
    ''' Read with CInt and no numeric guard. When the option is absent it stays 0, not the 60 that
    ''' the import writes for a blank legacy value.
    ''' </summary>
    Private m_CustomerFind As Integer
    Private m_SupplierInfoIsInSage As Boolean
    Private m_SupplierAccRefInQW As Boolean
    Private m_SupplierAccRefQWField As String
    ''' <summary>
    ''' Same rules as CustomerFind: absent gives 0, blank or non-numeric text throws, and the import
    ''' falls back to 60.
    ''' </summary>
    Private m_SupplierFind As Integer
    ''' <summary>
    ''' Filled from the file only. The import has no mapping for it, so an import leaves its stored
    ''' value as it was.
    ''' </summary>
    Private m_SupplierDefaultDepartment As Integer
    ''' <summary>
    ''' Stored as a Boolean, but the SupplierTaxCodePOOverwrite property is declared As Integer, so
    ''' VB converts True to -1 and False to 0 on the way out.
    ''' </summary>
    Private m_SupplierTaxCodePOOverwrite As Boolean
    Private m_SageDocNumTransferred As Boolean
    Private m_SageSalesDocNumDestination As String
    ''' <summary>
    ''' When the import finds no purchase destination in the legacy data, it copies the sales
    ''' destination into this option, so the two can end up equal.
    ''' </summary>
    Private m_SagePurchaseDocNumDestination As String
    Private m_SageCreationDateTransferred As Boolean
    ''' <summary>
    ''' Filled only from the file. The import has no column mapped to SageCreationTimeTransferred.
    ''' </summary>
    Private m_SageCreationTimeTransferred As Boolean
    Private m_SageCreationDateDestination As String
    Private m_AmendDocDate As Boolean
    ''' <summary>
    ''' Read with CBool. Neither this flag nor RollupProdQuantities below has an import mapping.
    ''' </summary>
    Private m_DoNotLockDocument As Boolean
    Private m_RollupProdQuantities As Boolean
    Private m_AllowMultiVendor As Boolean
    Private m_VendorSelect As Boolean
    Private m_SOCurrencyFromAlternateCurrency As Boolean
    Private m_SOCurrencyFromSageCustomer As Boolean
    Private m_SOCurrencyUseSageExchangeRate As Boolean
    Private m_POCurrencyFromSupplierCurrency As Boolean
    Private m_OverwritePurchaseDocShipping As Boolean
    Private m_OverwritePurchaseDocShippingField As String
    Private m_MultiLineProdDescriptionsSales As Boolean
    Private m_MultiLineProdDescriptionsCode As String
    ''' <summary>
    ''' Read with unguarded CInt, unlike the two Nominal counterparts that keep -1 on non-numeric
    ''' text. A blank quantity therefore throws during the read.
    ''' </summary>
    Private m_MultiLineProdDescriptionsQuantity As Integer
    Private m_MultiLineProdDescriptionsQuantityFromLine As Boolean
    ''' <summary>
    ''' -1 is kept unless the file holds a numeric value for this option; the purchase counterpart
    ''' below works the same way.
    ''' </summary>
    Private m_MultiLineProdDescriptionsNominalSales As Integer = -1
    Private m_SumNegativeValuesSales As Boolean
    Private m_HeaderLineTypesOnlySales As Boolean
    Private m_MultiLineProdDescriptionsPurchase As Boolean
    Private m_MultiLineProdDescriptionsNominalPurchase As Integer = -1
    Private m_IgnoreNoSuppliers As Boolean
    ''' <summary>
    ''' Filled from the file option DocumentGlobalDetailsDefaultSales. No option named GlobalDetails
    ''' is read.
    ''' </summary>
    Private m_GlobalDetails As String
    Private m_DocumentItemOrderRefSales As String
    ''' <summary>
    ''' Read with unguarded CInt. CInt rounds fractional text to the nearest even whole number at a
    ''' half, so 2.5 gives 2.
    ''' </summary>
    Private m_DocumentItemOrderLineRefSales As Integer
    Private m_DocumentItemLineInfoSales As String
    ''' <summary>
    ''' This and the next two item flags are Boolean fields behind properties declared As String, so
    ''' callers receive the text True or False.
    ''' </summary>
    Private m_DocumentItemTaxCodeSalesSage As Boolean
    Private m_DocumentItemNominalCodeSalesSage As Boolean
    Private m_DocumentItemDepartmentCodeSalesSage As Boolean
    Private m_SageAccRef As Boolean
    ''' <summary>
    ''' Read near the end of the customer options in GetSettingsInfo rather than beside SageAccRef.
    ''' The order has no effect, because each lookup sets its own filter before reading.
    ''' </summary>
    Private m_SageAccRefField As String
    Private m_CustomerDefaultDepartment As Integer
    Private m_VatNoRefField As String
    Private m_CustVatNoRef As Boolean
    ''' <summary>
    ''' This flag and ForeignCurrency are read with CBool, but both properties are declared As
    ''' String and hand out True or False text.
    ''' </summary>
    Private m_LoadForeignCurrency As Boolean
    Private m_ForeignCurrency As Boolean
    Private m_CustEnableEuroTaxCode As Boolean
    ''' <summary>
    ''' Exposed through the CustomerEUNonTaxCode property and filled from the file option
    ''' CustEUNonTaxCode. Read with unguarded CInt.
    ''' </summary>
    Private m_CustEUNonTaxCode As Integer
    Private m_VATUserPrompt As Boolean
    ''' <summary>
    ''' Stays empty rather than Nothing when no document row matches, unlike most other document
    ''' fields.
    ''' </summary>
    Private m_SageAddress As String = String.Empty
    ''' <summary>
    ''' Same empty-string initialiser as the invoice address. GetDocumentSettingsInfo overwrites
    ''' both only when a row matched.
    ''' </summary>
    Private m_SageDelAddress As String = String.Empty
    ''' <summary>
    ''' The five suppress flags are read with CBool. The import fills three of them from
    ''' ValidationCheck columns and the negative and credit limit flags from spare columns.
    ''' </summary>
    Private m_SuppressValidationCheckDirty As Boolean
    Private m_SuppressValidationCheckUnsupported As Boolean
    Private m_SuppressValidationCheckHidden As Boolean
    Private m_SuppressValidationCheckNegative As Boolean
    Private m_SuppressValidationCheckCreditLimit As Boolean
    Private m_PromptSave As Boolean
    Private m_PromptSaveFull As Boolean
    Private m_SageSuppressCodeExists As Boolean
    ''' <summary>
    ''' StopExcludeLines and the other document line flags down to TransferPODocComments are set
    ''' only by GetDocumentSettingsInfo, so after the one-argument constructor they stay False.
    ''' </summary>
    Private m_StopExcludeLines As Boolean
    ''' <summary>
    ''' Filled from the file option ProductDoNotCheckExclude. DontCheckDontPrintLines below comes
    ''' from ProductDoNotCheckDontPrint.
    ''' </summary>
    Private m_DontCheckExcludeLines As Boolean
    Private m_StopDontPrintLines As Boolean
    Private m_DontCheckDontPrintLines As Boolean
    Private m_TransferCommentLines As Boolean
    Private m_TransferGroupHeaderLines As Boolean
    Private m_TransferHeaderLines As Boolean
    Private m_TransferPODocComments As Boolean
    Private m_ProductBlankCodeAllowed As Boolean
    Private m_ProductBlankNominalCode As String
    ''' <summary>
    ''' Copied as the option text. The ProductCodeTrim flag is read separately and does not change
    ''' this value during the read.
    ''' </summary>
    Private m_ProductCodeField As String
    Private m_ProductCodeTrim As Boolean
    ''' <summary>
    ''' After the read this holds &amp;QWDI_Description whenever the option said Description in any
    ''' letter case, and otherwise the option text or Nothing.
    ''' </summary>
    Private m_ProductDescriptionField As String
    Private m_ProductDescriptionWholeWord As Boolean
    Private m_ProductDetailsField As String
    ''' <summary>
    ''' The import writes Vendor for a blank legacy value. The read keeps that text without any
    ''' token substitution, unlike the description field.
    ''' </summary>
    Private m_ProductVendorField As String
    ''' <summary>
    ''' Used when the option is absent from the file. A present but empty option replaces it with an
    ''' empty string; the selling price field below behaves the same way.
    ''' </summary>
    Private m_ProductCostPriceField As String = "UnitCost"
    ''' <summary>
    ''' Both Exact flags are set by a case-insensitive StrComp with True, so 1 or Yes leave them
    ''' False.
    ''' </summary>
    Private m_ProductCostPriceExact As Boolean = False
    Private m_ProductSellingPriceField As String = "UnitPrice"
    Private m_ProductSellingPriceExact As Boolean = False
    Private m_ProductNotExistAllowed As Boolean
    Private m_ProductDefaultCodeTaxable As String
    Private m_ProductDefaultCodeNonTaxable As String
    Private m_ProductDefaultNominalCodeTaxable As String
    Private m_ProductDefaultNominalCodeNonTaxable As String
    Private m_ProductDefaultSalesNominalCode As String
    Private m_ProductDefaultPurchaseNominalCode As String
    ''' <summary>
    ''' Read with unguarded CInt. The import stores 0 here when the legacy value is blank.
    ''' </summary>
    Private m_ProductDefaultDepartment As Integer
    ''' <summary>
    ''' The import stores the text Stock Item here for a blank legacy value. The read copies
    ''' whatever text the file holds.
    ''' </summary>
    Private m_ProductDefaultItemType As String
    Private m_ProductMultiplyQuantityByUoP As Boolean
    Private m_ProductStockAdjCode As String
    Private m_ProductStockAdjDetails As String
    Private m_ProductStockAdjRef As String
    Private m_ProductStockAdjDate As String
    Private m_ProductStockAdjQuantity As String
    ''' <summary>
    ''' Read with CInt, so fractional text is rounded to a whole number of places before it is
    ''' stored.
    ''' </summary>
    Private m_ProductStockAdjQuantityDPs As Integer
    Private m_ProductStockAdjCost As String
    Private m_ProductStockAdjCostDPs As Integer
    ''' <summary>
    ''' These six stay False unless their option holds True in any letter case.
    ''' </summary>
    Private m_ProductStockAdjMultiplyGroup As Boolean = False
    Private m_ProductStockAdjMultiplyUoP As Boolean = False
    Private m_ProductStockAdjZeroQuantity As Boolean = False
    Private m_ProductStockAdjZeroCost As Boolean = False
    Private m_ProductStockAdjExclude As Boolean = False
    Private m_ProductStockAdjDontPrint As Boolean = False
    ''' <summary>
    ''' Read by the same case-insensitive comparison with true as the six stock adjustment flags, so
    ''' it stays False unless the option holds that text.
    ''' </summary>
    Private m_ProjectCreate As Boolean = False
    Private m_ProjectReferenceField As String
    Private m_ProjectNameField As String
    Private m_ProjectDescriptionField As String
    Private m_ProjectStartDateField As String
    Private m_ProjectEndDateField As String
    Private m_ProjectStatus As String
    ''' <summary>
    ''' The integer carriage, settlement and global options in this group use unguarded CInt, so
    ''' each must be absent or numeric in the file.
    ''' </summary>
    Private m_DocumentCarriageTaxCodeSales As Integer
    Private m_DocumentCarriageTaxCodeSalesSage As Boolean
    Private m_DocumentCarriageNominalCodeSales As String
    Private m_DocumentCarriageNominalCodeSalesSage As Boolean
    Private m_DocumentCarriageDepartmentCodeSales As Integer
    Private m_DocumentCarriageDepartmentCodeSalesSage As Boolean
    ''' <summary>
    ''' The import writes 30 here when the legacy value is blank. The purchase counterpart below
    ''' gets the same fallback.
    ''' </summary>
    Private m_DocumentSettlementDueDaysDefaultSales As Integer
    Private m_DocumentSettlementDueDaysDefaultSalesSage As Boolean
    Private m_DocumentGlobalNominalCodeDefaultSales As String
    Private m_DocumentGlobalNominalCodeDefaultSalesSage As Boolean
    Private m_DocumentGlobalTaxCodeDefaultSales As Integer
    Private m_DocumentGlobalTaxCodeDefaultSalesSage As Boolean
    ''' <summary>
    ''' GlobalDepartmentCodeSales and its purchase counterpart come from the file only. The import
    ''' leaves both untouched.
    ''' </summary>
    Private m_GlobalDepartmentCodeSales As Integer
    Private m_GlobalDepartmentCodeSalesSage As Boolean
    ''' <summary>
    ''' Stored as a Boolean but exposed through a property declared As Integer, so True reads as -1
    ''' and False as 0.
    ''' </summary>
    Private m_POCostPriceFromCostModifier As Boolean
    Private m_DocumentCarriageTaxCodePurchase As Integer
    Private m_DocumentCarriageNominalCodePurchase As String
    Private m_DocumentCarriageDepartmentCodePurchase As Integer
    Private m_DocumentSettlementDueDaysDefaultPurchase As Integer
    Private m_GlobalDepartmentCodePurchase As Integer
    ''' <summary>
    ''' Holds the caller's docType spelling when a document row matched, and Nothing otherwise.
    ''' </summary>
    Private m_DocType As String
    ''' <summary>
    ''' This and the document fields down to Comment2Field take their values from the last matching
    ''' active row in cit_doc.xml.
    ''' </summary>
    Private m_DestinationDocType As String
    Private m_StatusStart As String
    Private m_StatusEnd As String
    Private m_ChangeSign As String
    ''' <summary>
    ''' Notes 1 and 2 for sales and purchases fall back to &amp;QWDH_DocNo and &amp;QWDH_DocName
    ''' when the matching row leaves them blank.
    ''' </summary>
    Private m_MacroSalesNotes01 As String
    Private m_MacroSalesNotes02 As String
    Private m_MacroSalesNotes03 As String
    Private m_SalesDocRef As String
    Private m_MacroPurchaseNotes01 As String
    Private m_MacroPurchaseNotes02 As String
    Private m_MacroPurchaseNotes03 As String
    Private m_PurchaseDocRef As String
    Private m_Comment1Field As String
    Private m_Comment2Field As String
    ''' <summary>
    ''' The wizard flags in this group are read with plain CBool on their option text.
    ''' </summary>
    Private m_ProductWizardLoadSupplier As Boolean
    Private m_ProductWizardGroupHeader As Boolean
    Private m_ProductWizardLoadDepartment As Boolean
    Private m_ProductWizardUpdateEnabled As Boolean
    ''' <summary>
    ''' Filled from AdvWizProdUpdateFields. The AdvWizProdUpdate file keys feed the
    ''' ProductWizardUpdate fields.
    ''' </summary>
    Private m_ProductWizardUpdateFields As String
    Private m_ProductWizardUpdateValues As String
    Private m_ProductWizardUpdateAppend As String
    Private m_ProductWizardUpdateAppendSep As String
    Private m_CustomerWizardLoadDepartment As Boolean
    Private m_CustomerWizardDefaultTermsAgreed As Boolean
    Private m_CustomerWizardCalcTaxCode As Boolean
    Private m_SupplierWizardLoadDepartment As Boolean

    ''' <summary>
    ''' Gives out the live DataSet. A DataSet assigned here becomes the one that GetOption,
    ''' SetOption, the tag binding and Store use. It needs a ConfigValues table with OptionName and
    ''' OptionValue columns for those to work.
    ''' </summary>
    Public Property DS() As DataSet
        Get
            Return m_ds
        End Get
        Set(ByVal Value As DataSet)
            m_ds = Value
        End Set
    End Property
    ''' <summary>
    ''' True once GetData has run, or once the folder constructors have read their files. A failed
    ''' read throws from the constructor rather than leaving this False.
    ''' </summary>
    Public ReadOnly Property Initialised() As Boolean
        Get
            Return m_Initialised
        End Get
    End Property
    ''' <summary>
    ''' Set only by the three-argument constructor, and only when cit_doc.xml has an active row
    ''' whose document type and starting status match. It is the only signal that a match was found,
    ''' since the constructor succeeds either way.
    ''' </summary>
    Public ReadOnly Property DocTypeOK() As Boolean
        Get
            Return m_DocTypeOK
        End Get
    End Property
    Public ReadOnly Property SageVersion() As String
        Get
            Return m_SageVersion
        End Get
    End Property
    ''' <summary>
    ''' The Boolean field converts to the text True or False on return, so callers comparing with a
    ''' Boolean need CBool.
    ''' </summary>
    Public ReadOnly Property SageIsInstant() As String
        Get
            Return m_SageIsInstant
        End Get
    End Property
    Public ReadOnly Property SageLogon() As String
        Get
            Return m_SageLogon
        End Get
    End Property
    Public ReadOnly Property SagePassword() As String
        Get
            Return m_SagePassword
        End Get
    End Property
    Public ReadOnly Property SageCompany() As String
        Get
            Return m_SageCompany
        End Get
    End Property
    Public ReadOnly Property SageAccount() As String
        Get
            Return m_SageAccount
        End Get
    End Property
    Public ReadOnly Property QWEdition() As String
        Get
            Return m_QWEdition
        End Get
    End Property
    Public ReadOnly Property QWIsOnSQL() As Boolean
        Get
            Return m_QWIsOnSQL
        End Get
    End Property
    Public ReadOnly Property QWDBServer() As String
        Get
            Return m_QWDBServer
        End Get
    End Property
    Public ReadOnly Property QWDBLogon() As String
        Get
            Return m_QWDBLogon
        End Get
    End Property
    Public ReadOnly Property QWDBPassword() As String
        Get
            Return m_QWDBPassword
        End Get
    End Property
    Public ReadOnly Property QWDBName() As String
        Get
            Return m_QWDBName
        End Get
    End Property
    Public ReadOnly Property QWDBOwner() As String
        Get
            Return m_QWDBOwner
        End Get
    End Property
    Public ReadOnly Property EmailEnabled() As Boolean
        Get
            Return m_EmailEnabled
        End Get
    End Property
    Public ReadOnly Property EmailSendUsing() As String
        Get
            Return m_EmailSendUsing
        End Get
    End Property
    Public ReadOnly Property EmailPreview() As Boolean
        Get
            Return m_EmailPreview
        End Get
    End Property
    Public ReadOnly Property EmailHost() As String
        Get
            Return m_EmailHost
        End Get
    End Property
    Public ReadOnly Property EmailPort() As Integer
        Get
            Return m_EmailPort
        End Get
    End Property
    Public ReadOnly Property EmailUsername() As String
        Get
            Return m_EmailUsername
        End Get
    End Property
    Public ReadOnly Property EmailPassword() As String
        Get
            Return m_EmailPassword
        End Get
    End Property
    Public ReadOnly Property EmailTimeout() As Integer
        Get
            Return m_EmailTimeout
        End Get
    End Property
    Public ReadOnly Property EmailEnableSSL() As Boolean
        Get
            Return m_EmailEnableSSL
        End Get
    End Property
    Public ReadOnly Property EmailFrom() As String
        Get
            Return m_EmailFrom
        End Get
    End Property
    Public ReadOnly Property EmailTo() As String
        Get
            Return m_EmailTo
        End Get
    End Property
    Public ReadOnly Property EmailCC() As String
        Get
            Return m_EmailCC
        End Get
    End Property
    Public ReadOnly Property EmailBCC() As String
        Get
            Return m_EmailBCC
        End Get
    End Property
    Public ReadOnly Property EmailTitle() As String
        Get
            Return m_EmailTitle
        End Get
    End Property
    Public ReadOnly Property EmailBody() As String
        Get
            Return m_EmailBody
        End Get
    End Property
    Public ReadOnly Property CustomerFind() As Integer
        Get
            Return m_CustomerFind
        End Get
    End Property
    Public ReadOnly Property SupplierInfoIsInSage() As Boolean
        Get
            Return m_SupplierInfoIsInSage
        End Get
    End Property
    Public ReadOnly Property SupplierAccRefInQW() As Boolean
        Get
            Return m_SupplierAccRefInQW
        End Get
    End Property
    Public ReadOnly Property SupplierAccRefQWField() As String
        Get
            Return m_SupplierAccRefQWField
        End Get
    End Property
    Public ReadOnly Property SupplierFind() As Integer
        Get
            Return m_SupplierFind
        End Get
    End Property
    Public ReadOnly Property SupplierDefaultDepartment() As Integer
        Get
            Return m_SupplierDefaultDepartment
        End Get
    End Property
    ''' <summary>
    ''' Declared As Integer over a Boolean field, so VB returns -1 for True and 0 for False.
    ''' </summary>
    Public ReadOnly Property SupplierTaxCodePOOverwrite() As Integer
        Get
            Return m_SupplierTaxCodePOOverwrite
        End Get
    End Property
    Public ReadOnly Property SageDocNumTransferred() As Boolean
        Get
            Return m_SageDocNumTransferred
        End Get
    End Property
    Public ReadOnly Property SageSalesDocNumDestination() As String
        Get
            Return m_SageSalesDocNumDestination
        End Get
    End Property
    Public ReadOnly Property SagePurchaseDocNumDestination() As String
        Get
            Return m_SagePurchaseDocNumDestination
        End Get
    End Property
    Public ReadOnly Property SageCreationDateTransferred() As Boolean
        Get
            Return m_SageCreationDateTransferred
        End Get
    End Property
    Public ReadOnly Property SageCreationTimeTransferred() As Boolean
        Get
            Return m_SageCreationTimeTransferred
        End Get
    End Property
    Public ReadOnly Property SageCreationDateDestination() As String
        Get
            Return m_SageCreationDateDestination
        End Get
    End Property
    Public ReadOnly Property AmendDocDate() As Boolean
        Get
            Return m_AmendDocDate
        End Get
    End Property
    Public ReadOnly Property DoNotLockDocument() As Boolean
        Get
            Return m_DoNotLockDocument
        End Get
    End Property
    Public ReadOnly Property RollupProdQuantities() As Boolean
        Get
            Return m_RollupProdQuantities
        End Get
    End Property
    Public ReadOnly Property AllowMultiVendor() As Boolean
        Get
            Return m_AllowMultiVendor
        End Get
    End Property
    Public ReadOnly Property VendorSelect() As Boolean
        Get
            Return m_VendorSelect
        End Get
    End Property
    Public ReadOnly Property POCurrencyFromSupplierCurrency() As Boolean
        Get
            Return m_POCurrencyFromSupplierCurrency
        End Get
    End Property
    Public ReadOnly Property SOCurrencyFromAlternateCurrency() As Boolean
        Get
            Return m_SOCurrencyFromAlternateCurrency
        End Get
    End Property
    Public ReadOnly Property SOCurrencyUseSageExchangeRate() As Boolean
        Get
            Return m_SOCurrencyUseSageExchangeRate
        End Get
    End Property
    Public ReadOnly Property SOCurrencyFromSageCustomer() As Boolean
        Get
            Return m_SOCurrencyFromSageCustomer
        End Get
    End Property
    Public ReadOnly Property OverwritePurchaseDocShipping() As Boolean
        Get
            Return m_OverwritePurchaseDocShipping
        End Get
    End Property
    Public ReadOnly Property OverwritePurchaseDocShippingField() As String
        Get
            Return m_OverwritePurchaseDocShippingField
        End Get
    End Property
    Public ReadOnly Property MultiLineProdDescriptionsSales() As Boolean
        Get
            Return m_MultiLineProdDescriptionsSales
        End Get
    End Property
    Public ReadOnly Property MultiLineProdDescriptionsCode() As String
        Get
            Return m_MultiLineProdDescriptionsCode
        End Get
    End Property
    Public ReadOnly Property MultiLineProdDescriptionsQuantity() As Integer
        Get
            Return m_MultiLineProdDescriptionsQuantity
        End Get
    End Property
    Public ReadOnly Property MultiLineProdDescriptionsQuantityFromLine() As Boolean
        Get
            Return m_MultiLineProdDescriptionsQuantityFromLine
        End Get
    End Property
    Public ReadOnly Property MultiLineProdDescriptionsNominalSales() As Integer
        Get
            Return m_MultiLineProdDescriptionsNominalSales
        End Get
    End Property
    Public ReadOnly Property SumNegativeValuesSales() As Boolean
        Get
            Return m_SumNegativeValuesSales
        End Get
    End Property
    Public ReadOnly Property HeaderLineTypesOnlySales() As Boolean
        Get
            Return m_HeaderLineTypesOnlySales
        End Get
    End Property
    Public ReadOnly Property MultiLineProdDescriptionsPurchase() As Boolean
        Get
            Return m_MultiLineProdDescriptionsPurchase
        End Get
    End Property
    Public ReadOnly Property MultiLineProdDescriptionsNominalPurchase() As Integer
        Get
            Return m_MultiLineProdDescriptionsNominalPurchase
        End Get
    End Property
    Public ReadOnly Property IgnoreNoSuppliers() As Boolean
        Get
            Return m_IgnoreNoSuppliers
        End Get
    End Property
    Public ReadOnly Property GlobalDetails() As String
        Get
            Return m_GlobalDetails
        End Get
    End Property
    Public ReadOnly Property DocumentItemOrderRefSales() As String
        Get
            Return m_DocumentItemOrderRefSales
        End Get
    End Property
    Public ReadOnly Property DocumentItemOrderLineRefSales() As Integer
        Get
            Return m_DocumentItemOrderLineRefSales
        End Get
    End Property
    Public ReadOnly Property DocumentItemLineInfoSales() As String
        Get
            Return m_DocumentItemLineInfoSales
        End Get
    End Property
    ''' <summary>
    ''' Declared As String over a Boolean field, so the value comes out as the text True or False.
    ''' The two properties below behave the same way.
    ''' </summary>
    Public ReadOnly Property DocumentItemTaxCodeSalesSage() As String
        Get
            Return m_DocumentItemTaxCodeSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentItemNominalCodeSalesSage() As String
        Get
            Return m_DocumentItemNominalCodeSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentItemDepartmentCodeSalesSage() As String
        Get
            Return m_DocumentItemDepartmentCodeSalesSage
        End Get
    End Property
    Public ReadOnly Property SageAccRef() As Boolean
        Get
            Return m_SageAccRef
        End Get
    End Property
    Public ReadOnly Property SageAccRefField() As String
        Get
            Return m_SageAccRefField
        End Get
    End Property
    Public ReadOnly Property CustomerDefaultDepartment() As Integer
        Get
            Return m_CustomerDefaultDepartment
        End Get
    End Property
    Public ReadOnly Property CustVatNoRef() As Boolean
        Get
            Return m_CustVatNoRef
        End Get
    End Property
    Public ReadOnly Property VatNoRefField() As String
        Get
            Return m_VatNoRefField
        End Get
    End Property
    ''' <summary>
    ''' Returns the Boolean field as the text True or False. ForeignCurrency below does the same.
    ''' </summary>
    Public ReadOnly Property LoadForeignCurrency() As String
        Get
            Return m_LoadForeignCurrency
        End Get
    End Property
    Public ReadOnly Property ForeignCurrency() As String
        Get
            Return m_ForeignCurrency
        End Get
    End Property
    ''' <summary>
    ''' The property name differs from both the field name and the file option CustEUNonTaxCode.
    ''' </summary>
    Public ReadOnly Property CustomerEUNonTaxCode() As Integer
        Get
            Return m_CustEUNonTaxCode
        End Get
    End Property
    Public ReadOnly Property CustomerEnableEuroTaxCode() As Boolean
        Get
            Return m_CustEnableEuroTaxCode
        End Get
    End Property
    ''' <summary>
    ''' Returns an empty string, not Nothing, when no document row matched, because of the field
    ''' initialiser.
    ''' </summary>
    Public ReadOnly Property SageAddress() As String
        Get
            Return m_SageAddress
        End Get
    End Property
    Public ReadOnly Property SageDelAddress() As String
        Get
            Return m_SageDelAddress
        End Get
    End Property
    Public ReadOnly Property SuppressValidationCheckDirty() As Boolean
        Get
            Return m_SuppressValidationCheckDirty
        End Get
    End Property
    Public ReadOnly Property SuppressValidationCheckUnsupported() As Boolean
        Get
            Return m_SuppressValidationCheckUnsupported
        End Get
    End Property
    Public ReadOnly Property SuppressValidationCheckHidden() As Boolean
        Get
            Return m_SuppressValidationCheckHidden
        End Get
    End Property
    Public ReadOnly Property SuppressValidationCheckNegative() As Boolean
        Get
            Return m_SuppressValidationCheckNegative
        End Get
    End Property
    Public ReadOnly Property SuppressValidationCheckCreditLimit() As Boolean
        Get
            Return m_SuppressValidationCheckCreditLimit
        End Get
    End Property
    Public ReadOnly Property PromptSave() As Boolean
        Get
            Return m_PromptSave
        End Get
    End Property
    Public ReadOnly Property PromptSaveFull() As Boolean
        Get
            Return m_PromptSaveFull
        End Get
    End Property
    Public ReadOnly Property SageSuppressCodeExists() As Boolean
        Get
            Return m_SageSuppressCodeExists
        End Get
    End Property
    Public ReadOnly Property DontCheckExcludeLines() As Boolean
        Get
            Return m_DontCheckExcludeLines
        End Get
    End Property
    Public ReadOnly Property StopExcludeLines() As Boolean
        Get
            Return m_StopExcludeLines
        End Get
    End Property
    Public ReadOnly Property StopDontPrintLines() As Boolean
        Get
            Return m_StopDontPrintLines
        End Get
    End Property
    Public ReadOnly Property DontCheckDontPrintLines() As Boolean
        Get
            Return m_DontCheckDontPrintLines
        End Get
    End Property
    Public ReadOnly Property TransferCommentLines() As Boolean
        Get
            Return m_TransferCommentLines
        End Get
    End Property
    Public ReadOnly Property TransferGroupHeaderLines() As Boolean
        Get
            Return m_TransferGroupHeaderLines
        End Get
    End Property
    Public ReadOnly Property TransferHeaderLines() As Boolean
        Get
            Return m_TransferHeaderLines
        End Get
    End Property
    Public ReadOnly Property TransferPODocComments() As Boolean
        Get
            Return m_TransferPODocComments
        End Get
    End Property
    Public ReadOnly Property ProductBlankCodeAllowed() As Boolean
        Get
            Return m_ProductBlankCodeAllowed
        End Get
    End Property
    Public ReadOnly Property ProductBlankNominalCode() As String
        Get
            Return m_ProductBlankNominalCode
        End Get
    End Property
    Public ReadOnly Property ProductNotExistAllowed() As Boolean
        Get
            Return m_ProductNotExistAllowed
        End Get
    End Property
    Public ReadOnly Property ProductDefaultCodeTaxable() As String
        Get
            Return m_ProductDefaultCodeTaxable
        End Get
    End Property
    Public ReadOnly Property ProductDefaultCodeNonTaxable() As String
        Get
            Return m_ProductDefaultCodeNonTaxable
        End Get
    End Property
    Public ReadOnly Property ProductDefaultNominalCodeTaxable() As String
        Get
            Return m_ProductDefaultNominalCodeTaxable
        End Get
    End Property
    Public ReadOnly Property ProductDefaultNominalCodeNonTaxable() As String
        Get
            Return m_ProductDefaultNominalCodeNonTaxable
        End Get
    End Property
    Public ReadOnly Property ProductDefaultSalesNominalCode() As String
        Get
            Return m_ProductDefaultSalesNominalCode
        End Get
    End Property
    Public ReadOnly Property ProductDefaultPurchaseNominalCode() As String
        Get
            Return m_ProductDefaultPurchaseNominalCode
        End Get
    End Property
    Public ReadOnly Property ProductDefaultDepartment() As Integer
        Get
            Return m_ProductDefaultDepartment
        End Get
    End Property
    Public ReadOnly Property ProductDefaultItemType() As String
        Get
            Return m_ProductDefaultItemType
        End Get
    End Property
    Public ReadOnly Property ProductMultiplyQuantityByUoP() As Boolean
        Get
            Return m_ProductMultiplyQuantityByUoP
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjCode() As String
        Get
            Return m_ProductStockAdjCode
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjDetails() As String
        Get
            Return m_ProductStockAdjDetails
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjRef() As String
        Get
            Return m_ProductStockAdjRef
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjDate() As String
        Get
            Return m_ProductStockAdjDate
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjQuantity() As String
        Get
            Return m_ProductStockAdjQuantity
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjQuantityDPs() As Integer
        Get
            Return m_ProductStockAdjQuantityDPs
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjCost() As String
        Get
            Return m_ProductStockAdjCost
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjCostDPs() As Integer
        Get
            Return m_ProductStockAdjCostDPs
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjMultiplyGroup() As Boolean
        Get
            Return m_ProductStockAdjMultiplyGroup
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjMultiplyUoP() As Boolean
        Get
            Return m_ProductStockAdjMultiplyUoP
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjZeroQuantity() As Boolean
        Get
            Return m_ProductStockAdjZeroQuantity
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjZeroCost() As Boolean
        Get
            Return m_ProductStockAdjZeroCost
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjExclude() As Boolean
        Get
            Return m_ProductStockAdjExclude
        End Get
    End Property
    Public ReadOnly Property ProductStockAdjDontPrint() As Boolean
        Get
            Return m_ProductStockAdjDontPrint
        End Get
    End Property
    Public ReadOnly Property ProjectCreate() As Boolean
        Get
            Return m_ProjectCreate
        End Get
    End Property
    Public ReadOnly Property ProjectReferenceField() As String
        Get
            Return m_ProjectReferenceField
        End Get
    End Property
    Public ReadOnly Property ProjectNameField() As String
        Get
            Return m_ProjectNameField
        End Get
    End Property
    Public ReadOnly Property ProjectDescriptionField() As String
        Get
            Return m_ProjectDescriptionField
        End Get
    End Property
    Public ReadOnly Property ProjectStartDateField() As String
        Get
            Return m_ProjectStartDateField
        End Get
    End Property
    Public ReadOnly Property ProjectEndDateField() As String
        Get
            Return m_ProjectEndDateField
        End Get
    End Property
    Public ReadOnly Property ProjectStatus() As String
        Get
            Return m_ProjectStatus
        End Get
    End Property
    Public ReadOnly Property ProductCodeField() As String
        Get
            Return m_ProductCodeField
        End Get
    End Property
    Public ReadOnly Property ProductCodeTrim() As Boolean
        Get
            Return m_ProductCodeTrim
        End Get
    End Property
    Public ReadOnly Property ProductDescriptionField() As String
        Get
            Return m_ProductDescriptionField
        End Get
    End Property
    Public ReadOnly Property ProductDescriptionWholeWord() As Boolean
        Get
            Return m_ProductDescriptionWholeWord
        End Get
    End Property
    Public ReadOnly Property ProductDetailsField() As String
        Get
            Return m_ProductDetailsField
        End Get
    End Property
    Public ReadOnly Property ProductVendorField() As String
        Get
            Return m_ProductVendorField
        End Get
    End Property
    ''' <summary>
    ''' Returns UnitCost unless cit_main.xml holds this option. A present but empty option returns
    ''' an empty string.
    ''' </summary>
    Public ReadOnly Property ProductCostPriceField() As String
        Get
            Return m_ProductCostPriceField
        End Get
    End Property
    Public ReadOnly Property ProductCostPriceExact() As Boolean
        Get
            Return m_ProductCostPriceExact
        End Get
    End Property
    Public ReadOnly Property ProductSellingPriceField() As String
        Get
            Return m_ProductSellingPriceField
        End Get
    End Property
    Public ReadOnly Property ProductSellingPriceExact() As Boolean
        Get
            Return m_ProductSellingPriceExact
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageTaxCodeSales() As Integer
        Get
            Return m_DocumentCarriageTaxCodeSales
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageTaxCodeSalesSage() As Boolean
        Get
            Return m_DocumentCarriageTaxCodeSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageNominalCodeSales() As String
        Get
            Return m_DocumentCarriageNominalCodeSales
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageNominalCodeSalesSage() As Boolean
        Get
            Return m_DocumentCarriageNominalCodeSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageDepartmentCodeSales() As Integer
        Get
            Return m_DocumentCarriageDepartmentCodeSales
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageDepartmentCodeSalesSage() As Boolean
        Get
            Return m_DocumentCarriageDepartmentCodeSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentSettlementDueDaysDefaultSales() As Integer
        Get
            Return m_DocumentSettlementDueDaysDefaultSales
        End Get
    End Property
    Public ReadOnly Property DocumentSettlementDueDaysDefaultSalesSage() As Boolean
        Get
            Return m_DocumentSettlementDueDaysDefaultSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentGlobalNominalCodeDefaultSales() As String
        Get
            Return m_DocumentGlobalNominalCodeDefaultSales
        End Get
    End Property
    Public ReadOnly Property DocumentGlobalNominalCodeDefaultSalesSage() As Boolean
        Get
            Return m_DocumentGlobalNominalCodeDefaultSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentGlobalTaxCodeDefaultSales() As Integer
        Get
            Return m_DocumentGlobalTaxCodeDefaultSales
        End Get
    End Property
    Public ReadOnly Property DocumentGlobalTaxCodeDefaultSalesSage() As Boolean
        Get
            Return m_DocumentGlobalTaxCodeDefaultSalesSage
        End Get
    End Property
    Public ReadOnly Property GlobalDepartmentCodeSales() As Integer
        Get
            Return m_GlobalDepartmentCodeSales
        End Get
    End Property
    Public ReadOnly Property GlobalDepartmentCodeSalesSage() As Boolean
        Get
            Return m_GlobalDepartmentCodeSalesSage
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageTaxCodePurchase() As Integer
        Get
            Return m_DocumentCarriageTaxCodePurchase
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageNominalCodePurchase() As String
        Get
            Return m_DocumentCarriageNominalCodePurchase
        End Get
    End Property
    Public ReadOnly Property DocumentCarriageDepartmentCodePurchase() As Integer
        Get
            Return m_DocumentCarriageDepartmentCodePurchase
        End Get
    End Property
    Public ReadOnly Property DocumentSettlementDueDaysDefaultPurchase() As Integer
        Get
            Return m_DocumentSettlementDueDaysDefaultPurchase
        End Get
    End Property
    Public ReadOnly Property GlobalDepartmentCodePurchase() As Integer
        Get
            Return m_GlobalDepartmentCodePurchase
        End Get
    End Property
    ''' <summary>
    ''' Declared As Integer over a Boolean field, so True comes out as -1.
    ''' </summary>
    Public ReadOnly Property POCostPriceFromCostModifier() As Integer
        Get
            Return m_POCostPriceFromCostModifier
        End Get
    End Property
    ''' <summary>
    ''' Nothing unless the three-argument constructor found a matching active document row.
    ''' </summary>
    Public ReadOnly Property DocType() As String
        Get
            Return m_DocType
        End Get
    End Property
    Public ReadOnly Property DestinationDocType() As String
        Get
            Return m_DestinationDocType
        End Get
    End Property
    Public ReadOnly Property StatusStart() As String
        Get
            Return m_StatusStart
        End Get
    End Property
    Public ReadOnly Property StatusEnd() As String
        Get
            Return m_StatusEnd
        End Get
    End Property
    Public ReadOnly Property ChangeSign() As String
        Get
            Return m_ChangeSign
        End Get
    End Property
    Public ReadOnly Property MacroSalesNotes01() As String
        Get
            Return m_MacroSalesNotes01
        End Get
    End Property
    Public ReadOnly Property MacroSalesNotes02() As String
        Get
            Return m_MacroSalesNotes02
        End Get
    End Property
    Public ReadOnly Property MacroSalesNotes03() As String
        Get
            Return m_MacroSalesNotes03
        End Get
    End Property
    Public ReadOnly Property MacroPurchaseNotes01() As String
        Get
            Return m_MacroPurchaseNotes01
        End Get
    End Property
    Public ReadOnly Property MacroPurchaseNotes02() As String
        Get
            Return m_MacroPurchaseNotes02
        End Get
    End Property
    Public ReadOnly Property MacroPurchaseNotes03() As String
        Get
            Return m_MacroPurchaseNotes03
        End Get
    End Property
    Public ReadOnly Property PurchaseDocRef() As String
        Get
            Return m_PurchaseDocRef
        End Get
    End Property
    Public ReadOnly Property SalesDocRef() As String
        Get
            Return m_SalesDocRef
        End Get
    End Property
    Public ReadOnly Property Comment1Field() As String
        Get
            Return m_Comment1Field
        End Get
    End Property
    Public ReadOnly Property Comment2Field() As String
        Get
            Return m_Comment2Field
        End Get
    End Property
    Public ReadOnly Property ProductWizardLoadSupplier() As Boolean
        Get
            Return m_ProductWizardLoadSupplier
        End Get
    End Property
    Public ReadOnly Property ProductWizardGroupHeader() As Boolean
        Get
            Return m_ProductWizardGroupHeader
        End Get
    End Property
    Public ReadOnly Property ProductWizardLoadDepartment() As Boolean
        Get
            Return m_ProductWizardLoadDepartment
        End Get
    End Property
    Public ReadOnly Property ProductWizardUpdateEnabled() As Boolean
        Get
            Return m_ProductWizardUpdateEnabled
        End Get
    End Property
    Public ReadOnly Property ProductWizardUpdateFields() As String
        Get
            Return m_ProductWizardUpdateFields
        End Get
    End Property
    Public ReadOnly Property ProductWizardUpdateValues() As String
        Get
            Return m_ProductWizardUpdateValues
        End Get
    End Property
    Public ReadOnly Property ProductWizardUpdateAppend() As String
        Get
            Return m_ProductWizardUpdateAppend
        End Get
    End Property
    Public ReadOnly Property ProductWizardUpdateAppendSep() As String
        Get
            Return m_ProductWizardUpdateAppendSep
        End Get
    End Property
    Public ReadOnly Property CustomerWizardLoadDepartment() As Boolean
        Get
            Return m_CustomerWizardLoadDepartment
        End Get
    End Property
    Public ReadOnly Property CustomerWizardDefaultTermsAgreed() As Boolean
        Get
            Return m_CustomerWizardDefaultTermsAgreed
        End Get
    End Property
    Public ReadOnly Property VATUserPrompt() As Boolean
        Get
            Return m_VATUserPrompt
        End Get
    End Property
    Public ReadOnly Property CustomerWizardCalcTaxCode() As Boolean
        Get
            Return m_CustomerWizardCalcTaxCode
        End Get
    End Property
    Public ReadOnly Property SupplierWizardLoadDepartment() As Boolean
        Get
            Return m_SupplierWizardLoadDepartment
        End Get
    End Property

    ''' <summary>
    ''' A VB array declared with (pcintNumOverrideFields) takes that number as its upper bound, not
    ''' its length. So 4 gives indices 0 to 4, which is five slots. This property reports the slot
    ''' count, 5, so a loop over the arrays runs 0 To NumOverrideFields - 1.
    ''' </summary>
    Public ReadOnly Property NumOverrideFields() As Integer
        Get
            Return pcintNumOverrideFields + 1
        End Get
    End Property
    ''' <summary>
    ''' Upper bound shared by all fifteen override arrays below and by the override loop in
    ''' GetSettingsInfo.
    ''' </summary>
    Private Const pcintNumOverrideFields As Integer = 4

    ''' <summary>
    ''' Each override array holds pcintNumOverrideFields + 1 entries, 0 to 4. Unread slots stay
    ''' Nothing in the string arrays and False in the Boolean arrays.
    ''' </summary>
    Private m_OverrideHeaderFieldsPurchase(pcintNumOverrideFields) As String
    ''' <summary>
    ''' Returns the array itself, not a copy. A caller that writes an element changes this object's
    ''' value for every later reader.
    ''' </summary>
    Public ReadOnly Property OverrideHeaderFieldsPurchase() As String()
        Get
            Return m_OverrideHeaderFieldsPurchase
        End Get
    End Property
    ''' <summary>
    ''' Indices 0 to 4 hold OverrideHeaderValuePurchase01 to OverrideHeaderValuePurchase05 in order.
    ''' </summary>
    Private m_OverrideHeaderValuesPurchase(pcintNumOverrideFields) As String
    Public ReadOnly Property OverrideHeaderValuesPurchase() As String()
        Get
            Return m_OverrideHeaderValuesPurchase
        End Get
    End Property
    ''' <summary>
    ''' Each slot stays False until its OverrideHeaderBlankPurchase option holds True in any letter
    ''' case.
    ''' </summary>
    Private m_OverrideHeaderBlanksPurchase(pcintNumOverrideFields) As Boolean
    Public ReadOnly Property OverrideHeaderBlanksPurchase() As Boolean()
        Get
            Return m_OverrideHeaderBlanksPurchase
        End Get
    End Property
    Private m_OverrideItemFieldsPurchase(pcintNumOverrideFields) As String
    Public ReadOnly Property OverrideItemFieldsPurchase() As String()
        Get
            Return m_OverrideItemFieldsPurchase
        End Get
    End Property
    Private m_OverrideItemValuesPurchase(pcintNumOverrideFields) As String
    Public ReadOnly Property OverrideItemValuesPurchase() As String()
        Get
            Return m_OverrideItemValuesPurchase
        End Get
    End Property
    Private m_OverrideItemBlanksPurchase(pcintNumOverrideFields) As Boolean
    Public ReadOnly Property OverrideItemBlanksPurchase() As Boolean()
        Get
            Return m_OverrideItemBlanksPurchase
        End Get
    End Property
    Private m_OverrideHeaderFieldsSales(pcintNumOverrideFields) As String
    Public ReadOnly Property OverrideHeaderFieldsSales() As String()
        Get
            Return m_OverrideHeaderFieldsSales
        End Get
    End Property
    Private m_OverrideHeaderValuesSales(pcintNumOverrideFields) As String
    Public ReadOnly Property OverrideHeaderValuesSales() As String()
        Get
            Return m_OverrideHeaderValuesSales
        End Get
    End Property
    Private m_OverrideHeaderBlanksSales(pcintNumOverrideFields) As Boolean
    Public ReadOnly Property OverrideHeaderBlanksSales() As Boolean()
        Get
            Return m_OverrideHeaderBlanksSales
        End Get
    End Property
    Private m_OverrideItemFieldsSales(pcintNumOverrideFields) As String
    Public ReadOnly Property OverrideItemFieldsSales() As String()
        Get
            Return m_OverrideItemFieldsSales
        End Get
    End Property
    Private m_OverrideItemValuesSales(pcintNumOverrideFields) As String
    Public ReadOnly Property OverrideItemValuesSales() As String()
        Get
            Return m_OverrideItemValuesSales
        End Get
    End Property
    Private m_OverrideItemBlanksSales(pcintNumOverrideFields) As Boolean
    Public ReadOnly Property OverrideItemBlanksSales() As Boolean()
        Get
            Return m_OverrideItemBlanksSales
        End Get
    End Property
    ''' <summary>
    ''' The three AdvWizOverProd arrays are filled from the keys AdvWizOverProdField01 to 05,
    ''' AdvWizOverProdValue01 to 05 and AdvWizOverProdBlank01 to 05.
    ''' </summary>
    Private m_AdvWizOverProdFields(pcintNumOverrideFields) As String
    Public ReadOnly Property AdvWizOverProdFields() As String()
        Get
            Return m_AdvWizOverProdFields
        End Get
    End Property
    Private m_AdvWizOverProdValues(pcintNumOverrideFields) As String
    Public ReadOnly Property AdvWizOverProdValues() As String()
        Get
            Return m_AdvWizOverProdValues
        End Get
    End Property
    Private m_AdvWizOverProdBlanks(pcintNumOverrideFields) As Boolean
    Public ReadOnly Property AdvWizOverProdBlanks() As Boolean()
        Get
            Return m_AdvWizOverProdBlanks
        End Get
    End Property

    ''' <summary>
    ''' Indexed forms of the array properties above. Valid indices are 0 to 4; any other index
    ''' raises IndexOutOfRangeException from the array access.
    ''' </summary>
    Public ReadOnly Property OverrideHeaderFieldsPurchase(ByVal index As Integer) As String
        Get
            ' This overload and the array property give the same element for the same index, since
            ' both read one shared array.
            Return m_OverrideHeaderFieldsPurchase(index)
        End Get
    End Property
    Public ReadOnly Property OverrideHeaderValuesPurchase(ByVal index As Integer) As String
        Get
            Return m_OverrideHeaderValuesPurchase(index)
        End Get
    End Property
    Public ReadOnly Property OverrideHeaderBlanksPurchase(ByVal index As Integer) As Boolean
        Get
            Return m_OverrideHeaderBlanksPurchase(index)
        End Get
    End Property
    Public ReadOnly Property OverrideItemFieldsPurchase(ByVal index As Integer) As String
        Get
            Return m_OverrideItemFieldsPurchase(index)
        End Get
    End Property
    Public ReadOnly Property OverrideItemValuesPurchase(ByVal index As Integer) As String
        Get
            Return m_OverrideItemValuesPurchase(index)
        End Get
    End Property
    Public ReadOnly Property OverrideItemBlanksPurchase(ByVal index As Integer) As Boolean
        Get
            Return m_OverrideItemBlanksPurchase(index)
        End Get
    End Property
    Public ReadOnly Property OverrideHeaderFieldsSales(ByVal index As Integer) As String
        Get
            Return m_OverrideHeaderFieldsSales(index)
        End Get
    End Property
    Public ReadOnly Property OverrideHeaderValuesSales(ByVal index As Integer) As String
        Get
            Return m_OverrideHeaderValuesSales(index)
        End Get
    End Property
    Public ReadOnly Property OverrideHeaderBlanksSales(ByVal index As Integer) As Boolean
        Get
            Return m_OverrideHeaderBlanksSales(index)
        End Get
    End Property
    Public ReadOnly Property OverrideItemFieldsSales(ByVal index As Integer) As String
        Get
            Return m_OverrideItemFieldsSales(index)
        End Get
    End Property
    Public ReadOnly Property OverrideItemValuesSales(ByVal index As Integer) As String
        Get
            Return m_OverrideItemValuesSales(index)
        End Get
    End Property
    Public ReadOnly Property OverrideItemBlanksSales(ByVal index As Integer) As Boolean
        Get
            Return m_OverrideItemBlanksSales(index)
        End Get
    End Property
    Public ReadOnly Property AdvWizOverProdFields(ByVal index As Integer) As String
        Get
            Return m_AdvWizOverProdFields(index)
        End Get
    End Property
    Public ReadOnly Property AdvWizOverProdValues(ByVal index As Integer) As String
        Get
            Return m_AdvWizOverProdValues(index)
        End Get
    End Property
    Public ReadOnly Property AdvWizOverProdBlanks(ByVal index As Integer) As Boolean
        Get
            Return m_AdvWizOverProdBlanks(index)
        End Get
    End Property

    ''' <summary>
    ''' strFilePath is a folder; cit_main.xml inside it is read into the typed properties. A missing
    ''' file or a failed read raises an exception out of the constructor.
    ''' </summary>
    Public Sub New(ByRef strFilePath As String)
        ' GetSettingsInfo returns True or throws, so m_Initialised is True whenever this
        ' constructor returns. m_ds and m_sConfigFileName are left unset, so GetOption, SetOption
        ' and Store raise an ApplicationException on an object built this way.
        If GetSettingsInfo(strFilePath & "\cit_main.xml") Then m_Initialised = True
    End Sub

    ''' <summary>
    ''' Reads cit_main.xml, then cit_doc.xml, from the same folder. The document fields come from
    ''' the active row that matches docType and docStatus. Check DocTypeOK to learn whether one
    ''' matched.
    ''' </summary>
    Public Sub New(ByRef strFilePath As String, ByVal docType As String, ByVal docStatus As String)
        ' Same main-file read as the one-argument form. If it throws, the document file is never
        ' opened.
        If GetSettingsInfo(strFilePath & "\cit_main.xml") Then m_Initialised = True
        ' The document file is read only after the main file loaded, and its result replaces
        ' Initialised.
        If m_Initialised = True Then m_Initialised = GetDocumentSettingsInfo(strFilePath & "\cit_doc.xml", docType, docStatus)
    End Sub

    ''' <summary>
    ''' Editing form: strFilePath is the full path of one option file, not a folder, and the
    ''' overload is picked by the extra Boolean. A missing file starts an empty ConfigValues table,
    ''' which Store later writes out.
    ''' </summary>
    Public Sub New(ByRef strFilePath As String, ByRef IsConfigurationLoad As Boolean)
        ' The name is stored before GetData runs because GetData reads from this field, and a
        ' later Store without arguments writes back to the same path.
        m_sConfigFileName = strFilePath
        ' A read failure surfaces as an ApplicationException from GetData and ends construction.
        ' The typed properties are not filled on this path.
        GetData()
    End Sub

    ''' <summary>
    ''' Imports settings from the legacy Access database at conString into the option file at
    ''' strFilePath, held in memory until Store is called. DocSettings True rebuilds the Document
    ''' table from tblDocumentSettings. False copies tblSettings columns onto existing ConfigValues
    ''' rows.
    ''' </summary>
    Public Sub New(ByRef conString As String, ByRef DocSettings As Boolean, ByRef strFilePath As String)

        ' Both branches load the option file through GetData before touching the legacy data, so
        ' m_sConfigFileName is set for a later Store either way.
        If DocSettings = True Then
            ' The path is stored before GetData, which reads from this field.
            m_sConfigFileName = strFilePath
            GetData()
            ' The option file must already contain a Document table, because GetData creates only
            ' ConfigValues for a missing file. Clearing first makes the import replace every
            ' document row rather than add to them.
            m_ds.Tables("Document").Clear()

            ' Get values from Access database
            Using Conn As New System.Data.OleDb.OleDbConnection(conString)
                ' Open throws if the connection string or source is unusable. No Try surrounds it,
                ' so that exception leaves the constructor unwrapped.
                Conn.Open()
                ' All rows are read in one fill. The connection closes when the Using block ends,
                ' including when an exception leaves it.
                Dim da As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM tblDocumentSettings", Conn)
                Dim dsAccess As New DataSet()
                ' Fill names the result table tblDocumentSettings, and the loop below looks it up
                ' by that name.
                da.Fill(dsAccess, "tblDocumentSettings")

                ' Each Access row becomes one Document row. If two active rows share a type and
                ' starting status, GetDocumentSettingsInfo uses the later one.
                For Each dr As DataRow In dsAccess.Tables("tblDocumentSettings").Rows
                    ' NewRow takes the Document table's columns from the file schema, so every
                    ' column named below must exist there, or the Item assignment throws
                    ' ArgumentException.
                    Dim drNew As DataRow = m_ds.Tables("Document").NewRow
                    ' Active is copied as the field object rather than as text, so the Document
                    ' column's type from the file schema decides how it is stored.
                    drNew.Item("Active") = dr("Active")
                    ' DocType and StatusStart become QWDocumentType and QWStartingStatus, the pair
                    ' GetDocumentSettingsInfo matches against its arguments.
                    drNew.Item("QWDocumentType") = dr("DocType").ToString
                    drNew.Item("DestinationDocType") = dr("DestinationDocType").ToString
                    drNew.Item("QWStartingStatus") = dr("StatusStart").ToString
                    ' QWEndingStatus is what GetDocumentSettingsInfo later copies into StatusEnd
                    ' for a matched row.
                    drNew.Item("QWEndingStatus") = dr("StatusEnd").ToString
                    drNew.Item("ChangeSign") = dr("ChangeSign").ToString
                    ' ToString turns a null legacy address into an empty string, which
                    ' GetDocumentSettingsInfo later copies to SageAddress unchanged.
                    drNew.Item("Address") = dr("Address").ToString
                    drNew.Item("DeliveryAddress") = dr("DeliveryAddress").ToString
                    ' The SpareBool columns carry these flags by position. CBool on the text takes
                    ' True or False in any case, or a number, with nonzero meaning True. A null
                    ' field gives an empty string, which makes CBool throw and ends the import.
                    drNew.Item("StopExclude") = CBool(dr("SpareBool01").ToString)
                    ' StopDontPrint reads SpareBool02. The four flags from StopExclude to
                    ' TransferGroupHeaderLines take SpareBool01 to SpareBool04 in order.
                    drNew.Item("StopDontPrint") = CBool(dr("SpareBool02").ToString)
                    drNew.Item("TransferCommentLines") = CBool(dr("SpareBool03").ToString)
                    drNew.Item("TransferGroupHeaderLines") = CBool(dr("SpareBool04").ToString)
                    ' No legacy column is read for this flag, so every imported row starts with it
                    ' off.
                    drNew.Item("TransferHeaderLines") = False
                    ' SpareBool05 fills TransferPODocComments, the flag after TransferHeaderLines,
                    ' so spare columns and target columns no longer line up by position from here
                    ' on.
                    drNew.Item("TransferPODocComments") = CBool(dr("SpareBool05").ToString)
                    ' Blank legacy notes get &QWDH_DocNo and &QWDH_DocName, the same defaults
                    ' GetDocumentSettingsInfo applies when reading them back. Notes 3 stays empty.
                    drNew.Item("SalesDocumentNotes01") = IIf(String.IsNullOrEmpty(dr("SpareText01").ToString), "&QWDH_DocNo", dr("SpareText01").ToString)
                    drNew.Item("SalesDocumentNotes02") = IIf(String.IsNullOrEmpty(dr("SpareText02").ToString), "&QWDH_DocName", dr("SpareText02").ToString)
                    ' For notes 3 and both comment fields, blank and non-blank values alike store
                    ' the field text, and a null becomes an empty string through ToString.
                    drNew.Item("SalesDocumentNotes03") = IIf(String.IsNullOrEmpty(dr("SpareText03").ToString), "", dr("SpareText03").ToString)
                    drNew.Item("PurchaseDocumentNotes01") = IIf(String.IsNullOrEmpty(dr("SpareText04").ToString), "&QWDH_DocNo", dr("SpareText04").ToString)
                    drNew.Item("PurchaseDocumentNotes02") = IIf(String.IsNullOrEmpty(dr("SpareText05").ToString), "&QWDH_DocName", dr("SpareText05").ToString)
                    drNew.Item("PurchaseDocumentNotes03") = IIf(String.IsNullOrEmpty(dr("SpareText06").ToString), "", dr("SpareText06").ToString)
                    ' The two comment fields come from SpareText07 and SpareText08.
                    drNew.Item("Comment1Field") = IIf(String.IsNullOrEmpty(dr("SpareText07").ToString), "", dr("SpareText07").ToString)
                    drNew.Item("Comment2Field") = IIf(String.IsNullOrEmpty(dr("SpareText08").ToString), "", dr("SpareText08").ToString)
                    ' Document references are not read from the legacy table and start empty.
                    drNew.Item("PurchaseDocRef") = ""
                    drNew.Item("SalesDocRef") = ""
                    ' The row is appended after the Clear above, so the Document table ends with
                    ' exactly one row per legacy row, in the order Fill returned them.
                    m_ds.Tables("Document").Rows.Add(drNew)
                Next dr
            End Using

        Else

            ' The path is stored before GetData, which reads from it, and Store later writes back
            ' to it.
            m_sConfigFileName = strFilePath
            ' Existing values are loaded first because the loop below only overwrites options
            ' already listed in ConfigValues and never adds rows. If the file is missing, GetData
            ' makes an empty table and this import changes nothing.
            GetData()

            ' Get values from Access database
            Using Conn As New System.Data.OleDb.OleDbConnection(conString)
                Conn.Open()
                Dim da As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM tblSettings", Conn)
                Dim dsAccess As New DataSet()
                ' The result table is named tblSettings for the loop below.
                da.Fill(dsAccess, "tblSettings")

                ' Every row writes the same options, so with several rows in tblSettings the last
                ' one read wins. Options not mapped here, such as the email settings, keep their
                ' file values.
                For Each dr As DataRow In dsAccess.Tables("tblSettings").Rows
                    ' DefaultView is a single shared view per table, so each reassignment of dv
                    ' yields the same object. What matters is that RowFilter is set right before
                    ' dv.Item(0) is read or written, since the view keeps the last filter. Writing
                    ' through the view changes the row held in m_ds.
                    Dim dv As DataView = m_ds.Tables("ConfigValues").DefaultView
                    ' Each filter names a fixed option that contains no quote character, so the
                    ' expression always parses.
                    dv.RowFilter = "OptionName='SageVersion'"
                    ' An option missing from ConfigValues is skipped without notice, because the
                    ' write happens only when the view has a row.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SageVersion").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageIsInstant'"
                    ' A conversion failure for SageIsInstant stores False instead of ending the
                    ' import; no other option in this loop has that guard.
                    Try
                        ' IIf is an ordinary function, so CBool on the raw field runs even when
                        ' the text is not numeric. A null field then throws, and the Catch below
                        ' stores False. For a numeric field, 0 stores False and any other number
                        ' True.
                        If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(IsNumeric(dr("SpareInt06").ToString), CBool(dr("SpareInt06")), False)
                    Catch ex As Exception
                        ' dv still holds the SageIsInstant filter here, because the exception
                        ' comes from the conversion before the view is reassigned.
                        If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = False
                    End Try
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageLogon'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SageLogon").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SagePassword'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SagePassword").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageCompany'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SageCompany").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageAccount'"
                    ' The SageAccount option reads the legacy column SageCompanyAccount.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SageCompanyAccount").ToString

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='QWEdition'"
                    ' The QW connection options take SpareText04 to SpareText09 in order: edition,
                    ' server, logon, password, name and owner.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText04").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='QWIsOnSQL'"
                    ' Plain CBool on a legacy Boolean column means a null field throws and ends
                    ' the import. Only the Sage flags further down turn blanks into False.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool06").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='QWDBServer'"
                    ' A null legacy value becomes an empty string through ToString, and that empty
                    ' text replaces the file value.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText05").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='QWDBLogon'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText06").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='QWDBPassword'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText07").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='QWDBName'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText08").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='QWDBOwner'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText09").ToString

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='CustomerFind'"
                    ' A null or non-numeric legacy value falls back to 60.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(IsNumeric(dr("CustomerFind").ToString), dr("CustomerFind").ToString, 60)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SupplierInfoIsInSage'"
                    ' SupplierInfoIsInSage reads SpareBool08 and SupplierAccRefInQW reads
                    ' SpareBool07. When OptionValue is a string column, the Boolean is stored as
                    ' the text True or False, which GetSettingsInfo reads back with CBool.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool08").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SupplierAccRefInQW'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool07").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SupplierAccRefQWField'"
                    ' SupplierAccRefQWField comes from SpareText11 with no blank default.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText11").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SupplierFind'"
                    ' Same fallback of 60 as CustomerFind, converted to Integer before it is
                    ' stored.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(IsNumeric(dr("SpareInt01").ToString), dr("SpareInt01").ToString, 60))

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageDocNumTransferred'"
                    ' The legacy column names SageDocNumberTransferred and
                    ' SageDocNumberDestination use Number where the option names use Num.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SageDocNumberTransferred").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageSalesDocNumDestination'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SageDocNumberDestination").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SagePurchaseDocNumDestination'"
                    ' A blank SpareText12 copies the sales destination. For example,
                    ' SageDocNumberDestination X with a null SpareText12 stores X for purchases as
                    ' well.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("SpareText12").ToString), dr("SageDocNumberDestination").ToString, dr("SpareText12").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageCreationDateTransferred'"
                    ' SageCreationTimeTransferred has no mapping, so it keeps its file value after
                    ' the import.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool04").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageCreationDateDestination'"
                    ' The creation date destination comes from SpareText02 with no blank default.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText02").ToString

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='AmendDocDate'"
                    ' AmendDocDate reads SpareBool02. DoNotLockDocument and RollupProdQuantities
                    ' have no mapping.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool02").ToString)

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='AllowMultiVendor'"
                    ' The two vendor flags read SpareBool09 and SpareBool10 in order.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool09").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='VendorSelect'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool10").ToString)

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageAccRef'"
                    ' SageAccRef reads SpareBool01 from tblSettings, a different table from the
                    ' one the document import reads SpareBool01 from.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool01").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageAccRefField'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText03").ToString

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SuppressValidationCheckDirty'"
                    ' The ValidationCheck columns are stored into the SuppressValidationCheck
                    ' options with no inversion.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("ValidationCheckDirty").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SuppressValidationCheckUnsupported'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("ValidationCheckUnsupported").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SuppressValidationCheckHidden'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("ValidationCheckHidden").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SuppressValidationCheckNegative'"
                    ' The negative check reads SpareBool05 rather than a ValidationCheck column.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool05").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SuppressValidationCheckCreditLimit'"
                    ' The raw number text is stored when present. GetSettingsInfo later reads it
                    ' with CBool, so 0 becomes False and any other number True. A null field
                    ' stores False.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("SpareInt05").ToString), False, dr("SpareInt05").ToString)

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='SageSuppressCodeExists'"
                    ' SageSuppressCodeExists reads SpareBool03 with plain CBool, so a null field
                    ' ends the import.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("SpareBool03").ToString)


                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductBlankCodeAllowed'"
                    ' The legacy columns here share the option names, unlike most of this list.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("ProductBlankCodeAllowed").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductBlankNominalCode'"
                    ' Stored as text with no blank default, so a null field clears the option.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("ProductBlankNominalCode").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductCodeField'"
                    ' ProductCodeField comes from SpareText01 with no blank default, unlike the
                    ' description and vendor fields below.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("SpareText01").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductCodeTrim'"
                    ' No legacy column is read for this flag, so the import turns it off.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = False
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDescriptionField'"
                    ' Blank falls back to Description, which GetSettingsInfo later swaps for the
                    ' &QWDI_Description token.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("SpareText13").ToString), "Description", dr("SpareText13").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductVendorField'"
                    ' Blank falls back to the text Vendor. GetSettingsInfo keeps it as read, with
                    ' no token substitution of the kind applied to Description.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("SpareText10").ToString), "Vendor", dr("SpareText10").ToString)

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductNotExistAllowed'"
                    ' Plain CBool, so a null ProductNotExistAllowed field ends the import.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(dr("ProductNotExistAllowed").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultCodeTaxable'"
                    ' The four default code options copy their legacy columns as text, and a null
                    ' becomes an empty string.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("ProductDefaultCodeTaxable").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultCodeNonTaxable'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("ProductDefaultCodeNonTaxable").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultNominalCodeTaxable'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("ProductDefaultNominalCodeTaxable").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultNominalCodeNonTaxable'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = dr("ProductDefaultNominalCodeNonTaxable").ToString
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultSalesNominalCode'"
                    ' A blank legacy field falls back to the code text 4000; the purchase option
                    ' below falls back to 5000.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("SpareInt02").ToString), "4000", dr("SpareInt02").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultPurchaseNominalCode'"
                    ' Blank falls back to 5000, and any other text is stored as it stands, with no
                    ' numeric check.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("SpareInt03").ToString), "5000", dr("SpareInt03").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultDepartment'"
                    ' Department defaults to 0 when blank. Any other non-numeric text makes CInt
                    ' throw and ends the import.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("SpareInt04").ToString), 0, dr("SpareInt04").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='ProductDefaultItemType'"
                    ' Blank falls back to the text Stock Item.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("SpareText14").ToString), "Stock Item", dr("SpareText14").ToString)

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageTaxCodeSales'"
                    ' For the numeric options below, a blank field takes the listed default, here
                    ' 1. Any other text must convert with CInt, or the exception ends the import.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("DocumentCarriageTaxCode").ToString), 1, dr("DocumentCarriageTaxCode").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageTaxCodeSalesSage'"
                    ' For the Sage flags below, a blank field becomes False through the text
                    ' False, and other text goes through CBool.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(IIf(String.IsNullOrEmpty(dr("DocumentCarriageTaxCodeSage").ToString), "False", dr("DocumentCarriageTaxCodeSage").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageNominalCodeSales'"
                    ' Blank falls back to the text 4014. Nominal codes are stored as text, while
                    ' tax and department codes go through CInt.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("DocumentCarriageNominalCode").ToString), "4014", dr("DocumentCarriageNominalCode").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageNominalCodeSalesSage'"
                    ' Same False fallback for a blank field as the other Sage flags in this group.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(IIf(String.IsNullOrEmpty(dr("DocumentCarriageNominalCodeSage").ToString), "False", dr("DocumentCarriageNominalCodeSage").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageDepartmentCodeSales'"
                    ' The carriage department reads the column DocumentCarriageNominalCodeDefault.
                    ' Legacy column names differ from option names here and in the purchase group
                    ' below, so the mapping is defined by this list, not by name.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("DocumentCarriageNominalCodeDefault").ToString), 0, dr("DocumentCarriageNominalCodeDefault").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageDepartmentCodeSalesSage'"
                    ' The department Sage flag reads DocumentCarriageNominalCodeDefaultSage,
                    ' matching the column used for the department value above.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(IIf(String.IsNullOrEmpty(dr("DocumentCarriageNominalCodeDefaultSage").ToString), "False", dr("DocumentCarriageNominalCodeDefaultSage").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentSettlementDueDaysDefaultSales'"
                    ' Settlement days default to 30 when blank. The purchase option at the end
                    ' uses the same fallback.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("DocumentSettlementDueDaysDefault").ToString), 30, dr("DocumentSettlementDueDaysDefault").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentSettlementDueDaysDefaultSalesSage'"
                    ' A blank field becomes False, and other text must satisfy CBool or the import
                    ' ends.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(IIf(String.IsNullOrEmpty(dr("DocumentSettlementDueDaysDefaultSage").ToString), "False", dr("DocumentSettlementDueDaysDefaultSage").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentGlobalNominalCodeDefaultSales'"
                    ' Blank maps to blank, so the field text is stored whichever branch IIf picks,
                    ' and a null becomes an empty string.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("DocumentGlobalNominalCodeDefault").ToString), "", dr("DocumentGlobalNominalCodeDefault").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentGlobalNominalCodeDefaultSalesSage'"
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(IIf(String.IsNullOrEmpty(dr("DocumentGlobalNominalCodeDefaultSage").ToString), "False", dr("DocumentGlobalNominalCodeDefaultSage").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentGlobalTaxCodeDefaultSales'"
                    ' The global tax code defaults to 1 when blank, like the carriage tax code.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("DocumentGlobalTaxCodeDefault").ToString), 1, dr("DocumentGlobalTaxCodeDefault").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentGlobalTaxCodeDefaultSalesSage'"
                    ' The last Sage flag in the sales group, with the same blank-to-False
                    ' handling.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CBool(IIf(String.IsNullOrEmpty(dr("DocumentGlobalTaxCodeDefaultSage").ToString), "False", dr("DocumentGlobalTaxCodeDefaultSage").ToString))

                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageTaxCodePurchase'"
                    ' The purchase carriage tax code reads DocumentCarriageTaxCodeDefault, while
                    ' the sales option above read DocumentCarriageTaxCode.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("DocumentCarriageTaxCodeDefault").ToString), 1, dr("DocumentCarriageTaxCodeDefault").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageNominalCodePurchase'"
                    ' Blank falls back to 5014, read from the legacy column DocumentCarriage.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = IIf(String.IsNullOrEmpty(dr("DocumentCarriage").ToString), "5014", dr("DocumentCarriage").ToString)
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentCarriageDepartmentCodePurchase'"
                    ' The purchase carriage department reads DocumentCarriageDefault and defaults
                    ' to 0 when blank.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("DocumentCarriageDefault").ToString), 0, dr("DocumentCarriageDefault").ToString))
                    dv = m_ds.Tables("ConfigValues").DefaultView
                    dv.RowFilter = "OptionName='DocumentSettlementDueDaysDefaultPurchase'"
                    ' Reads DocumentSettlementDueDays, without the Default suffix used for the
                    ' sales option. GlobalDepartmentCodeSales and GlobalDepartmentCodePurchase
                    ' have no mapping in this list and keep their file values.
                    If dv.Count > 0 Then dv.Item(0).Item("OptionValue") = CInt(IIf(String.IsNullOrEmpty(dr("DocumentSettlementDueDays").ToString), 30, dr("DocumentSettlementDueDays").ToString))

                Next dr

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Reads cit_main.xml into the typed fields. An option absent from the file leaves its field at
    ''' the initialiser, or Nothing. An option that is present but blank, where CBool or CInt
    ''' converts it, throws InvalidCastException and stops the read. The exceptions are the options
    ''' guarded by IsNumeric or a blank check, or read by text comparison.
    ''' </summary>
    Private Function GetSettingsInfo(ByRef filePath As String) As Boolean

        ' Set False first, but the function ends only through Return True or an exception, so
        ' callers never receive False.
        GetSettingsInfo = False

        'Create a new DataSet and Read the XML into it
        'using the ReadXml method of the DataSet object

        Dim dsConfig As New DataSet

        ' The read uses the schema stored in the file, so OptionValue keeps the column type the
        ' file declares. The file must contain a ConfigValues table for the lookups below.
        If File.Exists(filePath) Then
            ' The file must hold a ConfigValues table. If it does not, the first Tables lookup
            ' below returns Nothing and the DefaultView access throws NullReferenceException.
            dsConfig.ReadXml(filePath, XmlReadMode.ReadSchema)
        Else
            ' A missing file is an error here, unlike in GetData, which starts an empty table.
            Throw New System.ApplicationException("An error occurred while getting the configuration settings from the file '" & filePath & "'." & vbNewLine & vbNewLine & "File not found")
        End If

        Dim dv As DataView

        ' Each lookup below repeats three steps on the table's shared DefaultView: take the view,
        ' set RowFilter, and read the first row only when one matched. The filter has to be set
        ' before each read, because the view keeps the previous one.
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageVersion'"
        ' ToString turns a DBNull value into an empty string, so a present but empty option gives
        ' empty text, not Nothing.
        If dv.Count > 0 Then m_SageVersion = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageIsInstant'"
        ' The blank check runs before CBool, so an empty SageIsInstant gives False instead of
        ' throwing. No other CBool option in this method has that guard.
        If dv.Count > 0 Then m_SageIsInstant = If(String.IsNullOrEmpty(dv.Item(0).Item("OptionValue").ToString), False, CBool(dv.Item(0).Item("OptionValue").ToString))
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageLogon'"
        ' String options are copied as text without trimming or validation.
        If dv.Count > 0 Then m_SageLogon = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SagePassword'"
        If dv.Count > 0 Then m_SagePassword = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageCompany'"
        If dv.Count > 0 Then m_SageCompany = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageAccount'"
        If dv.Count > 0 Then m_SageAccount = dv.Item(0).Item("OptionValue").ToString

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='QWEdition'"
        If dv.Count > 0 Then m_QWEdition = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='QWIsOnSQL'"
        ' CBool on text accepts True or False in any case, or a number. An empty or other value
        ' throws InvalidCastException, which ends the read and the constructor. Every later plain
        ' CBool line follows this rule.
        If dv.Count > 0 Then m_QWIsOnSQL = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='QWDBServer'"
        If dv.Count > 0 Then m_QWDBServer = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='QWDBLogon'"
        If dv.Count > 0 Then m_QWDBLogon = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='QWDBPassword'"
        If dv.Count > 0 Then m_QWDBPassword = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='QWDBName'"
        If dv.Count > 0 Then m_QWDBName = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='QWDBOwner'"
        If dv.Count > 0 Then m_QWDBOwner = dv.Item(0).Item("OptionValue").ToString

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailEnabled'"
        ' Read by text comparison, so only True in any letter case gives True. A blank value gives
        ' False without throwing, while the CBool options elsewhere also accept numbers and throw
        ' on blank.
        If dv.Count > 0 Then m_EmailEnabled = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailSendUsing'"
        ' Kept as the raw text. The read does not check it against any list of values.
        If dv.Count > 0 Then m_EmailSendUsing = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailPreview'"
        If dv.Count > 0 Then m_EmailPreview = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailHost'"
        ' The host is copied as text, and a blank value stays empty.
        If dv.Count > 0 Then m_EmailHost = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailPort'"
        ' Only a numeric value replaces the default of 25, so a blank or mistyped port keeps 25.
        ' CInt rounds a fractional value, so 25.6 gives 26.
        If dv.Count > 0 AndAlso IsNumeric(dv.Item(0).Item("OptionValue").ToString) Then m_EmailPort = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailUsername'"
        ' Username and password are copied exactly as stored in the file.
        If dv.Count > 0 Then m_EmailUsername = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailPassword'"
        If dv.Count > 0 Then m_EmailPassword = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailTimeout'"
        ' Numeric text is converted to Integer on assignment, with the same rounding as CInt;
        ' anything else keeps 100.
        If dv.Count > 0 AndAlso IsNumeric(dv.Item(0).Item("OptionValue").ToString) Then m_EmailTimeout = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailEnableSSL'"
        ' Same case-insensitive test as EmailEnabled, so True, TRUE or true all give True.
        If dv.Count > 0 Then m_EmailEnableSSL = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailFrom'"
        ' The address options from here to EmailBCC are single text values. Any splitting of lists
        ' is left to the caller.
        If dv.Count > 0 Then m_EmailFrom = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailTo'"
        If dv.Count > 0 Then m_EmailTo = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailCC'"
        If dv.Count > 0 Then m_EmailCC = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailBCC'"
        If dv.Count > 0 Then m_EmailBCC = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailTitle'"
        If dv.Count > 0 Then m_EmailTitle = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='EmailBody'"
        ' The body is copied as one text value.
        If dv.Count > 0 Then m_EmailBody = dv.Item(0).Item("OptionValue").ToString

        ' CInt on these integer options throws on blank or non-numeric text and stops the read.
        ' Only the options checked with IsNumeric first fall back to their defaults.
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustomerFind'"
        ' A blank CustomerFind throws here, although the import writes 60 for a blank legacy
        ' value.
        If dv.Count > 0 Then m_CustomerFind = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SupplierInfoIsInSage'"
        ' Plain CBool, so this flag must be present with a valid value or absent.
        If dv.Count > 0 Then m_SupplierInfoIsInSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SupplierAccRefInQW'"
        If dv.Count > 0 Then m_SupplierAccRefInQW = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SupplierAccRefQWField'"
        If dv.Count > 0 Then m_SupplierAccRefQWField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SupplierFind'"
        ' Same unguarded CInt as CustomerFind.
        If dv.Count > 0 Then m_SupplierFind = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SupplierDefaultDepartment'"
        ' Read from the file only. The import has no mapping for SupplierDefaultDepartment.
        If dv.Count > 0 Then m_SupplierDefaultDepartment = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SupplierTaxCodePOOverwrite'"
        ' Stored as a Boolean here, and the property hands it out as an Integer.
        If dv.Count > 0 Then m_SupplierTaxCodePOOverwrite = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageDocNumTransferred'"
        ' The document number flag uses plain CBool, so a blank value throws.
        If dv.Count > 0 Then m_SageDocNumTransferred = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageSalesDocNumDestination'"
        If dv.Count > 0 Then m_SageSalesDocNumDestination = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SagePurchaseDocNumDestination'"
        If dv.Count > 0 Then m_SagePurchaseDocNumDestination = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageCreationDateTransferred'"
        If dv.Count > 0 Then m_SageCreationDateTransferred = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageCreationTimeTransferred'"
        ' SageCreationTimeTransferred has no counterpart in the import, so only the file sets it.
        If dv.Count > 0 Then m_SageCreationTimeTransferred = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageCreationDateDestination'"
        If dv.Count > 0 Then m_SageCreationDateDestination = dv.Item(0).Item("OptionValue").ToString

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='AmendDocDate'"
        ' Plain CBool, as for the other document flags.
        If dv.Count > 0 Then m_AmendDocDate = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DoNotLockDocument'"
        ' DoNotLockDocument has no import mapping and is set from the file only.
        If dv.Count > 0 Then m_DoNotLockDocument = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='RollupProdQuantities'"
        ' RollupProdQuantities has no import mapping either.
        If dv.Count > 0 Then m_RollupProdQuantities = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='AllowMultiVendor'"
        ' The vendor flags use plain CBool, so blank values throw.
        If dv.Count > 0 Then m_AllowMultiVendor = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='VendorSelect'"
        If dv.Count > 0 Then m_VendorSelect = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SOCurrencyFromAlternateCurrency'"
        ' The four currency flags all use plain CBool and have no import mapping, so each must be
        ' absent or hold a valid value.
        If dv.Count > 0 Then m_SOCurrencyFromAlternateCurrency = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SOCurrencyFromSageCustomer'"
        If dv.Count > 0 Then m_SOCurrencyFromSageCustomer = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SOCurrencyUseSageExchangeRate'"
        If dv.Count > 0 Then m_SOCurrencyUseSageExchangeRate = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='POCurrencyFromSupplierCurrency'"
        If dv.Count > 0 Then m_POCurrencyFromSupplierCurrency = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='OverwritePurchaseDocShipping'"
        ' Plain CBool for the shipping flag, with the field name read as text below.
        If dv.Count > 0 Then m_OverwritePurchaseDocShipping = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='OverwritePurchaseDocShippingField'"
        ' The shipping field name is copied as text with no check.
        If dv.Count > 0 Then m_OverwritePurchaseDocShippingField = dv.Item(0).Item("OptionValue").ToString

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='MultiLineProdDescriptionsPurchase'"
        ' Purchase multi-line options are read before the sales ones. The order does not matter,
        ' because each lookup sets its own filter.
        If dv.Count > 0 Then m_MultiLineProdDescriptionsPurchase = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='MultiLineProdDescriptionsNominalPurchase'"
        ' Only a numeric value replaces the -1 default; blank or other text keeps -1.
        If dv.Count > 0 AndAlso IsNumeric(dv.Item(0).Item("OptionValue").ToString) Then m_MultiLineProdDescriptionsNominalPurchase = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='MultiLineProdDescriptionsSales'"
        If dv.Count > 0 Then m_MultiLineProdDescriptionsSales = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='MultiLineProdDescriptionsCode'"
        ' The multi-line code is copied as text.
        If dv.Count > 0 Then m_MultiLineProdDescriptionsCode = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='MultiLineProdDescriptionsQuantity'"
        ' Unlike the two Nominal options, the quantity has no IsNumeric guard, so a blank value
        ' throws.
        If dv.Count > 0 Then m_MultiLineProdDescriptionsQuantity = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='MultiLineProdDescriptionsQuantityFromLine'"
        ' The extra parentheses do not change the CBool conversion.
        If dv.Count > 0 Then m_MultiLineProdDescriptionsQuantityFromLine = (CBool(dv.Item(0).Item("OptionValue").ToString))
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='MultiLineProdDescriptionsNominalSales'"
        ' Same guard as the purchase counterpart: non-numeric or blank text keeps -1.
        If dv.Count > 0 AndAlso IsNumeric(dv.Item(0).Item("OptionValue").ToString) Then m_MultiLineProdDescriptionsNominalSales = CInt(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SumNegativeValuesSales'"
        ' Plain CBool for the two sales line options.
        If dv.Count > 0 Then m_SumNegativeValuesSales = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='HeaderLineTypesOnlySales'"
        If dv.Count > 0 Then m_HeaderLineTypesOnlySales = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='IgnoreNoSuppliers'"
        If dv.Count > 0 Then m_IgnoreNoSuppliers = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        ' The file key DocumentGlobalDetailsDefaultSales differs from the GlobalDetails property
        ' name; renaming either side alone breaks the link.
        dv.RowFilter = "OptionName='DocumentGlobalDetailsDefaultSales'"
        If dv.Count > 0 Then m_GlobalDetails = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentItemOrderRefSales'"
        ' The order reference is copied as text.
        If dv.Count > 0 Then m_DocumentItemOrderRefSales = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentItemOrderLineRefSales'"
        ' Unguarded CInt, so a blank value throws.
        If dv.Count > 0 Then m_DocumentItemOrderLineRefSales = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentItemLineInfoSales'"
        If dv.Count > 0 Then m_DocumentItemLineInfoSales = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentItemTaxCodeSalesSage'"
        ' Read with CBool into a Boolean field, which the String property hands out as True or
        ' False text.
        If dv.Count > 0 Then m_DocumentItemTaxCodeSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentItemNominalCodeSalesSage'"
        If dv.Count > 0 Then m_DocumentItemNominalCodeSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentItemDepartmentCodeSalesSage'"
        If dv.Count > 0 Then m_DocumentItemDepartmentCodeSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageAccRef'"
        ' Plain CBool, so a blank value throws.
        If dv.Count > 0 Then m_SageAccRef = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustomerDefaultDepartment'"
        ' Unguarded CInt for the customer department.
        If dv.Count > 0 Then m_CustomerDefaultDepartment = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='VatNoRefField'"
        If dv.Count > 0 Then m_VatNoRefField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustVatNoRef'"
        ' Plain CBool for the VAT reference flag.
        If dv.Count > 0 Then m_CustVatNoRef = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='LoadForeignCurrency'"
        ' Read with CBool, but exposed through a String property as True or False text.
        ' ForeignCurrency below is the same.
        If dv.Count > 0 Then m_LoadForeignCurrency = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ForeignCurrency'"
        If dv.Count > 0 Then m_ForeignCurrency = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustEnableEuroTaxCode'"
        ' Plain CBool for the euro tax flag.
        If dv.Count > 0 Then m_CustEnableEuroTaxCode = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustEUNonTaxCode'"
        ' Unguarded CInt, so the option must be numeric if present.
        If dv.Count > 0 Then m_CustEUNonTaxCode = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='VATUserPrompt'"
        ' Plain CBool, so a blank VAT prompt option throws.
        If dv.Count > 0 Then m_VATUserPrompt = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageAccRefField'"
        ' Read here rather than beside SageAccRef. The position has no effect, because each lookup
        ' sets its own filter.
        If dv.Count > 0 Then m_SageAccRefField = dv.Item(0).Item("OptionValue").ToString

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SuppressValidationCheckDirty'"
        ' The suppress flags use plain CBool and throw on blank values.
        If dv.Count > 0 Then m_SuppressValidationCheckDirty = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SuppressValidationCheckUnsupported'"
        If dv.Count > 0 Then m_SuppressValidationCheckUnsupported = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SuppressValidationCheckHidden'"
        If dv.Count > 0 Then m_SuppressValidationCheckHidden = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SuppressValidationCheckNegative'"
        If dv.Count > 0 Then m_SuppressValidationCheckNegative = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SuppressValidationCheckCreditLimit'"
        If dv.Count > 0 Then m_SuppressValidationCheckCreditLimit = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='PromptSave'"
        ' PromptSave and PromptSaveFull have no import mapping and come from the file only.
        If dv.Count > 0 Then m_PromptSave = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='PromptSaveFull'"
        If dv.Count > 0 Then m_PromptSaveFull = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SageSuppressCodeExists'"
        ' Plain CBool for the code-exists flag.
        If dv.Count > 0 Then m_SageSuppressCodeExists = CBool(dv.Item(0).Item("OptionValue").ToString)


        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductBlankCodeAllowed'"
        ' Plain CBool for the blank code flag.
        If dv.Count > 0 Then m_ProductBlankCodeAllowed = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductBlankNominalCode'"
        ' The blank nominal code is copied as text.
        If dv.Count > 0 Then m_ProductBlankNominalCode = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductCodeField'"
        ' The code field name is copied as text, and ProductCodeTrim below does not alter it here.
        If dv.Count > 0 Then m_ProductCodeField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductCodeTrim'"
        ' The import always writes False here, so a file produced only by the import leaves
        ' trimming off.
        If dv.Count > 0 Then m_ProductCodeTrim = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDescriptionField'"
        ' Kept as read until the check below. A present but blank option stays an empty string and
        ' is not replaced.
        If dv.Count > 0 Then m_ProductDescriptionField = dv.Item(0).Item("OptionValue").ToString
        ' Description in any letter case is replaced by the &QWDI_Description token, which also
        ' covers the blank fallback written by the Access import. The check runs even when the
        ' option is absent, in which case the field stays Nothing.
        If String.Compare(m_ProductDescriptionField, "Description", True) = 0 Then m_ProductDescriptionField = "&QWDI_Description"
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDescriptionWholeWord'"
        ' Plain CBool for the whole-word flag.
        If dv.Count > 0 Then m_ProductDescriptionWholeWord = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDetailsField'"
        ' The details field name is copied as text.
        If dv.Count > 0 Then m_ProductDetailsField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductVendorField'"
        ' Keeps the Vendor fallback written by the import as plain text.
        If dv.Count > 0 Then m_ProductVendorField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductCostPriceField'"
        ' A present option replaces the UnitCost initialiser, even when its text is blank.
        If dv.Count > 0 Then m_ProductCostPriceField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductCostPriceExact'"
        ' StrComp with CompareMethod.Text ignores case, so True, TRUE and true all count;
        ' everything else, blank included, gives False.
        If dv.Count > 0 Then m_ProductCostPriceExact = StrComp(dv.Item(0).Item("OptionValue").ToString, "True", CompareMethod.Text) = 0
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductSellingPriceField'"
        ' A present option replaces the UnitPrice initialiser, even when its text is blank.
        If dv.Count > 0 Then m_ProductSellingPriceField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductSellingPriceExact'"
        ' Same case-insensitive test as the cost flag, so 1 or Yes give False.
        If dv.Count > 0 Then m_ProductSellingPriceExact = StrComp(dv.Item(0).Item("OptionValue").ToString, "True", CompareMethod.Text) = 0
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductNotExistAllowed'"
        ' Plain CBool for the not-exist flag.
        If dv.Count > 0 Then m_ProductNotExistAllowed = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultCodeTaxable'"
        ' The four default code options are copied as text, and an absent one stays Nothing.
        If dv.Count > 0 Then m_ProductDefaultCodeTaxable = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultCodeNonTaxable'"
        If dv.Count > 0 Then m_ProductDefaultCodeNonTaxable = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultNominalCodeTaxable'"
        If dv.Count > 0 Then m_ProductDefaultNominalCodeTaxable = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultNominalCodeNonTaxable'"
        If dv.Count > 0 Then m_ProductDefaultNominalCodeNonTaxable = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultSalesNominalCode'"
        ' The sales and purchase default nominal codes stay text, not numbers.
        If dv.Count > 0 Then m_ProductDefaultSalesNominalCode = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultPurchaseNominalCode'"
        If dv.Count > 0 Then m_ProductDefaultPurchaseNominalCode = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultDepartment'"
        ' Unguarded CInt for the default department.
        If dv.Count > 0 Then m_ProductDefaultDepartment = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDefaultItemType'"
        ' The default item type is copied as text.
        If dv.Count > 0 Then m_ProductDefaultItemType = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductMultiplyQuantityByUoP'"
        ' Plain CBool for the multiply flag.
        If dv.Count > 0 Then m_ProductMultiplyQuantityByUoP = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjCode'"
        ' The five stock adjustment text options are copied as they stand.
        If dv.Count > 0 Then m_ProductStockAdjCode = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjDetails'"
        If dv.Count > 0 Then m_ProductStockAdjDetails = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjRef'"
        If dv.Count > 0 Then m_ProductStockAdjRef = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjDate'"
        If dv.Count > 0 Then m_ProductStockAdjDate = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjQuantity'"
        If dv.Count > 0 Then m_ProductStockAdjQuantity = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjQuantityDPs'"
        ' CInt rounds halves to the even number, so 2.5 stores 2 and 3.5 stores 4.
        If dv.Count > 0 Then m_ProductStockAdjQuantityDPs = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjCost'"
        ' The cost expression is copied as text.
        If dv.Count > 0 Then m_ProductStockAdjCost = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjCostDPs'"
        ' Same rounding as the quantity places. A blank value throws.
        If dv.Count > 0 Then m_ProductStockAdjCostDPs = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        ' The file keys ProductStockAdjQuantityGroup and ProductStockAdjQuantityUoP feed the
        ' ProductStockAdjMultiply fields, so both spellings have to be kept in step when renaming.
        dv.RowFilter = "OptionName='ProductStockAdjQuantityGroup'"
        ' Text comparison, so True in any case gives True, while numbers, including 1, give False.
        If dv.Count > 0 Then m_ProductStockAdjMultiplyGroup = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjQuantityUoP'"
        If dv.Count > 0 Then m_ProductStockAdjMultiplyUoP = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjZeroQuantity'"
        ' The zero, exclude and don't-print flags use the same text comparison.
        If dv.Count > 0 Then m_ProductStockAdjZeroQuantity = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjZeroCost'"
        If dv.Count > 0 Then m_ProductStockAdjZeroCost = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjExclude'"
        If dv.Count > 0 Then m_ProductStockAdjExclude = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductStockAdjDontPrint'"
        If dv.Count > 0 Then m_ProductStockAdjDontPrint = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProjectCreate'"
        ' Same text comparison as the stock adjustment flags, matching the False initialiser when
        ' the option is absent.
        If dv.Count > 0 Then m_ProjectCreate = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "true", True) = 0)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProjectReferenceField'"
        ' The project field names and status are copied as text without validation.
        If dv.Count > 0 Then m_ProjectReferenceField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProjectNameField'"
        If dv.Count > 0 Then m_ProjectNameField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProjectDescriptionField'"
        If dv.Count > 0 Then m_ProjectDescriptionField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProjectStartDateField'"
        If dv.Count > 0 Then m_ProjectStartDateField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProjectEndDateField'"
        If dv.Count > 0 Then m_ProjectEndDateField = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProjectStatus'"
        If dv.Count > 0 Then m_ProjectStatus = dv.Item(0).Item("OptionValue").ToString

        dv = dsConfig.Tables("ConfigValues").DefaultView
        ' The ProductDoNotCheck keys feed the DontCheckExcludeLines and DontCheckDontPrintLines
        ' fields; the file names and field names differ.
        dv.RowFilter = "OptionName='ProductDoNotCheckExclude'"
        ' Plain CBool on the ProductDoNotCheckExclude option.
        If dv.Count > 0 Then m_DontCheckExcludeLines = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductDoNotCheckDontPrint'"
        ' Plain CBool on the ProductDoNotCheckDontPrint option.
        If dv.Count > 0 Then m_DontCheckDontPrintLines = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageTaxCodeSales'"
        ' Unguarded CInt, so blank text throws, although the import writes 1 for a blank legacy
        ' value.
        If dv.Count > 0 Then m_DocumentCarriageTaxCodeSales = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageTaxCodeSalesSage'"
        ' Each Sage flag in this group uses plain CBool.
        If dv.Count > 0 Then m_DocumentCarriageTaxCodeSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageNominalCodeSales'"
        ' The nominal code stays text.
        If dv.Count > 0 Then m_DocumentCarriageNominalCodeSales = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageNominalCodeSalesSage'"
        If dv.Count > 0 Then m_DocumentCarriageNominalCodeSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageDepartmentCodeSales'"
        ' Unguarded CInt for the carriage department.
        If dv.Count > 0 Then m_DocumentCarriageDepartmentCodeSales = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageDepartmentCodeSalesSage'"
        If dv.Count > 0 Then m_DocumentCarriageDepartmentCodeSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentSettlementDueDaysDefaultSales'"
        ' Unguarded CInt for the settlement days.
        If dv.Count > 0 Then m_DocumentSettlementDueDaysDefaultSales = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentSettlementDueDaysDefaultSalesSage'"
        If dv.Count > 0 Then m_DocumentSettlementDueDaysDefaultSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentGlobalNominalCodeDefaultSales'"
        ' The global nominal code is copied as text, and the import may have stored it blank.
        If dv.Count > 0 Then m_DocumentGlobalNominalCodeDefaultSales = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentGlobalNominalCodeDefaultSalesSage'"
        If dv.Count > 0 Then m_DocumentGlobalNominalCodeDefaultSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentGlobalTaxCodeDefaultSales'"
        ' Unguarded CInt for the global tax code.
        If dv.Count > 0 Then m_DocumentGlobalTaxCodeDefaultSales = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentGlobalTaxCodeDefaultSalesSage'"
        If dv.Count > 0 Then m_DocumentGlobalTaxCodeDefaultSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='GlobalDepartmentCodeSales'"
        ' GlobalDepartmentCodeSales is set from the file only, with no import mapping.
        If dv.Count > 0 Then m_GlobalDepartmentCodeSales = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='GlobalDepartmentCodeSalesSage'"
        If dv.Count > 0 Then m_GlobalDepartmentCodeSalesSage = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageTaxCodePurchase'"
        ' The purchase integer options use unguarded CInt like the sales ones.
        If dv.Count > 0 Then m_DocumentCarriageTaxCodePurchase = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageNominalCodePurchase'"
        If dv.Count > 0 Then m_DocumentCarriageNominalCodePurchase = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentCarriageDepartmentCodePurchase'"
        ' Unguarded CInt for the purchase carriage department.
        If dv.Count > 0 Then m_DocumentCarriageDepartmentCodePurchase = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='DocumentSettlementDueDaysDefaultPurchase'"
        If dv.Count > 0 Then m_DocumentSettlementDueDaysDefaultPurchase = CInt(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='GlobalDepartmentCodePurchase'"
        ' GlobalDepartmentCodePurchase has no import mapping.
        If dv.Count > 0 Then m_GlobalDepartmentCodePurchase = CInt(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='POCostPriceFromCostModifier'"
        ' Kept as a Boolean here, while its property hands it out as an Integer.
        If dv.Count > 0 Then m_POCostPriceFromCostModifier = CBool(dv.Item(0).Item("OptionValue").ToString)

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductWizardGroupHeader'"
        ' Plain CBool for the wizard group header flag.
        If dv.Count > 0 Then m_ProductWizardGroupHeader = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductWizardLoadDepartment'"
        ' Plain CBool for the wizard department flag.
        If dv.Count > 0 Then m_ProductWizardLoadDepartment = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        ' The AdvWizProdUpdate keys feed the ProductWizardUpdate properties; the file names and
        ' property names differ.
        dv.RowFilter = "OptionName='AdvWizProdUpdateEnabled'"
        If dv.Count > 0 Then m_ProductWizardUpdateEnabled = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='AdvWizProdUpdateFields'"
        ' The update fields and values are copied as single text values.
        If dv.Count > 0 Then m_ProductWizardUpdateFields = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='AdvWizProdUpdateValues'"
        If dv.Count > 0 Then m_ProductWizardUpdateValues = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='AdvWizProdUpdateAppend'"
        If dv.Count > 0 Then m_ProductWizardUpdateAppend = dv.Item(0).Item("OptionValue").ToString
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='AdvWizProdUpdateAppendSep'"
        ' The separator is copied as text, and a blank option gives an empty string.
        If dv.Count > 0 Then m_ProductWizardUpdateAppendSep = dv.Item(0).Item("OptionValue").ToString

        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustomerWizardLoadDepartment'"
        ' Plain CBool for the customer wizard department flag.
        If dv.Count > 0 Then m_CustomerWizardLoadDepartment = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='ProductWizardLoadSupplier'"
        ' Read among the customer wizard options. The lookup order has no effect, because each
        ' filter is reset.
        If dv.Count > 0 Then m_ProductWizardLoadSupplier = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustomerWizardDefaultTermsAgreed'"
        ' Plain CBool for the terms flag.
        If dv.Count > 0 Then m_CustomerWizardDefaultTermsAgreed = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='CustomerWizardCalcTaxCode'"
        ' Plain CBool for the tax code calculation flag.
        If dv.Count > 0 Then m_CustomerWizardCalcTaxCode = CBool(dv.Item(0).Item("OptionValue").ToString)
        dv = dsConfig.Tables("ConfigValues").DefaultView
        dv.RowFilter = "OptionName='SupplierWizardLoadDepartment'"
        ' The last single option read before the override loop.
        If dv.Count > 0 Then m_SupplierWizardLoadDepartment = CBool(dv.Item(0).Item("OptionValue").ToString)

        ' Index 0 reads the options ending 01 and index 4 those ending 05, because (index +
        ' 1).ToString("00") pads to two digits.
        For index As Integer = 0 To pcintNumOverrideFields

            ' For index 2, for example, the filter becomes
            ' OptionName='OverrideHeaderFieldPurchase03'.
            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideHeaderFieldPurchase" & (index + 1).ToString("00") & "'"
            ' An absent option leaves the slot Nothing rather than an empty string.
            If dv.Count > 0 Then m_OverrideHeaderFieldsPurchase(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideHeaderValuePurchase" & (index + 1).ToString("00") & "'"
            ' The value paired with the field at the same index.
            If dv.Count > 0 Then m_OverrideHeaderValuesPurchase(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideHeaderBlankPurchase" & (index + 1).ToString("00") & "'"
            ' Blank flags are True only for the text True in any letter case. 1, Yes or an empty
            ' value all give False, unlike the CBool options above, where any nonzero number
            ' counts as True.
            If dv.Count > 0 Then m_OverrideHeaderBlanksPurchase(index) = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "True", True) = 0)

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideItemFieldPurchase" & (index + 1).ToString("00") & "'"
            ' Item overrides use the same numbering as header overrides.
            If dv.Count > 0 Then m_OverrideItemFieldsPurchase(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideItemValuePurchase" & (index + 1).ToString("00") & "'"
            If dv.Count > 0 Then m_OverrideItemValuesPurchase(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideItemBlankPurchase" & (index + 1).ToString("00") & "'"
            ' Same True-only text test as the header blank flags.
            If dv.Count > 0 Then m_OverrideItemBlanksPurchase(index) = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "True", True) = 0)

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideHeaderFieldSales" & (index + 1).ToString("00") & "'"
            ' Sales overrides mirror the purchase ones, with Sales in place of Purchase in each
            ' key.
            If dv.Count > 0 Then m_OverrideHeaderFieldsSales(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideHeaderValueSales" & (index + 1).ToString("00") & "'"
            If dv.Count > 0 Then m_OverrideHeaderValuesSales(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideHeaderBlankSales" & (index + 1).ToString("00") & "'"
            ' Same True-only text test for the sales header blank flags.
            If dv.Count > 0 Then m_OverrideHeaderBlanksSales(index) = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "True", True) = 0)

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideItemFieldSales" & (index + 1).ToString("00") & "'"
            If dv.Count > 0 Then m_OverrideItemFieldsSales(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideItemValueSales" & (index + 1).ToString("00") & "'"
            If dv.Count > 0 Then m_OverrideItemValuesSales(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='OverrideItemBlankSales" & (index + 1).ToString("00") & "'"
            ' Same True-only text test for the sales item blank flags.
            If dv.Count > 0 Then m_OverrideItemBlanksSales(index) = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "True", True) = 0)

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='AdvWizOverProdField" & (index + 1).ToString("00") & "'"
            ' The product wizard override keys use AdvWizOverProd with the same two-digit suffix.
            If dv.Count > 0 Then m_AdvWizOverProdFields(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='AdvWizOverProdValue" & (index + 1).ToString("00") & "'"
            If dv.Count > 0 Then m_AdvWizOverProdValues(index) = dv.Item(0).Item("OptionValue").ToString

            dv = dsConfig.Tables("ConfigValues").DefaultView
            dv.RowFilter = "OptionName='AdvWizOverProdBlank" & (index + 1).ToString("00") & "'"
            ' Same True-only text test, so a stored 1 leaves the slot False.
            If dv.Count > 0 Then m_AdvWizOverProdBlanks(index) = (String.Compare(dv.Item(0).Item("OptionValue").ToString, "True", True) = 0)

        Next

        ' Every path that does not throw returns True, so callers learn of a failure only from the
        ' exception.
        Return True

    End Function

    ''' <summary>
    ''' Reads cit_doc.xml and copies the active row matching strDocType and strDocStatus into the
    ''' document fields. Returns True whether or not a row matched; m_DocTypeOK carries the match.
    ''' </summary>
    Private Function GetDocumentSettingsInfo(ByRef strFilePath As String, ByVal strDocType As String, ByVal strDocStatus As String) As Boolean

        ' Set False first, but the function ends only through Return True or an exception.
        GetDocumentSettingsInfo = False

        Dim dsDoc As New DataSet

        ' Only this existence check decides between reading and returning early. A present file
        ' with no Document table throws in the loop below.
        If File.Exists(strFilePath) Then
            ' ReadSchema keeps the column types stored in the file, which the row lookups below
            ' rely on.
            dsDoc.ReadXml(strFilePath, XmlReadMode.ReadSchema)
            ' m_ds is replaced only when the file exists. From then on DS returns the document
            ' DataSet, and GetOption or SetOption find ConfigValues only if cit_doc.xml holds that
            ' table.
            m_ds = dsDoc
        Else
            ' With no document file there is no row to match, and DocTypeOK stays False.
            Return True
        End If

        ' The scan does not stop at a match, so when several active rows fit, the last one sets
        ' the fields. Document type and starting status compare without regard to letter case.
        For Each dr As DataRow In dsDoc.Tables("Document").Rows
            ' And does not short-circuit, so all three tests run on every row. The file must hold
            ' a Document table with these columns, or the loop throws.
            If ((StrComp(dr("QWDocumentType").ToString, strDocType, CompareMethod.Text) = 0 And StrComp(dr("QWStartingStatus").ToString, strDocStatus, CompareMethod.Text) = 0) And dr("Active") = True) Then
                ' Stays True once set. Later rows that do not match leave it unchanged.
                m_DocTypeOK = True
                ' The caller's spelling is kept rather than the row's, since the match ignores
                ' case.
                m_DocType = strDocType
                ' Copied as text, and a null becomes an empty string.
                m_DestinationDocType = dr("DestinationDocType").ToString
                ' The caller's spelling is kept, like DocType above.
                m_StatusStart = strDocStatus
                ' Copied as text from QWEndingStatus.
                m_StatusEnd = dr("QWEndingStatus").ToString
                m_ChangeSign = dr("ChangeSign").ToString
                ' A null address becomes an empty string, in line with the String.Empty
                ' initialiser.
                m_SageAddress = dr("Address").ToString
                m_SageDelAddress = dr("DeliveryAddress").ToString
                ' CBool on these six flags throws on a blank value, so a matched row needs all of
                ' them set.
                m_StopExcludeLines = CBool(dr("StopExclude").ToString)
                ' Each of the six flags uses plain CBool on the row text.
                m_StopDontPrintLines = CBool(dr("StopDontPrint").ToString)
                m_TransferCommentLines = CBool(dr("TransferCommentLines").ToString)
                m_TransferGroupHeaderLines = CBool(dr("TransferGroupHeaderLines").ToString)
                m_TransferHeaderLines = CBool(dr("TransferHeaderLines").ToString)
                m_TransferPODocComments = CBool(dr("TransferPODocComments").ToString)
                ' Blank notes fall back to &QWDH_DocNo and &QWDH_DocName, the same defaults the
                ' Access import writes for blank legacy notes. Notes 3 stays empty.
                m_MacroSalesNotes01 = IIf(String.IsNullOrEmpty(dr("SalesDocumentNotes01").ToString), "&QWDH_DocNo", dr("SalesDocumentNotes01").ToString)
                m_MacroSalesNotes02 = IIf(String.IsNullOrEmpty(dr("SalesDocumentNotes02").ToString), "&QWDH_DocName", dr("SalesDocumentNotes02").ToString)
                m_MacroSalesNotes03 = IIf(String.IsNullOrEmpty(dr("SalesDocumentNotes03").ToString), "", dr("SalesDocumentNotes03").ToString)
                ' A blank reference stays empty, so the field text is stored whichever branch IIf
                ' takes.
                m_SalesDocRef = IIf(String.IsNullOrEmpty(dr("SalesDocRef").ToString), "", dr("SalesDocRef").ToString)
                m_MacroPurchaseNotes01 = IIf(String.IsNullOrEmpty(dr("PurchaseDocumentNotes01").ToString), "&QWDH_DocNo", dr("PurchaseDocumentNotes01").ToString)
                m_MacroPurchaseNotes02 = IIf(String.IsNullOrEmpty(dr("PurchaseDocumentNotes02").ToString), "&QWDH_DocName", dr("PurchaseDocumentNotes02").ToString)
                m_MacroPurchaseNotes03 = IIf(String.IsNullOrEmpty(dr("PurchaseDocumentNotes03").ToString), "", dr("PurchaseDocumentNotes03").ToString)
                m_PurchaseDocRef = IIf(String.IsNullOrEmpty(dr("PurchaseDocRef").ToString), "", dr("PurchaseDocRef").ToString)
                m_Comment1Field = IIf(String.IsNullOrEmpty(dr("Comment1Field").ToString), "", dr("Comment1Field").ToString)
                ' Same blank-to-blank handling as the first comment field.
                m_Comment2Field = IIf(String.IsNullOrEmpty(dr("Comment2Field").ToString), "", dr("Comment2Field").ToString)
            End If
        Next dr

        ' Returned whether or not a row matched, so DocTypeOK is the only signal of a match.
        Return True

    End Function

    ''' <summary>
    ''' Loads m_sConfigFileName into m_ds. A missing file is not an error: an empty ConfigValues
    ''' table with two string columns is created, so SetOption and Store can build a new file. The
    ''' function returns True or throws, and a read failure comes back as an ApplicationException
    ''' naming the file.
    ''' </summary>
    Protected Function GetData() As Boolean

        ' Any failure in the block is rewrapped below with the file name in the message.
        Try

            GetData = False

            ' A fresh DataSet is built on each call, so in-memory changes not yet written by Store
            ' are dropped if GetData runs again.
            m_ds = New DataSet("Config")

            ' A missing file is the only branch that builds the table by hand. An existing file
            ' supplies its own tables and schema.
            If File.Exists(m_sConfigFileName) Then
                ' ReadSchema takes column types from the file, and the file must contain
                ' ConfigValues for GetOption and SetOption to work.
                m_ds.ReadXml(m_sConfigFileName, XmlReadMode.ReadSchema)
            Else
                Dim oValues As DataTable

                oValues = New DataTable("ConfigValues")
                ' Both columns are strings, so a non-string value passed in later, such as a
                ' Boolean from a CheckBox, is stored as its text.
                oValues.Columns.Add("OptionName", System.Type.GetType("System.String"))
                oValues.Columns.Add("OptionValue", System.Type.GetType("System.String"))
                ' The new table is added to the DataSet named Config, so Store writes both the
                ' table and its schema.
                m_ds.Tables.Add(oValues)
            End If

            ' Set before the return so Initialised reflects a successful load, including an empty
            ' new table.
            m_Initialised = True

            GetData = True

        Catch ex As Exception
            ' The message of the caught exception is kept in the text, and the file name shows
            ' which load failed.
            Throw New System.ApplicationException("An error occurred while getting the configuration settings from the file '" & m_sConfigFileName & "'." & vbNewLine & vbNewLine & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Returns the value of the first row named OptionName, or an empty string when none matches,
    ''' so a missing option and a blank one look the same to callers. The name is placed inside
    ''' single quotes in a RowFilter expression, so it must not contain a quote character; one that
    ''' does raises an error, reported as an ApplicationException.
    ''' </summary>
    Public Function GetOption(ByRef OptionName As String) As String

        Try

            ' Stays empty when no row matches, so a missing option reads as an empty string.
            GetOption = ""

            Dim dv As DataView

            ' After the three-argument constructor m_ds may hold the document DataSet. Then
            ' ConfigValues is missing, and this lookup throws inside the Try.
            dv = m_ds.Tables("ConfigValues").DefaultView
            ' For example, GetOption with EmailPort sets the filter OptionName='EmailPort'. The
            ' filter stays on the shared view until the next lookup changes it.
            dv.RowFilter = "OptionName='" & OptionName & "'"
            ' Only the first matching row is read, so a duplicate name later in the table is never
            ' seen.
            If dv.Count > 0 Then GetOption = dv.Item(0).Item("OptionValue").ToString


        Catch ex As Exception

            ' The wrapped message includes the option name to show which lookup failed.
            Throw New System.ApplicationException("An error occurred while retreiving config value '" & OptionName & "'." & vbNewLine & vbNewLine & ex.Message)

        End Try


    End Function

    ''' <summary>
    ''' Updates the first row with this name, or appends a new row, in memory only; Store writes the
    ''' change out. It returns True or throws. A non-string argument, as SetOptions passes, is
    ''' converted to text on the way in: a checked box becomes True, and a NumericUpDown value of 5
    ''' becomes 5.
    ''' </summary>
    Public Function SetOption(ByRef OptionName As String, ByRef OptionValue As String) As Boolean

        Try

            ' Set False first, then True after the write, but any failure throws, so callers see
            ' True or an exception.
            SetOption = False

            Dim dv As DataView
            dv = m_ds.Tables("ConfigValues").DefaultView
            ' A name containing a single quote breaks the filter expression, and the call throws
            ' an ApplicationException.
            dv.RowFilter = "OptionName='" & OptionName & "'"
            ' Only the first match is updated. GetOption also reads the first match, so later
            ' duplicates do not affect what callers see.
            If dv.Count > 0 Then
                ' Writing through the view row changes the table row, and the column type from the
                ' file decides how the value is stored.
                dv.Item(0).Item("OptionValue") = OptionValue
            Else
                ' A new row goes to the end of the table, so Store writes new options after those
                ' already loaded from the file.
                Dim drA As DataRow = m_ds.Tables("ConfigValues").NewRow
                drA.Item("OptionName") = OptionName
                drA.Item("OptionValue") = OptionValue
                m_ds.Tables("ConfigValues").Rows.Add(drA)
            End If

            ' Reached only when the write succeeded.
            SetOption = True

        Catch ex As Exception

            ' The message includes both the option name and the value being set.
            Throw New System.ApplicationException("An error occurred while setting config value '" & OptionName & "' to '" & OptionValue & "'." & vbNewLine & vbNewLine & ex.Message)

        End Try

    End Function

    ''' <summary>
    ''' Checks a stored or entered value against the data type named in a tag. Boolean accepts True
    ''' or False in any case, or any number. Date uses IsDate. Integer and Single both use
    ''' IsNumeric, so 2.5 passes as an Integer. String accepts anything, even an empty value. An
    ''' unknown type name returns False, so such a tag never saves and always loads its default.
    ''' </summary>
    Protected Function ValidateValue(ByRef sDataType As String, ByRef oValue As Object) As Boolean

        ' Stays False for any type name outside the four cases below.
        ValidateValue = False

        Select Case sDataType
            Case "Boolean"
                ' String.IsNullOrEmpty receives oValue as an Object converted to text at run time,
                ' so a CheckBox Boolean becomes True or False and passes. Example: 1 passes
                ' through IsNumeric, while Yes fails all three tests.
                If (Not (String.IsNullOrEmpty(oValue)) AndAlso (IsNumeric(oValue) Or (String.Compare(System.Boolean.FalseString, oValue.ToString, True) = 0) Or (String.Compare(System.Boolean.TrueString, oValue.ToString, True) = 0))) Then ValidateValue = True
            Case "Date"
                ' IsDate accepts text that parses as a date under the current culture's formats.
                If Not (String.IsNullOrEmpty(oValue)) AndAlso IsDate(oValue) Then ValidateValue = True
            Case "Integer", "Single"
                ' Example: 2.5 and -3 both pass, while abc and an empty value fail.
                If Not (String.IsNullOrEmpty(oValue)) AndAlso IsNumeric(oValue) Then ValidateValue = True
            Case "String"
                ' Any value passes, so an empty TextBox with a String tag clears the stored
                ' option.
                ValidateValue = True
        End Select

    End Function

    ''' <summary>
    ''' Copies each tagged control on coll into the options, in memory only until Store runs. Only
    ''' the direct children of coll are visited, so controls inside a GroupBox or Panel need their
    ''' own call with that container. A value that fails ValidateValue is skipped without notice,
    ''' and the stored option keeps its old value. Every tag needs at least OptionName,DataType; a
    ''' shorter tag throws.
    ''' </summary>
    Public Function SetOptions(ByRef coll As System.Windows.Forms.Control) As Boolean

        Try

            ' Starts True and becomes False only if SetOption returns False. SetOption returns
            ' True or throws, so the result is True unless an exception is raised.
            SetOptions = True

            ' ctl is typed Object, so every member access below is late-bound and needs Option
            ' Strict off.
            For Each ctl As Object In coll.Controls

                Dim sValue As Object

                ' Controls with no Tag are skipped. The test and the property reads below are
                ' late-bound, since ctl is typed Object.
                If Not (String.IsNullOrEmpty(ctl.Tag)) Then

                    ' Types are matched by exact class name. A control derived from TextBox,
                    ' CheckBox or another listed type falls to Case Else and stops the whole call.
                    Select Case ctl.GetType.Name
                        Case "CheckBox", "RadioButton"
                            ' Checked gives a Boolean, which SetOption stores as the text True or
                            ' False.
                            sValue = ctl.Checked
                        ' A ComboBox saves its displayed Text, not a selected value.
                        Case "ComboBox", "Label", "TextBox"
                            ' Text is stored as it stands, including an empty string.
                            sValue = ctl.Text
                        Case "NumericUpDown"
                            ' Value is a Decimal, converted to text when passed to SetOption.
                            sValue = ctl.Value
                        Case Else
                            ' Any other exact class name stops the loop, so controls after this
                            ' one are not saved.
                            Throw New System.ApplicationException("Set Options could not find type for Control '" & ctl.Name & "', Type '" & ctl.GetType.ToString & "'.")
                    End Select

                    ' Split on commas. A default value containing a comma keeps only the part
                    ' before it.
                    Dim sBits() As String = Split(ctl.Tag, ",")

                    ' Validation runs on the control's own value. For example, an empty TextBox
                    ' with an Integer tag is skipped, while the same box with a String tag clears
                    ' the option.
                    If (ValidateValue(sBits(pcTagSplitDataType), sValue)) Then
                        ' Index 0 of the tag is the option name. Passing a non-String value ByRef
                        ' hands SetOption a converted copy, so sValue itself is not changed.
                        If Not SetOption(sBits(pcTagSplitOptionName), sValue) Then SetOptions = False
                    End If

                End If

            Next

        Catch ex As Exception

            ' Set before the throw, but the exception replaces the return, so callers see only the
            ' exception.
            SetOptions = False
            ' The message names the container through coll.Name and keeps the inner message after
            ' a blank line.
            Throw New System.ApplicationException("An error occurred while setting the config values from '" & coll.Name & "'." & vbNewLine & vbNewLine & ex.Message)

        End Try

    End Function

    ''' <summary>
    ''' Loads options into the tagged direct children of coll. Returns True when at least one tagged
    ''' control was found, and False when none were.
    ''' </summary>
    Public Function GetOptions(ByRef coll As System.Windows.Forms.Control) As Boolean

        Try

            ' Stays False until a tagged control is filled.
            GetOptions = False

            ' Only direct children are visited, as in SetOptions, so nested containers need their
            ' own call.
            For Each ctl As Object In coll.Controls

                If Not (String.IsNullOrEmpty(ctl.Tag)) Then

                    ' Same OptionName,DataType,DefaultValue layout as SetOptions. A tag needs all
                    ' three parts here, since the default value is read whenever validation fails.
                    Dim sBits() As String = Split(ctl.Tag, ",")

                    ' A missing option comes back as an empty string. For a String tag that passes
                    ' ValidateValue, so the control is cleared rather than given the tag default.
                    ' For other types the empty value fails validation and the default is used.
                    Dim sValue As String = GetOption(sBits(pcTagSplitOptionName))
                    ' The type name at index 1 decides which ValidateValue rule applies to the
                    ' stored text.
                    Dim sType As String = sBits(pcTagSplitDataType)

                    ' Matched by exact class name as in SetOptions, so the two lists must stay in
                    ' step for a control to load what it saved.
                    Select Case ctl.GetType.Name
                        Case "CheckBox", "RadioButton"
                            If Not (ValidateValue(sType, sValue)) Then
                                ' The tag default goes through Boolean.Parse, so it must read True
                                ' or False. A stored value goes through CBool, which also takes
                                ' numbers, so a stored 0 loads as unchecked and 1 as checked.
                                ctl.Checked = Boolean.Parse(sBits(pcTagSplitDefaultValue))
                            Else
                                ' When the tag's type is Boolean, ValidateValue has already
                                ' ensured CBool accepts the text. For RadioButtons with AutoCheck,
                                ' setting Checked to True unchecks the others in the same
                                ' container, so the last control set True stays checked.
                                ctl.Checked = CBool(sValue)
                            End If
                        Case "ComboBox", "Label", "TextBox"
                            If Not (ValidateValue(sType, sValue)) Then
                                ' The default is used as raw text, including an empty string when
                                ' the tag ends with a comma.
                                ctl.Text = sBits(pcTagSplitDefaultValue)
                            Else
                                ' Stored text is shown as it stands.
                                ctl.Text = sValue
                            End If
                        Case "NumericUpDown"
                            If Not (ValidateValue(sType, sValue)) Then
                                ' Integer.Parse needs whole-number text in the tag default. A
                                ' stored value is converted to Decimal on assignment, and a value
                                ' outside the control's Minimum and Maximum throws
                                ' ArgumentOutOfRangeException.
                                ctl.Value = Integer.Parse(sBits(pcTagSplitDefaultValue))
                            Else
                                ' The stored text is converted to Decimal at run time, and Integer
                                ' and Single tags both reach here once IsNumeric passes.
                                ctl.Value = sValue
                            End If
                        Case Else
                            ' An unlisted control type stops the loop, leaving later controls
                            ' unloaded.
                            Throw New System.ApplicationException("Get Options could not find type for Control '" & ctl.Name & "', Type '" & ctl.GetType.ToString & "'.")
                    End Select

                    ' Set only after the control was filled, so a control that throws does not
                    ' count.
                    GetOptions = True

                End If

            Next

        Catch ex As Exception

            ' The message names the container, and the inner message after the blank line names
            ' the control or option at fault.
            Throw New System.ApplicationException("An error occurred while setting the config values from '" & coll.Name & "'." & vbNewLine & vbNewLine & ex.Message)

        End Try

    End Function

    ''' <summary>
    ''' Writes to the file name last loaded or stored.
    ''' </summary>
    Public Function Store() As Boolean

        ' Passes the field ByRef, so Store assigns it back to itself. When the field is Nothing,
        ' as after the folder constructors, WriteXml fails and an ApplicationException is raised.
        Store = Store(m_sConfigFileName)

    End Function

    ''' <summary>
    ''' Writes m_ds with its schema, replacing any existing file. The name is remembered before the
    ''' write, so a later Store without arguments targets it even if this write threw.
    ''' </summary>
    Public Function Store(ByRef sConfigFileName As String) As Boolean

        Try

            ' Set False first, then True after the write, but a failure throws, so callers see
            ' True or an exception.
            Store = False

            ' The name is stored before the write, so the next Store without arguments targets it.
            m_sConfigFileName = sConfigFileName

            ' WriteSchema embeds the schema so that GetData, GetSettingsInfo and
            ' GetDocumentSettingsInfo, which all read with ReadSchema, get the same column types
            ' back.
            m_ds.WriteXml(sConfigFileName, XmlWriteMode.WriteSchema)

            ' Reached only when WriteXml finished without an exception.
            Store = True

        Catch ex As Exception

            ' Unlike the read errors, this message does not include the file name, so the inner
            ' message is the only detail about the failure.
            Throw New System.ApplicationException("An error occurred while writing the configuration settings to the file." & vbNewLine & vbNewLine & ex.Message)

        End Try

    End Function

End Class
End Namespace
