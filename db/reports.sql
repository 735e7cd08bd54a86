-- Stored procedures that feed the report screens (ASR01, ASR02, ASR05, DSR01-DSR04, RSR01). A
-- blank optional parameter means no filter.

drop function if exists as_asr01_report(text, text);
create or replace function as_asr01_report(asset_type text, department_id text)
    returns table (asset_code text, ac_code text, description text, model text, department_id text,
                   buy_date text, price numeric, life numeric) as $$
    select i.asset_code, i.ac_code, i.description, i.model, i.department_id, to_char(i.buy_date, 'DD/MM/YYYY'), i.price, i.life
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

-- ASR03: assets of every branch (the branch is the first character of the code), filtered by
-- each parameter; a blank parameter means no filter, @DESTROY_FLAG '*' written-off assets only.
create or replace function get_asset_all_branch(asset_type text, asset_group text, department_code text,
    ac_code_from text, ac_code_to text, asset_code text, bdate text, edate text, destroy_flag text, emp_code text)
    returns table (asset_type text, desc_thai text, desc_eng text, ac_code_group text, asset_code text,
                   buy_date text, purchase_code text, description text, life numeric, expire_date text,
                   model text, ac_code text, qty integer, price numeric, ref text, remark text,
                   emp_code text, branch_code text) as $$
    select i.asset_type, t.desc_thai, t.desc_eng, i.asset_group, i.asset_code, to_char(i.buy_date, 'DD/MM/YYYY'),
           i.purchase_code, i.description, i.life, to_char(i.expire_date, 'DD/MM/YYYY'), i.model, i.ac_code,
           i.qty, i.price, i.ref, i.remark, i.emp_code, left(i.asset_code, 1)
    from as_asset_item i
    left join as_asset_type t on t.asset_type = i.asset_type
    left join cs_employee e on e.pcode = i.emp_code
    where (i.asset_type = $1 or coalesce($1, '') = '')
      and (i.asset_group = $2 or coalesce($2, '') = '')
      and (i.department_id = $3 or coalesce($3, '') = '')
      and (i.ac_code >= $4 or coalesce($4, '') = '')
      and (i.ac_code <= $5 or coalesce($5, '') = '')
      and (i.asset_code = $6 or coalesce($6, '') = '')
      and (i.buy_date >= nullif($7, '')::date or coalesce($7, '') = '')
      and (i.buy_date <= nullif($8, '')::date or coalesce($8, '') = '')
      and (i.destroy_flag = '*' or coalesce($9, '') = '')
      and (i.emp_code = $10 or e.pname like '%' || $10 || '%' or coalesce($10, '') = '')
    order by i.description, i.asset_code
$$ language sql;
