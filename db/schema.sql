-- H0509YS 売上伝票印刷: the tables and columns that the program's SQL reads.
-- Codes, dates (yyyyMMdd), quantities and amounts are numeric; names are varchar.

create table SYSTM (
  KAISYA numeric(4) primary key, NM varchar(60), ZIPCD varchar(10), ADDR1 varchar(60), ADDR2 varchar(60),
  TEL varchar(20), FAX varchar(20), HAJIME numeric(2) default 4, SIME numeric(2) default 0, SIDENGYO numeric(2) default 0
);

-- その他名称 (MAIN 999 SUB 40: 処理店舗ロック, SUB 64: 敬称; MAIN 18: 単位, ...)
create table SNAME (
  KAISYA numeric(4), MAIN numeric(4), SUB numeric(9), NM varchar(60), NM2 varchar(60), VALUE1 numeric(13, 2),
  primary key (KAISYA, MAIN, SUB)
);

create table TENPO (KAISYA numeric(4), CD numeric(5), NM varchar(60), primary key (KAISYA, CD));
create table BUMON (KAISYA numeric(4), CD numeric(4), NM varchar(60), primary key (KAISYA, CD));
create table SIIRE (KAISYA numeric(4), CD numeric(6), NM varchar(60), primary key (KAISYA, CD));
create table MAKER (KAISYA numeric(4), CD numeric(6), NM varchar(60), primary key (KAISYA, CD));
create table TANTO (KAISYA numeric(4), CD numeric(5), NM varchar(60), primary key (KAISYA, CD));
create table CLASS (KAISYA numeric(4), CD numeric(4), NM varchar(60), primary key (KAISYA, CD));
create table HINBAN (KAISYA numeric(4), CD numeric(13), NM varchar(60), primary key (KAISYA, CD));

-- 得意先 (CD) and its delivery addresses (CCD)
create table KMF (
  KAISYA numeric(4), CD numeric(13), CCD numeric(13), NM varchar(60), ZIPCD varchar(10), ADDR1 varchar(60), ADDR2 varchar(60),
  TEL varchar(20), SKUBN1 numeric(2) default 0, SKUBN2 numeric(2) default 0, SKUBN3 numeric(2) default 0,
  primary key (KAISYA, CD, CCD)
);

-- 商品 (TENPO 0: shared by all stores)
create table SYOHN (
  KAISYA numeric(4), TENPO numeric(5), CD numeric(13), NM varchar(60), TANI numeric(4) default 0,
  primary key (KAISYA, TENPO, CD)
);

-- 売上明細
create table URTZM (
  KAISYA numeric(4), S_DATE numeric(8), TENPO numeric(5), REGNO numeric(3), KUBN numeric(2), KYAKU numeric(13), CCD numeric(13),
  DDATE numeric(8), DENP numeric(9), GYO numeric(4), BGYO numeric(4) default 0, DELDATE numeric(8) default 0,
  TANTO numeric(5), BUMON numeric(4), SIIRE numeric(6) default 0, TOKUBAI numeric(1) default 0, NDATE numeric(8) default 0,
  JAN numeric(13), KOSU numeric(9), TAXKUBN numeric(1) default 0, URKIN numeric(11), URKINS numeric(11), URKEI numeric(13), URKEIS numeric(13),
  UKINS numeric(11) default 0, NEBKS numeric(13) default 0, SKEIANBN numeric(13) default 0, MIXANBN numeric(13) default 0,
  UTIME numeric(6) default 0, TAXNO numeric(2) default 0, TAXRATE numeric(4, 1) default 0,
  primary key (KAISYA, S_DATE, TENPO, REGNO, KUBN, KYAKU, DDATE, DENP, GYO, BGYO)
);

-- 売上伝票の集計 (DKUBN 0: 伝票合計, DKUBN 101: 税率別)
--   DKUBN 0:   DATA2 数量, DATA3 売上金額, DATA6 値引, DATA10 消費税, DATA11 内税, MEMO1 備考
--   DKUBN 101: DATA1 税率, DATA3 外税対象額, DATA4 内税対象額, DATA5 外税, DATA6 内税, DATA7 非課税額
create table URTZT (
  KAISYA numeric(4), S_DATE numeric(8), TENPO numeric(5), REGNO numeric(3), KUBN numeric(2), KYAKU numeric(13),
  DDATE numeric(8), DENP numeric(9), DKUBN numeric(4), SEQ numeric(4) default 0, DELDATE numeric(8) default 0,
  TANTO numeric(5), SIIRE numeric(6) default 0, TOKUBAI numeric(1) default 0, NDATE numeric(8) default 0,
  DATA1 numeric(13) default 0, DATA2 numeric(13) default 0, DATA3 numeric(13) default 0, DATA4 numeric(13) default 0,
  DATA5 numeric(13) default 0, DATA6 numeric(13) default 0, DATA7 numeric(13) default 0, DATA8 numeric(13) default 0,
  DATA9 numeric(13) default 0, DATA10 numeric(13) default 0, DATA11 numeric(13) default 0, MEMO1 varchar(100),
  primary key (KAISYA, S_DATE, TENPO, REGNO, KUBN, KYAKU, DDATE, DENP, DKUBN, SEQ)
);

-- メッセージ
create table MSG (MSGNO numeric(4) primary key, MSG1 varchar(100));
