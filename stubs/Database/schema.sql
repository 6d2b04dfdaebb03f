-- Stand-in for the host's database, on PostgreSQL: the tables and functions that the plug-in
-- and the host's libraries in stubs/Host read. Transactions are keyed by store, date, series
-- and number. Every XML element and attribute is written even when its value is empty.

CREATE TABLE ClientSetup (ClientName varchar(100) NOT NULL);

CREATE TABLE City (CityCode integer PRIMARY KEY, CityName varchar(50) NOT NULL);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    Address1 varchar(100), Address2 varchar(100), CityCode integer,
    Pincode varchar(10), LandLine varchar(20), TINNumber varchar(20));

CREATE TABLE StoreOption (
    StoreCode integer, ParamKey varchar(50), ParamValue varchar(200) NOT NULL,
    PRIMARY KEY (StoreCode, ParamKey));

CREATE TABLE Supplier (
    SupplierCode varchar(20) PRIMARY KEY, SupplierName varchar(100),
    SPAddress1 varchar(100), SPAddress2 varchar(100), SPAddress3 varchar(100),
    SPCity integer NOT NULL DEFAULT 0, SPPinCode varchar(10),
    SPMobile varchar(20), SPLandLine varchar(20), TDTINNumber varchar(20));

CREATE TABLE TransactionHeader (
    StoreCode integer, TransactionDate date, TransactionSeries varchar(10), TransactionNumber integer,
    TransID integer NOT NULL, SupplierCode varchar(20), GRNNumber varchar(20), GRNDate date,
    PONumber varchar(20), PODate date, InvoiceNumber varchar(20), InvoiceDate date, TotalQuantity numeric,
    PRIMARY KEY (StoreCode, TransactionDate, TransactionSeries, TransactionNumber));

CREATE TABLE TransactionDetail (
    StoreCode integer, TransactionDate date, TransactionSeries varchar(10), TransactionNumber integer,
    SNo integer, ProductName varchar(100), EANCode varchar(20), StockReceived numeric, MRP numeric,
    PurchasePrice numeric, PTax numeric, TotalTax numeric, DiscountPer numeric, DiscountAmt numeric,
    FreeQty numeric, TotalAmount numeric, MarginOnSale numeric, MarginOnCost numeric,
    PRIMARY KEY (StoreCode, TransactionDate, TransactionSeries, TransactionNumber, SNo));

-- <StoreDetails><Store .../></StoreDetails>, or nothing for an unknown store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_store integer) RETURNS xml LANGUAGE sql AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        coalesce(s.Address1, '') AS "Address1", coalesce(s.Address2, '') AS "Address2",
        coalesce(c.CityName, '') AS "CityName", coalesce(s.Pincode, '') AS "Pincode",
        coalesce(s.LandLine, '') AS "LandLine", coalesce(s.TINNumber, '') AS "TINNumber")))
    FROM Store s LEFT JOIN City c ON c.CityCode = s.CityCode
    WHERE s.StoreCode = p_store
$$;

-- <Header><Row>...</Row></Header>: one row, which DataSet.ReadXml reads as one table.
CREATE FUNCTION ssp_GetInvoiceCopyHeader4Print(p_store integer, p_date date, p_series text, p_number integer)
RETURNS xml LANGUAGE sql AS $$
    SELECT xmlelement(name "Header", xmlelement(name "Row", xmlforest(
        h.TransID AS "TransID", coalesce(h.SupplierCode, '') AS "SupplierCode",
        coalesce(h.GRNNumber, '') AS "GRNNumber", coalesce(h.GRNDate::text, '') AS "GRNDate",
        coalesce(h.PONumber, '') AS "PONumber", coalesce(h.PODate::text, '') AS "PODate",
        coalesce(h.InvoiceNumber, '') AS "InvoiceNumber", coalesce(h.InvoiceDate::text, '') AS "InvoiceDate",
        coalesce(h.TotalQuantity::text, '') AS "TotalQuantity")))
    FROM TransactionHeader h
    WHERE h.StoreCode = p_store AND h.TransactionDate = p_date
      AND h.TransactionSeries = p_series AND h.TransactionNumber = p_number
$$;

-- <Details><Product>...</Product>...</Details>: a row a line, in SNo order.
CREATE FUNCTION ssp_GetInvoiceCopyDetail4Print(p_store integer, p_date date, p_series text, p_number integer)
RETURNS xml LANGUAGE sql AS $$
    SELECT xmlelement(name "Details", xmlagg(xmlelement(name "Product", xmlforest(
        d.SNo AS "SNo", coalesce(d.ProductName, '') AS "ProductName", coalesce(d.EANCode, '') AS "EANCode",
        coalesce(d.StockReceived::text, '') AS "StockReceived", coalesce(d.MRP::text, '') AS "MRP",
        coalesce(d.PurchasePrice::text, '') AS "PurchasePrice", coalesce(d.PTax::text, '') AS "PTax",
        coalesce(d.TotalTax::text, '') AS "TotalTax", coalesce(d.DiscountPer::text, '') AS "DiscountPer",
        coalesce(d.DiscountAmt::text, '') AS "DiscountAmt", coalesce(d.FreeQty::text, '') AS "FreeQty",
        coalesce(d.TotalAmount::text, '') AS "TotalAmount", coalesce(d.MarginOnSale::text, '') AS "MarginOnSale",
        coalesce(d.MarginOnCost::text, '') AS "MarginOnCost")) ORDER BY d.SNo))
    FROM TransactionDetail d
    WHERE d.StoreCode = p_store AND d.TransactionDate = p_date
      AND d.TransactionSeries = p_series AND d.TransactionNumber = p_number
$$;
