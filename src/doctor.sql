-- Schema of the doctor database (SQL Server). Columns, order, types and lengths follow the typed
-- data sets doctorDataSet1..7 and doctorDataSet; "select * from data" reads data by position.
CREATE TABLE data (
    id int IDENTITY(1,1) PRIMARY KEY,
    regno varchar(50),
    date datetime,
    name varchar(500),
    addr varchar(1000),
    sex varchar(50),
    age varchar(50),
    bgroup varchar(50),
    weight varchar(50),
    doa datetime,
    dod datetime,
    underdr varchar(50),
    referredbydr varchar(50),
    diagnosis varchar(150),
    operation varchar(150),
    allergies varchar(150),
    history varchar(1000),
    type varchar(50),
    typedate datetime,
    surgeondr varchar(150),
    anaesthetistdr varchar(150),
    anaesthetia varchar(50),
    hb varchar(50),
    esr varchar(50),
    tc varchar(50),
    ecg varchar(150),
    decho varchar(150),
    xray varchar(150),
    screative varchar(100),
    uriner varchar(50),
    hiv varchar(50),
    f varchar(50),
    pp varchar(50),
    fandp varchar(1000),
    treatment varchar(1000),
    opdon varchar(1000)
);

CREATE TABLE doctor (id int IDENTITY(1,1) PRIMARY KEY, name varchar(250), type varchar(50));

CREATE TABLE diagnosis1 (id int IDENTITY(1,1) PRIMARY KEY, name varchar(500));

CREATE TABLE operation (id int IDENTITY(1,1) PRIMARY KEY, name varchar(500));

CREATE TABLE tablet (id int IDENTITY(1,1) PRIMARY KEY, tablet_nm varchar(100));

CREATE TABLE dose (id int IDENTITY(1,1) PRIMARY KEY, dose_type varchar(100));

-- One row: Save and Print set its id with "update report set id=N", which has no WHERE.
CREATE TABLE report (id int);
INSERT INTO report (id) VALUES (0);
