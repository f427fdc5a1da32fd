-- SpecimenManager's database: the tables of SpecimenDataSet and the views its Q* tables read.
-- The program creates its database file from this file when the file is absent.

CREATE TABLE [D化石リスト] (
    [整理番号] TEXT NOT NULL,
    [分類CD] INT,
    [属CD] SMALLINT,
    [種CD] SMALLINT,
    [採取日] DATETIME,
    [産地CD] TEXT,
    [産出場所詳細] TEXT,
    [大きさ] TEXT,
    [産状特徴] TEXT,
    [備考] TEXT,
    [写真パス] TEXT,
    [採取者] TEXT,
    [選択マーク1] BOOLEAN NOT NULL DEFAULT 0,
    [選択マーク2] BOOLEAN NOT NULL DEFAULT 0,
    [選択マーク3] BOOLEAN NOT NULL DEFAULT 0,
    [写真パス2] TEXT,
    [写真パス3] TEXT,
    PRIMARY KEY ([整理番号])
);

CREATE TABLE [D巡検日誌] (
    [日付] DATETIME NOT NULL,
    [産地] TEXT,
    [記録] TEXT,
    PRIMARY KEY ([日付])
);

CREATE TABLE [M印字項目] (
    [ID] SMALLINT NOT NULL,
    [項目名] TEXT,
    [表示順] SMALLINT,
    PRIMARY KEY ([ID])
);

CREATE TABLE [M時代区分] (
    [時代区分CD] SMALLINT NOT NULL,
    [時代名称] TEXT,
    [年代] TEXT,
    PRIMARY KEY ([時代区分CD])
);

CREATE TABLE [M自治体] (
    [自治体CD] TEXT NOT NULL,
    [自治体名] TEXT,
    PRIMARY KEY ([自治体CD])
);

CREATE TABLE [M種名] (
    [分類CD] INT NOT NULL,
    [属CD] SMALLINT NOT NULL,
    [種CD] SMALLINT NOT NULL,
    [学名] TEXT,
    [日本語表記] TEXT,
    [和名] TEXT,
    [種解説] TEXT,
    [命名者] TEXT,
    PRIMARY KEY ([分類CD], [属CD], [種CD])
);

CREATE TABLE [M所在地] (
    [所在地CD] SMALLINT NOT NULL,
    [所在地名] TEXT,
    PRIMARY KEY ([所在地CD])
);

CREATE TABLE [M属名] (
    [分類CD] INT NOT NULL,
    [属CD] SMALLINT NOT NULL,
    [学名] TEXT,
    [日本語表記] TEXT,
    [属解説] TEXT,
    [上位分類学名] TEXT,
    [上位分類和名] TEXT,
    PRIMARY KEY ([分類CD], [属CD])
);

CREATE TABLE [M分類] (
    [分類CD] INT NOT NULL,
    [分類名] TEXT,
    [分類学的位置] TEXT,
    [学名] TEXT,
    PRIMARY KEY ([分類CD])
);

CREATE TABLE [Mラベル定義] (
    [ラベル名] TEXT NOT NULL,
    [用紙] SMALLINT,
    [用紙向き] SMALLINT,
    [ラベル列数] SMALLINT,
    [ラベル段数] SMALLINT,
    [ラベル行数] SMALLINT,
    [見出し幅] REAL,
    [罫線外枠] REAL,
    [罫線縦区切り] REAL,
    [罫線行区切り] REAL,
    [左マージン] REAL,
    [上マージン] REAL,
    [ラベル幅] REAL,
    [ラベル高] REAL,
    [ラベル間隔横] REAL,
    [ラベル間隔縦] REAL,
    [見出し1] TEXT,
    [見出し2] TEXT,
    [見出し3] TEXT,
    [見出し4] TEXT,
    [見出し5] TEXT,
    [見出し6] TEXT,
    [見出し7] TEXT,
    [見出し8] TEXT,
    [項目ID1] SMALLINT,
    [項目ID2] SMALLINT,
    [項目ID3] SMALLINT,
    [項目ID4] SMALLINT,
    [項目ID5] SMALLINT,
    [項目ID6] SMALLINT,
    [項目ID7] SMALLINT,
    [項目ID8] SMALLINT,
    [font名見出し] TEXT,
    [font名1] TEXT,
    [font名2] TEXT,
    [font名3] TEXT,
    [font名4] TEXT,
    [font名5] TEXT,
    [font名6] TEXT,
    [font名7] TEXT,
    [font名8] TEXT,
    [fontスタイル見出し] SMALLINT,
    [fontスタイル1] SMALLINT,
    [fontスタイル2] SMALLINT,
    [fontスタイル3] SMALLINT,
    [fontスタイル4] SMALLINT,
    [fontスタイル5] SMALLINT,
    [fontスタイル6] SMALLINT,
    [fontスタイル7] SMALLINT,
    [fontスタイル8] SMALLINT,
    [fontサイズ見出し] REAL,
    [fontサイズ1] REAL,
    [fontサイズ2] REAL,
    [fontサイズ3] REAL,
    [fontサイズ4] REAL,
    [fontサイズ5] REAL,
    [fontサイズ6] REAL,
    [fontサイズ7] REAL,
    [fontサイズ8] REAL,
    PRIMARY KEY ([ラベル名])
);

CREATE TABLE [MControl] (
    [分類MinValue] INT,
    [分類MaxValue] INT,
    [分類特殊MinValue] INT,
    [分類特殊MaxValue] INT,
    [分類備考] TEXT,
    [属MinValue] INT,
    [属MaxValue] INT,
    [属特殊MinValue] INT,
    [属特殊MaxValue] INT,
    [属備考] TEXT,
    [種MinValue] INT,
    [種MaxValue] INT,
    [種特殊MinValue] INT,
    [種特殊MaxValue] INT,
    [種備考] TEXT,
    [標本番号取得方法] INT,
    [設定完了] SMALLINT,
    [画像パス指定方法] TINYINT,
    [画像パス] TEXT,
    [Ver] REAL,
    [Mark1名] TEXT,
    [Mark2名] TEXT,
    [Mark3名] TEXT,
    [自治体コード使用] BOOLEAN,
    [命名者表示] BOOLEAN,
    [画像自動表示] BOOLEAN,
    [サム幅] INT,
    [サム高] INT,
    [サム画像比率] REAL,
    [サム標本数制限] INT,
    [サム制限警告] BOOLEAN,
    [実寸表示モード] SMALLINT
);

CREATE TABLE [M産地] (
    [産地コード] TEXT NOT NULL,
    [産地名称] TEXT,
    [所在地] SMALLINT,
    [時代区分] SMALLINT,
    [時代] TEXT,
    [地層] TEXT,
    [産地住所] TEXT,
    [主要産出化石] TEXT,
    [時代副区分] TINYINT,
    [北緯度] SMALLINT,
    [北緯分] SMALLINT,
    [北緯秒] REAL,
    [東経度] SMALLINT,
    [東経分] SMALLINT,
    [東経秒] REAL,
    [画像1] TEXT,
    [画像2] TEXT,
    [画像3] TEXT,
    [画像注釈1] TEXT,
    [画像注釈2] TEXT,
    [画像注釈3] TEXT,
    PRIMARY KEY ([産地コード])
);

INSERT INTO [MControl] VALUES (1, 89, 90, 99, '', 1, 899, 900, 999, '', 1, 899, 900, 999, '', 0, 1, 0, '', 2.1,
    'マーク1', 'マーク2', 'マーク3', 0, 1, 1, 120, 120, 1.0, 200, 1, 0);

INSERT INTO [M印字項目] ([ID], [項目名], [表示順]) VALUES
    (1, '整理番号', 1), (2, '分類名', 2), (3, 'M属名_学名', 3), (4, 'M属名_日本語表記', 4), (5, 'M種名_学名', 5),
    (6, 'M種名_日本語表記', 6), (7, '和名', 7), (8, '命名者', 8), (9, '上位分類学名', 9), (10, '上位分類和名', 10),
    (11, '採取日', 11), (12, '産地名称', 12), (13, '所在地名', 13), (14, '産地住所', 14), (15, '時代名称', 15),
    (16, '時代', 16), (17, '地層', 17), (18, '大きさ', 18), (19, '採取者', 19);

CREATE VIEW [Q印字項目] AS SELECT [ID], [項目名] FROM [M印字項目] ORDER BY [表示順];

CREATE VIEW [Q標本サムネイル] AS
SELECT d.[整理番号], CAST(d.[整理番号] AS REAL) AS [数字整理番号], d.[分類CD], d.[属CD], d.[種CD], d.[採取日], d.[大きさ],
    d.[写真パス], l.[所在地名], d.[産地CD], p.[産地名称], p.[時代区分], e.[時代名称], p.[時代], p.[地層], p.[産地住所],
    b.[分類名], g.[学名] AS [M属名_学名], g.[日本語表記] AS [M属名_日本語表記], g.[上位分類学名], g.[上位分類和名],
    s.[学名] AS [M種名_学名], s.[日本語表記] AS [M種名_日本語表記], s.[和名], s.[命名者], d.[採取者],
    d.[選択マーク1], d.[選択マーク2], d.[選択マーク3]
FROM [D化石リスト] d
    LEFT JOIN [M分類] b ON b.[分類CD] = d.[分類CD]
    LEFT JOIN [M属名] g ON g.[分類CD] = d.[分類CD] AND g.[属CD] = d.[属CD]
    LEFT JOIN [M種名] s ON s.[分類CD] = d.[分類CD] AND s.[属CD] = d.[属CD] AND s.[種CD] = d.[種CD]
    LEFT JOIN [M産地] p ON p.[産地コード] = d.[産地CD]
    LEFT JOIN [M所在地] l ON l.[所在地CD] = p.[所在地]
    LEFT JOIN [M時代区分] e ON e.[時代区分CD] = p.[時代区分];

CREATE VIEW [Q標本抽出] AS SELECT * FROM [Q標本サムネイル];

CREATE VIEW [Qテキスト出力] AS
SELECT q.[整理番号], q.[採取日], q.[分類CD], q.[分類名], q.[属CD], q.[M属名_学名] AS [属学名], q.[M属名_日本語表記] AS [属日本語表記],
    q.[上位分類学名], q.[上位分類和名], q.[種CD], q.[M種名_学名] AS [種学名], q.[命名者], q.[M種名_日本語表記] AS [種日本語表記],
    q.[産地CD], q.[産地名称], q.[所在地名] AS [産地所在地], q.[時代区分], q.[時代名称] AS [時代詳細], q.[地層],
    d.[産出場所詳細], q.[大きさ], q.[採取者]
FROM [Q標本サムネイル] q JOIN [D化石リスト] d ON d.[整理番号] = q.[整理番号];

CREATE VIEW [Q時代分類クロスデータ] AS
SELECT q.[分類CD], q.[分類名], q.[時代区分] AS [時代区分CD], q.[時代名称], COUNT(q.[整理番号]) AS [整理番号のｶｳﾝﾄ]
FROM [Q標本サムネイル] q GROUP BY q.[分類CD], q.[分類名], q.[時代区分], q.[時代名称];
