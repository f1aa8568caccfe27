-- The bill-print database for PostgreSQL. The functions answer the calls that BelriDex makes:
-- a "procedure" returns its reply as XML text, or rows for the tax breakup.

CREATE TABLE client_setup (
    client_name text NOT NULL
);

CREATE TABLE store (
    store_code int PRIMARY KEY,
    store_brand_name text NOT NULL,
    address1 text, address2 text, address3 text,
    city_name text, pincode text,
    land_line text, fax text, email text,
    tin_number text, cst_number text
);

CREATE TABLE customer (
    customer_code int PRIMARY KEY,
    customer_name text NOT NULL,
    ca_address1 text, ca_address2 text, ca_address3 text,
    ca_city_name text, ca_pin_code text,
    cst_number text, tin_number text,
    da_address1 text, da_address2 text, da_address3 text,
    da_city text, da_city_name text, da_pin_code text
);

CREATE TABLE bill_header (
    bill_date date,
    bill_series text,
    bill_number int,
    store_code int REFERENCES store,
    customer_code int NOT NULL DEFAULT 0,
    bill_amount numeric(12, 2) NOT NULL,
    discount_amount numeric(12, 2) NOT NULL DEFAULT 0,
    total_quantity int NOT NULL,
    total_vat numeric(12, 2) NOT NULL DEFAULT 0,
    rod numeric(12, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (bill_date, bill_series, bill_number, store_code)
);

CREATE TABLE bill_line (
    bill_date date, bill_series text, bill_number int, store_code int,
    sno int,
    ean_code text NOT NULL,
    alternate_product_codes text NOT NULL DEFAULT '',
    product_name text NOT NULL,
    quantity int NOT NULL,
    mrp numeric(12, 2) NOT NULL,
    gross_without_bdiscount numeric(12, 2) NOT NULL,
    pdiscount_amt numeric(12, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (bill_date, bill_series, bill_number, store_code, sno),
    FOREIGN KEY (bill_date, bill_series, bill_number, store_code) REFERENCES bill_header
);

CREATE TABLE bill_tax (
    bill_date date, bill_series text, bill_number int, store_code int,
    description text,
    gross_amount numeric(12, 2) NOT NULL,
    tax_amount numeric(12, 2) NOT NULL,
    PRIMARY KEY (bill_date, bill_series, bill_number, store_code, description),
    FOREIGN KEY (bill_date, bill_series, bill_number, store_code) REFERENCES bill_header
);

CREATE TABLE bill_payment (
    bill_date date, bill_series text, bill_number int, store_code int,
    sno int,
    payment_mode text NOT NULL,
    PRIMARY KEY (bill_date, bill_series, bill_number, store_code, sno),
    FOREIGN KEY (bill_date, bill_series, bill_number, store_code) REFERENCES bill_header
);

-- "Decimals" is the number of decimal places to which the amounts in the reply are rounded.
CREATE FUNCTION ssp_BillCopyHeader4Print("BDate" timestamp, "BSeries" text, "BNumber" int, "SCode" int, "Decimals" int)
RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "BillInfo", (
        SELECT xmlagg(xmlelement(name "BillHeader", xmlattributes(
            h.customer_code AS "CustomerCode",
            to_char(h.bill_date, 'DD/MM/YYYY') AS "BillDate",
            round(h.bill_amount, "Decimals") AS "BillAmount",
            round(h.discount_amount, "Decimals") AS "DiscountAmount",
            h.total_quantity AS "TotalQuantity",
            round(h.total_vat, "Decimals") AS "TotalVAT",
            round(h.rod, "Decimals") AS "ROD")))
        FROM bill_header h
        WHERE h.bill_date = "BDate"::date AND h.bill_series = "BSeries"
          AND h.bill_number = "BNumber" AND h.store_code = "SCode"))::text
$$;

CREATE FUNCTION ssp_BillCopyDetail4Print("BDate" timestamp, "BSeries" text, "BNumber" int, "SCode" int, "Decimals" int)
RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "BillInfo", (
        SELECT xmlagg(xmlelement(name "Product", xmlattributes(
            l.sno AS "SNo",
            l.ean_code AS "EANCode",
            l.alternate_product_codes AS "AlternateProductCodes",
            l.product_name AS "ProductName",
            l.quantity AS "Quantity",
            round(l.mrp, "Decimals") AS "MRP",
            round(l.gross_without_bdiscount, "Decimals") AS "GrossWithoutBDiscount",
            round(l.pdiscount_amt, "Decimals") AS "PdiscountAmt")) ORDER BY l.sno)
        FROM bill_line l
        WHERE l.bill_date = "BDate"::date AND l.bill_series = "BSeries"
          AND l.bill_number = "BNumber" AND l.store_code = "SCode"))::text
$$;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut("StoreCode" text)
RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "StoreDetails", (
        SELECT xmlagg(xmlelement(name "Store", xmlattributes(
            s.store_brand_name AS "StoreBrandName",
            coalesce(s.address1, '') AS "Address1",
            coalesce(s.address2, '') AS "Address2",
            coalesce(s.address3, '') AS "Address3",
            coalesce(s.city_name, '') AS "CityName",
            coalesce(s.pincode, '') AS "Pincode",
            coalesce(s.land_line, '') AS "LandLine",
            coalesce(s.fax, '') AS "Fax",
            coalesce(s.email, '') AS "Email",
            coalesce(s.tin_number, '') AS "TINNumber",
            coalesce(s.cst_number, '') AS "CSTNumber")))
        FROM store s
        WHERE s.store_code::text = "StoreCode"))::text
$$;

CREATE FUNCTION ssp_GetCustomerDetails4PrintOut("CustomerCode" text)
RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "CustomerDetails", (
        SELECT xmlagg(xmlelement(name "Customer", xmlattributes(
            c.customer_name AS "CustomerName",
            coalesce(c.ca_address1, '') AS "CAAddress1",
            coalesce(c.ca_address2, '') AS "CAAddress2",
            coalesce(c.ca_address3, '') AS "CAAddress3",
            coalesce(c.ca_city_name, '') AS "CACityName",
            coalesce(c.ca_pin_code, '') AS "CAPinCode",
            coalesce(c.cst_number, '') AS "CSTNumber",
            coalesce(c.tin_number, '') AS "TINNumber",
            coalesce(c.da_address1, '') AS "DAAddress1",
            coalesce(c.da_address2, '') AS "DAAddress2",
            coalesce(c.da_address3, '') AS "DAAddress3",
            coalesce(c.da_city, '') AS "DACity",
            coalesce(c.da_city_name, '') AS "DACityName",
            coalesce(c.da_pin_code, '') AS "DAPinCode")))
        FROM customer c
        WHERE c.customer_code::text = "CustomerCode"))::text
$$;

CREATE FUNCTION ssp_GetTaxBreakup4WSBillPrint("BDate" timestamp, "BSeries" text, "BNumber" int, "SCode" int)
RETURNS TABLE ("Description" text, "GrossAmount" numeric, "TaxAmount" numeric) LANGUAGE sql AS $$
    SELECT t.description, t.gross_amount, t.tax_amount
    FROM bill_tax t
    WHERE t.bill_date = "BDate"::date AND t.bill_series = "BSeries"
      AND t.bill_number = "BNumber" AND t.store_code = "SCode"
    ORDER BY t.description
$$;

CREATE SCHEMA dbo;

-- The bill's payment modes in the order they were taken, joined by commas: "Cash,Card".
CREATE FUNCTION dbo.GetBillPaymentMode("BillDate" timestamp, "BillSeries" text, "BillNumber" int, "StoreCode" int)
RETURNS text LANGUAGE sql AS $$
    SELECT string_agg(p.payment_mode, ',' ORDER BY p.sno)
    FROM bill_payment p
    WHERE p.bill_date = "BillDate"::date AND p.bill_series = "BillSeries"
      AND p.bill_number = "BillNumber" AND p.store_code = "StoreCode"
$$;
