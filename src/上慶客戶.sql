-- Schema of the database files: 上慶客戶.mdb holds both tables, the backup files 美蘭備份.mdb use sheet1.
CREATE TABLE sheet1 (編號 INTEGER, 交易日期 INTEGER, 姓名 TEXT, 身份證字號 TEXT, 金額 CURRENCY, 交易方式 TEXT, 銷帳日期 INTEGER);
CREATE TABLE 名稱 (編號 INTEGER, 姓名 TEXT, 身份證字號 TEXT, 生日 TEXT, 地址 TEXT, 電話一 TEXT, 電話二 TEXT, 大哥大 TEXT, 尺碼 TEXT, 會員編號 TEXT, 會員 TEXT);
