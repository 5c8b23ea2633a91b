-- Stand-in for the application's SQL Server database: the tables that the print procedures read, and
-- ssp_GetStoreDetails4PrintOut, ssp_BillCopyHeader4Print and ssp_BillCopyDetail4Print as functions that
-- return the procedures' XML text.

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text,
    Address1 text,
    Address2 text,
    Address3 text,
    CityName text,
    Pincode text,
    Email text,
    LandLine text,
    Fax text,
    TINNumber text,
    CSTNumber text,
    Precision integer NOT NULL DEFAULT 2
);

CREATE TABLE Setup (
    SetupId integer PRIMARY KEY,
    Information text
);

CREATE TABLE BillHeader (
    StoreCode integer NOT NULL REFERENCES Store,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    BillDate date NOT NULL,
    CustomerCode integer NOT NULL DEFAULT 0,
    Transport text,
    GrossAmount numeric(14, 2) NOT NULL DEFAULT 0,
    ROD numeric(14, 2) NOT NULL DEFAULT 0,
    TotalQuantity numeric(14, 3) NOT NULL DEFAULT 0,
    BillAmount numeric(14, 2) NOT NULL DEFAULT 0,
    DiscountAmount numeric(14, 2) NOT NULL DEFAULT 0,
    TotalVAT numeric(14, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, BillSeries, BillNumber, BillDate)
);

CREATE TABLE BillDetail (
    StoreCode integer NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    BillDate date NOT NULL,
    LineNumber integer NOT NULL,
    ProductCode text NOT NULL,
    ProductName text NOT NULL,
    MRP numeric NOT NULL DEFAULT 0,
    Quantity numeric NOT NULL,
    UnitDescription text NOT NULL DEFAULT '',
    Tax text NOT NULL DEFAULT '',
    TaxAmount numeric NOT NULL DEFAULT 0,
    Price numeric NOT NULL,
    PDiscountPer numeric NOT NULL DEFAULT 0,
    GrossAmount numeric NOT NULL,
    PRIMARY KEY (StoreCode, BillSeries, BillNumber, BillDate, LineNumber),
    FOREIGN KEY (StoreCode, BillSeries, BillNumber, BillDate) REFERENCES BillHeader
);

-- <StoreDetails><Store .../></StoreDetails>, every attribute present; an unknown store is an error.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode integer) RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
               StoreName AS "StoreName", coalesce(StoreBrandName, '') AS "StoreBrandName",
               coalesce(Address1, '') AS "Address1", coalesce(Address2, '') AS "Address2",
               coalesce(Address3, '') AS "Address3", coalesce(CityName, '') AS "CityName",
               coalesce(Pincode, '') AS "Pincode", coalesce(Email, '') AS "Email",
               coalesce(LandLine, '') AS "LandLine", coalesce(Fax, '') AS "Fax",
               coalesce(TINNumber, '') AS "TINNumber", coalesce(CSTNumber, '') AS "CSTNumber",
               Precision AS "Precision")))::text
      INTO result
      FROM Store
     WHERE StoreCode = p_StoreCode;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Store % not found', p_StoreCode;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;

-- <BillInfo><BillHeader .../></BillInfo>; an unknown bill is an error.
CREATE FUNCTION ssp_BillCopyHeader4Print(p_BillDate date, p_BillSeries text, p_BillNumber integer, p_StoreCode integer)
RETURNS text AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
               to_char(BillDate, 'DD/MM/YYYY') AS "BillDate", CustomerCode AS "CustomerCode",
               coalesce(Transport, '') AS "Transport", GrossAmount AS "GrossAmount", ROD AS "ROD",
               TotalQuantity AS "TotalQuantity", BillAmount AS "BillAmount",
               DiscountAmount AS "DiscountAmount", TotalVAT AS "TotalVAT")))::text
      INTO result
      FROM BillHeader
     WHERE BillDate = p_BillDate AND BillSeries = p_BillSeries AND BillNumber = p_BillNumber
       AND StoreCode = p_StoreCode;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Bill % % of store % on % not found', p_BillSeries, p_BillNumber, p_StoreCode, p_BillDate;
    END IF;
    RETURN result;
END
$$ LANGUAGE plpgsql;

-- <BillInfo> with one Products element a bill line, amounts and rates rounded to the given decimals.
CREATE FUNCTION ssp_BillCopyDetail4Print(p_BillDate date, p_BillSeries text, p_BillNumber integer, p_StoreCode integer,
                                         p_ValuePrecision integer, p_RatePrecision integer)
RETURNS text AS $$
    SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Products", xmlattributes(
               ProductCode AS "ProductCode", ProductName AS "ProductName",
               round(MRP, p_RatePrecision) AS "MRP", Quantity AS "Quantity",
               UnitDescription AS "UnitDescription", Tax AS "Tax",
               round(TaxAmount, p_ValuePrecision) AS "TaxAmount", round(Price, p_RatePrecision) AS "Price",
               round(PDiscountPer, p_RatePrecision) AS "PDiscountPer",
               round(GrossAmount, p_ValuePrecision) AS "GrossAmount")) ORDER BY LineNumber))::text
      FROM BillDetail
     WHERE BillDate = p_BillDate AND BillSeries = p_BillSeries AND BillNumber = p_BillNumber
       AND StoreCode = p_StoreCode;
$$ LANGUAGE sql;
