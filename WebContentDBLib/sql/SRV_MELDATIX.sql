-- SRV_MELDATIX: the operations catalogue (WebContentDB.MELDATIXConnectionString; the adapters'
-- MELDATIXConnectionString setting). Sites and their prices, deposit rules, the pricing procedures that
-- GetPricingDataSet calls, and view_WebEnquiry, which GetEnquiry reads over the enquiries SRV_WEB stores
-- (so SRV_WEB is created first; the view names its tables SRV_WEB.dbo.*).

-- ---------------------------------------------------------------------------------------------
-- Sites, prices and deposit rules
-- ---------------------------------------------------------------------------------------------
-- A site at a web location (SRV_WEB tblLocation.LocationCode), priced in CurrencyCode, with its taxes.
CREATE TABLE dbo.tblSite (
    SiteID NVARCHAR(5) NOT NULL,
    LocationCode NVARCHAR(3) NOT NULL,
    CityCode NVARCHAR(4) NOT NULL,
    CurrencyCode NVARCHAR(3) NOT NULL,
    TaxName NVARCHAR(50) NULL,
    TaxRate DECIMAL(18,10) NULL,
    ServiceTaxName NVARCHAR(50) NULL,
    ServiceTaxRate DECIMAL(18,10) NULL,
    CONSTRAINT PK_tblSite PRIMARY KEY (SiteID));

-- Price of an item (virtual-office product, SRV_WEB tblVirtualProduct.ItemID) at a site, in the site's
-- currency and in US dollars.
CREATE TABLE dbo.tblSiteItemPrice (
    SiteID NVARCHAR(5) NOT NULL,
    ItemID NVARCHAR(50) NOT NULL,
    Price MONEY NOT NULL,
    USDPrice MONEY NULL,
    DiscountRate DECIMAL(18,10) NULL,
    TaskTimerOffset DECIMAL(18,10) NULL,
    CONSTRAINT PK_tblSiteItemPrice PRIMARY KEY (SiteID, ItemID));

-- Range of the monthly suite (office) prices at a site, in the site's currency.
CREATE TABLE dbo.tblSiteSuitePrice (
    SiteID NVARCHAR(5) NOT NULL,
    MinPrice MONEY NOT NULL,
    MaxPrice MONEY NOT NULL,
    CONSTRAINT PK_tblSiteSuitePrice PRIMARY KEY (SiteID));

-- Rate that converts an amount in CurrencyCode to US dollars.
CREATE TABLE dbo.tblExchangeRate (
    CurrencyCode NVARCHAR(3) NOT NULL,
    ExchangeRate DECIMAL(18,10) NOT NULL,
    CONSTRAINT PK_tblExchangeRate PRIMARY KEY (CurrencyCode));

CREATE TABLE dbo.tblSiteDefaultDepositRule (
    SiteID NVARCHAR(5) NOT NULL,
    Deposit MONEY NOT NULL,
    DateCreated DATETIME NOT NULL,
    CreateBy NVARCHAR(50) NOT NULL,
    DateUpdate DATETIME NOT NULL,
    UpdateBy NVARCHAR(50) NOT NULL,
    CONSTRAINT PK_tblSiteDefaultDepositRule PRIMARY KEY (SiteID));

CREATE TABLE dbo.tblSiteCustomDepositRule (
    SiteID NVARCHAR(5) NOT NULL,
    ItemID NVARCHAR(50) NOT NULL,
    Deposit MONEY NOT NULL,
    DateCreated DATETIME NOT NULL,
    CreateBy NVARCHAR(50) NOT NULL,
    DateUpdate DATETIME NOT NULL,
    UpdateBy NVARCHAR(50) NOT NULL,
    CONSTRAINT PK_tblSiteCustomDepositRule PRIMARY KEY (SiteID, ItemID));
GO

-- Rows GetPricingDataSet merges into ProductPriceDataSet.tblProductPrice: every item price of the
-- city's sites that are priced in @CurrencyCode, with the site's taxes and @CurrencyCode's rate to USD.
CREATE PROCEDURE dbo.stp_GetVOProductPriceByCity @CityCode NVARCHAR(4), @CurrencyCode NVARCHAR(3) AS
SELECT tblSite.SiteID, tblSiteItemPrice.ItemID, tblSiteItemPrice.Price, tblSiteItemPrice.USDPrice, tblSite.LocationCode,
    tblSiteItemPrice.DiscountRate, tblSiteItemPrice.TaskTimerOffset, tblSite.TaxRate, tblSite.TaxName,
    tblSite.ServiceTaxRate, tblSite.ServiceTaxName, tblExchangeRate.ExchangeRate
FROM tblSite
    INNER JOIN tblSiteItemPrice ON tblSiteItemPrice.SiteID = tblSite.SiteID
    LEFT OUTER JOIN tblExchangeRate ON tblExchangeRate.CurrencyCode = tblSite.CurrencyCode
WHERE tblSite.CityCode = @CityCode AND tblSite.CurrencyCode = @CurrencyCode;
GO

-- Rows GetPricingDataSet merges into ProductPriceDataSet.tblSuitePrice: the suite price range of each
-- location of the city priced in @CurrencyCode.
CREATE PROCEDURE dbo.stp_GetSuitePriceByCity @CityCode NVARCHAR(4), @CurrencyCode NVARCHAR(3) AS
SELECT tblSite.LocationCode, tblSiteSuitePrice.MaxPrice, tblSiteSuitePrice.MinPrice, tblSite.CurrencyCode
FROM tblSite
    INNER JOIN tblSiteSuitePrice ON tblSiteSuitePrice.SiteID = tblSite.SiteID
WHERE tblSite.CityCode = @CityCode AND tblSite.CurrencyCode = @CurrencyCode;
GO

-- ---------------------------------------------------------------------------------------------
-- Enquiries saved by the web site (SRV_WEB), as the enquiry e-mail lists them
-- ---------------------------------------------------------------------------------------------
CREATE VIEW dbo.view_WebEnquiry AS
SELECT tblEnquiry.RefNo, tblEnquiry.Firstname, tblEnquiry.Lastname, tblEnquiry.CompanyName, tblEnquiry.PhoneNo,
    tblEnquiry.Email, tblEnquiry.CityCode, tblEnquiry.Title, tblEnquiry.EnquiryTypeID,
    COALESCE(tblEnquiryType.Description, '') AS Description,
    tblEnquiry.ContactMethod,
    CASE tblEnquiry.ContactMethod WHEN 1 THEN 'Email' WHEN 2 THEN 'Phone' END AS ContactMethodDesc,
    tblEnquiry.DomainCode, tblEnquiry.DateCreated,
    tblMyInterest.MyInterestType,
    CASE tblMyInterest.MyInterestType WHEN 1 THEN 'Product' END AS MyInterestTypeDesc,
    tblBookTour.TourDate, tblBookTour.TourHour, tblBookTour.TourMin,
    REPLACE(REPLACE(REPLACE('dd/MM/yyyy', 'dd', SUBSTRING(tblBookTour.TourDate, 7, 2)), 'MM', SUBSTRING(tblBookTour.TourDate, 5, 2)), 'yyyy', SUBSTRING(tblBookTour.TourDate, 1, 4)) AS TourDateDesc,
    REPLACE(REPLACE('hh:mi', 'hh', SUBSTRING(CAST(100 + tblBookTour.TourHour AS NVARCHAR(3)), 2, 2)), 'mi', SUBSTRING(CAST(100 + tblBookTour.TourMin AS NVARCHAR(3)), 2, 2)) AS TourTimeDesc,
    tblBookTour.LocationCode AS LocationToTour,
    tblEnquiry.Comments, tblWebDomain.URL, tblLocationContent.LocationName
FROM SRV_WEB.dbo.tblEnquiry tblEnquiry
    LEFT OUTER JOIN SRV_WEB.dbo.tblEnquiryType tblEnquiryType ON tblEnquiryType.EnquiryTypeID = tblEnquiry.EnquiryTypeID
    LEFT OUTER JOIN SRV_WEB.dbo.tblMyInterest tblMyInterest ON tblMyInterest.RefNo = tblEnquiry.RefNo
    LEFT OUTER JOIN SRV_WEB.dbo.tblBookTour tblBookTour ON tblBookTour.RefNo = tblEnquiry.RefNo
    LEFT OUTER JOIN SRV_WEB.dbo.tblWebDomain tblWebDomain ON tblWebDomain.DomainCode = tblEnquiry.DomainCode
    LEFT OUTER JOIN SRV_WEB.dbo.tblLocationContent tblLocationContent
        ON tblLocationContent.LocationCode = COALESCE(tblBookTour.LocationCode, tblEnquiry.LocationCode)
        AND tblLocationContent.LanguageCode = tblEnquiry.LanguageCode AND tblLocationContent.DomainCode = tblEnquiry.DomainCode;
GO

-- =============================================================================================
-- Seed rows: site HK001 at SRV_WEB's location HK1 in city HKHK, priced in HKD
-- =============================================================================================
INSERT INTO tblSite (SiteID, LocationCode, CityCode, CurrencyCode, TaxName, TaxRate, ServiceTaxName, ServiceTaxRate)
VALUES ('HK001', 'HK1', 'HKHK', 'HKD', 'Tax', 0, 'Service charge', 0.1000000000);
INSERT INTO tblSiteItemPrice (SiteID, ItemID, Price, USDPrice, DiscountRate, TaskTimerOffset) VALUES ('HK001', 'ADDR', 800.0000, 103.0000, NULL, NULL);
INSERT INTO tblSiteItemPrice (SiteID, ItemID, Price, USDPrice, DiscountRate, TaskTimerOffset) VALUES ('HK001', 'MR', 450.0000, 58.0000, NULL, 0.9000000000);
INSERT INTO tblSiteItemPrice (SiteID, ItemID, Price, USDPrice, DiscountRate, TaskTimerOffset) VALUES ('HK001', 'VP', 1200.0000, 154.0000, 0.1500000000, NULL);
INSERT INTO tblSiteSuitePrice (SiteID, MinPrice, MaxPrice) VALUES ('HK001', 8000.0000, 25000.0000);
INSERT INTO tblExchangeRate (CurrencyCode, ExchangeRate) VALUES ('HKD', 0.1282000000);
INSERT INTO tblExchangeRate (CurrencyCode, ExchangeRate) VALUES ('USD', 1.0000000000);
INSERT INTO tblSiteDefaultDepositRule (SiteID, Deposit, DateCreated, CreateBy, DateUpdate, UpdateBy)
VALUES ('HK001', 2400.0000, '2024-01-01T00:00:00', 'admin', '2024-01-01T00:00:00', 'admin');
INSERT INTO tblSiteCustomDepositRule (SiteID, ItemID, Deposit, DateCreated, CreateBy, DateUpdate, UpdateBy)
VALUES ('HK001', 'VP', 1200.0000, '2024-01-01T00:00:00', 'admin', '2024-01-01T00:00:00', 'admin');
GO
