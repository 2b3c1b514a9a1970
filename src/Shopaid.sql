-- The shop database that FennorenPOTransaction prints internal purchase orders from (PostgreSQL).
-- Load it into an empty database: psql -d shopaid -f src/Shopaid.sql

CREATE TABLE client (
    client_name text NOT NULL
);

CREATE TABLE store (
    store_code integer PRIMARY KEY,
    brand_name text NOT NULL DEFAULT '',
    address1 text NOT NULL DEFAULT '',
    address2 text NOT NULL DEFAULT '',
    address3 text NOT NULL DEFAULT '',
    city_name text NOT NULL DEFAULT '',
    pincode text NOT NULL DEFAULT '',
    landline text NOT NULL DEFAULT '',
    mobile text NOT NULL DEFAULT '',
    tin_number text NOT NULL DEFAULT '',
    cst_number text NOT NULL DEFAULT ''
);

-- Suppliers are found by the warehouse code that an order names.
CREATE TABLE supplier (
    warehouse_code text PRIMARY KEY,
    supplier_code text NOT NULL,
    supplier_name text NOT NULL DEFAULT '',
    address1 text NOT NULL DEFAULT '',
    address2 text NOT NULL DEFAULT '',
    address3 text NOT NULL DEFAULT '',
    city_name text NOT NULL DEFAULT '',
    pincode text NOT NULL DEFAULT '',
    landline text NOT NULL DEFAULT '',
    mobile text NOT NULL DEFAULT '',
    tin_number text NOT NULL DEFAULT '',
    cst_number text NOT NULL DEFAULT '',
    lead_time_days integer NOT NULL DEFAULT 0,
    po_validity_days integer NOT NULL DEFAULT 0
);

-- Options of module 1: 5 the number of decimal digits, 118 a watermark on valid orders when 1,
-- 119 the watermark's text.
CREATE TABLE store_option (
    module_id integer,
    option_id integer,
    store_code integer,
    option_value text NOT NULL,
    PRIMARY KEY (module_id, option_id, store_code)
);

-- An order is posted, or still pending under the same keys.
CREATE TABLE ipo_header (
    ipo_date date,
    ipo_series text,
    ipo_number integer,
    store_code integer,
    pending boolean,
    warehouse_code text NOT NULL,
    status_desc text NOT NULL DEFAULT '',
    remarks text NOT NULL DEFAULT '',
    valid boolean NOT NULL DEFAULT true,
    PRIMARY KEY (ipo_date, ipo_series, ipo_number, store_code, pending)
);

CREATE TABLE ipo_line (
    ipo_date date,
    ipo_series text,
    ipo_number integer,
    store_code integer,
    pending boolean,
    line_no integer,
    ean_code text NOT NULL DEFAULT '',
    product_code text NOT NULL,
    product_name text NOT NULL,
    quantity numeric NOT NULL,
    unit text NOT NULL DEFAULT '',
    purchase_price numeric(12, 2) NOT NULL,
    vat_amount numeric(12, 2) NOT NULL DEFAULT 0,
    tax_description text NOT NULL DEFAULT '',
    PRIMARY KEY (ipo_date, ipo_series, ipo_number, store_code, pending, line_no),
    FOREIGN KEY (ipo_date, ipo_series, ipo_number, store_code, pending) REFERENCES ipo_header
);

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(text) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        brand_name AS "StoreBrandName", address1 AS "Address1", address2 AS "Address2",
        address3 AS "Address3", city_name AS "CityName", pincode AS "Pincode", landline AS "LandLine",
        mobile AS "Mobile", tin_number AS "TINNumber", cst_number AS "CSTNumber")))::text
    FROM store WHERE store_code = $1::integer
$$;

CREATE FUNCTION ssp_GetSupplierDetails4PrintOut(text) RETURNS text LANGUAGE sql AS $$
    SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
        supplier_code AS "SupplierCode", supplier_name AS "SupplierName", address1 AS "SPAddress1",
        address2 AS "SPAddress2", address3 AS "SPAddress3", city_name AS "SPCityName",
        pincode AS "SPPinCode", landline AS "SPLandLine", mobile AS "SPMobile",
        tin_number AS "TDTINNumber", cst_number AS "TDCSTNumber",
        po_validity_days AS "POValidityDays")))::text
    FROM supplier WHERE warehouse_code = $1
$$;

-- rcode (the host's mode) and transid (the transaction type) name no column here: this database
-- holds one kind of order.
CREATE FUNCTION ssp_GetInternalPOCopyHeader4Print(gdate text, gseries text, gnumber integer, scode integer,
        rcode integer, transid integer, ispending boolean)
    RETURNS TABLE ("IPoDateNew" text, "PODate" text, "IndentDay" text, "IPoStatusDesc" text,
        "WarehouseCode" text, "IPODateANDLeadTime" text, "IPODateANDLeadDay" text,
        "IPOValidityANDLeadTime" text, "TransactionValidity" boolean, "NetQuantity" numeric,
        "SubTotal" numeric, "TotalVAT" numeric, "Remarks" text)
    LANGUAGE sql AS $$
    SELECT to_char(h.ipo_date, 'DD/MM/YYYY'), to_char(h.ipo_date, 'DD/MM/YYYY'), to_char(h.ipo_date, 'FMDay'),
        h.status_desc, h.warehouse_code,
        to_char(h.ipo_date + coalesce(s.lead_time_days, 0), 'DD/MM/YYYY'),
        to_char(h.ipo_date + coalesce(s.lead_time_days, 0), 'FMDay'),
        to_char(h.ipo_date + coalesce(s.lead_time_days + s.po_validity_days, 0), 'DD/MM/YYYY'),
        h.valid, coalesce(sum(l.quantity), 0), coalesce(sum(l.quantity * l.purchase_price), 0),
        coalesce(sum(l.vat_amount), 0), h.remarks
    FROM ipo_header h
    LEFT JOIN supplier s ON s.warehouse_code = h.warehouse_code
    LEFT JOIN ipo_line l USING (ipo_date, ipo_series, ipo_number, store_code, pending)
    WHERE h.ipo_date = gdate::date AND h.ipo_series = gseries AND h.ipo_number = gnumber
        AND h.store_code = scode AND h.pending = ispending
    GROUP BY h.ipo_date, h.ipo_series, h.ipo_number, h.store_code, h.pending, s.warehouse_code
$$;

CREATE FUNCTION ssp_GetInternalPOCopyDetail4Print(gdate text, gseries text, gnumber integer, scode integer,
        rcode integer, ispending boolean)
    RETURNS TABLE ("Sno" integer, "EANCode" text, "ProductCode" text, "ProductName" text,
        "IndentQuantity" numeric, "Unit" text, "PurchasePrice" numeric, "VatAmt" numeric,
        "TaxDescription" text, "Amount" numeric)
    LANGUAGE sql AS $$
    SELECT line_no, ean_code, product_code, product_name, quantity, unit, purchase_price, vat_amount,
        tax_description, quantity * purchase_price
    FROM ipo_line
    WHERE ipo_date = gdate::date AND ipo_series = gseries AND ipo_number = gnumber
        AND store_code = scode AND pending = ispending
    ORDER BY line_no
$$;
