-- Store parameter schema and seed. PostgreSQL stands in for the SQL Server of the original.
DROP TABLE IF EXISTS UGSRAPRLEVEL, USER_GROUP, STORE_PARAMETER, MASTER_HOSPITAL;

CREATE TABLE MASTER_HOSPITAL (
    MH_CODE varchar(10) PRIMARY KEY,
    MHC_DESC varchar(100) NOT NULL,
    MHC_ALIAS varchar(20) NOT NULL,
    HON_INVENTORYDECIMAL integer,
    HOC_TINNUMBER varchar(30),
    HOC_DEFLTDTINFIND varchar(1),
    HOD_MINDATE date,
    MHC_STOCKADJ_PHYSICALQTY varchar(1),
    HOC_STOCKADJVAL varchar(1)
);

CREATE TABLE STORE_PARAMETER (
    PS_STCODE varchar(10) PRIMARY KEY,
    PSN_LPONO integer, PSN_LPUNO integer, PSN_DAMAGE integer, PSN_PCLNO integer,
    PSN_LGRNO integer, PSN_PURET integer, PSN_LINDNO integer, PSN_LSINO integer,
    PSN_DAYS integer, PSN_PSTEXP integer,
    PSC_BARCODE varchar(1), PSC_AUTOREFRESH varchar(1),
    PSC_DLNO1 varchar(50), PSC_DLNO2 varchar(50), PSC_DLNO3 varchar(50), PSC_DLNO4 varchar(50),
    PSD_STDATE date, PSD_CUTOFFDT date, PSD_DLDATE date,
    PSN_EXPBATCH varchar(1), PSC_CESS numeric(10, 2),
    PSN_A_VALUE numeric(10, 2), PSN_B_VALUE numeric(10, 2), PSN_C_VALUE numeric(10, 2),
    PSN_AGE1 integer, PSN_AGE2 integer, PSN_AGE3 integer, PSN_AGE4 integer,
    PSC_FOOT_DAMAGE varchar(500), PSC_FOOT_PRETURN varchar(500),
    PSC_PURCHDESPATCH varchar(1), PSC_PURAPPROVALFORPOST varchar(1), PSC_VENDEREVLAUTO varchar(1),
    PSC_SUPP_ITEM varchar(1), PSC_UPDATE_GRNRATE varchar(1), PSC_BARCODEQTY_IN_NUMBERS varchar(1),
    PSC_FOOT_GRN varchar(500), PSC_FOOT_PURCHASE varchar(500),
    PSC_CASHTYPE_GRN varchar(1), PSC_CREDITTYPE_GRN varchar(1), PSC_AMTREQ varchar(1),
    PSN_PURCHDAYS integer, PSN_GRN_NETROUND integer, PSN_GRNQTYDECIMAL integer, PSN_EXPGRACE integer,
    PSC_GRNNONSTOCKABLE varchar(1), PSC_FREEQTYCHK varchar(1), PSC_STOCKAFTERAPPROVAL varchar(1),
    PSC_PO_APPROVAL varchar(1), PaymentTermsMandatoryinPO varchar(1), PSC_POQTYCHECK varchar(1),
    PSC_PO_REQAUTH varchar(1), PSC_PO_BULKGENERATION varchar(1), PSC_MS_POGEN varchar(1),
    PSC_POGENERATION varchar(1), PSN_PURISSDAYS integer, PSN_POVALIDITYDAYS integer, PSN_POEXPDAY integer,
    PSC_FOOTER_PORDER varchar(500), PSC_FOOT_PORDER varchar(500), PST_REMARKS_ORDER text,
    PSC_PORDER_APPROVEDBY varchar(100),
    PSN_ADDRESS1 varchar(100), PSN_ADDRESS2 varchar(100), PSN_ADDRESS3 varchar(100), PSN_ADDRESS4 varchar(100),
    PSN_INDENTPENDDAYS integer, PSN_POPENDDAYS integer, PSN_QUOTMANUFWISE varchar(1),
    PSC_QUOTBASEDONOFFERITEM varchar(1),
    PSC_HIGHPRIORITYLIST varchar(1), ST_INTENT varchar(1), PSC_SHOWSTOREITEM varchar(1),
    PSC_STREQFULL varchar(1), PSC_OUTLET varchar(1), PSC_SIAMT varchar(1), PSC_DIRECTISS_ACKMNT varchar(1),
    PSC_DIRECTISSUE varchar(1), PSC_BATCHSELECTION varchar(1), PSN_PSTSHORTEXP integer,
    PSC_FOOT_STORE varchar(500), PSC_EXCESSQTY varchar(1), IssueByLoginUser varchar(1),
    PSC_SR_APPRVLREQ varchar(1),
    PSN_MIN_DAYS integer, PSN_MAX_DAYS integer, PSN_REMIN_DAYS integer, PSN_REMED_DAYS integer, PSN_REMAX_DAYS integer
);

CREATE TABLE USER_GROUP (
    GRP_KEY varchar(10) PRIMARY KEY,
    USER_GROUP varchar(100) NOT NULL
);

-- User-group approval levels of store requests: SR_APRLVL is SS (store to store) or OS (outlet to store).
CREATE TABLE UGSRAPRLEVEL (
    MHCODE varchar(10) NOT NULL REFERENCES MASTER_HOSPITAL,
    CMODULE varchar(10) NOT NULL,
    GRP_KEY varchar(10) NOT NULL REFERENCES USER_GROUP,
    SR_APRLVL varchar(2) NOT NULL,
    PRIMARY KEY (MHCODE, CMODULE, GRP_KEY, SR_APRLVL)
);

INSERT INTO MASTER_HOSPITAL VALUES
    ('H01', 'City General Hospital', 'CGH', 4, 'TIN-CGH-0001', 'Y', '2026-01-01', 'Y', 'Y'),
    ('H02', 'Riverside Clinic', 'RSC', 5, 'TIN-RSC-0002', 'N', '2026-02-01', 'N', 'N');

INSERT INTO USER_GROUP VALUES
    ('PHARM', 'Pharmacist'), ('STORE', 'Store Keeper'), ('NURSE', 'Nursing Station');

INSERT INTO STORE_PARAMETER VALUES (
    'ST01',
    101, 202, 303, 404, 505, 66, 77, 808, 30, 90,
    'Y', 'N', 'DL-20B-1001', 'DL-21B-1002', 'DL-20C-1003', 'DL-21C-1004',
    '2026-04-01', '2026-03-31', '2030-12-31',
    'Y', 1.00, 70.00, 20.00, 10.00, 30, 60, 90, 180,
    'Damaged stock', 'Returned to supplier',
    'N', 'Y', 'N',
    'S', 'Y', 'N', 'Temporary GRN', 'Goods received in good condition',
    'Y', 'Y', 'Y', 30, 2, 2, 15,
    'N', 'Y', 'N',
    'Y', 'N', 'Y', 'Y', 'N', 'S', 'S', 90, 30, 7,
    'Subject to terms', 'Deliver to main store', 'Urgent items first', 'Store Manager',
    'Main Store', 'City General Hospital', 'Ring Road', 'Kochi',
    15, 20, 'N', 'Y',
    'Y', 'Y', 'N', 'Y', 'N', 'M', 'Y', 'Y', 'Y', 30,
    'Issued from main store', 'N', 'Y',
    'Y',
    10, 90, 15, 30, 60
);

INSERT INTO UGSRAPRLEVEL VALUES ('H01', 'PS', 'PHARM', 'SS');
