-- PostgreSQL tables that the transfer-out print reads, in their plainest form.

CREATE TABLE setup (
    clientname      varchar(100) NOT NULL
);

CREATE TABLE stores (
    storecode       integer PRIMARY KEY,
    storename       varchar(100) NOT NULL,
    storebrandname  varchar(100),
    address1        varchar(200),
    address2        varchar(200),
    address3        varchar(200),
    cityname        varchar(100),
    pincode         varchar(10),
    statename       varchar(100),
    gststatecode    varchar(5),
    landline        varchar(50),
    gstnumber       varchar(20),
    cin             varchar(30),
    priceprecision  integer NOT NULL DEFAULT 2,  -- decimals of prices and amounts
    qtyprecision    integer NOT NULL DEFAULT 0   -- decimals of quantities
);

-- Store options looked up by key ("GSTPrintConfigColumn", "TOutFooterMsg").
CREATE TABLE storeparams (
    storecode       integer NOT NULL REFERENCES stores,
    paramkey        varchar(50) NOT NULL,
    paramvalue      varchar(500) NOT NULL,
    PRIMARY KEY (storecode, paramkey)
);

-- Numbered yes/no store options.
CREATE TABLE storeoptions (
    storecode       integer NOT NULL REFERENCES stores,
    optiongroup     integer NOT NULL,
    optionnumber    integer NOT NULL,
    optionvalue     boolean NOT NULL,
    PRIMARY KEY (storecode, optiongroup, optionnumber)
);

CREATE TABLE transferout (
    fromstorecode   integer NOT NULL REFERENCES stores,
    series          varchar(10) NOT NULL,
    number          integer NOT NULL,
    tostorecode     integer NOT NULL REFERENCES stores,
    transferat      timestamp NOT NULL,
    taxtype         integer NOT NULL DEFAULT 0,
    validity        integer NOT NULL DEFAULT 0,  -- 1: cancelled
    remarks         varchar(500),
    PRIMARY KEY (fromstorecode, series, number)
);

CREATE TABLE transferoutlines (
    fromstorecode   integer NOT NULL,
    series          varchar(10) NOT NULL,
    number          integer NOT NULL,
    sno             integer NOT NULL,
    productname     varchar(200) NOT NULL,
    quantity        numeric(14, 3) NOT NULL,     -- units
    quantitypb      numeric(14, 3) NOT NULL,     -- cases
    unitmrp         numeric(14, 4) NOT NULL,
    taxdescription  varchar(50) NOT NULL DEFAULT '',
    taxamount       numeric(14, 4) NOT NULL DEFAULT 0,
    cgstamount      numeric(14, 4) NOT NULL DEFAULT 0,
    sgstamount      numeric(14, 4) NOT NULL DEFAULT 0,
    igstamount      numeric(14, 4) NOT NULL DEFAULT 0,
    cessamount      numeric(14, 4) NOT NULL DEFAULT 0,
    configcolname   varchar(50) NOT NULL DEFAULT '',
    priceconfigname varchar(50) NOT NULL DEFAULT '',
    PRIMARY KEY (fromstorecode, series, number, sno),
    FOREIGN KEY (fromstorecode, series, number) REFERENCES transferout
);
