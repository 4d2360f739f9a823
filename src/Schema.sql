-- The shop database's tables that the bill print reads, and the two stored functions that
-- TelleTec calls for the customer and store blocks.
CREATE TABLE store (
    storecode integer PRIMARY KEY,
    storebrandname varchar(100) NOT NULL DEFAULT '',
    address1 varchar(100) NOT NULL DEFAULT '',
    address2 varchar(100) NOT NULL DEFAULT '',
    address3 varchar(100) NOT NULL DEFAULT '',
    cityname varchar(50) NOT NULL DEFAULT '',
    pincode varchar(10) NOT NULL DEFAULT '',
    countryname varchar(50) NOT NULL DEFAULT '',
    mobile varchar(20) NOT NULL DEFAULT '',
    dlnumber varchar(30) NOT NULL DEFAULT '',
    tinnumber varchar(30) NOT NULL DEFAULT ''
);

CREATE TABLE customer (
    customercode varchar(20) PRIMARY KEY,
    customername varchar(100) NOT NULL DEFAULT '',
    caaddress1 varchar(100) NOT NULL DEFAULT '',
    caaddress2 varchar(100) NOT NULL DEFAULT '',
    caaddress3 varchar(100) NOT NULL DEFAULT '',
    cacityname varchar(50) NOT NULL DEFAULT '',
    capincode varchar(10) NOT NULL DEFAULT '',
    camobile varchar(20) NOT NULL DEFAULT '',
    dacityname varchar(50) NOT NULL DEFAULT '',
    dapincode varchar(10) NOT NULL DEFAULT '',
    damobile varchar(20) NOT NULL DEFAULT '',
    tinnumber varchar(30) NOT NULL DEFAULT ''
);

-- One row a sale. Customer code '0' is a walk-in sale. Text feedback is pipe-delimited:
-- ship-to name, ship-to phone, bill-to phone, then four bill-to address lines.
CREATE TABLE billheader (
    storecode integer NOT NULL,
    billdate date NOT NULL,
    billseries varchar(10) NOT NULL,
    billnumber integer NOT NULL,
    customercode varchar(20) NOT NULL DEFAULT '0',
    otherdebit numeric(12,2) NOT NULL DEFAULT 0,
    othercredit numeric(12,2) NOT NULL DEFAULT 0,
    totalvat numeric(12,2) NOT NULL DEFAULT 0,
    rod numeric(12,2),
    billamount numeric(12,2) NOT NULL DEFAULT 0,
    totalquantity integer NOT NULL DEFAULT 0,
    mrpvalue numeric(12,2) NOT NULL DEFAULT 0,
    salesmanname varchar(100) NOT NULL DEFAULT '',
    referenceseries varchar(30) NOT NULL DEFAULT '',
    manualbillnumber varchar(30) NOT NULL DEFAULT '',
    textfeedback varchar(500),
    caddress1 varchar(100),
    caddress2 varchar(100),
    caddress3 varchar(100),
    PRIMARY KEY (storecode, billdate, billseries, billnumber)
);

CREATE TABLE billline (
    storecode integer NOT NULL,
    billdate date NOT NULL,
    billseries varchar(10) NOT NULL,
    billnumber integer NOT NULL,
    lineno integer NOT NULL,
    alternateproductcodes varchar(50) NOT NULL DEFAULT '',
    productname varchar(100) NOT NULL DEFAULT '',
    quantity integer NOT NULL,
    overalldiscountamt numeric(12,2) NOT NULL DEFAULT 0,
    mrp numeric(12,2) NOT NULL DEFAULT 0,
    grossamount numeric(12,2) NOT NULL DEFAULT 0,
    tax numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (storecode, billdate, billseries, billnumber, lineno),
    FOREIGN KEY (storecode, billdate, billseries, billnumber) REFERENCES billheader
);

CREATE FUNCTION ssp_GetCustomerDetails4PrintOut(code text) RETURNS xml AS $$
    SELECT xmlelement(name "CustomerDetails", (SELECT xmlagg(xmlelement(name "Customer", xmlforest(
        customername AS "CustomerName", caaddress1 AS "CAAddress1", caaddress2 AS "CAAddress2",
        caaddress3 AS "CAAddress3", cacityname AS "CACityName", capincode AS "CAPinCode",
        camobile AS "CAMobile", dacityname AS "DACityName", dapincode AS "DAPinCode",
        damobile AS "DAMobile", tinnumber AS "TINNumber")))
        FROM customer WHERE customercode = code))
$$ LANGUAGE sql STABLE;

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(code text) RETURNS xml AS $$
    SELECT xmlelement(name "StoreDetails", (SELECT xmlagg(xmlelement(name "Store", xmlforest(
        storebrandname AS "StoreBrandName", address1 AS "Address1", address2 AS "Address2",
        address3 AS "Address3", cityname AS "CityName", pincode AS "Pincode",
        countryname AS "CountryName", mobile AS "Mobile", dlnumber AS "DLNumber",
        tinnumber AS "TINNumber")))
        FROM store WHERE storecode::text = code))
$$ LANGUAGE sql STABLE;
