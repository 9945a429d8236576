' Enumerations hidden from COM that name line types, line attributes, document kinds, registration
' kinds, and sdo-prefixed document, item, discount and stock-transaction codes, with the line
' enums built on power-of-two values.
Imports System.Runtime.InteropServices

Namespace ConnectIt_Configuration
<ComVisible(False)> _
Public Enum hitLineType
    ''' <summary>
    ''' Unsupported (-1) and ExtraProductInfo (10001) have no counterpart in qwLineType, and the
    ''' other members share their names and values with it.
    ''' </summary>
    Unsupported = -1
    ProductService = 1
    ''' <summary>
    ''' Comment has no explicit value, so it takes 2, one more than ProductService.
    ''' </summary>
    Comment
    SubTotal = 4
    GroupHeader = 8
    RunningSubTotal = 16
    PercentDiscount = 64
    PercentCharge = 128
    Header = 256
    ExtraProductInfo = 10001
End Enum
<ComVisible(False)> _
Public Enum hitLineAttribute
    ''' <summary>
    ''' Each attribute is a separate bit, so a line can carry several: HidePrice Or DontPrint gives
    ''' 6, and (value And 4) &lt;&gt; 0 tests for DontPrint.
    ''' </summary>
    Exclude = 1
    HidePrice = 2
    DontPrint = 4
    SubItem = 8
    Option_ = 16
    AlternatePriceOverridden = 32
    PrintPicture = 64
End Enum
<ComVisible(False)> _
Public Enum qwLineType
    ProductService = 1
    Comment = 2
    SubTotal = 4
    GroupHeader = 8
    RunningSubTotal = 16
    PercentDiscount = 64
    PercentCharge = 128
    Header = 256
End Enum
<ComVisible(False)> _
Public Enum qwLineAttribute
    Exclude = 1
    HidePrice = 2
    DontPrint = 4
    SubItem = 8
    Option_ = 16
    AlternatePriceOverridden = 32
    PrintPicture = 64
End Enum
<ComVisible(False)> _
Public Enum hitDocType
    SalesOrder
    SalesCredit
    ProductInvoice
    ProductCredit
    ServiceInvoice
    ServiceCredit
End Enum
<ComVisible(False)> _
Public Enum hitRegistrationType
    System
    Processor
    HDD
    BIOS
End Enum
<ComVisible(False)> _
Public Enum sageDocType
    sdoProductInvoice
    sdoSopInvoice
    sdoServiceInvoice
    sdoProductCredit
    sdoServiceCredit
    sdoProductProforma
    sdoProductQuotation
    sdoServiceProforma
    sdoServiceQuotation
    sdoSopQuote
    ''' <summary>
    ''' The members above count up from 0 to sdoSopQuote = 9, and the explicit 11 leaves 10 unnamed.
    ''' </summary>
    sdoSopProforma = 11
End Enum
<ComVisible(False)> _
Public Enum sageItemType
    sdoStockItem
    sdoNonStockItem
    sdoSServiceItem
End Enum
<ComVisible(False)> _
Public Enum sageDiscountType
    sdoNoDiscount
    sdoValueDiscount
    sdoQtyDiscountA
    sdoQtyDiscountB
    sdoQtyDiscountC
    sdoQtyDiscountD
    sdoQtyDiscountE
End Enum
<ComVisible(False)> _
Public Enum sageStockTransType
    ''' <summary>
    ''' Numbering starts at 1, so sdoWO is 10 and 0 has no name.
    ''' </summary>
    sdoAI = 1
    sdoAO
    sdoGI
    sdoGO
    sdoMI
    sdoMO
    sdoGR
    sdoDI
    sdoDO
    sdoWO
End Enum
End Namespace
