-- 仕入先マスタ メンテナンス：データベース（PostgreSQL）のテーブルと初期データ
SET client_min_messages = warning;
DROP TABLE IF EXISTS m_siire, m_tanto, m_zip, m_sname, m_bumon, m_msg;

CREATE TABLE m_siire (
    kaisya integer NOT NULL DEFAULT 0,
    cd integer NOT NULL DEFAULT 0,
    nm varchar(60) NOT NULL DEFAULT '',
    kana varchar(60) NOT NULL DEFAULT '',
    daihy varchar(60) NOT NULL DEFAULT '',
    zipcd varchar(60) NOT NULL DEFAULT '',
    addr1 varchar(60) NOT NULL DEFAULT '',
    addr2 varchar(60) NOT NULL DEFAULT '',
    tel varchar(60) NOT NULL DEFAULT '',
    fax varchar(60) NOT NULL DEFAULT '',
    mail varchar(60) NOT NULL DEFAULT '',
    chiku integer NOT NULL DEFAULT 0,
    bubik numeric(12,2) NOT NULL DEFAULT 0,
    sougaku integer NOT NULL DEFAULT 0,
    sime1 integer NOT NULL DEFAULT 0,
    sime2 integer NOT NULL DEFAULT 0,
    sime3 integer NOT NULL DEFAULT 0,
    sime4 integer NOT NULL DEFAULT 0,
    sime5 integer NOT NULL DEFAULT 0,
    sime6 integer NOT NULL DEFAULT 0,
    saito_tuki integer NOT NULL DEFAULT 0,
    saito_hi integer NOT NULL DEFAULT 0,
    taxkubn integer NOT NULL DEFAULT 0,
    taxcomp integer NOT NULL DEFAULT 0,
    fbank varchar(60) NOT NULL DEFAULT '',
    fbankcd integer NOT NULL DEFAULT 0,
    fsten varchar(60) NOT NULL DEFAULT '',
    fstencd integer NOT NULL DEFAULT 0,
    kkubn integer NOT NULL DEFAULT 0,
    fkoza bigint NOT NULL DEFAULT 0,
    fname varchar(60) NOT NULL DEFAULT '',
    fnamekana varchar(60) NOT NULL DEFAULT '',
    tesu1 integer NOT NULL DEFAULT 0,
    tesu2 integer NOT NULL DEFAULT 0,
    hakubn integer NOT NULL DEFAULT 0,
    hahou integer NOT NULL DEFAULT 0,
    eostesu1 integer NOT NULL DEFAULT 0,
    eostesu2 numeric(12,2) NOT NULL DEFAULT 0,
    ohkbn integer NOT NULL DEFAULT 0,
    warek integer NOT NULL DEFAULT 0,
    jdokubn integer NOT NULL DEFAULT 0,
    cycle1 integer NOT NULL DEFAULT 0,
    cycle2 integer NOT NULL DEFAULT 0,
    cycle3 integer NOT NULL DEFAULT 0,
    cycle4 integer NOT NULL DEFAULT 0,
    cycle5 integer NOT NULL DEFAULT 0,
    cycle6 integer NOT NULL DEFAULT 0,
    cycle7 integer NOT NULL DEFAULT 0,
    ncycle1 integer NOT NULL DEFAULT 0,
    ncycle2 integer NOT NULL DEFAULT 0,
    ncycle3 integer NOT NULL DEFAULT 0,
    ncycle4 integer NOT NULL DEFAULT 0,
    ncycle5 integer NOT NULL DEFAULT 0,
    ncycle6 integer NOT NULL DEFAULT 0,
    ncycle7 integer NOT NULL DEFAULT 0,
    hyudenline integer NOT NULL DEFAULT 0,
    cyouai integer NOT NULL DEFAULT 0,
    site1 integer NOT NULL DEFAULT 0,
    site2 integer NOT NULL DEFAULT 0,
    site3 integer NOT NULL DEFAULT 0,
    site4 integer NOT NULL DEFAULT 0,
    site5 integer NOT NULL DEFAULT 0,
    site6 integer NOT NULL DEFAULT 0,
    ndates integer NOT NULL DEFAULT 0,
    ndatee integer NOT NULL DEFAULT 0,
    excomp integer NOT NULL DEFAULT 0,
    exhasu integer NOT NULL DEFAULT 0,
    kumiaicd bigint NOT NULL DEFAULT 0,
    seisankubn integer NOT NULL DEFAULT 0,
    noukyoucd_s integer NOT NULL DEFAULT 0,
    noukyoucd_e integer NOT NULL DEFAULT 0,
    einoukubn integer NOT NULL DEFAULT 0,
    tesuritu numeric(12,2) NOT NULL DEFAULT 0,
    bukaihi integer NOT NULL DEFAULT 0,
    labelcd integer NOT NULL DEFAULT 0,
    sanchi integer NOT NULL DEFAULT 0,
    ubumon integer NOT NULL DEFAULT 0,
    tnmtno integer NOT NULL DEFAULT 0,
    pgmid varchar(60) NOT NULL DEFAULT '',
    tanto bigint NOT NULL DEFAULT 0,
    PRIMARY KEY (kaisya, cd)
);

CREATE TABLE m_tanto (
    kaisya integer NOT NULL,
    tanto_cd bigint NOT NULL,
    tanto_nm varchar(40) NOT NULL,
    password integer NOT NULL DEFAULT 0,
    level integer NOT NULL DEFAULT 0,
    PRIMARY KEY (kaisya, tanto_cd)
);

CREATE TABLE m_zip (
    zip_cd integer PRIMARY KEY,
    nm1 varchar(50) NOT NULL DEFAULT '',
    nm2 varchar(50) NOT NULL DEFAULT ''
);

CREATE TABLE m_sname (
    kaisya integer NOT NULL,
    main integer NOT NULL,
    sub bigint NOT NULL,
    sname varchar(40) NOT NULL DEFAULT '',
    value2 numeric(12,2) NOT NULL DEFAULT 0,
    PRIMARY KEY (kaisya, main, sub)
);

CREATE TABLE m_bumon (
    kaisya integer NOT NULL,
    bumon_cd integer NOT NULL,
    bumon_nm varchar(40) NOT NULL,
    PRIMARY KEY (kaisya, bumon_cd)
);

CREATE TABLE m_msg (
    msg_no integer PRIMARY KEY,
    msg varchar(200) NOT NULL
);

INSERT INTO m_tanto VALUES
    (1, 1, '山田 太郎', 0, 1),
    (1, 2, '佐藤 花子', 1234, 1),
    (1, 3, '鈴木 一郎', 0, 5);

INSERT INTO m_siire (kaisya, cd, nm, kana, daihy, zipcd, addr1, addr2, tel, fax, mail, chiku, bubik, sime1, saito_tuki, saito_hi, taxkubn, taxcomp, cyouai, sanchi, ubumon, hyudenline) VALUES
    (1, 100, '株式会社 山田商店', 'ｶﾌﾞｼｷｶﾞｲｼｬ ﾔﾏﾀﾞｼｮｳﾃﾝ', '山田 一郎', '060-0001', '北海道札幌市中央区', '北一条西', '011-111-1111', '011-111-1112', 'yamada@example.jp', 1, 70.50, 31, 1, 10, 1, 1, 100, 1, 10, 6),
    (1, 200, '有限会社 青森青果', 'ﾕｳｹﾞﾝｶﾞｲｼｬ ｱｵﾓﾘｾｲｶ', '青森 次郎', '030-0801', '青森県青森市', '新町', '017-222-2222', '017-222-2223', 'aomori@example.jp', 2, 65.00, 20, 1, 15, 1, 1, 100, 2, 20, 6);

INSERT INTO m_zip VALUES
    (600001, '北海道札幌市中央区', '北一条西'),
    (300801, '青森県青森市', '新町'),
    (1000001, '東京都千代田区', '千代田');

INSERT INTO m_sname VALUES
    (1, 56, 1, '北海道', 0),
    (1, 56, 2, '青森県', 0),
    (1, 56, 3, '岩手県', 0),
    (1, 999, 271, '本部指定品揃コード', 1);

INSERT INTO m_bumon VALUES
    (1, 10, '青果部門'),
    (1, 20, '鮮魚部門'),
    (1, 30, '精肉部門');

INSERT INTO m_msg VALUES
    (11, '新規登録します。よろしいですか？'),
    (12, '変更登録します。よろしいですか？'),
    (13, '削除します。よろしいですか？'),
    (41, '仕入先番号を確認してください。'),
    (42, '仕入先番号を確認してください。'),
    (85, ' は既に登録されています。'),
    (86, ' は登録されていません。'),
    (90, '画面定義のバージョンが異なっています。サポートセンターに連絡してください。'),
    (124, 'この郵便番号');
