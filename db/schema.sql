-- The database that the transfer-in print reads, for PostgreSQL (standing in for the SQL Server
-- database that the code was written against). Unquoted names: PostgreSQL folds them to lower case,
-- so the code's mixed-case names such as StoreCode find them. The functions' parameters are quoted:
-- Npgsql passes the code's parameter names quoted, as they are written.

CREATE TABLE Stores (
    StoreCode integer PRIMARY KEY,
    StoreName text NOT NULL,
    StoreBrandName text,
    Address1 text,
    Address2 text,
    Address3 text,
    CityName text,
    Pincode text,
    LandLine text,
    TINNumber text,
    CSTNumber text,
    Precision integer NOT NULL DEFAULT 2,
    CommissionPercentage numeric(5, 2) NOT NULL DEFAULT 0,
    TimeDiff text
);

CREATE TABLE Setup (
    ClientName text NOT NULL
);

-- Options by module and option number or by key; StoreCode 0 holds the general value.
CREATE TABLE Options (
    ModuleId integer,
    OptionNo integer,
    ParamKey text,
    StoreCode integer NOT NULL DEFAULT 0,
    OptionValue text
);

CREATE TABLE TransferIn (
    StoreCode integer NOT NULL REFERENCES Stores,
    TransactionDate date NOT NULL,
    TransactionSeries text NOT NULL,
    TransactionNumber integer NOT NULL,
    FromStoreCode integer NOT NULL REFERENCES Stores,
    IndentNumber text NOT NULL DEFAULT '',
    IndentDate date,
    PRIMARY KEY (StoreCode, TransactionDate, TransactionSeries, TransactionNumber)
);

CREATE TABLE TransferInItems (
    StoreCode integer NOT NULL,
    TransactionDate date NOT NULL,
    TransactionSeries text NOT NULL,
    TransactionNumber integer NOT NULL,
    LineNo integer NOT NULL,
    AlternateProductCodes text NOT NULL,
    MRP numeric(12, 2) NOT NULL,
    SizeDetails text NOT NULL DEFAULT '',
    Quantity integer NOT NULL,
    PRIMARY KEY (StoreCode, TransactionDate, TransactionSeries, TransactionNumber, LineNo),
    FOREIGN KEY (StoreCode, TransactionDate, TransactionSeries, TransactionNumber) REFERENCES TransferIn
);

-- <StoreDetails><Store .../></StoreDetails>, every attribute present even when empty; NULL when
-- there is no such store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut("StoreCode" integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        s.StoreName AS "StoreName",
        COALESCE(s.StoreBrandName, '') AS "StoreBrandName",
        COALESCE(s.Address1, '') AS "Address1",
        COALESCE(s.Address2, '') AS "Address2",
        COALESCE(s.Address3, '') AS "Address3",
        COALESCE(s.CityName, '') AS "CityName",
        COALESCE(s.Pincode, '') AS "Pincode",
        COALESCE(s.LandLine, '') AS "LandLine",
        COALESCE(s.TINNumber, '') AS "TINNumber",
        COALESCE(s.CSTNumber, '') AS "CSTNumber")))::text
    FROM Stores s WHERE s.StoreCode = "StoreCode"
$$;

-- <TransferInCopy><TransferIn IndentNumber=".." IndentDate="dd/mm/yy"/></TransferInCopy>; an empty
-- TransferInCopy when there is no such transfer.
CREATE FUNCTION ssp_TransferInCopyHeader4Print("FDate" timestamp, "gNumber" integer, "gSeries" text, "SCode" integer, "FSCode" integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "TransferInCopy", (
        SELECT xmlagg(xmlelement(name "TransferIn", xmlattributes(
            t.IndentNumber AS "IndentNumber",
            COALESCE(to_char(t.IndentDate, 'DD/MM/YY'), '') AS "IndentDate")))
        FROM TransferIn t
        WHERE t.StoreCode = "SCode" AND t.FromStoreCode = "FSCode" AND t.TransactionDate = "FDate"::date
          AND t.TransactionSeries = "gSeries" AND t.TransactionNumber = "gNumber"))::text
$$;

-- <ProductDetails><Products .../>...</ProductDetails>, the transfer's items in line order. Mode is
-- taken for the callers' form; both modes give the same rows.
CREATE FUNCTION ssp_TransferInCopyDetailXML("gDate" timestamp, "gNumber" integer, "gSeries" text, "SCode" integer, "FSCode" integer, "Mode" integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "ProductDetails", (
        SELECT xmlagg(xmlelement(name "Products", xmlattributes(
            i.AlternateProductCodes AS "AlternateProductCodes",
            i.MRP AS "MRP",
            i.SizeDetails AS "SizeDetails",
            i.Quantity AS "Quantity")) ORDER BY i.LineNo)
        FROM TransferIn t JOIN TransferInItems i USING (StoreCode, TransactionDate, TransactionSeries, TransactionNumber)
        WHERE t.StoreCode = "SCode" AND t.FromStoreCode = "FSCode" AND t.TransactionDate = "gDate"::date
          AND t.TransactionSeries = "gSeries" AND t.TransactionNumber = "gNumber"))::text
$$;
