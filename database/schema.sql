-- The database of 人事システム (SQL Server, database 人事システム): the tables, views and stored procedures that the
-- program's TableAdapters and forms read and write, as their DataTables and commands declare them, and the one
-- company row (T会社情報) that every screen reads. The SQL Server stand-in (stubs/SqlServer) builds a new
-- database from this file; batches are separated by GO.

CREATE TABLE [dbo].[GINKOU] (
    [銀行コード] nvarchar(4) NOT NULL PRIMARY KEY,
    [銀行名カナ] nvarchar(255),
    [銀行名] nvarchar(255)
);

CREATE TABLE [dbo].[SITEN] (
    [銀行コード] nvarchar(4) NOT NULL,
    [支店コード] nvarchar(3) NOT NULL,
    [支店名カナ] nvarchar(255),
    [支店名] nvarchar(255),
    PRIMARY KEY ([銀行コード], [支店コード]),
    FOREIGN KEY ([銀行コード]) REFERENCES [dbo].[GINKOU] ([銀行コード])
);

CREATE TABLE [dbo].[T部署マスター] (
    [部署コード] nvarchar(4) NOT NULL,
    [部署名] nvarchar(20),
    [部署郵便番号] nvarchar(8),
    [部署住所１] nvarchar(30),
    [部署住所２] nvarchar(30),
    [部署電話番号] nvarchar(12),
    PRIMARY KEY ([部署コード])
);

CREATE TABLE [dbo].[T役職マスター] (
    [役職コード] nvarchar(4) NOT NULL,
    [役職名] nvarchar(20),
    PRIMARY KEY ([役職コード])
);

CREATE TABLE [dbo].[T等級マスター] (
    [等級コード] nvarchar(4) NOT NULL,
    [等級名] nvarchar(10),
    PRIMARY KEY ([等級コード])
);

CREATE TABLE [dbo].[T研修マスター] (
    [研修コード] nvarchar(4) NOT NULL,
    [研修名] nvarchar(20),
    [備考] nvarchar(255),
    PRIMARY KEY ([研修コード])
);

CREATE TABLE [dbo].[T賞罰マスター] (
    [賞罰コード] nvarchar(4) NOT NULL,
    [賞罰名] nvarchar(20),
    [備考] nvarchar(255),
    PRIMARY KEY ([賞罰コード])
);

CREATE TABLE [dbo].[T資格免許マスター] (
    [資格免許コード] nvarchar(4) NOT NULL,
    [資格免許名] nvarchar(50),
    [備考] nvarchar(255),
    PRIMARY KEY ([資格免許コード])
);

CREATE TABLE [dbo].[T車両マスター] (
    [車両コード] nvarchar(4) NOT NULL,
    [メーカー名] nvarchar(255),
    [車種] nvarchar(255),
    [登録] nvarchar(255),
    [かな] nvarchar(255),
    [ナンバー] nvarchar(255),
    [色] nvarchar(255),
    PRIMARY KEY ([車両コード])
);

CREATE TABLE [dbo].[T鉄道] (
    [鉄道コード] nvarchar(4) NOT NULL PRIMARY KEY,
    [鉄道名] nvarchar(255),
    [フリガナ] nvarchar(255)
);

CREATE TABLE [dbo].[T駅名] (
    [駅コード] nvarchar(4) NOT NULL,
    [駅名] nvarchar(255),
    [フリガナ] nvarchar(255),
    [鉄道コード] nvarchar(4),
    PRIMARY KEY ([駅コード]),
    FOREIGN KEY ([鉄道コード]) REFERENCES [dbo].[T鉄道] ([鉄道コード])
);

CREATE TABLE [dbo].[T社員マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [氏名] nvarchar(50),
    [フリガナ] nvarchar(50),
    [性別] nvarchar(2),
    [生年月日] datetime,
    [入社年月日] datetime,
    [退職年月日] datetime,
    [自宅郵便番号] nvarchar(8),
    [自宅住所１] nvarchar(255),
    [自宅住所２] nvarchar(255),
    [電話番号] nvarchar(12),
    [緊急連絡先] nvarchar(13),
    [続柄] nvarchar(20),
    [連絡先氏名] nvarchar(255),
    [ファックス] nvarchar(12),
    [携帯電話] nvarchar(13),
    [Ｅメール] nvarchar(255),
    [赴任先郵便番号] nvarchar(8),
    [赴任先住所１] nvarchar(255),
    [赴任先住所２] nvarchar(255),
    [赴任先電話番号] nvarchar(12),
    [写真] nvarchar(255),
    [最終学歴] nvarchar(10),
    [学校名] nvarchar(255),
    [履修専攻] nvarchar(255),
    [卒業年月日] datetime,
    [卒業中退] nvarchar(4),
    [履歴書画像１] nvarchar(255),
    [履歴書画像２] nvarchar(255),
    [履歴書画像３] nvarchar(255),
    [履歴書画像４] nvarchar(255),
    [健康保険証番号] nvarchar(40),
    [厚生年金番号] nvarchar(40),
    [雇用保険番号] nvarchar(40),
    [共済年金番号１] nvarchar(40),
    [共済年金番号２] nvarchar(40),
    [共済年金番号３] nvarchar(40),
    [共済年金番号４] nvarchar(40),
    [共済年金番号５] nvarchar(40),
    [共済年金番号６] nvarchar(40),
    [備考] ntext,
    [所属部署電話番号] nvarchar(12),
    [繰越日数] decimal(38, 1),
    [新規取得日数] decimal(38, 1),
    [メールチェック] bit,
    [txtImageNote] nvarchar(255),
    [txtImageNote2] nvarchar(255),
    [txtImageNote3] nvarchar(255),
    [txtImageNote4] nvarchar(255),
    [txtImageNote5] nvarchar(255),
    [本籍] nvarchar(255),
    [年初居住地] nvarchar(255),
    [職歴] ntext,
    [入力日] datetime,
    PRIMARY KEY ([社員番号])
);

CREATE TABLE [dbo].[Tその他コンボ] (
    [連番] int IDENTITY(1,1) PRIMARY KEY,
    [健康診断内容] nvarchar(50),
    [覚え書き項目] nvarchar(50),
    [人事考課] nvarchar(50),
    [人事関連書類] nvarchar(50),
    [続柄] nvarchar(50)
);

CREATE TABLE [dbo].[Tセキュリティアクセス保護] (
    [パスワード] nvarchar(10),
    [パスワード確認] nvarchar(10)
);

CREATE TABLE [dbo].[Tセキュリティ起動時] (
    [パスワード] nvarchar(10),
    [パスワード確認] nvarchar(10)
);

CREATE TABLE [dbo].[Tテーブル名] (
    [テーブル名] nvarchar(255) NOT NULL,
    [順番] smallint,
    PRIMARY KEY ([テーブル名])
);

CREATE TABLE [dbo].[T人事考課] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [ランキング] nvarchar(20),
    [項目１] nvarchar(255),
    [項目２] nvarchar(255),
    [項目３] nvarchar(255),
    [備考] ntext,
    [入力日] datetime,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T人事考課セキュリティ] (
    [パスワード] nvarchar(10),
    [パスワード確認] nvarchar(10)
);

CREATE TABLE [dbo].[T人事考課セキュリティ２] (
    [パスワード] nvarchar(10),
    [パスワード確認] nvarchar(10)
);

CREATE TABLE [dbo].[T人事関連書類] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [人事関連書類項目] nvarchar(255),
    [画像パス] nvarchar(255),
    [備考] nvarchar(255)
);

CREATE TABLE [dbo].[T会社情報] (
    [会社名] nvarchar(255) NOT NULL PRIMARY KEY,
    [郵便番号] nvarchar(255),
    [住所１] nvarchar(255),
    [住所２] nvarchar(255),
    [代表電話番号] nvarchar(255),
    [ファックス番号] nvarchar(255),
    [会社ロゴ] varbinary(max),
    [代表者役職] nvarchar(255),
    [代表者氏名] nvarchar(255),
    [メールアドレス] nvarchar(255),
    [メール署名] nvarchar(max),
    [銀行名] nvarchar(255),
    [支店名] nvarchar(255),
    [口座種別] nvarchar(255),
    [口座名義] nvarchar(255),
    [口座番号] nvarchar(255),
    [口座名義フリガナ] nvarchar(255),
    [ブラウザ1コード] nvarchar(255),
    [ブラウザ2コード] nvarchar(255),
    [画像フォルダパス１] nvarchar(255),
    [画像フォルダパス２] nvarchar(255),
    [画像フォルダパス３] nvarchar(255),
    [画像フォルダパス４] nvarchar(255),
    [画像フォルダパス５] nvarchar(255),
    [PDFフォルダパス] nvarchar(255),
    [接続文字列] nvarchar(255),
    [全面表示] bit,
    [プロダクトキー] nvarchar(255),
    [SSMSパス] nvarchar(255)
);

CREATE TABLE [dbo].[T健康診断履歴マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [内容] nvarchar(255),
    [備考] ntext,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T大学名] (
    [大学名] nvarchar(50)
);

CREATE TABLE [dbo].[T家族個人情報マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [続柄] nvarchar(6),
    [家族氏名] nvarchar(20),
    [家族氏名フリガナ] nvarchar(50),
    [家族生年月日] datetime,
    [扶養義務の有無] nvarchar(2),
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T年月] (
    [年月] nvarchar(255) NOT NULL,
    PRIMARY KEY ([年月])
);

CREATE TABLE [dbo].[T年次有給休暇] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [内容] nvarchar(255),
    [備考] ntext,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T手紙文] (
    [手紙文コード] int NOT NULL,
    [年月日] datetime,
    [表題] nvarchar(50),
    [本文] ntext,
    [コード] nvarchar(50),
    [覚え書き] nvarchar(255),
    PRIMARY KEY ([手紙文コード])
);

CREATE TABLE [dbo].[T抽出] (
    [キーコード] nchar(10) NOT NULL,
    [社員番号抽出] nvarchar(6),
    PRIMARY KEY ([キーコード])
);

CREATE TABLE [dbo].[T最終学歴マスター] (
    [最終学歴コード] int NOT NULL,
    [最終学歴名] nvarchar(10),
    PRIMARY KEY ([最終学歴コード])
);

CREATE TABLE [dbo].[T期日制限] (
    [チェック] bit,
    [起算日] datetime,
    [制限日数] int
);

CREATE TABLE [dbo].[T残業集計マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [日付] datetime,
    [残業時間] real,
    [割増残業時間] real,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T研修履歴マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [研修コード] nvarchar(4),
    [備考] ntext,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号]),
    FOREIGN KEY ([研修コード]) REFERENCES [dbo].[T研修マスター] ([研修コード])
);

CREATE TABLE [dbo].[T社内履歴マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [部署コード] nvarchar(4),
    [役職コード] nvarchar(4),
    [等級コード] nvarchar(4),
    [備考] ntext,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号]),
    FOREIGN KEY ([等級コード]) REFERENCES [dbo].[T等級マスター] ([等級コード]),
    FOREIGN KEY ([部署コード]) REFERENCES [dbo].[T部署マスター] ([部署コード]),
    FOREIGN KEY ([役職コード]) REFERENCES [dbo].[T役職マスター] ([役職コード])
);

CREATE TABLE [dbo].[T社員給与マスター] (
    [手当１] nvarchar(20) NOT NULL,
    [手当２] nvarchar(20),
    [手当３] nvarchar(20),
    [手当４] nvarchar(20),
    [手当５] nvarchar(20),
    [手当６] nvarchar(20),
    [手当７] nvarchar(20),
    [手当８] nvarchar(20),
    [手当９] nvarchar(20),
    [手当１０] nvarchar(20),
    [手当１１] nvarchar(20),
    [手当１２] nvarchar(20),
    [手当１３] nvarchar(20),
    [手当１４] nvarchar(20),
    [手当１５] nvarchar(20),
    [手当１６] nvarchar(20),
    [手当１７] nvarchar(20),
    [手当１８] nvarchar(20),
    [手当１９] nvarchar(20),
    [手当２０] nvarchar(20),
    [控除１] nvarchar(20),
    [控除２] nvarchar(20),
    [控除３] nvarchar(20),
    [控除４] nvarchar(20),
    [控除５] nvarchar(20),
    [控除６] nvarchar(20),
    [控除７] nvarchar(20),
    [控除８] nvarchar(20),
    [控除９] nvarchar(20),
    [控除１０] nvarchar(20),
    [控除１１] nvarchar(20),
    [控除１２] nvarchar(20),
    [控除１３] nvarchar(20),
    [控除１４] nvarchar(20),
    [控除１５] nvarchar(20),
    [控除１６] nvarchar(20),
    [控除１７] nvarchar(20),
    [控除１８] nvarchar(20),
    [控除１９] nvarchar(20),
    [控除２０] nvarchar(20),
    [その他の年金１] nvarchar(255),
    [その他の年金２] nvarchar(255),
    [その他の年金３] nvarchar(255),
    [その他の年金４] nvarchar(255),
    [その他の年金５] nvarchar(255),
    [その他の年金６] nvarchar(255),
    [項目１] nvarchar(255),
    [項目２] nvarchar(255),
    [項目３] nvarchar(255),
    [自] datetime,
    [至] datetime,
    [自２] datetime,
    [至２] datetime,
    [社員画像フォルダパス] nvarchar(255),
    [履歴書画像フォルダパス] nvarchar(255),
    PRIMARY KEY ([手当１])
);

CREATE TABLE [dbo].[T社員給与情報マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [年度] smallint,
    [月分] nvarchar(12),
    [基本給] nvarchar(20),
    [基本給金額] int,
    [手当１] nvarchar(20),
    [手当１金額] int,
    [手当２] nvarchar(20),
    [手当２金額] int,
    [手当３] nvarchar(20),
    [手当３金額] int,
    [手当４] nvarchar(20),
    [手当４金額] int,
    [手当５] nvarchar(20),
    [手当５金額] int,
    [手当６] nvarchar(20),
    [手当６金額] int,
    [手当７] nvarchar(20),
    [手当７金額] int,
    [手当８] nvarchar(20),
    [手当８金額] int,
    [手当９] nvarchar(20),
    [手当９金額] int,
    [手当１０] nvarchar(20),
    [手当１０金額] int,
    [手当１１] nvarchar(20),
    [手当１１金額] int,
    [手当１２] nvarchar(20),
    [手当１２金額] int,
    [手当１３] nvarchar(20),
    [手当１３金額] int,
    [手当１４] nvarchar(20),
    [手当１４金額] int,
    [手当１５] nvarchar(20),
    [手当１５金額] int,
    [手当１６] nvarchar(20),
    [手当１６金額] int,
    [手当１７] nvarchar(20),
    [手当１７金額] int,
    [手当１８] nvarchar(20),
    [手当１８金額] int,
    [手当１９] nvarchar(20),
    [手当１９金額] int,
    [手当２０] nvarchar(20),
    [手当２０金額] int,
    [控除１] nvarchar(20),
    [控除１金額] int,
    [控除２] nvarchar(20),
    [控除２金額] int,
    [控除３] nvarchar(20),
    [控除３金額] int,
    [控除４] nvarchar(20),
    [控除４金額] int,
    [控除５] nvarchar(20),
    [控除５金額] int,
    [控除６] nvarchar(20),
    [控除６金額] int,
    [控除７] nvarchar(20),
    [控除７金額] int,
    [控除８] nvarchar(20),
    [控除８金額] int,
    [控除９] nvarchar(20),
    [控除９金額] int,
    [控除１０] nvarchar(20),
    [控除１０金額] int,
    [控除１１] nvarchar(20),
    [控除１１金額] int,
    [控除１２] nvarchar(20),
    [控除１２金額] int,
    [控除１３] nvarchar(20),
    [控除１３金額] int,
    [控除１４] nvarchar(20),
    [控除１４金額] int,
    [控除１５] nvarchar(20),
    [控除１５金額] int,
    [控除１６] nvarchar(20),
    [控除１６金額] int,
    [控除１７] nvarchar(20),
    [控除１７金額] int,
    [控除１８] nvarchar(20),
    [控除１８金額] int,
    [控除１９] nvarchar(20),
    [控除１９金額] int,
    [控除２０] nvarchar(20),
    [控除２０金額] int,
    [銀行コード] nvarchar(4),
    [支店コード] nvarchar(3),
    [銀行支店コード代入用] nvarchar(8),
    [支店名代入用] nvarchar(50),
    [種] nvarchar(4),
    [口座番号] nvarchar(10),
    [電話番号] nvarchar(12),
    [口座名義] nvarchar(30),
    [入力日] datetime,
    PRIMARY KEY ([社員番号]),
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T社員給与情報マスター累積] (
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [チェック] bit,
    [社員番号] nvarchar(6),
    [年度] smallint,
    [月分] nvarchar(12),
    [基本給] nvarchar(20),
    [基本給金額] int,
    [手当１] nvarchar(20),
    [手当１金額] int,
    [手当２] nvarchar(20),
    [手当２金額] int,
    [手当３] nvarchar(20),
    [手当３金額] int,
    [手当４] nvarchar(20),
    [手当４金額] int,
    [手当５] nvarchar(20),
    [手当５金額] int,
    [手当６] nvarchar(20),
    [手当６金額] int,
    [手当７] nvarchar(20),
    [手当７金額] int,
    [手当８] nvarchar(20),
    [手当８金額] int,
    [手当９] nvarchar(20),
    [手当９金額] int,
    [手当１０] nvarchar(20),
    [手当１０金額] int,
    [手当１１] nvarchar(20),
    [手当１１金額] int,
    [手当１２] nvarchar(20),
    [手当１２金額] int,
    [手当１３] nvarchar(20),
    [手当１３金額] int,
    [手当１４] nvarchar(20),
    [手当１４金額] int,
    [手当１５] nvarchar(20),
    [手当１５金額] int,
    [手当１６] nvarchar(20),
    [手当１６金額] int,
    [手当１７] nvarchar(20),
    [手当１７金額] int,
    [手当１８] nvarchar(20),
    [手当１８金額] int,
    [手当１９] nvarchar(20),
    [手当１９金額] int,
    [手当２０] nvarchar(20),
    [手当２０金額] int,
    [控除１] nvarchar(20),
    [控除１金額] int,
    [控除２] nvarchar(20),
    [控除２金額] int,
    [控除３] nvarchar(20),
    [控除３金額] int,
    [控除４] nvarchar(20),
    [控除４金額] int,
    [控除５] nvarchar(20),
    [控除５金額] int,
    [控除６] nvarchar(20),
    [控除６金額] int,
    [控除７] nvarchar(20),
    [控除７金額] int,
    [控除８] nvarchar(20),
    [控除８金額] int,
    [控除９] nvarchar(20),
    [控除９金額] int,
    [控除１０] nvarchar(50),
    [控除１０金額] int,
    [控除１１] nvarchar(20),
    [控除１１金額] int,
    [控除１２] nvarchar(20),
    [控除１２金額] int,
    [控除１３] nvarchar(20),
    [控除１３金額] int,
    [控除１４] nvarchar(20),
    [控除１４金額] int,
    [控除１５] nvarchar(20),
    [控除１５金額] int,
    [控除１６] nvarchar(20),
    [控除１６金額] int,
    [控除１７] nvarchar(20),
    [控除１７金額] int,
    [控除１８] nvarchar(20),
    [控除１８金額] int,
    [控除１９] nvarchar(20),
    [控除１９金額] int,
    [控除２０] nvarchar(20),
    [控除２０金額] int,
    [銀行コード] nvarchar(4),
    [支店コード] nvarchar(3),
    [銀行支店コード代入用] nvarchar(8),
    [支店名代入用] nvarchar(50),
    [種] nvarchar(4),
    [口座番号] nvarchar(10),
    [電話番号] nvarchar(12),
    [口座名義] nvarchar(30),
    [入力日] datetime,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T覚え書き] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [項目] nvarchar(20),
    [備考] nvarchar(255),
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

CREATE TABLE [dbo].[T覚え書き項目] (
    [項目] nvarchar(20) NOT NULL,
    PRIMARY KEY ([項目])
);

CREATE TABLE [dbo].[T資格免許明細マスター] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [資格免許コード] nvarchar(4),
    [備考] nvarchar(255),
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号]),
    FOREIGN KEY ([資格免許コード]) REFERENCES [dbo].[T資格免許マスター] ([資格免許コード])
);

CREATE TABLE [dbo].[T賞罰履歴マスター] (
    [社員番号] nvarchar(6),
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [賞罰コード] nvarchar(4),
    [備考] ntext,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号]),
    FOREIGN KEY ([賞罰コード]) REFERENCES [dbo].[T賞罰マスター] ([賞罰コード])
);

CREATE TABLE [dbo].[T車両履歴] (
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [社員番号] nvarchar(6) NOT NULL,
    [貸出日] datetime,
    [返却日] datetime,
    [車両コード] nvarchar(4),
    [備考] ntext,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号]),
    FOREIGN KEY ([車両コード]) REFERENCES [dbo].[T車両マスター] ([車両コード])
);

CREATE TABLE [dbo].[T通信文] (
    [通信文コード] int NOT NULL,
    [年月日] datetime,
    [件名] nvarchar(255),
    [本文] ntext,
    [署名] nvarchar(255),
    PRIMARY KEY ([通信文コード])
);

CREATE TABLE [dbo].[T通勤経路] (
    [社員番号] nvarchar(6) NOT NULL,
    [明細コード] int IDENTITY(1,1) PRIMARY KEY,
    [年月日] datetime,
    [乗車駅] nvarchar(255),
    [降車駅] nvarchar(255),
    [会社路線名] nvarchar(255),
    [金額] int,
    FOREIGN KEY ([社員番号]) REFERENCES [dbo].[T社員マスター] ([社員番号])
);

INSERT INTO [dbo].[T会社情報] ([会社名], [郵便番号], [住所１], [住所２], [代表電話番号], [ファックス番号], [代表者役職], [代表者氏名], [メールアドレス], [メール署名], [銀行名], [支店名], [口座種別], [口座名義], [口座番号], [口座名義フリガナ], [ブラウザ1コード], [ブラウザ2コード], [画像フォルダパス１], [画像フォルダパス２], [画像フォルダパス３], [画像フォルダパス４], [画像フォルダパス５], [PDFフォルダパス], [接続文字列], [全面表示], [プロダクトキー], [SSMSパス])
VALUES (N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', N'', 0, N'', N'');
GO

INSERT INTO [dbo].[T社員給与マスター] ([手当１]) VALUES (N'');
GO

CREATE VIEW [dbo].[GINKOUクエリ] AS
SELECT 銀行コード, 銀行名, 銀行名カナ FROM dbo.GINKOU;
GO

CREATE VIEW [dbo].[QGINKOU件数] AS
SELECT COUNT(*) AS 銀行件数 FROM dbo.GINKOU;
GO

CREATE VIEW [dbo].[QSITEN件数] AS
SELECT COUNT(*) AS 支店件数 FROM dbo.SITEN;
GO

CREATE VIEW [dbo].[SITENクエリ] AS
SELECT S.支店コード, S.支店名, S.支店名カナ, S.銀行コード, G.銀行名, G.銀行名カナ,
    CONCAT(S.銀行コード, S.支店名) AS 銀行コード_支店名, CONCAT(S.銀行コード, S.支店コード) AS 銀行コード_支店コード
FROM dbo.SITEN AS S INNER JOIN dbo.GINKOU AS G ON G.銀行コード = S.銀行コード;
GO

CREATE VIEW [dbo].[Q銀行支店] AS
SELECT S.銀行コード, S.支店コード, S.支店名カナ, S.支店名, G.銀行名カナ, G.銀行名, CONCAT(S.銀行コード, S.支店コード) AS 銀行支店コード
FROM dbo.SITEN AS S INNER JOIN dbo.GINKOU AS G ON G.銀行コード = S.銀行コード;
GO

CREATE VIEW [dbo].[Q社内履歴最新データ] AS
SELECT H.社員番号, H.年月日, H.部署コード, B.部署名, H.役職コード, Y.役職名, H.等級コード, G.等級名
FROM dbo.T社内履歴マスター AS H
LEFT JOIN dbo.T部署マスター AS B ON B.部署コード = H.部署コード
LEFT JOIN dbo.T役職マスター AS Y ON Y.役職コード = H.役職コード
LEFT JOIN dbo.T等級マスター AS G ON G.等級コード = H.等級コード
WHERE NOT EXISTS (SELECT * FROM dbo.T社内履歴マスター AS L WHERE L.社員番号 = H.社員番号
    AND (L.年月日 > H.年月日 OR (L.年月日 = H.年月日 AND L.明細コード > H.明細コード)));
GO

CREATE VIEW [dbo].[Q社内履歴一覧表] AS
SELECT H.社員番号, H.明細コード, E.氏名, H.年月日, H.部署コード, B.部署名, H.役職コード, Y.役職名, H.等級コード, G.等級名, H.備考
FROM dbo.T社内履歴マスター AS H
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = H.社員番号
LEFT JOIN dbo.T部署マスター AS B ON B.部署コード = H.部署コード
LEFT JOIN dbo.T役職マスター AS Y ON Y.役職コード = H.役職コード
LEFT JOIN dbo.T等級マスター AS G ON G.等級コード = H.等級コード;
GO

CREATE VIEW [dbo].[Q社員マスター] AS
SELECT E.社員番号, E.氏名, E.フリガナ, E.性別, E.生年月日,
    DATEDIFF(year, E.生年月日, GETDATE()) - CASE WHEN DATEADD(year, DATEDIFF(year, E.生年月日, GETDATE()), E.生年月日) > GETDATE() THEN 1 ELSE 0 END AS 年齢,
    E.入社年月日,
    DATEDIFF(year, E.入社年月日, GETDATE()) - CASE WHEN DATEADD(year, DATEDIFF(year, E.入社年月日, GETDATE()), E.入社年月日) > GETDATE() THEN 1 ELSE 0 END AS 勤続１,
    E.退職年月日,
    DATEDIFF(year, E.入社年月日, E.退職年月日) - CASE WHEN DATEADD(year, DATEDIFF(year, E.入社年月日, E.退職年月日), E.入社年月日) > E.退職年月日 THEN 1 ELSE 0 END AS 勤続２,
    E.自宅郵便番号, E.自宅住所１, E.自宅住所２, E.電話番号, E.最終学歴, E.学校名, E.履修専攻, E.卒業年月日, E.写真, E.卒業中退,
    N.年月日 AS 異動年月日, N.部署コード, N.部署名, N.役職コード, N.役職名, N.等級コード, N.等級名,
    E.txtImageNote, E.備考, E.携帯電話, E.Ｅメール, E.赴任先郵便番号, E.赴任先住所１, E.赴任先住所２, E.赴任先電話番号, E.本籍,
    E.繰越日数, E.新規取得日数, E.職歴
FROM dbo.T社員マスター AS E
LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = E.社員番号;
GO

CREATE VIEW [dbo].[Q社員マスターコンボ] AS
SELECT 社員番号, 氏名, フリガナ, CONCAT(社員番号, N' ', 氏名) AS 社員番号氏名 FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q社員マスターツリー] AS
SELECT E.社員番号, N.部署コード AS 所属部署コード, N.部署名 AS 所属部署名, E.氏名, N.役職名
FROM dbo.T社員マスター AS E LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = E.社員番号;
GO

CREATE VIEW [dbo].[Q社員メール] AS
SELECT E.社員番号, E.氏名, E.フリガナ, E.性別, E.Ｅメール, N.部署コード AS 所属部署コード, N.部署名 AS 所属部署名,
    N.役職コード, N.役職名, N.等級コード, N.等級名, E.メールチェック
FROM dbo.T社員マスター AS E LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = E.社員番号;
GO

CREATE VIEW [dbo].[Q住所録] AS
SELECT E.社員番号, E.氏名, E.フリガナ, E.自宅郵便番号, E.自宅住所１, E.自宅住所２, E.電話番号,
    N.部署コード AS 所属部署コード, N.部署名 AS 所属部署名, N.役職コード, N.役職名
FROM dbo.T社員マスター AS E LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = E.社員番号;
GO

CREATE VIEW [dbo].[Q名刺] AS
SELECT E.社員番号, E.氏名, E.フリガナ, E.写真, N.部署名 AS 所属部署名, N.役職名, N.役職名 AS 役職, C.会社名,
    B.部署郵便番号 AS 所属部署郵便番号, B.部署住所１ AS 所属部署住所１, B.部署住所２ AS 所属部署住所２,
    B.部署電話番号 AS 所属部署代表電話番号, E.所属部署電話番号, C.会社ロゴ, E.txtImageNote
FROM dbo.T社員マスター AS E
LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = E.社員番号
LEFT JOIN dbo.T部署マスター AS B ON B.部署コード = N.部署コード
LEFT JOIN dbo.T会社情報 AS C ON 1 = 1;
GO

CREATE VIEW [dbo].[Q社員封筒] AS
SELECT 社員番号, 氏名, 自宅郵便番号, 自宅住所１, 自宅住所２,
    SUBSTRING(REPLACE(自宅郵便番号, N'-', N''), 1, 1) AS 自宅郵便番号第1桁, SUBSTRING(REPLACE(自宅郵便番号, N'-', N''), 2, 1) AS 自宅郵便番号第2桁, SUBSTRING(REPLACE(自宅郵便番号, N'-', N''), 3, 1) AS 自宅郵便番号第3桁, SUBSTRING(REPLACE(自宅郵便番号, N'-', N''), 4, 1) AS 自宅郵便番号第4桁, SUBSTRING(REPLACE(自宅郵便番号, N'-', N''), 5, 1) AS 自宅郵便番号第5桁, SUBSTRING(REPLACE(自宅郵便番号, N'-', N''), 6, 1) AS 自宅郵便番号第6桁, SUBSTRING(REPLACE(自宅郵便番号, N'-', N''), 7, 1) AS 自宅郵便番号第7桁
FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q社員カード] AS
SELECT E.社員番号, E.氏名, E.フリガナ, E.性別, E.生年月日, E.入社年月日, E.退職年月日, E.自宅郵便番号, E.自宅住所１, E.自宅住所２,
    E.電話番号, E.最終学歴, E.学校名, E.履修専攻, E.卒業年月日, E.卒業中退, N.年月日 AS 異動年月日, N.部署名, N.役職名, N.等級名,
    E.ファックス, E.携帯電話, E.Ｅメール, E.赴任先郵便番号, E.赴任先住所１, E.赴任先住所２, E.赴任先電話番号, E.写真,
    E.健康保険証番号, E.厚生年金番号, E.雇用保険番号, E.備考, E.所属部署電話番号, E.緊急連絡先, E.続柄, E.連絡先氏名,
    E.共済年金番号１, E.共済年金番号２, E.共済年金番号３, E.共済年金番号４, E.共済年金番号５, E.共済年金番号６, E.本籍
FROM dbo.T社員マスター AS E LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = E.社員番号;
GO

CREATE VIEW [dbo].[Q社員番号] AS
SELECT 社員番号 FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q社員番号件数] AS
SELECT COUNT(*) AS 社員番号件数 FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q社員番号最終] AS
SELECT MAX(社員番号) AS 社員番号最終 FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q氏名] AS
SELECT 社員番号, 氏名, フリガナ FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q氏名2] AS
SELECT 氏名, フリガナ FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q氏名3] AS
SELECT 社員番号, 氏名, フリガナ, 退職年月日 FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Qフリガナ] AS
SELECT フリガナ FROM dbo.T社員マスター;
GO

CREATE VIEW [dbo].[Q部署マスター] AS
SELECT 部署コード FROM dbo.T部署マスター;
GO

CREATE VIEW [dbo].[Q部署マスター２] AS
SELECT 部署名 FROM dbo.T部署マスター;
GO

CREATE VIEW [dbo].[Q役職マスター] AS
SELECT 役職コード FROM dbo.T役職マスター;
GO

CREATE VIEW [dbo].[Q役職マスター２] AS
SELECT 役職名 FROM dbo.T役職マスター;
GO

CREATE VIEW [dbo].[Q等級マスター] AS
SELECT 等級コード FROM dbo.T等級マスター;
GO

CREATE VIEW [dbo].[Q等級マスター２] AS
SELECT 等級名 FROM dbo.T等級マスター;
GO

CREATE VIEW [dbo].[Q最終学歴マスター] AS
SELECT 最終学歴名 FROM dbo.T最終学歴マスター;
GO

CREATE VIEW [dbo].[Q資格免許マスター] AS
SELECT 資格免許コード, 資格免許名, 備考 FROM dbo.T資格免許マスター;
GO

CREATE VIEW [dbo].[Qテーブル名] AS
SELECT テーブル名, 順番 FROM dbo.Tテーブル名;
GO

CREATE VIEW [dbo].[Q年月] AS
SELECT 年月 FROM dbo.T年月;
GO

CREATE VIEW [dbo].[Q車両マスター] AS
SELECT V.車両コード, CONCAT(V.メーカー名, N' ', V.車種) AS 車両名, V.メーカー名, V.車種, V.登録, V.かな, V.ナンバー, V.色 FROM dbo.T車両マスター AS V;
GO

CREATE VIEW [dbo].[Q車両マスター２] AS
SELECT CONCAT(V.メーカー名, N' ', V.車種) AS 車両名, V.車両コード, V.メーカー名, V.車種, V.登録, V.かな, V.ナンバー, V.色 FROM dbo.T車両マスター AS V;
GO

CREATE VIEW [dbo].[Q鉄道コンボボックス] AS
SELECT 鉄道コード, 鉄道名, フリガナ FROM dbo.T鉄道;
GO

CREATE VIEW [dbo].[Q鉄道件数] AS
SELECT COUNT(*) AS T鉄道のカウント FROM dbo.T鉄道;
GO

CREATE VIEW [dbo].[Q駅名件数] AS
SELECT COUNT(*) AS T駅名のカウント FROM dbo.T駅名;
GO

CREATE VIEW [dbo].[Q駅名] AS
SELECT S.駅コード, S.駅名, S.フリガナ, S.鉄道コード, R.鉄道名 FROM dbo.T駅名 AS S LEFT JOIN dbo.T鉄道 AS R ON R.鉄道コード = S.鉄道コード;
GO

CREATE VIEW [dbo].[Q駅名コンボボックス] AS
SELECT S.駅コード, S.駅名, S.フリガナ, S.鉄道コード, R.鉄道名 FROM dbo.T駅名 AS S LEFT JOIN dbo.T鉄道 AS R ON R.鉄道コード = S.鉄道コード;
GO

CREATE VIEW [dbo].[Q駅名検索] AS
SELECT S.駅コード, S.駅名, S.フリガナ, S.鉄道コード, R.鉄道名 FROM dbo.T駅名 AS S LEFT JOIN dbo.T鉄道 AS R ON R.鉄道コード = S.鉄道コード;
GO

CREATE VIEW [dbo].[Q駅名登録] AS
SELECT S.駅コード, S.駅名, S.フリガナ, S.鉄道コード, R.鉄道名 FROM dbo.T駅名 AS S LEFT JOIN dbo.T鉄道 AS R ON R.鉄道コード = S.鉄道コード;
GO

CREATE VIEW [dbo].[Q家族個人情報マスター] AS
SELECT T.社員番号, E.氏名 AS 社員氏名, T.年月日, T.続柄, T.扶養義務の有無, T.家族氏名, T.家族氏名フリガナ, T.家族生年月日,
    DATEDIFF(year, T.家族生年月日, GETDATE()) - CASE WHEN DATEADD(year, DATEDIFF(year, T.家族生年月日, GETDATE()), T.家族生年月日) > GETDATE() THEN 1 ELSE 0 END AS 家族年齢, T.明細コード
FROM dbo.T家族個人情報マスター AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q通勤経路] AS
SELECT T.社員番号, E.氏名, T.年月日, T.乗車駅, T.降車駅, T.会社路線名, T.金額, T.明細コード
FROM dbo.T通勤経路 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q通勤費合計] AS
SELECT T.社員番号, MAX(E.氏名) AS 氏名, SUM(T.金額) AS 合計
FROM dbo.T通勤経路 AS T LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
GROUP BY T.社員番号;
GO

CREATE VIEW [dbo].[Q人事関連書類] AS
SELECT T.社員番号, E.氏名, T.年月日, T.人事関連書類項目, T.画像パス, T.備考, T.明細コード
FROM dbo.T人事関連書類 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q健康診断履歴] AS
SELECT T.社員番号, E.氏名, E.フリガナ, T.年月日, T.内容, T.備考, T.明細コード
FROM dbo.T健康診断履歴マスター AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q健康診断直近日] AS
SELECT 社員番号, MAX(年月日) AS 年月日の最大 FROM dbo.T健康診断履歴マスター GROUP BY 社員番号;
GO

CREATE VIEW [dbo].[Q健康診断予定日管理表] AS
SELECT M.社員番号, M.氏名, M.部署名, M.生年月日, M.年齢, D.年月日の最大 AS 直近受診日, GETDATE() AS 本日,
    DATEADD(year, 1, D.年月日の最大) AS 次回受診予定日,
    CONCAT(YEAR(DATEADD(month, -1, DATEADD(year, 1, D.年月日の最大))), N'/', MONTH(DATEADD(month, -1, DATEADD(year, 1, D.年月日の最大))), N'/1') AS 予定日前月初日,
    M.退職年月日
FROM dbo.Q社員マスター AS M LEFT JOIN dbo.Q健康診断直近日 AS D ON D.社員番号 = M.社員番号;
GO

CREATE VIEW [dbo].[Q健康診断予定日管理表２] AS
SELECT M.社員番号, M.氏名, M.部署名, M.生年月日, M.年齢, D.年月日の最大 AS 直近受診日, GETDATE() AS 本日,
    DATEADD(year, 1, D.年月日の最大) AS 次回受診予定日,
    CONCAT(YEAR(DATEADD(month, -1, DATEADD(year, 1, D.年月日の最大))), N'/', MONTH(DATEADD(month, -1, DATEADD(year, 1, D.年月日の最大))), N'/1') AS 予定日前月初日,
    M.退職年月日
FROM dbo.Q社員マスター AS M LEFT JOIN dbo.Q健康診断直近日 AS D ON D.社員番号 = M.社員番号;
GO

CREATE VIEW [dbo].[Q健康診断予定日管理表３] AS
SELECT M.社員番号, M.氏名, M.部署名, M.生年月日, M.年齢, D.年月日の最大 AS 直近受診日, GETDATE() AS 本日,
    DATEADD(year, 1, D.年月日の最大) AS 次回受診予定日,
    CONCAT(YEAR(DATEADD(month, -1, DATEADD(year, 1, D.年月日の最大))), N'/', MONTH(DATEADD(month, -1, DATEADD(year, 1, D.年月日の最大))), N'/1') AS 予定日前月初日,
    M.退職年月日,
    CAST(NULL AS nvarchar(255)) AS 摘要
FROM dbo.Q社員マスター AS M LEFT JOIN dbo.Q健康診断直近日 AS D ON D.社員番号 = M.社員番号;
GO

CREATE VIEW [dbo].[Q覚え書き] AS
SELECT T.社員番号, E.氏名, E.フリガナ, T.年月日, T.項目, T.備考, T.明細コード
FROM dbo.T覚え書き AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q研修履歴マスター] AS
SELECT T.社員番号, E.氏名, T.年月日, T.研修コード, K.研修名, T.備考, T.明細コード
FROM dbo.T研修履歴マスター AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.T研修マスター AS K ON K.研修コード = T.研修コード;
GO

CREATE VIEW [dbo].[Q賞罰履歴マスター] AS
SELECT T.社員番号, E.氏名, T.年月日, T.賞罰コード, K.賞罰名, T.備考, T.明細コード
FROM dbo.T賞罰履歴マスター AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.T賞罰マスター AS K ON K.賞罰コード = T.賞罰コード;
GO

CREATE VIEW [dbo].[Q資格免許明細一覧表] AS
SELECT T.社員番号, M.氏名, M.フリガナ, M.性別, M.部署名, M.役職名, M.等級名, T.資格免許コード, K.資格免許名, T.年月日, T.備考, T.明細コード
FROM dbo.T資格免許明細マスター AS T
LEFT JOIN dbo.Q社員マスター AS M ON M.社員番号 = T.社員番号
LEFT JOIN dbo.T資格免許マスター AS K ON K.資格免許コード = T.資格免許コード;
GO

CREATE VIEW [dbo].[Q資格免許明細一覧表作業途中] AS
SELECT T.明細コード, T.社員番号, E.氏名, E.フリガナ, T.年月日, T.資格免許コード, T.備考, E.性別
FROM dbo.T資格免許明細マスター AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q車両履歴] AS
SELECT T.社員番号, E.氏名, E.フリガナ, T.貸出日, T.返却日, T.車両コード, V.メーカー名, V.車種, V.登録, V.かな, V.ナンバー, V.色, CONCAT(V.メーカー名, N' ', V.車種) AS 車両名, T.備考
FROM dbo.T車両履歴 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.T車両マスター AS V ON V.車両コード = T.車両コード;
GO

CREATE VIEW [dbo].[Q車両履歴２] AS
SELECT T.社員番号, E.氏名, E.フリガナ, T.貸出日, T.返却日, T.車両コード, CONCAT(V.メーカー名, N' ', V.車種) AS 車両名, T.備考, T.明細コード
FROM dbo.T車両履歴 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.T車両マスター AS V ON V.車両コード = T.車両コード;
GO

CREATE VIEW [dbo].[Q人事考課] AS
SELECT T.社員番号, E.氏名, T.明細コード, T.年月日, T.ランキング, T.項目１, T.項目２, T.項目３, T.備考, N.部署名, N.役職名, N.等級名,
    (SELECT MAX(項目１) FROM dbo.T社員給与マスター) AS 項目１表題, (SELECT MAX(項目２) FROM dbo.T社員給与マスター) AS 項目２表題,
    (SELECT MAX(項目３) FROM dbo.T社員給与マスター) AS 項目３表題
FROM dbo.T人事考課 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q人事考課（個人別）] AS
SELECT T.社員番号, E.氏名, T.明細コード, T.年月日, T.ランキング, T.項目１, T.項目２, T.項目３, T.備考, N.部署名, N.役職名, N.等級名,
    (SELECT MAX(項目１) FROM dbo.T社員給与マスター) AS 項目１表題, (SELECT MAX(項目２) FROM dbo.T社員給与マスター) AS 項目２表題,
    (SELECT MAX(項目３) FROM dbo.T社員給与マスター) AS 項目３表題
FROM dbo.T人事考課 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q人事考課コンボ] AS
SELECT DISTINCT 年月日 FROM dbo.T人事考課;
GO

CREATE VIEW [dbo].[Q人事考課年月日] AS
SELECT DISTINCT 年月日 FROM dbo.T人事考課;
GO

CREATE VIEW [dbo].[Q人事考課件数] AS
SELECT COUNT(*) AS 人事考課件数 FROM dbo.T人事考課;
GO

CREATE VIEW [dbo].[Q人事考課最終] AS
SELECT MAX(明細コード) AS 人事考課最終 FROM dbo.T人事考課;
GO

CREATE VIEW [dbo].[Q残業集計] AS
SELECT T.社員番号, E.氏名, E.フリガナ, T.明細コード, T.日付, CASE DATEPART(weekday, T.日付) WHEN 1 THEN N'日' WHEN 2 THEN N'月' WHEN 3 THEN N'火' WHEN 4 THEN N'水' WHEN 5 THEN N'木' WHEN 6 THEN N'金' WHEN 7 THEN N'土' END AS 曜日, T.残業時間, T.割増残業時間, N.部署名, N.役職名, N.等級名
FROM dbo.T残業集計マスター AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q残業集計累積] AS
SELECT T.社員番号, E.氏名, E.フリガナ, T.明細コード, T.日付, CASE DATEPART(weekday, T.日付) WHEN 1 THEN N'日' WHEN 2 THEN N'月' WHEN 3 THEN N'火' WHEN 4 THEN N'水' WHEN 5 THEN N'木' WHEN 6 THEN N'金' WHEN 7 THEN N'土' END AS 曜日, T.残業時間, T.割増残業時間, N.部署名, N.役職名, N.等級名
FROM dbo.T残業集計マスター AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
LEFT JOIN dbo.Q社内履歴最新データ AS N ON N.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q残業集計年月] AS
SELECT DISTINCT CONCAT(YEAR(日付), N'年', MONTH(日付), N'月') AS 年月 FROM dbo.T残業集計マスター;
GO

CREATE VIEW [dbo].[Q残業時間合計] AS
SELECT T.社員番号, MAX(E.氏名) AS 氏名, SUM(T.残業時間) AS 残業時間, SUM(T.割増残業時間) AS 割増残業時間
FROM dbo.T残業集計マスター AS T LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
GROUP BY T.社員番号;
GO

CREATE VIEW [dbo].[Q年次有給休暇] AS
SELECT (SELECT MAX(自２) FROM dbo.T社員給与マスター) AS 自２, (SELECT MAX(至２) FROM dbo.T社員給与マスター) AS 至２,
    T.明細コード, T.社員番号, E.氏名, E.フリガナ, E.繰越日数, E.新規取得日数,
    ISNULL(E.繰越日数, 0) + ISNULL(E.新規取得日数, 0) AS 有休計, T.年月日, CASE DATEPART(weekday, T.年月日) WHEN 1 THEN N'日' WHEN 2 THEN N'月' WHEN 3 THEN N'火' WHEN 4 THEN N'水' WHEN 5 THEN N'木' WHEN 6 THEN N'金' WHEN 7 THEN N'土' END AS 曜日, T.内容,
    CASE WHEN T.内容 = N'有休' THEN 1 ELSE 0 END AS 有休, CASE WHEN T.内容 = N'休出' THEN 1 ELSE 0 END AS 休出, CASE WHEN T.内容 = N'特休' THEN 1 ELSE 0 END AS 特休, CASE WHEN T.内容 = N'欠勤' THEN 1 ELSE 0 END AS 欠勤,
    ISNULL(E.繰越日数, 0) + ISNULL(E.新規取得日数, 0) - (SELECT COUNT(*) FROM dbo.T年次有給休暇 AS U WHERE U.社員番号 = T.社員番号 AND U.内容 = N'有休') AS 次年度繰越,
    E.入社年月日, T.備考
FROM dbo.T年次有給休暇 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q年次有給休暇累積] AS
SELECT T.明細コード, T.社員番号, E.氏名, E.フリガナ, E.入社年月日, E.繰越日数, E.新規取得日数,
    ISNULL(E.繰越日数, 0) + ISNULL(E.新規取得日数, 0) AS 有休計, T.年月日, CASE DATEPART(weekday, T.年月日) WHEN 1 THEN N'日' WHEN 2 THEN N'月' WHEN 3 THEN N'火' WHEN 4 THEN N'水' WHEN 5 THEN N'木' WHEN 6 THEN N'金' WHEN 7 THEN N'土' END AS 曜日, T.内容, T.備考,
    CASE WHEN T.内容 = N'有休' THEN 1 ELSE 0 END AS 有休, CASE WHEN T.内容 = N'休出' THEN 1 ELSE 0 END AS 休出, CASE WHEN T.内容 = N'特休' THEN 1 ELSE 0 END AS 特休, CASE WHEN T.内容 = N'欠勤' THEN 1 ELSE 0 END AS 欠勤,
    ISNULL(E.繰越日数, 0) + ISNULL(E.新規取得日数, 0) - (SELECT COUNT(*) FROM dbo.T年次有給休暇 AS U WHERE U.社員番号 = T.社員番号 AND U.内容 = N'有休') AS 次年度繰越
FROM dbo.T年次有給休暇 AS T
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号;
GO

CREATE VIEW [dbo].[Q年次有給休暇合計] AS
SELECT T.社員番号, MAX(E.氏名) AS 氏名, SUM(CASE WHEN T.内容 = N'有休' THEN 1 ELSE 0 END) AS 有休合計, SUM(CASE WHEN T.内容 = N'休出' THEN 1 ELSE 0 END) AS 休出合計, SUM(CASE WHEN T.内容 = N'特休' THEN 1 ELSE 0 END) AS 特休合計, SUM(CASE WHEN T.内容 = N'欠勤' THEN 1 ELSE 0 END) AS 欠勤合計
FROM dbo.T年次有給休暇 AS T LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = T.社員番号
GROUP BY T.社員番号;
GO

CREATE VIEW [dbo].[Q年次有給休暇集計] AS
SELECT E.社員番号, E.氏名, E.繰越日数, E.新規取得日数, ISNULL(E.繰越日数, 0) + ISNULL(E.新規取得日数, 0) AS 有休計,
    (SELECT COUNT(*) FROM dbo.T年次有給休暇 AS U WHERE U.社員番号 = E.社員番号 AND U.内容 = N'有休') AS 有休累計
FROM dbo.T社員マスター AS E;
GO

CREATE VIEW [dbo].[Q年次有給休暇次年度繰越] AS
SELECT E.社員番号, E.氏名, E.繰越日数, E.新規取得日数, ISNULL(E.繰越日数, 0) + ISNULL(E.新規取得日数, 0) AS 有休計,
    (SELECT COUNT(*) FROM dbo.T年次有給休暇 AS U WHERE U.社員番号 = E.社員番号 AND U.内容 = N'有休') AS 有休累計,
    ISNULL(E.繰越日数, 0) + ISNULL(E.新規取得日数, 0)
    - (SELECT COUNT(*) FROM dbo.T年次有給休暇 AS U WHERE U.社員番号 = E.社員番号 AND U.内容 = N'有休') AS 次年度繰越
FROM dbo.T社員マスター AS E;
GO

CREATE VIEW [dbo].[Q年次有給休暇年月] AS
SELECT DISTINCT CONCAT(YEAR(年月日), N'年', MONTH(年月日), N'月') AS 年月 FROM dbo.T年次有給休暇;
GO

CREATE VIEW [dbo].[Q手紙文] AS
SELECT 手紙文コード, 年月日, 表題, 本文, コード, 覚え書き FROM dbo.T手紙文;
GO

CREATE VIEW [dbo].[Q手紙文件数] AS
SELECT COUNT(*) AS 手紙文件数 FROM dbo.T手紙文;
GO

CREATE VIEW [dbo].[Q手紙文最終] AS
SELECT MAX(手紙文コード) AS 手紙文最終 FROM dbo.T手紙文;
GO

CREATE VIEW [dbo].[Q年度自] AS
SELECT 自 FROM dbo.T社員給与マスター;
GO

CREATE VIEW [dbo].[Q年度至] AS
SELECT 至 FROM dbo.T社員給与マスター;
GO

CREATE VIEW [dbo].[Q年度自２] AS
SELECT 自２ FROM dbo.T社員給与マスター;
GO

CREATE VIEW [dbo].[Q年度至２] AS
SELECT 至２ FROM dbo.T社員給与マスター;
GO

CREATE VIEW [dbo].[Q社員給与年度クエリ] AS
SELECT 自, 至, YEAR(自) AS 年度 FROM dbo.T社員給与マスター;
GO

CREATE VIEW [dbo].[Q社員給与情報マスター合計] AS
SELECT 社員番号, 基本給金額, 手当１金額, 手当２金額, 手当３金額, 手当４金額, 手当５金額, 手当６金額, 手当７金額, 手当８金額, 手当９金額, 手当１０金額, 手当１１金額, 手当１２金額, 手当１３金額, 手当１４金額, 手当１５金額, 手当１６金額, 手当１７金額, 手当１８金額, 手当１９金額, 手当２０金額,
    総支給額, 総支給額 - 内非課税対象額 AS 内課税対象額, 内非課税対象額,
    控除１金額, 控除２金額, 控除３金額, 控除４金額, 控除５金額, 社保控除計, 総支給額 - 社保控除計 AS 社保控除後給与, 総支給額 - 内非課税対象額 - 社保控除計 AS 内課税対象額２,
    控除６金額, 控除７金額, 控除８金額, 控除９金額, 控除１０金額, 控除１１金額, 控除１２金額, 控除１３金額, 控除１４金額, 控除１５金額, 控除１６金額, 控除１７金額, 控除１８金額, 控除１９金額, 控除２０金額, その他控除計, 社保控除計 + その他控除計 AS 控除計, 総支給額 - 社保控除計 - その他控除計 AS 振込額
FROM (SELECT *,
    ISNULL(基本給金額, 0) + ISNULL(手当１金額, 0) + ISNULL(手当２金額, 0) + ISNULL(手当３金額, 0) + ISNULL(手当４金額, 0) + ISNULL(手当５金額, 0) + ISNULL(手当６金額, 0) + ISNULL(手当７金額, 0) + ISNULL(手当８金額, 0) + ISNULL(手当９金額, 0) + ISNULL(手当１０金額, 0) + ISNULL(手当１１金額, 0) + ISNULL(手当１２金額, 0) + ISNULL(手当１３金額, 0) + ISNULL(手当１４金額, 0) + ISNULL(手当１５金額, 0) + ISNULL(手当１６金額, 0) + ISNULL(手当１７金額, 0) + ISNULL(手当１８金額, 0) + ISNULL(手当１９金額, 0) + ISNULL(手当２０金額, 0) AS 総支給額,
    0 AS 内非課税対象額,
    ISNULL(控除１金額, 0) + ISNULL(控除２金額, 0) + ISNULL(控除３金額, 0) + ISNULL(控除４金額, 0) + ISNULL(控除５金額, 0) AS 社保控除計,
    ISNULL(控除６金額, 0) + ISNULL(控除７金額, 0) + ISNULL(控除８金額, 0) + ISNULL(控除９金額, 0) + ISNULL(控除１０金額, 0) + ISNULL(控除１１金額, 0) + ISNULL(控除１２金額, 0) + ISNULL(控除１３金額, 0) + ISNULL(控除１４金額, 0) + ISNULL(控除１５金額, 0) + ISNULL(控除１６金額, 0) + ISNULL(控除１７金額, 0) + ISNULL(控除１８金額, 0) + ISNULL(控除１９金額, 0) + ISNULL(控除２０金額, 0) AS その他控除計
    FROM dbo.T社員給与情報マスター) AS K;
GO

CREATE VIEW [dbo].[Q社員給与情報マスタークエリ] AS
SELECT I.社員番号, M.氏名, M.フリガナ, M.部署名, M.役職名, M.等級名, I.基本給, I.基本給金額,
    I.手当１, I.手当１金額, I.手当２, I.手当２金額, I.手当３, I.手当３金額, I.手当４, I.手当４金額, I.手当５, I.手当５金額, I.手当６, I.手当６金額, I.手当７, I.手当７金額, I.手当８, I.手当８金額, I.手当９, I.手当９金額, I.手当１０, I.手当１０金額, I.手当１１, I.手当１１金額, I.手当１２, I.手当１２金額, I.手当１３, I.手当１３金額, I.手当１４, I.手当１４金額, I.手当１５, I.手当１５金額, I.手当１６, I.手当１６金額, I.手当１７, I.手当１７金額, I.手当１８, I.手当１８金額, I.手当１９, I.手当１９金額, I.手当２０, I.手当２０金額, I.控除１, I.控除１金額, I.控除２, I.控除２金額, I.控除３, I.控除３金額, I.控除４, I.控除４金額, I.控除５, I.控除５金額, I.控除６, I.控除６金額, I.控除７, I.控除７金額, I.控除８, I.控除８金額, I.控除９, I.控除９金額, I.控除１０, I.控除１０金額, I.控除１１, I.控除１１金額, I.控除１２, I.控除１２金額, I.控除１３, I.控除１３金額, I.控除１４, I.控除１４金額, I.控除１５, I.控除１５金額, I.控除１６, I.控除１６金額, I.控除１７, I.控除１７金額, I.控除１８, I.控除１８金額, I.控除１９, I.控除１９金額, I.控除２０, I.控除２０金額,
    I.銀行コード, G.銀行名, G.銀行名カナ, I.支店コード, S.支店名, S.支店名カナ, I.種, I.口座番号, I.電話番号, I.月分, I.口座名義, I.年度,
    M.生年月日, M.年齢, M.入社年月日, M.勤続１, M.退職年月日, M.勤続２, I.銀行支店コード代入用, I.支店名代入用
FROM dbo.T社員給与情報マスター AS I
LEFT JOIN dbo.Q社員マスター AS M ON M.社員番号 = I.社員番号
LEFT JOIN dbo.GINKOU AS G ON G.銀行コード = I.銀行コード
LEFT JOIN dbo.SITEN AS S ON S.銀行コード = I.銀行コード AND S.支店コード = I.支店コード;
GO

CREATE VIEW [dbo].[Q社員給与情報マスター累積] AS
SELECT R.明細コード, R.社員番号, E.氏名, E.フリガナ, R.年度, R.月分, R.チェック
FROM dbo.T社員給与情報マスター累積 AS R LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = R.社員番号;
GO

CREATE VIEW [dbo].[Q給与一覧表] AS
SELECT I.社員番号, E.氏名, E.フリガナ, E.性別, I.基本給, I.基本給金額,
    I.手当１, I.手当１金額, I.手当２, I.手当２金額, I.手当３, I.手当３金額, I.手当４, I.手当４金額, I.手当５, I.手当５金額, I.手当６, I.手当６金額, I.手当７, I.手当７金額, I.手当８, I.手当８金額, I.手当９, I.手当９金額, I.手当１０, I.手当１０金額, I.手当１１, I.手当１１金額, I.手当１２, I.手当１２金額, I.手当１３, I.手当１３金額, I.手当１４, I.手当１４金額, I.手当１５, I.手当１５金額, I.手当１６, I.手当１６金額, I.手当１７, I.手当１７金額, I.手当１８, I.手当１８金額, I.手当１９, I.手当１９金額, I.手当２０, I.手当２０金額, I.控除１, I.控除１金額, I.控除２, I.控除２金額, I.控除３, I.控除３金額, I.控除４, I.控除４金額, I.控除５, I.控除５金額, I.控除６, I.控除６金額, I.控除７, I.控除７金額, I.控除８, I.控除８金額, I.控除９, I.控除９金額, I.控除１０, I.控除１０金額, I.控除１１, I.控除１１金額, I.控除１２, I.控除１２金額, I.控除１３, I.控除１３金額, I.控除１４, I.控除１４金額, I.控除１５, I.控除１５金額, I.控除１６, I.控除１６金額, I.控除１７, I.控除１７金額, I.控除１８, I.控除１８金額, I.控除１９, I.控除１９金額, I.控除２０, I.控除２０金額,
    I.月分, E.退職年月日
FROM dbo.T社員給与情報マスター AS I LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = I.社員番号;
GO

CREATE VIEW [dbo].[Q給与台帳] AS
SELECT R.チェック, R.年度, R.月分, R.社員番号, E.氏名, E.フリガナ, E.性別, E.本籍, E.年初居住地, R.基本給, R.基本給金額,
    R.手当１, R.手当１金額, R.手当２, R.手当２金額, R.手当３, R.手当３金額, R.手当４, R.手当４金額, R.手当５, R.手当５金額, R.手当６, R.手当６金額, R.手当７, R.手当７金額, R.手当８, R.手当８金額, R.手当９, R.手当９金額, R.手当１０, R.手当１０金額, R.手当１１, R.手当１１金額, R.手当１２, R.手当１２金額, R.手当１３, R.手当１３金額, R.手当１４, R.手当１４金額, R.手当１５, R.手当１５金額, R.手当１６, R.手当１６金額, R.手当１７, R.手当１７金額, R.手当１８, R.手当１８金額, R.手当１９, R.手当１９金額, R.手当２０, R.手当２０金額, R.控除１, R.控除１金額, R.控除２, R.控除２金額, R.控除３, R.控除３金額, R.控除４, R.控除４金額, R.控除５, R.控除５金額, R.控除６, R.控除６金額, R.控除７, R.控除７金額, R.控除８, R.控除８金額, R.控除９, R.控除９金額, R.控除１０, R.控除１０金額, R.控除１１, R.控除１１金額, R.控除１２, R.控除１２金額, R.控除１３, R.控除１３金額, R.控除１４, R.控除１４金額, R.控除１５, R.控除１５金額, R.控除１６, R.控除１６金額, R.控除１７, R.控除１７金額, R.控除１８, R.控除１８金額, R.控除１９, R.控除１９金額, R.控除２０, R.控除２０金額,
    R.明細コード, R.銀行コード, R.支店コード, R.入力日
FROM dbo.T社員給与情報マスター累積 AS R LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = R.社員番号;
GO

CREATE VIEW [dbo].[Q給与台帳年度] AS
SELECT DISTINCT 年度 FROM dbo.T社員給与情報マスター累積;
GO

CREATE VIEW [dbo].[Q給与台帳月分] AS
SELECT DISTINCT 月分 FROM dbo.T社員給与情報マスター累積;
GO

CREATE VIEW [dbo].[Q給与情報件数] AS
SELECT COUNT(*) AS 給与情報件数 FROM dbo.T社員給与情報マスター;
GO

CREATE VIEW [dbo].[Q給与情報最終] AS
SELECT MAX(社員番号) AS 給与情報最終 FROM dbo.T社員給与情報マスター;
GO

CREATE VIEW [dbo].[Q振込データ] AS
SELECT E.氏名, I.年度, I.月分, E.退職年月日, I.銀行コード, G.銀行名, G.銀行名カナ, I.支店コード, S.支店名, S.支店名カナ,
    I.種, I.口座番号, I.電話番号, I.口座名義, I.社員番号, K.振込額
FROM dbo.T社員給与情報マスター AS I
LEFT JOIN dbo.T社員マスター AS E ON E.社員番号 = I.社員番号
LEFT JOIN dbo.GINKOU AS G ON G.銀行コード = I.銀行コード
LEFT JOIN dbo.SITEN AS S ON S.銀行コード = I.銀行コード AND S.支店コード = I.支店コード
LEFT JOIN dbo.Q社員給与情報マスター合計 AS K ON K.社員番号 = I.社員番号;
GO

CREATE PROCEDURE [dbo].[Q銀行データ一括削除]
AS
DELETE FROM dbo.SITEN;
DELETE FROM dbo.GINKOU;
GO

CREATE PROCEDURE [dbo].[Q支店抽出]
    @銀行コード nvarchar(4)
AS
SELECT 支店コード, 支店名, 支店名カナ, 銀行コード, 銀行名, 銀行名カナ, 銀行コード_支店名, 銀行コード_支店コード FROM dbo.SITENクエリ WHERE 銀行コード = @銀行コード;
GO

CREATE PROCEDURE [dbo].[Q駅名抽出]
    @鉄道コード nvarchar(4)
AS
SELECT 駅コード, 駅名, フリガナ, 鉄道コード, 鉄道名 FROM dbo.Q駅名 WHERE 鉄道コード = @鉄道コード;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン２]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン３]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン４]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン５]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン６]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン７]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン８]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン９]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン１０]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン１１]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン１２]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員マスターメイン１３]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数 FROM dbo.Q社員マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社内履歴最新サブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名 FROM dbo.Q社内履歴最新データ WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社内履歴マスターサブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 明細コード, 氏名, 年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, 備考 FROM dbo.Q社内履歴一覧表 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q家族個人情報マスターサブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 社員氏名, 年月日, 続柄, 扶養義務の有無, 家族氏名, 家族氏名フリガナ, 家族生年月日, 家族年齢, 明細コード FROM dbo.Q家族個人情報マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q家族個人情報マスター扶養有合計サブ]
    @社員番号 int
AS
SELECT 社員番号, COUNT(*) AS 扶養義務有合計 FROM dbo.T家族個人情報マスター WHERE 社員番号 = @社員番号 AND 扶養義務の有無 = N'有' GROUP BY 社員番号;
GO

CREATE PROCEDURE [dbo].[Q通勤経路サブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 明細コード, 年月日, 乗車駅, 降車駅, 会社路線名, 金額 FROM dbo.T通勤経路 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q通勤費合計抽出]
    @社員番号 int
AS
SELECT 社員番号, 氏名, 合計 FROM dbo.Q通勤費合計 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q社員給与情報マスター合計抽出]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 基本給金額, 手当１金額, 手当２金額, 手当３金額, 手当４金額, 手当５金額, 手当６金額, 手当７金額, 手当８金額, 手当９金額, 手当１０金額, 手当１１金額, 手当１２金額, 手当１３金額, 手当１４金額, 手当１５金額, 手当１６金額, 手当１７金額, 手当１８金額, 手当１９金額, 手当２０金額, 総支給額, 内課税対象額, 内非課税対象額, 控除１金額, 控除２金額, 控除３金額, 控除４金額, 控除５金額, 社保控除計, 社保控除後給与, 内課税対象額２, 控除６金額, 控除７金額, 控除８金額, 控除９金額, 控除１０金額, 控除１１金額, 控除１２金額, 控除１３金額, 控除１４金額, 控除１５金額, 控除１６金額, 控除１７金額, 控除１８金額, 控除１９金額, 控除２０金額, その他控除計, 控除計, 振込額
FROM dbo.Q社員給与情報マスター合計 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q人事考課サブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, 明細コード, 年月日, ランキング, 項目１, 項目２, 項目３, 備考, 部署名, 役職名, 等級名, 項目１表題, 項目２表題, 項目３表題 FROM dbo.Q人事考課 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q人事関連書類サブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 明細コード, 年月日, 人事関連書類項目, 画像パス, 備考 FROM dbo.T人事関連書類 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q健康診断履歴マスターサブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 明細コード, 年月日, 内容, 備考 FROM dbo.T健康診断履歴マスター WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q覚え書きサブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 明細コード, 年月日, 項目, 備考 FROM dbo.T覚え書き WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q資格免許明細マスターサブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 性別, 部署名, 役職名, 等級名, 資格免許コード, 資格免許名, 年月日, 備考, 明細コード FROM dbo.Q資格免許明細一覧表 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q車両履歴サブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 貸出日, 返却日, 車両コード, 車両名, 備考, 明細コード FROM dbo.Q車両履歴２ WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q残業集計マスターサブ]
    @社員番号 nvarchar(6)
AS
SELECT 社員番号, 氏名, フリガナ, 明細コード, 日付, 曜日, 残業時間, 割増残業時間, 部署名, 役職名, 等級名,
    (SELECT MAX(自) FROM dbo.T社員給与マスター) AS 自, (SELECT MAX(至) FROM dbo.T社員給与マスター) AS 至
FROM dbo.Q残業集計 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q残業時間合計抽出]
    @社員番号 int
AS
SELECT 社員番号, 氏名, 残業時間, 割増残業時間 FROM dbo.Q残業時間合計 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q年次有給休暇サブ]
    @社員番号 nvarchar(6)
AS
SELECT 自２, 至２, 明細コード, 社員番号, 氏名, フリガナ, 繰越日数, 新規取得日数, 有休計, 年月日, 曜日, 内容, 有休, 休出, 特休, 欠勤, 次年度繰越, 入社年月日, 備考 FROM dbo.Q年次有給休暇 WHERE 社員番号 = @社員番号;
GO

CREATE PROCEDURE [dbo].[Q年次有給休暇合計抽出]
    @社員番号 nvarchar(6)
AS
SELECT E.社員番号, E.氏名, E.繰越日数, E.新規取得日数, SUM(CASE WHEN T.内容 = N'有休' THEN 1 ELSE 0 END) AS 有休合計, SUM(CASE WHEN T.内容 = N'休出' THEN 1 ELSE 0 END) AS 休出合計, SUM(CASE WHEN T.内容 = N'特休' THEN 1 ELSE 0 END) AS 特休合計, SUM(CASE WHEN T.内容 = N'欠勤' THEN 1 ELSE 0 END) AS 欠勤合計
FROM dbo.T社員マスター AS E LEFT JOIN dbo.T年次有給休暇 AS T ON T.社員番号 = E.社員番号
WHERE E.社員番号 = @社員番号
GROUP BY E.社員番号, E.氏名, E.繰越日数, E.新規取得日数;
GO
