-- The bill data that the print reads, and the five procedures that hand it to the print as XML text
-- in the element and attribute names that ValmeVio reads. The procedures' parameters keep the
-- names that the print's helpers pass them by. Loading it again starts from scratch.
SET client_min_messages = warning;
DROP TABLE IF EXISTS bill_item, bill_header, customer, store CASCADE;

CREATE TABLE store (
    store_code integer PRIMARY KEY,
    store_brand_name text NOT NULL,
    address1 text NOT NULL DEFAULT '',
    address2 text NOT NULL DEFAULT '',
    address3 text NOT NULL DEFAULT '',
    city_name text NOT NULL DEFAULT '',
    pincode text NOT NULL DEFAULT '',
    tin_number text NOT NULL DEFAULT '',
    cst_number text NOT NULL DEFAULT '',
    dl_number text NOT NULL DEFAULT ''
);

-- CA: the contact (bill-to) address; DA: the delivery address, where it differs. da_city is the
-- city's code, da_city_name its name.
CREATE TABLE customer (
    customer_code text PRIMARY KEY,
    customer_name text NOT NULL,
    ca_address1 text NOT NULL DEFAULT '',
    ca_address2 text NOT NULL DEFAULT '',
    ca_address3 text NOT NULL DEFAULT '',
    ca_city_name text NOT NULL DEFAULT '',
    ca_pin_code text NOT NULL DEFAULT '',
    ca_land_line text NOT NULL DEFAULT '',
    da_address1 text NOT NULL DEFAULT '',
    da_address2 text NOT NULL DEFAULT '',
    da_address3 text NOT NULL DEFAULT '',
    da_city text NOT NULL DEFAULT '',
    da_city_name text NOT NULL DEFAULT '',
    da_pin_code text NOT NULL DEFAULT '',
    da_land_line text NOT NULL DEFAULT '',
    tin_number text NOT NULL DEFAULT '',
    dl_number text NOT NULL DEFAULT ''
);

-- trans_id 1 is an invoice, 2 a credit note; customer code '' or '0' is a bill without a customer.
CREATE TABLE bill_header (
    store_code integer NOT NULL REFERENCES store,
    bill_series text NOT NULL,
    bill_number integer NOT NULL,
    bill_date date NOT NULL,
    bill_time time NOT NULL,
    trans_id integer NOT NULL,
    customer_code text NOT NULL DEFAULT '0',
    additional_information text NOT NULL DEFAULT '',
    PRIMARY KEY (store_code, bill_series, bill_number, bill_date)
);

-- A credit note's item names the invoice it returns in ref_series_and_num (series and number).
CREATE TABLE bill_item (
    store_code integer NOT NULL,
    bill_series text NOT NULL,
    bill_number integer NOT NULL,
    bill_date date NOT NULL,
    line_number integer NOT NULL,
    ean_code text NOT NULL,
    alternate_product_codes text NOT NULL DEFAULT '',
    color text NOT NULL DEFAULT '',
    quantity integer NOT NULL,
    mrp numeric(12, 2) NOT NULL,
    mrp_total numeric(12, 2) NOT NULL,
    pdiscount_amt numeric(12, 2) NOT NULL DEFAULT 0,
    gross_amount numeric(12, 2) NOT NULL,
    tax numeric(5, 2) NOT NULL,
    tax_amount numeric(12, 2) NOT NULL,
    transaction_amount numeric(12, 2) NOT NULL,
    new_uin_no text NOT NULL DEFAULT '',
    old_uin_no text NOT NULL DEFAULT '',
    new_article_code text NOT NULL DEFAULT '',
    old_article_code text NOT NULL DEFAULT '',
    ref_series_and_num text NOT NULL DEFAULT '',
    PRIMARY KEY (store_code, bill_series, bill_number, bill_date, line_number),
    FOREIGN KEY (store_code, bill_series, bill_number, bill_date) REFERENCES bill_header
);

-- The bill's header; no row where the bill is not there. CopyType is the caller's and not read.
CREATE OR REPLACE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer, "CopyType" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
        trans_id AS "TransId", customer_code AS "CustomerCode", additional_information AS "AdditionalInformation",
        to_char(bill_date, 'DD/MM/YYYY') AS "BillDate", to_char(bill_time, 'HH24:MI') AS "BillTime")))::text
    FROM bill_header
    WHERE store_code = "SCode" AND bill_series = "BSeries" AND bill_number = "BNumber" AND bill_date = "BDate"::date
$$;

-- One Product element a bill item, in line order.
CREATE OR REPLACE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer, "CopyType" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Product", xmlattributes(
        ean_code AS "EANCode", alternate_product_codes AS "AlternateProductCodes", color AS "Color",
        quantity AS "Quantity", mrp AS "MRP", mrp_total AS "MRPTotal", pdiscount_amt AS "PDiscountAmt",
        gross_amount AS "GrossAmount", tax AS "Tax", tax_amount AS "TaxAmount",
        transaction_amount AS "TransactionAmount", new_uin_no AS "NewUINNo", old_uin_no AS "OldUINNo",
        new_article_code AS "NewArticleCode", old_article_code AS "OldArticleCode",
        ref_series_and_num AS "RefSeriesandNum")) ORDER BY line_number))::text
    FROM bill_item
    WHERE store_code = "SCode" AND bill_series = "BSeries" AND bill_number = "BNumber" AND bill_date = "BDate"::date
$$;

CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut("StoreCode" text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        store_brand_name AS "StoreBrandName", address1 AS "Address1", address2 AS "Address2",
        address3 AS "Address3", city_name AS "CityName", pincode AS "Pincode",
        tin_number AS "TINNumber", cst_number AS "CSTNumber", dl_number AS "DLNumber")))::text
    FROM store
    WHERE store_code::text = "StoreCode"
$$;

CREATE OR REPLACE FUNCTION ssp_GetCustomerDetails4PrintOut("CustomerCode" text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "CustomerDetails", xmlelement(name "Customer", xmlattributes(
        customer_name AS "CustomerName", ca_address1 AS "CAAddress1", ca_address2 AS "CAAddress2",
        ca_address3 AS "CAAddress3", ca_city_name AS "CACityName", ca_pin_code AS "CAPinCode",
        ca_land_line AS "CALandLine", da_address1 AS "DAAddress1", da_address2 AS "DAAddress2",
        da_address3 AS "DAAddress3", da_city AS "DACity", da_city_name AS "DACityName",
        da_pin_code AS "DAPinCode", da_land_line AS "DALandLine", tin_number AS "TINNumber",
        dl_number AS "DLNumber")))::text
    FROM customer
    WHERE customer_code = "CustomerCode"
$$;

-- What may still be returned against the bill: its items' quantity less that of the credit notes
-- whose items reference it.
CREATE OR REPLACE FUNCTION ssp_GetMaxRetQty4WSR("BDate" timestamp, "BSeries" text, "BNumber" integer, "SCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT (COALESCE(sum(quantity), 0) - (
        SELECT COALESCE(sum(r.quantity), 0)
        FROM bill_item r JOIN bill_header h USING (store_code, bill_series, bill_number, bill_date)
        WHERE h.trans_id = 2 AND r.store_code = "SCode" AND r.ref_series_and_num = "BSeries" || "BNumber"))::text
    FROM bill_item
    WHERE store_code = "SCode" AND bill_series = "BSeries" AND bill_number = "BNumber" AND bill_date = "BDate"::date
$$;
