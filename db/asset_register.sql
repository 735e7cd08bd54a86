-- Stored procedures of the asset register (A001/A002) and the purchase import (AS007). Values
-- arrive as text: numbers and 'yyyy-mm-dd' dates, blank ('') or NULL meaning none.

create or replace function as_a001_save(asset_group text, asset_type text, ac_code text, department_id text,
    asset_code text, purchase_code text, description text, model text, qty text, price text, ref text,
    buy_date text, begin_date text, life text, rate text, expire_date text, end_date text, remark text,
    report_dp_flag text, destroy_flag text, location_id text, destroy_no text, depre_flag text,
    photo_asset bytea, emp_code text, user_id text) returns void as $$
#variable_conflict use_variable
begin
    update as_asset_item i set asset_group = as_a001_save.asset_group, ac_code = as_a001_save.ac_code,
        department_id = as_a001_save.department_id, purchase_code = as_a001_save.purchase_code,
        description = as_a001_save.description, model = as_a001_save.model,
        qty = nullif(qty, '')::numeric::integer, price = nullif(price, '')::numeric,
        ref = as_a001_save.ref, buy_date = nullif(buy_date, '')::date, begin_date = nullif(begin_date, '')::date,
        life = nullif(life, '')::numeric, rate = nullif(rate, '')::numeric,
        expire_date = nullif(expire_date, '')::date, end_date = nullif(end_date, '')::date,
        remark = as_a001_save.remark, report_dp_flag = as_a001_save.report_dp_flag,
        destroy_flag = as_a001_save.destroy_flag, location_id = as_a001_save.location_id,
        destroy_no = as_a001_save.destroy_no, depre_flag = as_a001_save.depre_flag,
        photo_asset = as_a001_save.photo_asset, emp_code = as_a001_save.emp_code,
        user_id = as_a001_save.user_id, update_date = localtimestamp
    where i.asset_type = as_a001_save.asset_type and i.asset_code = as_a001_save.asset_code;
    if not found then
        insert into as_asset_item (asset_code, asset_type, asset_group, ac_code, department_id, purchase_code,
            description, model, qty, price, ref, buy_date, begin_date, life, rate, expire_date, end_date, remark,
            report_dp_flag, destroy_flag, location_id, destroy_no, depre_flag, photo_asset, emp_code, status,
            user_id, update_date)
        values (asset_code, asset_type, asset_group, ac_code, department_id, purchase_code,
            description, model, nullif(qty, '')::numeric::integer, nullif(price, '')::numeric, ref,
            nullif(buy_date, '')::date, nullif(begin_date, '')::date, nullif(life, '')::numeric,
            nullif(rate, '')::numeric, nullif(expire_date, '')::date, nullif(end_date, '')::date, remark,
            report_dp_flag, destroy_flag, location_id, destroy_no, depre_flag, photo_asset, emp_code, '0',
            user_id, localtimestamp);
    end if;
end $$ language plpgsql;

create or replace function as_a001_delete(asset_type text, asset_code text, user_id text) returns void as $$
#variable_conflict use_variable
begin
    delete from as_asset_item i where i.asset_type = asset_type and i.asset_code = asset_code;
end $$ language plpgsql;

-- The new code is branch + type + group + '-' + the next four-digit running number of that prefix.
create or replace function as_as007_save(asset_group text, asset_type text, ac_code text, department_id text,
    out asset_code text, purchase_code text, description text, model text, qty text, price text, ref text,
    buy_date text, begin_date text, life text, rate text, expire_date text, end_date text, remark text,
    report_dp_flag text, location text, emp_code text, branch text, depre_flag text, destroy_flag text,
    destroy_no text, photo_asset bytea, user_id text) as $$
#variable_conflict use_variable
declare
    prefix text := branch || asset_type || asset_group || '-';
begin
    select prefix || lpad((coalesce(max(right(i.asset_code, 4)::integer), 0) + 1)::text, 4, '0') into asset_code
    from as_asset_item i where i.asset_code like prefix || '____' and right(i.asset_code, 4) ~ '^[0-9]{4}$';
    insert into as_asset_item (asset_code, asset_type, asset_group, ac_code, department_id, purchase_code,
        description, model, qty, price, ref, buy_date, begin_date, life, rate, expire_date, end_date, remark,
        report_dp_flag, location, emp_code, depre_flag, destroy_flag, destroy_no, photo_asset, status,
        user_id, update_date)
    values (asset_code, asset_type, asset_group, ac_code, department_id, purchase_code, description, model,
        nullif(qty, '')::numeric::integer, nullif(price, '')::numeric, ref, nullif(buy_date, '')::date,
        nullif(begin_date, '')::date, nullif(life, '')::numeric, nullif(rate, '')::numeric,
        nullif(expire_date, '')::date, nullif(end_date, '')::date, remark, report_dp_flag, location, emp_code,
        depre_flag, destroy_flag, destroy_no, photo_asset, '0', user_id, localtimestamp);
end $$ language plpgsql;
