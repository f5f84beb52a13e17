-- First rows of the program's database (run after schema.sql when the database file is created).
-- Folder values that start with the DataDirectory marker become folders under the program's data folder
-- (created with the database by the Jet stand-in).

-- システム設定: the keys the program reads (区分名称, コード_値 → 内容).
INSERT INTO [システム設定] ([区分名称], [コード_値], [内容]) VALUES
    ('送受信', '送信フォルダ', '|DataDirectory|\Data\送受信\送信'),
    ('送受信', '受信フォルダ', '|DataDirectory|\Data\送受信\受信'),
    ('送受信', 'コピー先フォルダ', '|DataDirectory|\Data\送受信\コピー'),
    ('受信データ保存', 'コピー先フォルダ', '|DataDirectory|\Data\受信データ保存'),
    ('納品提案CSV取込', '', '|DataDirectory|\Data\納品提案CSV'),
    ('データ受信', 'スリープ秒数', '5'),
    ('データ受信', 'リトライ回数', '3'),
    ('保存期間', '伝票データ保存期間', '13'),
    ('保存期間', '情報系データ保存期間', '13'),
    ('期限切れデータ削除', '実行済日', ''),
    ('プリンタ名', '複写式伝票用', ''),
    ('税率', '現行税率', '10,8'),
    ('税率', '新税率', ''),
    ('税率', '新税率適用開始日', ''),
    ('システム設定', 'TAX_CHECK', '1'),
    -- データ種別: the data type id of a file the agent sends or receives (its name up to the first dot), as the
    -- BizX client's appl_data_config.xml lists them (stubs/BizXClient/conf and the four the sosConfig tool adds).
    ('データ種別', 'POS売上（商品別集計）', 'SalesDataItem'),
    ('データ種別', '返品', 'Pur_Return'),
    ('データ種別', '返送', 'Con_Return'),
    ('データ種別', '店頭在庫移動', 'InventoryTransfer'),
    ('データ種別', '発注', 'Pur_Order'),
    ('データ種別', '搬入依頼', 'Con_Order'),
    ('データ種別', '検品受領_伝票', 'Pur_Receiving'),
    ('データ種別', '搬入確認_伝票', 'Con_Receiving'),
    ('データ種別', '入荷予定_伝票', 'Pur_Shipment'),
    ('データ種別', '搬入予定_伝票', 'Con_Shipment'),
    ('データ種別', '納品提案', 'Pur_Replenishment'),
    ('データ種別', '搬入提案', 'Con_Replenishment'),
    ('データ種別', '仕入計上', 'Purchase'),
    ('データ種別', '支払案内', 'Payment'),
    ('データ種別', 'ＰＯＳ売上', 'SalesData'),
    ('データ種別', '店頭在庫', 'Inventory'),
    ('データ種別', '値札発行指示', 'PriceTag'),
    ('データ種別', '在庫需要状況', 'InventoryForecast'),
    ('データ種別', '商品マスタ', 'CatalogItem');

-- コードリスト: list names are the rows 区分 0, 番号 0 (コード = the list's 番号, 内容 = its 項目名称, as the
-- combos look them up); the entries are 区分 0, 番号 = list. Numbers are the ones the program's SQL uses
-- (6, 7, 16, 17, 19, 27, 30, 31, 33, 39, 42) and, for the other lists the code defines values of, their place
-- in the order of C_コード項目名称. Entries are the values the program's own constants define.
INSERT INTO [コードリスト] ([区分], [番号], [コード], [内容]) VALUES
    (0, 0, '6', 'シーズンコード'),
    (0, 0, '7', 'プロパー・セール区分'),
    (0, 0, '10', '原価算出区分'),
    (0, 0, '16', '仕入区分'),
    (0, 0, '17', '商品カテゴリー'),
    (0, 0, '19', '税区分'),
    (0, 0, '27', '納入形態'),
    (0, 0, '30', '販売場所区分'),
    (0, 0, '31', '商品管理区分'),
    (0, 0, '33', '返品理由'),
    (0, 0, '39', '仕入取引区分'),
    (0, 0, '40', '発生計上区分'),
    (0, 0, '41', '売上取引区分'),
    (0, 0, '42', '発注形態'),
    (0, 0, '44', '原価入力区分'),
    (0, 7, '0', 'プロパー商品'),
    (0, 7, '1', 'セール商品'),
    (0, 7, '2', 'マークダウン商品'),
    (0, 10, '1', '一位切捨'),
    (0, 10, '2', '一位そのまま'),
    (0, 10, '3', '十位切捨'),
    (0, 10, '4', '十位そのまま'),
    (0, 10, '5', '一位0Or5'),
    (0, 10, '6', '小数1位四捨五入'),
    (0, 10, '99', '小数3位以下切捨'),
    (0, 19, '1', '外税'),
    (0, 19, '2', '内税'),
    (0, 19, '3', '非課税'),
    (0, 19, '4', '不課税'),
    (0, 40, '1', '未決'),
    (0, 40, '2', '発生時計上'),
    (0, 40, '3', '未決分事後計上'),
    (0, 41, '1', '売上'),
    (0, 41, '2', '売上戻り'),
    (0, 44, '01', '入力'),
    (0, 44, '02', '率');
