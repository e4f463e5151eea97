-- SQLite schema of SolbeLor's database. All three DSNs (main, billing, report) name one file.
-- GUID keys are stored as lower-case text; times as 'HH:MM:SS', dates as 'yyyy-MM-dd'.
CREATE TABLE sec_log1 (
    id               INTEGER PRIMARY KEY AUTOINCREMENT,
    calldatetime     DATETIME    NOT NULL,
    callduration     VARCHAR(8)  NOT NULL DEFAULT '00:00:00',
    direction        INTEGER     NOT NULL DEFAULT 0,
    internal         VARCHAR(20) NOT NULL DEFAULT '',
    accountcode      VARCHAR(20) NOT NULL DEFAULT '',
    trunk            VARCHAR(20) NOT NULL DEFAULT '',
    phonenumber      VARCHAR(30) NOT NULL DEFAULT '',
    cost             REAL        NOT NULL DEFAULT 0,
    costvoip         REAL        NOT NULL DEFAULT 0,
    costfct          REAL        NOT NULL DEFAULT 0,
    costpbx          REAL        NOT NULL DEFAULT 0,
    counter          INTEGER     NOT NULL DEFAULT 0,
    internaltransfer VARCHAR(20) NOT NULL DEFAULT '',
    ringtime         VARCHAR(8)  NOT NULL DEFAULT ''
);

CREATE TABLE int_main (
    id         INTEGER PRIMARY KEY AUTOINCREMENT,
    internal   VARCHAR(20) NOT NULL UNIQUE,
    int_typeid INTEGER     NOT NULL DEFAULT 0
);

CREATE TABLE acc_main (
    id          INTEGER PRIMARY KEY AUTOINCREMENT,
    accountcode VARCHAR(20) NOT NULL UNIQUE
);

CREATE TABLE usr_main (
    id           INTEGER PRIMARY KEY AUTOINCREMENT,
    usr_name     VARCHAR(30)  NOT NULL DEFAULT '',
    usr_lastname VARCHAR(30)  NOT NULL DEFAULT '',
    usr_email    VARCHAR(100) NOT NULL DEFAULT '',
    usr_picture  VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE dep_main (
    id          INTEGER PRIMARY KEY AUTOINCREMENT,
    department  VARCHAR(50)  NOT NULL UNIQUE,
    dep_picture VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE usr_internal (
    usr_id INTEGER NOT NULL,
    int_id INTEGER NOT NULL UNIQUE
);

CREATE TABLE usr_accountcode (
    usr_id INTEGER NOT NULL,
    acc_id INTEGER NOT NULL UNIQUE
);

CREATE TABLE usr_department (
    usr_id INTEGER NOT NULL,
    dep_id INTEGER NOT NULL,
    PRIMARY KEY (usr_id, dep_id)
);

CREATE TABLE tnk_main (
    id              INTEGER PRIMARY KEY AUTOINCREMENT,
    tnk_trunk       VARCHAR(20) NOT NULL UNIQUE,
    tnk_name        VARCHAR(50) NOT NULL DEFAULT '',
    tnk_phonenumber VARCHAR(30) NOT NULL DEFAULT '',
    tnk_minduration INTEGER     NOT NULL DEFAULT 0,
    tnk_typeid      INTEGER     NOT NULL DEFAULT 0,
    tariff_key      VARCHAR(36),
    billing_type    INTEGER     NOT NULL DEFAULT 0
);

CREATE TABLE tnk_type (
    id           INTEGER PRIMARY KEY,
    tnk_typename VARCHAR(50) NOT NULL
);

CREATE TABLE pb_item (
    id             INTEGER PRIMARY KEY AUTOINCREMENT,
    pb_groupid     INTEGER      NOT NULL DEFAULT 0,
    pb_phonenumber VARCHAR(20)  NOT NULL UNIQUE,
    pb_name        VARCHAR(30)  NOT NULL DEFAULT '',
    pb_lastname    VARCHAR(30)  NOT NULL DEFAULT '',
    pb_company     VARCHAR(100) NOT NULL DEFAULT '',
    pb_type        INTEGER      NOT NULL DEFAULT 0
);

CREATE TABLE dir_pattern (
    direction INTEGER     NOT NULL,
    pattern   VARCHAR(25) NOT NULL,
    accepted  INTEGER     NOT NULL,
    PRIMARY KEY (direction, accepted, pattern)
);

CREATE TABLE sec_main (
    id          INTEGER PRIMARY KEY,
    sec_name    VARCHAR(100) NOT NULL DEFAULT '',
    cou_id      INTEGER      NOT NULL DEFAULT 0,
    cou_item_id INTEGER      NOT NULL DEFAULT 0,
    workstart   VARCHAR(20)  NOT NULL DEFAULT '08:30:00',
    workend     VARCHAR(20)  NOT NULL DEFAULT '18:00:00'
);

CREATE TABLE cou_main (
    id      INTEGER PRIMARY KEY,
    country VARCHAR(50) NOT NULL
);

CREATE TABLE cou_item (
    id       INTEGER PRIMARY KEY,
    cou_id   INTEGER     NOT NULL,
    itemtype INTEGER     NOT NULL DEFAULT 0,
    itemname VARCHAR(50) NOT NULL
);

CREATE TABLE blOperator (
    operator_key VARCHAR(36)  PRIMARY KEY,
    name         VARCHAR(50)  NOT NULL,
    description  VARCHAR(100) NOT NULL DEFAULT '',
    isfixed      INTEGER      NOT NULL DEFAULT 0
);

CREATE TABLE blTariffDescription (
    tariff_key   VARCHAR(36)  PRIMARY KEY,
    operator_key VARCHAR(36)  NOT NULL,
    name         VARCHAR(50)  NOT NULL,
    description  VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE blPrefixDescription (
    prefix_key  VARCHAR(36)  PRIMARY KEY,
    tariff_key  VARCHAR(36)  NOT NULL,
    name        VARCHAR(50)  NOT NULL,
    description VARCHAR(100) NOT NULL DEFAULT ''
);

CREATE TABLE blPrefix (
    id          INTEGER PRIMARY KEY AUTOINCREMENT,
    prefix_key  VARCHAR(36)  NOT NULL,
    prefix      VARCHAR(30)  NOT NULL,
    description VARCHAR(100) NOT NULL DEFAULT '',
    start_time  VARCHAR(8)   NOT NULL DEFAULT '00:00',
    end_time    VARCHAR(8)   NOT NULL DEFAULT '23:59',
    pulse       REAL         NOT NULL DEFAULT 0,
    cost        REAL         NOT NULL DEFAULT 0
);

CREATE TABLE blTariff (
    tariff_key VARCHAR(36) NOT NULL,
    start_date VARCHAR(10) NOT NULL,
    prefix_key VARCHAR(36) NOT NULL,
    continuous INTEGER     NOT NULL DEFAULT 1,
    PRIMARY KEY (tariff_key, start_date)
);

CREATE TABLE mobile_number (
    number              VARCHAR(20) PRIMARY KEY,
    application_user_id INTEGER     NOT NULL DEFAULT 0,
    operator_key        VARCHAR(36),
    tariff_key          VARCHAR(36)
);

CREATE TABLE report_table1 (
    fld1 VARCHAR(100) NOT NULL DEFAULT '',
    fld2 VARCHAR(100) NOT NULL DEFAULT '',
    fld3 REAL         NOT NULL DEFAULT 0,
    fld4 INTEGER      NOT NULL DEFAULT 0
);

CREATE TABLE report_table2 (
    department   VARCHAR(50)  NOT NULL DEFAULT '',
    isimsoyad    VARCHAR(100) NOT NULL DEFAULT '',
    sici_adet    INTEGER NOT NULL DEFAULT 0, sici_ucret   REAL NOT NULL DEFAULT 0, sici_sure   INTEGER NOT NULL DEFAULT 0,
    sarasi_adet  INTEGER NOT NULL DEFAULT 0, sarasi_ucret REAL NOT NULL DEFAULT 0, sarasi_sure INTEGER NOT NULL DEFAULT 0,
    marasi_adet  INTEGER NOT NULL DEFAULT 0, marasi_ucret REAL NOT NULL DEFAULT 0, marasi_sure INTEGER NOT NULL DEFAULT 0,
    cep_adet     INTEGER NOT NULL DEFAULT 0, cep_ucret    REAL NOT NULL DEFAULT 0, cep_sure    INTEGER NOT NULL DEFAULT 0,
    toplam_adet  INTEGER NOT NULL DEFAULT 0, toplam_ucret REAL NOT NULL DEFAULT 0, toplam_sure INTEGER NOT NULL DEFAULT 0
);

CREATE TABLE report_table3 (
    fld1 VARCHAR(100) NOT NULL DEFAULT '',
    fld2 VARCHAR(100) NOT NULL DEFAULT '',
    fld3 REAL         NOT NULL DEFAULT 0,
    fld4 INTEGER      NOT NULL DEFAULT 0
);

CREATE TABLE report_table4 (
    internal     VARCHAR(20)  NOT NULL DEFAULT '',
    name         VARCHAR(100) NOT NULL DEFAULT '',
    calldate     VARCHAR(10)  NOT NULL DEFAULT '',
    calltime     VARCHAR(8)   NOT NULL DEFAULT '',
    callduration VARCHAR(8)   NOT NULL DEFAULT '',
    direction    INTEGER      NOT NULL DEFAULT 0,
    trunk        VARCHAR(20)  NOT NULL DEFAULT '',
    phonenumber  VARCHAR(30)  NOT NULL DEFAULT '',
    phonebook    VARCHAR(200) NOT NULL DEFAULT '',
    cost         REAL         NOT NULL DEFAULT 0,
    accountcode  VARCHAR(20)  NOT NULL DEFAULT ''
);

-- Reference rows that no screen creates.
INSERT INTO tnk_type (id, tnk_typename) VALUES (1, 'Analogue');
INSERT INTO tnk_type (id, tnk_typename) VALUES (2, 'ISDN');
INSERT INTO tnk_type (id, tnk_typename) VALUES (3, 'E1');
INSERT INTO tnk_type (id, tnk_typename) VALUES (4, 'VoIP');
INSERT INTO tnk_type (id, tnk_typename) VALUES (5, 'GSM');
INSERT INTO cou_main (id, country) VALUES (1, 'Turkey');
INSERT INTO cou_main (id, country) VALUES (2, 'United Kingdom');
INSERT INTO cou_main (id, country) VALUES (3, 'Germany');
INSERT INTO cou_item (id, cou_id, itemtype, itemname) VALUES (1, 1, 0, 'Istanbul');
INSERT INTO cou_item (id, cou_id, itemtype, itemname) VALUES (2, 1, 0, 'Ankara');
INSERT INTO cou_item (id, cou_id, itemtype, itemname) VALUES (3, 1, 0, 'Izmir');
INSERT INTO cou_item (id, cou_id, itemtype, itemname) VALUES (4, 2, 0, 'London');
INSERT INTO cou_item (id, cou_id, itemtype, itemname) VALUES (5, 2, 0, 'Manchester');
INSERT INTO cou_item (id, cou_id, itemtype, itemname) VALUES (6, 3, 0, 'Berlin');
INSERT INTO cou_item (id, cou_id, itemtype, itemname) VALUES (7, 3, 0, 'Hamburg');
INSERT INTO sec_main (id, sec_name, cou_id, cou_item_id) VALUES (1, '', 1, 1);
