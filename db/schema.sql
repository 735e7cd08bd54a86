-- The program's tables, for the PostgreSQL behind the SQL Server stand-in. Codes and years are
-- text, as the program sends them; the asset types are the ones the screens offer.
create table if not exists cs_user (
    user_id varchar(50) primary key, passwd varchar(100) not null, user_name varchar(100),
    user_level varchar(10), manager_flag char(1), account_flag char(1), user_group varchar(10),
    department_id varchar(50));
create table if not exists as_asset_type (asset_type varchar(1) primary key, desc_thai varchar(100), desc_eng varchar(100));
insert into as_asset_type values
    ('1','ที่ดินและส่วนปรับปรุงที่ดิน','Land and land improvements'),
    ('2','อาคารโรงงานและสิ่งปลูกสร้าง','Factory buildings and structures'), ('3','เครื่องจักร','Machinery'),
    ('4','อุปกรณ์และเครื่องมือใช้ในโรงงาน','Factory equipment and tools'), ('5','อุปกรณ์สำนักงาน','Office equipment'),
    ('6','เครื่องตกแต่ง เฟอร์นิเจอร์','Fixtures and furniture'), ('7','ยานพาหนะ','Vehicles'),
    ('8','โปรแกรมคอมพิวเตอร์','Computer software'), ('9','ทรัพย์สินรอดำเนินการ','Assets in progress')
    on conflict do nothing;
create table if not exists as_asset_group (
    asset_type varchar(1), asset_group varchar(50), asset_group_desc varchar(255), model varchar(255),
    purchase_code varchar(50), photo_asset bytea, user_id varchar(50), update_date timestamp,
    primary key (asset_type, asset_group));
create table if not exists as_asset_department (
    department_id varchar(50) primary key, department_name varchar(100), user_id varchar(50), update_date timestamp);
create table if not exists as_asset_location (
    location_id varchar(50) primary key, location_name varchar(100), user_id varchar(50), update_time timestamp);
create table if not exists cs_employee (pcode varchar(50) primary key, pname varchar(100), cancel_flag char(1));
create table if not exists as_asset_item (
    asset_code varchar(15) primary key, asset_type varchar(1), asset_group varchar(50), ac_code varchar(50),
    department_id varchar(50), purchase_code varchar(50), model varchar(255), description varchar(255),
    ref varchar(255), remark varchar(255), destroy_no varchar(255), qty integer, price numeric(18,2),
    life numeric(5,2), rate numeric(7,2), buy_date date, begin_date date, end_date date, expire_date date,
    trans_date date, depre_date date, depre_flag char(1), report_dp_flag char(1), destroy_flag char(1),
    sold_flag char(1), cancel_flag char(1), trans_flag char(1), ext_br_flag char(1), status char(1),
    location_id varchar(50), location varchar(255), transfer_from varchar(50), transfer_to varchar(50),
    temp_trans_from varchar(50), emp_code varchar(50), photo_asset bytea, user_id varchar(50), update_date timestamp);
create table if not exists as_asset_transfer (
    transfer_id serial primary key, asset_type varchar(1), asset_group varchar(50), asset_code varchar(15),
    from_dp varchar(50), to_dp varchar(50), status varchar(20), check_out_user varchar(50), check_out_date timestamp,
    check_in_user varchar(50), check_in_date timestamp);
-- At most one pending transfer per asset.
create unique index if not exists as_asset_transfer_pending on as_asset_transfer (asset_code) where status = 'TRANSFERING';
create table if not exists as_asset_check (
    check_id serial primary key, asset_code varchar(15), input_date date, department_id varchar(50),
    status varchar(10), checker varchar(100), user_id varchar(50), update_date timestamp);
create table if not exists as_asset_depre (
    asset_code varchar(15), depre_year varchar(4), ac_depre numeric(18,2),
    dp1 numeric(18,2), dp2 numeric(18,2), dp3 numeric(18,2), dp4 numeric(18,2), dp5 numeric(18,2), dp6 numeric(18,2),
    dp7 numeric(18,2), dp8 numeric(18,2), dp9 numeric(18,2), dp10 numeric(18,2), dp11 numeric(18,2), dp12 numeric(18,2),
    user_id varchar(50), update_date timestamp, primary key (asset_code, depre_year));
create table if not exists as_asset_year (asset_year varchar(4) primary key);
create table if not exists as_asset_depre_lock (
    year varchar(4), month varchar(2), lock_flag char(1), user_id varchar(50), update_date timestamp,
    primary key (year, month));
create table if not exists cs_yearmonth_lock (lock_year varchar(4), lock_month varchar(2), lock_flag char(1));
create table if not exists ps_purchase (ps_no varchar(50) primary key, inv_date timestamp, actype varchar(10));
create table if not exists ps_purchase_item (
    ps_no varchar(50), item integer, pname varchar(255), psize varchar(255), pqty numeric(18,2), pprc numeric(18,2),
    primary key (ps_no, item));
