-- The tables that the PO print reads and the procedures it calls, for PostgreSQL.
-- Loading it again keeps the rows: tables are created only where missing.
-- The procedures take their arguments under the callers' names, quoted, and answer with the XML
-- text that the print reads, or with a message that names what was not found.

CREATE TABLE IF NOT EXISTS setup (
    client_name text NOT NULL
);

CREATE TABLE IF NOT EXISTS store (
    store_code integer PRIMARY KEY,
    store_precision integer NOT NULL DEFAULT 2,
    brand_name text NOT NULL DEFAULT '',
    tin_number text NOT NULL DEFAULT '',
    address1 text NOT NULL DEFAULT '',
    address2 text NOT NULL DEFAULT '',
    address3 text NOT NULL DEFAULT '',
    city_name text NOT NULL DEFAULT '',
    pincode text NOT NULL DEFAULT '',
    landline text NOT NULL DEFAULT '',
    mobile text NOT NULL DEFAULT '',
    cin_number text NOT NULL DEFAULT '',
    gst_number text NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS supplier (
    supplier_code text PRIMARY KEY,
    supplier_name text NOT NULL DEFAULT '',
    lead_time_days integer NOT NULL DEFAULT 0,
    address1 text NOT NULL DEFAULT '',
    address2 text NOT NULL DEFAULT '',
    address3 text NOT NULL DEFAULT '',
    city_name text NOT NULL DEFAULT '',
    pincode text NOT NULL DEFAULT '',
    landline text NOT NULL DEFAULT '',
    mobile text NOT NULL DEFAULT '',
    cst_number text NOT NULL DEFAULT '',
    gst_number text NOT NULL DEFAULT ''
);

-- tax_type: 0 to 2 print the state tax as SGST, 3 as UTGST.
CREATE TABLE IF NOT EXISTS po_header (
    trans_id serial PRIMARY KEY,
    po_date date NOT NULL,
    po_time time NOT NULL DEFAULT '00:00',
    po_series text NOT NULL,
    po_number integer NOT NULL,
    store_code integer NOT NULL REFERENCES store,
    supplier_code text NOT NULL,
    is_pending boolean NOT NULL DEFAULT false,
    total_qty numeric NOT NULL DEFAULT 0,
    sub_total numeric NOT NULL DEFAULT 0,
    total_amount numeric NOT NULL DEFAULT 0,
    tax_type integer NOT NULL DEFAULT 0,
    UNIQUE (po_date, po_series, po_number, store_code, is_pending)
);

CREATE TABLE IF NOT EXISTS po_line (
    trans_id integer NOT NULL REFERENCES po_header,
    sno integer NOT NULL,
    product_code text NOT NULL DEFAULT '',
    alternate_product_codes text NOT NULL DEFAULT '',
    hsn_code text NOT NULL DEFAULT '',
    ean_code text NOT NULL DEFAULT '',
    product_name text NOT NULL DEFAULT '',
    size text NOT NULL DEFAULT '',
    color text NOT NULL DEFAULT '',
    mrp numeric NOT NULL DEFAULT 0,
    purchase_price numeric NOT NULL DEFAULT 0,
    tax_description text NOT NULL DEFAULT '',
    landing_rate numeric NOT NULL DEFAULT 0,
    stock_ordered numeric NOT NULL DEFAULT 0,
    net_amount numeric NOT NULL DEFAULT 0,
    base_value numeric NOT NULL DEFAULT 0,
    sgst numeric NOT NULL DEFAULT 0,
    utgst numeric NOT NULL DEFAULT 0,
    cgst numeric NOT NULL DEFAULT 0,
    igst numeric NOT NULL DEFAULT 0,
    cess numeric NOT NULL DEFAULT 0,
    PRIMARY KEY (trans_id, sno)
);

-- The PO whose pending flag equals Status.
CREATE OR REPLACE FUNCTION ssp_POCopyHeaderXML("PODate" timestamp, "PONumber" integer, "SCode" integer, "Status" boolean, "POSeries" text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "POCopy", xmlelement(name "PO", xmlattributes(
                    to_char(h.po_date, 'DD/MM/YYYY') AS "PODate", to_char(h.po_time, 'HH24:MI') AS "POTime",
                    h.supplier_code AS "SupplierCode", h.total_qty AS "TotalQty", h.sub_total AS "SubTotal",
                    h.total_amount AS "TotalAmount", h.tax_type AS "TaxType", h.trans_id AS "TransID")))::text
           FROM po_header h
          WHERE h.po_date = "PODate"::date AND h.po_series = "POSeries" AND h.po_number = "PONumber"
            AND h.store_code = "SCode" AND h.is_pending = "Status"),
        'No PO ' || "POSeries" || "PONumber" || ' of ' || to_char("PODate", 'YYYY-MM-DD') || ' in store ' || "SCode"
            || CASE WHEN "Status" THEN ' is pending' ELSE ' is not pending' END);
$$;

CREATE OR REPLACE FUNCTION ssp_POCopyDetailXML("PODate" timestamp, "PONumber" integer, "SCode" integer, "Status" boolean, "POSeries" text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "PODetails", xmlagg(xmlelement(name "Product", xmlattributes(
                    l.sno AS "SNo", l.product_code AS "ProductCode", l.alternate_product_codes AS "AlternateProductCodes",
                    l.hsn_code AS "HSNCode", l.ean_code AS "EANCode", l.product_name AS "ProductName", l.size AS "Size",
                    l.color AS "Color", l.mrp AS "MRP", l.purchase_price AS "PurchasePrice",
                    l.tax_description AS "TaxDescription", l.landing_rate AS "LandingRate",
                    l.stock_ordered AS "StockOrdered", l.net_amount AS "NetAmount")) ORDER BY l.sno))::text
           FROM po_header h JOIN po_line l ON l.trans_id = h.trans_id
          WHERE h.po_date = "PODate"::date AND h.po_series = "POSeries" AND h.po_number = "PONumber"
            AND h.store_code = "SCode" AND h.is_pending = "Status"
         HAVING count(*) > 0),
        'No lines for PO ' || "POSeries" || "PONumber" || ' of ' || to_char("PODate", 'YYYY-MM-DD') || ' in store ' || "SCode");
$$;

CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut("StoreCode" integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
                    s.store_precision AS "Precision", s.brand_name AS "StoreBrandName", s.tin_number AS "TINNumber",
                    s.address1 AS "Address1", s.address2 AS "Address2", s.address3 AS "Address3",
                    s.city_name AS "CityName", s.pincode AS "Pincode", s.landline AS "LandLine", s.mobile AS "Mobile",
                    s.cin_number AS "CINNumber", s.gst_number AS "GSTNumber")))::text
           FROM store s WHERE s.store_code = "StoreCode"),
        'No store ' || "StoreCode");
$$;

CREATE OR REPLACE FUNCTION ssp_GetSupplierDetails4PrintOut("SupplierCode" text)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
                    s.supplier_name AS "SupplierName", s.lead_time_days AS "PODLeadTime",
                    s.address1 AS "SPAddress1", s.address2 AS "SPAddress2", s.address3 AS "SPAddress3",
                    s.city_name AS "SPCityName", s.pincode AS "SPPinCode", s.landline AS "SPLandLine",
                    s.mobile AS "SPMobile", s.cst_number AS "TDCSTNumber", s.gst_number AS "GSTNumber")))::text
           FROM supplier s WHERE s.supplier_code = "SupplierCode"),
        'No supplier ' || "SupplierCode");
$$;

-- The PO's lines (TransID) summed by tax description.
CREATE OR REPLACE FUNCTION SSP_GetTaxBreakUp4Transaction("TransDate" timestamp, "TransSeries" text, "TransNumber" integer,
                                                         "StoreCode" integer, "TerminalNumber" integer, "TransID" text)
RETURNS TABLE ("Description" text, "Basevalue" numeric, "SGST" numeric, "UTGST" numeric, "CGST" numeric,
               "IGST" numeric, "Cess" numeric, "TotalTax" numeric)
LANGUAGE sql STABLE AS $$
    SELECT l.tax_description, sum(l.base_value), sum(l.sgst), sum(l.utgst), sum(l.cgst), sum(l.igst), sum(l.cess),
           sum(l.sgst + l.utgst + l.cgst + l.igst + l.cess)
      FROM po_line l
     WHERE l.trans_id = "TransID"::integer
     GROUP BY l.tax_description
     ORDER BY l.tax_description;
$$;
