-- CustMain.db, the local database that CustDB opens: the pick lists of the case detail and the
-- data version. The build makes CustMain.db from this script with sqlite3.
CREATE TABLE listdata (listname TEXT NOT NULL, val TEXT NOT NULL, label TEXT NOT NULL);
INSERT INTO listdata VALUES ('WORK', 'TOKYO', '東京センター');
INSERT INTO listdata VALUES ('WORK', 'OSAKA', '大阪センター');
INSERT INTO listdata VALUES ('WORK', 'ONSITE', '客先');
INSERT INTO listdata VALUES ('ST', 'RECEIVED', '受付');
INSERT INTO listdata VALUES ('ST', 'WORKING', '作業中');
INSERT INTO listdata VALUES ('ST', 'DELIVERED', '納品済');
INSERT INTO listdata VALUES ('APP', 'NEW', '新規作成');
INSERT INTO listdata VALUES ('APP', 'CUSTOMER', 'お客様支給');
INSERT INTO listdata VALUES ('APP', 'NONE', '不要');
INSERT INTO listdata VALUES ('TYPE', 'IPHONE', 'iPhone');
INSERT INTO listdata VALUES ('TYPE', 'IPAD', 'iPad');
INSERT INTO listdata VALUES ('TYPE', 'ANDROID', 'Android');
INSERT INTO listdata VALUES ('KIND', 'NEW', '新規');
INSERT INTO listdata VALUES ('KIND', 'CHANGE', '機種変更');
INSERT INTO listdata VALUES ('KIND', 'MNP', 'MNP');
INSERT INTO listdata VALUES ('FD', 'YES', '要');
INSERT INTO listdata VALUES ('FD', 'NO', '不要');
INSERT INTO listdata VALUES ('A', 'BRING', '持込');
INSERT INTO listdata VALUES ('A', 'KEEP', '留置');
INSERT INTO listdata VALUES ('DIFF', 'A', 'A（易）');
INSERT INTO listdata VALUES ('DIFF', 'B', 'B（普通）');
INSERT INTO listdata VALUES ('DIFF', 'C', 'C（難）');
CREATE TABLE sys (version TEXT NOT NULL);
INSERT INTO sys VALUES ('2026.12.01');
