-- The tables the MLC search reads, and the one hospital row that the page's Page_Load needs.
create table if not exists HOSPITAL (HOSPITAL_CODE varchar(10) primary key, HOSPITAL_NAME varchar(100), HOSPITAL_DECIMAL integer);
insert into HOSPITAL values ('H1', 'General Hospital', 2) on conflict do nothing;
create table if not exists SALUTATION (SAC_CODE varchar(10) primary key, SAC_ALIAS varchar(10));
create table if not exists PATIENT (PT_NO varchar(10) primary key, SAC_CODE varchar(10) references SALUTATION, PTC_PTNAME varchar(100));
create table if not exists MLCTYPE (MLC_TYPE varchar(10) primary key, MLC_DESC varchar(100));
create table if not exists DOCTOR (DOC_CODE varchar(10) primary key, DOC_NAME varchar(100));
create table if not exists USERS (USER_ID varchar(20) primary key, USERNAME varchar(100));
create table if not exists MLCENTRY (
    MLC_MHCODE varchar(10), ML_SLNO integer, PT_NO varchar(10) references PATIENT, MLD_ARRIVAL date,
    MLC_TYPE varchar(10) references MLCTYPE, DOC_CODE varchar(10) references DOCTOR, MLC_PLACE varchar(200),
    MLC_BROUGHT varchar(100), USER_ID varchar(20) references USERS, primary key (MLC_MHCODE, ML_SLNO));
