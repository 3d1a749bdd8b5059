-- The database of eeResume: the tables with their columns in the order that eText reads them,
-- the rows that the forms edit (every field empty), and the assist lists. No password is stored.
CREATE TABLE BasicInfo (ID INTEGER PRIMARY KEY, Name TEXT, Address TEXT, TEL TEXT, Email TEXT);
CREATE TABLE Job (ID INTEGER PRIMARY KEY, Start TEXT, [End] TEXT, Company TEXT, Title TEXT,
    Description1 TEXT, Description2 TEXT, Description3 TEXT, Description4 TEXT, Description5 TEXT,
    Description6 TEXT, Description7 TEXT, Description8 TEXT, Description9 TEXT, Description10 TEXT,
    Description11 TEXT, Description12 TEXT, Description13 TEXT, Description14 TEXT, Description15 TEXT);
CREATE TABLE Education (ID INTEGER PRIMARY KEY, Education TEXT, Major TEXT, Year TEXT);
CREATE TABLE Qualification (ID INTEGER PRIMARY KEY, Qualification1 TEXT, Qualification2 TEXT,
    Qualification3 TEXT, Qualification4 TEXT, Qualification5 TEXT);
CREATE TABLE Password (ID INTEGER PRIMARY KEY, Password TEXT);
CREATE TABLE JobDB (ID INTEGER PRIMARY KEY, Category TEXT, DescriptionE TEXT, DescriptionJ TEXT);
CREATE TABLE Major (ID INTEGER PRIMARY KEY, MajorJ TEXT, MajorE TEXT);
CREATE TABLE Verb (ID INTEGER PRIMARY KEY, VerbE TEXT, VerbJ TEXT);

INSERT INTO BasicInfo (ID) VALUES (1);
INSERT INTO Education (ID) VALUES (1), (2), (3);
INSERT INTO Qualification (ID) VALUES (1);
INSERT INTO Job (ID) VALUES (1), (2), (3), (4), (5), (6), (7), (8), (9), (10);

INSERT INTO Major (MajorJ, MajorE) VALUES
    ('経済学部', 'Faculty of Economics'),
    ('法学部', 'Faculty of Law'),
    ('文学部', 'Faculty of Letters'),
    ('商学部', 'Faculty of Commerce'),
    ('工学部', 'Faculty of Engineering'),
    ('理学部', 'Faculty of Science');

INSERT INTO JobDB (Category, DescriptionE, DescriptionJ) VALUES
    ('営業', 'Developed new accounts and grew sales by 20% a year.', '新規顧客を開拓し、売上を年20%伸ばした。'),
    ('営業', 'Managed key accounts in the Kanto region.', '関東地区の主要顧客を担当した。'),
    ('経理', 'Prepared monthly and annual financial statements.', '月次・年次決算書を作成した。'),
    ('人事', 'Planned and ran recruiting for new graduates.', '新卒採用を企画・運営した。'),
    ('IT', 'Designed and built an order management system.', '受注管理システムを設計・構築した。'),
    ('マーケティング', 'Launched three new products in the domestic market.', '国内市場で新製品3点を発売した。');

INSERT INTO Verb (VerbE, VerbJ) VALUES
    ('achieved', '達成した'),
    ('developed', '開発した'),
    ('managed', '管理した'),
    ('led', '率いた'),
    ('negotiated', '交渉した'),
    ('reduced', '削減した'),
    ('launched', '立ち上げた');
