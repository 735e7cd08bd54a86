-- Stored procedures of depreciation (DP001-DP004). Straight line: a year's depreciation is
-- PRICE / LIFE, spread by day; the accumulated depreciation never passes the price.

create or replace function as_dp001_update(p_asset_group text, p_asset_type text, p_ac_code text,
    p_asset_code text, p_description text, p_model text, p_price text, p_life text, p_rate text,
    p_begin_date text, p_expire_date text, p_depre_date text, p_report_dp_flag text, p_user_id text)
    returns void as $$
begin
    update as_asset_item set asset_group = p_asset_group, ac_code = p_ac_code, description = p_description,
        model = p_model, price = nullif(p_price, '')::numeric, life = nullif(p_life, '')::numeric,
        rate = nullif(p_rate, '')::numeric, begin_date = nullif(p_begin_date, '')::date,
        expire_date = nullif(p_expire_date, '')::date, depre_date = nullif(p_depre_date, '')::date,
        report_dp_flag = p_report_dp_flag, user_id = p_user_id, update_date = localtimestamp
    where asset_type = p_asset_type and asset_code = p_asset_code and depre_flag = '*';
end $$ language plpgsql;

-- The month's depreciation of each asset in the code range, from the day after its last run
-- (or its first-use date) up to the period date or its end date. A locked month and the months
-- after it are not written. Returns what each asset got in this run.
create or replace function as_dp002_exec(p_code_from text, p_code_to text, p_cdate text, p_user_id text)
    returns table (asset_code text, ac_code text, dp_amt numeric, day_amt integer) as $$
#variable_conflict use_column
declare
    a record;
    period_end date := p_cdate::date;
    seg_start date;
    seg_end date;
    last_day date;
    stop_at date;
    days integer;
    amount numeric;
    accumulated numeric;
    run_amount numeric;
    run_days integer;
    yr text;
    mon integer;
begin
    for a in select i.asset_code as code, i.ac_code as account, i.price as price, i.life as life,
                    i.begin_date as begin_date, i.depre_date as depre_date, i.end_date as end_date
             from as_asset_item i
             where i.depre_flag = '*' and i.price > 0 and coalesce(i.status, '0') not in ('@', 'E')
               and (i.asset_code >= p_code_from or p_code_from = '') and (i.asset_code <= p_code_to or p_code_to = '')
             order by i.asset_code
    loop
        seg_start := coalesce(a.depre_date + 1, a.begin_date);
        stop_at := least(period_end, coalesce(a.end_date, period_end));
        run_amount := 0;
        run_days := 0;
        last_day := null;
        continue when seg_start is null or a.life is null or a.life <= 0 or seg_start > stop_at;
        select coalesce((select d.ac_depre from as_asset_depre d where d.asset_code = a.code
                         order by d.depre_year desc limit 1), 0) into accumulated;
        while seg_start <= stop_at and accumulated < a.price loop
            yr := to_char(seg_start, 'YYYY');
            mon := extract(month from seg_start)::integer;
            exit when exists (select 1 from as_asset_depre_lock l where l.year = yr and l.month = mon::text and l.lock_flag = '*');
            seg_end := least(stop_at, (date_trunc('month', seg_start) + interval '1 month - 1 day')::date);
            days := seg_end - seg_start + 1;
            amount := least(round(a.price / a.life / 365 * days, 2), a.price - accumulated);
            insert into as_asset_year (asset_year) values (yr) on conflict do nothing;
            insert into as_asset_depre (asset_code, depre_year, ac_depre, user_id, update_date)
            values (a.code, yr, accumulated, p_user_id, localtimestamp) on conflict do nothing;
            execute format('update as_asset_depre set dp%s = coalesce(dp%s, 0) + $1, ac_depre = coalesce(ac_depre, 0) + $1, '
                           'user_id = $2, update_date = localtimestamp where asset_code = $3 and depre_year = $4', mon, mon)
                using amount, p_user_id, a.code, yr;
            accumulated := accumulated + amount;
            run_amount := run_amount + amount;
            run_days := run_days + days;
            last_day := seg_end;
            seg_start := seg_end + 1;
        end loop;
        if last_day is not null then
            update as_asset_item set depre_date = last_day,
                status = case when accumulated >= a.price then 'E' else '*' end,
                user_id = p_user_id, update_date = localtimestamp
            where as_asset_item.asset_code = a.code;
            asset_code := a.code;
            ac_code := a.account;
            dp_amt := run_amount;
            day_amt := run_days;
            return next;
        end if;
    end loop;
end $$ language plpgsql;

create or replace function as_dp003_update(p_asset_group text, p_asset_type text, p_ac_code text,
    p_depre_date text, p_asset_code text, p_depre_year text, p_ac_depre numeric, p_price numeric,
    p_dp1 numeric, p_dp2 numeric, p_dp3 numeric, p_dp4 numeric, p_dp5 numeric, p_dp6 numeric,
    p_dp7 numeric, p_dp8 numeric, p_dp9 numeric, p_dp10 numeric, p_dp11 numeric, p_dp12 numeric,
    p_report_dp_flag text, p_user_id text) returns void as $$
begin
    update as_asset_depre set ac_depre = p_ac_depre, dp1 = p_dp1, dp2 = p_dp2, dp3 = p_dp3, dp4 = p_dp4,
        dp5 = p_dp5, dp6 = p_dp6, dp7 = p_dp7, dp8 = p_dp8, dp9 = p_dp9, dp10 = p_dp10, dp11 = p_dp11,
        dp12 = p_dp12, user_id = p_user_id, update_date = localtimestamp
    where asset_code = p_asset_code and depre_year = p_depre_year;
    update as_asset_item set ac_code = p_ac_code, depre_date = nullif(p_depre_date, '')::date, price = p_price,
        report_dp_flag = p_report_dp_flag, user_id = p_user_id, update_date = localtimestamp
    where asset_type = p_asset_type and asset_code = p_asset_code;
end $$ language plpgsql;

-- The forecast that the DSR04 report reads: each asset's coming monthly depreciation from the
-- month after its last run until it reaches its price.
create table if not exists as_asset_depre_forecast (
    asset_code varchar(15), forecast_year varchar(4), forecast_month integer, dp_amt numeric(18,2),
    user_id varchar(50), update_date timestamp, primary key (asset_code, forecast_year, forecast_month));

create or replace function as_dp004_exec(p_user_id text) returns void as $$
declare
    a record;
    seg_start date;
    seg_end date;
    amount numeric;
    accumulated numeric;
begin
    delete from as_asset_depre_forecast;
    for a in select i.asset_code as code, i.price as price, i.life as life, i.begin_date as begin_date,
                    i.depre_date as depre_date, i.end_date as end_date
             from as_asset_item i
             where i.depre_flag = '*' and i.price > 0 and i.life > 0 and coalesce(i.status, '0') not in ('@', 'E')
               and coalesce(i.depre_date + 1, i.begin_date) is not null
    loop
        seg_start := coalesce(a.depre_date + 1, a.begin_date);
        select coalesce((select d.ac_depre from as_asset_depre d where d.asset_code = a.code
                         order by d.depre_year desc limit 1), 0) into accumulated;
        while accumulated < a.price and (a.end_date is null or seg_start <= a.end_date) loop
            seg_end := (date_trunc('month', seg_start) + interval '1 month - 1 day')::date;
            if a.end_date is not null then seg_end := least(seg_end, a.end_date); end if;
            amount := least(round(a.price / a.life / 365 * (seg_end - seg_start + 1), 2), a.price - accumulated);
            insert into as_asset_depre_forecast values (a.code, to_char(seg_start, 'YYYY'),
                extract(month from seg_start)::integer, amount, p_user_id, localtimestamp);
            accumulated := accumulated + amount;
            seg_start := seg_end + 1;
        end loop;
    end loop;
end $$ language plpgsql;
