''' <summary>
''' Gives each Express base product variant an explicit, non-sequential product type ID.
''' </summary>
Public Enum ExpressBaseProductTypeId
    VVExpress = 3 '<-- VVExpress
    VVExpressCA = 391 '<-- VVExpressCA
    VVExpressUSAndCA = 392
    VVExpressEU = 476
    VVExpressUK = 511
    VVExpressAU = 570
    VVExpressSA = 632
    VVExpressHK = 681
End Enum
