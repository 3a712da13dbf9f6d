''' <summary>
''' tblLanguage.LanguageCode. The member name is the language's ISO code (LanguageISOCode) and
''' names its folder in file paths, e.g. "ENG/Location/".
''' </summary>
Public Enum LanguageCode
    ENG = 1
    CHI = 2
End Enum

''' <summary>
''' tblVirtualProduct.ProductCode. 0 is no product: GetProductType gives it when no row matches.
''' </summary>
Public Enum ProductType
    VO = 1
    MR = 2
    Office = 3
    SO = 4
    Address = 5
    Comms = 6
    DayOffice = 7
    Training = 8
    Productivity = 9
    OtherServices = 10
    OtherPackages = 11
    MeetingRoom = 12
    Communicaiton = 13
    VirutalPlutimun = 14
    Boardroom = 15
    TypeAndService = 16
End Enum

''' <summary>
''' tblTransport.TransportID.
''' </summary>
Public Enum TransportType
    Airport = 1
    Trains = 2
    Bus = 3
    Ferry = 4
    Tram = 5
    OTHERS = 6
    TrainBus = 7
    Taxi = 8
End Enum

''' <summary>
''' tblCorporateGovFile.ContentType, in the order of the editor's combo (first item is 1).
''' </summary>
Public Enum CorpGovContentType
    MarketAnnouncements = 1
    AnnualReports = 2
    ResultsPresentations = 3
End Enum

''' <summary>
''' tblEnquiry.ContactMethod.
''' </summary>
Public Enum ContactMethod
    Email = 1
    Phone = 2
End Enum

''' <summary>
''' tblLocationFacility.FacilityTypeID: the service, meeting-room and technology lists of a location.
''' </summary>
Public Enum LocationFacilityType
    Service = 1
    MeetingRoom = 2
    Technology = 3
End Enum

''' <summary>
''' tblEnquiry.EnquiryTypeID (a contact-us enquiry is type 1).
''' </summary>
Public Enum EnquiryType
    General = 1
End Enum

''' <summary>
''' tblCityOnDomain.OfficeType.
''' </summary>
Public Enum OfficeType
    SERVICED_OFFICE = 1
    VIRTUAL_OFFICE = 2
End Enum

''' <summary>
''' tblMyInterest.MyInterestType.
''' </summary>
Public Enum MyInterestType
    Product = 1
End Enum

''' <summary>
''' tblLocation.MappingType: the Google map view a location's map opens in.
''' </summary>
Public Enum GoogleMapType
    Normal = 1
    Satellite = 2
    Hybrid = 3
End Enum

''' <summary>
''' tblWebDomain.WebSiteType. Content is copied only between domains of one type.
''' </summary>
Public Enum WebSiteType
    Standard = 1
End Enum

''' <summary>
''' tblWebDomain.DomainCode of the domains named in code.
''' </summary>
Public Enum Domain
    Brivitix = 3
    IxraLin = 4
End Enum
