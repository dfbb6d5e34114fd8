-- JALVOLIN のデータベース（JALVOLIN.sqlite）の定義と初期データ。
-- ファイルが無いとき、プログラムがこのファイルから JALVOLIN.sqlite を作ります。
-- 列はすべて TEXT（長さは JALVOLINDataSet の MaxLength 以内で入れること）、キーは大文字小文字を区別しません。

CREATE TABLE HAMCAN (
    PRE TEXT COLLATE NOCASE PRIMARY KEY,
    DXCCno TEXT,
    ZONE TEXT,
    CAN TEXT,
    GL TEXT,
    T_RAG TEXT,
    KM TEXT,
    Beam TEXT,
    LP TEXT,
    MIX TEXT,
    SSB TEXT,
    CW TEXT,
    RTTY TEXT,
    SATE TEXT,
    F160 TEXT,
    F80 TEXT,
    F40 TEXT,
    F30 TEXT,
    F20 TEXT,
    F17 TEXT,
    F15 TEXT,
    F12 TEXT,
    F10 TEXT,
    F06 TEXT,
    F02 TEXT,
    C_19 TEXT,
    R_19 TEXT,
    C_80 TEXT,
    S_80 TEXT,
    R_80 TEXT,
    C_40 TEXT,
    S_40 TEXT,
    R_40 TEXT,
    C_30 TEXT,
    R_30 TEXT,
    C_20 TEXT,
    S_20 TEXT,
    R_20 TEXT,
    C_17 TEXT,
    S_17 TEXT,
    R_17 TEXT,
    C_15 TEXT,
    S_15 TEXT,
    R_15 TEXT,
    C_12 TEXT,
    S_12 TEXT,
    R_12 TEXT,
    C_10 TEXT,
    S_10 TEXT,
    R_10 TEXT,
    F_10 TEXT,
    C_06 TEXT,
    S_06 TEXT,
    R_06 TEXT,
    F_06 TEXT,
    SA_02 TEXT,
    Poto TEXT,
    YOBI TEXT,
    MEMO1 TEXT
);

CREATE TABLE HAMJCC (
    JCCno TEXT COLLATE NOCASE PRIMARY KEY,
    JCCkana TEXT,
    JCCname TEXT,
    JCCmemo TEXT,
    MIX TEXT,
    SSB TEXT,
    CW TEXT,
    RTTY TEXT,
    FM TEXT,
    F160 TEXT,
    F80 TEXT,
    F40 TEXT,
    F30 TEXT,
    F20 TEXT,
    F17 TEXT,
    F15 TEXT,
    F12 TEXT,
    F10 TEXT,
    F06 TEXT,
    F02 TEXT,
    F07 TEXT,
    F_2 TEXT,
    Poto TEXT,
    MEMO1 TEXT
);

CREATE TABLE HAMLOG (
    QSOno TEXT COLLATE NOCASE PRIMARY KEY,
    Callsign TEXT,
    DateTime TEXT,
    Mode TEXT,
    FRQ TEXT,
    HRS TEXT,
    MRS TEXT,
    PRE TEXT,
    DXCCno TEXT,
    Handle TEXT,
    QTH TEXT,
    Manager TEXT,
    P TEXT,
    ZONE TEXT,
    QSLT TEXT,
    QSLR TEXT,
    LoTW_R TEXT,
    eQSL TEXT,
    MEMO1 TEXT,
    MEMO2 TEXT,
    IOTA TEXT,
    JCC TEXT,
    GL TEXT,
    Poto TEXT,
    Hidou TEXT,
    Midou TEXT,
    PREsort TEXT,
    RIG TEXT,
    INP TEXT,
    DXsinsei TEXT,
    Yobi1 TEXT,
    Yobi2 TEXT
);

CREATE TABLE HAMXC (
    OldPRE TEXT COLLATE NOCASE PRIMARY KEY,
    NWPRE TEXT,
    DXCCno TEXT,
    Date TEXT
);

CREATE TABLE IOTA (
    IOTAno TEXT COLLATE NOCASE PRIMARY KEY,
    CAN TEXT,
    CAL TEXT,
    DXCCno TEXT,
    PRE TEXT,
    Poto TEXT,
    Memo1 TEXT,
    Memo2 TEXT,
    Memo3 TEXT
);

CREATE TABLE Kankyou (
    SortNo TEXT COLLATE NOCASE PRIMARY KEY,
    Koumoku TEXT,
    KanData TEXT,
    Setsumei TEXT,
    Yobi TEXT
);

CREATE TABLE NenHamCan (
    DXCCno TEXT COLLATE NOCASE PRIMARY KEY,
    PRE TEXT,
    MIX TEXT,
    SSB TEXT,
    CW TEXT,
    RTTY TEXT,
    F160 TEXT,
    F80 TEXT,
    F40 TEXT,
    F30 TEXT,
    F20 TEXT,
    F17 TEXT,
    F15 TEXT,
    F12 TEXT,
    F10 TEXT,
    F06 TEXT,
    Yobi1 TEXT,
    Yobi2 TEXT,
    MEMO1 TEXT
);

CREATE TABLE pedStation (
    PDcallL TEXT COLLATE NOCASE PRIMARY KEY,
    "19CW" TEXT,
    "19PSK" TEXT,
    "35CW" TEXT,
    "35SSB" TEXT,
    "35RTTY" TEXT,
    "35PSK" TEXT,
    "7CW" TEXT,
    "7SSB" TEXT,
    "7RTTY" TEXT,
    "7PSK" TEXT,
    "10CW" TEXT,
    "10RTTY" TEXT,
    "10PSK" TEXT,
    "14CW" TEXT,
    "14SSB" TEXT,
    "14RTTY" TEXT,
    "14PSK" TEXT,
    "18CW" TEXT,
    "18SSB" TEXT,
    "18RTTY" TEXT,
    "18PSK" TEXT,
    "21CW" TEXT,
    "21SSB" TEXT,
    "21RTTY" TEXT,
    "21PSK" TEXT,
    "24CW" TEXT,
    "24SSB" TEXT,
    "24RTTY" TEXT,
    "24PSK" TEXT,
    "28CW" TEXT,
    "28SSB" TEXT,
    "28RTTY" TEXT,
    "28PSK" TEXT,
    "50CW" TEXT,
    "50SSB" TEXT,
    "50RTTY" TEXT,
    "50PSK" TEXT,
    PedDate TEXT,
    Yobi TEXT
);

CREATE TABLE PK_QSL (
    DATE_TIME TEXT,
    DX_NAME TEXT COLLATE NOCASE PRIMARY KEY,
    Manager TEXT,
    UP_NAME TEXT,
    YOBI1 TEXT,
    FirstDate TEXT
);

CREATE TABLE TelNet (
    addTime TEXT NOT NULL,
    Pedition TEXT,
    Frequency TEXT,
    Mode TEXT,
    Dx_Call TEXT,
    Message TEXT,
    UpTime TEXT,
    Prefix TEXT,
    QSOetc TEXT,
    T_call TEXT,
    Memo TEXT,
    Yobi TEXT
);

-- 環境設定（Koumoku = 設定項目、KanData = 値、Yobi = 分類）
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010010', 'Callsign', 'JA1ZZZ', '自局のコールサイン', 'ﾕｰｻﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010020', 'Name_jp', '山田 太郎', '氏名（日本語）', 'ﾕｰｻﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010030', 'Tel', '', '電話番号', 'ﾕｰｻﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010090', 'email', '', '送信者のメールアドレス', 'ﾕｰｻﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010110', 'emailserver', '', 'メールサーバー（1=smtp 0=email）', 'ﾕｰｻﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010200', 'Country', 'TOKYO JAPAN', 'QSLカードのCountry欄', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010210', 'Name_dx', 'Taro Yamada', 'QSLカードのName欄', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010220', 'JCCetc', '[JCC:1001] [GL:PM95]', 'QSLカードのJCC・GL欄', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010230', 'Daihyou_ANT', '3ele YAGI', 'QSLカードのアンテナ', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010240', 'Memo_jp', 'ありがとうございました', 'QSLカードのメモ（国内）', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010250', 'Memo_dx', 'Thanks Nice QSO 73', 'QSLカードのメモ（ＤＸ）', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010260', 'Qth_jp', '東京都千代田区', 'QSLカードの住所（国内）', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00010270', 'QTHdata', 'Chiyoda-ku Tokyo JAPAN', 'QSLカードの住所（ＤＸ）', 'QSL');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020010', 'MAIN_X', '0', 'メイン画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020020', 'MAIN_Y', '0', 'メイン画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020030', 'OPTION_X', '40', 'オプション画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020040', 'OPTION_Y', '40', 'オプション画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020050', 'PRINT_X', '60', '印刷画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020060', 'PRINT_Y', '60', '印刷画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020070', 'WorkGamn_X', '80', 'ワーク画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020080', 'WorkGamn_Y', '80', 'ワーク画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020090', 'GLMAP_X', '10', 'ＧＬマップ画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020100', 'GLMAP_Y', '10', 'ＧＬマップ画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020110', 'PICTURELOC', '120,80', '写真画面の位置（x,y）', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020120', 'PICTURESIZE', '650,470', '写真画面の大きさ（幅,高さ）', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020130', 'TELNET_X', '20', 'テルネット画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020140', 'TELNET_Y', '420', 'テルネット画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020150', 'TELNET_Size', '1200,600', 'テルネット画面の大きさ（幅,高さ）', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020160', 'TELNET_Splitter', '200', 'テルネット画面の分割位置', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020170', 'Tel_Pedition_X', '100', 'ペディション画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020180', 'Tel_Pedition_Y', '100', 'ペディション画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020190', 'Tel_Pedition_Hi', '524', 'ペディション画面の高さ', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020200', 'FtMsgGamn_X', '100', 'ＦＴ８画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020210', 'FtMsgGamn_Y', '100', 'ＦＴ８画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020220', 'FtMsgGamn_HW', '380,1000', 'ＦＴ８画面の大きさ（高さ,幅）', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020230', 'KEY_X', '300', 'キーパッド画面の位置 X', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('00020240', 'KEY_Y', '300', 'キーパッド画面の位置 Y', 'GAMEN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000010', 'Tel_SetHP', '127.0.0.1:7300', 'テルネット接続先（ホスト:ポート、非表示=接続しない）', 'TELNET');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000020', 'Tel_Deleat_Time', '200 件', 'テルネットデータの自動削除', 'TELNET');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000030', 'TEL_Multi', 'Multi', 'バンドスコープ（Multi/Single）', 'BANDｽｺｰﾌﾟ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000040', 'TEL_Band_Font', '11', 'バンドスコープの文字の大きさ', 'BANDｽｺｰﾌﾟ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000050', 'HoryuAuto', '1,15:45', '保留の自動（フラグ,件数:分）', 'TELNET');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000060', 'QSOjyouhou', '1', '交信状況の表示（1=する）', 'TELNET');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000070', 'BS_AFTER', '0', 'バンドスコープのフィルター（1=±１）', 'BANDｽｺｰﾌﾟ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000080', 'BS_NotInFrq', '0000000000', 'バンドスコープの非表示バンド（160m～6m、1=非表示）', 'BANDｽｺｰﾌﾟ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000090', 'Voice', '0000000000', '音声案内（項目ごとに 1=する）', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000100', 'DxccSoundOnOff', '0', 'ＤＸＣＣニューの音（0=しない）', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000110', 'SoundWAV1', 'chimes.wav', '音声ファイル１', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000120', 'SoundWAV2', 'chord.wav', '音声ファイル２', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000130', 'SoundWAV3', 'ding.wav', '音声ファイル３', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000140', 'SoundWAV4', 'notify.wav', '音声ファイル４', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000150', 'SoundWAV5', 'tada.wav', '音声ファイル５', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000160', 'SoundWAV6', 'recycle.wav', '音声ファイル６', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000170', 'SoundWAV7', 'ringin.wav', '音声ファイル７', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000180', 'SoundWAV8', 'ringout.wav', '音声ファイル８', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000190', 'SoundWAV9', 'chimes.wav', '音声ファイル９', 'ｻｳﾝﾄﾞ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000200', 'Tel_JaAdd', '0', 'ＪＡ局の取込（1=する）', 'TELNET');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000210', 'Tel_Manager', '0', 'テルネットからのマネジャ取込（1=する）', 'TELNET');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000220', 'Tel_YearNew', '0', '年間ニュー表示（1=する）', 'NENKAN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000230', 'NenkanOto', '0', '年間ニューの音（1=する）', 'NENKAN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000240', 'NenkanOtoJA', '0', '年間ニューの音 ＪＡ（1=する）', 'NENKAN');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000250', 'Tel_NoSSB', '0', 'ＳＳＢを表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000260', 'Tel_NoCW', '0', 'ＣＷを表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000270', 'Tel_NoRTTY', '0', 'ＲＴＴＹを表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000280', 'Tel_NoPSK', '0', 'ＰＳＫを表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000290', 'Tel_NoJT65', '0', 'ＪＴ６５を表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000300', 'Tel_NoFT8', '0', 'ＦＴ８を表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000310', 'Tel_4to6Mhz', '0', '４～６ＭＨｚを表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000320', 'Tel_RosEtc', '0', 'ＲＯＳ等を表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000330', 'NoBeacon', '0', 'ビーコンを表示しない（1=しない）', 'ﾌｨﾙﾀｰ');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000340', 'BandoDouki', '0', 'バンド同期（1=する）', 'TELNET');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000560', 'Tel_Pedition_UP', '0', 'ペディション画面を最前面（1=する）', 'Pedition');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000571', 'Tel_Pedition', '1', 'ペディション表示（1=する）', 'Pedition');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000580', 'PeditionNewVoice', '0', 'ペディションニューの音声（1=する）', 'Pedition');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000590', 'Wanted', '', 'ウォンテッド（コールサイン、空白区切り）', 'Wanted');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000595', 'Wanted2', '', 'ウォンテッド２（コールサイン、空白区切り）', 'Wanted');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('50000600', 'WantedPre', '', 'ウォンテッド（プリフィックス、空白区切り）', 'Wanted');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000010', 'FT_Henkan', '0', 'ＦＴ変換（1=する）', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000020', 'FT8_PreDisp', '1', 'ＦＴ８プリフィックス表示（1=する）', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000030', 'FT8_HyujiMojisu', '40', 'ＦＴ８表示文字数', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000040', 'Ft8_FontPoint', '10', 'ＦＴ８オプション画面の文字の大きさ', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000050', 'Ft8_FtStart', '0', 'ＦＴ８画面の自動起動（1=する）', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000060', 'Ft8_Lotw', '0', 'ＦＴ８ ＬｏＴＷ表示（1=する）', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000070', 'Ft8_Bold', '0', 'ＦＴ８ 太字（1=する）', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000080', 'Ft8_DispReverse', '0', 'ＦＴ８ バックカラー反転（1=する）', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000090', 'FtFont', '12', 'ＦＴ８メッセージの文字の大きさ', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('60000100', 'FtSort', '1', 'ＦＴ８ソート（1=する）', 'FT8');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('70000010', 'PrintForm', '裏面白紙', 'ＱＳＬ印刷の用紙（裏面白紙/フリースタイル）', 'PRINT');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('70000020', 'Print_Date', '2024/01/01 00:00', 'ＱＳＬ印刷の開始日時', 'PRINT');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('70000030', 'AllCardOption', '000000', 'ＱＳＬ印刷のオプション（項目ごとに 1=する）', 'PRINT');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('70000035', 'PRINT_Hakushi', '0,0,0,0,0,0,0,0,0,0,0,0,0,0,0', '裏面白紙の位置補正（TextBox2～16、カンマ区切り15個）', 'PRINT');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('70000040', 'PrinterChoice', '0', '印刷時にプリンターを選ぶ（1=選ぶ）', 'PRINT');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('80000010', 'C_LOG_Update', '2024/01/01 00:00', 'ClubLog 更新日時', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('80000020', 'LoTW_Update', '2024/01/01 00:00', 'LoTW 更新日時', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('80000030', 'E_QSL_Update', '2024/01/01 00:00', 'eQSL 更新日時', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('80000040', 'G_QSL_Update', '2024/01/01 00:00', 'QSL（ＧＳ）更新日時', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('90000010', 'KanMente', '', '環境メンテナンス日', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('90000020', 'DxccMente', '', 'ＤＸＣＣメンテナンス日', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('90000030', 'JccMente', '', 'ＪＣＣメンテナンス日', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('90000040', 'Jarl_up', '', 'ＪＡＲＬ更新日', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('90000050', 'upGakusyu', '', '学習データ送付日', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('90000060', 'upManager', '', 'マネジャデータ送付日', 'UpDate');
INSERT INTO Kankyou (SortNo, Koumoku, KanData, Setsumei, Yobi) VALUES ('02040070', 'PhotoDrive', '', 'ＱＳＬカード画像のドライブ（この下に QSLCARD フォルダー）', 'Phot');

-- ＤＸＣＣエンティティ（PRE = 代表プリフィックス、CAN = 国名、KM/Beam/LP = 東京(PM95)からの距離と方位）
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('JA', '339', 'AS-25', 'JAPAN', 'PM95', '+9', '0', '0', '0');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('JD1/O', '192', 'AS-27', 'OGASAWARA', 'QL07', '+9', '909', '167', '347');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('JD1/M', '177', 'OC-27', 'MINAMI TORISHIMA', 'QL64', '+9', '1817', '129', '309');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('HL', '137', 'AS-25', 'REPUBLIC OF KOREA', 'PM37', '+9', '1095', '285', '105');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('P5', '344', 'AS-25', 'DPRK', 'PM38', '+9', '1116', '291', '111');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('BY', '318', 'AS-24', 'CHINA', 'OM89', '+8', '1986', '290', '110');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('BV', '386', 'AS-24', 'TAIWAN', 'PL05', '+8', '2047', '242', '62');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('VR', '321', 'AS-24', 'HONG KONG', 'OL72', '+8', '2734', '245', '65');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('DU', '375', 'OC-27', 'PHILIPPINES', 'PK04', '+8', '2946', '222', '42');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('HS', '387', 'AS-26', 'THAILAND', 'OK03', '+7', '4514', '247', '67');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('9M2', '299', 'AS-28', 'WEST MALAYSIA', 'OJ03', '+8', '5280', '236', '56');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('9V', '381', 'AS-28', 'SINGAPORE', 'OJ11', '+8', '5299', '233', '53');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('YB', '327', 'OC-28', 'INDONESIA', 'OI33', '+7', '5745', '222', '42');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('VU', '324', 'AS-22', 'INDIA', 'MK82', '+5.5', '6680', '264', '84');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('KH2', '103', 'OC-27', 'GUAM', 'QK23', '+10', '2519', '165', '345');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('KH6', '110', 'OC-31', 'HAWAII', 'BL11', '-10', '6336', '86', '266');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('KL7', '006', 'NA-01', 'ALASKA', 'BP51', '-9', '5662', '36', '216');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('K', '291', 'NA-05', 'UNITED STATES OF AMERICA', 'FN20', '-5', '10877', '25', '205');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('VE', '001', 'NA-05', 'CANADA', 'FN25', '-5', '10383', '23', '203');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('XE', '050', 'NA-06', 'MEXICO', 'EK09', '-6', '11374', '55', '235');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('HK', '116', 'SA-09', 'COLOMBIA', 'FJ24', '-5', '14328', '46', '226');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('OA', '136', 'SA-10', 'PERU', 'FH17', '-5', '15594', '64', '244');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('PY', '108', 'SA-11', 'BRAZIL', 'GG66', '-3', '18561', '25', '205');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('CE', '112', 'SA-12', 'CHILE', 'FF46', '-4', '17268', '94', '274');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('LU', '100', 'SA-13', 'ARGENTINA', 'GF05', '-3', '18374', '91', '271');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('G', '223', 'EU-14', 'ENGLAND', 'IO91', '0', '9585', '336', '156');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('EI', '245', 'EU-14', 'IRELAND', 'IO63', '0', '9591', '341', '161');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('F', '227', 'EU-14', 'FRANCE', 'JN18', '+1', '9709', '333', '153');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('ON', '209', 'EU-14', 'BELGIUM', 'JO20', '+1', '9444', '333', '153');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('PA', '263', 'EU-14', 'NETHERLANDS', 'JO22', '+1', '9264', '334', '154');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('DL', '230', 'EU-14', 'FEDERAL REPUBLIC OF GERMANY', 'JO62', '+1', '8923', '330', '150');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('HB', '287', 'EU-14', 'SWITZERLAND', 'JN47', '+1', '9532', '329', '149');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('EA', '281', 'EU-14', 'SPAIN', 'IN80', '+1', '10714', '332', '152');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('EA8', '029', 'AF-33', 'CANARY ISLANDS', 'IL18', '0', '12467', '337', '157');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('CT', '272', 'EU-14', 'PORTUGAL', 'IM58', '0', '11153', '335', '155');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('I', '248', 'EU-15', 'ITALY', 'JN61', '+1', '9839', '323', '143');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('OE', '206', 'EU-15', 'AUSTRIA', 'JN88', '+1', '9054', '325', '145');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('OK', '503', 'EU-15', 'CZECH REPUBLIC', 'JO70', '+1', '8993', '328', '148');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('SP', '269', 'EU-15', 'POLAND', 'JO91', '+1', '8718', '327', '147');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('OZ', '221', 'EU-14', 'DENMARK', 'JO65', '+1', '8676', '332', '152');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('SM', '284', 'EU-14', 'SWEDEN', 'JO99', '+1', '8108', '333', '153');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('LA', '266', 'EU-14', 'NORWAY', 'JO59', '+1', '8424', '336', '156');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('OH', '224', 'EU-15', 'FINLAND', 'KP20', '+2', '7781', '331', '151');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('UR', '288', 'EU-16', 'UKRAINE', 'KO50', '+2', '8146', '321', '141');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('YO', '275', 'EU-20', 'ROMANIA', 'KN34', '+2', '8793', '318', '138');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('SV', '236', 'EU-20', 'GREECE', 'KM17', '+2', '9559', '314', '134');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('TA', '390', 'AS-20', 'TURKEY', 'KN40', '+3', '8949', '314', '134');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('4X', '336', 'AS-20', 'ISRAEL', 'KM72', '+2', '9075', '304', '124');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('A6', '391', 'AS-21', 'UNITED ARAB EMIRATES', 'LL75', '+4', '7886', '288', '108');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('UA', '054', 'EU-16', 'EUROPEAN RUSSIA', 'KO85', '+3', '7506', '323', '143');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('UA9', '015', 'AS-17', 'ASIATIC RUSSIA', 'NO14', '+7', '4727', '315', '135');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('SU', '478', 'AF-34', 'EGYPT', 'KL30', '+2', '10532', '299', '119');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('5N', '450', 'AF-35', 'NIGERIA', 'JJ16', '+1', '13463', '306', '126');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('ZS', '462', 'AF-38', 'SOUTH AFRICA', 'KG33', '+2', '13582', '259', '79');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('3Y/B', '024', 'AF-38', 'BOUVET', 'JD15', '0', '16054', '224', '44');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('VK', '150', 'OC-30', 'AUSTRALIA', 'QF56', '+10', '7773', '169', '349');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('ZL', '170', 'OC-32', 'NEW ZEALAND', 'RF70', '+12', '9120', '153', '333');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('E5/S', '234', 'OC-32', 'SOUTH COOK ISLANDS', 'BG08', '-10', '9095', '124', '304');
INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP) VALUES ('FO', '175', 'OC-32', 'FRENCH POLYNESIA', 'BH52', '-10', '9591', '115', '295');
-- 未交信（バンド・モードの欄は ' ' = 未交信）
UPDATE HAMCAN SET MIX = ' ', SSB = ' ', CW = ' ', RTTY = ' ', SATE = ' ', F160 = ' ', F80 = ' ', F40 = ' ', F30 = ' ', F20 = ' ', F17 = ' ', F15 = ' ', F12 = ' ', F10 = ' ', F06 = ' ', F02 = ' ';
UPDATE HAMCAN SET C_19 = '', R_19 = '', C_80 = '', S_80 = '', R_80 = '', C_40 = '', S_40 = '', R_40 = '', C_30 = '', R_30 = '', C_20 = '', S_20 = '', R_20 = '', C_17 = '', S_17 = '', R_17 = '', C_15 = '', S_15 = '', R_15 = '', C_12 = '', S_12 = '', R_12 = '', C_10 = '', S_10 = '', R_10 = '', F_10 = '', C_06 = '', S_06 = '', R_06 = '', F_06 = '', SA_02 = '', Poto = '', YOBI = '', MEMO1 = '';

-- プリフィックス（OldPRE）からＤＸＣＣ（NWPRE = HAMCAN の PRE、DXCCno）を引く表
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JA', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JE', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JF', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JG', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JH', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JI', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JJ', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JK', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JL', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JM', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JN', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JO', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JP', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JQ', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JR', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JS', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('7J', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('7K', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('7L', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('7M', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('7N', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('8J', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('8N', 'JA', '339', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JD1', 'JD1/O', '192', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('JD1M', 'JD1/M', '177', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('HL', 'HL', '137', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DS', 'HL', '137', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DT', 'HL', '137', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('6K', 'HL', '137', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('6L', 'HL', '137', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('P5', 'P5', '344', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BY', 'BY', '318', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BA', 'BY', '318', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BD', 'BY', '318', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BG', 'BY', '318', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BH', 'BY', '318', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BI', 'BY', '318', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BV', 'BV', '386', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BM', 'BV', '386', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BN', 'BV', '386', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BU', 'BV', '386', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BW', 'BV', '386', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('BX', 'BV', '386', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VR2', 'VR', '321', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DU', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DV', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DW', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DX', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DY', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DZ', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4D', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4E', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4F', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4G', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4H', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4I', 'DU', '375', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('HS', 'HS', '387', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('E2', 'HS', '387', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('9M2', '9M2', '299', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('9W2', '9M2', '299', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('9V', '9V', '381', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('S6', '9V', '381', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YB', 'YB', '327', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YC', 'YB', '327', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YD', 'YB', '327', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YE', 'YB', '327', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YF', 'YB', '327', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YG', 'YB', '327', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YH', 'YB', '327', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VU', 'VU', '324', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AT', 'VU', '324', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AU', 'VU', '324', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('KH2', 'KH2', '103', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AH2', 'KH2', '103', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('NH2', 'KH2', '103', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('WH2', 'KH2', '103', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('KH6', 'KH6', '110', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AH6', 'KH6', '110', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('NH6', 'KH6', '110', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('WH6', 'KH6', '110', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('KH7', 'KH6', '110', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('KL7', 'KL7', '006', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AL7', 'KL7', '006', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('NL7', 'KL7', '006', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('WL7', 'KL7', '006', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('K', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('W', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('N', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AA', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AB', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AC', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AD', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AE', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AF', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AG', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AI', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AJ', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AK', 'K', '291', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VE', 'VE', '001', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VA', 'VE', '001', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VO', 'VE', '001', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VY', 'VE', '001', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('XE', 'XE', '050', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('XF', 'XE', '050', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4A', 'XE', '050', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('6D', 'XE', '050', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('HK', 'HK', '116', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('HJ', 'HK', '116', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('5J', 'HK', '116', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('5K', 'HK', '116', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OA', 'OA', '136', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OB', 'OA', '136', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OC', 'OA', '136', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4T', 'OA', '136', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PY', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PP', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PQ', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PR', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PS', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PT', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PU', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PV', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PW', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PX', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZV', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZW', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZX', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZY', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZZ', 'PY', '108', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CE', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CA', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CB', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CC', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CD', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('XQ', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('XR', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('3G', 'CE', '112', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LU', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LO', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LP', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LQ', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LR', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LS', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LT', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LV', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LW', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AY', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AZ', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L2', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L3', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L4', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L5', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L6', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L7', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L8', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('L9', 'LU', '100', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('G', 'G', '223', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('M', 'G', '223', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('2E', 'G', '223', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EI', 'EI', '245', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EJ', 'EI', '245', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('F', 'F', '227', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ON', 'ON', '209', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OO', 'ON', '209', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OP', 'ON', '209', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OQ', 'ON', '209', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OR', 'ON', '209', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OS', 'ON', '209', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OT', 'ON', '209', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PA', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PB', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PC', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PD', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PE', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PF', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PG', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PH', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('PI', 'PA', '263', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DL', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DA', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DB', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DC', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DD', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DF', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DG', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DH', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DJ', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DK', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DM', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DO', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DP', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DQ', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('DR', 'DL', '230', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('HB', 'HB', '287', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('HE', 'HB', '287', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EA', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EB', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EC', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ED', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EE', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EF', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EG', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EH', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AM', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AN', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AO', 'EA', '281', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EA8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EB8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EC8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ED8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EE8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EF8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EG8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EH8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AM8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AN8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AO8', 'EA8', '029', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CT', 'CT', '272', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CQ', 'CT', '272', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CR', 'CT', '272', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('CS', 'CT', '272', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('I', 'I', '248', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OE', 'OE', '206', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OK', 'OK', '503', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OL', 'OK', '503', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SP', 'SP', '269', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SN', 'SP', '269', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SO', 'SP', '269', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SQ', 'SP', '269', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SR', 'SP', '269', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('3Z', 'SP', '269', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('HF', 'SP', '269', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OZ', 'OZ', '221', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OU', 'OZ', '221', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OV', 'OZ', '221', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('5P', 'OZ', '221', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('5Q', 'OZ', '221', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SM', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SA', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SB', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SC', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SD', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SE', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SF', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SG', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SH', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SI', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SJ', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SK', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SL', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('7S', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('8S', 'SM', '284', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LA', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LB', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LC', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LD', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LE', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LF', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LG', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LH', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LI', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LJ', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LK', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LL', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LM', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('LN', 'LA', '266', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OH', 'OH', '224', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OF', 'OH', '224', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OG', 'OH', '224', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('OI', 'OH', '224', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UR', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('US', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UT', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UU', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UV', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UW', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UX', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UY', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UZ', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EM', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EN', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('EO', 'UR', '288', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YO', 'YO', '275', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YP', 'YO', '275', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YQ', 'YO', '275', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YR', 'YO', '275', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SV', 'SV', '236', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SW', 'SV', '236', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SX', 'SV', '236', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SY', 'SV', '236', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SZ', 'SV', '236', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('J4', 'SV', '236', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('TA', 'TA', '390', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('TB', 'TA', '390', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('TC', 'TA', '390', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('YM', 'TA', '390', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4X', '4X', '336', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('4Z', '4X', '336', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('A6', 'A6', '391', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UA', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UB', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UC', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UD', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UE', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UF', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UG', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UH', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UI', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('R', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RA', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RK', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RN', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RU', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RV', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RW', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RX', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RZ', 'UA', '054', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UA9', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UA0', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RA9', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RA0', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('R9', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('R0', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RK9', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RK0', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RW9', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RW0', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RZ9', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('RZ0', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UB9', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('UB0', 'UA9', '015', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SU', 'SU', '478', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('SS', 'SU', '478', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('6A', 'SU', '478', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('6B', 'SU', '478', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('5N', '5N', '450', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('5O', '5N', '450', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZS', 'ZS', '462', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZR', 'ZS', '462', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZT', 'ZS', '462', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZU', 'ZS', '462', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('3Y', '3Y/B', '024', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VK', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('AX', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VH', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VI', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VJ', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VL', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VM', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('VN', 'VK', '150', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZL', 'ZL', '170', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZK', 'ZL', '170', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('ZM', 'ZL', '170', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('E5', 'E5/S', '234', '');
INSERT INTO HAMXC (OldPRE, NWPRE, DXCCno, Date) VALUES ('FO', 'FO', '175', '');
