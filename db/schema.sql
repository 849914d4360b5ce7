-- The stores and transfers that the Transfer Out Copy prints, with its three procedures, for PostgreSQL in place
-- of SQL Server. Each procedure is a function that returns its XML (or message) as text; parameter names are quoted
-- because the callers pass them by name, case kept.
DROP TABLE IF EXISTS TransferOutLines, TransferOuts, Stores;

CREATE TABLE Stores (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text,
    Address1 text,
    Address2 text,
    Address3 text,
    CityName text NOT NULL,
    Pincode text NOT NULL,
    Precision integer NOT NULL DEFAULT 2,
    QtyPrecision integer NOT NULL DEFAULT 3
);

CREATE TABLE TransferOuts (
    TransferOutId integer PRIMARY KEY,
    FromStore integer NOT NULL REFERENCES Stores,
    ToStore integer NOT NULL REFERENCES Stores,
    ToSeries text NOT NULL,
    ToNumber integer NOT NULL,
    ToDate date NOT NULL,
    UNIQUE (FromStore, ToSeries, ToNumber)
);

CREATE TABLE TransferOutLines (
    TransferOutId integer NOT NULL REFERENCES TransferOuts,
    LineNumber integer NOT NULL,
    ProductName text NOT NULL,
    HSNCode text NOT NULL,
    MRP numeric(12, 2) NOT NULL,
    Quantity numeric(12, 3) NOT NULL,
    UnitDescription text NOT NULL,
    GrossAmount numeric(12, 2) NOT NULL,
    TransactionAmount numeric(12, 2) NOT NULL,
    PRIMARY KEY (TransferOutId, LineNumber)
);

-- <StoreDetails><Store .../></StoreDetails>; StoreBrandName only where the store has one, the address always.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut("StoreCode" integer) RETURNS text AS $$
    SELECT coalesce((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            StoreName AS "StoreName", StoreBrandName AS "StoreBrandName",
            coalesce(Address1, '') AS "Address1", coalesce(Address2, '') AS "Address2",
            coalesce(Address3, '') AS "Address3", CityName AS "CityName", Pincode AS "Pincode")))::text
        FROM Stores WHERE StoreCode = "StoreCode"), 'No store has the code ' || "StoreCode")
$$ LANGUAGE sql STABLE;

-- <TransferOutCopy><TransferOut .../></TransferOutCopy>, or NULL when there is no such transfer.
CREATE OR REPLACE FUNCTION ssp_TransferOutCopyHeaderXML4Print("ToDate" timestamp, "ToNumber" integer, "ToStore" integer, "FromStore" integer, "ToSeries" text) RETURNS text AS $$
    SELECT xmlelement(name "TransferOutCopy", xmlelement(name "TransferOut", xmlattributes(
        to_char(t.ToDate, 'DD/MM/YYYY') AS "TransferOutDate", t.ToSeries || '/' || t.ToNumber AS "TransferOutNo",
        sum(l.Quantity) AS "Quantity", sum(l.TransactionAmount) AS "TransactionAmount")))::text
    FROM TransferOuts t JOIN TransferOutLines l USING (TransferOutId)
    WHERE t.ToDate = "ToDate"::date AND t.ToNumber = "ToNumber" AND t.ToStore = "ToStore"
        AND t.FromStore = "FromStore" AND t.ToSeries = "ToSeries"
    GROUP BY t.TransferOutId
$$ LANGUAGE sql STABLE;

-- <ProductDetails> with one <ProductDetail .../> a line of the transfer.
CREATE OR REPLACE FUNCTION ssp_TransferOutCopyDetailXML4Print("ToDate" timestamp, "ToNumber" integer, "ToStore" integer, "FromStore" integer, "ToSeries" text) RETURNS text AS $$
    SELECT xmlelement(name "ProductDetails", xmlagg(xmlelement(name "ProductDetail", xmlattributes(
        l.LineNumber AS "SNo", l.ProductName AS "ProductName", l.HSNCode AS "HSNCode", l.MRP AS "MRP",
        l.Quantity AS "Quantity", l.UnitDescription AS "UnitDescription", l.GrossAmount AS "GrossAmount",
        l.TransactionAmount AS "TransactionAmount")) ORDER BY l.LineNumber))::text
    FROM TransferOuts t JOIN TransferOutLines l USING (TransferOutId)
    WHERE t.ToDate = "ToDate"::date AND t.ToNumber = "ToNumber" AND t.ToStore = "ToStore"
        AND t.FromStore = "FromStore" AND t.ToSeries = "ToSeries"
$$ LANGUAGE sql STABLE;
