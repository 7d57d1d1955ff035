-- PostgreSQL schema of the tables that the print source reads, and ssp_GetStoreDetails4PrintOut.

CREATE TABLE Store (
    StoreCode        integer PRIMARY KEY,
    StoreName        varchar(100) NOT NULL,
    StoreAbbrevation varchar(20),
    Address1         varchar(100),
    Address2         varchar(100),
    Address3         varchar(100),
    LandLine         varchar(50),
    TINNumber        varchar(50),
    DLNumber         varchar(50),
    Precision        integer NOT NULL DEFAULT 2
);

CREATE TABLE Setup (
    ClientName varchar(100) NOT NULL
);

CREATE TABLE OptionParameter (
    OptionGroupID   integer NOT NULL,
    ParameterID     integer NOT NULL,
    ParameterKey    varchar(50) NOT NULL,
    ParameterValue  varchar(500),
    IsStoreSpecific boolean NOT NULL DEFAULT false,
    PRIMARY KEY (OptionGroupID, ParameterID)
);

CREATE TABLE Option4Store (
    OptionGroupID      integer NOT NULL,
    ParameterID        integer NOT NULL,
    StoreCode          integer NOT NULL,
    StoreSpecificValue varchar(500),
    PRIMARY KEY (OptionGroupID, ParameterID, StoreCode)
);

CREATE TABLE Tax (
    Description     varchar(100) PRIMARY KEY,
    LocalSalesTax   numeric(6, 2) NOT NULL DEFAULT 0,
    CentralSalesTax numeric(6, 2) NOT NULL DEFAULT 0
);

CREATE TABLE TransferInHeader (
    StoreCode           integer NOT NULL,
    FromStoreCode       integer NOT NULL,
    TransferInNumber    integer NOT NULL,
    TransferInDate      date NOT NULL,
    TransactionValidity integer NOT NULL DEFAULT 0,
    InvoiceNumber       varchar(50) NOT NULL DEFAULT '',
    UserName            varchar(50) NOT NULL DEFAULT '',
    Remarks             varchar(500) NOT NULL DEFAULT '',
    PRIMARY KEY (StoreCode, FromStoreCode, TransferInNumber, TransferInDate)
);

CREATE TABLE TransferInDetail (
    StoreCode        integer NOT NULL,
    FromStoreCode    integer NOT NULL,
    TransferInNumber integer NOT NULL,
    TransferInDate   date NOT NULL,
    SNo              integer NOT NULL,
    ProductCode      varchar(50) NOT NULL,
    SubCategoryII    varchar(50) NOT NULL DEFAULT '',
    ProductName      varchar(200) NOT NULL,
    Color            varchar(50) NOT NULL DEFAULT '',
    Size             varchar(20) NOT NULL DEFAULT '',
    Quantity         numeric(12, 3) NOT NULL,
    CPValue          numeric(12, 2) NOT NULL,
    GrossAmount      numeric(12, 2),
    TaxDescription   varchar(100) NOT NULL DEFAULT '',
    TotalTax         numeric(12, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (StoreCode, FromStoreCode, TransferInNumber, TransferInDate, SNo)
);

-- The store's details for a printout, as <StoreDetails><Store .../></StoreDetails> with every attribute
-- present ('' when there is no value); NULL for an unknown store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_StoreCode integer) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        StoreName AS "StoreName", COALESCE(StoreAbbrevation, '') AS "StoreAbbrevation",
        COALESCE(Address1, '') AS "Address1", COALESCE(Address2, '') AS "Address2", COALESCE(Address3, '') AS "Address3",
        COALESCE(LandLine, '') AS "LandLine", COALESCE(TINNumber, '') AS "TINNumber", COALESCE(DLNumber, '') AS "DLNumber",
        Precision AS "Precision")))::text
    FROM Store WHERE StoreCode = p_StoreCode
$$;
