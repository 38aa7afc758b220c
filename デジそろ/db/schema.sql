-- The program's database: the tables, columns and keys its code uses (MariaDB, sql_mode 'MSSQL').
-- Tables written by INSERTs without a column list keep the column order those INSERTs give.
SET sql_mode = 'MSSQL';

CREATE TABLE [ｽｸｰﾙﾏｽﾀｰ] (
    SCH_Id       VARCHAR(50)  NOT NULL PRIMARY KEY,
    SCH_Hid      VARCHAR(50)  NOT NULL,
    SCH_Name     VARCHAR(100) NOT NULL DEFAULT '',
    SCH_Password VARCHAR(50)  NOT NULL
);

CREATE TABLE [ﾕｰｻﾞｰﾏｽﾀｰ] (
    USE_Hid      VARCHAR(50)  NOT NULL,
    USE_Sid      VARCHAR(50)  NOT NULL,
    USE_Id       VARCHAR(50)  NOT NULL,
    USE_Password VARCHAR(50)  NOT NULL,
    USE_Name     VARCHAR(100) NOT NULL DEFAULT '',
    USE_Birthday DATE         NOT NULL,
    USE_Kbn      INT          NOT NULL DEFAULT 0,
    USE_KFlg     INT          NOT NULL DEFAULT 0,
    PRIMARY KEY (USE_Hid, USE_Sid, USE_Id)
);

CREATE TABLE [管理ﾌｧｲﾙ] (
    KAN_No          INT           NOT NULL PRIMARY KEY,
    KAN_Version1    VARCHAR(20)   NOT NULL DEFAULT '',
    KAN_Version2    VARCHAR(20)   NOT NULL DEFAULT '',
    KAN_Version3    VARCHAR(20)   NOT NULL DEFAULT '',
    KAN_AppURL1     VARCHAR(500)  NOT NULL DEFAULT '',
    KAN_AppURL2     VARCHAR(500)  NOT NULL DEFAULT '',
    KAN_AppURL3     VARCHAR(500)  NOT NULL DEFAULT '',
    KAN_Maintenance VARCHAR(1000) NOT NULL DEFAULT ''
);

CREATE TABLE [登録ﾃﾞｰﾀ] (
    KTO_No       INT         NOT NULL AUTO_INCREMENT PRIMARY KEY,
    KTO_Sid      VARCHAR(50) NOT NULL,
    KTO_Id       VARCHAR(50) NOT NULL,
    KTO_NKTYmd   DATE        NOT NULL,
    KTO_Kbn      INT         NOT NULL DEFAULT 0,
    KTO_Cnt      INT         NOT NULL DEFAULT 1,
    KTO_LoginYmd DATE        NULL
);

-- Log_Insert gives no column list.
CREATE TABLE [Log明細ﾃﾞｰﾀ] (
    LOG_Sid   VARCHAR(50)   NOT NULL,
    LOG_Uid   VARCHAR(50)   NOT NULL,
    LOG_Ymd   DATE          NOT NULL,
    LOG_Stime DATETIME      NOT NULL,
    LOG_Kbn   INT           NOT NULL DEFAULT 0,
    LOG_Lv    INT           NOT NULL DEFAULT 0,
    LOG_Ccd   INT           NOT NULL DEFAULT 0,
    LOG_Sccd  INT           NOT NULL DEFAULT 0,
    LOG_Time  DATETIME      NOT NULL,
    LOG_Akbn  INT           NOT NULL DEFAULT 0,
    LOG_Atime DECIMAL(12,2) NOT NULL DEFAULT 0,
    LOG_Data  VARCHAR(2000) NOT NULL DEFAULT '',
    LOG_Ote   INT           NOT NULL DEFAULT 0,
    LOG_No    INT           NOT NULL DEFAULT 0,
    LOG_Mon   VARCHAR(2000) NOT NULL DEFAULT '',
    LOG_Guid  VARCHAR(36)   NOT NULL,
    PRIMARY KEY (LOG_Guid, LOG_No)
);

-- One row per session (sessions are told apart by their start time).
CREATE VIEW V_Log集計 AS
    SELECT LOG_Sid AS E_Sid, LOG_Uid AS E_Uid, LOG_Ymd AS E_Ymd, LOG_Stime AS E_Stime, MAX(LOG_Time) AS E_Time
    FROM [Log明細ﾃﾞｰﾀ]
    GROUP BY LOG_Sid, LOG_Uid, LOG_Ymd, LOG_Stime;

-- 研修Log_Insert gives no column list.
CREATE TABLE [研修Logﾃﾞｰﾀ] (
    KLO_Sid   VARCHAR(50) NOT NULL,
    KLO_Ymd   DATE        NOT NULL,
    KLO_Ccnt  INT         NOT NULL DEFAULT 0,
    KLO_Stime DATETIME    NOT NULL,
    KLO_Time  DATETIME    NOT NULL,
    KLO_Guid  VARCHAR(36) NOT NULL,
    PRIMARY KEY (KLO_Sid, KLO_Stime, KLO_Guid)
);

CREATE TABLE [ｺﾒﾝﾄﾃﾞｰﾀ] (
    COM_Sid   VARCHAR(50)   NOT NULL,
    COM_Uid   VARCHAR(50)   NOT NULL,
    COM_Stime DATETIME      NOT NULL,
    COM_Data1 VARCHAR(1000) NOT NULL DEFAULT '',
    COM_Data2 VARCHAR(1000) NOT NULL DEFAULT '',
    COM_Data3 VARCHAR(1000) NOT NULL DEFAULT '',
    PRIMARY KEY (COM_Sid, COM_Uid, COM_Stime)
);

CREATE TABLE [演習ﾏｽﾀｰ] (
    ENS_Cd         INT           NOT NULL,
    ENS_Contentscd INT           NOT NULL,
    ENS_Gyo        INT           NOT NULL,
    ENS_Name       VARCHAR(100)  NOT NULL DEFAULT '',
    ENS_Cname      VARCHAR(100)  NOT NULL DEFAULT '',
    ENS_Title      VARCHAR(200)  NOT NULL DEFAULT '',
    ENS_Mcnt       INT           NOT NULL DEFAULT 0,
    ENS_Kbn        INT           NOT NULL DEFAULT 0,
    ENS_Soroban    BIGINT        NOT NULL DEFAULT 0,
    ENS_Css        INT           NOT NULL DEFAULT 0,
    ENS_CSoroban   BIGINT        NOT NULL DEFAULT 0,
    ENS_SGcd       INT           NOT NULL DEFAULT 0,
    ENS_Gcd        INT           NOT NULL DEFAULT 0,
    ENS_R          VARCHAR(2000) NOT NULL DEFAULT '',
    ENS_Hkbn       INT           NOT NULL DEFAULT 0,
    ENS_Repeat     INT           NOT NULL DEFAULT 0,
    ENS_Mon        VARCHAR(500)  NOT NULL DEFAULT '',
    PRIMARY KEY (ENS_Cd, ENS_Contentscd, ENS_Gyo)
);

CREATE TABLE [演習問題ﾏｽﾀｰ] (
    ENM_Cd         INT          NOT NULL,
    ENM_Contentscd INT          NOT NULL,
    ENM_Gyo        INT          NOT NULL,
    ENM_No         INT          NOT NULL,
    ENM_Nai        VARCHAR(500) NOT NULL,
    ENM_Font       VARCHAR(50)  NOT NULL DEFAULT '',
    PRIMARY KEY (ENM_Cd, ENM_Contentscd, ENM_Gyo, ENM_No)
);

-- fそろばんデータ作成 gives no column list.
CREATE TABLE [演習そろばんﾏｽﾀｰ] (
    ESM_Cd         INT    NOT NULL,
    ENM_Contentscd INT    NOT NULL,
    ENM_Gyo        INT    NOT NULL,
    ENM_No         INT    NOT NULL,
    ENM_Ren        INT    NOT NULL,
    ESM_Kbn        INT    NOT NULL DEFAULT 0,
    ESM_I          INT    NOT NULL DEFAULT 0,
    ESM_Su         BIGINT NOT NULL DEFAULT 0,
    ESM_Bsu        BIGINT NOT NULL DEFAULT 0,
    ESM_Gcd        INT    NOT NULL DEFAULT 0,
    ESM_Ykbn       INT    NOT NULL DEFAULT 0,
    ESM_Yi         INT    NOT NULL DEFAULT 0,
    ESM_Ysu        INT    NOT NULL DEFAULT 0,
    ESM_Wait       INT    NOT NULL DEFAULT 0,
    ESM_Wav        INT    NOT NULL DEFAULT 0,
    PRIMARY KEY (ESM_Cd, ENM_Contentscd, ENM_Gyo, ENM_No, ENM_Ren)
);

CREATE TABLE [演習進捗ﾃﾞｰﾀ] (
    END_Hid        VARCHAR(50) NOT NULL,
    END_Sid        VARCHAR(50) NOT NULL,
    END_Uid        VARCHAR(50) NOT NULL,
    END_Ecd        INT         NOT NULL,
    END_Contentscd INT         NOT NULL,
    END_Mkbn       INT         NOT NULL DEFAULT 0,
    END_Okbn       INT         NOT NULL DEFAULT 0,
    END_Mcnt       INT         NOT NULL DEFAULT 0,
    PRIMARY KEY (END_Hid, END_Sid, END_Uid, END_Ecd, END_Contentscd)
);

CREATE TABLE [D演習進捗ﾃﾞｰﾀ] LIKE [演習進捗ﾃﾞｰﾀ];
CREATE TABLE [t演習進捗] LIKE [演習進捗ﾃﾞｰﾀ];

CREATE TABLE [読上算ﾏｽﾀｰ] (
    YZA_Cd    INT          NOT NULL PRIMARY KEY,
    YZA_Jyun  INT          NOT NULL DEFAULT 0,
    YZA_Min   BIGINT       NOT NULL DEFAULT 0,
    YZA_Max   BIGINT       NOT NULL DEFAULT 0,
    YZA_Kuti  INT          NOT NULL DEFAULT 0,
    YZA_Speed DECIMAL(6,2) NOT NULL DEFAULT 0
);

CREATE TABLE [読上暗算ﾏｽﾀｰ] (
    YAN_Cd    INT          NOT NULL PRIMARY KEY,
    YAN_Jyun  INT          NOT NULL DEFAULT 0,
    YAN_Min   BIGINT       NOT NULL DEFAULT 0,
    YAN_Max   BIGINT       NOT NULL DEFAULT 0,
    YAN_Kuti  INT          NOT NULL DEFAULT 0,
    YAN_Speed DECIMAL(6,2) NOT NULL DEFAULT 0
);

CREATE TABLE [ﾌﾗｯｼｭ暗算ﾏｽﾀｰ] (
    FAN_Cd    INT          NOT NULL PRIMARY KEY,
    FAN_Jyun  INT          NOT NULL DEFAULT 0,
    FAN_Min   BIGINT       NOT NULL DEFAULT 0,
    FAN_Max   BIGINT       NOT NULL DEFAULT 0,
    FAN_Kuti  INT          NOT NULL DEFAULT 0,
    FAN_Speed DECIMAL(6,3) NOT NULL DEFAULT 0
);

CREATE TABLE [読上算進捗ﾃﾞｰﾀ] (
    YZD_Hid  VARCHAR(50) NOT NULL,
    YZD_Sid  VARCHAR(50) NOT NULL,
    YZD_Uid  VARCHAR(50) NOT NULL,
    YZD_Mcd  INT         NOT NULL,
    YZD_Okbn INT         NOT NULL DEFAULT 0,
    PRIMARY KEY (YZD_Hid, YZD_Sid, YZD_Uid, YZD_Mcd)
);

CREATE TABLE [読上暗算進捗ﾃﾞｰﾀ] (
    YAD_Hid  VARCHAR(50) NOT NULL,
    YAD_Sid  VARCHAR(50) NOT NULL,
    YAD_Uid  VARCHAR(50) NOT NULL,
    YAD_Mcd  INT         NOT NULL,
    YAD_Okbn INT         NOT NULL DEFAULT 0,
    PRIMARY KEY (YAD_Hid, YAD_Sid, YAD_Uid, YAD_Mcd)
);

CREATE TABLE [ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ] (
    FAD_Hid  VARCHAR(50) NOT NULL,
    FAD_Sid  VARCHAR(50) NOT NULL,
    FAD_Uid  VARCHAR(50) NOT NULL,
    FAD_Mcd  INT         NOT NULL,
    FAD_Okbn INT         NOT NULL DEFAULT 0,
    PRIMARY KEY (FAD_Hid, FAD_Sid, FAD_Uid, FAD_Mcd)
);

CREATE TABLE [すうﾄﾚﾏｽﾀｰ] (
    SUT_Kbn   INT           NOT NULL PRIMARY KEY,
    SUT_Time1 DECIMAL(10,2) NOT NULL DEFAULT 0,
    SUT_Time2 DECIMAL(10,2) NOT NULL DEFAULT 0,
    SUT_Time3 DECIMAL(10,2) NOT NULL DEFAULT 0
);

CREATE TABLE [すうﾄﾚ進捗ﾃﾞｰﾀ] (
    SUD_Hid  VARCHAR(50)   NOT NULL,
    SUD_Sid  VARCHAR(50)   NOT NULL,
    SUD_Uid  VARCHAR(50)   NOT NULL,
    SUD_Kbn  INT           NOT NULL,
    SUD_Time DECIMAL(10,2) NOT NULL DEFAULT 0,
    SUD_Okbn INT           NOT NULL DEFAULT 0,
    SUD_Data VARCHAR(1000) NOT NULL DEFAULT '',
    PRIMARY KEY (SUD_Hid, SUD_Sid, SUD_Uid, SUD_Kbn)
);

CREATE TABLE [九九ﾏｽﾀｰ] (
    KUK_Dan  INT          NOT NULL,
    KUK_Retu INT          NOT NULL,
    KUK_L1   VARCHAR(50)  NOT NULL DEFAULT '',
    KUK_L2   VARCHAR(50)  NOT NULL DEFAULT '',
    KUK_L3   VARCHAR(50)  NOT NULL DEFAULT '',
    KUK_R    VARCHAR(100) NOT NULL DEFAULT '',
    PRIMARY KEY (KUK_Dan, KUK_Retu)
);
