-- 家計簿compactDB: schema and first rows. The build makes 家計簿compactDB.sdf beside the program from
-- this file when that file is not there yet.
CREATE TABLE 支出名 (支出コード INT NOT NULL PRIMARY KEY, 支出名 NVARCHAR(20));
CREATE TABLE 支出明細名 (支出コード INT NOT NULL, 支出明細コード INT NOT NULL, 支出明細名 NVARCHAR(20),
    PRIMARY KEY (支出コード, 支出明細コード));
CREATE TABLE 支出金額 (支出コード INT, 支出明細コード INT, 日付 DATETIME NOT NULL, 支出金額 MONEY,
    no INT NOT NULL, メモ NVARCHAR(100), PRIMARY KEY (日付, no));
CREATE TABLE 残高 (日付 DATETIME NOT NULL PRIMARY KEY, 残高 MONEY, 引出 MONEY, 預入 MONEY);
CREATE TABLE 引落金額 (支出コード INT, 支出明細コード INT, 年 INT NOT NULL, 月 INT NOT NULL, 日 INT,
    引落金額 MONEY, 銀行コード INT NOT NULL, no INT NOT NULL, PRIMARY KEY (年, 月, 銀行コード, no));
CREATE TABLE 通帳残高 (年 INT NOT NULL, 月 INT NOT NULL, 残高 MONEY, 引出 MONEY, 預入 MONEY,
    銀行コード INT NOT NULL, PRIMARY KEY (年, 月, 銀行コード));
CREATE TABLE 銀行 (銀行コード INT NOT NULL PRIMARY KEY, 銀行名 NVARCHAR(20));
CREATE TABLE 予算 (支出コード INT NOT NULL PRIMARY KEY, 予算 MONEY);
CREATE TABLE 推移グラフ項目 (no INT NOT NULL PRIMARY KEY, 支出コード INT, 支出明細コード INT);
CREATE TABLE スケジュール (日付 DATETIME NOT NULL PRIMARY KEY, テキスト NTEXT, 背景色 INT);
CREATE TABLE ログイン (開始日付 DATETIME, 期限日付 DATETIME, ID SMALLINT NOT NULL PRIMARY KEY);

INSERT INTO 支出名 VALUES (1, '食費'), (2, '家財'), (3, '光熱'), (4, '衣服'), (5, '医療'), (6, '教育'),
    (7, '教養娯楽'), (8, '交際'), (9, '交通'), (10, '保険'), (11, '利息'), (12, '授受');
INSERT INTO 支出明細名 VALUES
    (1, 1, '主食'), (1, 2, '副食'), (1, 3, '外食'), (1, 4, '菓子'), (1, 5, '飲料'),
    (2, 1, '家具'), (2, 2, '家電'), (2, 3, '日用品'),
    (3, 1, '電気'), (3, 2, 'ガス'), (3, 3, '水道'),
    (4, 1, '衣料'), (4, 2, '履物'), (4, 3, 'クリーニング'),
    (5, 1, '診療'), (5, 2, '薬'),
    (6, 1, '授業料'), (6, 2, '教材'),
    (7, 1, '書籍'), (7, 2, '旅行'), (7, 3, '趣味'),
    (8, 1, '贈答'), (8, 2, '会費'),
    (9, 1, '電車・バス'), (9, 2, 'ガソリン'), (9, 3, '通信'),
    (10, 1, '生命保険'), (10, 2, '損害保険'),
    (11, 1, 'ローン利息'),
    (12, 1, '給料'), (12, 2, '賞与'), (12, 3, 'その他収入');
INSERT INTO 銀行 VALUES (1, '銀行1'), (2, '銀行2'), (3, '銀行3');
INSERT INTO 予算 VALUES (1, 0), (2, 0), (3, 0), (4, 0), (5, 0), (6, 0), (7, 0), (8, 0), (9, 0), (10, 0),
    (11, 0), (12, 0);
INSERT INTO 推移グラフ項目 VALUES (1, 3, 1), (2, 3, 2), (3, 3, 3), (4, NULL, NULL), (5, NULL, NULL),
    (6, NULL, NULL), (7, NULL, NULL), (8, NULL, NULL);
