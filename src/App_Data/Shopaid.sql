-- The shop database behind the internal PO print: stores, their options, the client's setup,
-- internal purchase orders and their lines, the procedures that give the print its XML, and a
-- sample order. start.sh loads it into both databases of Web.config; loading it again starts
-- afresh.
DROP TABLE IF EXISTS InternalPODetail, InternalPO, StoreOption, Store, Setup CASCADE;

CREATE TABLE Setup (
    ClientName varchar(100) NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName varchar(100) NOT NULL,
    StoreBrandName varchar(100),
    StoreBrandName1 varchar(100),
    Address1 varchar(100),
    Address2 varchar(100),
    Address3 varchar(100),
    CityName varchar(60),
    Pincode varchar(20),
    Mobile varchar(20),
    LandLine varchar(20),
    Fax varchar(20),
    Email varchar(100),
    TINNumber varchar(30),
    CSTNumber varchar(30),
    ServiceTaxNumber varchar(30)
);

CREATE TABLE StoreOption (
    StoreCode integer NOT NULL,
    ParamKey varchar(50) NOT NULL,
    OptionValue varchar(500),
    PRIMARY KEY (StoreCode, ParamKey)
);

-- StoreCode and RegionCode are the requesting store's; WarehouseCode is the issuing store.
CREATE TABLE InternalPO (
    StoreCode integer NOT NULL,
    RegionCode integer NOT NULL,
    IPOSeries varchar(10) NOT NULL,
    IPONumber integer NOT NULL,
    IPODate date NOT NULL,
    IsPending boolean NOT NULL,
    WarehouseCode integer NOT NULL,
    Remarks varchar(500),
    PRIMARY KEY (StoreCode, RegionCode, IPOSeries, IPONumber, IPODate)
);

CREATE TABLE InternalPODetail (
    StoreCode integer NOT NULL,
    RegionCode integer NOT NULL,
    IPOSeries varchar(10) NOT NULL,
    IPONumber integer NOT NULL,
    IPODate date NOT NULL,
    LineNumber integer NOT NULL,
    Article varchar(30) NOT NULL,
    ProductName varchar(100) NOT NULL,
    Size varchar(20),
    Color varchar(30),
    IndentQuantity integer NOT NULL,
    PurchasePrice numeric(12, 2) NOT NULL,
    TaxPercent numeric(5, 2) NOT NULL,
    PRIMARY KEY (StoreCode, RegionCode, IPOSeries, IPONumber, IPODate, LineNumber),
    FOREIGN KEY (StoreCode, RegionCode, IPOSeries, IPONumber, IPODate) REFERENCES InternalPO
);

-- A line's value, quantity times price, and its tax, each rounded to paise: the detail
-- procedure's TotalPrice is their sum, and the header's totals add them up over the lines.
CREATE VIEW InternalPOLine AS
    SELECT d.*,
        round(d.IndentQuantity * d.PurchasePrice, 2) AS LineValue,
        round(d.IndentQuantity * d.PurchasePrice * d.TaxPercent / 100, 2) AS LineTax
    FROM InternalPODetail d;

-- <StoreDetails><Store StoreName="..." .../></StoreDetails>, every attribute present and empty
-- where the store has no value; NULL when there is no such store.
DROP FUNCTION IF EXISTS ssp_GetStoreDetails4PrintOut;
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(pStoreCode text) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        StoreName AS "StoreName",
        coalesce(StoreBrandName, '') AS "StoreBrandName",
        coalesce(StoreBrandName1, '') AS "StoreBrandName1",
        coalesce(Address1, '') AS "Address1",
        coalesce(Address2, '') AS "Address2",
        coalesce(Address3, '') AS "Address3",
        coalesce(CityName, '') AS "CityName",
        coalesce(Pincode, '') AS "Pincode",
        coalesce(Mobile, '') AS "Mobile",
        coalesce(LandLine, '') AS "LandLine",
        coalesce(Fax, '') AS "Fax",
        coalesce(Email, '') AS "Email",
        coalesce(TINNumber, '') AS "TINNumber",
        coalesce(CSTNumber, '') AS "CSTNumber",
        coalesce(ServiceTaxNumber, '') AS "ServiceTaxNumber")))::text
    FROM Store
    WHERE StoreCode = pStoreCode::integer
$$;

-- The parameters are named as IPOPrintHelper passes them, case and all. TransID, the
-- transaction type, does not change the order found.
DROP FUNCTION IF EXISTS ssp_GetInternalPOCopyHeader4Print;
CREATE FUNCTION ssp_GetInternalPOCopyHeader4Print("gDate" text, "gSeries" text, "gNumber" integer, "SCode" integer,
        "RCode" integer, "TransID" integer, "gPending" boolean) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "IPOHeader", xmlelement(name "Header", xmlattributes(
        h.WarehouseCode AS "WarehouseCode",
        to_char(h.IPODate, 'DD/MM/YYYY') AS "IPoDateNew",
        t.SubTotal + t.TotalVat AS "TotalAmount",
        t.SubTotal AS "SubTotal",
        t.TotalVat AS "TotalVat",
        t.NetQuantity AS "NetQuantity",
        coalesce(h.Remarks, '') AS "Remarks")))::text
    FROM InternalPO h,
        LATERAL (SELECT coalesce(sum(d.LineValue), 0) AS SubTotal,
                        coalesce(sum(d.LineTax), 0) AS TotalVat,
                        coalesce(sum(d.IndentQuantity), 0) AS NetQuantity
                 FROM InternalPOLine d
                 WHERE (d.StoreCode, d.RegionCode, d.IPOSeries, d.IPONumber, d.IPODate)
                     = (h.StoreCode, h.RegionCode, h.IPOSeries, h.IPONumber, h.IPODate)) t
    WHERE h.StoreCode = "SCode" AND h.RegionCode = "RCode" AND h.IPOSeries = "gSeries"
        AND h.IPONumber = "gNumber" AND h.IPODate = "gDate"::date AND h.IsPending = "gPending"
$$;

DROP FUNCTION IF EXISTS ssp_GetInternalPOCopyDetail4Print;
CREATE FUNCTION ssp_GetInternalPOCopyDetail4Print("gDate" text, "gSeries" text, "gNumber" integer, "SCode" integer,
        "RCode" integer, "TransID" integer, "gPending" boolean) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "IPODetails", xmlagg(xmlelement(name "Product", xmlattributes(
        d.Article AS "Article",
        d.ProductName AS "ProductName",
        coalesce(d.Size, '') AS "Size",
        coalesce(d.Color, '') AS "Color",
        d.IndentQuantity AS "IndentQuantity",
        d.PurchasePrice AS "PurchasePrice",
        d.TaxPercent || '%' AS "TaxDescription",
        d.LineValue + d.LineTax AS "TotalPrice"))
        ORDER BY d.LineNumber))::text
    FROM InternalPO h
        JOIN InternalPOLine d ON (d.StoreCode, d.RegionCode, d.IPOSeries, d.IPONumber, d.IPODate)
            = (h.StoreCode, h.RegionCode, h.IPOSeries, h.IPONumber, h.IPODate)
    WHERE h.StoreCode = "SCode" AND h.RegionCode = "RCode" AND h.IPOSeries = "gSeries"
        AND h.IPONumber = "gNumber" AND h.IPODate = "gDate"::date AND h.IsPending = "gPending"
$$;

-- The sample order that ShowBraveTro.aspx prints: store 1 asks warehouse store 2 for three lines.
INSERT INTO Setup VALUES ('Norneno Retail');

INSERT INTO Store VALUES
    (1, 'Norneno Indiranagar', 'Norneno', 'Norneno Fashions', '12, 100 Feet Road', 'HAL 2nd Stage', '',
     'Bengaluru', '560038', '9845012345', '080-25201234', '', 'indiranagar@norneno.example', '29AABCN1234F1Z5', '', ''),
    (2, 'Norneno Central Warehouse', 'Norneno', 'Norneno Fashions', 'Plot 7, KIADB Industrial Area', 'Hoskote', '',
     'Bengaluru Rural', '562114', '9845067890', '080-27971234', '080-27971235', 'warehouse@norneno.example',
     '29AABCN1234F1Z6', 'CST/29/4411', 'AABCN1234FSD001');

INSERT INTO InternalPO VALUES (1, 1, 'IPO', 104, '2017-05-17', true, 2, 'Urgent for the summer sale');

INSERT INTO InternalPODetail VALUES
    (1, 1, 'IPO', 104, '2017-05-17', 1, 'A1001', 'Cotton Kurta', 'M', 'Indigo', 2, 50.00, 5.00),
    (1, 1, 'IPO', 104, '2017-05-17', 2, 'A1002', 'Linen Shirt', 'L', 'White', 3, 10.00, 12.00),
    (1, 1, 'IPO', 104, '2017-05-17', 3, 'A1003', 'Denim Jeans', '32', 'Blue', 1, 799.00, 12.00);
