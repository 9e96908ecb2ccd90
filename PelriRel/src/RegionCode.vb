''' <summary>
''' The product regions. The numbers agree with the data markets (US = 1, Canada = 2); USA and
''' United_States are other names of US.
''' </summary>
Public Enum RegionCode As Byte
    None = 0
    US = 1
    USA = US
    United_States = US
    Canada = 2
    UK = 3
    Australia = 4
    NewZealand = 5
End Enum

''' <summary>The product tiers a primary product is sold in.</summary>
Public Enum ProductTier
    None = 0
    Standard = 1
    Premium = 2
    Elite = 3
End Enum

''' <summary>The products that ask the login service for updates.</summary>
Public Enum ProductType
    None = 0
    OptionsAnalyzerPro = 1
End Enum
