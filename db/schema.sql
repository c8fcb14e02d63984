-- The tables and stored functions that the print plug-in reads. Loading it again keeps the data.

CREATE TABLE IF NOT EXISTS Store (
    StoreCode integer PRIMARY KEY,
    StoreBrandName text NOT NULL,
    Address1 text,
    Address2 text,
    Address3 text,
    Pincode text,
    CityName text,
    LandLine text,
    Fax text,
    Email text,
    TINNumber text,
    CSTNumber text,
    OutletOwnership integer
);

CREATE TABLE IF NOT EXISTS StoreOption (
    StoreCode integer NOT NULL REFERENCES Store,
    OptionType integer NOT NULL,
    OptionId integer NOT NULL,
    OptionValue text,
    PRIMARY KEY (StoreCode, OptionType, OptionId)
);

-- An internal sales bill: stock sent from the issuing store SCode to the receiving store CustomerCode.
CREATE TABLE IF NOT EXISTS ISBill (
    SCode integer NOT NULL REFERENCES Store,
    BillDate date NOT NULL,
    BSeries text NOT NULL,
    BNumber integer NOT NULL,
    BillTime time NOT NULL DEFAULT '00:00',
    CustomerCode integer NOT NULL,
    TransId integer NOT NULL DEFAULT 0,
    TransactionValidity integer NOT NULL DEFAULT 0,
    HAbatement numeric NOT NULL DEFAULT 0,
    HCenvat numeric NOT NULL DEFAULT 0,
    HEduCESS numeric NOT NULL DEFAULT 0,
    HShEducess numeric NOT NULL DEFAULT 0,
    DiscountPercentage numeric NOT NULL DEFAULT 0,
    DiscountAmount numeric(12,2) NOT NULL DEFAULT 0,
    TtlTNGSTAmount numeric(12,2) NOT NULL DEFAULT 0,
    TaxDescription text NOT NULL DEFAULT '',
    LRNumber text,
    LRDate date,
    TransportName text,
    DocBy text,
    AgentName text,
    AreaName text,
    BankName text,
    OrderNumber text,
    NotificationNumber text,
    PRIMARY KEY (SCode, BillDate, BSeries, BNumber)
);

CREATE TABLE IF NOT EXISTS ISBillLine (
    SCode integer NOT NULL,
    BillDate date NOT NULL,
    BSeries text NOT NULL,
    BNumber integer NOT NULL,
    LineNumber integer NOT NULL,
    ChapterNumber text,
    Commodity text,
    Quantity numeric NOT NULL,
    MRPValue numeric(12,2) NOT NULL,
    AccessableValue numeric(12,2) NOT NULL,
    CenVAT numeric(12,2) NOT NULL,
    EduCESS numeric(12,2) NOT NULL,
    ShEduCESS numeric(12,2) NOT NULL,
    Total numeric(12,2) NOT NULL,
    PRIMARY KEY (SCode, BillDate, BSeries, BNumber, LineNumber),
    FOREIGN KEY (SCode, BillDate, BSeries, BNumber) REFERENCES ISBill ON DELETE CASCADE
);

-- The store's details as <StoreDetails><Store .../></StoreDetails>, or a message for a store it doesn't know.
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(StoreCode integer) RETURNS text AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            s.StoreBrandName AS "StoreBrandName",
            COALESCE(s.Address1, '') AS "Address1",
            COALESCE(s.Address2, '') AS "Address2",
            COALESCE(s.Address3, '') AS "Address3",
            COALESCE(s.Pincode, '') AS "Pincode",
            COALESCE(s.CityName, '') AS "CityName",
            COALESCE(s.LandLine, '') AS "LandLine",
            COALESCE(s.Fax, '') AS "Fax",
            COALESCE(s.Email, '') AS "Email",
            COALESCE(s.TINNumber, '') AS "TINNumber",
            COALESCE(s.CSTNumber, '') AS "CSTNumber",
            COALESCE(s.OutletOwnership::text, '') AS "OutletOwnership")))::text
        FROM Store s WHERE s.StoreCode = $1),
        'Store ' || $1 || ' was not found');
$$ LANGUAGE sql STABLE;

-- Mode 'Header': one <Line/> a bill line, in line order. Mode 'HeaderTotal': one
-- <BillInfo><BillHeaderTotal/></BillInfo> with the bill's totals, laid out as the report adds them:
-- MRP value, less discount, sub total, add excise duty, sub total, add TNVAT/CST, total.
CREATE OR REPLACE FUNCTION ssp_GetISPrint4Mirevio("BillDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer, "Mode" text)
RETURNS SETOF text AS $$
    (SELECT xmlelement(name "Line", xmlattributes(
            l.ChapterNumber AS "ChapterNumber",
            l.Commodity AS "Commodity",
            l.Quantity AS "Quantity",
            l.MRPValue AS "MRPValue",
            l.AccessableValue AS "AccessableValue",
            l.CenVAT AS "CenVAT",
            l.EduCESS AS "EduCESS",
            l.ShEduCESS AS "ShEduCESS",
            l.Total AS "Total",
            b.HAbatement AS "HAbatement",
            b.HCenvat AS "HCenvat",
            b.HEduCESS AS "HEduCESS",
            b.HShEducess AS "HShEducess"))::text
     FROM ISBill b JOIN ISBillLine l USING (SCode, BillDate, BSeries, BNumber)
     WHERE $5 = 'Header' AND b.BillDate = $1::date AND b.BSeries = $2 AND b.BNumber = $3 AND b.SCode = $4
     ORDER BY l.LineNumber)
    UNION ALL
    SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeaderTotal", xmlattributes(
            t.TtlQuantity AS "TtlQuantity",
            t.TtlMRPValue AS "TtlMRPValue",
            t.TtlCenVAT AS "TtlCenVAT",
            t.TtlEduCESS AS "TtlEduCESS",
            t.TtlShEduCESS AS "TtlShEduCESS",
            t.TotalAmt AS "TotalAmt",
            b.DiscountPercentage AS "DiscountPercentage",
            b.DiscountAmount AS "DiscountAmount",
            t.TtlMRPValue - b.DiscountAmount AS "SubTotal1",
            t.TtlMRPValue - b.DiscountAmount + t.TotalAmt AS "SubTotal2",
            b.TtlTNGSTAmount AS "TtlTNGSTAmount",
            t.TtlMRPValue - b.DiscountAmount + t.TotalAmt + b.TtlTNGSTAmount AS "GrandTotal",
            b.TaxDescription AS "TaxDescription",
            b.TransId AS "TransId",
            b.TransactionValidity AS "TransactionValidity",
            b.CustomerCode AS "CustomerCode",
            to_char(b.BillDate, 'DD/MM/YYYY') AS "BillDate",
            to_char(b.BillDate, 'DD-Mon-YYYY') AS "FormatedBillDate",
            to_char(b.BillTime, 'HH24:MI') AS "BillTime",
            COALESCE(b.LRNumber, '') AS "LRNumber",
            COALESCE(to_char(b.LRDate, 'DD/MM/YYYY'), '') AS "LRDate",
            b.TransportName AS "TransportName",
            b.DocBy AS "DocBy",
            b.AgentName AS "AgentName",
            b.AreaName AS "AreaName",
            b.BankName AS "BankName",
            b.OrderNumber AS "OrderNumber",
            b.NotificationNumber AS "NotificationNumber")))::text
    FROM ISBill b CROSS JOIN LATERAL (
        SELECT sum(l.Quantity) AS TtlQuantity, sum(l.MRPValue) AS TtlMRPValue, sum(l.CenVAT) AS TtlCenVAT,
               sum(l.EduCESS) AS TtlEduCESS, sum(l.ShEduCESS) AS TtlShEduCESS, sum(l.Total) AS TotalAmt
        FROM ISBillLine l
        WHERE l.SCode = b.SCode AND l.BillDate = b.BillDate AND l.BSeries = b.BSeries AND l.BNumber = b.BNumber) t
    WHERE $5 = 'HeaderTotal' AND b.BillDate = $1::date AND b.BSeries = $2 AND b.BNumber = $3 AND b.SCode = $4;
$$ LANGUAGE sql STABLE;
