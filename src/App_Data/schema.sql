-- The bank's tables on PostgreSQL, which stands in for SQL Server. Names are unquoted, so
-- PostgreSQL folds them and the code's mixed-case names match.

-- SQL Server's ISNULL, so that the code's SQL runs as written.
CREATE FUNCTION isnull(anyelement, anyelement) RETURNS anyelement
    AS 'SELECT coalesce($1, $2)' LANGUAGE sql IMMUTABLE;

CREATE TABLE b_WorkingDate (
    WorkingDateId integer PRIMARY KEY,
    WorkingDate timestamp,
    DayEndFlag integer
);

CREATE TABLE b_Account (
    AccountId integer PRIMARY KEY,
    ClientId integer
);

CREATE TABLE hd_lc_application (
    LCApplicationId integer PRIMARY KEY,
    LCReferenceNo varchar(50),
    ApplicantName varchar(200),
    ApplicantAddrLine1 varchar(200),
    ApplicantAddrLine2 varchar(200),
    ApplicantAddrLine3 varchar(200),
    BeneficiaryName varchar(200),
    BeneficiaryAddrLine1 varchar(200),
    BeneficiaryAddrLine2 varchar(200),
    BeneficiaryAddrLine3 varchar(200),
    Amount numeric(18, 2),
    Specification varchar(500),
    UnitPrice numeric(18, 2),
    Quantity integer,
    LCExpiryDate timestamp,
    LCPeriod integer,
    DeliveryDate timestamp,
    DispatchFor varchar(200),
    DispatchOn timestamp,
    Consignee varchar(200),
    UltimateConsignee varchar(200),
    ConfirmationCharges numeric(18, 2),
    Remarks varchar(500),
    CreatedBy integer,
    CreatedOn timestamp,
    PassFlag boolean,
    LCDate timestamp,
    EnteredBy integer,
    LcTypeId integer,
    PlaceOfExpiry varchar(200),
    LcDescription varchar(500),
    CurrencyCode varchar(10),
    LcStatus integer,
    ShipmentFrom varchar(200),
    ShipmentTo varchar(200),
    LastShipmentDate timestamp,
    NewShipmentPeriod integer,
    NewPlaceOfLoading varchar(200),
    NewPlaceOfDischarge varchar(200),
    PrincipleAccountNo varchar(50),
    FeeAccountNo varchar(50),
    IsImport boolean,
    GoodsDescription varchar(500),
    BeneficiaryBankName varchar(200),
    BeneficiaryBankAddress varchar(500),
    IsPartShipments integer,
    IsTransshipment integer,
    ShipmentTerms varchar(200)
);

CREATE TABLE hd_lc_AccountInfo (
    LCAccountInfoId serial PRIMARY KEY,
    LCApplicationId integer,
    AccountId integer,
    CreatedBy integer,
    CreatedOn timestamp,
    LastModifyBy integer,
    LastModifiedOn timestamp
);

CREATE TABLE hd_lc_Enclosure (
    LCEnclosureId serial PRIMARY KEY,
    LCApplicationId integer,
    EnclosureDoc varchar(500),
    CreatedBy integer,
    CreatedOn timestamp,
    LastModifiedBy integer,
    LastModifiedOn timestamp
);

CREATE TABLE hd_lc_PaymentDetail (
    LCPaymentDetailId serial PRIMARY KEY,
    LCApplicationId integer,
    PaymentDoc varchar(500),
    CreatedBy integer,
    CreatedOn timestamp,
    LastModifyBy integer,
    LastModifiedOn timestamp
);

CREATE TABLE sys_Messages (
    MessageId serial PRIMARY KEY,
    ClassName varchar(100),
    MessageName varchar(200),
    MessageNumber integer,
    MessageText varchar(1000)
);
