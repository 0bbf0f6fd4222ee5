-- The program's database (SQLite, reached through the OleDb stand-in in stubs/OleDb.vb): the
-- tables, saved queries (views) and procedures the program's statements name, with the columns
-- they name, and the tables the typed dataset (LeaseDataSet) is filled from.
-- SQLite has no stored procedures: their parameters and bodies are rows of Procs, which the
-- stand-in runs for EXEC, putting each argument in the place of its parameter.

CREATE TABLE Company (Acc_ID INTEGER PRIMARY KEY AUTOINCREMENT, ID INTEGER, Acc_Password TEXT, Acc_ActvSubscriber TEXT, Acc_AliasE TEXT,
    Directorate_Ar TEXT, Logo_Name TEXT, aqal TEXT, Show_OwnerDetailNational BIT, Show_Directorate_Ar BIT, Show_Email BIT,
    Show_Sign_Img BIT, Show_Municipal_Expiry BIT, Show_Commercial_Acive BIT);
CREATE TABLE Company_Info (CurrentTimeStamp DATETIME);
CREATE TABLE InvSp (ID INTEGER PRIMARY KEY AUTOINCREMENT, InvName TEXT, QR_Tx TEXT, Img1 BLOB, Img2 BLOB);
CREATE TABLE MySys (Mysystem TEXT, MySys_Time TEXT, ID TEXT, Capn TEXT, Dat TEXT, idtyp TEXT, bayn TEXT, bottun TEXT);
CREATE TABLE LogReport (LogUserId INTEGER, ReportName TEXT, ReportNo TEXT);
CREATE TABLE Chechtable (CsegneKey TEXT);
-- Emptied before compacting (My.Resources.Q_Temp_Table).
CREATE TABLE Temp_Table (ID INTEGER);

-- Properties, buildings, units, people.
CREATE TABLE Aqar (AqarNo INTEGER, NamMalk TEXT, Adres TEXT, qrarcarbl_id INTEGER, qraralarmTyp TEXT, qrarpersno TEXT, qrarbldg TEXT, qrarrem TEXT);
CREATE TABLE AqarTnfza (NamTnfza TEXT);
CREATE TABLE Buildings (ID_B INTEGER PRIMARY KEY AUTOINCREMENT, ID_Aqr INTEGER, Titl TEXT, typAqr TEXT, amel TEXT, typStopot BIT, tbqzTnkt TEXT);
CREATE TABLE Units (ID_Aqr INTEGER, ID_B INTEGER, UnitC INTEGER, Statu INTEGER, AmelMntT DOUBLE, AmelMnt1 DOUBLE);
CREATE TABLE EmpDb (ID INTEGER PRIMARY KEY AUTOINCREMENT, Nam TEXT, MobilTx TEXT);
CREATE TABLE Cust (ID INTEGER PRIMARY KEY AUTOINCREMENT, Mobil TEXT, Nam TEXT, Typ TEXT, Adres TEXT, Nots TEXT);
CREATE TABLE Album (ID INTEGER PRIMARY KEY AUTOINCREMENT, CustID INTEGER, AqarID INTEGER, NamFile TEXT, PicFile TEXT);

-- Lease contracts (Ejar, written by SpUpdtEjar_V1) and their tenant rows (Aqod), with the
-- contract columns the dataset's Aqod table shows.
CREATE TABLE Ejar (ID INTEGER PRIMARY KEY AUTOINCREMENT, Typ TEXT, AqarNam TEXT, BuildNam TEXT, TypAkd INTEGER, Tabq TEXT,
    AqarNo INTEGER, Adres TEXT, Moagr BIT, AkdNo TEXT, Dat DATETIME, DatTx TEXT, PricEgar DOUBLE, PricQst DOUBLE, TaminMont DOUBLE,
    ZydaNsba DOUBLE, ZydaYear INTEGER, ID_A INTEGER, ID_M INTEGER, StartEgar DATETIME, StartEgarTx TEXT, EndEgar DATETIME,
    EndEgarTx TEXT, PirodRqm INTEGER, PirodTyp TEXT, Elec3dad TEXT, Watr3dad TEXT, Nots TEXT, NotSel TEXT,
    IsDlt BIT DEFAULT 0, DDate DATETIME);
CREATE TABLE Aqod (ID INTEGER PRIMARY KEY AUTOINCREMENT, Typ TEXT, AqarNam TEXT, BuildNam TEXT, TypAkd INTEGER, Tabq TEXT,
    AqarNo INTEGER, Adres TEXT, Moagr BIT, AkdNo TEXT, Dat DATETIME, DatTx TEXT, PricEgar DOUBLE, PricQst DOUBLE, TaminMont DOUBLE,
    ZydaNsba DOUBLE, ZydaYear INTEGER, ID_A INTEGER, ID_M INTEGER, StartEgar DATETIME, StartEgarTx TEXT, EndEgar DATETIME,
    EndEgarTx TEXT, PirodRqm INTEGER, PirodTyp TEXT, Elec3dad TEXT, Watr3dad TEXT, Nots TEXT, NotSel TEXT, Smss INTEGER,
    Wa INTEGER, AmelMobil TEXT, AmelNam TEXT, MalkMobil TEXT, MalkNam TEXT, StrID TEXT, Srch TEXT, TypAkdTx TEXT, MoagrTx TEXT,
    Pid DOUBLE, Blnc DOUBLE, EngNo INTEGER, BkyNo TEXT, IsClosed BIT DEFAULT 0, IsDlt BIT DEFAULT 0, DELETER TEXT, DDate DATETIME,
    EjarID INTEGER, TenentCardTyp TEXT, TenentAqr INTEGER, TenentBrthDate TEXT, IDEXDate TEXT, TenentBrthDate_Hijri TEXT,
    IDEXDate_Hijri TEXT, Monthly DOUBLE, AqodMonthVal DOUBLE, EgarMont TEXT, EgarMont_Hijri TEXT, MstndMadad TEXT, TaznNsba TEXT);
CREATE TABLE Aqod_Dof (ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE Eng (EngNo INTEGER PRIMARY KEY AUTOINCREMENT, EndEgarDat DATETIME);
CREATE TABLE isAqodDB (AqodNoAq INTEGER, TypAq TEXT, TypI INTEGER, Serial INTEGER);
CREATE TABLE Datas (ID INTEGER PRIMARY KEY AUTOINCREMENT, Type_Egar TEXT, DateEgar DATETIME, NAToqfEgar TEXT, typ TEXT, AkdNo TEXT,
    AqarNam TEXT, AmelNam TEXT, AmelMobil TEXT, MalkNam TEXT, MalkMobil TEXT, StartEgar DATETIME, StartEgarTx TEXT,
    EndEgar DATETIME, EndEgarTx TEXT, DRqm INTEGER, PricEgar DOUBLE, Pid DOUBLE, Blnc DOUBLE, StrID TEXT);
CREATE TABLE Khadam (DateUpdateEgar TEXT);
CREATE VIEW UserFinalView AS SELECT * FROM Khadam;
CREATE TABLE Shrot (ID INTEGER PRIMARY KEY AUTOINCREMENT, NoTx TEXT, NoN TEXT, AcyTso INTEGER, Bayan TEXT, TaDat TEXT, F TEXT,
    Des TEXT, Typ TEXT, TypAkd INTEGER);

-- Payments due and received, vouchers, ledger, statement.
CREATE TABLE Dofat (ID INTEGER PRIMARY KEY AUTOINCREMENT, AkodEgarID INTEGER, DofatNo INTEGER, DatMn DATETIME, DatMnTx TEXT,
    DatTo DATETIME, DatToTx TEXT, Monte DOUBLE, Paid DOUBLE, Msdd BIT, SndDat DATETIME, SndDatTx TEXT, SndNo INTEGER, Nots TEXT,
    Wsf TEXT, PayTyp TEXT, Bank TEXT, Baqy DOUBLE, AqarNam TEXT, Typ TEXT, AkdNo TEXT, StrID TEXT, Smss INTEGER, Wa INTEGER,
    ID_A INTEGER, AmelMobil TEXT, AmelNam TEXT, MalkMobil TEXT, MalkNam TEXT, DRqm INTEGER, BuildNam TEXT, AqarNo INTEGER,
    Nam TEXT, Mont DOUBLE, Dat DATETIME);
CREATE TABLE DofatFals (DofatID INTEGER, SumMont DOUBLE, ContDofa INTEGER);
CREATE TABLE SndK (id_sndk INTEGER PRIMARY KEY AUTOINCREMENT, SndNo INTEGER, Dat DATETIME, DatTx TEXT, Mont DOUBLE,
    AqarID INTEGER, AqarNam TEXT, ID_C INTEGER, Mobil TEXT, Nam TEXT, AmelNam TEXT, Nots TEXT, PayTyp TEXT, Bank TEXT, Typ TEXT,
    StrID TEXT, QabdHand TEXT, notPub INTEGER);
CREATE VIEW SndK_Rep AS SELECT id_sndk AS ID, SndNo, Dat, DatTx, Mont, AqarID, AqarNam, Mobil, Nam, Nots, PayTyp, Bank, StrID, Typ FROM SndK;
CREATE TABLE SndS (Snd_ID INTEGER PRIMARY KEY AUTOINCREMENT, SndNo INTEGER, SndDate DATETIME, SndDateTx TEXT, Mont DOUBLE,
    AqarID INTEGER, AqarNam TEXT, ID_C INTEGER, Nots TEXT, PayTyp TEXT, Bank TEXT);
CREATE TABLE sqdhura (auto_key_sqdhura INTEGER PRIMARY KEY AUTOINCREMENT, NO_BILL_WSl INTEGER, LNaw2y DOUBLE);
CREATE TABLE sqdsakn (auto_key_sqdsak INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE Hrka (ID INTEGER PRIMARY KEY AUTOINCREMENT, SndNo INTEGER, Dat DATETIME, DatTx TEXT, DatTo DATETIME, DatToTx TEXT,
    Debt DOUBLE, Credt DOUBLE, Blnc DOUBLE, Nots TEXT, PayTyp TEXT, Bank TEXT, StrID TEXT);
CREATE TABLE StatMent (ID INTEGER PRIMARY KEY AUTOINCREMENT, Dat DATETIME, DatTx TEXT, AqarNam TEXT, AmelNam TEXT, MalkNam TEXT,
    Details TEXT, Debt DOUBLE, Credt DOUBLE, Moqabl TEXT, StatementType TEXT, PricEgar DOUBLE, StrID TEXT);
CREATE TABLE Bros (Rygh DOUBLE, BnkMs2 TEXT, StatH TEXT);
CREATE TABLE BrosDataTbl (BrosNo INTEGER PRIMARY KEY AUTOINCREMENT, BrosNam TEXT, BrosUb TEXT);
CREATE TABLE Fatwarhar (nofatw INTEGER, ed INTEGER, DateNtAar TEXT);
CREATE TABLE Traders (TCode TEXT, TName TEXT);
CREATE TABLE TravelType (Code TEXT, TypeN TEXT);
CREATE TABLE Account_Payables (Trader_Code TEXT, TravelType TEXT);
CREATE TABLE DirectSale (CustID INTEGER, Cidbox TEXT, Cnamee TEXT, codcont INTEGER, Mdrff TEXT, NAhya TEXT, Dond TEXT, Lolt TEXT,
    Dmsft TEXT, Dtmbcd DATETIME, Mrcov DOUBLE, Nmbmd TEXT, Cmodjar TEXT, DtSend DATETIME, SendCont TEXT, SendNum INTEGER);

-- The dashboard's movements.
CREATE TABLE achq (StatH TEXT, StatE TEXT, StatE2 TEXT, TypeNum1 TEXT, LoWxmdt TEXT, LoSmeMdd TEXT, Tam_Hrkatb DATETIME);
CREATE TABLE amsak_aqr (StatH TEXT, StatE TEXT, StatE2 TEXT, TypeNum1 TEXT, LoWxmdt TEXT, LoSmeMdd TEXT, Tam_Hrkatb DATETIME);
CREATE TABLE Schk_aqr (StatE2 TEXT, TypeNum1 TEXT, LoWxmdt TEXT, LoSmeMdd TEXT, TrgmDate DATETIME);

-- Procedures.
CREATE TABLE Procs (Name TEXT PRIMARY KEY, Params TEXT, Body TEXT);
-- Home saves a contract: its values in the column order of the dataset's Aqod table, then the
-- contract's ID (0 for a new one).
INSERT INTO Procs VALUES ('SpUpdtEjar_V1',
    '@Typ,@AqarNam,@BuildNam,@TypAkd,@Tabq,@AqarNo,@Adres,@Moagr,@AkdNo,@Dat,@DatTx,@PricEgar,@PricQst,@TaminMont,@ZydaNsba,@ZydaYear,@ID_A,@ID_M,@StartEgar,@StartEgarTx,@EndEgar,@EndEgarTx,@PirodRqm,@PirodTyp,@Elec3dad,@Watr3dad,@Nots,@NotSel,@ID',
    'INSERT OR REPLACE INTO Ejar (ID, Typ, AqarNam, BuildNam, TypAkd, Tabq, AqarNo, Adres, Moagr, AkdNo, Dat, DatTx, PricEgar, PricQst,
        TaminMont, ZydaNsba, ZydaYear, ID_A, ID_M, StartEgar, StartEgarTx, EndEgar, EndEgarTx, PirodRqm, PirodTyp, Elec3dad, Watr3dad,
        Nots, NotSel, IsDlt)
     VALUES (NULLIF(@ID, 0), @Typ, @AqarNam, @BuildNam, @TypAkd, @Tabq, @AqarNo, @Adres, @Moagr, @AkdNo, @Dat, @DatTx, @PricEgar,
        @PricQst, @TaminMont, @ZydaNsba, @ZydaYear, @ID_A, @ID_M, @StartEgar, @StartEgarTx, @EndEgar, @EndEgarTx, @PirodRqm,
        @PirodTyp, @Elec3dad, @Watr3dad, @Nots, @NotSel, 0)');
-- The vouchers report, with the print date and the caption of the filter shown.
INSERT INTO Procs VALUES ('Printdr_Ms', '@ReportDate,@FilterText',
    'SELECT SndK_Rep.*, @ReportDate AS DTP, @FilterText AS DT2P FROM SndK_Rep');
-- One receipt voucher for printing: two leading flags, the print date, the amount in words and
-- the voucher number.
INSERT INTO Procs VALUES ('SP_A_qbod', '@Flag1,@Flag2,@PrintDate,@AmountWords,@SndNo',
    'SELECT SndK.*, @PrintDate AS DTP, @AmountWords AS DT2P FROM SndK WHERE SndNo = @SndNo');
