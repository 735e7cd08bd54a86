-- Stored procedures that feed the report screens (ASR01, ASR02, ASR05, DSR01-DSR04, RSR01). A
-- blank optional parameter means no filter.

create or replace function as_asr01_report(asset_type text, department_id text)
    returns table (asset_code text, ac_code text, description text, model text, department_id text,
                   buy_date date, price numeric, life numeric) as $$
    select i.asset_code, i.ac_code, i.description, i.model, i.department_id, i.buy_date, i.price, i.life
    from as_asset_item i
    where i.asset_type = as_asr01_report.asset_type
      and (i.department_id = as_asr01_report.department_id or coalesce(as_asr01_report.department_id, '') = '')
      and coalesce(i.report_dp_flag, '') <> '*'
    order by i.asset_group, i.asset_code
$$ language sql;

create or replace function as_asr02_report(asset_type text, department_id text)
    returns table (asset_code text, description text, department_id text, price numeric, asset_status text) as $$
    select i.asset_code, i.description, i.department_id, i.price,
           case when i.sold_flag = '*' then 'SOLD' when i.destroy_flag = '*' then 'DESTROYED'
                when i.trans_flag = '*' then 'TRANSFERING' when i.status = 'E' then 'FULLY DEPRECIATED'
                else 'IN USE' end
    from as_asset_item i
    where i.asset_type = as_asr02_report.asset_type
      and (i.department_id = as_asr02_report.department_id or coalesce(as_asr02_report.department_id, '') = '')
      and coalesce(i.report_dp_flag, '') <> '*'
    order by i.asset_group, i.asset_code
$$ language sql;

-- The old (account) code beside the asset code.
create or replace function as_asr05_report(asset_type text)
    returns table (ac_code text, asset_code text, description text, department_id text) as $$
    select i.ac_code, i.asset_code, i.description, i.department_id
    from as_asset_item i
    where i.asset_type = as_asr05_report.asset_type and coalesce(i.report_dp_flag, '') <> '*'
    order by i.ac_code, i.asset_code
$$ language sql;

create or replace function as_dsr01_report(depre_year text, depre_month text)
    returns table (asset_code text, description text, price numeric, dp_amt numeric, ac_depre numeric) as $$
    select i.asset_code, i.description, i.price,
           (array[d.dp1, d.dp2, d.dp3, d.dp4, d.dp5, d.dp6, d.dp7, d.dp8, d.dp9, d.dp10, d.dp11, d.dp12])[depre_month::integer],
           d.ac_depre
    from as_asset_depre d join as_asset_item i on i.asset_code = d.asset_code
    where d.depre_year = as_dsr01_report.depre_year and coalesce(i.report_dp_flag, '') <> '*'
    order by i.asset_code
$$ language sql;

create or replace function as_dsr02_report(depre_year text)
    returns table (asset_code text, description text, price numeric, year_amt numeric, ac_depre numeric) as $$
    select i.asset_code, i.description, i.price,
           coalesce(d.dp1,0) + coalesce(d.dp2,0) + coalesce(d.dp3,0) + coalesce(d.dp4,0) + coalesce(d.dp5,0) + coalesce(d.dp6,0) +
           coalesce(d.dp7,0) + coalesce(d.dp8,0) + coalesce(d.dp9,0) + coalesce(d.dp10,0) + coalesce(d.dp11,0) + coalesce(d.dp12,0),
           d.ac_depre
    from as_asset_depre d join as_asset_item i on i.asset_code = d.asset_code
    where d.depre_year = as_dsr02_report.depre_year and coalesce(i.report_dp_flag, '') <> '*'
    order by i.asset_code
$$ language sql;

-- One asset's depreciation year by year.
create or replace function as_dsr03_report(asset_code text)
    returns table (asset_code text, depre_year text, dp1 numeric, dp2 numeric, dp3 numeric, dp4 numeric, dp5 numeric,
                   dp6 numeric, dp7 numeric, dp8 numeric, dp9 numeric, dp10 numeric, dp11 numeric, dp12 numeric, ac_depre numeric) as $$
    select d.asset_code, d.depre_year, d.dp1, d.dp2, d.dp3, d.dp4, d.dp5, d.dp6, d.dp7, d.dp8, d.dp9, d.dp10, d.dp11, d.dp12, d.ac_depre
    from as_asset_depre d
    where d.asset_code = as_dsr03_report.asset_code
    order by d.depre_year
$$ language sql;

-- The forecast that AS_DP004_EXEC wrote, for one year.
create or replace function as_dsr04_report(forecast_year text)
    returns table (asset_code text, description text, forecast_month integer, dp_amt numeric) as $$
    select f.asset_code, i.description, f.forecast_month, f.dp_amt
    from as_asset_depre_forecast f join as_asset_item i on i.asset_code = f.asset_code
    where f.forecast_year = as_dsr04_report.forecast_year
    order by f.asset_code, f.forecast_month
$$ language sql;

create or replace function as_rsr01_report(asset_type text)
    returns table (asset_type text, asset_group text, asset_group_desc text, model text, purchase_code text) as $$
    select g.asset_type, g.asset_group, g.asset_group_desc, g.model, g.purchase_code
    from as_asset_group g
    where g.asset_type = as_rsr01_report.asset_type or coalesce(as_rsr01_report.asset_type, '') = ''
    order by g.asset_type, g.asset_group
$$ language sql;
