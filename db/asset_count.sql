-- Stored procedures of the asset count (ASC01) and its reports (ASC02-ASC05). A report's
-- department '0' means every department; its asset kind '0' means all, '1' depreciable (fixed)
-- assets and '2' the others.

create or replace function as_asc01_save(p_input_date text, p_user_id text, p_asset_code text,
    p_department_id text, p_status text, p_checker text) returns void as $$
begin
    insert into as_asset_check (asset_code, input_date, department_id, status, checker, user_id, update_date)
    values (p_asset_code, nullif(p_input_date, '')::date, p_department_id, p_status, p_checker, p_user_id, localtimestamp);
end $$ language plpgsql;

create or replace function as_asset_kind_matches(depre_flag text, kind text) returns boolean as $$
    select kind = '0' or (kind = '1' and depre_flag = '*') or (kind = '2' and depre_flag is null)
$$ language sql immutable;

-- Lost: registered in the department, of the kind, and not counted on the date.
create or replace function as_asc02_report(dep_code text, stock_date text, assetkind text)
    returns table (asset_code text, description text, department_id text, department_name text, price numeric) as $$
    select i.asset_code, i.description, i.department_id, d.department_name, i.price
    from as_asset_item i left join as_asset_department d on d.department_id = i.department_id
    where (i.department_id = dep_code or dep_code = '0') and as_asset_kind_matches(i.depre_flag, assetkind)
      and not exists (select 1 from as_asset_check c where c.asset_code = i.asset_code and c.input_date = stock_date::date)
    order by i.department_id, i.asset_code
$$ language sql;

-- Surplus: counted in the department on the date, but not in the register.
create or replace function as_asc03_report(dep_code text, stock_date text, assetkind text)
    returns table (asset_code text, department_id text, status text, checker text) as $$
    select c.asset_code, c.department_id, c.status, c.checker
    from as_asset_check c
    where c.input_date = stock_date::date and (c.department_id = dep_code or dep_code = '0')
      and not exists (select 1 from as_asset_item i where i.asset_code = c.asset_code)
    order by c.department_id, c.asset_code
$$ language sql;

-- Wrong department: counted on the date in another department than the one it is registered in.
create or replace function as_asc04_report(dep_code text, stock_date text, assetkind text)
    returns table (asset_code text, description text, department_id text, counted_department_id text, checker text) as $$
    select i.asset_code, i.description, i.department_id, c.department_id, c.checker
    from as_asset_check c join as_asset_item i on i.asset_code = c.asset_code
    where c.input_date = stock_date::date and (c.department_id = dep_code or dep_code = '0')
      and coalesce(i.department_id, '') <> coalesce(c.department_id, '') and as_asset_kind_matches(i.depre_flag, assetkind)
    order by c.department_id, i.asset_code
$$ language sql;

-- Counted: what was counted in the department on the date, of the kind.
create or replace function as_asc05_report(dep_code text, stock_date text, assetkind text)
    returns table (asset_code text, description text, department_id text, status text, checker text) as $$
    select c.asset_code, i.description, c.department_id, c.status, c.checker
    from as_asset_check c join as_asset_item i on i.asset_code = c.asset_code
    where c.input_date = stock_date::date and (c.department_id = dep_code or dep_code = '0')
      and as_asset_kind_matches(i.depre_flag, assetkind)
    order by c.department_id, c.asset_code
$$ language sql;
