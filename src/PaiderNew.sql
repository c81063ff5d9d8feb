-- PaiderNew: the database BankPaider works on (connection string PaiderNewConnectionString).
-- Run it in an empty database. It creates the tables PaiderNewDataSet declares, the trigger that
-- removes a slip layout's items with its header, and the code lists the program reads but no screen
-- writes (PAIDKUBUN, PAIDKOMOKU). Banks, branches, payees, accounts and users are entered on the screens.

CREATE TABLE PAIDPASSWORD (
    UserID decimal(6, 0) NOT NULL,
    Password varchar(10) NOT NULL,
    UserName varchar(20) NULL,
    CONSTRAINT PK_PAIDPASSWORD PRIMARY KEY (UserID)
)
GO

CREATE TABLE PAIDJISYA (
    RowNo decimal(1, 0) NOT NULL,
    JName varchar(40) NOT NULL,
    JKana varchar(40) NOT NULL,
    Ubin varchar(10) NULL,
    Jyusyo varchar(256) NULL,
    Tel varchar(20) NULL,
    Fax varchar(20) NULL,
    ZHasu decimal(1, 0) NULL,
    Hik_Kin decimal(6, 0) NULL,
    Hik_Code decimal(1, 0) NULL,
    K1_Kin decimal(9, 0) NULL,
    K1_Code decimal(1, 0) NULL,
    K2_Kin decimal(6, 0) NULL,
    K2_Code decimal(1, 0) NULL,
    K3_Kin decimal(6, 0) NULL,
    K3_Code decimal(1, 0) NULL,
    K1_DokoDoten decimal(5, 0) NULL,
    K1_DokoTaten decimal(5, 0) NULL,
    K1_Tako decimal(5, 0) NULL,
    K2_DokoDoten decimal(5, 0) NULL,
    K2_DokoTaten decimal(5, 0) NULL,
    K2_Tako decimal(5, 0) NULL,
    K3_DokoDoten decimal(5, 0) NULL,
    K3_DokoTaten decimal(5, 0) NULL,
    K3_Tako decimal(5, 0) NULL,
    CONSTRAINT PK_PAIDJISYA PRIMARY KEY (RowNo)
)
GO

CREATE TABLE PAIDKUBUN (
    Kubun decimal(2, 0) NOT NULL,
    Code decimal(2, 0) NOT NULL,
    Name varchar(64) NULL,
    CONSTRAINT PK_PAIDKUBUN PRIMARY KEY (Kubun, Code)
)
GO

CREATE TABLE PAIDKOMOKU (
    Code decimal(4, 0) NOT NULL,
    Kubun decimal(1, 0) NULL,
    Name varchar(64) NULL,
    Tables varchar(32) NULL,
    Field varchar(32) NULL,
    CONSTRAINT PK_PAIDKOMOKU PRIMARY KEY (Code)
)
GO

CREATE TABLE PAIDKIKAN (
    Code decimal(2, 0) NOT NULL,
    Kana varchar(32) NULL,
    Name varchar(32) NULL,
    RKana varchar(8) NULL,
    RName varchar(8) NULL,
    RCode decimal(1, 0) NULL,
    CONSTRAINT PK_PAIDKIKAN PRIMARY KEY (Code)
)
GO

CREATE TABLE PAIDYOKIN (
    Code decimal(2, 0) NOT NULL,
    Kana varchar(32) NULL,
    Name varchar(32) NULL,
    RKana varchar(8) NULL,
    RName varchar(8) NULL,
    RCode decimal(1, 0) NULL,
    CONSTRAINT PK_PAIDYOKIN PRIMARY KEY (Code)
)
GO

CREATE TABLE PAIDGINKO (
    Code decimal(4, 0) NOT NULL,
    Kana varchar(20) NULL,
    Name varchar(20) NULL,
    Ryaku decimal(2, 0) NULL,
    CONSTRAINT PK_PAIDGINKO PRIMARY KEY (Code)
)
GO

CREATE TABLE PAIDSITEN (
    BkCode decimal(4, 0) NOT NULL,
    Code decimal(4, 0) NOT NULL,
    Kana varchar(20) NULL,
    Name varchar(20) NULL,
    CONSTRAINT PK_PAIDSITEN PRIMARY KEY (BkCode, Code)
)
GO

CREATE TABLE PAIDTORI (
    Code decimal(2, 0) NOT NULL,
    Kana varchar(64) NOT NULL,
    Name varchar(64) NOT NULL,
    Ubin varchar(10) NULL,
    Jyusyo varchar(256) NULL,
    Tel varchar(20) NULL,
    Fax varchar(20) NULL,
    BK_Code decimal(4, 0) NOT NULL,
    BL_Code decimal(4, 0) NOT NULL,
    Y_Code decimal(1, 0) NOT NULL,
    KozaNo decimal(8, 0) NOT NULL,
    KozaKana varchar(64) NOT NULL,
    KozaName varchar(64) NOT NULL,
    FD_Umu decimal(1, 0) NOT NULL,
    FD_CpCode varchar(10) NULL,
    FD_FileName varchar(32) NULL,
    FD_FolderName varchar(256) NULL,
    FX_Umu decimal(1, 0) NOT NULL,
    FX_CpCode varchar(10) NULL,
    FX_TelNo varchar(20) NULL,
    FX_SendMax decimal(4, 0) NULL,
    FX_TubanMax decimal(4, 0) NULL,
    FX_SgTrkMax decimal(4, 0) NULL,
    FX_KyTrkMax decimal(4, 0) NULL,
    FX_StartTime datetime NULL,
    FX_EndTime datetime NULL,
    FX_SndMaxOneCal decimal(2, 0) NULL,
    Hik_Kin decimal(5, 0) NULL,
    Hik_Code decimal(1, 0) NULL,
    K1_Kin decimal(5, 0) NULL,
    K1_Code decimal(1, 0) NULL,
    K2_Kin decimal(5, 0) NULL,
    K2_Code decimal(1, 0) NULL,
    K3_Kin decimal(5, 0) NULL,
    K3_Code decimal(1, 0) NULL,
    FD_K1_DokoDoten decimal(5, 0) NULL,
    FD_K1_DokoTaten decimal(5, 0) NULL,
    FD_K1_Tako decimal(5, 0) NULL,
    FD_K2_DokoDoten decimal(5, 0) NULL,
    FD_K2_DokoTaten decimal(5, 0) NULL,
    FD_K2_Tako decimal(5, 0) NULL,
    FD_K3_DokoDoten decimal(5, 0) NULL,
    FD_K3_DokoTaten decimal(5, 0) NULL,
    FD_K3_Tako decimal(5, 0) NULL,
    FAX_K1_DokoDoten decimal(5, 0) NULL,
    FAX_K1_DokoTaten decimal(5, 0) NULL,
    FAX_K1_Tako decimal(5, 0) NULL,
    FAX_K2_DokoDoten decimal(5, 0) NULL,
    FAX_K2_DokoTaten decimal(5, 0) NULL,
    FAX_K2_Tako decimal(5, 0) NULL,
    FAX_K3_DokoDoten decimal(5, 0) NULL,
    FAX_K3_DokoTaten decimal(5, 0) NULL,
    FAX_K3_Tako decimal(5, 0) NULL,
    PA_K1_DokoDoten decimal(5, 0) NULL,
    PA_K1_DokoTaten decimal(5, 0) NULL,
    PA_K1_Tako decimal(5, 0) NULL,
    PA_K2_DokoDoten decimal(5, 0) NULL,
    PA_K2_DokoTaten decimal(5, 0) NULL,
    PA_K2_Tako decimal(5, 0) NULL,
    PA_K3_DokoDoten decimal(5, 0) NULL,
    PA_K3_DokoTaten decimal(5, 0) NULL,
    PA_K3_Tako decimal(5, 0) NULL,
    DataLeng decimal(1, 0) NULL,
    CrLfUmu decimal(1, 0) NULL,
    EofUmu decimal(1, 0) NULL,
    CONSTRAINT PK_PAIDTORI PRIMARY KEY (Code)
)
GO

CREATE TABLE PAIDFURI (
    Kubun decimal(1, 0) NOT NULL,
    Code decimal(6, 0) NOT NULL,
    Kana varchar(64) NOT NULL,
    Name varchar(64) NOT NULL,
    Ubin varchar(10) NULL,
    Jyusyo varchar(256) NULL,
    Tel varchar(20) NULL,
    Fax varchar(20) NULL,
    BK_Code decimal(4, 0) NOT NULL,
    BL_Code decimal(4, 0) NOT NULL,
    Y_Code decimal(1, 0) NOT NULL,
    KozaNo decimal(8, 0) NOT NULL,
    KozaKana varchar(64) NOT NULL,
    KozaName varchar(64) NOT NULL,
    KojyoKbn decimal(1, 0) NOT NULL,
    KojyoKin decimal(5, 0) NULL,
    CONSTRAINT PK_PAIDFURI PRIMARY KEY (Kubun, Code)
)
GO

CREATE TABLE PAIDTRKHEAD (
    Code decimal(4, 0) NOT NULL,
    TbCode decimal(2, 0) NOT NULL,
    SbCode decimal(1, 0) NOT NULL,
    SbName varchar(8) NULL,
    BtCode decimal(1, 0) NOT NULL,
    BtName varchar(8) NULL,
    YosiName varchar(64) NULL,
    CONSTRAINT PK_PAIDTRKHEAD PRIMARY KEY (Code)
)
GO

CREATE TABLE PAIDTRKMEISAI (
    Code decimal(4, 0) NOT NULL,
    Gyo decimal(5, 0) NOT NULL,
    G_Code decimal(5, 0) NULL,
    F_Kubun decimal(1, 0) NULL,
    F_Code decimal(6, 0) NULL,
    CONSTRAINT PK_PAIDTRKMEISAI PRIMARY KEY (Code, Gyo)
)
GO

CREATE TABLE PAIDYOSIHEAD (
    Code decimal(4, 0) NOT NULL,
    TbCode decimal(2, 0) NOT NULL,
    SbCode decimal(1, 0) NOT NULL,
    SbName varchar(8) NULL,
    BtCode decimal(1, 0) NOT NULL,
    BtName varchar(8) NULL,
    ToCode decimal(1, 0) NOT NULL,
    ToName varchar(8) NULL,
    YosiName varchar(64) NULL,
    Mei_Gyo decimal(3, 0) NULL,
    Mei_Ret decimal(3, 0) NULL,
    Mei_Sosu decimal(5, 0) NULL,
    Mh_TatKan decimal(7, 2) NULL,
    Mh_YokKan decimal(7, 2) NULL,
    Mh_Colps decimal(1, 0) NULL,
    YosiSize decimal(2, 0) NULL,
    YosiLeioutFile varchar(256) NULL,
    Ks_Doko decimal(1, 0) NULL,
    Ks_Ginko decimal(1, 0) NULL,
    Ks_Sinkin decimal(1, 0) NULL,
    Ks_Sinso decimal(1, 0) NULL,
    Ks_Nokyo decimal(1, 0) NULL,
    Ks_Sonta decimal(1, 0) NULL,
    SndTaniKbn decimal(1, 0) NULL,
    SndGyoKbn decimal(1, 0) NULL,
    CONSTRAINT PK_PAIDYOSIHEAD PRIMARY KEY (Code)
)
GO

CREATE TABLE PAIDYOSIMEISAI (
    Code decimal(4, 0) NOT NULL,
    Gyo decimal(5, 0) NOT NULL,
    YosiLayoutKbn decimal(1, 0) NULL,
    I_Code decimal(4, 0) NULL,
    Cl_Colps decimal(1, 0) NULL,
    Ws_Top decimal(7, 2) NULL,
    Ws_Left decimal(7, 2) NULL,
    Ws_Height decimal(7, 2) NULL,
    Ws_Width decimal(7, 2) NULL,
    Rp_Kaisu decimal(3, 0) NULL,
    Rp_Kan decimal(7, 2) NULL,
    Fn_Name varchar(64) NULL,
    Fn_Size decimal(5, 2) NULL,
    Allign decimal(1, 0) NULL,
    PageKubn decimal(1, 0) NULL,
    WakuKbn decimal(1, 0) NULL,
    VertAllign decimal(1, 0) NULL,
    CONSTRAINT PK_PAIDYOSIMEISAI PRIMARY KEY (Code, Gyo)
)
GO

CREATE TABLE PAIDHEAD (
    Kubn decimal(1, 0) NOT NULL,
    Ban decimal(8, 0) NOT NULL,
    IraiDay datetime NULL,
    PayDay datetime NOT NULL,
    SbCode decimal(1, 0) NOT NULL,
    SbName varchar(8) NULL,
    BtCode decimal(1, 0) NOT NULL,
    BtName varchar(8) NULL,
    ToCode decimal(1, 0) NOT NULL,
    ToName varchar(8) NULL,
    TbCode decimal(2, 0) NOT NULL,
    TbkCode decimal(4, 0) NULL,
    TbkKana varchar(32) NULL,
    TbkName varchar(32) NULL,
    TbsCode decimal(4, 0) NULL,
    TbsKana varchar(32) NULL,
    TbsName varchar(32) NULL,
    TbyCode decimal(1, 0) NULL,
    TbyName varchar(8) NULL,
    TbKozaNo decimal(8, 0) NULL,
    TbKozaKana varchar(40) NULL,
    TbKozaName varchar(40) NULL,
    Tekiyo varchar(64) NULL,
    FuriKin decimal(12, 0) NULL,
    FuriSu decimal(9, 0) NULL,
    CONSTRAINT PK_PAIDHEAD PRIMARY KEY (Kubn, Ban)
)
GO

CREATE TABLE PAIDMEISAI (
    Kubn decimal(1, 0) NOT NULL,
    Ban decimal(8, 0) NOT NULL,
    Gyo decimal(5, 0) NOT NULL,
    BK_Code decimal(4, 0) NULL,
    BK_Kana varchar(20) NULL,
    BK_Name varchar(20) NULL,
    K_Code decimal(2, 0) NULL,
    K_Name varchar(8) NULL,
    BL_Code decimal(4, 0) NULL,
    BL_Kana varchar(20) NULL,
    BL_Name varchar(20) NULL,
    Y_Code decimal(1, 0) NULL,
    Y_Name varchar(8) NULL,
    KozaNo decimal(8, 0) NULL,
    S_Kubun decimal(1, 0) NULL,
    S_Code decimal(6, 0) NULL,
    G_Code decimal(5, 0) NULL,
    KozaKana varchar(64) NULL,
    KozaName varchar(64) NULL,
    SihaKin decimal(12, 0) NULL,
    KjFurKin decimal(12, 0) NULL,
    FuriKin decimal(12, 0) NULL,
    SihFurKin decimal(12, 0) NULL,
    S_State decimal(1, 0) NULL,
    Fg_Tourok decimal(1, 0) NULL,
    Fg_Saiso decimal(1, 0) NULL,
    Fg_Torikesi decimal(1, 0) NULL,
    SndBan decimal(8, 0) NULL,
    SndKaisu decimal(3, 0) NULL,
    SndDay datetime NULL,
    TuBan decimal(6, 0) NULL,
    TuGyo decimal(5, 0) NULL,
    CT_UkDay datetime NULL,
    CT_HnKaisu decimal(3, 0) NULL,
    CT_UkTime decimal(6, 0) NULL,
    CT_UkBango varchar(10) NULL,
    CT_Evidence varchar(32) NULL,
    CONSTRAINT PK_PAIDMEISAI PRIMARY KEY (Kubn, Ban, Gyo)
)
GO

CREATE TABLE PAIDSENDHEAD (
    SndBan decimal(8, 0) NOT NULL,
    SndKaisu decimal(3, 0) NOT NULL,
    SndDay datetime NOT NULL,
    TuBan decimal(6, 0) NOT NULL,
    Ban decimal(8, 0) NOT NULL,
    BtCode decimal(1, 0) NOT NULL,
    YosiCode decimal(4, 0) NULL,
    FuriKin decimal(12, 0) NULL,
    FuriKen decimal(9, 0) NULL,
    TorikumiDay datetime NULL,
    Gengo varchar(4) NULL,
    GenYear decimal(4, 0) NULL,
    GenMonth decimal(2, 0) NULL,
    GenDay decimal(2, 0) NULL,
    GenYobi varchar(4) NULL,
    IraiDay datetime NULL,
    IGengo varchar(4) NULL,
    IGenYear decimal(4, 0) NULL,
    IGenMonth decimal(2, 0) NULL,
    IGenDay decimal(2, 0) NULL,
    IGenYobi varchar(4) NULL,
    FX_CpCode varchar(10) NULL,
    TbCode decimal(2, 0) NULL,
    BK_Name varchar(20) NULL,
    BL_Name varchar(20) NULL,
    Y_Code decimal(1, 0) NULL,
    KozaNo decimal(8, 0) NULL,
    KozaKana varchar(64) NULL,
    KozaName varchar(64) NULL,
    Fg_Saiso decimal(1, 0) NULL,
    CONSTRAINT PK_PAIDSENDHEAD PRIMARY KEY (SndBan, SndKaisu, TuBan)
)
GO

CREATE TABLE PAIDSENDMEISAI (
    SndBan decimal(8, 0) NOT NULL,
    SndKaisu decimal(3, 0) NOT NULL,
    TuBan decimal(6, 0) NOT NULL,
    TuGyo decimal(5, 0) NOT NULL,
    BK_Kana varchar(20) NULL,
    BK_Name varchar(20) NULL,
    BL_Kana varchar(20) NULL,
    BL_Name varchar(20) NULL,
    YCode decimal(1, 0) NULL,
    KozaNo decimal(8, 0) NULL,
    KozaKana varchar(64) NULL,
    KozaName varchar(64) NULL,
    KCode decimal(1, 0) NULL,
    Fg_Tourok decimal(1, 0) NULL,
    Trk_Code decimal(5, 0) NULL,
    FuriKin decimal(12, 0) NULL,
    TkKubun decimal(1, 0) NULL,
    Fhoho decimal(1, 0) NULL,
    CONSTRAINT PK_PAIDSENDMEISAI PRIMARY KEY (SndBan, SndKaisu, TuBan, TuGyo)
)
GO

-- Deleting a slip layout (PAIDYOSIHEAD) deletes its items (PAIDYOSIMEISAI).
CREATE TRIGGER TR_PAIDYOSIHEAD_DELETE ON PAIDYOSIHEAD
AFTER DELETE
AS
    DELETE FROM PAIDYOSIMEISAI WHERE Code IN (SELECT Code FROM deleted);
GO

-- PAIDKUBUN: the code lists, one Kubun each (ENUM_KUBUN in CommonModule.vb).
-- 1 預金種目
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (1, 1, N'普通');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (1, 2, N'当座');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (1, 3, N'貯蓄');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (1, 9, N'その他');
-- 3 登録
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (3, 1, N'都度');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (3, 2, N'登録');
-- 4 種別区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (4, 1, N'普通');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (4, 2, N'給与');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (4, 3, N'賞与');
-- 6 媒体区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (6, 1, N'FAX');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (6, 2, N'FD');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (6, 3, N'紙');
-- 8 金融機関区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (8, 1, N'銀行');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (8, 2, N'信用金庫');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (8, 3, N'信用組合');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (8, 6, N'農協');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (8, 9, N'その他');
-- 9 処理区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (9, 1, N'一般');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (9, 2, N'社員');
-- 12 レイアウト区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (12, 1, N'ヘッダー');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (12, 2, N'明細');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (12, 3, N'フッター');
-- 14 項目位置
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (14, 1, N'後詰め');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (14, 2, N'前詰め');
-- 15 項目ページ
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (15, 1, N'全頁');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (15, 2, N'単頁');
-- 16 項目段
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (16, 1, N'上');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (16, 2, N'中');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (16, 3, N'下');
-- 17 フォント名
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (17, 1, N'ＭＳ ゴシック');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (17, 2, N'ＭＳ 明朝');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (17, 3, N'ＭＳ Ｐゴシック');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (17, 4, N'ＭＳ Ｐ明朝');
-- 18 枠区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (18, 1, N'一文字枠');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (18, 2, N'文字列');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (18, 3, N'□枠');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (18, 4, N'□枠（修正）');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (18, 5, N'○枠');
-- 19 送信ファイル区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (19, 1, N'銀行別');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (19, 2, N'口座別');
-- 20 送信ファイル分割区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (20, 0, N'分割しない');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (20, 1, N'行数で分割');
-- 21 支払区分
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (21, 1, N'未払');
INSERT INTO PAIDKUBUN (Kubun, Code, Name) VALUES (21, 2, N'支払済');
GO

-- PAIDKOMOKU: the items a slip layout can print. Tables/Field name where PaidFaxPrintReport reads the
-- value (CULC: computed, names as in CommonModule.vb); Kubun is the layout kind (PAIDKUBUN 12):
-- 1 header, 2 detail line, 3 footer. 1071-1073 split the company telephone number at its hyphens.
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1010, 1, N'依頼人名', 'PAIDJISYA', 'JName');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1020, 1, N'依頼人名（カナ）', 'PAIDJISYA', 'JKana');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1030, 1, N'郵便番号', 'PAIDJISYA', 'Ubin');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1040, 1, N'住所', 'PAIDJISYA', 'Jyusyo');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1070, 1, N'電話番号', 'PAIDJISYA', 'Tel');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1071, 1, N'電話番号（市外局番）', 'PAIDJISYA', 'Tel');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1072, 1, N'電話番号（市内局番）', 'PAIDJISYA', 'Tel');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1073, 1, N'電話番号（加入者番号）', 'PAIDJISYA', 'Tel');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (1080, 1, N'FAX番号', 'PAIDJISYA', 'Fax');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2020, 1, N'送信回数', 'PAIDSENDHEAD', 'SndKaisu');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2030, 1, N'通番', 'PAIDSENDHEAD', 'TuBan');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2040, 1, N'依頼人コード', 'PAIDSENDHEAD', 'FX_CpCode');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2051, 1, N'振込指定日（元号）', 'PAIDSENDHEAD', 'Gengo');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2052, 1, N'振込指定日（年）', 'PAIDSENDHEAD', 'GenYear');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2053, 1, N'振込指定日（月）', 'PAIDSENDHEAD', 'GenMonth');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2054, 1, N'振込指定日（日）', 'PAIDSENDHEAD', 'GenDay');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2055, 1, N'振込指定日（曜日）', 'PAIDSENDHEAD', 'GenYobi');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2061, 1, N'依頼日（元号）', 'PAIDSENDHEAD', 'IGengo');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2062, 1, N'依頼日（年）', 'PAIDSENDHEAD', 'IGenYear');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2063, 1, N'依頼日（月）', 'PAIDSENDHEAD', 'IGenMonth');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2064, 1, N'依頼日（日）', 'PAIDSENDHEAD', 'IGenDay');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2065, 1, N'依頼日（曜日）', 'PAIDSENDHEAD', 'IGenYobi');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2070, 1, N'仕向銀行名', 'PAIDSENDHEAD', 'BK_Name');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2080, 1, N'仕向支店名', 'PAIDSENDHEAD', 'BL_Name');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2100, 3, N'合計件数', 'PAIDSENDHEAD', 'FuriKen');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (2110, 3, N'合計金額', 'PAIDSENDHEAD', 'FuriKin');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3010, 2, N'行番号', 'PAIDSENDMEISAI', 'TuGyo');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3020, 2, N'銀行名（カナ）', 'PAIDSENDMEISAI', 'BK_Kana');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3030, 2, N'銀行名', 'PAIDSENDMEISAI', 'BK_Name');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3040, 2, N'支店名（カナ）', 'PAIDSENDMEISAI', 'BL_Kana');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3050, 2, N'支店名', 'PAIDSENDMEISAI', 'BL_Name');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3060, 2, N'預金種目コード', 'PAIDSENDMEISAI', 'YCode');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3070, 2, N'口座番号', 'PAIDSENDMEISAI', 'KozaNo');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3080, 2, N'受取人名（カナ）', 'PAIDSENDMEISAI', 'KozaKana');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3090, 2, N'受取人名', 'PAIDSENDMEISAI', 'KozaName');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3100, 2, N'振込金額', 'PAIDSENDMEISAI', 'FuriKin');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (3110, 2, N'登録コード', 'PAIDSENDMEISAI', 'Trk_Code');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (4010, 2, N'支払対象金額', 'PAIDMEISAI', 'SihaKin');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (4020, 2, N'控除振込料', 'PAIDMEISAI', 'KjFurKin');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (4030, 2, N'支払振込料', 'PAIDMEISAI', 'SihFurKin');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (4040, 2, N'社内コード', 'PAIDMEISAI', 'S_Code');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (4050, 2, N'金融機関種別名', 'PAIDMEISAI', 'K_Name');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (4060, 2, N'預金種目名', 'PAIDMEISAI', 'Y_Name');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5010, 1, N'総頁数', 'CULC', 'GOKEI_PAGE');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5020, 1, N'頁', 'CULC', 'NOW_PAGE');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5030, 3, N'頁計件数', 'CULC', 'S_FURIKEN');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5040, 3, N'頁計金額', 'CULC', 'S_FURIKIN');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5110, 2, N'預金種目（普通）', 'CULC', 'YOKIN_FUTU');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5120, 2, N'預金種目（当座）', 'CULC', 'YOKIN_TOZA');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5130, 2, N'預金種目（貯蓄）', 'CULC', 'YOKIN_TYOTIK');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5140, 2, N'預金種目（その他）', 'CULC', 'YOKIN_OTHER');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5210, 2, N'金融機関（同行）', 'CULC', 'SYUBET_DOKO');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5220, 2, N'金融機関（銀行）', 'CULC', 'SYUBET_BANK');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5230, 2, N'金融機関（信用金庫）', 'CULC', 'SYUBET_SINKIN');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5240, 2, N'金融機関（信用組合）', 'CULC', 'SYUBET_SINSO');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5250, 2, N'金融機関（農協）', 'CULC', 'SYUBET_NOKYO');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5260, 2, N'金融機関（その他）', 'CULC', 'SYUBET_OTHER');
INSERT INTO PAIDKOMOKU (Code, Kubun, Name, Tables, Field) VALUES (5310, 2, N'振込方法（電信）', 'CULC', 'FHOHO_DENSIN');
GO
