-- The page's database in its plainest form, for PostgreSQL, which stands in here for the
-- hospital's SQL Server: one table per list of the page, holding the columns that the list's
-- rows show and the admission's IP number (ip_no), and the settings. A date that the page
-- formats is a timestamp; one that it shows as given is text. A column that the page adds up,
-- compares or formats as a number can't be null.

CREATE TABLE IF NOT EXISTS settings (
    decimal_count integer NOT NULL,
    tax_enabled text NOT NULL
);
INSERT INTO settings SELECT 2, 'Y' WHERE NOT EXISTS (SELECT 1 FROM settings);

-- rptsearch
CREATE TABLE IF NOT EXISTS discharge_bills (
    ip_no text NOT NULL,
    dmc_slno text,
    dm_no text,
    dmd_date timestamp,
    dmc_cacr text,
    pt_no text,
    ptc_ptname text,
    dmn_netamt numeric,
    dmn_finalptpayable numeric,
    dmn_finalcredit numeric,
    usc_name text,
    editusc_name text,
    insurance text,
    dmc_cancel text,
    paidstatus text
);

-- rptModifiedBills
CREATE TABLE IF NOT EXISTS modified_discharge_bills (
    ip_no text NOT NULL,
    dmc_slno text,
    dm_no text,
    dmd_date timestamp,
    dmc_cacr text,
    pt_no text,
    ptc_ptname text,
    dmn_netamt numeric,
    dmn_finalptpayable numeric,
    dmn_finalcredit numeric,
    usc_name text,
    insurance text,
    dmc_cancel text
);

-- rptRoomRentDetl
CREATE TABLE IF NOT EXISTS room_rent_details (
    ip_no text NOT NULL,
    category text,
    categorycode text,
    rt_code text,
    rc_code text,
    rm_slno text,
    rmc_occupby text,
    rentamt numeric,
    days integer,
    grossamnt numeric,
    discountperc numeric,
    discount numeric,
    netamnt numeric,
    coperc numeric,
    copercamt numeric,
    taxper numeric,
    taxcode text,
    taxamt numeric,
    insured text NOT NULL DEFAULT 'N'
);

-- rptPtRoomSearch: the rooms the patient occupied, with dates as the page shows them
CREATE TABLE IF NOT EXISTS patient_rooms (
    ip_no text NOT NULL,
    bdc_no text,
    rtc_desc text,
    rm_slno text,
    rt_code text,
    days integer,
    occupby text,
    pk_code text,
    rmd_occupdate text,
    rmd_relesedate text,
    drn_slno text,
    patienttype text,
    rent numeric,
    totalnet numeric,
    discount numeric,
    totaltax numeric
);

-- rptRoomcatgory
CREATE TABLE IF NOT EXISTS room_categories (
    rc_code text,
    rcc_desc text
);

-- rptLabBills: procedure bills
CREATE TABLE IF NOT EXISTS procedure_bills (
    ip_no text NOT NULL,
    bmc_slno text,
    bm_no text,
    bmd_date text,
    bmn_groamt numeric,
    bmn_disamt numeric,
    bmn_netamt numeric,
    rpn_totcopayment numeric,
    taxch numeric,
    taxcr numeric,
    rpn_ptpayable numeric,
    bmn_credit numeric,
    bmn_refund numeric NOT NULL DEFAULT 0,
    ouc_desc text,
    cn_code text,
    ou_code text,
    username text
);

-- rptLabBillBottom: the lines of procedure bills
CREATE TABLE IF NOT EXISTS procedure_bill_lines (
    ip_no text NOT NULL,
    slno text,
    bmc_slno text,
    pdc_desc text,
    pdn_qty numeric,
    pdn_rate numeric,
    bmn_disper numeric,
    bmn_disamt numeric,
    bmn_netamt numeric,
    rpn_copaymentper numeric,
    rpn_copayment numeric,
    rpc_scheme text NOT NULL DEFAULT 'N',
    ou_code text,
    cn_code text
);

-- rptBillRefund
CREATE TABLE IF NOT EXISTS bill_refunds (
    ip_no text NOT NULL,
    rfc_slno text,
    rf_no text,
    rfd_date timestamp,
    rfn_groamt numeric NOT NULL DEFAULT 0,
    rfn_disamt numeric NOT NULL DEFAULT 0,
    rfn_netamt numeric NOT NULL DEFAULT 0,
    rpn_rttotcopayment numeric NOT NULL DEFAULT 0,
    rfn_tottaxch numeric NOT NULL DEFAULT 0,
    rfn_tottaxcr numeric NOT NULL DEFAULT 0,
    rpn_rtptpayable numeric NOT NULL DEFAULT 0,
    bmn_rtcredit numeric NOT NULL DEFAULT 0,
    cn_code text,
    ou_code text,
    ouc_desc text
);

-- rptpharm: pharmacy bills
CREATE TABLE IF NOT EXISTS pharmacy_bills (
    ip_no text NOT NULL,
    bmc_slno text,
    bm_no text,
    bmd_date timestamp,
    pc_cntrcode text,
    ou_code text,
    doc_name text,
    bmn_gramt numeric,
    bmn_disamt numeric,
    bmn_netamt numeric,
    rpn_totcopayment numeric,
    noninstax numeric NOT NULL DEFAULT 0,
    noninscess numeric NOT NULL DEFAULT 0,
    noninstaxret numeric,
    noninscessret numeric,
    instax numeric NOT NULL DEFAULT 0,
    inscess numeric NOT NULL DEFAULT 0,
    instaxret numeric,
    inscessret numeric,
    finalpay numeric,
    bmn_credit numeric NOT NULL DEFAULT 0,
    bmn_mretamtip numeric,
    phc_name text,
    username text
);

-- rptSurgery
CREATE TABLE IF NOT EXISTS surgeries (
    ip_no text NOT NULL,
    sr_slno text,
    surgerydate text,
    src_desc text,
    amount numeric,
    srn_theardis numeric,
    srn_operdis numeric,
    srn_opercopayamt numeric,
    srn_thercopayamt numeric,
    taxamount numeric
);

-- rptAdvance
CREATE TABLE IF NOT EXISTS advances (
    ip_no text NOT NULL,
    ar_slno text,
    ar_no text,
    ard_date timestamp,
    arc_description text,
    arn_amount numeric,
    arn_settledamt numeric,
    balance numeric,
    settled numeric
);

-- rptAllocation
CREATE TABLE IF NOT EXISTS allocations (
    ip_no text NOT NULL,
    dp_no text,
    dpd_date text,
    type text,
    cuc_name text,
    alloc_amt numeric,
    discount numeric,
    settled_amt numeric
);

-- rptcrdetails: category-wise credit details; a row with an empty slno is a category's total
CREATE TABLE IF NOT EXISTS credit_details (
    ip_no text NOT NULL,
    slno text NOT NULL,
    category text,
    categorycode text,
    pkcode text,
    noninsured numeric,
    copayamt numeric,
    grossamnt numeric,
    discount numeric,
    netamnt numeric,
    ptpaytax numeric,
    instax numeric,
    noninstax numeric,
    creditamttax numeric,
    instaxcr numeric,
    noninstaxcr numeric,
    ptpay numeric,
    creamnt numeric,
    pkgamnt numeric,
    pkgadjamt numeric
);
