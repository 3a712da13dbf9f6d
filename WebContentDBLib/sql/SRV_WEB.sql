-- SRV_WEB: the web content catalogue (WebContentDB.ConnectionString; the adapters' ConnectionString and
-- SRV_WEBConnectionString settings). Tables, views and procedures named by the TableAdapters and by
-- WebContentDB's own SQL, then the seed rows the editor and the web site need to start.

-- ---------------------------------------------------------------------------------------------
-- Version counters (one row each) and published versions
-- ---------------------------------------------------------------------------------------------
CREATE TABLE dbo.tblContentVersion (VersionNo INT NOT NULL);
CREATE TABLE dbo.tblLocationVersion (VersionNo INT NOT NULL);
CREATE TABLE dbo.tblProductVersion (VersionNo INT NOT NULL);
CREATE TABLE dbo.tblCorporateGovFileVersion (VersionNo INT NOT NULL);
CREATE TABLE dbo.tblSmartOfficeVersion (VersionNo INT NOT NULL);
CREATE TABLE dbo.tblBusinessServiceVersion (VersionNo INT NOT NULL);

CREATE TABLE dbo.tblDataVersion (
    VersionNo INT NOT NULL,
    DataType INT NOT NULL,
    Content NVARCHAR(MAX) NULL,
    DomainCode INT NOT NULL,
    DateCreated DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    Comment NVARCHAR(1000) NULL,
    CONSTRAINT PK_tblDataVersion PRIMARY KEY (VersionNo, DataType, DomainCode));
GO

-- ---------------------------------------------------------------------------------------------
-- Languages and web domains
-- ---------------------------------------------------------------------------------------------
CREATE TABLE dbo.tblLanguage (
    LanguageCode SMALLINT NOT NULL,
    LanguageISOCode NVARCHAR(3) NOT NULL,
    DisplayCaption NVARCHAR(50) NOT NULL,
    DisplayURL NVARCHAR(50) NOT NULL,
    Active BIT NOT NULL,
    Description NVARCHAR(20) NOT NULL,
    ContentCode NVARCHAR(2) NOT NULL,
    CONSTRAINT PK_tblLanguage PRIMARY KEY (LanguageCode));

CREATE TABLE dbo.tblWebDomain (
    DomainCode INT NOT NULL,
    URL NVARCHAR(50) NOT NULL,
    CountryCode NVARCHAR(2) NOT NULL,
    RentanixURL NVARCHAR(50) NOT NULL,
    IncEnquiry BIT NOT NULL,
    GoogleAcct NVARCHAR(20) NOT NULL,
    FooterLinkText NVARCHAR(200) NULL,
    Description NVARCHAR(100) NULL,
    Active BIT NOT NULL,
    TitleTag NVARCHAR(200) NULL,
    WebSiteType INT NOT NULL,
    CONSTRAINT PK_tblWebDomain PRIMARY KEY (DomainCode));

CREATE TABLE dbo.tblWebDomainLink (
    DomainCode INT NOT NULL,
    LanguageCode INT NOT NULL,
    CONSTRAINT PK_tblWebDomainLink PRIMARY KEY (DomainCode, LanguageCode));
GO

-- ---------------------------------------------------------------------------------------------
-- Content: pages, tabs, modules, news, footers, fixed meta data
-- ---------------------------------------------------------------------------------------------
CREATE TABLE dbo.tblPage (
    PageID SMALLINT IDENTITY(1,1) NOT NULL,
    PageName NVARCHAR(50) NOT NULL,
    Description NVARCHAR(100) NOT NULL,
    CONSTRAINT PK_tblPage PRIMARY KEY (PageID));

CREATE TABLE dbo.tblPageContent (
    PageID SMALLINT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    DomainCode SMALLINT NOT NULL,
    Description NVARCHAR(100) NOT NULL,
    PageTitle NVARCHAR(500) NOT NULL,
    MetaKeywords NVARCHAR(500) NOT NULL,
    MetaContent NVARCHAR(1000) NOT NULL,
    HeaderDescription NVARCHAR(500) NOT NULL,
    LinkDescription NVARCHAR(100) NOT NULL,
    SEOName NVARCHAR(100) NULL,
    PostbackURL NVARCHAR(100) NULL,
    FooterDescription NVARCHAR(100) NULL,
    CONSTRAINT PK_tblPageContent PRIMARY KEY (PageID, LanguageCode, DomainCode));

CREATE TABLE dbo.tblPageFooterOnDomain (
    PageID INT NOT NULL,
    DomainCode INT NOT NULL,
    LinkDescription NVARCHAR(100) NOT NULL,
    LinkURL NVARCHAR(100) NOT NULL,
    LinkTag NVARCHAR(100) NOT NULL,
    Idx SMALLINT NOT NULL,
    CONSTRAINT PK_tblPageFooterOnDomain PRIMARY KEY (PageID, DomainCode));

CREATE TABLE dbo.tblTab (
    TabID SMALLINT IDENTITY(1,1) NOT NULL,
    PageID SMALLINT NOT NULL,
    Idx SMALLINT NOT NULL,
    Description NVARCHAR(100) NULL,
    TabLinkToPageID SMALLINT NOT NULL,
    Status BIT NOT NULL,
    CONSTRAINT PK_tblTab PRIMARY KEY (TabID));

CREATE TABLE dbo.tblTabContent (
    TabID SMALLINT NOT NULL,
    PageID SMALLINT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    DomainCode SMALLINT NOT NULL,
    TabName NVARCHAR(150) NOT NULL,
    Content NVARCHAR(4000) NULL,
    TabImageFilePath NVARCHAR(100) NOT NULL,
    TabImageAltTag NVARCHAR(500) NULL,
    ContentIncluded BIT NOT NULL,
    TabLinkToPageID SMALLINT NOT NULL,
    ShowTab BIT NOT NULL,
    CONSTRAINT PK_tblTabContent PRIMARY KEY (TabID, PageID, LanguageCode, DomainCode));

CREATE TABLE dbo.tblModule (
    ModuleID SMALLINT IDENTITY(1,1) NOT NULL,
    ModuleName NVARCHAR(50) NOT NULL,
    Description NVARCHAR(100) NOT NULL,
    CONSTRAINT PK_tblModule PRIMARY KEY (ModuleID));

CREATE TABLE dbo.tblModuleItem (
    ModuleID SMALLINT NOT NULL,
    ModuleItemID SMALLINT NOT NULL,
    Description NVARCHAR(100) NOT NULL,
    CONSTRAINT PK_tblModuleItem PRIMARY KEY (ModuleID, ModuleItemID));

CREATE TABLE dbo.tblModuleContent (
    ModuleID SMALLINT NOT NULL,
    ModuleItemID SMALLINT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    DomainCode SMALLINT NOT NULL,
    Content NVARCHAR(4000) NOT NULL,
    CONSTRAINT PK_tblModuleContent PRIMARY KEY (ModuleID, ModuleItemID, LanguageCode, DomainCode));

CREATE TABLE dbo.tblModuleImage (
    ModuleID SMALLINT NOT NULL,
    ModuleImageID SMALLINT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    FilePath NVARCHAR(100) NOT NULL,
    CONSTRAINT PK_tblModuleImage PRIMARY KEY (ModuleID, ModuleImageID, LanguageCode));

CREATE TABLE dbo.tblModuleOnDomain (
    DomainCode INT NOT NULL,
    ModuleID SMALLINT NOT NULL,
    CONSTRAINT PK_tblModuleOnDomain PRIMARY KEY (DomainCode, ModuleID));

CREATE TABLE dbo.tblNews (
    NewsID SMALLINT IDENTITY(1,1) NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    DomainCode INT NOT NULL,
    NewsName NVARCHAR(100) NULL,
    NewsTitle NVARCHAR(100) NULL,
    NewsDescription NVARCHAR(MAX) NULL,
    GreyBoxDescription NTEXT NULL,
    Idx SMALLINT NOT NULL,
    Status BIT NOT NULL,
    CONSTRAINT PK_tblNews PRIMARY KEY (NewsID));

CREATE TABLE dbo.tblMetaFixKeyword (
    MetaKeyID SMALLINT IDENTITY(1,1) NOT NULL,
    DomainCode SMALLINT NOT NULL,
    Name NVARCHAR(50) NOT NULL,
    Content NVARCHAR(50) NOT NULL,
    CONSTRAINT PK_tblMetaFixKeyword PRIMARY KEY (MetaKeyID));
GO

-- ---------------------------------------------------------------------------------------------
-- CMS users, security groups and menus
-- ---------------------------------------------------------------------------------------------
-- The OTIIS user register that view_OTIISCMSUser shows; Password holds MELDATIXEncryption.Encrypt's output.
CREATE TABLE dbo.tblOTIISUser (
    UserID INT IDENTITY(1,1) NOT NULL,
    Username NVARCHAR(50) NOT NULL,
    Firstname NVARCHAR(50) NOT NULL,
    Lastname NVARCHAR(50) NULL,
    Title NVARCHAR(50) NULL,
    Status INT NULL,
    Password NVARCHAR(100) NOT NULL,
    CONSTRAINT PK_tblOTIISUser PRIMARY KEY (UserID));

CREATE TABLE dbo.tblCMSUser (
    UserName NVARCHAR(50) NOT NULL,
    SecurityGroupID INT NOT NULL,
    CONSTRAINT PK_tblCMSUser PRIMARY KEY (UserName));

CREATE TABLE dbo.tblUserOnDomain (
    UserName NVARCHAR(50) NOT NULL,
    DomainCode INT NOT NULL);

CREATE TABLE dbo.tblSecurityGroup (
    SecurityGroupID INT IDENTITY(1,1) NOT NULL,
    SecurityGroupName NVARCHAR(50) NULL,
    Description NVARCHAR(200) NULL,
    CONSTRAINT PK_tblSecurityGroup PRIMARY KEY (SecurityGroupID));

CREATE TABLE dbo.tblMenuList1 (
    MenuList1ID INT IDENTITY(1,1) NOT NULL,
    MenuName NVARCHAR(50) NULL,
    Idx SMALLINT NULL,
    CONSTRAINT PK_tblMenuList1 PRIMARY KEY (MenuList1ID));

CREATE TABLE dbo.tblMenuList2 (
    MenuList2ID INT IDENTITY(1,1) NOT NULL,
    MenuList1ID INT NOT NULL,
    MenuName NVARCHAR(50) NULL,
    Idx SMALLINT NULL,
    TagOnToolbar NVARCHAR(50) NULL,
    CONSTRAINT PK_tblMenuList2 PRIMARY KEY (MenuList2ID));

CREATE TABLE dbo.tblMenuList3 (
    MenuList3ID INT IDENTITY(1,1) NOT NULL,
    MenuList1ID INT NOT NULL,
    MenuList2ID INT NOT NULL,
    MenuName NVARCHAR(50) NULL,
    Idx SMALLINT NULL,
    TagOnToolbar NVARCHAR(50) NULL,
    CONSTRAINT PK_tblMenuList3 PRIMARY KEY (MenuList3ID));

CREATE TABLE dbo.tblSecurityMatrix1 (
    SecurityGroupID INT NOT NULL,
    MenuList1ID INT NOT NULL,
    CONSTRAINT PK_tblSecurityMatrix1 PRIMARY KEY (SecurityGroupID, MenuList1ID));

CREATE TABLE dbo.tblSecurityMatrix2 (
    SecurityGroupID INT NOT NULL,
    MenuList1ID INT NOT NULL,
    MenuList2ID INT NOT NULL,
    TagOnToolbar NVARCHAR(50) NULL,
    CONSTRAINT PK_tblSecurityMatrix2 PRIMARY KEY (SecurityGroupID, MenuList1ID, MenuList2ID));

CREATE TABLE dbo.tblSecurityMatrix3 (
    SecurityGroupID INT NOT NULL,
    MenuList1ID INT NOT NULL,
    MenuList2ID INT NOT NULL,
    MenuList3ID INT NOT NULL,
    TagOnToolbar NVARCHAR(50) NULL,
    CONSTRAINT PK_tblSecurityMatrix3 PRIMARY KEY (SecurityGroupID, MenuList1ID, MenuList2ID, MenuList3ID));
GO

CREATE VIEW dbo.view_OTIISCMSUser AS
SELECT UserID, Username, Firstname, Lastname, Title, Status, Password FROM tblOTIISUser;
GO

-- ---------------------------------------------------------------------------------------------
-- Locations: countries, cities, locations and their content
-- ---------------------------------------------------------------------------------------------
CREATE TABLE dbo.tblCurrency (
    CurrencyCode NVARCHAR(3) NOT NULL,
    Symbol NVARCHAR(3) NULL,
    CONSTRAINT PK_tblCurrency PRIMARY KEY (CurrencyCode));

CREATE TABLE dbo.tblCountry (
    CountryCode NVARCHAR(2) NOT NULL,
    SEOName NVARCHAR(50) NOT NULL,
    CurrencyCode NVARCHAR(3) NULL,
    idx SMALLINT NULL,
    GoogleURL NVARCHAR(300) NULL,
    CONSTRAINT PK_tblCountry PRIMARY KEY (CountryCode));

CREATE TABLE dbo.tblCountryContact (
    CountryCode NVARCHAR(2) NOT NULL,
    OfficeContact NVARCHAR(20) NOT NULL,
    VirtualContact NVARCHAR(20) NOT NULL,
    CONSTRAINT PK_tblCountryContact PRIMARY KEY (CountryCode));

CREATE TABLE dbo.tblCountryContent (
    CountryCode NVARCHAR(2) NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    CountryName NVARCHAR(50) NOT NULL,
    MetaKeywords NVARCHAR(500) NOT NULL,
    MetaContent NVARCHAR(1000) NOT NULL,
    PageTitle NVARCHAR(500) NOT NULL,
    Content NVARCHAR(1000) NOT NULL,
    LinkDescription NVARCHAR(100) NULL,
    AltTag NVARCHAR(500) NULL,
    TitleTag NVARCHAR(100) NULL,
    CONSTRAINT PK_tblCountryContent PRIMARY KEY (CountryCode, LanguageCode));

CREATE TABLE dbo.tblCountryOnDomain (
    DomainCode INT NOT NULL,
    CountryCode NVARCHAR(2) NOT NULL,
    LinkDescription NVARCHAR(100) NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    GoogleURL NVARCHAR(300) NULL,
    CONSTRAINT PK_tblCountryOnDomain PRIMARY KEY (DomainCode, CountryCode, LanguageCode));

CREATE TABLE dbo.tblCountryOrder (
    CountryCode NVARCHAR(2) NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    idx SMALLINT NOT NULL,
    CONSTRAINT PK_tblCountryOrder PRIMARY KEY (CountryCode, LanguageCode));

CREATE TABLE dbo.tblCountryOrderByDomain (
    CountryCode NVARCHAR(2) NOT NULL,
    DomainCode INT NOT NULL,
    Idx SMALLINT NOT NULL,
    CONSTRAINT PK_tblCountryOrderByDomain PRIMARY KEY (CountryCode, DomainCode));

CREATE TABLE dbo.tblCity (
    CityCode NVARCHAR(4) NOT NULL,
    SEOName NVARCHAR(50) NOT NULL,
    CountryCode NVARCHAR(2) NOT NULL,
    IsDefault BIT NOT NULL,
    CONSTRAINT PK_tblCity PRIMARY KEY (CityCode));

CREATE TABLE dbo.tblCityContent (
    CityCode NVARCHAR(4) NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    CityName NVARCHAR(50) NOT NULL,
    Content NVARCHAR(300) NOT NULL,
    MetaKeywords NVARCHAR(500) NOT NULL,
    MetaContent NVARCHAR(1000) NOT NULL,
    PageTitle NVARCHAR(100) NOT NULL,
    FooterDescription NVARCHAR(100) NOT NULL,
    TitleTag NVARCHAR(100) NOT NULL,
    CityBanner NVARCHAR(1000) NULL,
    MainContent NVARCHAR(3000) NOT NULL,
    CONSTRAINT PK_tblCityContent PRIMARY KEY (CityCode, LanguageCode));

CREATE TABLE dbo.tblCityOnDomain (
    CityCode NVARCHAR(4) NOT NULL,
    DomainCode INT NOT NULL,
    LinkDescription NVARCHAR(50) NOT NULL,
    OfficeType INT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    CONSTRAINT PK_tblCityOnDomain PRIMARY KEY (CityCode, DomainCode, OfficeType, LanguageCode));

CREATE TABLE dbo.tblLocation (
    LocationCode NVARCHAR(50) NOT NULL,
    SEOName NVARCHAR(50) NOT NULL,
    CityCode NVARCHAR(4) NOT NULL,
    ContactPhone NVARCHAR(20) NULL,
    ContactFax NVARCHAR(20) NULL,
    CountryPrefix NVARCHAR(10) NULL,
    VerticalPosition DECIMAL(18,10) NOT NULL,
    HorizontalPosition DECIMAL(18,10) NOT NULL,
    EnlargementSize INT NOT NULL,
    MappingType INT NOT NULL,
    IsActive BIT NOT NULL,
    ContactVOPhone NVARCHAR(20) NULL,
    CONSTRAINT PK_tblLocation PRIMARY KEY (LocationCode));

CREATE TABLE dbo.tblLocationContent (
    LocationCode NVARCHAR(3) NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    LocationName NVARCHAR(100) NOT NULL,
    AboutLocation NVARCHAR(2000) NOT NULL,
    Addr1 NVARCHAR(100) NOT NULL,
    Addr2 NVARCHAR(100) NOT NULL,
    Addr3 NVARCHAR(100) NOT NULL,
    MetaKeywords NVARCHAR(500) NOT NULL,
    MetaContents NVARCHAR(1000) NOT NULL,
    PageTitle NVARCHAR(100) NOT NULL,
    HeaderDescription NVARCHAR(500) NOT NULL,
    AltTag NVARCHAR(500) NOT NULL,
    Header NVARCHAR(100) NOT NULL,
    DomainCode INT NOT NULL,
    CONSTRAINT PK_tblLocationContent PRIMARY KEY (LocationCode, LanguageCode, DomainCode));

CREATE TABLE dbo.tblLocationOnDomain (
    LocationCode NVARCHAR(3) NOT NULL,
    SEOName NVARCHAR(100) NOT NULL,
    DomainCode INT NOT NULL,
    ShowLocation BIT NOT NULL,
    CONSTRAINT PK_tblLocationOnDomain PRIMARY KEY (DomainCode, LocationCode));

CREATE TABLE dbo.tblLocationAreaInfoContent (
    LocationCode NVARCHAR(3) NOT NULL,
    idx INT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    AreaInfoTypeID SMALLINT NOT NULL,
    ServiceName NVARCHAR(100) NOT NULL,
    Description NVARCHAR(500) NOT NULL,
    Addr1 NVARCHAR(100) NOT NULL,
    Addr2 NVARCHAR(100) NOT NULL,
    Addr3 NVARCHAR(100) NOT NULL,
    Tel NVARCHAR(20) NOT NULL,
    Fax NVARCHAR(20) NOT NULL,
    Web NVARCHAR(100) NOT NULL,
    ImageFile NVARCHAR(50) NOT NULL,
    CONSTRAINT PK_tblLocationAreaInfoContent PRIMARY KEY (LocationCode, idx));

CREATE TABLE dbo.tblLocationFacility (
    FacilityTypeID SMALLINT NOT NULL,
    Description NVARCHAR(100) NOT NULL,
    CONSTRAINT PK_tblLocationFacility PRIMARY KEY (FacilityTypeID));

CREATE TABLE dbo.tblLocationFacilityContent (
    LocationCode NVARCHAR(3) NOT NULL,
    FacilityTypeID SMALLINT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    Content NVARCHAR(500) NOT NULL,
    idx SMALLINT NOT NULL,
    CONSTRAINT PK_tblLocationFacilityContent PRIMARY KEY (LocationCode, FacilityTypeID, LanguageCode, idx));

CREATE TABLE dbo.tblTransport (
    TransportID SMALLINT NOT NULL,
    Description NVARCHAR(50) NOT NULL,
    CONSTRAINT PK_tblTransport PRIMARY KEY (TransportID));

CREATE TABLE dbo.tblLocationTransport (
    LocationCode NVARCHAR(3) NOT NULL,
    TransportID SMALLINT NOT NULL,
    CONSTRAINT PK_tblLocationTransport PRIMARY KEY (LocationCode, TransportID));

CREATE TABLE dbo.tblLocationTransportContent (
    LocationCode NVARCHAR(3) NOT NULL,
    TransportID SMALLINT NOT NULL,
    Title NVARCHAR(50) NOT NULL,
    Content NVARCHAR(500) NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    CONSTRAINT PK_tblLocationTransportContent PRIMARY KEY (LocationCode, TransportID, LanguageCode));

-- The MELDATIX sites that sell virtual-office products at a location; IsPrimary marks the one the web
-- site prices and books against.
CREATE TABLE dbo.tblVirtualSite (
    SiteID NVARCHAR(5) NOT NULL,
    LocationCode NVARCHAR(3) NOT NULL,
    IsPrimary BIT NOT NULL,
    CONSTRAINT PK_tblVirtualSite PRIMARY KEY (SiteID));
GO

CREATE VIEW dbo.view_VirtualPrimarySite AS
SELECT LocationCode, SiteID FROM tblVirtualSite WHERE IsPrimary = 1;
GO

CREATE VIEW dbo.view_Currency AS
SELECT tblCountry.CountryCode, tblCountry.CurrencyCode, tblCurrency.Symbol
FROM tblCountry LEFT OUTER JOIN tblCurrency ON tblCurrency.CurrencyCode = tblCountry.CurrencyCode;
GO

-- ---------------------------------------------------------------------------------------------
-- Products, corporate governance files, smart office, business services
-- ---------------------------------------------------------------------------------------------
CREATE TABLE dbo.tblVirtualProduct (
    ProductCode INT NOT NULL,
    Description NVARCHAR(50) NOT NULL,
    ItemID NVARCHAR(10) NULL,
    OfferExtension BIT NOT NULL,
    CONSTRAINT PK_tblVirtualProduct PRIMARY KEY (ProductCode));

CREATE TABLE dbo.tblVirtualProductContent (
    ProductCode INT NOT NULL,
    LanguageCode INT NOT NULL,
    ProductName NVARCHAR(100) NOT NULL,
    VersionNo INT NOT NULL,
    CONSTRAINT PK_tblVirtualProductContent PRIMARY KEY (ProductCode, LanguageCode, VersionNo));

CREATE TABLE dbo.tblCorporateGovFile (
    ContentType SMALLINT NOT NULL,
    idx INT NOT NULL,
    Filename NVARCHAR(300) NOT NULL,
    Description NVARCHAR(300) NOT NULL,
    IsHTML BIT NOT NULL,
    CONSTRAINT PK_tblCorporateGovFile PRIMARY KEY (ContentType, idx));

CREATE TABLE dbo.tblSmartOffice (
    SOProductID INT IDENTITY(1,1) NOT NULL,
    ProductName NVARCHAR(50) NOT NULL,
    ImageFileName NVARCHAR(50) NOT NULL,
    Idx INT NOT NULL,
    ServiceID INT NULL,
    CONSTRAINT PK_tblSmartOffice PRIMARY KEY (SOProductID));

CREATE TABLE dbo.tblSmartOfficeContent (
    SOProductID INT NOT NULL,
    LanguageCode INT NOT NULL,
    Content NVARCHAR(1000) NOT NULL,
    Title NVARCHAR(100) NOT NULL,
    ImageAltTag NVARCHAR(500) NOT NULL,
    DomainCode INT NOT NULL,
    CONSTRAINT PK_tblSmartOfficeContent PRIMARY KEY (SOProductID, LanguageCode, DomainCode));

CREATE TABLE dbo.tblBusinessService (
    BSProductID INT IDENTITY(1,1) NOT NULL,
    ServiceName NVARCHAR(50) NOT NULL,
    ImageFileName NVARCHAR(50) NOT NULL,
    Idx INT NOT NULL,
    CONSTRAINT PK_tblBusinessService PRIMARY KEY (BSProductID));

CREATE TABLE dbo.tblBusinessServiceContent (
    BSProductID INT NOT NULL,
    LanguageCode INT NOT NULL,
    Content NVARCHAR(1000) NOT NULL,
    Title NVARCHAR(100) NOT NULL,
    ImageAltTag NVARCHAR(500) NOT NULL,
    DomainCode INT NOT NULL,
    CONSTRAINT PK_tblBusinessServiceContent PRIMARY KEY (BSProductID, LanguageCode, DomainCode));
GO

-- ---------------------------------------------------------------------------------------------
-- Enquiries from the web site (read back through SRV_MELDATIX's view_WebEnquiry)
-- ---------------------------------------------------------------------------------------------
CREATE TABLE dbo.tblEnquiryType (
    EnquiryTypeID INT NOT NULL,
    Description NVARCHAR(50) NOT NULL,
    CONSTRAINT PK_tblEnquiryType PRIMARY KEY (EnquiryTypeID));

CREATE TABLE dbo.tblEnquiry (
    RefNo INT IDENTITY(1,1) NOT NULL,
    Title NVARCHAR(50) NOT NULL,
    Firstname NVARCHAR(100) NOT NULL,
    Lastname NVARCHAR(100) NOT NULL,
    CompanyName NVARCHAR(200) NOT NULL,
    PhoneNo NVARCHAR(20) NOT NULL,
    Email NVARCHAR(50) NOT NULL,
    CityCode NVARCHAR(4) NOT NULL,
    Comments NVARCHAR(1000) NOT NULL,
    ContactMethod SMALLINT NOT NULL,
    DomainCode SMALLINT NOT NULL,
    LanguageCode SMALLINT NOT NULL,
    DateCreated DATETIME NOT NULL,
    EnquiryTypeID INT NOT NULL,
    ClientCountry NVARCHAR(50) NULL,
    ClientCity NVARCHAR(50) NULL,
    PostCode NVARCHAR(20) NULL,
    LocationCode NVARCHAR(3) NULL,
    CONSTRAINT PK_tblEnquiry PRIMARY KEY (RefNo));

CREATE TABLE dbo.tblBookTour (
    RefNo INT NOT NULL,
    LocationCode NVARCHAR(3) NOT NULL,
    TourDate NVARCHAR(8) NOT NULL,
    TourHour INT NOT NULL,
    TourMin INT NOT NULL,
    CONSTRAINT PK_tblBookTour PRIMARY KEY (RefNo));

CREATE TABLE dbo.tblMyInterest (
    RefNo INT NOT NULL,
    MyInterestType SMALLINT NOT NULL,
    LocationCode NVARCHAR(3) NULL,
    CountryCode NVARCHAR(2) NULL,
    CONSTRAINT PK_tblMyInterest PRIMARY KEY (RefNo));

CREATE TABLE dbo.tblMyLocation (
    RefNo INT NOT NULL,
    LocationCode NVARCHAR(3) NOT NULL,
    CONSTRAINT PK_tblMyLocation PRIMARY KEY (RefNo, LocationCode));

CREATE TABLE dbo.tblMyProduct (
    RefNo INT NOT NULL,
    ProductCode INT NOT NULL,
    CONSTRAINT PK_tblMyProduct PRIMARY KEY (RefNo, ProductCode));
GO

-- ---------------------------------------------------------------------------------------------
-- Copying a domain's content in one language to another domain and/or language
-- (WebContentDB.CheckContentExist and CopyDomainContent, both read through ExecuteNonQuery).
-- Decision: both procedures answer with their row count, which ExecuteNonQuery returns as the sum of
-- the rows each INSERT/UPDATE/DELETE affected; the web service turns it into Boolean = (result > 0).
--  * stp_CheckContentExists touches (UPDATE ... SET col = col) every content row the target domain
--    and language hold, so the result is > 0 exactly when the target has content.
--  * stp_CopyWebContent deletes the target's content rows and inserts a copy of the source's; the
--    result is the rows replaced plus the rows copied, > 0 when it did anything (success).
-- The content rows are those keyed by domain and language: page, tab and module content, news,
-- location content, country and city links, smart office and business service content.
-- ---------------------------------------------------------------------------------------------
CREATE PROCEDURE dbo.stp_CheckContentExists @toDomain INT, @toLanguage INT AS
UPDATE tblPageContent SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblTabContent SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblModuleContent SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblNews SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblLocationContent SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblCountryOnDomain SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblCityOnDomain SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblSmartOfficeContent SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
UPDATE tblBusinessServiceContent SET DomainCode = DomainCode WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
GO

CREATE PROCEDURE dbo.stp_CopyWebContent @fromDomain INT, @toDomain INT, @fromLanguage INT, @toLanguage INT AS
DELETE FROM tblPageContent WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblPageContent (PageID, LanguageCode, DomainCode, Description, PageTitle, MetaKeywords, MetaContent, HeaderDescription, LinkDescription, SEOName, PostbackURL, FooterDescription)
SELECT PageID, @toLanguage, @toDomain, Description, PageTitle, MetaKeywords, MetaContent, HeaderDescription, LinkDescription, SEOName, PostbackURL, FooterDescription
FROM tblPageContent WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblTabContent WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblTabContent (TabID, PageID, LanguageCode, DomainCode, TabName, Content, TabImageFilePath, TabImageAltTag, ContentIncluded, TabLinkToPageID, ShowTab)
SELECT TabID, PageID, @toLanguage, @toDomain, TabName, Content, TabImageFilePath, TabImageAltTag, ContentIncluded, TabLinkToPageID, ShowTab
FROM tblTabContent WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblModuleContent WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblModuleContent (ModuleID, ModuleItemID, LanguageCode, DomainCode, Content)
SELECT ModuleID, ModuleItemID, @toLanguage, @toDomain, Content
FROM tblModuleContent WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblNews WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblNews (LanguageCode, DomainCode, NewsName, NewsTitle, NewsDescription, GreyBoxDescription, Idx, Status)
SELECT @toLanguage, @toDomain, NewsName, NewsTitle, NewsDescription, GreyBoxDescription, Idx, Status
FROM tblNews WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblLocationContent WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblLocationContent (LocationCode, LanguageCode, LocationName, AboutLocation, Addr1, Addr2, Addr3, MetaKeywords, MetaContents, PageTitle, HeaderDescription, AltTag, Header, DomainCode)
SELECT LocationCode, @toLanguage, LocationName, AboutLocation, Addr1, Addr2, Addr3, MetaKeywords, MetaContents, PageTitle, HeaderDescription, AltTag, Header, @toDomain
FROM tblLocationContent WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblCountryOnDomain WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblCountryOnDomain (DomainCode, CountryCode, LinkDescription, LanguageCode, GoogleURL)
SELECT @toDomain, CountryCode, LinkDescription, @toLanguage, GoogleURL
FROM tblCountryOnDomain WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblCityOnDomain WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblCityOnDomain (CityCode, DomainCode, LinkDescription, OfficeType, LanguageCode)
SELECT CityCode, @toDomain, LinkDescription, OfficeType, @toLanguage
FROM tblCityOnDomain WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblSmartOfficeContent WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblSmartOfficeContent (SOProductID, LanguageCode, Content, Title, ImageAltTag, DomainCode)
SELECT SOProductID, @toLanguage, Content, Title, ImageAltTag, @toDomain
FROM tblSmartOfficeContent WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;

DELETE FROM tblBusinessServiceContent WHERE DomainCode = @toDomain AND LanguageCode = @toLanguage;
INSERT INTO tblBusinessServiceContent (BSProductID, LanguageCode, Content, Title, ImageAltTag, DomainCode)
SELECT BSProductID, @toLanguage, Content, Title, ImageAltTag, @toDomain
FROM tblBusinessServiceContent WHERE DomainCode = @fromDomain AND LanguageCode = @fromLanguage;
GO

-- =============================================================================================
-- Seed rows
-- =============================================================================================
INSERT INTO tblContentVersion (VersionNo) VALUES (1);
INSERT INTO tblLocationVersion (VersionNo) VALUES (1);
INSERT INTO tblProductVersion (VersionNo) VALUES (1);
INSERT INTO tblCorporateGovFileVersion (VersionNo) VALUES (1);
INSERT INTO tblSmartOfficeVersion (VersionNo) VALUES (1);
INSERT INTO tblBusinessServiceVersion (VersionNo) VALUES (1);

-- Languages (LanguageCode and LanguageISOCode are WebContentLib's LanguageCode values and names)
INSERT INTO tblLanguage (LanguageCode, LanguageISOCode, DisplayCaption, DisplayURL, Active, Description, ContentCode) VALUES (1, 'ENG', 'English', 'en', 1, 'English', 'en');
INSERT INTO tblLanguage (LanguageCode, LanguageISOCode, DisplayCaption, DisplayURL, Active, Description, ContentCode) VALUES (2, 'CHI', 'Chinese', 'zh', 1, 'Chinese', 'zh');

-- Web domains (DomainCode 1 is the editor's DefaultDomainCode) and their languages
INSERT INTO tblWebDomain (DomainCode, URL, CountryCode, RentanixURL, IncEnquiry, GoogleAcct, FooterLinkText, Description, Active, TitleTag, WebSiteType)
VALUES (1, 'www.example.com', 'HK', 'desk.example.com', 1, 'UA-000000-1', 'Offices and virtual offices', 'Main site', 1, 'Serviced offices', 1);
INSERT INTO tblWebDomain (DomainCode, URL, CountryCode, RentanixURL, IncEnquiry, GoogleAcct, FooterLinkText, Description, Active, TitleTag, WebSiteType)
VALUES (2, 'www.example.com.hk', 'HK', 'desk.example.com.hk', 1, 'UA-000000-2', 'Offices in Hong Kong', 'Hong Kong site', 1, 'Hong Kong offices', 1);
INSERT INTO tblWebDomainLink (DomainCode, LanguageCode) VALUES (1, 1);
INSERT INTO tblWebDomainLink (DomainCode, LanguageCode) VALUES (1, 2);
INSERT INTO tblWebDomainLink (DomainCode, LanguageCode) VALUES (2, 1);
INSERT INTO tblWebDomainLink (DomainCode, LanguageCode) VALUES (2, 2);
GO

-- CMS user 'admin' (password "admin"; stored is MELDATIXEncryption.Encrypt("admin")), and OTIIS user
-- 'editor' (password "editor") not yet given CMS access, for the editor's add-user window.
SET IDENTITY_INSERT tblOTIISUser ON;
INSERT INTO tblOTIISUser (UserID, Username, Firstname, Lastname, Title, Status, Password) VALUES (1, 'admin', 'System', 'Administrator', 'Mr', 1, '2E20283625');
INSERT INTO tblOTIISUser (UserID, Username, Firstname, Lastname, Title, Status, Password) VALUES (2, 'editor', 'Content', 'Editor', 'Ms', 1, '2A202C2B2437');
SET IDENTITY_INSERT tblOTIISUser OFF;

SET IDENTITY_INSERT tblSecurityGroup ON;
INSERT INTO tblSecurityGroup (SecurityGroupID, SecurityGroupName, Description) VALUES (1, 'Administrators', 'Every window of the editor');
INSERT INTO tblSecurityGroup (SecurityGroupID, SecurityGroupName, Description) VALUES (2, 'Content Editors', 'Content and location windows only');
SET IDENTITY_INSERT tblSecurityGroup OFF;

INSERT INTO tblCMSUser (UserName, SecurityGroupID) VALUES ('admin', 1);
INSERT INTO tblUserOnDomain (UserName, DomainCode) VALUES ('admin', 1);
INSERT INTO tblUserOnDomain (UserName, DomainCode) VALUES ('admin', 2);
GO

-- Menus: TagOnToolbar names the editor window an entry opens; headers of a third level carry ''.
SET IDENTITY_INSERT tblMenuList1 ON;
INSERT INTO tblMenuList1 (MenuList1ID, MenuName, Idx) VALUES (1, 'Content', 1);
INSERT INTO tblMenuList1 (MenuList1ID, MenuName, Idx) VALUES (2, 'Location', 2);
INSERT INTO tblMenuList1 (MenuList1ID, MenuName, Idx) VALUES (3, 'Product', 3);
INSERT INTO tblMenuList1 (MenuList1ID, MenuName, Idx) VALUES (4, 'Administration', 4);
SET IDENTITY_INSERT tblMenuList1 OFF;

SET IDENTITY_INSERT tblMenuList2 ON;
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (1, 1, 'Page', 1, 'frmSelectPage');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (2, 1, 'Page Content', 2, 'frmSelectPageContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (3, 1, 'Tab', 3, 'frmSelectTab');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (4, 1, 'Tab Content', 4, 'frmSelectTabContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (5, 1, 'Module', 5, 'frmSelectModule');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (6, 1, 'Module Content', 6, 'frmSelectModuleContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (7, 1, 'News', 7, 'frmSelectNews');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (8, 1, 'Page Footer', 8, 'frmSelectPageFooterOnDomain');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (9, 1, 'Fixed Meta Data', 9, 'frmSelectFixedMeta');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (10, 1, 'Corporate Governance', 10, 'frmSelectCorporateGovFile');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (11, 2, 'Country', 1, 'frmSelectCountry');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (12, 2, 'Country Content', 2, 'frmSelectCountryContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (13, 2, 'Country On Domain', 3, 'frmSelectCountryOnDomain');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (14, 2, 'Country Order', 4, 'frmSelectCountryOrderByDomain');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (15, 2, 'City Content', 5, 'frmSelectCityContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (16, 2, 'City On Domain', 6, 'frmSelectCityOnDomain');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (17, 2, 'Location', 7, 'frmSelectLocation');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (18, 2, 'Location Content', 8, 'frmSelectLocationContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (19, 2, 'Location Facility', 9, 'frmSelectLocationFacility');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (20, 2, 'Location Transport', 10, 'frmSelectLocationTransport');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (21, 2, 'Location On Domain', 11, 'frmSelectLocationOnDomain');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (22, 3, 'Virtual Product', 1, 'frmSelectProduct');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (23, 3, 'Virtual Product Content', 2, 'frmSelectProductContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (24, 3, 'Smart Office', 3, 'frmSelectSmartOffice');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (25, 3, 'Smart Office Content', 4, 'frmSelectSmartOfficeContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (26, 3, 'Business Service', 5, 'frmSelectBusinessService');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (27, 3, 'Business Service Content', 6, 'frmSelectBusinessServiceContent');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (28, 4, 'Security', 1, '');
INSERT INTO tblMenuList2 (MenuList2ID, MenuList1ID, MenuName, Idx, TagOnToolbar) VALUES (29, 4, 'Publishing', 2, '');
SET IDENTITY_INSERT tblMenuList2 OFF;

SET IDENTITY_INSERT tblMenuList3 ON;
INSERT INTO tblMenuList3 (MenuList3ID, MenuList1ID, MenuList2ID, MenuName, Idx, TagOnToolbar) VALUES (1, 4, 28, 'Security Matrix', 1, 'frmSecurity');
INSERT INTO tblMenuList3 (MenuList3ID, MenuList1ID, MenuList2ID, MenuName, Idx, TagOnToolbar) VALUES (2, 4, 28, 'CMS Users', 2, 'frmCMSUser');
INSERT INTO tblMenuList3 (MenuList3ID, MenuList1ID, MenuList2ID, MenuName, Idx, TagOnToolbar) VALUES (3, 4, 29, 'Publish Content', 1, 'frmDataVersion');
INSERT INTO tblMenuList3 (MenuList3ID, MenuList1ID, MenuList2ID, MenuName, Idx, TagOnToolbar) VALUES (4, 4, 29, 'Data Versions', 2, 'frmSelectDataVersion');
INSERT INTO tblMenuList3 (MenuList3ID, MenuList1ID, MenuList2ID, MenuName, Idx, TagOnToolbar) VALUES (5, 4, 29, 'Copy Web Content', 3, 'frmCopyWebContent');
SET IDENTITY_INSERT tblMenuList3 OFF;
GO

-- Security matrix: group 1 is granted every menu entry; group 2 the Content and Location menus.
INSERT INTO tblSecurityMatrix1 (SecurityGroupID, MenuList1ID) SELECT 1, MenuList1ID FROM tblMenuList1;
INSERT INTO tblSecurityMatrix2 (SecurityGroupID, MenuList1ID, MenuList2ID, TagOnToolbar) SELECT 1, MenuList1ID, MenuList2ID, TagOnToolbar FROM tblMenuList2;
INSERT INTO tblSecurityMatrix3 (SecurityGroupID, MenuList1ID, MenuList2ID, MenuList3ID, TagOnToolbar) SELECT 1, MenuList1ID, MenuList2ID, MenuList3ID, TagOnToolbar FROM tblMenuList3;
INSERT INTO tblSecurityMatrix1 (SecurityGroupID, MenuList1ID) SELECT 2, MenuList1ID FROM tblMenuList1 WHERE MenuList1ID IN (1, 2);
INSERT INTO tblSecurityMatrix2 (SecurityGroupID, MenuList1ID, MenuList2ID, TagOnToolbar) SELECT 2, MenuList1ID, MenuList2ID, TagOnToolbar FROM tblMenuList2 WHERE MenuList1ID IN (1, 2);
GO

-- Country, city, location (priced in SRV_MELDATIX under site HK001)
INSERT INTO tblCurrency (CurrencyCode, Symbol) VALUES ('HKD', 'HK$');
INSERT INTO tblCurrency (CurrencyCode, Symbol) VALUES ('USD', 'US$');
INSERT INTO tblCountry (CountryCode, SEOName, CurrencyCode, idx, GoogleURL) VALUES ('HK', 'hong-kong', 'HKD', 1, NULL);
INSERT INTO tblCountryContact (CountryCode, OfficeContact, VirtualContact) VALUES ('HK', '+852 2000 0000', '+852 2000 0001');
INSERT INTO tblCountryContent (CountryCode, LanguageCode, CountryName, MetaKeywords, MetaContent, PageTitle, Content, LinkDescription, AltTag, TitleTag)
VALUES ('HK', 1, 'Hong Kong', 'hong kong offices', 'Serviced offices in Hong Kong', 'Hong Kong', 'Offices across Hong Kong.', 'Hong Kong', 'Hong Kong', 'Hong Kong');
INSERT INTO tblCountryOnDomain (DomainCode, CountryCode, LinkDescription, LanguageCode, GoogleURL) VALUES (1, 'HK', 'Hong Kong', 1, NULL);
INSERT INTO tblCountryOrder (CountryCode, LanguageCode, idx) VALUES ('HK', 1, 1);
INSERT INTO tblCountryOrderByDomain (CountryCode, DomainCode, Idx) VALUES ('HK', 1, 1);

INSERT INTO tblCity (CityCode, SEOName, CountryCode, IsDefault) VALUES ('HKHK', 'hong-kong-city', 'HK', 1);
INSERT INTO tblCityContent (CityCode, LanguageCode, CityName, Content, MetaKeywords, MetaContent, PageTitle, FooterDescription, TitleTag, CityBanner, MainContent)
VALUES ('HKHK', 1, 'Hong Kong', 'Offices in the city centre.', 'hong kong city offices', 'Serviced offices in Hong Kong city', 'Hong Kong City', 'Hong Kong offices', 'Hong Kong City', NULL, 'Business centres in Central.');
INSERT INTO tblCityOnDomain (CityCode, DomainCode, LinkDescription, OfficeType, LanguageCode) VALUES ('HKHK', 1, 'Hong Kong', 1, 1);

INSERT INTO tblLocation (LocationCode, SEOName, CityCode, ContactPhone, ContactFax, CountryPrefix, VerticalPosition, HorizontalPosition, EnlargementSize, MappingType, IsActive, ContactVOPhone)
VALUES ('HK1', 'central-tower', 'HKHK', '2000 0010', '2000 0011', '+852', 22.2819000000, 114.1582000000, 15, 1, 1, '2000 0012');
INSERT INTO tblLocationContent (LocationCode, LanguageCode, LocationName, AboutLocation, Addr1, Addr2, Addr3, MetaKeywords, MetaContents, PageTitle, HeaderDescription, AltTag, Header, DomainCode)
VALUES ('HK1', 1, 'Central Tower', 'A business centre on the 20th floor.', '20/F Central Tower', '1 Queen''s Road', 'Central', 'central office', 'Offices in Central', 'Central Tower', 'Central Tower business centre', 'Central Tower', 'Central Tower', 1);
INSERT INTO tblLocationOnDomain (LocationCode, SEOName, DomainCode, ShowLocation) VALUES ('HK1', 'central-tower', 1, 1);
INSERT INTO tblLocationFacility (FacilityTypeID, Description) VALUES (1, 'Service');
INSERT INTO tblLocationFacility (FacilityTypeID, Description) VALUES (2, 'Meeting Room');
INSERT INTO tblLocationFacility (FacilityTypeID, Description) VALUES (3, 'Technology');
INSERT INTO tblLocationFacilityContent (LocationCode, FacilityTypeID, LanguageCode, Content, idx) VALUES ('HK1', 2, 1, 'Four meeting rooms with video conferencing.', 1);
INSERT INTO tblTransport (TransportID, Description) VALUES (1, 'Airport');
INSERT INTO tblTransport (TransportID, Description) VALUES (2, 'Trains');
INSERT INTO tblLocationTransport (LocationCode, TransportID) VALUES ('HK1', 2);
INSERT INTO tblLocationTransportContent (LocationCode, TransportID, Title, Content, LanguageCode) VALUES ('HK1', 2, 'MTR', 'Two minutes from Central station.', 1);
INSERT INTO tblVirtualSite (SiteID, LocationCode, IsPrimary) VALUES ('HK001', 'HK1', 1);
GO

-- Virtual products (ProductCode is WebContentLib's ProductType; ItemID matches the MELDATIX price
-- rows), with their names in product versions 1 (the web site's) and 2 (the editor's); smart office,
-- business service, a corporate governance file.
INSERT INTO tblVirtualProduct (ProductCode, Description, ItemID, OfferExtension) VALUES (5, 'Business Address', 'ADDR', 1);
INSERT INTO tblVirtualProduct (ProductCode, Description, ItemID, OfferExtension) VALUES (12, 'Meeting Room', 'MR', 0);
INSERT INTO tblVirtualProduct (ProductCode, Description, ItemID, OfferExtension) VALUES (14, 'Virtual Platinum', 'VP', 1);
INSERT INTO tblVirtualProductContent (ProductCode, LanguageCode, ProductName, VersionNo) VALUES (5, 1, 'Business Address', 1);
INSERT INTO tblVirtualProductContent (ProductCode, LanguageCode, ProductName, VersionNo) VALUES (12, 1, 'Meeting Room', 1);
INSERT INTO tblVirtualProductContent (ProductCode, LanguageCode, ProductName, VersionNo) VALUES (14, 1, 'Virtual Platinum', 1);
INSERT INTO tblVirtualProductContent (ProductCode, LanguageCode, ProductName, VersionNo) VALUES (5, 1, 'Business Address', 2);
INSERT INTO tblVirtualProductContent (ProductCode, LanguageCode, ProductName, VersionNo) VALUES (12, 1, 'Meeting Room', 2);
INSERT INTO tblVirtualProductContent (ProductCode, LanguageCode, ProductName, VersionNo) VALUES (14, 1, 'Virtual Platinum', 2);

SET IDENTITY_INSERT tblSmartOffice ON;
INSERT INTO tblSmartOffice (SOProductID, ProductName, ImageFileName, Idx, ServiceID) VALUES (1, 'Smart Office', 'smartoffice.jpg', 1, NULL);
SET IDENTITY_INSERT tblSmartOffice OFF;
INSERT INTO tblSmartOfficeContent (SOProductID, LanguageCode, Content, Title, ImageAltTag, DomainCode) VALUES (1, 1, 'A furnished office, ready to use.', 'Smart Office', 'Smart Office', 1);

SET IDENTITY_INSERT tblBusinessService ON;
INSERT INTO tblBusinessService (BSProductID, ServiceName, ImageFileName, Idx) VALUES (1, 'Secretarial Services', 'secretarial.jpg', 1);
SET IDENTITY_INSERT tblBusinessService OFF;
INSERT INTO tblBusinessServiceContent (BSProductID, LanguageCode, Content, Title, ImageAltTag, DomainCode) VALUES (1, 1, 'Typing, filing and call answering.', 'Secretarial Services', 'Secretarial Services', 1);

INSERT INTO tblCorporateGovFile (ContentType, idx, Filename, Description, IsHTML) VALUES (2, 1, 'annual-report.pdf', 'Annual Report', 0);
GO

-- Web-site content for domain 1 in English: a page with its content and a tab, a module with content,
-- a news item, a footer link and a fixed meta keyword.
SET IDENTITY_INSERT tblPage ON;
INSERT INTO tblPage (PageID, PageName, Description) VALUES (1, 'Home', 'Home page');
SET IDENTITY_INSERT tblPage OFF;
INSERT INTO tblPageContent (PageID, LanguageCode, DomainCode, Description, PageTitle, MetaKeywords, MetaContent, HeaderDescription, LinkDescription, SEOName, PostbackURL, FooterDescription)
VALUES (1, 1, 1, 'Home page', 'Serviced Offices', 'offices, virtual offices', 'Serviced and virtual offices', 'Welcome', 'Home', 'home', 'default.aspx', 'Home');
INSERT INTO tblPageFooterOnDomain (PageID, DomainCode, LinkDescription, LinkURL, LinkTag, Idx) VALUES (1, 1, 'Home', 'default.aspx', 'Home', 1);

SET IDENTITY_INSERT tblTab ON;
INSERT INTO tblTab (TabID, PageID, Idx, Description, TabLinkToPageID, Status) VALUES (1, 1, 1, 'Overview', 1, 1);
SET IDENTITY_INSERT tblTab OFF;
INSERT INTO tblTabContent (TabID, PageID, LanguageCode, DomainCode, TabName, Content, TabImageFilePath, TabImageAltTag, ContentIncluded, TabLinkToPageID, ShowTab)
VALUES (1, 1, 1, 1, 'Overview', 'Offices ready when you are.', 'images/overview.jpg', 'Overview', 1, 1, 1);

SET IDENTITY_INSERT tblModule ON;
INSERT INTO tblModule (ModuleID, ModuleName, Description) VALUES (1, 'Header', 'Page header');
SET IDENTITY_INSERT tblModule OFF;
INSERT INTO tblModuleItem (ModuleID, ModuleItemID, Description) VALUES (1, 1, 'Header text');
INSERT INTO tblModuleContent (ModuleID, ModuleItemID, LanguageCode, DomainCode, Content) VALUES (1, 1, 1, 1, 'Offices, meeting rooms and virtual offices');
INSERT INTO tblModuleOnDomain (DomainCode, ModuleID) VALUES (1, 1);

SET IDENTITY_INSERT tblNews ON;
INSERT INTO tblNews (NewsID, LanguageCode, DomainCode, NewsName, NewsTitle, NewsDescription, GreyBoxDescription, Idx, Status)
VALUES (1, 1, 1, 'opening', 'New centre opens', 'Our Central Tower centre is now open.', 'Now open in Central.', 1, 1);
SET IDENTITY_INSERT tblNews OFF;

SET IDENTITY_INSERT tblMetaFixKeyword ON;
INSERT INTO tblMetaFixKeyword (MetaKeyID, DomainCode, Name, Content) VALUES (1, 1, 'robots', 'index, follow');
SET IDENTITY_INSERT tblMetaFixKeyword OFF;

INSERT INTO tblEnquiryType (EnquiryTypeID, Description) VALUES (1, 'General Enquiry');
INSERT INTO tblEnquiryType (EnquiryTypeID, Description) VALUES (3, 'Book a Tour');
GO
