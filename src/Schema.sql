-- Fennoren's bill print: the tables and functions that Bill/Transaction/IxvaVan.vb reads.
-- Function parameters carry the names that the print passes, quoted because the names are
-- sent as they are spelt; their types are those of the values passed (a Date comes as timestamp).

CREATE TABLE Setup (
    ClientName text NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    Address1 text,
    Address2 text,
    Address3 text,
    CityName text,
    Pincode text,
    Mobile text,
    LandLine text,
    Email text,
    DLNumber text,
    CIN text,
    GSTIN text,
    Precision integer NOT NULL DEFAULT 2
);

CREATE TABLE OptionGroup (
    OptionGroupId serial PRIMARY KEY,
    OptionGroupDescription text NOT NULL
);

CREATE TABLE OptionParameter (
    OptionGroupId integer NOT NULL REFERENCES OptionGroup,
    StoreCode integer NOT NULL REFERENCES Store,
    ParameterKey text NOT NULL,
    ParameterValue text NOT NULL DEFAULT '',
    PRIMARY KEY (OptionGroupId, StoreCode, ParameterKey)
);

-- TaxType: 0 to 2 print the state's tax as SGST, 3 as UTGST.
CREATE TABLE Bill (
    TransId serial PRIMARY KEY,
    StoreCode integer NOT NULL REFERENCES Store,
    TerminalNumber integer NOT NULL DEFAULT 1,
    BillDate date NOT NULL,
    BillTime time NOT NULL,
    BillSeries text NOT NULL,
    BillNumber integer NOT NULL,
    CustomerName text,
    GSTNumber text,
    CAMobile text,
    Address1 text,
    Address2 text,
    Address3 text,
    CACityName text,
    CAPincode text,
    DoctorName text,
    PODState text,
    PODStateName text,
    TaxType integer NOT NULL DEFAULT 0,
    TotalItems integer NOT NULL,
    TotalVAT numeric(12, 2) NOT NULL,
    DiscountAmount numeric(12, 2),
    BillAmount numeric(12, 2) NOT NULL,
    UNIQUE (StoreCode, BillDate, BillSeries, BillNumber)
);

-- One line of a bill; the tax columns are this line's amounts of each tax.
CREATE TABLE BillLine (
    TransId integer NOT NULL REFERENCES Bill,
    SNo integer NOT NULL,
    ProductName text NOT NULL,
    HSNCode text,
    UnitDescription text,
    MfrShortName text,
    BatchDescription text,
    ExpDate date,
    Quantity numeric(12, 3) NOT NULL,
    Rate numeric(12, 2) NOT NULL,
    GrossWithDiscount numeric(12, 2) NOT NULL,
    BillAmount numeric(12, 2) NOT NULL,
    SaleUnit numeric(12, 3) NOT NULL DEFAULT 1,
    TaxDescription text NOT NULL,
    BaseValue numeric(12, 2) NOT NULL,
    SGST numeric(12, 2) NOT NULL DEFAULT 0,
    UTGST numeric(12, 2) NOT NULL DEFAULT 0,
    CGST numeric(12, 2) NOT NULL DEFAULT 0,
    IGST numeric(12, 2) NOT NULL DEFAULT 0,
    Cess numeric(12, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (TransId, SNo)
);

CREATE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
        b.BillSeries || b.BillNumber AS "BillNumber",
        to_char(b.BillDate, 'DD/MM/YYYY') AS "BillDate",
        to_char(b.BillTime, 'HH24:MI') AS "BillTime",
        b.CustomerName AS "CustomerName",
        b.GSTNumber AS "GSTNumber",
        b.CAMobile AS "CAMobile",
        b.Address1 AS "Address1",
        b.Address2 AS "Address2",
        b.Address3 AS "Address3",
        coalesce(b.CACityName, '') AS "CACityName",
        coalesce(b.CAPincode, '') AS "CAPincode",
        b.DoctorName AS "DoctorName",
        b.PODState AS "PODState",
        b.PODStateName AS "PODStateName",
        s.GSTIN AS "StoreGSTIN",
        b.TotalItems AS "TotalItems",
        b.TotalVAT AS "TotalVAT",
        b.BillAmount AS "BillAmount",
        coalesce(b.DiscountAmount::text, '') AS "DiscountAmount",
        b.TransId AS "TransId",
        b.TaxType AS "TaxType")))::text
    FROM Bill b JOIN Store s ON s.StoreCode = b.StoreCode
    WHERE b.BillDate = "BDate"::date AND b.BillSeries = "BSeries" AND b.BillNumber = "BNumber" AND b.StoreCode = "SCode"
$$;

CREATE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlforest(
        l.SNo AS "SNo",
        l.ProductName AS "ProductName",
        coalesce(l.HSNCode, '') AS "HSNCode",
        coalesce(l.UnitDescription, '') AS "UnitDescription",
        coalesce(l.MfrShortName, '') AS "MfrShortName",
        coalesce(l.BatchDescription, '') AS "BatchDescription",
        coalesce(to_char(l.ExpDate, 'MM/YY'), '') AS "ExpDate1",
        l.Quantity AS "Quantity",
        l.Rate AS "Rate",
        l.GrossWithDiscount AS "GrossWithDiscount",
        l.BillAmount AS "BillAmount",
        l.SaleUnit AS "SaleUnit")) ORDER BY l.SNo))::text
    FROM Bill b JOIN BillLine l ON l.TransId = b.TransId
    WHERE b.BillDate = "BDate"::date AND b.BillSeries = "BSeries" AND b.BillNumber = "BNumber" AND b.StoreCode = "SCode"
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut("StoreCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        s.Address1 AS "Address1",
        s.Address2 AS "Address2",
        s.Address3 AS "Address3",
        coalesce(s.CityName, '') AS "CityName",
        coalesce(s.Pincode, '') AS "Pincode",
        s.Mobile AS "Mobile",
        s.LandLine AS "LandLine",
        s.Email AS "Email",
        s.DLNumber AS "DLNumber",
        s.CIN AS "CIN")))::text
    FROM Store s
    WHERE s.StoreCode = "StoreCode"
$$;

CREATE FUNCTION SSP_GetTaxBreakUp4Transaction("TransDate" timestamp, "TransSeries" text, "TransNumber" integer, "StoreCode" integer, "TerminalNumber" integer, "TransID" integer)
RETURNS TABLE ("Description" text, "Basevalue" numeric, "SGST" numeric, "UTGST" numeric, "CGST" numeric, "IGST" numeric, "Cess" numeric, "TaxAmount" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l.TaxDescription, sum(l.BaseValue), sum(l.SGST), sum(l.UTGST), sum(l.CGST), sum(l.IGST), sum(l.Cess),
           sum(l.SGST + l.UTGST + l.CGST + l.IGST + l.Cess)
    FROM BillLine l
    WHERE l.TransId = "TransID"
    GROUP BY l.TaxDescription
    ORDER BY l.TaxDescription
$$;
