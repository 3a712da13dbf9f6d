''' <summary>
''' The kinds of cached content. Each value is stored as DataType in tblDataVersion.
''' </summary>
Public Enum CacheType
    Contents = 1
    Locations = 2
    Products
    CorporateGov
    SmartOffice
    BusinessService
End Enum
