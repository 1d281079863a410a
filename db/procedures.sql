-- The three procedures that the print calls, as PostgreSQL functions that return XML text, or an
-- error text when there is nothing to print. Precisions are Format strings such as '0.00'.

CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(p_storecode integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT coalesce((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            coalesce(address1, '') AS "Address1",
            coalesce(address2, '') AS "Address2",
            coalesce(address3, '') AS "Address3",
            coalesce(landline, '') AS "LandLine",
            coalesce(storebrandname, '') AS "StoreBrandName",
            storename AS "StoreName",
            coalesce(gstnumber, '') AS "GSTNumber",
            coalesce(cityname, '') AS "CityName",
            coalesce(pincode, '') AS "Pincode",
            coalesce(statename, '') AS "StateName",
            coalesce(gststatecode, '') AS "GSTStateCode",
            coalesce(cin, '') AS "CIN")))::text
        FROM stores WHERE storecode = p_storecode),
        'Store ' || p_storecode || ' not found');
$$;

CREATE OR REPLACE FUNCTION ssp_TransferOutCopyHeaderXML4Print(p_todate date, p_tonumber integer, p_tostore integer,
    p_fromstore integer, p_toseries text, p_priceprecision text, p_qtyprecision text) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT coalesce((
        SELECT xmlelement(name "TransferOutCopy", xmlelement(name "TransferOut", xmlattributes(
            to_char(t.transferat, 'DD/MM/YYYY') AS "TransferOutDate",
            to_char(t.transferat, 'HH24:MI') AS "TransferOutTime",
            t.taxtype AS "TaxType",
            t.validity AS "TransactionValidity",
            (SELECT round(coalesce(sum(l.quantity), 0), length(split_part(p_qtyprecision, '.', 2)))
                FROM transferoutlines l
                WHERE (l.fromstorecode, l.series, l.number) = (t.fromstorecode, t.series, t.number)) AS "NetQuantity",
            coalesce(t.remarks, '') AS "Remarks",
            coalesce(ts.gstnumber, '') AS "GSTTINNumber",
            coalesce(fs.gstnumber, '') AS "StoreGSTIN",
            coalesce(ts.statename, '') AS "StateName",
            coalesce(ts.gststatecode, '') AS "GSTStateCode")))::text
        FROM transferout t
        JOIN stores fs ON fs.storecode = t.fromstorecode
        JOIN stores ts ON ts.storecode = t.tostorecode
        WHERE t.fromstorecode = p_fromstore AND t.tostorecode = p_tostore AND t.series = p_toseries
          AND t.number = p_tonumber AND t.transferat::date = p_todate),
        'Transfer out ' || p_toseries || p_tonumber || ' of store ' || p_fromstore || ' not found');
$$;

CREATE OR REPLACE FUNCTION ssp_TransferOutCopyDetailXML4Print(p_todate date, p_tonumber integer, p_tostore integer,
    p_fromstore integer, p_toseries text, p_priceprecision text, p_qtyprecision text) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT '<TransferOutDetails>' || coalesce(string_agg(xmlelement(name "ProductDetail", xmlattributes(
            l.sno AS "SNo",
            l.productname AS "ProductName",
            round(l.quantity, q.decimals) AS "Quantity",
            round(l.quantitypb, q.decimals) AS "QuantityPB",
            round(l.unitmrp, p.decimals) AS "UnitMRP",
            l.taxdescription AS "TaxDescription",
            round(l.taxamount, p.decimals) AS "TaxAmount",
            round(l.quantity * l.unitmrp, p.decimals) AS "MRPTotal",
            round(l.cgstamount, p.decimals) AS "CGSTAmount",
            round(l.sgstamount, p.decimals) AS "SGSTAmount",
            round(l.igstamount, p.decimals) AS "IGSTAmount",
            round(l.cessamount, p.decimals) AS "CESSAmount",
            l.configcolname AS "ConfigColName",
            l.priceconfigname AS "PriceConfigName"))::text, '' ORDER BY l.sno), '') || '</TransferOutDetails>'
    FROM transferout t
    JOIN transferoutlines l ON (l.fromstorecode, l.series, l.number) = (t.fromstorecode, t.series, t.number)
    CROSS JOIN (SELECT length(split_part(p_priceprecision, '.', 2)) AS decimals) p
    CROSS JOIN (SELECT length(split_part(p_qtyprecision, '.', 2)) AS decimals) q
    WHERE t.fromstorecode = p_fromstore AND t.tostorecode = p_tostore AND t.series = p_toseries
      AND t.number = p_tonumber AND t.transferat::date = p_todate;
$$;
