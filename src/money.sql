-- money.sdf: the program's database, as SQLite (opened through stubs/SqlServerCe).
-- The build makes money.sdf next to the exe from this file when none is there:
--   sqlite3 money.sdf < money.sql
-- Column types follow the typed DataTables: Integer, Long and Boolean (0/1) are INTEGER,
-- String is TEXT, Decimal is NUMERIC, Date is DATETIME (text yyyy-MM-dd).

BEGIN TRANSACTION;

CREATE TABLE all_income_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    all_income_no INTEGER,
    all_in_type_no TEXT,
    all_in_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    another_income INTEGER,
    end_age INTEGER,
    memo TEXT,
    growth_rate NUMERIC
);
CREATE TABLE all_incomeyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    all_incomeno INTEGER,
    all_in_type_no TEXT,
    all_ins_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE ano_imcome_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    ano_imcome_no INTEGER,
    ano_imcome_name TEXT,
    ano_imcome_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    end_age INTEGER,
    memo TEXT
);
CREATE TABLE ano_imcomeyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    ano_imcome_no INTEGER,
    ano_imcome_name TEXT,
    ano_imcome_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE ano_income_mst (
    ano_income_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    ano_income TEXT
);
CREATE TABLE area_mst (
    area_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    area_name TEXT
);
CREATE TABLE arrd_found_c1year_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergecy_pat_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE arrd_found_c2year_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergecy_pat_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE arrd_found_dyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE arrd_found_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    death_arr_fund_exist TEXT,
    death_arr_fund_val INTEGER,
    care_exist1 TEXT,
    care_u65_val INTEGER,
    care_o65_val INTEGER,
    care_val1 INTEGER,
    care_exist2 TEXT,
    care_val2 INTEGER
);
CREATE TABLE asset_mst (
    asset_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    asset_name TEXT
);
CREATE TABLE build_type_mst1 (
    build_type_mno1 INTEGER PRIMARY KEY AUTOINCREMENT,
    build_type_name1 TEXT
);
CREATE TABLE build_type_mst2 (
    build_type_mno2 INTEGER PRIMARY KEY AUTOINCREMENT,
    build_type_name2 TEXT
);
CREATE TABLE bus_bene_cyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    bus_bene_no INTEGER,
    bus_bene_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC,
    values_all NUMERIC
);
CREATE TABLE bus_bene_dyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    bus_bene_no INTEGER,
    bus_bene_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC,
    age_period INTEGER
);
CREATE TABLE bus_bene_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    bus_bene_no INTEGER,
    bus_bene_fs_no TEXT,
    death_retire_20 INTEGER,
    death_retire_30 INTEGER,
    death_retire_40 INTEGER,
    death_retire_50 INTEGER,
    bedrid_yea_val INTEGER,
    bedrid_bene_year NUMERIC
);
CREATE TABLE change_mst (
    change_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    change_name TEXT
);
CREATE TABLE child_edu_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    child_edu_no INTEGER,
    child_edu_fs_no TEXT,
    sch_status_mno TEXT,
    sch_status_grade INTEGER,
    childcare_year INTEGER,
    kind_school_mno TEXT DEFAULT '公立',
    kind_ent_age INTEGER,
    kind_school_val INTEGER DEFAULT 0,
    ele_school_mno TEXT DEFAULT '公立',
    ele_ent_age INTEGER,
    ele_school_val INTEGER DEFAULT 0,
    mid_school_mno TEXT DEFAULT '公立',
    mid_ent_age INTEGER,
    mid_school_val INTEGER DEFAULT 0,
    high_school_mno TEXT DEFAULT '公立',
    high_ent_age INTEGER,
    high_school_val INTEGER DEFAULT 0,
    preuni_school_mno TEXT,
    preuni_ent_age INTEGER,
    preuni_school_val INTEGER DEFAULT 0,
    collenge_mno TEXT DEFAULT '国立',
    study_mno TEXT DEFAULT '文系',
    area_mno TEXT DEFAULT '自宅',
    univ_ent_age INTEGER,
    univ_school_val INTEGER DEFAULT 0,
    ele1_val NUMERIC DEFAULT 0,
    ele2_val NUMERIC DEFAULT 0,
    ele3_val NUMERIC DEFAULT 0,
    ele4_val NUMERIC DEFAULT 0,
    ele5_val NUMERIC DEFAULT 0,
    ele6_val NUMERIC DEFAULT 0,
    mid1_val NUMERIC DEFAULT 0,
    mid2_val NUMERIC DEFAULT 0,
    mid3_val NUMERIC DEFAULT 0,
    high1_val NUMERIC DEFAULT 0,
    high2_val NUMERIC DEFAULT 0,
    high3_val NUMERIC DEFAULT 0,
    uni1_val NUMERIC DEFAULT 0,
    uni2_val NUMERIC DEFAULT 0,
    uni3_val NUMERIC DEFAULT 0,
    uni4_val NUMERIC DEFAULT 0,
    uni5_val NUMERIC DEFAULT 0,
    uni6_val NUMERIC DEFAULT 0,
    kind1_val NUMERIC DEFAULT 0,
    kind2_val NUMERIC DEFAULT 0,
    kind3_val NUMERIC DEFAULT 0,
    preuni1_val NUMERIC DEFAULT 0,
    preuni2_val NUMERIC DEFAULT 0,
    preuni3_val NUMERIC DEFAULT 0,
    preuni4_val NUMERIC DEFAULT 0,
    preuni5_val NUMERIC DEFAULT 0,
    preuni6_val NUMERIC DEFAULT 0,
    kind4_val NUMERIC DEFAULT 0,
    kind5_val NUMERIC DEFAULT 0,
    kind6_val NUMERIC DEFAULT 0,
    all_val NUMERIC DEFAULT 0,
    upall_val NUMERIC DEFAULT 0,
    kind1_upval NUMERIC DEFAULT 0,
    kind2_upval NUMERIC DEFAULT 0,
    kind3_upval NUMERIC DEFAULT 0,
    kind4_upval NUMERIC DEFAULT 0,
    kind5_upval NUMERIC DEFAULT 0,
    kind6_upval NUMERIC DEFAULT 0,
    ele1_upval NUMERIC DEFAULT 0,
    ele2_upval NUMERIC DEFAULT 0,
    ele3_upval NUMERIC DEFAULT 0,
    ele4_upval NUMERIC DEFAULT 0,
    ele5_upval NUMERIC DEFAULT 0,
    ele6_upval NUMERIC DEFAULT 0,
    mid1_upval NUMERIC DEFAULT 0,
    mid2_upval NUMERIC DEFAULT 0,
    mid3_upval NUMERIC DEFAULT 0,
    high1_upval NUMERIC DEFAULT 0,
    high2_upval NUMERIC DEFAULT 0,
    high3_upval NUMERIC DEFAULT 0,
    preuni1_upval NUMERIC DEFAULT 0,
    preuni2_upval NUMERIC DEFAULT 0,
    preuni3_upval NUMERIC DEFAULT 0,
    preuni4_upval NUMERIC DEFAULT 0,
    preuni5_upval NUMERIC DEFAULT 0,
    preuni6_upval NUMERIC DEFAULT 0,
    uni1_upval NUMERIC DEFAULT 0,
    uni2_upval NUMERIC DEFAULT 0,
    uni3_upval NUMERIC DEFAULT 0,
    uni4_upval NUMERIC DEFAULT 0,
    uni5_upval NUMERIC DEFAULT 0,
    uni6_upval NUMERIC DEFAULT 0,
    age INTEGER
);
CREATE TABLE child_eduyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    child_edu_no INTEGER,
    child_edu_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE child_mar_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    child_mar_no INTEGER,
    child_mar_fs_no TEXT,
    hope_aid_age INTEGER,
    hope_aid_val INTEGER,
    hope_aid_year INTEGER
);
CREATE TABLE child_maryear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    child_mar_no INTEGER,
    child_mar_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE collenge_mst (
    collenge_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    collenge_name TEXT
);
CREATE TABLE da_company_mst (
    da_company_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    da_company_name TEXT
);
CREATE TABLE da_tax_mst (
    da_tax_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    da_tax_name TEXT
);
CREATE TABLE da_type_mst (
    da_type_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    da_type_name TEXT
);
CREATE TABLE damage_ins_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    damage_ins_no INTEGER,
    da_company_mno TEXT,
    da_type_mno TEXT,
    cont_fs_no TEXT,
    insure_fs_no TEXT,
    recipi_fs_no TEXT,
    da_tax_mno TEXT,
    cont_year INTEGER,
    payment_period INTEGER,
    security_amount NUMERIC,
    annual_premium NUMERIC,
    cont_age INTEGER
);
CREATE TABLE damage_insyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    damage_ins_no INTEGER,
    insure_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE disurv_mst (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    disurv_mno INTEGER,
    surv_base_val INTEGER,
    surv_chi1_val INTEGER,
    surv_chi2_val INTEGER,
    surv_elderly INTEGER,
    dis_base_val INTEGER,
    dis_chi1_val INTEGER,
    dis_chi2_val INTEGER,
    dis_add_val INTEGER,
    surv_emp1_val NUMERIC,
    surv_emp2_val NUMERIC,
    surv_emp3_val NUMERIC,
    surv_emp4_val NUMERIC,
    surv_emp5_val NUMERIC,
    surv_emp6_val NUMERIC,
    dis_base2_val NUMERIC,
    dis_emp1_val NUMERIC,
    dis_emp2_val NUMERIC,
    dis_emp3_val NUMERIC,
    dis_emp4_val NUMERIC,
    dis_emp5_val NUMERIC,
    dis_emp6_val NUMERIC,
    dis_emp7_val NUMERIC
);
CREATE TABLE durable_goods_mst (
    durable_goods_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    durable_goods_name TEXT
);
CREATE TABLE durable_goods_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    durable_goods_no INTEGER,
    durable_goods_name TEXT,
    buy_sche_time INTEGER,
    buy_budget INTEGER,
    cons_timing INTEGER,
    cons_endage INTEGER,
    buy_val INTEGER
);
CREATE TABLE durable_goodsyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    durable_goods_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE earnings_rate_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    birth_start DATETIME,
    birth_end DATETIME,
    earnings_rate1 NUMERIC,
    earnings_rate2 NUMERIC,
    earnings_slide1 NUMERIC,
    earnings_slide2 NUMERIC,
    slide_rate1 NUMERIC,
    slide_rate2 NUMERIC,
    pre_mon_base INTEGER
);
CREATE TABLE edu_mst (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    edu_mno INTEGER,
    edu_name TEXT,
    send_money NUMERIC,
    school_age NUMERIC,
    fee_etc NUMERIC,
    year_money NUMERIC,
    school_money NUMERIC,
    out_school_money NUMERIC,
    acco_money NUMERIC,
    first_year_money NUMERIC,
    next_year_money NUMERIC,
    base_start_age INTEGER
);
CREATE TABLE eme_ano_income_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    ano_imcome_no INTEGER,
    ano_imcome_mno TEXT,
    ano_income_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    end_age INTEGER,
    memo TEXT,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_ano_incomeyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    ano_imcome_no INTEGER,
    ano_imcome_mno TEXT,
    ano_income_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC,
    emergency_no INTEGER
);
CREATE TABLE eme_chi_edu_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    child_edu_no INTEGER,
    child_edu_fs_no TEXT,
    sch_status_mno TEXT,
    sch_status_grade INTEGER,
    childcare_year INTEGER,
    kind_school_mno TEXT DEFAULT '公立',
    kind_ent_age INTEGER,
    kind_school_val INTEGER DEFAULT 0,
    ele_school_mno TEXT DEFAULT '公立',
    ele_ent_age INTEGER,
    ele_school_val INTEGER DEFAULT 0,
    mid_school_mno TEXT DEFAULT '公立',
    mid_ent_age INTEGER,
    mid_school_val INTEGER DEFAULT 0,
    high_school_mno TEXT DEFAULT '公立',
    high_ent_age INTEGER,
    high_school_val INTEGER DEFAULT 0,
    preuni_school_mno TEXT,
    preuni_ent_age INTEGER,
    preuni_school_val INTEGER DEFAULT 0,
    collenge_mno TEXT DEFAULT '国立',
    study_mno TEXT DEFAULT '文系',
    area_mno TEXT DEFAULT '自宅',
    univ_ent_age INTEGER,
    univ_school_val INTEGER DEFAULT 0,
    kind1_val NUMERIC DEFAULT 0,
    kind2_val NUMERIC DEFAULT 0,
    kind3_val NUMERIC DEFAULT 0,
    kind4_val NUMERIC DEFAULT 0,
    kind5_val NUMERIC DEFAULT 0,
    kind6_val NUMERIC DEFAULT 0,
    ele1_val NUMERIC DEFAULT 0,
    ele2_val NUMERIC DEFAULT 0,
    ele4_val NUMERIC DEFAULT 0,
    ele5_val NUMERIC DEFAULT 0,
    ele6_val NUMERIC DEFAULT 0,
    mid1_val NUMERIC DEFAULT 0,
    mid2_val NUMERIC DEFAULT 0,
    mid3_val NUMERIC DEFAULT 0,
    high1_val NUMERIC DEFAULT 0,
    high2_val NUMERIC DEFAULT 0,
    high3_val NUMERIC DEFAULT 0,
    preuni1_val NUMERIC DEFAULT 0,
    preuni2_val NUMERIC DEFAULT 0,
    preuni3_val NUMERIC DEFAULT 0,
    preuni4_val NUMERIC DEFAULT 0,
    preuni5_val NUMERIC DEFAULT 0,
    preuni6_val NUMERIC DEFAULT 0,
    uni1_val NUMERIC DEFAULT 0,
    uni2_val NUMERIC DEFAULT 0,
    uni3_val NUMERIC DEFAULT 0,
    uni4_val NUMERIC DEFAULT 0,
    uni5_val NUMERIC DEFAULT 0,
    uni6_val NUMERIC DEFAULT 0,
    all_val NUMERIC DEFAULT 0,
    upall_val NUMERIC DEFAULT 0,
    kind1_upval NUMERIC DEFAULT 0,
    kind2_upval NUMERIC DEFAULT 0,
    kind3_upval NUMERIC DEFAULT 0,
    kind4_upval NUMERIC DEFAULT 0,
    kind5_upval NUMERIC DEFAULT 0,
    kind6_upval NUMERIC DEFAULT 0,
    ele1_upval NUMERIC DEFAULT 0,
    ele2_upval NUMERIC DEFAULT 0,
    ele3_upval NUMERIC DEFAULT 0,
    ele4_upval NUMERIC DEFAULT 0,
    ele5_upval NUMERIC DEFAULT 0,
    ele6_upval NUMERIC DEFAULT 0,
    mid1_upval NUMERIC DEFAULT 0,
    mid2_upval NUMERIC DEFAULT 0,
    mid3_upval NUMERIC DEFAULT 0,
    high1_upval NUMERIC DEFAULT 0,
    high2_upval NUMERIC DEFAULT 0,
    high3_upval NUMERIC DEFAULT 0,
    preuni1_upval NUMERIC DEFAULT 0,
    preuni2_upval NUMERIC DEFAULT 0,
    preuni3_upval NUMERIC DEFAULT 0,
    preuni4_upval NUMERIC DEFAULT 0,
    preuni5_upval NUMERIC DEFAULT 0,
    preuni6_upval NUMERIC DEFAULT 0,
    uni1_upval NUMERIC DEFAULT 0,
    uni2_upval NUMERIC DEFAULT 0,
    uni3_upval NUMERIC DEFAULT 0,
    uni4_upval NUMERIC DEFAULT 0,
    uni5_upval NUMERIC DEFAULT 0,
    uni6_upval NUMERIC DEFAULT 0,
    ele3_val NUMERIC DEFAULT 0,
    age INTEGER
);
CREATE TABLE eme_chi_mar_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    child_mar_no INTEGER,
    child_mar_fs_no TEXT,
    hope_aid_age INTEGER,
    hope_aid_val INTEGER,
    hope_aid_year INTEGER
);
CREATE TABLE eme_child_eduyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    child_edu_no INTEGER,
    child_edu_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE eme_child_maryear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    child_mar_no INTEGER,
    child_mar_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE eme_damage_ins_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    eme_damage_ins_no INTEGER,
    da_company_mno TEXT,
    da_type_mno TEXT,
    cont_fs_no TEXT,
    insure_fs_no TEXT,
    recipi_fs_no TEXT,
    da_tax_mno TEXT,
    cont_year INTEGER,
    cont_age INTEGER,
    payment_period INTEGER,
    security_amount NUMERIC,
    annual_premium NUMERIC,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_damage_insyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    eme_damage_ins_no INTEGER,
    emergency_no INTEGER,
    insure_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE eme_dura_goods_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    durable_goods_no INTEGER,
    durable_goods_name TEXT,
    buy_sche_time INTEGER,
    buy_budget INTEGER,
    cons_timing INTEGER,
    cons_endage INTEGER,
    buy_val INTEGER
);
CREATE TABLE eme_durable_goodsyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    durable_goods_no INTEGER,
    emergency_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE eme_fut_inc_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    eme_fut_inc_no INTEGER,
    eme_fut_inc_name TEXT,
    eme_fut_inc_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    another_income INTEGER,
    end_age INTEGER,
    memo TEXT,
    base_fut_inc_no TEXT,
    emergency_in_mno TEXT,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_hou_yc_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    durable_goods_no INTEGER,
    durable_goods_name TEXT,
    buy_sche_time INTEGER,
    buy_budget INTEGER,
    cons_timing INTEGER,
    cons_endage INTEGER
);
CREATE TABLE eme_house_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    house_no INTEGER,
    hc_type_mno TEXT,
    real_estate_no TEXT,
    hh_item_mno TEXT,
    sche_year INTEGER,
    sche_loc TEXT,
    build_type_mno1 TEXT,
    build_type_mno2 TEXT,
    sche_val INTEGER,
    down_payment INTEGER,
    house_rep_mno TEXT,
    pay_year INTEGER,
    who_aid TEXT,
    aid_val INTEGER,
    mortgage_rem_rate INTEGER,
    rent_change_mno TEXT,
    rent INTEGER,
    housing_costs INTEGER,
    property_tax INTEGER,
    parking_fees INTEGER,
    common_expenses INTEGER,
    insurance INTEGER,
    interest_rate NUMERIC,
    all_expenses INTEGER,
    all_val INTEGER,
    house_all_val INTEGER,
    house_val INTEGER
);
CREATE TABLE eme_houseyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    house_no INTEGER,
    emergency_no INTEGER,
    loan_val NUMERIC,
    insurance INTEGER,
    pf_ce_all INTEGER,
    property_tax INTEGER,
    aid_val INTEGER,
    house_all INTEGER,
    house_oth NUMERIC,
    [year] INTEGER,
    down_payment INTEGER
);
CREATE TABLE eme_leisure_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    leisure_no INTEGER,
    leisure_name TEXT,
    buy_sche_time INTEGER,
    buy_budget INTEGER,
    cons_timing INTEGER,
    cons_endage INTEGER,
    buy_val INTEGER
);
CREATE TABLE eme_leisureyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    leisure_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE eme_life_ins_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    eme_life_ins_no INTEGER,
    li_company_mno TEXT,
    li_type_mno TEXT,
    cont_fs_no TEXT,
    insure_fs_no TEXT,
    recipi_fs_no TEXT,
    li_tax_mno TEXT,
    cont_year INTEGER,
    cont_age INTEGER,
    payment_period INTEGER,
    security_amount NUMERIC,
    annual_premium NUMERIC,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_life_insyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    eme_life_ins_no INTEGER,
    emergency_no INTEGER,
    insure_fsno INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE eme_loan_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    eme_loan_no INTEGER,
    loan_mno TEXT,
    nominee TEXT,
    original_loan INTEGER,
    lender TEXT,
    repayment_mno TEXT,
    borrow_rate NUMERIC,
    repay_start INTEGER,
    repay_end INTEGER,
    annual_pay NUMERIC,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_loanyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    eme_loan_no INTEGER,
    loan_mno TEXT,
    [year] INTEGER,
    [values] NUMERIC,
    emergency_no INTEGER
);
CREATE TABLE eme_re_interd_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    re_interd_no INTEGER,
    re_interd_mno TEXT,
    re_interd_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    end_age INTEGER,
    memo TEXT,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_re_interdyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    re_interd_no INTEGER,
    re_interd_mno TEXT,
    re_interd_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC,
    emergency_no INTEGER
);
CREATE TABLE eme_second_life_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    second_life_no INTEGER,
    yutori_start_age INTEGER,
    add_liv_cost INTEGER
);
CREATE TABLE eme_second_lifeyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    second_life_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE eme_soc_ins_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    soc_ins_no INTEGER,
    soc_ins_val INTEGER,
    growth_rate NUMERIC,
    soc_ins_fs_no TEXT,
    start_age INTEGER,
    end_age INTEGER,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_soc_insyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    soc_ins_no INTEGER,
    [year] INTEGER,
    value NUMERIC,
    emergency_no INTEGER
);
CREATE TABLE eme_tax_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tax_no INTEGER,
    tax_val INTEGER,
    growth_rate NUMERIC,
    tax_fs_no TEXT,
    start_age INTEGER,
    end_age INTEGER,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_taxyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tax_no INTEGER,
    [year] INTEGER,
    value NUMERIC,
    emergency_no INTEGER
);
CREATE TABLE eme_tmp_income_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tmp_imcome_no INTEGER,
    tmp_imcome_mno TEXT,
    tmp_income_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    end_age INTEGER,
    memo TEXT,
    sel_should_sel_mno TEXT,
    spo_should_sel_mno TEXT,
    sel_incap_sel_mno TEXT,
    spo_incap_sel_mno TEXT
);
CREATE TABLE eme_tmp_incomeyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tmp_imcome_no INTEGER,
    tmp_imcome_mno TEXT,
    tmp_income_fs_no TEXT,
    [year] TEXT,
    [values] NUMERIC,
    emergency_no INTEGER
);
CREATE TABLE emergency_in_mst (
    emergency_in_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    emergency_in TEXT
);
CREATE TABLE emergency_pat_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    emergency_pat_no INTEGER,
    emergency_patern TEXT,
    durable_goods_exist TEXT,
    durable_goods_val INTEGER,
    leisure_exist TEXT,
    leisure_val INTEGER,
    second_life_exist TEXT,
    second_life_val INTEGER,
    housing_all INTEGER,
    education_all INTEGER,
    help_all INTEGER,
    durable_goods_all INTEGER,
    leisure_all INTEGER,
    care_all INTEGER,
    arrd_found_c1_chk INTEGER,
    arrd_found_c2_chk INTEGER,
    arrd_found_chk INTEGER,
    child_mar_chk INTEGER,
    durable_goods_chk INTEGER,
    house_chk INTEGER,
    leisure_chk INTEGER,
    second_life_chk INTEGER,
    child_edu_chk INTEGER,
    second_life_all INTEGER
);
CREATE TABLE era_mst (
    era_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    era TEXT
);
CREATE TABLE fam_pat_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    pat_name TEXT,
    pat_detail TEXT,
    base_date TEXT,
    update_date TEXT,
    closing_month TEXT,
    all_income INTEGER,
    all_pay INTEGER,
    insert_date TEXT,
    fin_all INTEGER,
    real_state_all INTEGER,
    loan_all INTEGER,
    li_ins_all NUMERIC,
    da_ins_all NUMERIC,
    ins_all NUMERIC,
    all_inc_all INTEGER,
    oth_inc_all INTEGER,
    disp_inc_all INTEGER,
    re_int_all INTEGER,
    tmp_inc_all INTEGER,
    ano_inc_all INTEGER,
    soc_ins_all INTEGER,
    tax_all INTEGER,
    payment_all INTEGER,
    housing_all INTEGER,
    education_all INTEGER,
    help_all INTEGER,
    durable_goods_all INTEGER,
    lesure_all INTEGER,
    second_life_all INTEGER,
    li_ins_yearall NUMERIC,
    da_ins_yearall NUMERIC,
    ins_yearall NUMERIC,
    all_inc_yearall INTEGER,
    oth_inc_yearall INTEGER,
    re_int_yearall INTEGER,
    tmp_inc_yearall INTEGER,
    ano_inc_yearall INTEGER,
    soc_ins_yearall INTEGER,
    tax_yearall INTEGER,
    disp_inc_yearall INTEGER,
    eme_re_int_yearall INTEGER,
    eme_re_int_all INTEGER,
    eme_tmp_yearall INTEGER,
    eme_tmp_all INTEGER,
    eme_ano_yearall INTEGER,
    eme_ano_all INTEGER,
    eme_soc_ins_yearall INTEGER,
    eme_soc_ins_all INTEGER,
    eme_tax_yearall INTEGER,
    eme_tax_all INTEGER,
    eme_loan_all INTEGER,
    eme_life_ins_yearall NUMERIC,
    eme_life_ins_all NUMERIC,
    eme_damege_ins_yearall NUMERIC,
    eme_damega_ins_all NUMERIC,
    eme_disp_yearall INTEGER,
    eme_disp_all INTEGER,
    eme_ins_yearall NUMERIC,
    eme_ins_all NUMERIC,
    payment_alls INTEGER,
    all_income_chk INTEGER,
    ano_income_chk INTEGER,
    child_mar_chk INTEGER,
    damage_ins_chk INTEGER,
    durable_goods_chk INTEGER,
    eme_damage_ins_chk INTEGER,
    eme_life_ins_chk INTEGER,
    eme_loan_chk INTEGER,
    financal_asset_chk INTEGER,
    house_chk INTEGER,
    life_ins_chk INTEGER,
    leisure_chk INTEGER,
    loan_chk INTEGER,
    oth_income_chk INTEGER,
    payment_chk INTEGER,
    re_interd_chk INTEGER,
    second_life_chk INTEGER,
    soc_ins_chk INTEGER,
    surpen_fai_chk INTEGER,
    tax_chk INTEGER,
    tmp_income_chk INTEGER,
    real_estate_chk INTEGER,
    bus_bene_chk INTEGER,
    eme_re_interd_chk INTEGER,
    eme_soc_ins_chk INTEGER,
    eme_tax_chk INTEGER,
    eme_tmp_income_chk INTEGER,
    eme_ano_income_chk INTEGER,
    child_edu_chk INTEGER,
    second_life_f_all INTEGER,
    cash_move_r_all INTEGER
);
CREATE TABLE fam_stru_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    fam_name TEXT,
    relation_mno TEXT,
    fam_birthday TEXT,
    fam_job TEXT,
    sex_mno TEXT,
    age INTEGER,
    fam_stru_no INTEGER
);
-- 年齢 (age) is worked out, not entered: the member's full years on the pattern's base date (yyyy/m/d).
-- fam_stru_tbl's DataTable has it read-only; the triggers keep it when a birthday or a base date is saved.
CREATE VIEW fam_stru_age AS
SELECT s.id, CAST(p.base_date AS INTEGER) - CAST(s.fam_birthday AS INTEGER)
    - (CAST(substr(p.base_date, 6) AS INTEGER) * 100 + CAST(substr(p.base_date, instr(substr(p.base_date, 6), '/') + 6) AS INTEGER)
       < CAST(substr(s.fam_birthday, 6) AS INTEGER) * 100 + CAST(substr(s.fam_birthday, instr(substr(s.fam_birthday, 6), '/') + 6) AS INTEGER)) AS age
FROM fam_stru_tbl s JOIN fam_pat_tbl p ON p.family_no = s.family_no AND p.fami_pat_no = s.fami_pat_no
WHERE s.fam_birthday LIKE '____/%/%' AND p.base_date LIKE '____/%/%';
CREATE TRIGGER fam_stru_tbl_age_insert AFTER INSERT ON fam_stru_tbl BEGIN
    UPDATE fam_stru_tbl SET age = COALESCE((SELECT a.age FROM fam_stru_age a WHERE a.id = NEW.id), age) WHERE id = NEW.id;
END;
CREATE TRIGGER fam_stru_tbl_age_update AFTER UPDATE OF fam_birthday ON fam_stru_tbl BEGIN
    UPDATE fam_stru_tbl SET age = COALESCE((SELECT a.age FROM fam_stru_age a WHERE a.id = NEW.id), age) WHERE id = NEW.id;
END;
CREATE TRIGGER fam_pat_tbl_age_update AFTER UPDATE OF base_date ON fam_pat_tbl BEGIN
    UPDATE fam_stru_tbl SET age = COALESCE((SELECT a.age FROM fam_stru_age a WHERE a.id = fam_stru_tbl.id), age)
    WHERE family_no = NEW.family_no AND fami_pat_no = NEW.fami_pat_no;
END;
CREATE TABLE family_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    main_name TEXT,
    main_kana TEXT,
    main_zip TEXT,
    main_add TEXT,
    main_tel TEXT,
    memo TEXT,
    closing_month INTEGER,
    ckbox INTEGER
);
CREATE TABLE fin_asset_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    fin_asset_no INTEGER,
    product_name TEXT,
    nominee TEXT,
    buy_year INTEGER,
    rate NUMERIC,
    maturity INTEGER,
    deposit_amount INTEGER,
    balance INTEGER,
    asset_mno TEXT,
    cf_assign_no TEXT
);
CREATE TABLE fin_assetyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    fin_asset_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC,
    interest NUMERIC,
    pat_flg INTEGER
);
CREATE TABLE from_to_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    from_to_no INTEGER,
    from_no TEXT,
    to_no TEXT,
    val INTEGER,
    flg INTEGER,
    [year] INTEGER
);
CREATE TABLE future_inc_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    future_inc_no INTEGER,
    future_inc_name TEXT,
    future_inc_val INTEGER
);
CREATE TABLE future_pay_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    future_pay_no INTEGER,
    future_pay_name TEXT,
    future_pay_val INTEGER
);
CREATE TABLE hc_type_mst (
    hc_type_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    hc_type TEXT
);
CREATE TABLE hh_item_mst (
    hh_item_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    hh_item TEXT
);
CREATE TABLE hou_yc_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    house_no INTEGER,
    property_tax INTEGER,
    parking_fees INTEGER,
    common_expenses INTEGER,
    insurance INTEGER
);
CREATE TABLE house_inv_mst (
    house_inv_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    house_inv TEXT
);
CREATE TABLE house_rep_mst (
    house_rep_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    house_rep_name TEXT
);
CREATE TABLE house_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    house_no INTEGER,
    hc_type_mno TEXT,
    real_estate_no TEXT,
    hh_item_mno TEXT,
    sche_year INTEGER,
    sche_loc TEXT,
    build_type_mno1 TEXT,
    build_type_mno2 TEXT,
    sche_val INTEGER,
    down_payment INTEGER,
    house_rep_mno TEXT,
    pay_year INTEGER,
    interest_rate NUMERIC,
    who_aid TEXT,
    aid_val INTEGER,
    property_tax INTEGER,
    parking_fees INTEGER,
    common_expenses INTEGER,
    insurance INTEGER,
    all_expenses INTEGER,
    all_val INTEGER,
    house_all_val INTEGER,
    house_val INTEGER
);
CREATE TABLE houseyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    [year] INTEGER,
    loan_val NUMERIC,
    insurance INTEGER,
    pf_ce_all INTEGER,
    property_tax INTEGER,
    aid_val INTEGER,
    house_all INTEGER,
    house_oth NUMERIC,
    house_no INTEGER,
    down_payment INTEGER
);
CREATE TABLE if_sel_mst (
    if_sel_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    if_sel_name TEXT
);
CREATE TABLE increase_budget_ain_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    all_income_no INTEGER,
    all_income_up_per INTEGER
);
CREATE TABLE increase_budget_dep_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    deposi_up_per1 NUMERIC,
    deposi_up_per2 NUMERIC,
    deposi_up_per3 NUMERIC,
    eme_deposi_up_per1 NUMERIC,
    eme_deposi_up_per2 NUMERIC,
    eme_deposi_up_per3 NUMERIC,
    dis_deposi_up_per1 NUMERIC,
    dis_deposi_up_per2 NUMERIC,
    dis_deposi_up_per3 NUMERIC
);
CREATE TABLE increase_budget_in_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tmp_inc_up_per NUMERIC,
    re_interd_up_per NUMERIC,
    ano_inc_up_per NUMERIC,
    oth_inc_up_per1 NUMERIC,
    oth_inc_up_per2 NUMERIC,
    oth_inc_up_per3 NUMERIC
);
CREATE TABLE increase_budget_pay_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    payment_up_per NUMERIC,
    housing_up_per NUMERIC,
    education_up_per NUMERIC,
    durable_goods_ip_per NUMERIC,
    leisure_up_per NUMERIC,
    detha_arrd_up_per NUMERIC,
    disp_up_per NUMERIC
);
CREATE TABLE leisure_mst (
    leisure_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    leisure_name TEXT
);
CREATE TABLE leisure_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    leisure_no INTEGER,
    leisure_name TEXT,
    buy_sche_time INTEGER,
    buy_budget INTEGER,
    cons_timing INTEGER,
    cons_endage INTEGER,
    buy_val INTEGER
);
CREATE TABLE leisureyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    leisure_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE li_company_mst (
    li_company_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    li_company_name TEXT
);
CREATE TABLE li_tax_mst (
    li_tax_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    li_tax TEXT
);
CREATE TABLE li_type_mst (
    li_type_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    li_type_name TEXT
);
CREATE TABLE life_ins_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    life_ins_no INTEGER,
    li_company_mno TEXT,
    li_type_mno TEXT,
    cont_fs_no TEXT,
    insure_fs_no TEXT,
    recipi_fs_no TEXT,
    li_tax_mno TEXT,
    cont_year INTEGER,
    payment_period INTEGER,
    security_amount NUMERIC,
    annual_premium NUMERIC,
    cont_age INTEGER
);
CREATE TABLE life_insyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    life_ins_no INTEGER,
    insure_fsno TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE loan_mst (
    loan_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    loan_name TEXT
);
CREATE TABLE loan_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    loan_no INTEGER,
    loan_mno TEXT,
    nominee TEXT,
    original_loan INTEGER,
    lender TEXT,
    repayment_mno TEXT,
    borrow_rate NUMERIC,
    repay_start INTEGER,
    repay_end INTEGER,
    annual_pay NUMERIC
);
CREATE TABLE loanyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    loan_no INTEGER,
    loan_mno TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE move_num_mst (
    move_num_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    move_num TEXT
);
CREATE TABLE oth_income_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    oth_income_no INTEGER,
    oth_in_type_no TEXT,
    oth_in_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    another_income INTEGER,
    end_age INTEGER,
    memo TEXT
);
CREATE TABLE oth_incomeyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    oth_income_no INTEGER,
    oth_in_type_no TEXT,
    oth_in_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE payment_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    payment_no INTEGER,
    food_budget INTEGER,
    utilities_cost INTEGER,
    line_news_cost INTEGER,
    conv_goods_cost INTEGER,
    medical_cost INTEGER,
    unexplained_cost INTEGER
);
CREATE TABLE paymentyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    payment_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE pension_cal_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fs_type_no TEXT,
    pre_mon_base_val INTEGER,
    all_premium_mon INTEGER,
    half_premium_mon INTEGER,
    zero_premium_mon INTEGER,
    qua_premium_mon INTEGER,
    thqua_premium_mon INTEGER,
    join_able_year INTEGER,
    base_pension INTEGER,
    mon_ave INTEGER,
    multi_fact1 INTEGER,
    earnings_153mon INTEGER,
    ave_stand_rem INTEGER,
    multi_fact2 INTEGER,
    earnings_154mon INTEGER,
    val INTEGER,
    slide_mon_ave INTEGER,
    slide_multi_fact1 INTEGER,
    slide_153mon INTEGER,
    slide_ave_stand_rem INTEGER,
    slide_multi_fact2 INTEGER,
    slide_154mon INTEGER,
    slide_val INTEGER,
    employ_pension INTEGER,
    fami_pat_no INTEGER
);
CREATE TABLE prepara_mst (
    prepara_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    prepara_name TEXT
);
CREATE TABLE re_interd_mst (
    re_interd_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    re_interd_name TEXT
);
CREATE TABLE re_interd_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    start_age INTEGER,
    disp_income INTEGER,
    end_age INTEGER,
    memo TEXT,
    re_interd_no INTEGER,
    re_interd_mno TEXT,
    re_interd_fs_no TEXT
);
CREATE TABLE re_interdyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    re_inerd_no INTEGER,
    re_interd_mno TEXT,
    re_interd_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE real_estate_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    real_estate_no INTEGER,
    real_estate_name TEXT,
    house_inv_mno TEXT,
    nominee TEXT,
    get_case TEXT,
    land_address TEXT,
    land_area INTEGER,
    era_mno TEXT,
    get_year INTEGER,
    structure TEXT,
    land_get_price INTEGER,
    land_current_val INTEGER,
    land_tax_ass INTEGER,
    land_kotei_val INTEGER,
    build_get_price INTEGER,
    build_current_val INTEGER,
    build_souzoku_val INTEGER,
    build_kotei_val INTEGER
);
CREATE TABLE relation_mst (
    relation_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    relation TEXT
);
CREATE TABLE repayment_mst (
    repayment_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    repayment TEXT
);
CREATE TABLE sch_status_mst (
    sch_status_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    sch_status TEXT
);
CREATE TABLE school_mst (
    school_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    school_name TEXT
);
CREATE TABLE second_life_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    second_life_no INTEGER,
    yutori_start_age INTEGER,
    add_liv_cost INTEGER
);
CREATE TABLE second_lifyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    second_life_no INTEGER,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE setting_mst (
    setting_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    setting_name TEXT
);
CREATE TABLE sex_mst (
    sex_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    sex TEXT
);
CREATE TABLE soc_ins_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    soc_ins_no INTEGER,
    soc_ins_val INTEGER,
    growth_rate NUMERIC,
    soc_ins_fs_no TEXT,
    start_age INTEGER,
    end_age INTEGER
);
CREATE TABLE soc_insyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    soc_ins_no INTEGER,
    [year] INTEGER,
    value NUMERIC
);
CREATE TABLE study_mst (
    study_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    study_name TEXT
);
CREATE TABLE surpen_fai_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    surpen_fai_no INTEGER,
    surpen_fai_fs_no TEXT,
    mon_ave_earn INTEGER,
    ins_pension_age INTEGER,
    slide_rate INTEGER,
    taxable TEXT,
    ins_pension_age2 INTEGER,
    mon_ave_earn2 INTEGER
);
CREATE TABLE surpen_faiyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    surpen_fai_no INTEGER,
    [year] INTEGER,
    surv_base_pension NUMERIC,
    surv_base_child NUMERIC,
    surv_emp_pension NUMERIC,
    surv_add_pension NUMERIC,
    dis_base_pension NUMERIC,
    dis_base_child NUMERIC,
    dis_emp_pension NUMERIC,
    dis_add_pension NUMERIC
);
CREATE TABLE tax_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tax_no INTEGER,
    tax_val INTEGER,
    growth_rate NUMERIC,
    tax_fs_no TEXT,
    start_age INTEGER,
    end_age INTEGER
);
CREATE TABLE taxyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tax_no INTEGER,
    yaer INTEGER,
    value NUMERIC
);
CREATE TABLE tmp_imcome_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tmp_imcome_no INTEGER,
    tmp_income_mno TEXT,
    tmp_imcome_fs_no TEXT,
    start_age INTEGER,
    disp_income INTEGER,
    end_age INTEGER,
    memo TEXT
);
CREATE TABLE tmp_imcomeyear_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    tmp_income_no INTEGER,
    tmp_income_mno TEXT,
    tmp_income_fs_no TEXT,
    [year] INTEGER,
    [values] NUMERIC
);
CREATE TABLE tmp_income_mst (
    tmp_income_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    tmp_income TEXT
);
CREATE TABLE transfer_fund_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    family_no INTEGER,
    fami_pat_no INTEGER,
    transfer_fund_no INTEGER,
    fin_asset_no INTEGER,
    cf_assign_no INTEGER,
    transfer_age INTEGER,
    transfer_year INTEGER,
    transfer_val INTEGER
);
CREATE TABLE user_hist_tbl (
    user_no INTEGER,
    user_hist_no INTEGER,
    version_number TEXT,
    update_date TEXT,
    degree TEXT,
    fp_name TEXT,
    express TEXT,
    adress TEXT,
    tel TEXT,
    fax TEXT,
    mail TEXT,
    url TEXT,
    store TEXT,
    status_flg TEXT,
    pass TEXT,
    start_date TEXT,
    net_id TEXT
);
CREATE TABLE user_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    user_no INTEGER,
    user_name TEXT,
    user_serial TEXT,
    user_type_mno INTEGER,
    expiration_date TEXT,
    newest_version TEXT
);
CREATE TABLE user_type_mst (
    user_type_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    user_type_name TEXT
);
CREATE TABLE yesno_mst (
    yesno_mno INTEGER PRIMARY KEY AUTOINCREMENT,
    yesno TEXT
);
CREATE TABLE yubin_tbl (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    ken_cd TEXT,
    zip1 TEXT,
    zip2 TEXT,
    yomi1 TEXT,
    yomi2 TEXT,
    yomi3 TEXT,
    kanji1 TEXT,
    kanji2 TEXT,
    kanji3 TEXT,
    pr1 INTEGER,
    pr2 INTEGER,
    pr3 INTEGER,
    pr4 INTEGER,
    pr5 INTEGER,
    pr6 INTEGER
);

-- ---------------------------------------------------------------- masters (moneyDataSet)
INSERT INTO relation_mst (relation_mno, relation) VALUES
    (1, '本人'),
    (2, '配偶者'),
    (3, '子供１'),
    (4, '子供２'),
    (5, '子供３'),
    (6, '子供４'),
    (7, '子供５'),
    (8, '子供６'),
    (9, '子供７'),
    (10, '子供８');

INSERT INTO sex_mst (sex_mno, sex) VALUES
    (1, '男'),
    (2, '女');

INSERT INTO yesno_mst (yesno_mno, yesno) VALUES
    (1, 'はい'),
    (2, 'いいえ');

INSERT INTO change_mst (change_mno, change_name) VALUES
    (1, '現在のまま'),
    (2, '住み替え');

INSERT INTO hc_type_mst (hc_type_mno, hc_type) VALUES
    (1, '持家'),
    (2, '賃貸');

INSERT INTO hh_item_mst (hh_item_mno, hh_item) VALUES
    (1, '新築'),
    (2, '中古');

INSERT INTO build_type_mst1 (build_type_mno1, build_type_name1) VALUES
    (1, '一戸建て'),
    (2, 'マンション');

INSERT INTO build_type_mst2 (build_type_mno2, build_type_name2) VALUES
    (1, '木造'),
    (2, '鉄骨'),
    (3, '鉄筋コンクリート');

INSERT INTO house_rep_mst (house_rep_mno, house_rep_name) VALUES
    (1, '元利均等'),
    (2, '元金均等');

INSERT INTO repayment_mst (repayment_mno, repayment) VALUES
    (1, '元利均等'),
    (2, '元金均等');

INSERT INTO house_inv_mst (house_inv_mno, house_inv) VALUES
    (1, '居住用'),
    (2, '投資用');

INSERT INTO era_mst (era_mno, era) VALUES
    (1, '昭和'),
    (2, '平成'),
    (3, '令和');

INSERT INTO move_num_mst (move_num_mno, move_num) VALUES
    (1, '①'),
    (2, '②'),
    (3, '③'),
    (4, '④');

INSERT INTO if_sel_mst (if_sel_mno, if_sel_name) VALUES
    (1, 'する'),
    (2, 'しない');

INSERT INTO emergency_in_mst (emergency_in_mno, emergency_in) VALUES
    (1, '継続'),
    (2, '停止');

INSERT INTO asset_mst (asset_mno, asset_name) VALUES
    (1, '預貯金'),
    (2, '株式'),
    (3, '投資信託'),
    (4, '債券');

INSERT INTO re_interd_mst (re_interd_mno, re_interd_name) VALUES
    (1, '利子'),
    (2, '配当'),
    (3, '不動産');

INSERT INTO tmp_income_mst (tmp_income_mno, tmp_income) VALUES
    (1, '退職金'),
    (2, '満期保険金'),
    (3, '相続');

INSERT INTO ano_income_mst (ano_income_mno, ano_income) VALUES
    (1, '企業年金'),
    (2, '私的年金'),
    (3, 'その他');

INSERT INTO li_company_mst (li_company_mno, li_company_name) VALUES
    (1, 'A社'),
    (2, 'B社');

INSERT INTO li_type_mst (li_type_mno, li_type_name) VALUES
    (1, '終身保険'),
    (2, '定期保険'),
    (3, '養老保険'),
    (4, '医療保険');

INSERT INTO li_tax_mst (li_tax_mno, li_tax) VALUES
    (1, '一般生命保険料'),
    (2, '個人年金保険料'),
    (3, '介護医療保険料');

INSERT INTO da_company_mst (da_company_mno, da_company_name) VALUES
    (1, 'A社'),
    (2, 'B社');

INSERT INTO da_type_mst (da_type_mno, da_type_name) VALUES
    (1, '火災保険'),
    (2, '地震保険'),
    (3, '自動車保険');

INSERT INTO da_tax_mst (da_tax_mno, da_tax_name) VALUES
    (1, '地震保険料控除'),
    (2, '控除なし');

INSERT INTO loan_mst (loan_mno, loan_name) VALUES
    (1, '自動車ローン'),
    (2, '教育ローン'),
    (3, 'その他ローン');

INSERT INTO durable_goods_mst (durable_goods_mno, durable_goods_name) VALUES
    (1, '自動車'),
    (2, '家電'),
    (3, '家具');

INSERT INTO leisure_mst (leisure_mno, leisure_name) VALUES
    (1, '旅行'),
    (2, '趣味');

-- ---------------------------------------------------------------- school masters (DataSet1)
INSERT INTO sch_status_mst (sch_status_mno, sch_status) VALUES
    (1, '幼稚園'),
    (2, '小学校'),
    (3, '中学校'),
    (4, '高校'),
    (5, '大学');

-- every school level (幼稚園 to 高校) offers the same choices
INSERT INTO school_mst (school_mno, school_name) VALUES
    (1, '公立'),
    (2, '私立');

INSERT INTO collenge_mst (collenge_mno, collenge_name) VALUES
    (1, '国立'),
    (2, '私立'),
    (3, '社会人');

INSERT INTO study_mst (study_mno, study_name) VALUES
    (1, '文系'),
    (2, '理系');

INSERT INTO area_mst (area_mno, area_name) VALUES
    (1, '自宅'),
    (2, '仕送り');

INSERT INTO prepara_mst (prepara_mno, prepara_name) VALUES
    (1, '予備校'),
    (2, '浪人');

-- edu_mst.GetData(edu_name): 小学校/中学校/高校 + school_mst, 大学 + collenge_mst (+ study_mst)
INSERT INTO edu_mst (edu_mno, edu_name, send_money, school_age, first_year_money, next_year_money) VALUES
    (1, '小学校公立', 0, 6, 350000, 320000),
    (2, '小学校私立', 0, 6, 1900000, 1500000),
    (3, '中学校公立', 0, 3, 540000, 480000),
    (4, '中学校私立', 0, 3, 1700000, 1300000),
    (5, '高校公立', 0, 3, 520000, 450000),
    (6, '高校私立', 0, 3, 1100000, 950000),
    (7, '大学国立', 1000000, 4, 820000, 540000),
    (8, '大学国立文系', 1000000, 4, 820000, 540000),
    (9, '大学国立理系', 1000000, 4, 820000, 540000),
    (10, '大学私立', 1000000, 4, 1150000, 900000),
    (11, '大学私立文系', 1000000, 4, 1150000, 900000),
    (12, '大学私立理系', 1000000, 4, 1500000, 1250000),
    (13, '大学社会人', 0, 4, 0, 0),
    (14, '大学社会人文系', 0, 4, 0, 0),
    (15, '大学社会人理系', 0, 4, 0, 0);

-- survivors' and disability pension amounts (yen) and rates (per mille, slide factors)
INSERT INTO disurv_mst (disurv_mno, surv_base_val, surv_chi1_val, surv_chi2_val, surv_elderly, dis_base_val, dis_chi1_val, dis_chi2_val, dis_add_val, surv_emp1_val, surv_emp2_val, surv_emp3_val, surv_emp4_val, surv_emp5_val, surv_emp6_val, dis_base2_val, dis_emp1_val, dis_emp2_val, dis_emp3_val, dis_emp4_val, dis_emp5_val, dis_emp6_val, dis_emp7_val) VALUES
    (1, 780100, 224500, 74800, 585100, 780100, 224500, 74800, 224500, 7.125, 5.481, 7.5, 5.769, 1.031, 0.985, 1.25, 7.125, 5.481, 7.5, 5.769, 1.031, 0.985, 1.25);

INSERT INTO earnings_rate_tbl (birth_start, birth_end, earnings_rate1, earnings_rate2, earnings_slide1, earnings_slide2, slide_rate1, slide_rate2, pre_mon_base) VALUES
    ('1900-01-01', '2100-12-31', 7.125, 5.481, 7.5, 5.769, 1.031, 0.985, 0);

-- ---------------------------------------------------------------- family 1 and its five pattern slots
INSERT INTO family_tbl (family_no, main_name, main_kana, closing_month, ckbox) VALUES
    (1, '山田 太郎', 'ヤマダ タロウ', 3, 0);

-- the rows every pattern slot carries, as an unused slot has them (no name, no dates): inserting
-- (family_no, fami_pat_no) into pat_slot writes them. The five slots below are made so, and Common.patDel
-- writes them again for a deleted slot.
CREATE VIEW pat_slot AS SELECT family_no, fami_pat_no FROM fam_pat_tbl;
CREATE TRIGGER pat_slot_insert INSTEAD OF INSERT ON pat_slot BEGIN
INSERT INTO fam_pat_tbl (family_no, fami_pat_no) VALUES (NEW.family_no, NEW.fami_pat_no);

UPDATE fam_pat_tbl SET
    all_income = 0,
    all_pay = 0,
    fin_all = 0,
    real_state_all = 0,
    loan_all = 0,
    li_ins_all = 0,
    da_ins_all = 0,
    ins_all = 0,
    all_inc_all = 0,
    oth_inc_all = 0,
    disp_inc_all = 0,
    re_int_all = 0,
    tmp_inc_all = 0,
    ano_inc_all = 0,
    soc_ins_all = 0,
    tax_all = 0,
    payment_all = 0,
    housing_all = 0,
    education_all = 0,
    help_all = 0,
    durable_goods_all = 0,
    lesure_all = 0,
    second_life_all = 0,
    li_ins_yearall = 0,
    da_ins_yearall = 0,
    ins_yearall = 0,
    all_inc_yearall = 0,
    oth_inc_yearall = 0,
    re_int_yearall = 0,
    tmp_inc_yearall = 0,
    ano_inc_yearall = 0,
    soc_ins_yearall = 0,
    tax_yearall = 0,
    disp_inc_yearall = 0,
    eme_re_int_yearall = 0,
    eme_re_int_all = 0,
    eme_tmp_yearall = 0,
    eme_tmp_all = 0,
    eme_ano_yearall = 0,
    eme_ano_all = 0,
    eme_soc_ins_yearall = 0,
    eme_soc_ins_all = 0,
    eme_tax_yearall = 0,
    eme_tax_all = 0,
    eme_loan_all = 0,
    eme_life_ins_yearall = 0,
    eme_life_ins_all = 0,
    eme_damege_ins_yearall = 0,
    eme_damega_ins_all = 0,
    eme_disp_yearall = 0,
    eme_disp_all = 0,
    eme_ins_yearall = 0,
    eme_ins_all = 0,
    payment_alls = 0,
    all_income_chk = 0,
    ano_income_chk = 0,
    child_mar_chk = 0,
    damage_ins_chk = 0,
    durable_goods_chk = 0,
    eme_damage_ins_chk = 0,
    eme_life_ins_chk = 0,
    eme_loan_chk = 0,
    financal_asset_chk = 0,
    house_chk = 0,
    life_ins_chk = 0,
    leisure_chk = 0,
    loan_chk = 0,
    oth_income_chk = 0,
    payment_chk = 0,
    re_interd_chk = 0,
    second_life_chk = 0,
    soc_ins_chk = 0,
    surpen_fai_chk = 0,
    tax_chk = 0,
    tmp_income_chk = 0,
    real_estate_chk = 0,
    bus_bene_chk = 0,
    eme_re_interd_chk = 0,
    eme_soc_ins_chk = 0,
    eme_tax_chk = 0,
    eme_tmp_income_chk = 0,
    eme_ano_income_chk = 0,
    child_edu_chk = 0,
    second_life_f_all = 0,
    cash_move_r_all = 0
WHERE family_no = NEW.family_no AND fami_pat_no = NEW.fami_pat_no;

-- four emergency scenarios per pattern
INSERT INTO emergency_pat_tbl (family_no, fami_pat_no, emergency_pat_no, emergency_patern) VALUES
    (NEW.family_no, NEW.fami_pat_no, 1, '本人万が一'),
    (NEW.family_no, NEW.fami_pat_no, 2, '配偶者万が一'),
    (NEW.family_no, NEW.fami_pat_no, 3, '本人就労不能'),
    (NEW.family_no, NEW.fami_pat_no, 4, '配偶者就労不能');

UPDATE emergency_pat_tbl SET
    durable_goods_val = 0,
    leisure_val = 0,
    second_life_val = 0,
    housing_all = 0,
    education_all = 0,
    help_all = 0,
    durable_goods_all = 0,
    leisure_all = 0,
    care_all = 0,
    arrd_found_c1_chk = 0,
    arrd_found_c2_chk = 0,
    arrd_found_chk = 0,
    child_mar_chk = 0,
    durable_goods_chk = 0,
    house_chk = 0,
    leisure_chk = 0,
    second_life_chk = 0,
    child_edu_chk = 0,
    second_life_all = 0
WHERE family_no = NEW.family_no AND fami_pat_no = NEW.fami_pat_no;

INSERT INTO arrd_found_tbl (family_no, fami_pat_no, emergency_pat_no, death_arr_fund_val, care_u65_val, care_o65_val, care_val1, care_val2) VALUES
    (NEW.family_no, NEW.fami_pat_no, 1, 0, 0, 0, 0, 0),
    (NEW.family_no, NEW.fami_pat_no, 2, 0, 0, 0, 0, 0),
    (NEW.family_no, NEW.fami_pat_no, 3, 0, 0, 0, 0, 0),
    (NEW.family_no, NEW.fami_pat_no, 4, 0, 0, 0, 0, 0);

-- company benefits (企業手当て) of the client (1) and the spouse (2) in each pattern
INSERT INTO bus_bene_tbl (family_no, fami_pat_no, bus_bene_no, death_retire_20, death_retire_30, death_retire_40, death_retire_50, bedrid_yea_val, bedrid_bene_year) VALUES
    (NEW.family_no, NEW.fami_pat_no, 1, 0, 0, 0, 0, 0, 0),
    (NEW.family_no, NEW.fami_pat_no, 2, 0, 0, 0, 0, 0, 0);

-- growth rates (percent) per pattern
INSERT INTO increase_budget_pay_tbl (family_no, fami_pat_no, payment_up_per, housing_up_per, education_up_per, durable_goods_ip_per, leisure_up_per, detha_arrd_up_per, disp_up_per) VALUES
    (NEW.family_no, NEW.fami_pat_no, 0, 0, 0, 0, 0, 0, 0);

INSERT INTO increase_budget_in_tbl (family_no, fami_pat_no, tmp_inc_up_per, re_interd_up_per, ano_inc_up_per, oth_inc_up_per1, oth_inc_up_per2, oth_inc_up_per3) VALUES
    (NEW.family_no, NEW.fami_pat_no, 0, 0, 0, 0, 0, 0);

INSERT INTO increase_budget_dep_tbl (family_no, fami_pat_no, deposi_up_per1, deposi_up_per2, deposi_up_per3, eme_deposi_up_per1, eme_deposi_up_per2, eme_deposi_up_per3, dis_deposi_up_per1, dis_deposi_up_per2, dis_deposi_up_per3) VALUES
    (NEW.family_no, NEW.fami_pat_no, 0, 0, 0, 0, 0, 0, 0, 0, 0);

-- the living expenses of each pattern (支出 tab), one row its text boxes are bound to
INSERT INTO payment_tbl (family_no, fami_pat_no, payment_no, food_budget, utilities_cost, line_news_cost, conv_goods_cost, medical_cost, unexplained_cost) VALUES
    (NEW.family_no, NEW.fami_pat_no, 1, 0, 0, 0, 0, 0, 0);

-- future income item 6 and future spending item 3, which the fund transfer and the education total update
INSERT INTO future_inc_tbl (family_no, fami_pat_no, future_inc_no, future_inc_name, future_inc_val) VALUES
    (NEW.family_no, NEW.fami_pat_no, 6, '資産が働く＜利子・配当・不動産所得＞', 0);

INSERT INTO future_pay_tbl (family_no, fami_pat_no, future_pay_no, future_pay_name, future_pay_val) VALUES
    (NEW.family_no, NEW.fami_pat_no, 3, 'お子様の教育', 0);

-- the public pension calculation (Form4) of the client (1) and the spouse (2) in each pattern
INSERT INTO pension_cal_tbl (family_no, fami_pat_no, fs_type_no, pre_mon_base_val, join_able_year, all_premium_mon, half_premium_mon, zero_premium_mon, qua_premium_mon, thqua_premium_mon, base_pension, employ_pension) VALUES
    (NEW.family_no, NEW.fami_pat_no, '1', 780900, 40, 0, 0, 0, 0, 0, 0, 0),
    (NEW.family_no, NEW.fami_pat_no, '2', 780900, 40, 0, 0, 0, 0, 0, 0, 0);

-- the survivors' and disability pension inputs (もしもの時) of the client (1) and the spouse (2) in each pattern
INSERT INTO surpen_fai_tbl (family_no, fami_pat_no, surpen_fai_no, taxable) VALUES
    (NEW.family_no, NEW.fami_pat_no, 1, 'いいえ'),
    (NEW.family_no, NEW.fami_pat_no, 2, 'いいえ');
END;

INSERT INTO pat_slot (family_no, fami_pat_no) VALUES (1, 1), (1, 2), (1, 3), (1, 4), (1, 5);

UPDATE fam_pat_tbl SET pat_name = 'パターン1', base_date = '2024/04/01', update_date = '2024/04/01', insert_date = '2024/04/01', closing_month = '3'
WHERE family_no = 1 AND fami_pat_no = 1;

INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, fam_job, sex_mno, age) VALUES
    (1, 1, 1, '山田 太郎', '本人', '1980/05/10', '会社員', '男', 43);

COMMIT;
