-- The shop database that the transfer note reads, for PostgreSQL. The stored procedures that the
-- print calls are the functions at the end.

CREATE TABLE Setup (
    ClientName text NOT NULL
);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text NOT NULL DEFAULT '',
    Address1 text NOT NULL DEFAULT '',
    Address2 text NOT NULL DEFAULT '',
    Address3 text NOT NULL DEFAULT '',
    LandLine text NOT NULL DEFAULT '',
    CityName text NOT NULL DEFAULT '',
    Pincode text NOT NULL DEFAULT '',
    TINNumber text NOT NULL DEFAULT '',
    CSTNumber text NOT NULL DEFAULT '',
    AmountPrecision integer NOT NULL DEFAULT 2,
    QtyPrecision integer NOT NULL DEFAULT 0
);

CREATE TABLE StoreOption (
    OptionGroup integer,
    OptionNumber integer,
    StoreCode integer REFERENCES Store,
    OptionValue text NOT NULL,
    PRIMARY KEY (OptionGroup, OptionNumber, StoreCode)
);

CREATE TABLE Product (
    ProductCode integer PRIMARY KEY,
    Company text NOT NULL,
    Commodity text NOT NULL,
    ProductName text NOT NULL,
    BarCode text NOT NULL DEFAULT '',
    MRP numeric(12, 2) NOT NULL
);

CREATE TABLE TransferOut (
    FromStoreCode integer REFERENCES Store,
    Series text,
    TransferNumber integer,
    ToStoreCode integer NOT NULL REFERENCES Store,
    TransferDate date NOT NULL,
    FYear text NOT NULL,
    Remarks text NOT NULL DEFAULT '',
    PRIMARY KEY (FromStoreCode, Series, TransferNumber)
);

CREATE TABLE TransferOutLine (
    FromStoreCode integer,
    Series text,
    TransferNumber integer,
    LineNumber integer,
    ProductCode integer NOT NULL REFERENCES Product,
    Quantity numeric(12, 3) NOT NULL,
    Price numeric(12, 2) NOT NULL,
    Amount numeric(12, 2) NOT NULL,
    PRIMARY KEY (FromStoreCode, Series, TransferNumber, LineNumber),
    FOREIGN KEY (FromStoreCode, Series, TransferNumber) REFERENCES TransferOut
);

-- <StoreDetails><Store .../></StoreDetails>, every attribute present and XML-escaped.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(Code integer) RETURNS text LANGUAGE plpgsql AS $$
DECLARE
    Result text;
BEGIN
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
               Address1 AS "Address1", Address2 AS "Address2", Address3 AS "Address3",
               LandLine AS "LandLine", StoreBrandName AS "StoreBrandName", StoreName AS "StoreName",
               TINNumber AS "TINNumber", CSTNumber AS "CSTNumber", CityName AS "CityName",
               Pincode AS "Pincode")))::text
      INTO Result FROM Store WHERE StoreCode = Code;
    IF Result IS NULL THEN
        RAISE EXCEPTION 'Store % is not held', Code;
    END IF;
    RETURN Result;
END $$;

-- The transfer's quantity and amount for each commodity.
CREATE FUNCTION ssp_TransferCopyDetail4CNPrint(ToDate timestamp, ToNumber integer, ToStore integer, FromStore integer, ToSeries text, Mode integer)
RETURNS TABLE ("Commodity" text, "Quantity" numeric, "Amount" numeric) LANGUAGE sql AS $$
    SELECT p.Commodity, sum(l.Quantity), sum(l.Amount)
      FROM TransferOut t JOIN TransferOutLine l USING (FromStoreCode, Series, TransferNumber) JOIN Product p USING (ProductCode)
     WHERE t.TransferDate = ToDate AND t.TransferNumber = ToNumber AND t.ToStoreCode = ToStore
       AND t.FromStoreCode = FromStore AND t.Series = ToSeries
     GROUP BY p.Commodity ORDER BY p.Commodity
$$;

-- The transfer itself, with the totals of its lines.
CREATE FUNCTION ssp_TransferOutCopyHeader4Print(ToDate timestamp, ToNumber integer, ToStore integer, FromStore integer, ToSeries text)
RETURNS TABLE ("TransferDate" date, "FYear" text, "Remarks" text, "TotalQty" numeric, "TotalAmount" numeric) LANGUAGE sql AS $$
    SELECT t.TransferDate, t.FYear, t.Remarks, coalesce(sum(l.Quantity), 0), coalesce(sum(l.Amount), 0)
      FROM TransferOut t LEFT JOIN TransferOutLine l USING (FromStoreCode, Series, TransferNumber)
     WHERE t.TransferDate = ToDate AND t.TransferNumber = ToNumber AND t.ToStoreCode = ToStore
       AND t.FromStoreCode = FromStore AND t.Series = ToSeries
     GROUP BY t.FromStoreCode, t.Series, t.TransferNumber
$$;

-- The transfer's item lines, numbered from 1.
CREATE FUNCTION ssp_TransferOutCopyDetail4Print(ToDate timestamp, ToNumber integer, ToStore integer, FromStore integer, ToSeries text)
RETURNS TABLE ("SNo" bigint, "Company" text, "ProductName" text, "BarCode" text, "MRP" numeric, "Quantity" numeric, "Price" numeric, "Amount" numeric) LANGUAGE sql AS $$
    SELECT row_number() OVER (ORDER BY l.LineNumber), p.Company, p.ProductName, p.BarCode, p.MRP, l.Quantity, l.Price, l.Amount
      FROM TransferOut t JOIN TransferOutLine l USING (FromStoreCode, Series, TransferNumber) JOIN Product p USING (ProductCode)
     WHERE t.TransferDate = ToDate AND t.TransferNumber = ToNumber AND t.ToStoreCode = ToStore
       AND t.FromStoreCode = FromStore AND t.Series = ToSeries
     ORDER BY l.LineNumber
$$;
