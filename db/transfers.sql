-- Stored procedures of transfers (AS002, AS003) and write-off or sale (AS004/AS005).

-- A pending ('TRANSFERING') transfer of the asset from one department to another.
create or replace function as_as002_transfer_out(p_asset_type text, p_from_dp text, p_to_dp text,
    p_user_id text, p_asset_group text, p_asset_code text) returns void as $$
begin
    insert into as_asset_transfer (asset_type, asset_group, asset_code, from_dp, to_dp, status, check_out_user, check_out_date)
    values (p_asset_type, p_asset_group, p_asset_code, p_from_dp, p_to_dp, 'TRANSFERING', p_user_id, localtimestamp);
    update as_asset_item set trans_flag = '*', transfer_to = p_to_dp, temp_trans_from = p_from_dp,
        user_id = p_user_id, update_date = localtimestamp
    where asset_code = p_asset_code;
end $$ language plpgsql;

-- The pending transfer is withdrawn; the asset stays where it was.
create or replace function as_as002_transfer_cancel(p_user_id text, p_asset_code text) returns void as $$
begin
    delete from as_asset_transfer where asset_code = p_asset_code and status = 'TRANSFERING';
    update as_asset_item set trans_flag = null, transfer_to = null, temp_trans_from = null,
        user_id = p_user_id, update_date = localtimestamp
    where asset_code = p_asset_code;
end $$ language plpgsql;

-- The asset moves to the receiving department and the transfer is closed.
create or replace function as_as003_transfer_in(p_user_id text, p_asset_code text) returns void as $$
declare
    t as_asset_transfer%rowtype;
begin
    select * into t from as_asset_transfer where asset_code = p_asset_code and status = 'TRANSFERING'
    order by transfer_id desc limit 1;
    if not found then
        raise exception 'No pending transfer of asset %', p_asset_code;
    end if;
    update as_asset_item set department_id = t.to_dp, transfer_from = t.from_dp, transfer_to = null,
        temp_trans_from = null, trans_flag = null, trans_date = current_date,
        user_id = p_user_id, update_date = localtimestamp
    where asset_code = p_asset_code;
    update as_asset_transfer set status = 'RECEIVED', check_in_user = p_user_id, check_in_date = localtimestamp
    where transfer_id = t.transfer_id;
end $$ language plpgsql;

create or replace function as_as004_destroy(asset_code text, asset_type text, end_date text,
    destroy_no text, user_id text) returns void as $$
#variable_conflict use_variable
begin
    update as_asset_item i set destroy_flag = '*', sold_flag = null, end_date = nullif(end_date, '')::date,
        destroy_no = as_as004_destroy.destroy_no, user_id = as_as004_destroy.user_id, update_date = localtimestamp
    where i.asset_code = asset_code and i.asset_type = asset_type;
end $$ language plpgsql;

create or replace function as_as004_sold(asset_code text, asset_type text, end_date text,
    destroy_no text, user_id text) returns void as $$
#variable_conflict use_variable
begin
    update as_asset_item i set sold_flag = '*', destroy_flag = null, end_date = nullif(end_date, '')::date,
        destroy_no = as_as004_sold.destroy_no, user_id = as_as004_sold.user_id, update_date = localtimestamp
    where i.asset_code = asset_code and i.asset_type = asset_type;
end $$ language plpgsql;
