-- The page's database in its plainest form, for PostgreSQL, which stands in here for the
-- hospital's SQL Server: one table per list of the page, holding the columns that the list's
-- rows show and the admission's IP number (ip_no), and the settings.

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
    insured text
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
