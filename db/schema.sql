-- Zai database schema (T-SQL), for the database named Pap05DB in the program's settings.
-- Tables first that the main menu (frmZaiFwMenu) reads or writes on its way through the
-- gateways of Zai.Fw.UI.ServiceGateway, the logic of Zai.Fw.BusinessLogic and the DACs of
-- Zai.Fw.DataAccess (and the framework's own tables those paths touch), then the other tables
-- the SQL of Zai.Fw.DataAccess uses.
-- Columns and types follow the typed DataSets (Zai.Fw.Data and the other *.Data parts: the
-- DataColumn types, primary keys from their key constraints); a table without a typed DataSet
-- takes the columns its SQL names. RowVersion columns are timestamp. Columns that the DACs' SQL names
-- and the typed DataSets lack are added from the SQL (before RowVersion), typed as the same column
-- elsewhere in this file or by its name.
-- V_* are views in the original database; here they are plain tables (V_ZaiShiwakeDenpyoOutput and V_ZaiShiwakeDenpyoInput, at the end, views).

-- M_CmmKomonsakiEarlyShohizeiInfo: typed DataSet CmmKomonsakiEarlyShohizeiInfoData.Designer.vb
CREATE TABLE [M_CmmKomonsakiEarlyShohizeiInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [ApplyDate] datetime NOT NULL,
    [KazeiKbn] nvarchar(2) NULL,
    [ShohizeiShoriHoho] nvarchar(100) NULL,
    [ShirekojoAnbunKbn] bit NULL,
    [ShohizeigakuHasuShori] nvarchar(100) NULL,
    [JigyobunruiKbn] bit NULL,
    [JigyoKbn1] bit NULL,
    [JigyoName1] nvarchar(100) NULL,
    [JigyoKbn2] bit NULL,
    [JigyoName2] nvarchar(100) NULL,
    [JigyoKbn3] bit NULL,
    [JigyoName3] nvarchar(100) NULL,
    [JigyoKbn4] bit NULL,
    [JigyoName4] nvarchar(100) NULL,
    [JigyoKbn5] bit NULL,
    [JigyoName5] nvarchar(100) NULL,
    [JigyoKbn6] bit NULL,
    [JigyoName6] nvarchar(100) NULL,
    [JunzuruWariai] decimal(9,4) NULL,
    [MenzeiShohizeiCalcKbn] bit NULL,
    [JigyobunruiHohoKbn] nvarchar(2) NULL,
    [DirectDebitKbn] nvarchar(2) NULL,
    [ShohizeiCalcMethodKbn] nvarchar(2) NULL,
    [ShiwakeKazeiCheckLevelKbn] nvarchar(2) NULL,
    [NenIkkatsuKeisanHoho] bit NULL,
    [NenIkkatsuKeisanType] bit NULL,
    [UseBeforeTermNewTax] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_CmmKomonsakiEarlyShohizeiInfo] PRIMARY KEY ([JimushoID], [NaibuID], [ApplyDate])
);

-- M_CmmKomonsakiInfo: typed DataSet CmmKomonsakiInfoData.Designer.vb
CREATE TABLE [M_CmmKomonsakiInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [FromJigyoNendo] datetime NULL,
    [ToJigyoNendo] datetime NULL,
    [KomonsakiID] nvarchar(20) NULL,
    [ShimebiMonth] int NULL,
    [ShimebiDay] int NULL,
    [KazeiKbn] nvarchar(2) NULL,
    [JigyobunruiKbn] bit NULL,
    [KomonsakiName] nvarchar(100) NULL,
    [KamokuTaikeiName] nvarchar(100) NULL,
    [ShohizeiShoriHoho] nvarchar(100) NULL,
    [ShirekojoAnbunKbn] bit NULL,
    [ShohizeigakuHasuShori] nvarchar(100) NULL,
    [JigyoKbn1] bit NULL,
    [JigyoName1] nvarchar(100) NULL,
    [JigyoKbn2] bit NULL,
    [JigyoName2] nvarchar(100) NULL,
    [JigyoKbn3] bit NULL,
    [JigyoName3] nvarchar(100) NULL,
    [JigyoKbn4] bit NULL,
    [JigyoName4] nvarchar(100) NULL,
    [JigyoKbn5] bit NULL,
    [JigyoName5] nvarchar(100) NULL,
    [JigyoKbn6] bit NULL,
    [JigyoName6] nvarchar(100) NULL,
    [JunzuruWariai] decimal(9,4) NULL,
    [Kisu] nvarchar(100) NULL,
    [ParentKbn] nvarchar(2) NULL,
    [ParentNaibuID] int NULL,
    [HyojiName] nvarchar(100) NULL,
    [KanyoZeirishi] nvarchar(100) NULL,
    [DaihyoshaName] nvarchar(100) NULL,
    [KanyoZeirishiTel] nvarchar(100) NULL,
    [HojinKojinKbn] nvarchar(2) NULL,
    [Yago] nvarchar(100) NULL,
    [Address1] nvarchar(400) NULL,
    [Address2] nvarchar(400) NULL,
    [ShinkokushoShuruiKbn] nvarchar(2) NULL,
    [SubSystemID] nvarchar(20) NULL,
    [KamokuTaikeiID] int NULL,
    [BumonKanriShiyoKbn] bit NULL,
    [ProjectKanriShiyoKbn] bit NULL,
    [FukushaKbn] nvarchar(2) NULL,
    [ShuseishinkokuKbn] nvarchar(2) NULL,
    [FukusuJigyoKbn] nvarchar(2) NULL,
    [ZennenNaibuID] int NULL,
    [GroupID] nvarchar(20) NULL,
    [KomonsakiNameFurigana] nvarchar(100) NULL,
    [Kensakukey] nvarchar(100) NULL,
    [YagoFurigana] nvarchar(100) NULL,
    [ZipCode] nvarchar(20) NULL,
    [AddressFurigana1] nvarchar(100) NULL,
    [AddressFurigana2] nvarchar(100) NULL,
    [Tel1] nvarchar(100) NULL,
    [Tel2] nvarchar(100) NULL,
    [Fax] nvarchar(100) NULL,
    [DaihyoshaNameFurigana] nvarchar(100) NULL,
    [DaihyoshaZipCode] nvarchar(20) NULL,
    [DaihyoshaAddress1] nvarchar(100) NULL,
    [DaihyoshaAddress2] nvarchar(100) NULL,
    [DaihyoshaAddressFurigana1] nvarchar(100) NULL,
    [DaihyoshaAddressFurigana2] nvarchar(100) NULL,
    [DaihyoshaTel] nvarchar(100) NULL,
    [DaihyoshaKeitaiTel] nvarchar(100) NULL,
    [JigyoShumoku] nvarchar(100) NULL,
    [HomePageAddress] nvarchar(100) NULL,
    [MailAddress] nvarchar(400) NULL,
    [TantoshaID1] nvarchar(100) NULL,
    [TantoshaName1] nvarchar(100) NULL,
    [TantoshaID2] nvarchar(100) NULL,
    [TantoshaName2] nvarchar(100) NULL,
    [TantoshaID3] nvarchar(100) NULL,
    [TantoshaName3] nvarchar(100) NULL,
    [KanyoStartDate] datetime NULL,
    [KanyoEndDate] datetime NULL,
    [SetsuritsuDate] datetime NULL,
    [FromKazeiKikan] nvarchar(100) NULL,
    [ToKazeiKikan] nvarchar(100) NULL,
    [JigyoTsukisu] int NULL,
    [Shihonkin] decimal(15,0) NULL,
    [ShihonTsumitatekin] decimal(15,0) NULL,
    [HakkoKabusu] decimal(15,0) NULL,
    [HakkozumiKabusu] decimal(15,0) NULL,
    [Todofuken] nvarchar(100) NULL,
    [ShikuchosonName] nvarchar(100) NULL,
    [ShikuchosonCode] int NULL,
    [TeishutsusakiZeimushoCode] int NULL,
    [TeishutsusakiZeimushoName] nvarchar(100) NULL,
    [SeiriCode] int NULL,
    [TodofukenZeiJimushoCode] int NULL,
    [TodofukenZeiJimushoName] nvarchar(100) NULL,
    [ShikuchosonYakubaCode] int NULL,
    [ShikuchosonYakubaName] nvarchar(100) NULL,
    [AoiroShinkokuKbn] nvarchar(2) NULL,
    [ChushoKigyoKbn] nvarchar(2) NULL,
    [ItemName1] nvarchar(100) NULL,
    [ItemNaiyo1] nvarchar(100) NULL,
    [ItemName2] nvarchar(100) NULL,
    [ItemNaiyo2] nvarchar(100) NULL,
    [ItemName3] nvarchar(100) NULL,
    [ItemNaiyo3] nvarchar(100) NULL,
    [ItemName4] nvarchar(100) NULL,
    [ItemNaiyo4] nvarchar(100) NULL,
    [ItemName5] nvarchar(100) NULL,
    [ItemNaiyo5] nvarchar(100) NULL,
    [ItemName6] nvarchar(100) NULL,
    [ItemNaiyo6] nvarchar(100) NULL,
    [NewYearsDayAddress1] nvarchar(100) NULL,
    [NewYearsDayAddress2] nvarchar(100) NULL,
    [AoiroSpecialKojoKbn] nvarchar(2) NULL,
    [Birthday] nvarchar(100) NULL,
    [Seibetsu] nvarchar(100) NULL,
    [SetainushiName] nvarchar(100) NULL,
    [Tsudukigara] nvarchar(100) NULL,
    [KanyuGroupName] nvarchar(100) NULL,
    [ShinkokushoSofuKbn] nvarchar(2) NULL,
    [Zeirishiho30Jo] nvarchar(100) NULL,
    [Zeirishiho33Jo2] nvarchar(100) NULL,
    [ShikibetsuNumber] int NULL,
    [RiyoshaID] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiInvoiceInfo: typed DataSet CmmKomonsakiInvoiceInfoData.Designer.vb
CREATE TABLE [M_CmmKomonsakiInvoiceInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [InvoiceNumber] nvarchar(20) NULL,
    [RegistrationDate] datetime NULL,
    [DisposalExpireDate] datetime NULL,
    [Yago] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_CmmKomonsakiInvoiceInfo] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_CmmKomonsakiShoriKbn: columns from the SQL of CmmKomonsakiEarlyShohizeiInfoDac.vb, CmmKomonsakiShoriKbnDac.vb, ZaiFwPjCalcDac.vb
CREATE TABLE [M_CmmKomonsakiShoriKbn] (
    [NaibuID] int NULL,
    [JimushoID] nvarchar(20) NULL,
    [SubSystemID] nvarchar(20) NULL,
    [SubSystemUseFlg] bit NULL,
    [FromJigyoNendo] datetime NULL,
    [ToJigyoNendo] datetime NULL,
    [MenzeiShohizeiCalcKbn] nvarchar(2) NULL,
    [JigyobunruiHohoKbn] nvarchar(2) NULL,
    [DirectDebitKbn] nvarchar(2) NULL,
    [ShohizeiCalcMethodKbn] nvarchar(2) NULL,
    [ShiwakeKazeiCheckLevelKbn] nvarchar(2) NULL,
    [NenIkkatsuKeisanHoho] nvarchar(100) NULL,
    [NenIkkatsuKeisanType] nvarchar(2) NULL,
    [UseBeforeTermNewTax] bit NULL,
    [DataVersion] int NULL,
    [ShorijokyoKbn] bit NULL,
    [ConvertKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmPckaikeiHenkanDtl: columns from the SQL of CmmPckaikeiInfoDac.vb
CREATE TABLE [M_CmmPckaikeiHenkanDtl] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [PackageID] nvarchar(20) NULL,
    [HenkanCode] nvarchar(20) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmPckaikeiKomonsakiPackage: columns from the SQL of CmmPckaikeiInfoDac.vb
CREATE TABLE [M_CmmPckaikeiKomonsakiPackage] (
    [PackageID] nvarchar(20) NULL,
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmPckaikeiPackageDef: columns from the SQL of CmmPckaikeiInfoDac.vb
CREATE TABLE [M_CmmPckaikeiPackageDef] (
    [PackageName] nvarchar(100) NULL,
    [JimushoID] nvarchar(20) NULL,
    [PackageID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmTorihikisaki: typed DataSet CmmTorihikisakiData.Designer.vb
CREATE TABLE [M_CmmTorihikisaki] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [InputNumber] int NOT NULL,
    [TorihikisakiID] nvarchar(20) NULL,
    [InvoiceNumber] nvarchar(20) NULL,
    [Name] nvarchar(100) NULL,
    [Furigana] nvarchar(100) NULL,
    [Ryakusho] nvarchar(100) NULL,
    [ZipCode] nvarchar(20) NULL,
    [Address] nvarchar(400) NULL,
    [Tel] nvarchar(100) NULL,
    [DaihyoTel] nvarchar(100) NULL,
    [Fax] nvarchar(100) NULL,
    [UriageKbn] bit NULL,
    [ShiireKbn] bit NULL,
    [TorokuName] nvarchar(100) NULL,
    [TorokuFurigana] nvarchar(100) NULL,
    [TorokuAddress] nvarchar(400) NULL,
    [TorokuPopularName] nvarchar(100) NULL,
    [TorokuYago] nvarchar(100) NULL,
    [TorokuDate] datetime NULL,
    [TorokuTorikeshiDate] datetime NULL,
    [NaibuTorihikiKbn] int NULL,
    [CheckKbn] bit NULL,
    [BunruiDaibunruiID] int NULL,
    [RirekiNumber] int NULL,
    [ValidTerm] datetime NULL,
    [ImplantPriority] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_CmmTorihikisaki] PRIMARY KEY ([JimushoID], [NaibuID], [InputNumber])
);

-- M_CmmZaiKomonsakiBumonInfo: typed DataSet CmmZaiKomonsakiBumonInfoData.Designer.vb (the department master; the report set of the same table name adds its own amount columns)
CREATE TABLE [M_CmmZaiKomonsakiBumonInfo] (
    [BumonCode] nvarchar(20) NULL,
    [KyotsuhiBumon] nvarchar(100) NULL,
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [BumonNaibuID] int NOT NULL,
    [JigyoKbn] nvarchar(2) NULL,
    [SortNumber] int NULL,
    [BumonLevel] nvarchar(100) NULL,
    [ParentBumonNaibuID] int NULL,
    [BumonName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [Furigana] nvarchar(100) NULL,
    [HaifuGakuKbn] nvarchar(2) NULL,
    [ProjectHaifuKijunCode] nvarchar(20) NULL,
    [MasterKbn] nvarchar(2) NULL,
    [TimeStampDate] datetime NULL,
    [ActionKbn] nvarchar(2) NULL,
    [UserID] nvarchar(20) NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [Code] nvarchar(20) NULL,
    [Name] nvarchar(100) NULL,
    [Tsukisu] int NULL,
    [RenBan] int NULL,
    [FromJigyoNendoEra] nvarchar(20) NULL,
    [FromJigyoNendoYY] int NULL,
    [FromJigyoNendoMM] int NULL,
    [FromJigyoNendoDD] int NULL,
    [ToJigyoNendoEra] nvarchar(20) NULL,
    [ToJigyoNendoYY] int NULL,
    [ToJigyoNendoMM] int NULL,
    [ToJigyoNendoDD] int NULL,
    [TeishutsuEra] nvarchar(20) NULL,
    [TeishutsuNen] int NULL,
    [TeishutsuTsuki] int NULL,
    [YosanKbn] nvarchar(2) NULL,
    [BumonCode1] nvarchar(100) NULL,
    [BumonCode2] nvarchar(100) NULL,
    [BumonCode3] nvarchar(100) NULL,
    [BumonCode4] nvarchar(100) NULL,
    [BumonCode5] nvarchar(100) NULL,
    [BumonCode6] nvarchar(100) NULL,
    [BumonName1] nvarchar(100) NULL,
    [BumonName2] nvarchar(100) NULL,
    [BumonName3] nvarchar(100) NULL,
    [BumonName4] nvarchar(100) NULL,
    [BumonName5] nvarchar(100) NULL,
    [BumonName6] nvarchar(100) NULL,
    [JimushoName] nvarchar(100) NULL,
    [SetteiKbn] nvarchar(2) NULL,
    [InyoKamokuNaibuID] int NULL,
    [GyoKbn] int NULL,
    [KamokuTotalSeifuKbn] nvarchar(2) NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [GokeiNaibuID] int NULL,
    [HasseiKin1] nvarchar(100) NULL,
    [HasseiKin2] nvarchar(100) NULL,
    [HasseiKin3] nvarchar(100) NULL,
    [HasseiKin4] nvarchar(100) NULL,
    [HasseiKin5] nvarchar(100) NULL,
    [RuikeiKin1] nvarchar(100) NULL,
    [RuikeiKin2] nvarchar(100) NULL,
    [RuikeiKin3] nvarchar(100) NULL,
    [RuikeiKin4] nvarchar(100) NULL,
    [RuikeiKin5] nvarchar(100) NULL,
    [KamokuCode] int NULL,
    [HyojiName] nvarchar(100) NULL,
    [HojoCode] nvarchar(20) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [HojoShiyoKbn] bit NULL,
    [KanseiDate] nvarchar(100) NULL,
    [DenpyoDate] datetime NULL,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_CmmZaiKomonsakiBumonInfo] PRIMARY KEY ([JimushoID], [NaibuID], [BumonNaibuID])
);

-- M_FwkFixGuide: columns from the SQL of FwkSettingDac.vb
CREATE TABLE [M_FwkFixGuide] (
    [GuideID] nvarchar(20) NULL,
    [GuideInfo] nvarchar(100) NULL,
    [FormID] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkFolderSetting: columns from the SQL of FwkSettingDac.vb
CREATE TABLE [M_FwkFolderSetting] (
    [FolderPath] nvarchar(400) NULL,
    [JimushoID] nvarchar(20) NULL,
    [FolderKey] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkHirobaLogin: columns from the SQL of FwkUserInfoDac.vb
CREATE TABLE [M_FwkHirobaLogin] (
    [HirobaUserID] nvarchar(20) NULL,
    [HirobaPassword] nvarchar(100) NULL,
    [JimushoID] nvarchar(20) NULL,
    [UserID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkKomonsakiPermission: columns from the SQL of FwkUserInfoDac.vb
CREATE TABLE [M_FwkKomonsakiPermission] (
    [JimushoID] nvarchar(20) NULL,
    [KomonsakiID] nvarchar(20) NULL,
    [UserID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkKomonsakiValue: columns from the SQL of FwkKomonsakiDac.vb
CREATE TABLE [M_FwkKomonsakiValue] (
    [KomonsakiID] nvarchar(20) NULL,
    [CorporateID] nvarchar(20) NULL,
    [JimushoID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkMessage: columns from the SQL of FwkSettingDac.vb
CREATE TABLE [M_FwkMessage] (
    [MessageID] nvarchar(100) NULL,
    [MessageTitle] nvarchar(100) NULL,
    [MessageContents] nvarchar(400) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkMessageInfo: the message master M_FwkMessage above, under the name the SQL of
-- ZaiSpShiwakeDataImportResultDac.vb (037) reads
CREATE VIEW M_FwkMessageInfo AS
SELECT MessageID, MessageTitle, MessageContents FROM M_FwkMessage;

-- M_FwkOptionLicence: columns from the SQL of FwkSettingDac.vb
CREATE TABLE [M_FwkOptionLicence] (
    [LicenceState] nvarchar(100) NULL,
    [JimushoID] nvarchar(20) NULL,
    [SubSystemID] nvarchar(20) NULL,
    [OptionLicenceID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkReportList: columns from the SQL of FwkSettingDac.vb
CREATE TABLE [M_FwkReportList] (
    [GroupCode] nvarchar(20) NULL,
    [ClassName1] nvarchar(100) NULL,
    [FormName] nvarchar(100) NULL,
    [IsActiveReports] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkUser: columns from the SQL of FwkUserInfoDac.vb
CREATE TABLE [M_FwkUser] (
    [UserID] nvarchar(20) NULL,
    [UserName] nvarchar(100) NULL,
    [UserNameRyakusyo] nvarchar(100) NULL,
    [ZaiUserSetteiMenuKbn] nvarchar(2) NULL,
    [JimushoID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_FwkVersion: columns from the SQL of FwkVersionSystemDac.vb
CREATE TABLE [M_FwkVersion] (
    [SubSystemID] nvarchar(20) NULL,
    [DataVersion] int NULL,
    [Revision] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBasicInfo: typed DataSet ZaiBasicInfoData.2.Designer.vb
CREATE TABLE [M_ZaiBasicInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [ShiwakeInputKaishiTsuki] int NULL,
    [SaishuShoriTsukiToki] int NULL,
    [SaishuShoriTsukiYokuki] int NULL,
    [MenzeiShohizeiCalcKbn] bit NULL,
    [JigyobunruiHohoKbn] nvarchar(2) NULL,
    [ShiwakeKazeiCheckLevelKbn] nvarchar(2) NULL,
    [DirectDebitKbn] nvarchar(2) NULL,
    [ShohizeiCalcMethodKbn] nvarchar(2) NULL,
    [KazeiUriageRitsu] decimal(9,4) NULL,
    [BumonKanriShiyoKbn] bit NULL,
    [CFShiyoKbn] bit NULL,
    [ProjectKanriShiyoKbn] bit NULL,
    [NendoUpdateDeleteShiwakeClearKbn] bit NULL,
    [NendoUpdateShiwakeKakuteiKbn] bit NULL,
    [KabunushiShihontoKeisanshoMakeKbn] nvarchar(2) NULL,
    [RiekikinKabunushiShihonOutputKbn] bit NULL,
    [RiekikinUchiTokiJunriekiOutputKbn] bit NULL,
    [TokiUriageMokuhyoGaku] decimal(15,0) NULL,
    [KiboKeijoRiekiGaku] decimal(15,0) NULL,
    [NenkanYosoKoteihiGaku] decimal(15,0) NULL,
    [YosoLimitRiekiRitsu] decimal(9,4) NULL,
    [JiyuShinryoChoseiRitsu] decimal(9,4) NULL,
    [SeizogenkaShiyoKbn] bit NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [KamokuTaikeiID] int NULL,
    [KamokuTaikeiSubID] int NULL,
    [GyoshuKbn] nvarchar(2) NULL,
    [KamokuTaikeiName] nvarchar(100) NULL,
    [ShohizeiShiwakeSanshutsuKbn] bit NULL,
    [ShohizeishinnkokushoKbn] nvarchar(2) NULL,
    [GenkaHiritsu] decimal(9,4) NULL,
    [ShiwakeRowKbn] nvarchar(2) NULL,
    [DenpyoNumberSaibanKbn] nvarchar(2) NULL,
    [ShiwakeSortNumber] nvarchar(20) NULL,
    [SuitouchoIchiranDispKbn] nvarchar(2) NULL,
    [DelDenpyoDispKbn] bit NULL,
    [KakuchoTekiyoInputKbn] bit NULL,
    [TekiyoFuriganaSearchKbn] bit NULL,
    [ShiwakeJishoKbn] bit NULL,
    [KanjoGuideSortNumber] nvarchar(20) NULL,
    [TekiyoGuideSortNumber] nvarchar(20) NULL,
    [KanjoGuideDispKbn] bit NULL,
    [HojoGuideDispKbn] bit NULL,
    [BumonGuideDispKbn] bit NULL,
    [TekiyoGuideDispKbn] bit NULL,
    [ShohizeiGuideDispKbn] bit NULL,
    [ZandakaDispKbn] bit NULL,
    [ZandakaKamokuNaibuID1] int NULL,
    [ZandakaKamokuNaibuID2] int NULL,
    [ZandakaKamokuNaibuID3] int NULL,
    [ZandakaKamokuNaibuID4] int NULL,
    [ZandakaKamokuNaibuID5] int NULL,
    [ShiwakeInputStyleKbn] nvarchar(2) NULL,
    [ZeiGakuShiwakeAutoKbn] bit NULL,
    [TsukijiKbn] nvarchar(2) NULL,
    [UchiwakeshoShiyoKbn] bit NULL,
    [ShiharaiChoshoShiyoKbn] bit NULL,
    [JikkouKbn] int NULL,
    [KeisanKikankbn] nvarchar(100) NULL,
    [ShihankiKbn] nvarchar(2) NULL,
    [KeisanKikanFrom] datetime NULL,
    [KeisanKikanTo] datetime NULL,
    [KessanTsukiShiteiKbn] nvarchar(2) NULL,
    [FromCFJigyoNendo] datetime NULL,
    [ToCFJigyoNendo] datetime NULL,
    [ZenkiKeisanKikanFrom] datetime NULL,
    [ZenkiKeisanKikanTo] datetime NULL,
    [ZenzenkiKeisanKikanFrom] datetime NULL,
    [ZenzenkiKeisanKikanTo] datetime NULL,
    [CFKamokuTaikeiID] int NULL,
    [CFKamokuTaikeiSubID] int NULL,
    [UpdateVersion] nvarchar(100) NULL,
    [NenIkkatsuKeisanTime] datetime NULL,
    [NenIkkatsuKeisanHoho] bit NULL,
    [ShikinGuriKeisanKbn] bit NULL,
    [HaifuKeisanTokiKbn] int NULL,
    [HaifuKeisanTokiKessanNashiKbn] int NULL,
    [HaifuKeisanYokukiKbn] int NULL,
    [HaifuKeisanYokukiKessanNashiKbn] int NULL,
    [ProjectCalcKbn] int NULL,
    [ProjectCalcHoho] bit NULL,
    [MishiyoKamokuHyojiKbn] bit NULL,
    [KazeiGyoshaCheckExecKbn] bit NULL,
    [KamikiKazeiUriageShukeiKbn] bit NULL,
    [KamikiKyuyoShiharaiGakuShukeiKbn] bit NULL,
    [ChohyoFontBoldKbn] nvarchar(2) NULL,
    [ChohyoFontOriginalActionKbn] bit NULL,
    [ChohyoFontOriginalKbn] nvarchar(2) NULL,
    [Dai4Shu5ShuMinashiShiireCheckExecKbn] bit NULL,
    [Dai5Shu6ShuMinashiShiireCheckExecKbn] bit NULL,
    [ZandakaDispPosition] nvarchar(100) NULL,
    [ZandakaDispEmbedPosition] nvarchar(100) NULL,
    [UseBeforeTermNewTax] int NULL,
    [FintechShiyoKbn] bit NULL,
    [ImageDispPotision] nvarchar(100) NULL,
    [DenshiChoboShiyoKbn] bit NULL,
    [HistoryNonOutputPeriodKbn] nvarchar(2) NULL,
    [ShiwakeFirstInputKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [NenIkkatsuKeisanType] bit NULL,
    [ZeinukiOmitZeiShiwakeKbn] bit NULL,
    [UseKeikasochiOutSide] bit NULL,
    [UseKeikasochiKimatsu] bit NULL,
    [IsMenuZandakaReCalc] nvarchar(100) NULL,
    [IsImageDisplay] bit NULL,
    [Filler1] bit NULL,
    [Filler2] bit NULL,
    [Filler3] bit NULL,
    [Filler4] bit NULL,
    [Filler5] bit NULL,
    [Filler6] nvarchar(100) NULL,
    [Filler7] nvarchar(100) NULL,
    [Filler8] nvarchar(100) NULL,
    [Filler9] nvarchar(100) NULL,
    [Filler10] nvarchar(100) NULL,
    [Filler11] int NULL,
    [Filler12] int NULL,
    [Filler13] int NULL,
    [Filler14] int NULL,
    [Filler15] int NULL,
    CONSTRAINT [PK_M_ZaiBasicInfo] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_ZaiBunsanControl: typed DataSet ZaiBunsanControlData.Designer.vb
CREATE TABLE [M_ZaiBunsanControl] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [UserID] nvarchar(20) NOT NULL,
    [MainInputKbn] bit NULL,
    [SubInputKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiBunsanControl] PRIMARY KEY ([JimushoID], [NaibuID], [UserID])
);

-- M_ZaiFintechInfo: typed DataSet ZaiFintechInfoData.Designer.vb
CREATE TABLE [M_ZaiFintechInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [ImageStorageType] nvarchar(2) NULL,
    [HideImageKbn] bit NULL,
    [ReceiptKamokuNaibuID] int NULL,
    [ReceiptHojoNaibuID] int NULL,
    [ReceiptAiteKamoku] nvarchar(100) NULL,
    [LinkageKbn] bit NULL,
    [WalletKamokuNaibuID] int NULL,
    [WalletHojoNaibuID] int NULL,
    [BankAiteKamoku] nvarchar(100) NULL,
    [BankFileGenkinKamokuNaibuID] int NULL,
    [BankFileGenkinHojoNaibuID] int NULL,
    [BankFileAiteKamoku] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [IsImageWindow] bit NULL,
    [IsSeirekiInput] bit NULL,
    [IsAutoOCR] bit NULL,
    [IsKamokuCandidates] bit NULL,
    [IsKomonsakiLocalFolder] bit NULL,
    [KikanFromDefaultKbn] bit NULL,
    [KikanToDefaultKbn] bit NULL,
    [CreditDateKbn] bit NULL,
    [GuideDisplayKbn] bit NULL,
    [IsShihizeiFocus] bit NULL,
    [IsShogakuTokurei] bit NULL,
    [IsImageLock] bit NULL,
    [Filler1] bit NULL,
    [Filler2] bit NULL,
    [Filler3] bit NULL,
    [Filler4] nvarchar(100) NULL,
    [Filler5] nvarchar(100) NULL,
    [Filler6] nvarchar(100) NULL,
    [Filler7] int NULL,
    [Filler8] int NULL,
    [Filler9] int NULL,
    [SuitochoDenpyoNumbering] bit NULL,
    [UseNameMatch] bit NULL,
    [UseNameMatchTekiyo] bit NULL,
    [NameMatchKbn] nvarchar(2) NULL,
    [NameMatchThreshold1] int NULL,
    [NameMatchThreshold2] int NULL,
    [NameMatchThreshold3] int NULL,
    [NameMatchThreshold4] int NULL,
    [NameMatchTekiyoThreshold] int NULL,
    [NameMatchJaccardThreshold] int NULL,
    [Filler10] bit NULL,
    [Filler11] bit NULL,
    [Filler12] bit NULL,
    CONSTRAINT [PK_M_ZaiFintechInfo] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_ZaiHistory: typed DataSet ZaiHistoryData.vb
CREATE TABLE [M_ZaiHistory] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [SerialNumber] int NOT NULL,
    [Renban] int NOT NULL,
    [ActionKbn] nvarchar(2) NULL,
    [UserID] nvarchar(20) NULL,
    [TimeStampDate] datetime NULL,
    [ActionKinoKbn] nvarchar(2) NULL,
    [DeleteKbn] bit NULL,
    [KessanKbn] nvarchar(2) NULL,
    [DenpyoNumber] int NULL,
    [DenpyoDate] datetime NULL,
    [KariKamokuNaibuID] int NULL,
    [KariHojoNaibuID] int NULL,
    [KariBumonNaibuID] int NULL,
    [KariKingaku] decimal(15,0) NULL,
    [KariHasseigaku] decimal(15,0) NULL,
    [KariKariUkeShohizei] decimal(15,0) NULL,
    [KariKariBaraiShohizei] decimal(15,0) NULL,
    [KariInputKbn] nvarchar(2) NULL,
    [KariZeiritsuKbn] nvarchar(2) NULL,
    [KariKazeiKbn] int NULL,
    [KariSeikyuKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiHojoNaibuID] int NULL,
    [KashiBumonNaibuID] int NULL,
    [KashiKingaku] decimal(15,0) NULL,
    [KashiHasseigaku] decimal(15,0) NULL,
    [KashiKariUkeShohizei] decimal(15,0) NULL,
    [KashiKariBaraiShohizei] decimal(15,0) NULL,
    [KashiInputKbn] nvarchar(2) NULL,
    [KashiZeiritsuKbn] nvarchar(2) NULL,
    [KashiKazeiKbn] int NULL,
    [KashiSeikyuKbn] nvarchar(2) NULL,
    [Kingaku] decimal(15,0) NULL,
    [Tekiyo] nvarchar(400) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    [IsZeigakuOverWrite] bit NULL,
    [IsZeigakuDenpyoOmit] bit NULL,
    CONSTRAINT [PK_M_ZaiHistory] PRIMARY KEY ([JimushoID], [NaibuID], [SerialNumber], [Renban])
);

-- M_ZaiKaikeiDataExportShiji: typed DataSet ZaiKaikeiDataExportShijiData.Designer.vb
CREATE TABLE [M_ZaiKaikeiDataExportShiji] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NULL,
    [Hyodai] nvarchar(100) NULL,
    [DataKbn] nvarchar(2) NULL,
    [KessanShiwakeKbn] bit NULL,
    [MeisaiGokeiKbn] nvarchar(2) NULL,
    [OutputFileName] nvarchar(100) NULL,
    [KamokuCodeFrom] int NULL,
    [HojoCodeFrom] nvarchar(100) NULL,
    [KamokuCodeTo] int NULL,
    [HojoCodeTo] nvarchar(100) NULL,
    [SerialNumber] int NOT NULL,
    [SortNumber] int NULL,
    [ShosaiSerialNumber] int NULL,
    [BumonCode] nvarchar(20) NULL,
    [DataType] nvarchar(2) NULL,
    [NendoKbn] nvarchar(2) NULL,
    [TsukisuKbn] nvarchar(2) NULL,
    [ZengetsuKbn] nvarchar(2) NULL,
    [KomokuName] nvarchar(100) NULL,
    [UserID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKaikeiDataExportShiji] PRIMARY KEY ([JimushoID], [SerialNumber])
);

-- M_ZaiKaikeiDataExportShijiShosai: typed DataSet ZaiKaikeiDataExportShijiShosaiData.Designer.vb
CREATE TABLE [M_ZaiKaikeiDataExportShijiShosai] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [SerialNumber] int NULL,
    [ShosaiSerialNumber] int NULL,
    [SortNumber] int NULL,
    [KomokuName] nvarchar(100) NULL,
    [BumonCode] nvarchar(20) NULL,
    [DataType] nvarchar(2) NULL,
    [NendoKbn] nvarchar(2) NULL,
    [TsukisuKbn] nvarchar(2) NULL,
    [ZengetsuKbn] nvarchar(2) NULL,
    [Hyodai] nvarchar(100) NULL,
    [DataKbn] nvarchar(2) NULL,
    [KessanShiwakeKbn] nvarchar(2) NULL,
    [MeisaiGokeiKbn] nvarchar(2) NULL,
    [KamokuCodeFrom] int NULL,
    [HojoCodeFrom] nvarchar(100) NULL,
    [KamokuCodeTo] int NULL,
    [HojoCodeTo] nvarchar(100) NULL,
    [OutputFileName] nvarchar(100) NULL,
    [UserID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKaikeiDataExportShijiShosaiUser: typed DataSet ZaiKaikeiDataExportShijiShosaiUserData.Designer.vb
CREATE TABLE [M_ZaiKaikeiDataExportShijiShosaiUser] (
    [JimushoID] nvarchar(20) NULL,
    [SerialNumber] int NULL,
    [ShosaiSerialNumber] int NULL,
    [SortNumber] int NULL,
    [KomokuName] nvarchar(100) NULL,
    [BumonCode] nvarchar(20) NULL,
    [DataType] nvarchar(2) NULL,
    [NendoKbn] nvarchar(2) NULL,
    [TsukisuKbn] nvarchar(2) NULL,
    [ZengetsuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [UserID] nvarchar(20) NULL
);

-- M_ZaiKaikeiDataExportShijiUser: typed DataSet ZaiKaikeiDataExportShijiUserData.Designer.vb
CREATE TABLE [M_ZaiKaikeiDataExportShijiUser] (
    [JimushoID] nvarchar(20) NOT NULL,
    [UserID] nvarchar(20) NOT NULL,
    [SerialNumber] int NOT NULL,
    [SortNumber] int NULL,
    [Hyodai] nvarchar(100) NULL,
    [DataKbn] nvarchar(2) NULL,
    [KessanShiwakeKbn] bit NULL,
    [MeisaiGokeiKbn] nvarchar(2) NULL,
    [KamokuCodeFrom] int NULL,
    [HojoCodeFrom] nvarchar(100) NULL,
    [KamokuCodeTo] int NULL,
    [HojoCodeTo] nvarchar(100) NULL,
    [OutputFileName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKaikeiDataExportShijiUser] PRIMARY KEY ([JimushoID], [UserID], [SerialNumber])
);

-- M_ZaiKanjoKamoku: typed DataSet ZaiKanjoKamokuData.Designer.vb
CREATE TABLE [M_ZaiKanjoKamoku] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [KamokuCode] int NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [KamokuName] nvarchar(100) NULL,
    [HyojiName] nvarchar(100) NULL,
    [Furigana] nvarchar(100) NULL,
    [KubunHenkoKbn] bit NULL,
    [YosoKbn] nvarchar(2) NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [BSPLKbn] nvarchar(2) NULL,
    [TotalHyoKbn] nvarchar(2) NULL,
    [TotalGyoKbn] int NULL,
    [TotalLevelKbn] int NULL,
    [TotalSeifuKbn] nvarchar(2) NULL,
    [ShukeisakiNaibuID] int NULL,
    [BumonShiyoKbn] bit NULL,
    [ProjectShiyoKbn] bit NULL,
    [KazeiKbn] int NULL,
    [ZeirituKbn] nvarchar(2) NULL,
    [ZeiritsuHenkoKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [GokeiTenkiKbn] bit NULL,
    [HojoShiyoKbn] bit NULL,
    [SpaceHojoShiyoKbn] bit NULL,
    [HojoNameTenkiKbn] bit NULL,
    [HojoMeisaiOutputKbn] bit NULL,
    [GuideDispKbn] nvarchar(2) NULL,
    [ShuyoChangeKbn] bit NULL,
    [KanjoKamokuKbn] int NULL,
    [HjNen] int NULL,
    [KessanKbn] int NULL,
    [KanjoKamokuCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    CONSTRAINT [PK_M_ZaiKanjoKamoku] PRIMARY KEY ([JimushoID], [NaibuID], [KamokuNaibuID])
);

-- M_ZaiMenuControl: typed DataSet ZaiMenuControlData.M.Designer.vb
CREATE TABLE [M_ZaiMenuControl] (
    [JimushoID] nvarchar(20) NOT NULL,
    [MenuID] nvarchar(100) NOT NULL,
    [MenuName] nvarchar(100) NULL,
    [FuncID] nvarchar(100) NULL,
    [MethodName] nvarchar(100) NULL,
    [FormID] nvarchar(100) NULL,
    [LicenceControl] nvarchar(100) NULL,
    [NoLicenceMode] nvarchar(100) NULL,
    [MenuFlg1] bit NULL,
    [MenuFlg2] bit NULL,
    [MenuFlg3] bit NULL,
    [MenuFlg4] bit NULL,
    [MenuFlg5] bit NULL,
    [MenuFlg6] bit NULL,
    [MenuFlg7] bit NULL,
    [MenuFlg8] bit NULL,
    [MenuFlg9] bit NULL,
    [Option1] bit NULL,
    [Option2] bit NULL,
    [Option3] bit NULL,
    [Option4] bit NULL,
    [Option5] bit NULL,
    [SubInputKbn] bit NULL,
    [PastNoEditKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiMenuControl] PRIMARY KEY ([JimushoID], [MenuID])
);

-- M_ZaiSeikyuKbnInfo: typed DataSet ZaiSeikyuKbnInfoData.Designer.vb
CREATE TABLE [M_ZaiSeikyuKbnInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [SeikyuKbn] nvarchar(2) NOT NULL,
    [FromDate] datetime NOT NULL,
    [ToDate] datetime NOT NULL,
    [HyojiName] nvarchar(100) NULL,
    [Name] nvarchar(100) NULL,
    [Ryakusho] nvarchar(100) NULL,
    [ControlKbn] nvarchar(2) NULL,
    [Remarks] nvarchar(100) NULL,
    [UseOutSide] datetime NULL,
    [IsMasterHide] bit NULL,
    [MasterHyojiName] nvarchar(100) NULL,
    [MasterName] nvarchar(100) NULL,
    [MasterRyakusho] nvarchar(100) NULL,
    [Keikasochi] nvarchar(2) NULL,
    [KeikasochiTekiyoDate] datetime NULL,
    [SeikyuKbnRealCode] nvarchar(2) NULL,
    [KeikasochiKigenFrom] datetime NULL,
    [KeikasochiKigenTo] datetime NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [Code] int NULL,
    CONSTRAINT [PK_M_ZaiSeikyuKbnInfo] PRIMARY KEY ([JimushoID], [SeikyuKbn], [FromDate], [ToDate])
);

-- M_ZaiShiwakeDenpyo: typed DataSet ZaiShiwakeDenpyoData.Designer.vb
CREATE TABLE [M_ZaiShiwakeDenpyo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [SerialNumber] int NOT NULL,
    [DeleteKbn] bit NULL,
    [KessanKbn] nvarchar(2) NULL,
    [NaibuTorihikiKbn] bit NULL,
    [InputSortNumber] int NULL,
    [DenpyoNumber] int NULL,
    [DenpyoDate] datetime NULL,
    [KariKamokuNaibuID] int NULL,
    [KariHojoNaibuID] int NULL,
    [KariBumonNaibuID] int NULL,
    [KariKingaku] decimal(15,0) NULL,
    [KariHasseigaku] decimal(15,0) NULL,
    [KariKariUkeShohizei] decimal(15,0) NULL,
    [KariKariBaraiShohizei] decimal(15,0) NULL,
    [KariInputKbn] nvarchar(2) NULL,
    [KariZeiritsuKbn] nvarchar(2) NULL,
    [KariKazeiKbn] int NULL,
    [KariSeikyuKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiHojoNaibuID] int NULL,
    [KashiBumonNaibuID] int NULL,
    [KashiKingaku] decimal(15,0) NULL,
    [KashiHasseigaku] decimal(15,0) NULL,
    [KashiKariUkeShohizei] decimal(15,0) NULL,
    [KashiKariBaraiShohizei] decimal(15,0) NULL,
    [KashiInputKbn] nvarchar(2) NULL,
    [KashiZeiritsuKbn] nvarchar(2) NULL,
    [KashiKazeiKbn] int NULL,
    [KashiSeikyuKbn] nvarchar(2) NULL,
    [Kingaku] decimal(15,0) NULL,
    [Tekiyo] nvarchar(400) NULL,
    [KakuninMarkNaibuID] int NULL,
    [InputStyleKbn] nvarchar(2) NULL,
    [ModeKbn] nvarchar(2) NULL,
    [KariShohizeiSeikyuKbn] int NULL,
    [KashiShohizeiSeikyuKbn] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    [IsZeigakuOverWrite] bit NULL,
    [IsZeigakuDenpyoOmit] bit NULL,
    CONSTRAINT [PK_M_ZaiShiwakeDenpyo] PRIMARY KEY ([JimushoID], [NaibuID], [SerialNumber])
);

-- M_ZaiShiwakeJishoMeisai: typed DataSet ZaiShiwakeJishoMeisaiData.Designer.vb
CREATE TABLE [M_ZaiShiwakeJishoMeisai] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [JishoID] int NOT NULL,
    [MeisaiID] int NOT NULL,
    [KariKamokuNaibuID] int NULL,
    [KariHojoNaibuID] int NULL,
    [KariBumonNaibuID] int NULL,
    [KariInputKbn] nvarchar(2) NULL,
    [KariZeiritsuKbn] nvarchar(2) NULL,
    [KariKazeiKbn] int NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiHojoNaibuID] int NULL,
    [KashiBumonNaibuID] int NULL,
    [KashiInputKbn] nvarchar(2) NULL,
    [KashiZeiritsuKbn] nvarchar(2) NULL,
    [KashiKazeiKbn] int NULL,
    [Kingaku] decimal(15,0) NULL,
    [Tekiyo] nvarchar(400) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [KariSeikyuKbn] nvarchar(2) NULL,
    [KashiSeikyuKbn] nvarchar(2) NULL,
    [ShohizeiKingaku] decimal(15,0) NULL,
    [TokureiName] nvarchar(100) NULL,
    [IsZeigakuOverWrite] bit NULL,
    [IsZeigakuDenpyoOmit] bit NULL,
    [InvoiceNumber] nvarchar(20) NULL,
    CONSTRAINT [PK_M_ZaiShiwakeJishoMeisai] PRIMARY KEY ([JimushoID], [NaibuID], [JishoID], [MeisaiID])
);

-- M_ZaiShiwakeKakuteiTsuki: typed DataSet ZaiShiwakeKakuteiTsukiData.Designer.vb
CREATE TABLE [M_ZaiShiwakeKakuteiTsuki] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KakuteiTsukiKbn1] bit NULL,
    [KakuteiTsukiKbn2] bit NULL,
    [KakuteiTsukiKbn3] bit NULL,
    [KakuteiTsukiKbn4] bit NULL,
    [KakuteiTsukiKbn5] bit NULL,
    [KakuteiTsukiKbn6] bit NULL,
    [KakuteiTsukiKbn7] bit NULL,
    [KakuteiTsukiKbn8] bit NULL,
    [KakuteiTsukiKbn9] bit NULL,
    [KakuteiTsukiKbn10] bit NULL,
    [KakuteiTsukiKbn11] bit NULL,
    [KakuteiTsukiKbn12] bit NULL,
    [KakuteiTsukiKbn13] bit NULL,
    [KakuteiTsukiKbnYoku1] bit NULL,
    [KakuteiTsukiKbnYoku2] bit NULL,
    [KakuteiTsukiKbnYoku3] bit NULL,
    [KomonsakiKakuteiTsukiKbn1] bit NULL,
    [KomonsakiKakuteiTsukiKbn2] bit NULL,
    [KomonsakiKakuteiTsukiKbn3] bit NULL,
    [KomonsakiKakuteiTsukiKbn4] bit NULL,
    [KomonsakiKakuteiTsukiKbn5] bit NULL,
    [KomonsakiKakuteiTsukiKbn6] bit NULL,
    [KomonsakiKakuteiTsukiKbn7] bit NULL,
    [KomonsakiKakuteiTsukiKbn8] bit NULL,
    [KomonsakiKakuteiTsukiKbn9] bit NULL,
    [KomonsakiKakuteiTsukiKbn10] bit NULL,
    [KomonsakiKakuteiTsukiKbn11] bit NULL,
    [KomonsakiKakuteiTsukiKbn12] bit NULL,
    [KomonsakiKakuteiTsukiKbn13] bit NULL,
    [KomonsakiKakuteiTsukiKbnYoku1] bit NULL,
    [KomonsakiKakuteiTsukiKbnYoku2] bit NULL,
    [KomonsakiKakuteiTsukiKbnYoku3] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiShiwakeKakuteiTsuki] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_ZaiShiwakeMaisu: columns from the SQL of ZaiFwShohizeiKbnGenponLogic.vb, ZaiShiwakeDenpyoDac.vb
CREATE TABLE [M_ZaiShiwakeMaisu] (
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiSystemInfo: typed DataSet ZaiSystemInfoData.Designer.vb
CREATE TABLE [M_ZaiSystemInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [SystemKbn] nvarchar(2) NULL,
    [SystemName] nvarchar(100) NULL,
    [Option1] bit NULL,
    [Option1ToKigen] datetime NULL,
    [Option2] bit NULL,
    [Option2ToKigen] datetime NULL,
    [Option3] bit NULL,
    [Option3ToKigen] datetime NULL,
    [Option4] bit NULL,
    [Option4ToKigen] datetime NULL,
    [Option5] bit NULL,
    [Option5ToKigen] datetime NULL,
    [KamokutaikeiVersion] int NULL,
    [ChohyoFontOriginalKbn] nvarchar(2) NULL,
    [ShiwakeKingakuZeroInputKbn] bit NULL,
    [ShiwakeKingakuMinusInputKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiSystemInfo] PRIMARY KEY ([JimushoID])
);

-- M_ZaiTorihikisakiUseStatusInfo: typed DataSet ZaiTorihikisakiUseStatusInfoData.Designer.vb
CREATE TABLE [M_ZaiTorihikisakiUseStatusInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [TorihikisakiID] nvarchar(20) NOT NULL,
    [UseCount] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiTorihikisakiUseStatusInfo] PRIMARY KEY ([JimushoID], [NaibuID], [TorihikisakiID])
);

-- M_ZaiUserSetteiMenu: typed DataSet ZaiUserSetteiMenuData.Designer.vb
CREATE TABLE [M_ZaiUserSetteiMenu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [MenuNumber] int NULL,
    [SelectMenuNumber] int NULL,
    [MenuID] nvarchar(100) NULL,
    [UserID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiUserSetteiMenuUser: typed DataSet ZaiUserSetteiMenuUserData.Designer.vb
CREATE TABLE [M_ZaiUserSetteiMenuUser] (
    [JimushoID] nvarchar(20) NULL,
    [UserID] nvarchar(20) NULL,
    [MenuNumber] int NULL,
    [SelectMenuNumber] int NULL,
    [MenuID] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- T_FwkExclusion: columns from the SQL of FwkExclusionDac.vb
CREATE TABLE [T_FwkExclusion] (
    [ExclusionGuid] nvarchar(100) NULL,
    [UserID] nvarchar(20) NULL,
    [JimushoID] nvarchar(20) NULL,
    [SubSystemID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [DetailesFuncID] nvarchar(100) NULL,
    [ExclusionLevel] int NULL,
    [FromNendo] int NULL,
    [ToNendo] int NULL,
    [RegistTime] datetime NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- T_FwkLoginUser: columns from the SQL of ZaiBunsanControlDac.vb
CREATE TABLE [T_FwkLoginUser] (
    [JimushoID] nvarchar(20) NULL,
    [UserID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- T_FwkQueryNotification: columns from the SQL of FwkQueryNotificationInfoDac.vb
CREATE TABLE [T_FwkQueryNotification] (
    [NotificationNo] nvarchar(20) NULL,
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [SubSystemID] nvarchar(20) NULL,
    [Identifier] nvarchar(100) NULL,
    [SyoriID] nvarchar(20) NULL,
    [UserID] nvarchar(20) NULL,
    [Paramater1] nvarchar(100) NULL,
    [Paramater2] nvarchar(100) NULL,
    [Paramater3] nvarchar(100) NULL,
    [UpdateTime] datetime NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- T_ZaiGetsujiSelecterInfo: typed DataSet ZaiGetsujiSelecterInfoData.Designer.vb
CREATE TABLE [T_ZaiGetsujiSelecterInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [UserID] nvarchar(20) NULL,
    [Tsukisu] int NULL,
    [TsukiTsukisu] int NULL,
    [ListScrollPositionX] int NULL,
    [ListScrollPositionY] int NULL,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [RowVersion] timestamp
);

-- T_ZaiShiwakeDenpyoInsert: columns from the SQL of ZaiBunsanControlDac.vb, ZaiFw2ShiwakeDenpyoDac.vb (024)
CREATE TABLE [T_ZaiShiwakeDenpyoInsert] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [RowVersionFrom] binary(8) NULL,
    [RowVersionTo] binary(8) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- T_ZaiShiwakeDenpyoInsertPreData: columns from the SQL of ZaiBunsanControlDac.vb
CREATE TABLE [T_ZaiShiwakeDenpyoInsertPreData] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- T_ZaiShiwakeDenpyoTemp: typed DataSet ZaiShiwakeDenpyoTempData.Designer.vb
CREATE TABLE [T_ZaiShiwakeDenpyoTemp] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [DenpyoKanriNumber] int NOT NULL,
    [SerialNumber] int NULL,
    [DeleteKbn] bit NULL,
    [KessanKbn] nvarchar(2) NULL,
    [NaibuTorihikiKbn] bit NULL,
    [InputSortNumber] int NULL,
    [DenpyoNumber] int NULL,
    [DenpyoDate] datetime NULL,
    [KariKamokuNaibuID] int NULL,
    [KariHojoNaibuID] int NULL,
    [KariBumonNaibuID] int NULL,
    [KariKingaku] decimal(15,0) NULL,
    [KariHasseigaku] decimal(15,0) NULL,
    [KariKariUkeShohizei] decimal(15,0) NULL,
    [KariKariBaraiShohizei] decimal(15,0) NULL,
    [KariInputKbn] nvarchar(2) NULL,
    [KariZeiritsuKbn] nvarchar(2) NULL,
    [KariKazeiKbn] int NULL,
    [KariSeikyuKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiHojoNaibuID] int NULL,
    [KashiBumonNaibuID] int NULL,
    [KashiKingaku] decimal(15,0) NULL,
    [KashiHasseigaku] decimal(15,0) NULL,
    [KashiKariUkeShohizei] decimal(15,0) NULL,
    [KashiKariBaraiShohizei] decimal(15,0) NULL,
    [KashiInputKbn] nvarchar(2) NULL,
    [KashiZeiritsuKbn] nvarchar(2) NULL,
    [KashiKazeiKbn] int NULL,
    [KashiSeikyuKbn] nvarchar(2) NULL,
    [Kingaku] decimal(15,0) NULL,
    [Tekiyo] nvarchar(400) NULL,
    [KakuninMarkNaibuID] int NULL,
    [InputStyleKbn] nvarchar(2) NULL,
    [ModeKbn] nvarchar(2) NULL,
    [SakuseiKbn] nvarchar(2) NULL,
    [KakuteiKbn] nvarchar(2) NULL,
    [KoshinKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    [IsZeigakuOverWrite] bit NULL,
    [IsZeigakuDenpyoOmit] bit NULL,
    CONSTRAINT [PK_T_ZaiShiwakeDenpyoTemp] PRIMARY KEY ([JimushoID], [NaibuID], [DenpyoKanriNumber])
);

-- T_ZaiTodayInvoiceInfo: typed DataSet ZaiTodayInvoiceInfoData.Designer.vb
CREATE TABLE [T_ZaiTodayInvoiceInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [RegistratedNumber] nvarchar(20) NOT NULL,
    [UpdateDate] datetime NOT NULL,
    [Process] nvarchar(100) NULL,
    [Correct] nvarchar(100) NULL,
    [RegistrationDate] datetime NULL,
    [DisposalDate] datetime NULL,
    [ExpireDate] datetime NULL,
    [Name] nvarchar(100) NULL,
    [InvoiceNumber] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_T_ZaiTodayInvoiceInfo] PRIMARY KEY ([RegistratedNumber], [UpdateDate])
);

-- ===== Other tables read or written by the SQL of 007 Zai.Fw.DataAccess =====

-- M_CmmIkoChukiMapInitial: columns from the SQL of CmmIkoChukiMapInitialDac.vb
CREATE TABLE [M_CmmIkoChukiMapInitial] (
    [JimushoID] nvarchar(20) NULL,
    [GroupID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmIkoKamokuMap: columns from the SQL of CmmIkoKamokuMapDac.vb
CREATE TABLE [M_CmmIkoKamokuMap] (
    [JimushoID] nvarchar(20) NULL,
    [MapSetteiName] nvarchar(100) NULL,
    [KamokuCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmIkoKamokuMapInitial: columns from the SQL of CmmIkoKamokuMapInitialDac.vb
CREATE TABLE [M_CmmIkoKamokuMapInitial] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [PapwinKamokuKijunCode] nvarchar(20) NULL,
    [PapwinKamokuNaibuCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmIkoKamokuMapList: columns from the SQL of CmmIkoKamokuMapListDac.vb
CREATE TABLE [M_CmmIkoKamokuMapList] (
    [JimushoID] nvarchar(20) NULL,
    [MapSetteiName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmJimushoInfo: typed DataSet CmmJimushoInfoData.Designer.vb
CREATE TABLE [M_CmmJimushoInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [JimushoName] nvarchar(100) NULL,
    [ZeirishiHoujinKbn] nvarchar(2) NULL,
    [Address1] nvarchar(400) NULL,
    [Address2] nvarchar(400) NULL,
    [ShozokuZeirishikai] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmJimushoShohyo: columns from the SQL of CmmJimushoShohyoDac.vb
CREATE TABLE [M_CmmJimushoShohyo] (
    [JimushoID] nvarchar(20) NULL,
    [ShohyoImage] varbinary(max) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiBank: columns from the SQL of CmmKomonsakiBankDac.vb
CREATE TABLE [M_CmmKomonsakiBank] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BankID] nvarchar(20) NULL,
    [BankName] nvarchar(100) NULL,
    [ShitenName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiBumonInfo: columns from the SQL of CmmKomonsakiBumonInfoDac.vb, and the columns of its typed DataSet, which the DAC fills with SELECT *
CREATE TABLE [M_CmmKomonsakiBumonInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonCode] nvarchar(20) NULL,
    [BumonName] nvarchar(100) NULL,
    [BumonLevel] nvarchar(100) NULL,
    [CommonhiBumon] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiEigyoSeiseki: typed DataSet CmmKomonsakiEigyoSeisekiData.Designer.vb
CREATE TABLE [M_CmmKomonsakiEigyoSeiseki] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [Kisu] int NOT NULL,
    [KishuHiduke] datetime NULL,
    [KimatsuHiduke] datetime NULL,
    [Uriagedaka] decimal(15,0) NULL,
    [UriageSorieki] decimal(15,0) NULL,
    [EigyoRieki] decimal(15,0) NULL,
    [YakuinHoshu] decimal(15,0) NULL,
    [KeijoRieki] decimal(15,0) NULL,
    [ZeibikimaeTokirieki] decimal(15,0) NULL,
    [KazeiShotoku] decimal(15,0) NULL,
    [HojinzeiShotokuzei] decimal(15,0) NULL,
    [Juminzei] decimal(15,0) NULL,
    [Jigyozei] decimal(15,0) NULL,
    [Shohizei] decimal(15,0) NULL,
    [KurikoshiKessonkin] decimal(15,0) NULL,
    [ShisanTotal] decimal(15,0) NULL,
    [FusaiTotal] decimal(15,0) NULL,
    [ShihonTotal] decimal(15,0) NULL,
    [Shihonkin] decimal(15,0) NULL,
    [Jugyoinsu] int NULL,
    [KazeiKbn] nvarchar(2) NULL,
    [JigyoKbn1] bit NULL,
    [JigyoKbn2] bit NULL,
    [JigyoKbn3] bit NULL,
    [JigyoKbn4] bit NULL,
    [JigyoKbn5] bit NULL,
    [KazeiUriage] decimal(15,0) NULL,
    [KamikiKazeiUriage] decimal(15,0) NULL,
    [KamikiKyuyoShiharaiGaku] decimal(15,0) NULL,
    [KariukeShohizei] decimal(15,0) NULL,
    [KazeiShiire] decimal(15,0) NULL,
    [Setsubitoshi] decimal(15,0) NULL,
    [KaribaraiShohizei] decimal(15,0) NULL,
    [ZeigakuHonsoku] decimal(15,0) NULL,
    [Zeigakukani] decimal(15,0) NULL,
    [TokkiJiko] nvarchar(100) NULL,
    [JigyoKbn6] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_CmmKomonsakiEigyoSeiseki] PRIMARY KEY ([JimushoID], [NaibuID], [Kisu])
);

-- M_CmmKomonsakiJigyoshoInfo: columns from the SQL of CmmKomonsakiJigyoshoInfoDac.vb
CREATE TABLE [M_CmmKomonsakiJigyoshoInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [JigyoshoCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiKabunushiDozoku: columns from the SQL of CmmKomonsakiKabunushiDozokuDac.vb
CREATE TABLE [M_CmmKomonsakiKabunushiDozoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KabunushiCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiKeiriTantosha: columns from the SQL of CmmKomonsakiKeiriTantoshaDac.vb
CREATE TABLE [M_CmmKomonsakiKeiriTantosha] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KeiriTantoshaID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiNozeishaKazoku: columns from the SQL of CmmKomonsakiNozeishaKazokuDac.vb
CREATE TABLE [M_CmmKomonsakiNozeishaKazoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KazokuID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiShohizeiTodokeInfo: columns from the SQL of CmmKomonsakiShohizeiTodokeInfoDac.vb
CREATE TABLE [M_CmmKomonsakiShohizeiTodokeInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [Renban] int NULL,
    [TodokedeName] nvarchar(100) NULL,
    [TeishutsuDate] datetime NULL,
    [TekiyoDate] datetime NULL,
    [TantoshaName] nvarchar(100) NULL,
    [KakuninshaName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiShohyo: columns from the SQL of CmmKomonsakiShohyoDac.vb
CREATE TABLE [M_CmmKomonsakiShohyo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ShohyoImage] varbinary(max) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiYakuinInfo: columns from the SQL of CmmKomonsakiYakuinInfoDac.vb
CREATE TABLE [M_CmmKomonsakiYakuinInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [YakuinID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmKomonsakiZeiShinkokuInfo: typed DataSet CmmKomonsakiZeiShinkokuInfoData.Designer.vb
CREATE TABLE [M_CmmKomonsakiZeiShinkokuInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [Kisu] int NOT NULL,
    [KishuHiduke] datetime NULL,
    [KimatsuHiduke] datetime NULL,
    [KazeiKbn] nvarchar(2) NULL,
    [KazeiUriagedaka] decimal(15,0) NULL,
    [Shohizei] decimal(15,0) NULL,
    [Todokedesho1] nvarchar(100) NULL,
    [TeishutsuDate1] datetime NULL,
    [TekiyoStartDate1] datetime NULL,
    [Todokedesho2] nvarchar(100) NULL,
    [TeishutsuDate2] datetime NULL,
    [TekiyoStartDate2] datetime NULL,
    [Todokedesho3] nvarchar(100) NULL,
    [TeishutsuDate3] datetime NULL,
    [TekiyoStartDate3] datetime NULL,
    [Renban] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_CmmKomonsakiZeiShinkokuInfo] PRIMARY KEY ([JimushoID], [NaibuID], [Kisu])
);

-- M_CmmKomonsakiZeimuDairi: columns from the SQL of CmmKomonsakiZeimuDairiDac.vb
CREATE TABLE [M_CmmKomonsakiZeimuDairi] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [TeishutsuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmShokuinInfo: columns from the SQL of CmmShokuinInfoDac.vb
CREATE TABLE [M_CmmShokuinInfo] (
    [JimushoID] nvarchar(20) NULL,
    [ShokuinNumber] int NULL,
    [UserID] nvarchar(20) NULL,
    [ZeirishiKbn] nvarchar(2) NULL,
    [ShokuinName] nvarchar(100) NULL,
    [BirthDay] nvarchar(100) NULL,
    [Seibetsu] nvarchar(100) NULL,
    [ZipCode] nvarchar(20) NULL,
    [Address] nvarchar(400) NULL,
    [Tel] nvarchar(100) NULL,
    [KeitaiTel] nvarchar(100) NULL,
    [MailAddress] nvarchar(400) NULL,
    [SaiyoDate] datetime NULL,
    [TaishokuDate] datetime NULL,
    [Tekiyo] nvarchar(400) NULL,
    [ZeirishiNumber] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_CmmWareki: columns from the SQL of CmmWarekiDac.vb
CREATE TABLE [M_CmmWareki] (
    [EraNumber] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBasicCheckControl: typed DataSet ZaiBasicCheckControlData.vb
CREATE TABLE [M_ZaiBasicCheckControl] (
    [JimushoID] nvarchar(20) NOT NULL,
    [CheckType] nvarchar(2) NOT NULL,
    [CheckName] nvarchar(100) NULL,
    [HasZenkihi] bit NULL,
    [HasKishuhi] bit NULL,
    [HasYosanTasseiritsu] bit NULL,
    [HasOneZenkihi] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiBasicCheckControl] PRIMARY KEY ([JimushoID], [CheckType])
);

-- M_ZaiBumonHaifuHassei: columns from the SQL of ZaiBumonHaifuHasseiDac.vb; the months 1-11 beside the 12 and 13 the
-- callers name, as UP_ZaiFw2SetBumonHaifugaku writes every month
CREATE TABLE [M_ZaiBumonHaifuHassei] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KyotsuhiBumonNaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [HaifuHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku1] decimal(15,0) NULL,
    [HaifuHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku2] decimal(15,0) NULL,
    [HaifuHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku3] decimal(15,0) NULL,
    [HaifuHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku4] decimal(15,0) NULL,
    [HaifuHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku5] decimal(15,0) NULL,
    [HaifuHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku6] decimal(15,0) NULL,
    [HaifuHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku7] decimal(15,0) NULL,
    [HaifuHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku8] decimal(15,0) NULL,
    [HaifuHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku9] decimal(15,0) NULL,
    [HaifuHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku10] decimal(15,0) NULL,
    [HaifuHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku11] decimal(15,0) NULL,
    [HaifuHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku12] decimal(15,0) NULL,
    [HaifuHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [HaifuHasseiGaku13] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBumonHaifuShukei: columns from the SQL of ZaiBumonHaifuShukeiDac.vb
CREATE TABLE [M_ZaiBumonHaifuShukei] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [HaihusakiBumonNaibuID] int NULL,
    [BumonCode] nvarchar(100) NULL,
    [KyotsuhiBumon] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBumonHaifuritsu: columns from the SQL of ZaiBumonHaifuritsuDac.vb
CREATE TABLE [M_ZaiBumonHaifuritsu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [HaihusakiBumonNaibuID] int NULL,
    [Haifuritsu] decimal(9,4) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBumonHojoKamokuZandaka: columns from the SQL of ZaiDacBase.vb
CREATE TABLE [M_ZaiBumonHojoKamokuZandaka] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KarikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku12] decimal(15,0) NULL,
    [KashikataHasseiGaku12] decimal(15,0) NULL,
    [KarikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku13] decimal(15,0) NULL,
    [KashikataHasseiGaku13] decimal(15,0) NULL,
    [KarikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku1] decimal(15,0) NULL,
    [KashikataHasseiGaku1] decimal(15,0) NULL,
    [KarikataHasseiGaku2] decimal(15,0) NULL,
    [KashikataHasseiGaku2] decimal(15,0) NULL,
    [KarikataHasseiGaku3] decimal(15,0) NULL,
    [KashikataHasseiGaku3] decimal(15,0) NULL,
    [KarikataHasseiGaku4] decimal(15,0) NULL,
    [KashikataHasseiGaku4] decimal(15,0) NULL,
    [KarikataHasseiGaku5] decimal(15,0) NULL,
    [KashikataHasseiGaku5] decimal(15,0) NULL,
    [KarikataHasseiGaku6] decimal(15,0) NULL,
    [KashikataHasseiGaku6] decimal(15,0) NULL,
    [KarikataHasseiGaku7] decimal(15,0) NULL,
    [KashikataHasseiGaku7] decimal(15,0) NULL,
    [KarikataHasseiGaku8] decimal(15,0) NULL,
    [KashikataHasseiGaku8] decimal(15,0) NULL,
    [KarikataHasseiGaku9] decimal(15,0) NULL,
    [KashikataHasseiGaku9] decimal(15,0) NULL,
    [KarikataHasseiGaku10] decimal(15,0) NULL,
    [KashikataHasseiGaku10] decimal(15,0) NULL,
    [KarikataHasseiGaku11] decimal(15,0) NULL,
    [KashikataHasseiGaku11] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBumonHojoNenIkkatsu: typed DataSet ZaiBumonHojoNenIkkatsuData.Designer.vb
CREATE TABLE [M_ZaiBumonHojoNenIkkatsu] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [BumonNaibuID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [HojoNaibuID] int NOT NULL,
    [KiKbn] nvarchar(2) NOT NULL,
    [KarikataNenIkkatsuKaribaraiShohizeiKessanNashi] decimal(15,0) NULL,
    [KashikataNenIkkatsuKaribaraiShohizeiKessanNashi] decimal(15,0) NULL,
    [KarikataNenIkkatsuKaribaraiShohizei] decimal(15,0) NULL,
    [KashikataNenIkkatsuKaribaraiShohizei] decimal(15,0) NULL,
    [KarikataNenIkkatsuKariukeShohizeiKessanNashi] decimal(15,0) NULL,
    [KashikataNenIkkatsuKariukeShohizeiKessanNashi] decimal(15,0) NULL,
    [KarikataNenIkkatsuKariukeShohizei] decimal(15,0) NULL,
    [KashikataNenIkkatsuKariukeShohizei] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiBumonHojoNenIkkatsu] PRIMARY KEY ([JimushoID], [NaibuID], [BumonNaibuID], [KamokuNaibuID], [HojoNaibuID], [KiKbn])
);

-- M_ZaiBumonKamokuNenIkkatsu: columns from the SQL of ZaiDacBase.vb
CREATE TABLE [M_ZaiBumonKamokuNenIkkatsu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBumonKamokuZandaka: columns from the SQL of ZaiDacBase.vb
CREATE TABLE [M_ZaiBumonKamokuZandaka] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KarikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku1] decimal(15,0) NULL,
    [KashikataHasseiGaku1] decimal(15,0) NULL,
    [KarikataHasseiGaku2] decimal(15,0) NULL,
    [KashikataHasseiGaku2] decimal(15,0) NULL,
    [KarikataHasseiGaku3] decimal(15,0) NULL,
    [KashikataHasseiGaku3] decimal(15,0) NULL,
    [KarikataHasseiGaku4] decimal(15,0) NULL,
    [KashikataHasseiGaku4] decimal(15,0) NULL,
    [KarikataHasseiGaku5] decimal(15,0) NULL,
    [KashikataHasseiGaku5] decimal(15,0) NULL,
    [KarikataHasseiGaku6] decimal(15,0) NULL,
    [KashikataHasseiGaku6] decimal(15,0) NULL,
    [KarikataHasseiGaku7] decimal(15,0) NULL,
    [KashikataHasseiGaku7] decimal(15,0) NULL,
    [KarikataHasseiGaku8] decimal(15,0) NULL,
    [KashikataHasseiGaku8] decimal(15,0) NULL,
    [KarikataHasseiGaku9] decimal(15,0) NULL,
    [KashikataHasseiGaku9] decimal(15,0) NULL,
    [KarikataHasseiGaku10] decimal(15,0) NULL,
    [KashikataHasseiGaku10] decimal(15,0) NULL,
    [KarikataHasseiGaku11] decimal(15,0) NULL,
    [KashikataHasseiGaku11] decimal(15,0) NULL,
    [KarikataHasseiGaku12] decimal(15,0) NULL,
    [KashikataHasseiGaku12] decimal(15,0) NULL,
    [KarikataHasseiGaku13] decimal(15,0) NULL,
    [KashikataHasseiGaku13] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiBumonNinzuMenseki: typed DataSet ZaiBumonNinzuMensekiData.Designer.vb
CREATE TABLE [M_ZaiBumonNinzuMenseki] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [Tsuki13] int NULL,
    [BumonNaibuID] int NOT NULL,
    [SetteiKbn] nvarchar(2) NOT NULL,
    [Tsuki1] int NULL,
    [Tsuki2] int NULL,
    [Tsuki3] int NULL,
    [Tsuki4] int NULL,
    [Tsuki5] int NULL,
    [Tsuki6] int NULL,
    [Tsuki7] int NULL,
    [Tsuki8] int NULL,
    [Tsuki9] int NULL,
    [Tsuki10] int NULL,
    [Tsuki11] int NULL,
    [Tsuki12] int NULL,
    [BumonLevel] nvarchar(100) NULL,
    [KyotsuhiBumon] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiBumonNinzuMenseki] PRIMARY KEY ([JimushoID], [NaibuID], [BumonNaibuID], [SetteiKbn])
);

-- M_ZaiBumonYosan: columns from the SQL of ZaiBumonYosanDac.vb
CREATE TABLE [M_ZaiBumonYosan] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [YosanGaku1] decimal(15,0) NULL,
    [YosanGaku2] decimal(15,0) NULL,
    [YosanGaku3] decimal(15,0) NULL,
    [YosanGaku4] decimal(15,0) NULL,
    [YosanGaku5] decimal(15,0) NULL,
    [YosanGaku6] decimal(15,0) NULL,
    [YosanGaku7] decimal(15,0) NULL,
    [YosanGaku8] decimal(15,0) NULL,
    [YosanGaku9] decimal(15,0) NULL,
    [YosanGaku10] decimal(15,0) NULL,
    [YosanGaku11] decimal(15,0) NULL,
    [YosanGaku12] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFChoseiInputKbnName: typed DataSet ZaiCFChoseiInputKbnNameData.Designer.vb
CREATE TABLE [M_ZaiCFChoseiInputKbnName] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [ChoseiInputKbnName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFChoseiKamoku: columns from the SQL of ZaiCFChoseiKamokuDac.vb
CREATE TABLE [M_ZaiCFChoseiKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [ChoseiKamokuNaibuID] int NULL,
    [DisplayOrder] int NULL,
    [ChoseiKamokuCode] nvarchar(20) NULL,
    [ChoseiKamokuName] nvarchar(100) NULL,
    [ChoseiKamokuKbn] nvarchar(2) NULL,
    [DeleteKahiKbn] bit NULL,
    [Biko] nvarchar(100) NULL,
    [Kingaku] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFChoseiKamokuGenpon: columns from the SQL of ZaiCFChoseiKamokuGenponDac.vb,
-- and the columns ZaiCfCfChoseiKamokuDac.InsertInfoFromGenpon (045) copies from it
CREATE TABLE [M_ZaiCFChoseiKamokuGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [ChoseiKamokuNaibuID] int NULL,
    [DisplayOrder] int NULL,
    [ChoseiKamokuCode] nvarchar(20) NULL,
    [ChoseiKamokuName] nvarchar(100) NULL,
    [ChoseiKamokuKbn] nvarchar(2) NULL,
    [DeleteKahiKbn] bit NULL,
    [Biko] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFChoseiKamokuInyoSettei: typed DataSet ZaiCFChoseiKamokuInyoSetteiData.Designer.vb
CREATE TABLE [M_ZaiCFChoseiKamokuInyoSettei] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ShosaiChoseiInputKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuNaibuID] int NULL,
    [KagenKbn] nvarchar(2) NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [ChoseiKamokuNaibuID] int NULL,
    [Renban] int NULL,
    [ShikibetsuKamokuKbn] nvarchar(2) NULL,
    [KamokuTaikeiID] int NULL,
    [HojoNaibuID] int NULL,
    [InyoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFChoseiKamokuInyoSetteiGenpon: columns from the SQL of ZaiCFChoseiKamokuInyoSetteiGenponDac.vb,
-- and the columns ZaiCfCfChoseiKamokuInyoSetteiDac.InsertInfoFromGenpon (045) copies from it
CREATE TABLE [M_ZaiCFChoseiKamokuInyoSetteiGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [ChoseiKamokuNaibuID] int NULL,
    [Renban] int NULL,
    [ShikibetsuKamokuKbn] nvarchar(2) NULL,
    [ShosaiChoseiInputKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuNaibuID] int NULL,
    [KagenKbn] nvarchar(2) NULL,
    [InyoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFGenkinDotobutsuOutput: columns from the SQL of ZaiCFGenkinDotobutsuOutputDac.vb
CREATE TABLE [M_ZaiCFGenkinDotobutsuOutput] (
    [JimushoID] nvarchar(20) NULL,
    [OutputNumber] int NULL,
    [OutputGroup] nvarchar(100) NULL,
    [ItemName1] nvarchar(100) NULL,
    [ItemName2] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFGenkinDotobutsuOutputShosai: columns from the SQL of ZaiCFGenkinDotobutsuOutputShosaiDac.vb
CREATE TABLE [M_ZaiCFGenkinDotobutsuOutputShosai] (
    [JimushoID] nvarchar(20) NULL,
    [OutputNumber] int NULL,
    [Renban] int NULL,
    [KishuKimatsuKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuNaibuID] int NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [KagenKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFHojoKamoku: typed DataSet ZaiCFHojoKamokuData.Designer.vb
CREATE TABLE [M_ZaiCFHojoKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [HojoCode] nvarchar(20) NULL,
    [HyojiName] nvarchar(100) NULL,
    [Furigana] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFKamoku: typed DataSet ZaiCFKamokuData.Designer.vb
CREATE TABLE [M_ZaiCFKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [CFKamokuNaibuID] int NULL,
    [DisplayOrder] int NULL,
    [CFKamokuCode] nvarchar(20) NULL,
    [CFKamokuName] nvarchar(100) NULL,
    [MidashiMeisaiKbn] nvarchar(2) NULL,
    [ShukeisakiCFKamokuNaibuID] int NULL,
    [MidashiCFKamokuNaibuID] int NULL,
    [BunsekiKbn] nvarchar(2) NULL,
    [KbnNameItemName2] nvarchar(100) NULL,
    [KbnNameItemID] nvarchar(20) NULL,
    [KamokuTaikeiID] int NULL,
    [Renban] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFKamokuGenpon: columns from the SQL of ZaiCFKamokuGenponDac.vb,
-- and the columns ZaiCfCfKamokuDac.InsertInfoFromGenpon (045) copies from it
CREATE TABLE [M_ZaiCFKamokuGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [CFKamokuNaibuID] int NULL,
    [DisplayOrder] int NULL,
    [CFKamokuCode] nvarchar(20) NULL,
    [CFKamokuName] nvarchar(100) NULL,
    [MidashiMeisaiKbn] nvarchar(2) NULL,
    [ShukeisakiCFKamokuNaibuID] int NULL,
    [MidashiCFKamokuNaibuID] int NULL,
    [BunsekiKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFKamokuInyoSettei: typed DataSet ZaiCFKamokuInyoSetteiData.Designer.vb
CREATE TABLE [M_ZaiCFKamokuInyoSettei] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ShikibetsuKamokuKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuNaibuID] int NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [HojoNaibuID] int NULL,
    [InyoKbn] nvarchar(2) NULL,
    [KagenKbn] nvarchar(2) NULL,
    [CFKamokuNaibuID] int NULL,
    [Renban] int NULL,
    [KamokuTaikeiID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFKamokuInyoSetteiGenpon: columns from the SQL of ZaiCFKamokuInyoSetteiGenponDac.vb,
-- and the columns ZaiCfCfKamokuInyoSetteiDac.InsertInfoFromGenpon (045) copies from it
CREATE TABLE [M_ZaiCFKamokuInyoSetteiGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [CFKamokuNaibuID] int NULL,
    [Renban] int NULL,
    [NaibuID] int NULL,
    [ShikibetsuKamokuKbn] nvarchar(2) NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuNaibuID] int NULL,
    [KagenKbn] nvarchar(2) NULL,
    [InyoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFKanjoKamoku: typed DataSet ZaiCFKanjoKamokuData.Designer.vb
CREATE TABLE [M_ZaiCFKanjoKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [HyojiName] nvarchar(100) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [KamokuCode] int NULL,
    [Furigana] nvarchar(100) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [BSPLKbn] nvarchar(2) NULL,
    [TotalSeifuKbn] nvarchar(2) NULL,
    [HojoShiyoKbn] bit NULL,
    [SpaceHojoShiyoKbn] bit NULL,
    [GuideDispKbn] nvarchar(2) NULL,
    [ShuyoChangeKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFSagakuCheck: columns from the SQL of ZaiCFSagakuCheckDac.vb
CREATE TABLE [M_ZaiCFSagakuCheck] (
    [JimushoID] nvarchar(20) NULL,
    [Renban] int NULL,
    [ChoseiInputKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuNaibuID] int NULL,
    [KagenKbn] nvarchar(2) NULL,
    [KishuKimatsuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFZaimuZandaka: columns from the SQL of ZaiCFZaimuZandakaDac.vb
CREATE TABLE [M_ZaiCFZaimuZandaka] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [Renban] int NULL,
    [ShikibetsuKamokuKbn] nvarchar(2) NULL,
    [ShikibetsuKamokuNaibuID] int NULL,
    [TogetsuZandaka] decimal(15,0) NULL,
    [ZengetsuZandaka] decimal(15,0) NULL,
    [KariHasseiGaku] decimal(15,0) NULL,
    [KashiHasseiGaku] decimal(15,0) NULL,
    [HojoNaibuID] int NULL,
    [Kingaku] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiCFZandaka: columns from the SQL of ZaiCFZandakaDac.vb
CREATE TABLE [M_ZaiCFZandaka] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [CFKamokuNaibuID] int NULL,
    [Zandaka] decimal(15,0) NULL,
    [Kingaku] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiChohyoHyoKbn: columns from the SQL of ZaiChohyoHyoKbnDac.vb
CREATE TABLE [M_ZaiChohyoHyoKbn] (
    [JimushoID] nvarchar(20) NULL,
    [ChohyoNumber] int NULL,
    [HyoKbn] nvarchar(2) NULL,
    [HyoKbnName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiChohyoInyoKamoku: typed DataSet ZaiChohyoInyoKamokuData.Designer.vb
CREATE TABLE [M_ZaiChohyoInyoKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [HyoKbn] int NULL,
    [GyoRenban] int NULL,
    [KousinKbn] nvarchar(2) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [ChohyoNumber] int NULL,
    [InyoKamokuKbn] nvarchar(2) NULL,
    [InyoKamokuNaibuID] int NULL,
    [DisplayGyoRenbanOn] nvarchar(100) NULL,
    [KamokuCode] int NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [DisplayGyoRenbanOff] nvarchar(100) NULL,
    [ColumnOff] nvarchar(100) NULL,
    [ColumnOn] nvarchar(100) NULL,
    [ChohyoKamokuName] nvarchar(100) NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiChohyoInyoKamokuGenpon: typed DataSet ZaiChohyoInyoKamokuGenponData.Designer.vb
CREATE TABLE [M_ZaiChohyoInyoKamokuGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [HyoKbn] int NULL,
    [GyoRenban] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [ChohyoNumber] int NULL,
    [InyoKamokuKbn] nvarchar(2) NULL,
    [InyoKamokuNaibuID] int NULL,
    [DisplayGyoRenbanOn] nvarchar(100) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [KousinKbn] nvarchar(2) NULL,
    [KamokuCode] int NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [DisplayGyoRenbanOff] nvarchar(100) NULL,
    [ColumnOff] nvarchar(100) NULL,
    [ColumnOn] nvarchar(100) NULL,
    [ChohyoKamokuName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiChohyoMishiyoKamokuCheckInfo: columns from the SQL of ZaiChohyoMishiyoKamokuCheckInfoDac.vb
CREATE TABLE [M_ZaiChohyoMishiyoKamokuCheckInfo] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] int NULL,
    [ChohyoNumber] int NULL,
    [YosoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiChohyoName: columns from the SQL of ZaiChohyoNameDac.vb
CREATE TABLE [M_ZaiChohyoName] (
    [JimushoID] nvarchar(20) NULL,
    [ChohyoNumber] int NULL,
    [ChohyoName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiChohyoOrder: typed DataSet ZaiChohyoOrderData.Designer.vb
CREATE TABLE [M_ZaiChohyoOrder] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [NameKbn] nvarchar(2) NULL,
    [NameKakkoKbn] nvarchar(2) NULL,
    [ShiteiNameP] nvarchar(100) NULL,
    [ShiteiHyojiNameH] nvarchar(100) NULL,
    [ShiteiHyojiNameP] nvarchar(100) NULL,
    [ShiteiNameM] nvarchar(100) NULL,
    [ShiteiHyojiNameM] nvarchar(100) NULL,
    [SeifuKbn] nvarchar(2) NULL,
    [KingakuKakkoKbn] nvarchar(2) NULL,
    [KasenKbn] nvarchar(2) NULL,
    [HasseiHyogenKbn] nvarchar(2) NULL,
    [ZeroOutputKbn] nvarchar(2) NULL,
    [CodeOutputKbn] nvarchar(2) NULL,
    [KingakuOutputKbn] bit NULL,
    [HaichiKbn] nvarchar(2) NULL,
    [NameOutPutPos] int NULL,
    [ChohyoNumber] int NULL,
    [HyoKbn] int NULL,
    [Renban] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [ZeiritsuTekiyoKikanFrom] datetime NULL,
    [ZeiritsuTekiyoKikanTo] datetime NULL,
    [UseOutSide] datetime NULL,
    [UchiwakeNumber] int NULL,
    [ShiteiNameH] nvarchar(100) NULL,
    [TokushuLineKbn] int NULL,
    [TitleNumberingKbn] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiChohyoOrderGenpon: typed DataSet ZaiChohyoOrderGenponData.Designer.vb
CREATE TABLE [M_ZaiChohyoOrderGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [ChohyoNumber] int NULL,
    [HyoKbn] int NULL,
    [Renban] int NULL,
    [NameKbn] nvarchar(2) NULL,
    [ShiteiNameP] nvarchar(100) NULL,
    [ShiteiHyojiNameH] nvarchar(100) NULL,
    [ShiteiHyojiNameP] nvarchar(100) NULL,
    [NameKakkoKbn] nvarchar(2) NULL,
    [UchiwakeNumber] int NULL,
    [ShiteiNameH] nvarchar(100) NULL,
    [ShiteiNameM] nvarchar(100) NULL,
    [ShiteiHyojiNameM] nvarchar(100) NULL,
    [SeifuKbn] nvarchar(2) NULL,
    [KingakuKakkoKbn] nvarchar(2) NULL,
    [KasenKbn] nvarchar(2) NULL,
    [HasseiHyogenKbn] nvarchar(2) NULL,
    [ZeroOutputKbn] nvarchar(2) NULL,
    [CodeOutputKbn] nvarchar(2) NULL,
    [KingakuOutputKbn] bit NULL,
    [HaichiKbn] nvarchar(2) NULL,
    [NameOutPutPos] int NULL,
    [TokushuLineKbn] int NULL,
    [TitleNumberingKbn] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiColorDisplaySetting: typed DataSet ZaiColorDisplaySettingData.Designer.vb
CREATE TABLE [M_ZaiColorDisplaySetting] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [InputKbn] nvarchar(2) NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [KazeiKbnFrom] int NULL,
    [KazeiKbnTo] int NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [BackColorRed] int NULL,
    [BackColorGreen] int NULL,
    [BackColorBlue] int NULL,
    [KeigenZeiColorDisplayKbn] bit NULL,
    [KeigenZeiBackColorRed] int NULL,
    [KeigenZeiBackColorGreen] int NULL,
    [KeigenZeiBackColorBlue] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiColorDisplaySetting] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_ZaiColorSetting: typed DataSet ZaiColorSettingData.Designer.vb
CREATE TABLE [M_ZaiColorSetting] (
    [JimushoID] nvarchar(20) NULL,
    [ColorKbn] nvarchar(2) NULL,
    [KeyWord] nvarchar(100) NULL,
    [Color] nvarchar(100) NULL,
    [ExColor] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiEtaxKanjoKamoku: typed DataSet ZaiEtaxKanjoKamokuData.Designer.vb
CREATE TABLE [M_ZaiEtaxKanjoKamoku] (
    [JimushoID] nvarchar(20) NOT NULL,
    [Industry] nvarchar(100) NOT NULL,
    [Category] nvarchar(100) NOT NULL,
    [Code] nvarchar(20) NOT NULL,
    [InputNumber] int NOT NULL,
    [KamokuName] nvarchar(100) NULL,
    [Depth] int NULL,
    [IsTitle] bit NULL,
    [IsTotal] bit NULL,
    [IsAbstract] bit NULL,
    [RepeatSetKbn] int NULL,
    [ChukiContentCode] nvarchar(20) NULL,
    [ElementName] nvarchar(100) NULL,
    [IsDisable] bit NULL,
    [SheetKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiEtaxKanjoKamoku] PRIMARY KEY ([JimushoID], [Industry], [Category], [Code], [InputNumber])
);

-- M_ZaiEtaxKanjoKamokuMapping: typed DataSet ZaiEtaxKanjoKamokuMappingData.Designer.vb
CREATE TABLE [M_ZaiEtaxKanjoKamokuMapping] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [YosoKbn] nvarchar(2) NOT NULL,
    [IsTitle] bit NOT NULL,
    [Industry] nvarchar(100) NULL,
    [Category] nvarchar(100) NULL,
    [Code] nvarchar(20) NULL,
    [Category1] nvarchar(100) NULL,
    [Category2] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiEtaxKanjoKamokuMapping] PRIMARY KEY ([JimushoID], [NaibuID], [YosoKbn], [IsTitle])
);

-- M_ZaiEtaxKanjoKamokuMappingGenpon: typed DataSet ZaiEtaxKanjoKamokuMappingGenponData.Designer.vb
-- (NaibuID: ZaiEtaxKanjoKamokuMappingGenponDac.DeleteInfo narrows by it)
CREATE TABLE [M_ZaiEtaxKanjoKamokuMappingGenpon] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NULL,
    [KamokuTaikeiID] int NOT NULL,
    [YosoKbn] nvarchar(2) NOT NULL,
    [IsTitle] bit NOT NULL,
    [Industry] nvarchar(100) NULL,
    [Category] nvarchar(100) NULL,
    [Code] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiEtaxKanjoKamokuMappingGenpon] PRIMARY KEY ([JimushoID], [KamokuTaikeiID], [YosoKbn], [IsTitle])
);

-- M_ZaiFintechBankFileMappingAccount: columns from the SQL of ZaiFintechBankFileMappingAccountDac.vb
CREATE TABLE [M_ZaiFintechBankFileMappingAccount] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [AccountID] nvarchar(20) NULL,
    [AccountName] nvarchar(100) NULL,
    [DataType] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFintechHankanSeizoConvert: columns from the SQL of ZaiFintechHankanSeizoConvertDac.vb
CREATE TABLE [M_ZaiFintechHankanSeizoConvert] (
    [JimushoID] nvarchar(20) NULL,
    [YosoKbnSeizoHojin] nvarchar(100) NULL,
    [YosoKbnSeizoKojin] nvarchar(100) NULL,
    [YosoKbnSeizoKensetsu] decimal(15,0) NULL,
    [YosoKbnHankan] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFintechMappingAccount: typed DataSet ZaiFintechMappingAccountData.Designer.vb
CREATE TABLE [M_ZaiFintechMappingAccount] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [AccountID] nvarchar(20) NOT NULL,
    [AccountName] nvarchar(100) NULL,
    [IsActive] bit NULL,
    [Sort] int NULL,
    [Modified] datetime NULL,
    [IsUse] bit NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [CaptureDate] datetime NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiFintechMappingAccount] PRIMARY KEY ([JimushoID], [NaibuID], [AccountID])
);

-- M_ZaiFintechMappingBank: columns from the SQL of ZaiFintechMappingBankDac.vb
CREATE TABLE [M_ZaiFintechMappingBank] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [CategoryID] nvarchar(20) NULL,
    [Renban] int NULL,
    [TekiyoConditions] nvarchar(100) NULL,
    [Tekiyo] nvarchar(100) NULL,
    [GenreID] nvarchar(20) NULL,
    [PlaceName] nvarchar(100) NULL,
    [PlaceConditions] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFintechMappingBankFile: columns from the SQL of ZaiFintechMappingBankFileDac.vb
CREATE TABLE [M_ZaiFintechMappingBankFile] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [AccountKamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [AccountHojoNaibuID] int NULL,
    [InputKbn] nvarchar(2) NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [Renban] int NULL,
    [DataType] nvarchar(2) NULL,
    [InOutKbn] nvarchar(2) NULL,
    [Summary] nvarchar(100) NULL,
    [SummaryConditions] nvarchar(100) NULL,
    [Tekiyo] nvarchar(100) NULL,
    [TekiyoConditions] nvarchar(100) NULL,
    [RiyoStoreName] nvarchar(100) NULL,
    [RiyoStoreConditions] nvarchar(100) NULL,
    [TokureiName] nvarchar(100) NULL,
    [KazeiKbn] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFintechMappingReceipt: typed DataSet ZaiFintechMappingReceiptData.Designer.vb
CREATE TABLE [M_ZaiFintechMappingReceipt] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [ReceiptYoso] nvarchar(100) NOT NULL,
    [Renban] int NOT NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [ReceiptTekiyo] nvarchar(400) NULL,
    [ReceiptTekiyoConditions] nvarchar(100) NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [Tekiyo] nvarchar(400) NULL,
    [TekiyoConditions] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiFintechMappingReceipt] PRIMARY KEY ([JimushoID], [NaibuID], [ReceiptYoso], [Renban])
);

-- M_ZaiFintechYosoConvertBank: columns from the SQL of ZaiFintechYosoConvertBankDac.vb
-- (NaibuID: ZaiFintechYosoConvertBankDac.DeleteInfo narrows by it)
CREATE TABLE [M_ZaiFintechYosoConvertBank] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [CategoryID] nvarchar(20) NULL,
    [GenreID] nvarchar(20) NULL,
    [YosoKbn] nvarchar(20) NULL,
    [IgyoYosoKbn] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFintechYosoConvertReceipt: columns from the SQL of ZaiFintechYosoConvertReceiptDac.vb, and the columns of its typed DataSet, which the DAC fills with SELECT *
-- (NaibuID: ZaiFintechYosoConvertReceiptDac.DeleteInfo narrows by it)
CREATE TABLE [M_ZaiFintechYosoConvertReceipt] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ReceiptYoso] nvarchar(100) NULL,
    [ReceiptYosoName] nvarchar(100) NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [YosoKbnHojin] nvarchar(100) NULL,
    [YosoKbnKojin] nvarchar(100) NULL,
    [YosoKbnHojinIgyo] nvarchar(100) NULL,
    [YosoKbnKojinIgyo] nvarchar(100) NULL,
    [YosoKbnHojinKensetsu] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFintechYosoReverseConvertReceipt: typed DataSet ZaiFintechYosoReverseConvertReceiptData.Designer.vb
CREATE TABLE [M_ZaiFintechYosoReverseConvertReceipt] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ReceiptYoso] nvarchar(100) NULL,
    [YosoKbn] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFukaInfoKamokuSettei: typed DataSet ZaiFukaInfoKamokuSetteiData.vb
CREATE TABLE [M_ZaiFukaInfoKamokuSettei] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [ChohyoKbn] nvarchar(2) NOT NULL,
    [ChohyoID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiFukaInfoKamokuSettei] PRIMARY KEY ([JimushoID], [NaibuID], [ChohyoKbn], [ChohyoID], [KamokuNaibuID])
);

-- M_ZaiFukaInfoKamokuSetteiInitial: columns from the SQL of ZaiFukaInfoKamokuSetteiInitialDac.vb
CREATE TABLE [M_ZaiFukaInfoKamokuSetteiInitial] (
    [JimushoID] nvarchar(20) NULL,
    [ChohyoKbn] nvarchar(2) NULL,
    [ChohyoID] nvarchar(20) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiFukaInfoShiyo: typed DataSet ZaiFukaInfoShiyoData.Designer.vb
CREATE TABLE [M_ZaiFukaInfoShiyo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KamokuCode] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [SpaceHojoShiyoKbn] bit NULL,
    [YosoKbn] nvarchar(2) NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [KamokuHyojiName] nvarchar(100) NULL,
    [KishuZandaka] decimal(15,0) NULL,
    [Zandaka1] decimal(15,0) NULL,
    [Zandaka2] decimal(15,0) NULL,
    [Zandaka3] decimal(15,0) NULL,
    [Zandaka4] decimal(15,0) NULL,
    [Zandaka5] decimal(15,0) NULL,
    [Zandaka6] decimal(15,0) NULL,
    [Zandaka7] decimal(15,0) NULL,
    [Zandaka8] decimal(15,0) NULL,
    [Zandaka9] decimal(15,0) NULL,
    [Zandaka10] decimal(15,0) NULL,
    [Zandaka11] decimal(15,0) NULL,
    [Zandaka12] decimal(15,0) NULL,
    [Zandaka13] decimal(15,0) NULL,
    [TotalSeifuKbn] nvarchar(2) NULL,
    [ChohyoID] int NOT NULL,
    [MakeKbn] bit NULL,
    [ChohyoKbn] nvarchar(2) NOT NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiFukaInfoShiyo] PRIMARY KEY ([JimushoID], [NaibuID], [ChohyoKbn], [ChohyoID])
);

-- M_ZaiFusen: columns from the SQL of ZaiFusenDac.vb
CREATE TABLE [M_ZaiFusen] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [SerialNumber] int NOT NULL,
    [FusenColorKbn] nvarchar(2) NULL,
    [FusenText] nvarchar(400) NULL,
    [FusenTitle] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiFusen] PRIMARY KEY ([JimushoID], [NaibuID], [SerialNumber])
);

-- M_ZaiGokeiKamoku: typed DataSet ZaiGokeiKamokuData.Designer.vb
CREATE TABLE [M_ZaiGokeiKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [GokeiNaibuID] int NULL,
    [GokeiCodeChar] nvarchar(100) NULL,
    [HyojiName] nvarchar(100) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [HojoCode] nvarchar(20) NULL,
    [GokeiCode] int NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [BSPLKbn] nvarchar(2) NULL,
    [YosoShikibetsuID] nvarchar(20) NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [GokeiName] nvarchar(100) NULL,
    [HyoKbn] int NULL,
    [GyoKbn] int NULL,
    [LevelKbn] nvarchar(2) NULL,
    [SeifuKbn] nvarchar(2) NULL,
    [ShukeisakiNaibuID] int NULL,
    [BumonShiyoKbn] bit NULL,
    [ProjectShiyoKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiGokeiKamokuGenpon: typed DataSet ZaiGokeiKamokuGenponData.Designer.vb
CREATE TABLE [M_ZaiGokeiKamokuGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [GokeiNaibuID] int NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [GokeiCode] int NULL,
    [GokeiCodeChar] nvarchar(100) NULL,
    [GokeiName] nvarchar(100) NULL,
    [HyojiName] nvarchar(100) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [BSPLKbn] nvarchar(2) NULL,
    [HyoKbn] int NULL,
    [GyoKbn] int NULL,
    [LevelKbn] nvarchar(2) NULL,
    [SeifuKbn] nvarchar(2) NULL,
    [ShukeisakiNaibuID] int NULL,
    [BumonShiyoKbn] bit NULL,
    [ProjectShiyoKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiGokeiUchiwake: typed DataSet ZaiGokeiUchiwakeData.Designer.vb
CREATE TABLE [M_ZaiGokeiUchiwake] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [UchiwakeNumber] int NULL,
    [UchiwakeHyodai] nvarchar(100) NULL,
    [ChohyoNumber] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [OutputKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiGokeiUchiwakeGenpon: typed DataSet ZaiGokeiUchiwakeGenponData.Designer.vb
CREATE TABLE [M_ZaiGokeiUchiwakeGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [ChohyoNumber] int NULL,
    [UchiwakeNumber] int NULL,
    [UchiwakeHyodai] nvarchar(100) NULL,
    [OutputKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiHaifuKijun: columns from the SQL of ZaiHaifuKijunDac.vb
CREATE TABLE [M_ZaiHaifuKijun] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [HaifuKijunCode] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiHaifuritsuSanshutsuKamoku: columns from the SQL of ZaiHaifuritsuSanshutsuKamokuDac.vb
CREATE TABLE [M_ZaiHaifuritsuSanshutsuKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [SanshutsuKamokuNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiHistoryMaster: typed DataSet ZaiHistoryMasterData.vb
CREATE TABLE [M_ZaiHistoryMaster] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [MasterKbn] nvarchar(2) NULL,
    [TimeStampDate] datetime NULL,
    [ActionKbn] nvarchar(2) NULL,
    [UserID] nvarchar(20) NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [Code] nvarchar(20) NULL,
    [Name] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiHojoKamoku: typed DataSet ZaiHojoKamokuData.Designer.vb
CREATE TABLE [M_ZaiHojoKamoku] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [HojoCode] nvarchar(20) NULL,
    [HojoNaibuID] int NOT NULL,
    [HyojiName] nvarchar(100) NULL,
    [HojoName] nvarchar(100) NULL,
    [Furigana] nvarchar(100) NULL,
    [KazeiKbn] int NULL,
    [ZeirituKbn] nvarchar(2) NULL,
    [ZeiritsuHenkoKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [TokureiName] nvarchar(100) NULL,
    [InputKbn] nvarchar(2) NULL,
    [DeleteKbn] bit NULL,
    [SerialNumber] int NULL,
    [KamokuCode] int NULL,
    [BumonShiyoKbn] bit NULL,
    [ProjectShiyoKbn] bit NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [GokeiCodeChar] nvarchar(100) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [BumonCode] nvarchar(20) NULL,
    [BumonName] nvarchar(100) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [HojoShiyoKbn] bit NULL,
    [BumonNaibuID] int NULL,
    [EntryStyleKbn] nvarchar(2) NULL,
    [JishoID] int NULL,
    [JishoCode] nvarchar(20) NULL,
    [TorihikiTekiyoName] nvarchar(100) NULL,
    [TorihikiTekiyoNameFurigana] nvarchar(100) NULL,
    [ZeiritsuTekiyoKikanFrom] datetime NULL,
    [ZeiritsuTekiyoKikanTo] datetime NULL,
    [UseOutSide] datetime NULL,
    [HjNen] int NULL,
    [KessanKbn] int NULL,
    [KanjoKamokuCode] nvarchar(20) NULL,
    [HojoKamokuCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiHojoKamoku] PRIMARY KEY ([JimushoID], [NaibuID], [KamokuNaibuID], [HojoNaibuID])
);

-- M_ZaiHojoNenIkkatsu: columns from the SQL of ZaiHojoNenIkkatsuDac.vb
CREATE TABLE [M_ZaiHojoNenIkkatsu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiHojoZandaka: typed DataSet ZaiHojoZandakaData.Designer.vb
CREATE TABLE [M_ZaiHojoZandaka] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KishuZandaka] decimal(15,0) NULL,
    [KarikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku1] decimal(15,0) NULL,
    [KashikataHasseiGaku1] decimal(15,0) NULL,
    [KarikataHasseiGaku2] decimal(15,0) NULL,
    [KashikataHasseiGaku2] decimal(15,0) NULL,
    [KarikataHasseiGaku3] decimal(15,0) NULL,
    [KashikataHasseiGaku3] decimal(15,0) NULL,
    [KarikataHasseiGaku4] decimal(15,0) NULL,
    [KashikataHasseiGaku4] decimal(15,0) NULL,
    [KarikataHasseiGaku5] decimal(15,0) NULL,
    [KashikataHasseiGaku5] decimal(15,0) NULL,
    [KarikataHasseiGaku6] decimal(15,0) NULL,
    [KashikataHasseiGaku6] decimal(15,0) NULL,
    [KarikataHasseiGaku7] decimal(15,0) NULL,
    [KashikataHasseiGaku7] decimal(15,0) NULL,
    [KarikataHasseiGaku8] decimal(15,0) NULL,
    [KashikataHasseiGaku8] decimal(15,0) NULL,
    [KarikataHasseiGaku9] decimal(15,0) NULL,
    [KashikataHasseiGaku9] decimal(15,0) NULL,
    [KarikataHasseiGaku10] decimal(15,0) NULL,
    [KashikataHasseiGaku10] decimal(15,0) NULL,
    [KarikataHasseiGaku11] decimal(15,0) NULL,
    [KashikataHasseiGaku11] decimal(15,0) NULL,
    [KarikataHasseiGaku12] decimal(15,0) NULL,
    [KashikataHasseiGaku12] decimal(15,0) NULL,
    [KarikataHasseiGaku13] decimal(15,0) NULL,
    [KashikataHasseiGaku13] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiHonshitenGappeiKomonsaki: columns from the SQL of ZaiHonshitenGappeiKomonsakiDac.vb
CREATE TABLE [M_ZaiHonshitenGappeiKomonsaki] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [HonshitenGappeiKomonsakiNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiInputSettei: typed DataSet ZaiInputSetteiData.Designer.vb
CREATE TABLE [M_ZaiInputSettei] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [TanitsuKariZeiritsuKbnInputSettei] nvarchar(100) NULL,
    [TanitsuKariKazeiKbnInputSettei] nvarchar(100) NULL,
    [TanitsuKashiZeiritsuKbnInputSettei] nvarchar(100) NULL,
    [TanitsuKashiKazeiKbnInputSettei] nvarchar(100) NULL,
    [TanitsuDenpyoNumberInputSettei] nvarchar(100) NULL,
    [TanitsuMonthInputSettei] nvarchar(100) NULL,
    [TanitsuDayInputSettei] nvarchar(100) NULL,
    [TanitsuNaibuTorihikiInputSettei] nvarchar(100) NULL,
    [TanitsuKariKamokuInputSettei] nvarchar(100) NULL,
    [TanitsuKariHojoInputSettei] nvarchar(100) NULL,
    [TanitsuKashiKamokuInputSettei] nvarchar(100) NULL,
    [TanitsuKashiHojoInputSettei] nvarchar(100) NULL,
    [TanitsuKariBumonInputSettei] nvarchar(100) NULL,
    [TanitsuKashiBumonInputSettei] nvarchar(100) NULL,
    [TanitsuKariInputKbnInputSettei] nvarchar(100) NULL,
    [TanitsuKariSeikyuKbnInputSettei] nvarchar(100) NULL,
    [TanitsuKashiInputKbnInputSettei] nvarchar(100) NULL,
    [TanitsuKashiSeikyuKbnInputSettei] nvarchar(100) NULL,
    [TanitsuTekiyoInputSettei] nvarchar(100) NULL,
    [TanitsuFusenInputSettei] nvarchar(100) NULL,
    [TanitsuKakuninMarkInputSettei] nvarchar(100) NULL,
    [SuitochoAiteZeiritsuKbnInputSettei] nvarchar(100) NULL,
    [SuitochoAiteKazeiKbnInputSettei] nvarchar(100) NULL,
    [SuitochoDenpyoNumberInputSettei] nvarchar(100) NULL,
    [SuitochoDayInputSettei] nvarchar(100) NULL,
    [SuitochoNaibuTorihikiInputSettei] nvarchar(100) NULL,
    [SuitochoAiteKamokuInputSettei] nvarchar(100) NULL,
    [SuitochoAiteHojoInputSettei] nvarchar(100) NULL,
    [SuitochoAiteBumonInputSettei] nvarchar(100) NULL,
    [SuitochoAiteInputKbnInputSettei] nvarchar(100) NULL,
    [SuitochoAiteSeikyuKbnInputSettei] nvarchar(100) NULL,
    [SuitochoTekiyoInputSettei] nvarchar(100) NULL,
    [SuitochoFusenInputSettei] nvarchar(100) NULL,
    [SuitochoKakuninMarkInputSettei] nvarchar(100) NULL,
    [FukugoDenpyoNumberInputSettei] nvarchar(100) NULL,
    [FukugoMonthInputSettei] nvarchar(100) NULL,
    [FukugoDayInputSettei] nvarchar(100) NULL,
    [FukugoNaibuTorihikiInputSettei] nvarchar(100) NULL,
    [FukugoZeiritsuKbnInputSettei] nvarchar(100) NULL,
    [FukugoKazeiKbnInputSettei] nvarchar(100) NULL,
    [FukugoTekiyoInputSettei] nvarchar(100) NULL,
    [FukugoInputKbnInputSettei] nvarchar(100) NULL,
    [FukugoSeikyuKbnInputSettei] nvarchar(100) NULL,
    [FukugoKakuchoTekiyoInputSettei] nvarchar(100) NULL,
    [FukugoFusenInputSettei] nvarchar(100) NULL,
    [FukugoKakuninMarkInputSettei] nvarchar(100) NULL,
    [TanitsuKakuchoTekiyoInputSettei] nvarchar(100) NULL,
    [SuitochoMonthInputSettei] nvarchar(100) NULL,
    [SuitochoKakuchoTekiyoInputSettei] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiInvoiceTokureiInfo: typed DataSet ZaiInvoiceTokureiInfoData.Designer.vb
CREATE TABLE [M_ZaiInvoiceTokureiInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [Renban] int NOT NULL,
    [TokureiName] nvarchar(100) NULL,
    [CheckType] nvarchar(2) NULL,
    [TorihikisakiCode] nvarchar(20) NULL,
    [TokureiCode] nvarchar(20) NULL,
    [KensakuName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiInvoiceTokureiInfo] PRIMARY KEY ([JimushoID], [Renban])
);

-- M_ZaiKabunushiColumnSettei: columns from the SQL of ZaiKabunushiColumnSetteiDac.vb
CREATE TABLE [M_ZaiKabunushiColumnSettei] (
    [JimushoID] nvarchar(20) NULL,
    [ColumnID] nvarchar(20) NULL,
    [YosoShikibetsuID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKabunushiInyoSettei: columns from the SQL of ZaiKabunushiInyoSetteiDac.vb, and the columns of its typed DataSet, which the DAC fills with SELECT *
CREATE TABLE [M_ZaiKabunushiInyoSettei] (
    [JimushoID] nvarchar(20) NULL,
    [ColumnID] nvarchar(20) NULL,
    [RowID] nvarchar(20) NULL,
    [Renban] int NULL,
    [KariSettei] nvarchar(100) NULL,
    [KariKamokuKbn] nvarchar(2) NULL,
    [KashiSettei] nvarchar(100) NULL,
    [KashiKamokuKbn] nvarchar(2) NULL,
    [ZandakaSettei] nvarchar(100) NULL,
    [ZandakaKbn] nvarchar(2) NULL,
    [InyoSetteiShurui] nvarchar(2) NULL,
    [SeifuKbn] nvarchar(2) NULL,
    [FukusuSetteiKetsugoKbn] nvarchar(2) NULL,
    [KariIcchiKbn] nvarchar(2) NULL,
    [KashiIcchiKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKakuchoHojoKus: typed DataSet ZaiKakuchoHojoKusData.Designer.vb
CREATE TABLE [M_ZaiKakuchoHojoKus] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [HojoNaibuID] int NOT NULL,
    [YochokinKinyuKikanName] nvarchar(100) NULL,
    [YochokinShitenName] nvarchar(100) NULL,
    [YochokinKind] nvarchar(100) NULL,
    [YochokinKozaCode] nvarchar(20) NULL,
    [YochokinTekiyo] nvarchar(400) NULL,
    [UketoriTegataBankName] nvarchar(100) NULL,
    [UketoriTegataShitenName] nvarchar(100) NULL,
    [UrikakekinAitesakiAddress] nvarchar(400) NULL,
    [UrikakekinTekiyo] nvarchar(400) NULL,
    [KaribaraikinAitesakiAddress] nvarchar(400) NULL,
    [KaribaraikinKankei] nvarchar(100) NULL,
    [KashitsukekinKankei] nvarchar(100) NULL,
    [KashitsukekinAddress] nvarchar(400) NULL,
    [TanaoroshiTekiyo] nvarchar(400) NULL,
    [YukashokenKbn] nvarchar(2) NULL,
    [YukashokenTekiyo] nvarchar(400) NULL,
    [ShiharaiTegataBankName] nvarchar(100) NULL,
    [ShiharaiTegataShitenName] nvarchar(100) NULL,
    [KaikakekinAitesakiAddress] nvarchar(400) NULL,
    [KaikakekinTekiyo] nvarchar(400) NULL,
    [KariukekinAitesakiAddress] nvarchar(400) NULL,
    [KariukekinKankei] nvarchar(100) NULL,
    [KariirekinKankei] nvarchar(100) NULL,
    [KariirekinAddress] nvarchar(400) NULL,
    [ChidaiYachinBukkenAddress] nvarchar(400) NULL,
    [ChidaiYachinKashinushiName] nvarchar(100) NULL,
    [ChidaiYachinKashinushiAddress] nvarchar(400) NULL,
    [ChidaiYachinFromTaishoKikan] datetime NULL,
    [ChidaiYachinToTaishoKikan] datetime NULL,
    [ChidaiYachinTekiyo] nvarchar(400) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKakuchoHojoKus] PRIMARY KEY ([JimushoID], [NaibuID], [KamokuNaibuID], [HojoNaibuID])
);

-- M_ZaiKakuchoKanjoKus: typed DataSet ZaiKakuchoKanjoKusData.Designer.vb
CREATE TABLE [M_ZaiKakuchoKanjoKus] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [YochokinKinyuKikanName] nvarchar(100) NULL,
    [YochokinShitenName] nvarchar(100) NULL,
    [YochokinKind] nvarchar(100) NULL,
    [YochokinKozaCode] nvarchar(20) NULL,
    [YochokinTekiyo] nvarchar(400) NULL,
    [KamokuNaibuID] int NOT NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKakuchoKanjoKus] PRIMARY KEY ([JimushoID], [NaibuID], [KamokuNaibuID])
);

-- M_ZaiKakuninMark: typed DataSet ZaiKakuninMarkData.Designer.vb
CREATE TABLE [M_ZaiKakuninMark] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KakuninMarkName] nvarchar(100) NULL,
    [KakuninMarkNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKamokuNenIkkatsu: columns from the SQL of ZaiKamokuNenIkkatsuDac.vb
CREATE TABLE [M_ZaiKamokuNenIkkatsu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKamokuTaikei: typed DataSet ZaiKamokuTaikeiData.Designer.vb
CREATE TABLE [M_ZaiKamokuTaikei] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NULL,
    [KomonsakiName] nvarchar(100) NULL,
    [KamokuTaikeiName] nvarchar(100) NULL,
    [HojinKojinKbn] nvarchar(2) NULL,
    [KamokuTaikeiID] int NULL,
    [KamokuTaikeiSubID] int NULL,
    [KamokuTaikeiNaibuID] int NOT NULL,
    [GyoshuKbn] nvarchar(2) NULL,
    [KamokuTaikeiDisplayNumber] int NULL,
    [ShiyoKamokusu] nvarchar(100) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKamokuTaikei] PRIMARY KEY ([JimushoID], [KamokuTaikeiNaibuID])
);

-- M_ZaiKamokuZandaka: columns from the SQL of ZaiKamokuZandakaDac.vb
CREATE TABLE [M_ZaiKamokuZandaka] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KarikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku1KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku2KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku3KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku4KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku5KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku6KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku7KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku8KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku9KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku10KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku11KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku1] decimal(15,0) NULL,
    [KashikataHasseiGaku1] decimal(15,0) NULL,
    [KarikataHasseiGaku2] decimal(15,0) NULL,
    [KashikataHasseiGaku2] decimal(15,0) NULL,
    [KarikataHasseiGaku3] decimal(15,0) NULL,
    [KashikataHasseiGaku3] decimal(15,0) NULL,
    [KarikataHasseiGaku4] decimal(15,0) NULL,
    [KashikataHasseiGaku4] decimal(15,0) NULL,
    [KarikataHasseiGaku5] decimal(15,0) NULL,
    [KashikataHasseiGaku5] decimal(15,0) NULL,
    [KarikataHasseiGaku6] decimal(15,0) NULL,
    [KashikataHasseiGaku6] decimal(15,0) NULL,
    [KarikataHasseiGaku7] decimal(15,0) NULL,
    [KashikataHasseiGaku7] decimal(15,0) NULL,
    [KarikataHasseiGaku8] decimal(15,0) NULL,
    [KashikataHasseiGaku8] decimal(15,0) NULL,
    [KarikataHasseiGaku9] decimal(15,0) NULL,
    [KashikataHasseiGaku9] decimal(15,0) NULL,
    [KarikataHasseiGaku10] decimal(15,0) NULL,
    [KashikataHasseiGaku10] decimal(15,0) NULL,
    [KarikataHasseiGaku11] decimal(15,0) NULL,
    [KashikataHasseiGaku11] decimal(15,0) NULL,
    [KarikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku12KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku12] decimal(15,0) NULL,
    [KashikataHasseiGaku12] decimal(15,0) NULL,
    [KarikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KashikataHasseiGaku13KessanNashi] decimal(15,0) NULL,
    [KarikataHasseiGaku13] decimal(15,0) NULL,
    [KashikataHasseiGaku13] decimal(15,0) NULL,
    [KishuZandaka] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKanjoKamokuGenpon: typed DataSet ZaiKanjoKamokuGenponData.Designer.vb
CREATE TABLE [M_ZaiKanjoKamokuGenpon] (
    [JimushoID] nvarchar(20) NOT NULL,
    [KamokuTaikeiNaibuID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [KamokuCode] int NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [KamokuName] nvarchar(100) NULL,
    [HyojiName] nvarchar(100) NULL,
    [Furigana] nvarchar(100) NULL,
    [KubunHenkoKbn] bit NULL,
    [YosoKbn] nvarchar(2) NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [BSPLKbn] nvarchar(2) NULL,
    [TotalHyoKbn] nvarchar(2) NULL,
    [TotalGyoKbn] int NULL,
    [TotalLevelKbn] int NULL,
    [TotalSeifuKbn] nvarchar(2) NULL,
    [ShukeisakiNaibuID] int NULL,
    [BumonShiyoKbn] bit NULL,
    [ProjectShiyoKbn] bit NULL,
    [KazeiKbn] int NULL,
    [ZeirituKbn] nvarchar(2) NULL,
    [ZeiritsuHenkoKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [GokeiTenkiKbn] bit NULL,
    [HojoShiyoKbn] bit NULL,
    [SpaceHojoShiyoKbn] bit NULL,
    [HojoNameTenkiKbn] bit NULL,
    [HojoMeisaiOutputKbn] bit NULL,
    [GuideDispKbn] nvarchar(2) NULL,
    [ShuyoChangeKbn] bit NULL,
    [NaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    CONSTRAINT [PK_M_ZaiKanjoKamokuGenpon] PRIMARY KEY ([JimushoID], [KamokuTaikeiNaibuID], [KamokuNaibuID])
);

-- M_ZaiKazeiKbn: typed DataSet ZaiKazeiKbnData.Designer.vb
CREATE TABLE [M_ZaiKazeiKbn] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KazeiYukoKbn] bit NULL,
    [SeikyuYukoKbn] bit NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [HyojiName1] nvarchar(100) NULL,
    [HyojiName3] nvarchar(100) NULL,
    [HyojiName2] nvarchar(100) NULL,
    [KazeiKbn] int NOT NULL,
    [ShiwakeKazeiName] nvarchar(100) NULL,
    [ZeiritsuTekiyoKikanFrom] datetime NULL,
    [ZeiritsuTekiyoKikanTo] datetime NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [ShiwakeKazeiShiyoKbn] bit NULL,
    [JigyobunruiKbn] bit NULL,
    [KamokuKazeiShiyoKbn] bit NULL,
    [HojoKazeiShiyoKbn] bit NULL,
    [KamokuKazeiName] nvarchar(100) NULL,
    [HojoKazeiName] nvarchar(100) NULL,
    [ShikibetsuKbn1] nvarchar(100) NULL,
    [ShikibetsuKbn2] nvarchar(100) NULL,
    [SortNumber] int NULL,
    [SearchKariYoso1] nvarchar(100) NULL,
    [SearchKariShikibetsuKbn1] nvarchar(100) NULL,
    [SearchKashiYoso1] nvarchar(100) NULL,
    [SearchKashiShikibetsuKbn1] nvarchar(100) NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKazeiKbn] PRIMARY KEY ([JimushoID], [NaibuID], [KazeiKbn])
);

-- M_ZaiKazeiKbnGenpon: typed DataSet ZaiKazeiKbnGenponData.Designer.vb
CREATE TABLE [M_ZaiKazeiKbnGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [JigyobunruiKbn] bit NULL,
    [ShiwakeKazeiShiyoKbn] bit NULL,
    [ShiwakeKazeiName] nvarchar(100) NULL,
    [KamokuKazeiShiyoKbn] bit NULL,
    [KamokuKazeiName] nvarchar(100) NULL,
    [HojoKazeiName] nvarchar(100) NULL,
    [KazeiKbn] int NULL,
    [KazeiYukoKbn] bit NULL,
    [SeikyuYukoKbn] bit NULL,
    [HyojiName1] nvarchar(100) NULL,
    [HyojiName2] nvarchar(100) NULL,
    [ShikibetsuKbn1] nvarchar(100) NULL,
    [ShikibetsuKbn2] nvarchar(100) NULL,
    [SortNumber] int NULL,
    [HojoKazeiShiyoKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKazeiKbnSettei: typed DataSet ZaiKazeiKbnSetteiData.2.Designer.vb
CREATE TABLE [M_ZaiKazeiKbnSettei] (
    [JimushoID] nvarchar(20) NOT NULL,
    [SearchKariYoso1] nvarchar(100) NOT NULL,
    [SearchKariShikibetsuKbn1] nvarchar(100) NOT NULL,
    [SearchKashiYoso1] nvarchar(100) NOT NULL,
    [SearchKashiShikibetsuKbn1] nvarchar(100) NOT NULL,
    [KariDefaultKazeiKbn] int NULL,
    [KashiDefaultKazeiKbn] int NULL,
    [KariKazeiKbn0] nvarchar(100) NULL,
    [KariKazeiKbn10] nvarchar(100) NULL,
    [KariKazeiKbn11] nvarchar(100) NULL,
    [KariKazeiKbn12] nvarchar(100) NULL,
    [KariKazeiKbn13] nvarchar(100) NULL,
    [KariKazeiKbn14] nvarchar(100) NULL,
    [KariKazeiKbn15] nvarchar(100) NULL,
    [KariKazeiKbn16] nvarchar(100) NULL,
    [KariKazeiKbn20] nvarchar(100) NULL,
    [KariKazeiKbn21] nvarchar(100) NULL,
    [KariKazeiKbn22] nvarchar(100) NULL,
    [KariKazeiKbn23] nvarchar(100) NULL,
    [KariKazeiKbn24] nvarchar(100) NULL,
    [KariKazeiKbn25] nvarchar(100) NULL,
    [KariKazeiKbn26] nvarchar(100) NULL,
    [KariKazeiKbn30] nvarchar(100) NULL,
    [KariKazeiKbn31] nvarchar(100) NULL,
    [KariKazeiKbn32] nvarchar(100) NULL,
    [KariKazeiKbn33] nvarchar(100) NULL,
    [KariKazeiKbn34] nvarchar(100) NULL,
    [KariKazeiKbn35] nvarchar(100) NULL,
    [KariKazeiKbn36] nvarchar(100) NULL,
    [KariKazeiKbn37] nvarchar(100) NULL,
    [KariKazeiKbn40] nvarchar(100) NULL,
    [KariKazeiKbn41] nvarchar(100) NULL,
    [KariKazeiKbn42] nvarchar(100) NULL,
    [KariKazeiKbn43] nvarchar(100) NULL,
    [KariKazeiKbn44] nvarchar(100) NULL,
    [KariKazeiKbn45] nvarchar(100) NULL,
    [KariKazeiKbn46] nvarchar(100) NULL,
    [KariKazeiKbn47] nvarchar(100) NULL,
    [KariKazeiKbn50] nvarchar(100) NULL,
    [KariKazeiKbn51] nvarchar(100) NULL,
    [KariKazeiKbn52] nvarchar(100) NULL,
    [KariKazeiKbn53] nvarchar(100) NULL,
    [KariKazeiKbn54] nvarchar(100) NULL,
    [KariKazeiKbn55] nvarchar(100) NULL,
    [KariKazeiKbn56] nvarchar(100) NULL,
    [KariKazeiKbn57] nvarchar(100) NULL,
    [KariKazeiKbn60] nvarchar(100) NULL,
    [KariKazeiKbn61] nvarchar(100) NULL,
    [KariKazeiKbn62] nvarchar(100) NULL,
    [KariKazeiKbn63] nvarchar(100) NULL,
    [KariKazeiKbn64] nvarchar(100) NULL,
    [KariKazeiKbn65] nvarchar(100) NULL,
    [KariKazeiKbn66] nvarchar(100) NULL,
    [KariKazeiKbn67] nvarchar(100) NULL,
    [KariKazeiKbn70] nvarchar(100) NULL,
    [KariKazeiKbn72] nvarchar(100) NULL,
    [KariKazeiKbn74] nvarchar(100) NULL,
    [KariKazeiKbn75] nvarchar(100) NULL,
    [KariKazeiKbn76] nvarchar(100) NULL,
    [KariKazeiKbn80] nvarchar(100) NULL,
    [KariKazeiKbn81] nvarchar(100) NULL,
    [KariKazeiKbn82] nvarchar(100) NULL,
    [KariKazeiKbn99] nvarchar(100) NULL,
    [KashiKazeiKbn0] nvarchar(100) NULL,
    [KashiKazeiKbn10] nvarchar(100) NULL,
    [KashiKazeiKbn11] nvarchar(100) NULL,
    [KashiKazeiKbn12] nvarchar(100) NULL,
    [KashiKazeiKbn13] nvarchar(100) NULL,
    [KashiKazeiKbn14] nvarchar(100) NULL,
    [KashiKazeiKbn15] nvarchar(100) NULL,
    [KashiKazeiKbn16] nvarchar(100) NULL,
    [KashiKazeiKbn20] nvarchar(100) NULL,
    [KashiKazeiKbn21] nvarchar(100) NULL,
    [KashiKazeiKbn22] nvarchar(100) NULL,
    [KashiKazeiKbn23] nvarchar(100) NULL,
    [KashiKazeiKbn24] nvarchar(100) NULL,
    [KashiKazeiKbn25] nvarchar(100) NULL,
    [KashiKazeiKbn26] nvarchar(100) NULL,
    [KashiKazeiKbn30] nvarchar(100) NULL,
    [KashiKazeiKbn31] nvarchar(100) NULL,
    [KashiKazeiKbn32] nvarchar(100) NULL,
    [KashiKazeiKbn33] nvarchar(100) NULL,
    [KashiKazeiKbn34] nvarchar(100) NULL,
    [KashiKazeiKbn35] nvarchar(100) NULL,
    [KashiKazeiKbn36] nvarchar(100) NULL,
    [KashiKazeiKbn37] nvarchar(100) NULL,
    [KashiKazeiKbn40] nvarchar(100) NULL,
    [KashiKazeiKbn41] nvarchar(100) NULL,
    [KashiKazeiKbn42] nvarchar(100) NULL,
    [KashiKazeiKbn43] nvarchar(100) NULL,
    [KashiKazeiKbn44] nvarchar(100) NULL,
    [KashiKazeiKbn45] nvarchar(100) NULL,
    [KashiKazeiKbn46] nvarchar(100) NULL,
    [KashiKazeiKbn47] nvarchar(100) NULL,
    [KashiKazeiKbn50] nvarchar(100) NULL,
    [KashiKazeiKbn51] nvarchar(100) NULL,
    [KashiKazeiKbn52] nvarchar(100) NULL,
    [KashiKazeiKbn53] nvarchar(100) NULL,
    [KashiKazeiKbn54] nvarchar(100) NULL,
    [KashiKazeiKbn55] nvarchar(100) NULL,
    [KashiKazeiKbn56] nvarchar(100) NULL,
    [KashiKazeiKbn57] nvarchar(100) NULL,
    [KashiKazeiKbn60] nvarchar(100) NULL,
    [KashiKazeiKbn61] nvarchar(100) NULL,
    [KashiKazeiKbn62] nvarchar(100) NULL,
    [KashiKazeiKbn63] nvarchar(100) NULL,
    [KashiKazeiKbn64] nvarchar(100) NULL,
    [KashiKazeiKbn65] nvarchar(100) NULL,
    [KashiKazeiKbn66] nvarchar(100) NULL,
    [KashiKazeiKbn67] nvarchar(100) NULL,
    [KashiKazeiKbn70] nvarchar(100) NULL,
    [KashiKazeiKbn72] nvarchar(100) NULL,
    [KashiKazeiKbn74] nvarchar(100) NULL,
    [KashiKazeiKbn75] nvarchar(100) NULL,
    [KashiKazeiKbn76] nvarchar(100) NULL,
    [KashiKazeiKbn80] nvarchar(100) NULL,
    [KashiKazeiKbn81] nvarchar(100) NULL,
    [KashiKazeiKbn82] nvarchar(100) NULL,
    [KashiKazeiKbn99] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKazeiKbnSettei] PRIMARY KEY ([JimushoID], [SearchKariYoso1], [SearchKariShikibetsuKbn1], [SearchKashiYoso1], [SearchKashiShikibetsuKbn1])
);

-- M_ZaiKbnNameInfo: typed DataSet ZaiKbnNameInfoData.Designer.vb
CREATE TABLE [M_ZaiKbnNameInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NULL,
    [KbnNameItemID] nvarchar(20) NOT NULL,
    [KbnNameItemName1] nvarchar(100) NULL,
    [KbnNameItemName2] nvarchar(100) NULL,
    [ChohyoKbn] int NULL,
    [ChohyoID] nvarchar(20) NULL,
    [KamokuNaibuID] int NULL,
    [KamokuCode] int NULL,
    [KamokuCodeChar] nvarchar(100) NULL,
    [HyojiName] nvarchar(100) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [KbnNameItemName3] nvarchar(100) NULL,
    [DeleteKbn] bit NULL,
    [DeleteKbnName] nvarchar(100) NULL,
    [ActionKbn] nvarchar(2) NULL,
    [SakuseiKbn] nvarchar(2) NULL,
    [KoshinKbn] nvarchar(2) NULL,
    [KariHasseigaku] decimal(15,0) NULL,
    [KariKariUkeShohizei] decimal(15,0) NULL,
    [KariKariBaraiShohizei] decimal(15,0) NULL,
    [KashiHasseigaku] decimal(15,0) NULL,
    [KashiKariUkeShohizei] decimal(15,0) NULL,
    [KashiKariBaraiShohizei] decimal(15,0) NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [ZeiritsuInputNo] nvarchar(20) NULL,
    [KikanFrom] nvarchar(100) NULL,
    [KikanTo] nvarchar(100) NULL,
    [KbnNameID] int NOT NULL,
    [KbnName] nvarchar(100) NULL,
    [MidashiCFKamokuNaibuID] int NULL,
    [BunsekiKbn] nvarchar(2) NULL,
    [DisplayOrder] int NULL,
    [Renban] int NULL,
    [TokureiName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiKbnNameInfo] PRIMARY KEY ([JimushoID], [KbnNameID], [KbnNameItemID])
);

-- M_ZaiKessansho: typed DataSet ZaiKessanshoData.2.Designer.vb
CREATE TABLE [M_ZaiKessansho] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [HyodaiKessan] nvarchar(100) NULL,
    [HyodaiChukan] nvarchar(100) NULL,
    [HyodaiShihanki1] nvarchar(100) NULL,
    [HyodaiShihanki2] nvarchar(100) NULL,
    [HyodaiShihanki3] nvarchar(100) NULL,
    [HyodaiShihanki4] nvarchar(100) NULL,
    [HyoshiKisuKbn] bit NULL,
    [HyoshiKisu] int NULL,
    [HyoshikomonsakiNameKbn] bit NULL,
    [HyoshikomonsakiName] nvarchar(100) NULL,
    [HyoshiAddressKbn] bit NULL,
    [HyoshiAddress1] nvarchar(400) NULL,
    [HyoshiAddress2] nvarchar(400) NULL,
    [YakuinText1] nvarchar(100) NULL,
    [YakuinText2] nvarchar(100) NULL,
    [YakuinText3] nvarchar(100) NULL,
    [GengoKbn1] nvarchar(100) NULL,
    [YakuinKessanYear1] int NULL,
    [YakuinKessanMonth1] int NULL,
    [YakuinKessanDay1] int NULL,
    [YakuinkomonsakiNameKbn] bit NULL,
    [YakuinkomonsakiName] nvarchar(100) NULL,
    [GengoKbn2] nvarchar(100) NULL,
    [YakuinKessanYear2] int NULL,
    [YakuinKessanMonth2] int NULL,
    [YakuinKessanDay2] int NULL,
    [KabunushiShihontoHendoKeisanshoTitle] nvarchar(100) NULL,
    [KabunushiShihonInyoKaijoKbn] bit NULL,
    [KabunushiShihonRowName1] nvarchar(100) NULL,
    [KabunushiShihonRowName2] nvarchar(100) NULL,
    [KyakuchuKanjoName1] nvarchar(100) NULL,
    [KyakuchuKanjoKingaku1Kbn] bit NULL,
    [KyakuchuKanjoKingaku1] decimal(15,0) NULL,
    [KyakuchuKanjoName2] nvarchar(100) NULL,
    [KyakuchuKanjoKingaku2Kbn] bit NULL,
    [KyakuchuKanjoKingaku2] decimal(15,0) NULL,
    [KyakuchuKanjoName3] nvarchar(100) NULL,
    [KyakuchuKanjoKingaku3] decimal(15,0) NULL,
    [KyakuchuKanjoName4] nvarchar(100) NULL,
    [KyakuchuKanjoKingaku4] decimal(15,0) NULL,
    [KyakuchuChui1] nvarchar(100) NULL,
    [KyakuchuChui2] nvarchar(100) NULL,
    [KyakuchuChui3] nvarchar(100) NULL,
    [KyakuchuPLChui] nvarchar(100) NULL,
    [HyodaiHikakuKessan] nvarchar(100) NULL,
    [HyodaiHikakuChukan] nvarchar(100) NULL,
    [HyodaiHikakuShihanki1] nvarchar(100) NULL,
    [HyodaiHikakuShihanki2] nvarchar(100) NULL,
    [HyodaiHikakuShihanki3] nvarchar(100) NULL,
    [HyodaiHikakuShihanki4] nvarchar(100) NULL,
    [KyakuchuKanjoZenkiKingaku1Kbn] bit NULL,
    [KyakuchuKanjoZenkiKingaku1] decimal(15,0) NULL,
    [KyakuchuKanjoZenkiKingaku2Kbn] bit NULL,
    [KyakuchuKanjoZenkiKingaku2] decimal(15,0) NULL,
    [KyakuchuKanjoZenkiKingaku3] decimal(15,0) NULL,
    [KyakuchuKanjoZenkiKingaku4] decimal(15,0) NULL,
    [RiekiTitleKbn] bit NULL,
    [RiekiTitle] nvarchar(100) NULL,
    [HikakuRiekiTitleKbn] bit NULL,
    [HikakuRiekiTitle] nvarchar(100) NULL,
    [KessanKbn] int NULL,
    [FromOutputTsukisu] int NULL,
    [ToOutputTsukisu] int NULL,
    [QuarterKbn] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [IsBillNotOffset] bit NULL,
    [IsDeferredAssetsNotOffset] bit NULL,
    [HyoshiKisuOutputKbn] bit NULL,
    CONSTRAINT [PK_M_ZaiKessansho] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_ZaiKessanshoChukiDai: typed DataSet ZaiKessanshoChukiDaiData.Designer.vb
CREATE TABLE [M_ZaiKessanshoChukiDai] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [DaiKomokuID] nvarchar(20) NULL,
    [ItemKbn] nvarchar(2) NULL,
    [DaiKomokuName] nvarchar(100) NULL,
    [DaiKomokuInputKbn] nvarchar(2) NULL,
    [OutputKbn] nvarchar(2) NULL,
    [OutputKbnControlKbn] nvarchar(2) NULL,
    [DisplayOrder] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoChukiDaiGenpon: columns from the SQL of ZaiKessanshoChukiDaiGenponDac.vb
CREATE TABLE [M_ZaiKessanshoChukiDaiGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [DaiKomokuID] nvarchar(20) NULL,
    [ItemKbn] nvarchar(2) NULL,
    [DaiKomokuName] nvarchar(100) NULL,
    [DaiKomokuInputKbn] nvarchar(2) NULL,
    [OutputKbn] nvarchar(2) NULL,
    [OutputKbnControlKbn] nvarchar(2) NULL,
    [DisplayOrder] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoChukiSho: typed DataSet ZaiKessanshoChukiShoData.Designer.vb
CREATE TABLE [M_ZaiKessanshoChukiSho] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [DaiKomokuID] nvarchar(20) NULL,
    [ShoKomokuID] nvarchar(20) NULL,
    [ItemKbn] nvarchar(2) NULL,
    [ShoKomokuName] nvarchar(100) NULL,
    [OutputKbn] nvarchar(2) NULL,
    [OutputKbnControlKbn] nvarchar(2) NULL,
    [ChukiNaiyo] nvarchar(400) NULL,
    [RangaiKbn] nvarchar(2) NULL,
    [DisplayOrder] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoChukiShoGenpon: columns from the SQL of ZaiKessanshoChukiShoGenponDac.vb
CREATE TABLE [M_ZaiKessanshoChukiShoGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [DaiKomokuID] nvarchar(20) NULL,
    [ShoKomokuID] nvarchar(20) NULL,
    [ItemKbn] nvarchar(2) NULL,
    [ShoKomokuName] nvarchar(100) NULL,
    [OutputKbn] nvarchar(2) NULL,
    [OutputKbnControlKbn] nvarchar(2) NULL,
    [ChukiNaiyo] nvarchar(100) NULL,
    [RangaiKbn] nvarchar(2) NULL,
    [DisplayOrder] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoKabunushi: typed DataSet ZaiKessanshoKabunushiData.Designer.vb
CREATE TABLE [M_ZaiKessanshoKabunushi] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [Shihonkin] decimal(15,0) NULL,
    [ShihonJunbikin] decimal(15,0) NULL,
    [SonotaShihonjoyokin] decimal(15,0) NULL,
    [ShihonjoyokinGokei] decimal(15,0) NULL,
    [RiekiJunbikin] decimal(15,0) NULL,
    [Tsumitatekin1] decimal(15,0) NULL,
    [Tsumitatekin2] decimal(15,0) NULL,
    [KurinobeRiekiJoyokin] decimal(15,0) NULL,
    [RiekiJoyokinGokei] decimal(15,0) NULL,
    [JikoKabusiki] decimal(15,0) NULL,
    [KabunushiShihonGokei] decimal(15,0) NULL,
    [SonotaYukashokenHyokasagakukin] decimal(15,0) NULL,
    [KurinobeHedgeSonneki] decimal(15,0) NULL,
    [HyokaKansanSagakutoGokei] decimal(15,0) NULL,
    [ShinkabuYoyakuken] decimal(15,0) NULL,
    [JunShisanGokei] decimal(15,0) NULL,
    [Renban] int NULL,
    [LineItemName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoKabunushiGenpon: columns from the SQL of ZaiKessanshoKabunushiGenponDac.vb
CREATE TABLE [M_ZaiKessanshoKabunushiGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [Renban] int NULL,
    [LineItemName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoRiekikinShobun: typed DataSet ZaiKessanshoRiekikinShobunData.Designer.vb
CREATE TABLE [M_ZaiKessanshoRiekikinShobun] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KomokuID] nvarchar(20) NULL,
    [Kingaku] decimal(15,0) NULL,
    [HikakuColumnName] nvarchar(100) NULL,
    [HikakuColumnNameKbn] nvarchar(2) NULL,
    [ColumnName] nvarchar(100) NULL,
    [ColumnNameKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoRiekikinShobunName: typed DataSet ZaiKessanshoRiekikinShobunNameData.Designer.vb
CREATE TABLE [M_ZaiKessanshoRiekikinShobunName] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KomokuID] nvarchar(20) NULL,
    [Kingaku] decimal(15,0) NULL,
    [HikakuColumnName] nvarchar(100) NULL,
    [HikakuColumnNameKbn] nvarchar(2) NULL,
    [ColumnName] nvarchar(100) NULL,
    [ColumnNameKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoRiekikinShobunNameGenpon: typed DataSet ZaiKessanshoRiekikinShobunNameGenponData.Designer.vb
CREATE TABLE [M_ZaiKessanshoRiekikinShobunNameGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KomokuID] nvarchar(20) NULL,
    [ColumnName] nvarchar(100) NULL,
    [HikakuColumnName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKessanshoYakuinKansayaku: typed DataSet ZaiKessanshoYakuinKansayakuData.Designer.vb
CREATE TABLE [M_ZaiKessanshoYakuinKansayaku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [YakushokuKbn] nvarchar(2) NULL,
    [Renban] int NULL,
    [YakushokuName] nvarchar(100) NULL,
    [YakuinName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKojMapList: columns from the SQL of ZaiKojMapListDac.vb
CREATE TABLE [M_ZaiKojMapList] (
    [JimushoID] nvarchar(20) NULL,
    [GyoshuKbn] nvarchar(2) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [IchiCode] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKoteihiHiritsu: typed DataSet ZaiKoteihiHiritsuData.Designer.vb
CREATE TABLE [M_ZaiKoteihiHiritsu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuCode] int NULL,
    [HyojiName] nvarchar(100) NULL,
    [KiKbn] nvarchar(2) NULL,
    [KoteihiHiritsu] decimal(9,4) NULL,
    [KamokuNaibuID] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [PatternKbn] nvarchar(2) NULL,
    [ShiyoKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiKoteihiHiritsuGenpon: typed DataSet ZaiKoteihiHiritsuGenponData.Designer.vb
CREATE TABLE [M_ZaiKoteihiHiritsuGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuCode] int NULL,
    [HyojiName] nvarchar(100) NULL,
    [PatternKbn] nvarchar(2) NULL,
    [KoteihiHiritsu] decimal(9,4) NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiMenuBarControl: typed DataSet ZaiMenuBarControlData.Designer.vb
CREATE TABLE [M_ZaiMenuBarControl] (
    [JimushoID] nvarchar(20) NOT NULL,
    [MenuID] nvarchar(100) NOT NULL,
    [MenuName] nvarchar(100) NULL,
    [MenuFlg1] bit NULL,
    [MenuFlg2] bit NULL,
    [MenuFlg3] bit NULL,
    [MenuFlg4] bit NULL,
    [MenuFlg5] bit NULL,
    [MenuFlg6] bit NULL,
    [MenuFlg7] bit NULL,
    [MenuFlg8] bit NULL,
    [MenuFlg9] bit NULL,
    [Option1] bit NULL,
    [Option2] bit NULL,
    [Option3] bit NULL,
    [Option4] bit NULL,
    [Option5] bit NULL,
    [SubInputKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiMenuBarControl] PRIMARY KEY ([JimushoID], [MenuID])
);

-- M_ZaiMotoChoSearchPattern: typed DataSet ZaiMotoChoSearchPatternData.2.Designer.vb
CREATE TABLE [M_ZaiMotoChoSearchPattern] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [SerialNumber] int NOT NULL,
    [SearchPatternName] nvarchar(100) NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KessanShiwakeKbn] nvarchar(2) NULL,
    [MotoChoKinoKbn] nvarchar(2) NULL,
    [MotoChoInputKbn] nvarchar(2) NULL,
    [MotoChoZeiritsuKbn] nvarchar(2) NULL,
    [MotoChoKazeiKbnFrom] int NULL,
    [MotoChoKazeiKbnTo] int NULL,
    [MotoChoSeikyuKbn] nvarchar(2) NULL,
    [MotoChoBackColorRed] int NULL,
    [MotoChoBackColorGreen] int NULL,
    [MotoChoBackColorBlue] int NULL,
    [MotoChoKeigenZeiColorDisplayKbn] bit NULL,
    [MotoChoKeigenZeiBackColorRed] int NULL,
    [MotoChoKeigenZeiBackColorGreen] int NULL,
    [MotoChoKeigenZeiBackColorBlue] int NULL,
    [SearchMonthFrom] int NULL,
    [SearchDayFrom] int NULL,
    [SearchMonthTo] int NULL,
    [SearchDayTo] int NULL,
    [SearchDenpyoNumberFrom] int NULL,
    [SearchDenpyoNumberTo] int NULL,
    [SearchKamokuNaibuIDFrom] int NULL,
    [SearchHojoNaibuIDFrom] int NULL,
    [SearchKamokuNaibuIDTo] int NULL,
    [SearchHojoNaibuIDTo] int NULL,
    [SearchKariKashiKbn] nvarchar(2) NULL,
    [SearchBumonNaibuIDFrom] int NULL,
    [SearchBumonNaibuIDTo] int NULL,
    [SearchKingakuFrom] decimal(15,0) NULL,
    [SearchKingakuTo] decimal(15,0) NULL,
    [SearchTekiyo] nvarchar(400) NULL,
    [SearchInputKbn] nvarchar(2) NULL,
    [SearchZeiritsuKbn] nvarchar(2) NULL,
    [SearchKazeiKbnFrom] int NULL,
    [SearchKazeiKbnTo] int NULL,
    [SearchSeikyuKbn] nvarchar(2) NULL,
    [SearchZeikomiSanmanKbn] int NULL,
    [SearchKakuninMarkNaibuID] int NULL,
    [SearchFusenColorKbn] nvarchar(2) NULL,
    [SearchFusenText] nvarchar(400) NULL,
    [SearchNaibuTorihikiKbn] nvarchar(2) NULL,
    [SearchKaishiZandaka] decimal(15,0) NULL,
    [SearchReceiptDataImportKbn] nvarchar(2) NULL,
    [SearchBankDataImportKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    [ImportShiwake] int NULL,
    CONSTRAINT [PK_M_ZaiMotoChoSearchPattern] PRIMARY KEY ([JimushoID], [NaibuID], [SerialNumber])
);

-- M_ZaiNikkeiHyoKamokuInfo: columns from the SQL of ZaiNikkeiHyoKamokuInfoDac.vb
CREATE TABLE [M_ZaiNikkeiHyoKamokuInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [SortNumber] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiNikkiChoRenzokuSearchPattern: typed DataSet ZaiNikkiChoRenzokuSearchPatternData.2.Designer.vb
CREATE TABLE [M_ZaiNikkiChoRenzokuSearchPattern] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [SerialNumber] int NOT NULL,
    [SearchPatternName] nvarchar(100) NULL,
    [SearchKbn] nvarchar(2) NULL,
    [KariKamokuNaibuIDFrom] int NULL,
    [KariHojoNaibuIDFrom] int NULL,
    [KariKamokuNaibuIDTo] int NULL,
    [KariHojoNaibuIDTo] int NULL,
    [KariRonriKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuIDFrom] int NULL,
    [KashiHojoNaibuIDFrom] int NULL,
    [KashiKamokuNaibuIDTo] int NULL,
    [KashiHojoNaibuIDTo] int NULL,
    [KessanShiwakeKbn] nvarchar(2) NULL,
    [DenpyoNumberFrom] int NULL,
    [DenpyoNumberTo] int NULL,
    [KingakuFrom] decimal(15,0) NULL,
    [KingakuTo] decimal(15,0) NULL,
    [Tekiyo1] nvarchar(100) NULL,
    [Tekiyo2] nvarchar(100) NULL,
    [Tekiyo3] nvarchar(100) NULL,
    [TekiyoRonriKbn] nvarchar(2) NULL,
    [BumonKariKashiKbn] nvarchar(2) NULL,
    [BumonNaibuIDFrom] int NULL,
    [BumonNaibuIDTo] int NULL,
    [InputKariKashiKbn] nvarchar(2) NULL,
    [InputMatchKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [ZeiritsuKariKashiKbn] nvarchar(2) NULL,
    [ZeiritsuMatchKbn] nvarchar(2) NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [KazeiKariKashiKbn] nvarchar(2) NULL,
    [KazeiMatchKbn] nvarchar(2) NULL,
    [KazeiKbnFrom] int NULL,
    [KazeiKbnTo] int NULL,
    [SeikyuKariKashiKbn] nvarchar(2) NULL,
    [SeikyuMatchKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [ZeikomiSanmanKbn] int NULL,
    [KakuninMarkNaibuID] int NULL,
    [FusenColorKbn] nvarchar(2) NULL,
    [FusenText] nvarchar(400) NULL,
    [NaibuTorihikiKbn] nvarchar(2) NULL,
    [DeleteKbn] nvarchar(2) NULL,
    [SortNumberKbn] nvarchar(2) NULL,
    [DisdlayKamokuNaibuID] int NULL,
    [ReceiptDataImportKbn] nvarchar(2) NULL,
    [BankDataImportKbn] nvarchar(2) NULL,
    [ColorInputKbn] nvarchar(2) NULL,
    [ColorZeiritsuKbn] nvarchar(2) NULL,
    [ColorKazeiKbnFrom] int NULL,
    [ColorKazeiKbnTo] int NULL,
    [ColorSeikyuKbn] nvarchar(2) NULL,
    [ColorBackColorRed] int NULL,
    [ColorBackColorGreen] int NULL,
    [ColorBackColorBlue] int NULL,
    [KeigenZeiColorDisplayKbn] bit NULL,
    [KeigenZeiBackColorRed] int NULL,
    [KeigenZeiBackColorGreen] int NULL,
    [KeigenZeiBackColorBlue] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    [ImportShiwake] int NULL,
    CONSTRAINT [PK_M_ZaiNikkiChoRenzokuSearchPattern] PRIMARY KEY ([JimushoID], [NaibuID], [SerialNumber])
);

-- M_ZaiOutputMargin: columns from the SQL of ZaiOutputMarginDac.vb
CREATE TABLE [M_ZaiOutputMargin] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ClassName] nvarchar(100) NULL,
    [TrademarkKbn] nvarchar(2) NULL,
    [TrademarkOutputKbn] bit NULL,
    [TrademarkPosKbn] nvarchar(2) NULL,
    [TimeStampOutputKbn] bit NULL,
    [TimeStampPosKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiOutputStyle: typed DataSet ZaiOutputStyleData.4.Designer.vb
CREATE TABLE [M_ZaiOutputStyle] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [NikkiChangePageMonthlyKbn] bit NULL,
    [NikkiDenpyoNumberKbn] bit NULL,
    [NikkiKamokuCodeKbn] bit NULL,
    [NikkiHojoCodeKbn] bit NULL,
    [NikkiKazeiKbnOutputKbn] nvarchar(2) NULL,
    [NikkiKazeiKbnFukazeiOutputKbn] bit NULL,
    [MotoPaperKbn] nvarchar(2) NULL,
    [MotoRuikeiKbn] bit NULL,
    [MotoFukugoKanjoKbn] bit NULL,
    [MotoFurikaeMeisaiKbn] bit NULL,
    [MotoTorihikiNashiKamokuKbn] bit NULL,
    [MotoTorihikiNashiHojoKbn] bit NULL,
    [MotoChangePageMonthlyKbn] bit NULL,
    [MotoPageRenbanKbn] nvarchar(2) NULL,
    [MotoDenpyoNumberKbn] bit NULL,
    [MotoKamokuCodeKbn] bit NULL,
    [MotoBumonCodeKbn] bit NULL,
    [MotoKamokuIndexKbn] bit NULL,
    [MotoAiteShokuchiKbn] nvarchar(2) NULL,
    [MotoAiteHojoNameKbn] bit NULL,
    [MotoShohizeiOutputKbn] bit NULL,
    [MotoKazeiKbnOutputKbn] nvarchar(2) NULL,
    [MotoKazeiKbnRyakuShikiOutputKbn] nvarchar(2) NULL,
    [MotoMiseiProjectMeisaiKbn] bit NULL,
    [ShisanhyoPaperKbn] nvarchar(2) NULL,
    [ShisanhyoZandakaNashiKamokuKbn] bit NULL,
    [ShisanhyoPrintYoyakuTaniKbn] nvarchar(2) NULL,
    [ShisanhyoPrintYoyakuKessanSiwakeKbn] nvarchar(2) NULL,
    [ShisanhyoGensonSonshituKbn] bit NULL,
    [ShisanhyoSonekiKariKashiKbn] nvarchar(2) NULL,
    [ShisanhyoHojoMeisaiKbn] bit NULL,
    [ShisanhyoZandakaNashiHojoKbn] bit NULL,
    [ShisanhyoRedKouseihiKbn] bit NULL,
    [ShisanhyoFukugokanjoKbn] bit NULL,
    [ShisanhyoGyokanKbn] nvarchar(2) NULL,
    [FusenCheckKbn] bit NULL,
    [ColorKbn] nvarchar(2) NULL,
    [KomonsakiNumberOutputKbn] bit NULL,
    [JimushoNameOutputKbn] bit NULL,
    [KamokuCodeOutputKbn] bit NULL,
    [KoseihiOutputKbn] bit NULL,
    [ShisanhyoUchiwakeOutputBashoKbn] nvarchar(2) NULL,
    [FurikaeKomonNameKbn] bit NULL,
    [FurikaeDenBngKbn] bit NULL,
    [FurikaeKamokuCodeKbn] bit NULL,
    [FurikaeBumonCodeKbn] bit NULL,
    [FurikaeKazeiKbn] bit NULL,
    [FurikaeOutputKbn] nvarchar(2) NULL,
    [FurikaeFukugokanjoKbn] bit NULL,
    [FurikaeZeikomiDenKbn] bit NULL,
    [ShosaiSeizogenkaHyodai] nvarchar(100) NULL,
    [ShosaiFugoKbn] nvarchar(2) NULL,
    [NikiHikakuShisanhyoZandakaNashiKamokuKbn] bit NULL,
    [NikiHikakuShisanhyoGensonSonshitsuKbn] nvarchar(2) NULL,
    [NikiHikakuShisanhyoSonnekiKariKashiKbn] nvarchar(2) NULL,
    [NikiHikakuShisanhyoFukugokanjoKbn] bit NULL,
    [NikiHikakuShisanhyoHojoMeisaiKbn] bit NULL,
    [NikiHikakuShisanhyoZandakaNashiHojoKbn] bit NULL,
    [NikiHikakuShisanhyoKomonsakiNumberOutputKbn] bit NULL,
    [NikiHikakuShisanhyoJimushoNameOutputKbn] bit NULL,
    [ShKeisanUchiHojoMeisaiOutputKbn] nvarchar(2) NULL,
    [ShKeisanUchiZeigaiPLKamokuOutputKbn] bit NULL,
    [ShKeisanUchiAmikakeOutputKbn] bit NULL,
    [ShKamokuShukeiHojoMeisaiOutputKbn] nvarchar(2) NULL,
    [KessanYoshiShuruiKbn] nvarchar(2) NULL,
    [KessanGenkinYokinKbn] nvarchar(2) NULL,
    [KessanKashidaoreHikiatekinKbn] nvarchar(2) NULL,
    [KessanKoteiShisanKamokuKbn] nvarchar(2) NULL,
    [KessanGensonSonshitsuRuikeigakuKbn] bit NULL,
    [KessanKaikeiJimushoHyoshiNameKbn] bit NULL,
    [KessanHyoshiHyodaiPosKbn] nvarchar(2) NULL,
    [KessanshoHyoshiDesignKbn] nvarchar(2) NULL,
    [KessanOutPutTypeKbn] nvarchar(2) NULL,
    [KessanChukiBesshiKbn] bit NULL,
    [KessanKomonsakiNameKbn] bit NULL,
    [KessanJigyoNendoKbn] bit NULL,
    [KessanKaikeiJimushoNameKbn] bit NULL,
    [KessanChukiNumberKbn] bit NULL,
    [HikakuKessanYoshiShuruiKbn] nvarchar(2) NULL,
    [HikakuKessanTaishoNendo] nvarchar(100) NULL,
    [KbHyoshiOutputKbn] bit NULL,
    [KbHyoshiName] nvarchar(100) NULL,
    [KbHyoshiIchiranOutput] bit NULL,
    [KbEigyoShirabeOutputKbn] bit NULL,
    [KbEigyoShirabeKessanShiwakeKbn] bit NULL,
    [KbKeieiShirabeOutputKbn] bit NULL,
    [KbKeieiShirabeRiekiMokuhyoOutput] bit NULL,
    [KbKeieiShirabeKessanShiwakeKbn] bit NULL,
    [KbShikinguri1OutputKbn] bit NULL,
    [KbShikinguri1KessanShiwakeKbn] bit NULL,
    [KbShikinguri2OutputKbn] bit NULL,
    [KbShikinguri2KessanShiwakeKbn] bit NULL,
    [KbRengetsuGenkaiOutputKbn] bit NULL,
    [KbRengetsuGenkaiHasseiKbn] nvarchar(2) NULL,
    [KbRengetsuGenkaiKessanShiwakeKbn] bit NULL,
    [Kb5kiGenkaiOutputKbn] bit NULL,
    [Kb5kiGenkaiZennnenOutput] nvarchar(100) NULL,
    [Kb5kiGenkaiHasseiKbn] nvarchar(2) NULL,
    [Kb5kiGenkaiKessanShiwakeKbn] bit NULL,
    [KbYoyaku5kiOutputKbn] bit NULL,
    [KbYoyaku5kiZennnenOutput] nvarchar(100) NULL,
    [KbYoyaku5kiSuseiKijunNen] nvarchar(100) NULL,
    [KbYoyaku5kiKessanShiwakeKbn] bit NULL,
    [KbRengetsuSonnekiOutputKbn] bit NULL,
    [KbRengetsuSonnekiEigyoOutput] bit NULL,
    [KbRengetsuSonnekiSeizoOutput] bit NULL,
    [KbRengetsuSonnekiKingakuShurui] nvarchar(100) NULL,
    [KbRengetsuSonnekiKessanShiwakeKbn] bit NULL,
    [RengetsuBSPrintYoyakuKessanShiwakeKbn] bit NULL,
    [RengetsuBSPrintYoyakuTanniKbn] nvarchar(2) NULL,
    [RengetsuPLPrintYoyakuKessanShiwakeKbn] nvarchar(2) NULL,
    [RengetsuPLPrintYoyakuTanniKbn] nvarchar(2) NULL,
    [RengetsuPLSeizoGenkaKoseihiBunbo] nvarchar(100) NULL,
    [RengetsuPLKessanKingakuOutput] nvarchar(100) NULL,
    [YosanKanriHyoPaperKbn] nvarchar(2) NULL,
    [YosanKanriHyoSonnekiOutput] bit NULL,
    [YosanKanriHyoSeizoOutput] bit NULL,
    [YosanKanriHyoKessanShiwakeKbn] bit NULL,
    [YosanKanriHyoTanniKbn] nvarchar(2) NULL,
    [GokiBSZennnenOutput] nvarchar(100) NULL,
    [GokiBSSuseiKijunNen] nvarchar(100) NULL,
    [GokiBSKessanShiwakeKbn] bit NULL,
    [GokiBSTanniKbn] nvarchar(2) NULL,
    [GokiPLZennnenOutput] nvarchar(100) NULL,
    [GokiPLSuseiKijunNen] nvarchar(100) NULL,
    [GokiPLKessanShiwakeKbn] bit NULL,
    [GokiPLTanniKbn] nvarchar(2) NULL,
    [SankiPLZennnenOutput] nvarchar(100) NULL,
    [SankiPLHasseiKbn] nvarchar(2) NULL,
    [SankiPLSeizoGenkaKoseihiBunbo] nvarchar(100) NULL,
    [SankiPLKessanShiwakeKbn] bit NULL,
    [SankiPLTanniKbn] nvarchar(2) NULL,
    [KeieiShindanDaiBunnruiName] nvarchar(100) NULL,
    [KeieiShindanShoBunnruiName] nvarchar(100) NULL,
    [KeieiShindanKessanShiwakeKbn] bit NULL,
    [KeieiShindanTanniKbn] nvarchar(2) NULL,
    [KbBunkiGraphOutputKbn] bit NULL,
    [BunkiZenkiOutput] nvarchar(100) NULL,
    [BunkiTanniKbn] nvarchar(2) NULL,
    [BunkiKessanShiwakeKbn] bit NULL,
    [KbGyosekiGraphOutputKbn] bit NULL,
    [GyosekiYosokuchiKbn] nvarchar(2) NULL,
    [GyosekiTanniKbn] nvarchar(2) NULL,
    [GyosekiKessanShiwakeKbn] bit NULL,
    [KbBSPLKoseiGraphOutputKbn] bit NULL,
    [BSPLKoseiTanniKbn] nvarchar(2) NULL,
    [BSPLKoseiKessanShiwakeKbn] bit NULL,
    [KbSankiBSGraphOutputKbn] bit NULL,
    [SankiBSKoseizuZenkiOutput] nvarchar(100) NULL,
    [SankiBSKoseizuTanniKbn] nvarchar(2) NULL,
    [SankiBSKoseizuKessanShiwakeKbn] bit NULL,
    [KbSankiPLGraphOutputKbn] bit NULL,
    [SankiPLKoseizuZenkiOutput] nvarchar(100) NULL,
    [SankiPLKoseizuTanniKbn] nvarchar(2) NULL,
    [SankiPLKoseizuKessanShiwakeKbn] bit NULL,
    [KbZchartGraphOutputKbn] bit NULL,
    [ZchartYosokuchiKbn] nvarchar(2) NULL,
    [ZchartTanniKbn] nvarchar(2) NULL,
    [ZchartKessanShiwakeKbn] bit NULL,
    [KbTsukibetsuGraphOutputKbn] bit NULL,
    [TsukibetsuGraphColorToki] nvarchar(100) NULL,
    [TsukibetsuGraphColorZenki] nvarchar(100) NULL,
    [TsukibetsuGraphColorZenzenki] nvarchar(100) NULL,
    [TsukibetsuGraphPatternToki] nvarchar(100) NULL,
    [TsukibetsuGraphPatternZenki] nvarchar(100) NULL,
    [TsukibetsuGraphPatternZenzenki] nvarchar(100) NULL,
    [TsukibetsuKeishikiKbn] nvarchar(2) NULL,
    [TsukibetsuShukeiKbn] nvarchar(2) NULL,
    [TsukibetsuTanniKbn] nvarchar(2) NULL,
    [TsukibetsuKessanShiwakeKbn] bit NULL,
    [TsukibetsuUriagedakaOutputKbn] bit NULL,
    [TsukibetsuUriageGenkaOutputKbn] bit NULL,
    [TsukibetsuUriageRiekiOutputKbn] bit NULL,
    [TsukibetsuHankanhiOutputKbn] bit NULL,
    [TsukibetsuEigyoRiekiOutputKbn] bit NULL,
    [TsukibetsuKeieiRiekiOutputKbn] bit NULL,
    [TsukibetsuShiiredakaOutputKbn] bit NULL,
    [TsukibetsuSeizoGenkaOutputKbn] bit NULL,
    [TsukibetsuJinkenhiOutputKbn] bit NULL,
    [TsukibetsuSettaiKosaihiOutputKbn] bit NULL,
    [KbGokiGraphOutputKbn] bit NULL,
    [GokiZenkiOutput] nvarchar(100) NULL,
    [GokiBarGraphColorJunUriagedaka] nvarchar(100) NULL,
    [GokiBarGraphColorUriageGenka] nvarchar(100) NULL,
    [GokiBarGraphColorUriageRieki] nvarchar(100) NULL,
    [GokiBarGraphColorHankanhi] nvarchar(100) NULL,
    [GokiBarGraphColorEigyoRieki] nvarchar(100) NULL,
    [GokiBarGraphPatternJunUriagedaka] nvarchar(100) NULL,
    [GokiBarGraphPatternUriageGenka] nvarchar(100) NULL,
    [GokiBarGraphPatternUriageRieki] nvarchar(100) NULL,
    [GokiBarGraphPatternHankanhi] nvarchar(100) NULL,
    [GokiBarGraphPatternEigyoRieki] nvarchar(100) NULL,
    [GokiLineGraphColorUriageRieki] nvarchar(100) NULL,
    [GokiLineGraphColorEigyoRieki] nvarchar(100) NULL,
    [GokiLineGraphColorKeieiRieki] nvarchar(100) NULL,
    [GokiLineGraphPatternUriageRieki] nvarchar(100) NULL,
    [GokiLineGraphPatternEigyoRieki] nvarchar(100) NULL,
    [GokiLineGraphPatternKeieiRieki] nvarchar(100) NULL,
    [GokiTanniKbn] nvarchar(2) NULL,
    [GokiKessanShiwakeKbn] bit NULL,
    [NikiHikakuTaishakuKessanShiwakeKbn] bit NULL,
    [NikiHikakuTaishakuTanniKbn] nvarchar(2) NULL,
    [NikiHikakuTaishakuZenkiOutput] nvarchar(100) NULL,
    [NikiHikakuSonnekiKessanShiwakeKbn] bit NULL,
    [NikiHikakuSonnekiTanniKbn] nvarchar(2) NULL,
    [NikiHikakuSonnekiZenkiOutput] nvarchar(100) NULL,
    [NikiHikakuSonnekiSeizoGenkaKoseihiBunbo] nvarchar(100) NULL,
    [DaichoTorihikiNashiProjectOutputKbn] bit NULL,
    [DaichoDenpyoNumberOutputKbn] bit NULL,
    [DaichoKamokuCodeOutputKbn] bit NULL,
    [DaichoShohizeiInfoOutputKbn] bit NULL,
    [DaichoKazeiKbnOutputKbn] nvarchar(2) NULL,
    [DaichoKazeiKbnRyakuShikiOutputKbn] nvarchar(2) NULL,
    [DaichoJimushoNameOutputKbn] bit NULL,
    [BumonNikiHikakuSonnekiZenkiOutput] nvarchar(100) NULL,
    [BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo] nvarchar(100) NULL,
    [BumonSankiHikakuSonnekiZenkiOutput] nvarchar(100) NULL,
    [BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo] nvarchar(100) NULL,
    [MotoKingakuFontSizeKbn] nvarchar(2) NULL,
    [FurikaeKingakuFontSizeKbn] nvarchar(2) NULL,
    [HikakuKessanKoseihiKbn] bit NULL,
    [HikakuKessanSeizoGenkaKoseihiBunbo] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [NikkiZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [MotoZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [CheckListZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [HozonchoZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [ShKamokuUchiwakeZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [FurikaeZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [ShohizeiErrZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [ShiwakeErrZeigakuGedanOutputKbn] nvarchar(2) NULL,
    [ShiwakeJiShoZeigakuGedanOutputKbn] nvarchar(2) NULL,
    CONSTRAINT [PK_M_ZaiOutputStyle] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_ZaiPrintYoyaku: columns from the SQL of ZaiPrintYoyakuDac.vb
CREATE TABLE [M_ZaiPrintYoyaku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [YoyakuGroupCode] nvarchar(20) NULL,
    [SortNumber] int NULL,
    [NumberOfCopy1] nvarchar(100) NULL,
    [NumberOfCopy2] nvarchar(100) NULL,
    [NumberOfCopy3] nvarchar(100) NULL,
    [NumberOfCopy4] nvarchar(100) NULL,
    [NumberOfCopy5] nvarchar(100) NULL,
    [NumberOfCopy6] nvarchar(100) NULL,
    [NumberOfCopy7] nvarchar(100) NULL,
    [NumberOfCopy8] nvarchar(100) NULL,
    [NumberOfCopy9] nvarchar(100) NULL,
    [NumberOfCopy10] nvarchar(100) NULL,
    [NumberOfCopy11] nvarchar(100) NULL,
    [NumberOfCopy12] nvarchar(100) NULL,
    [NumberOfCopy13] nvarchar(100) NULL,
    [OutputStyleUIClassName] nvarchar(100) NULL,
    [OutputStyleTreeNodeName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiPrintYoyakuGenpon: columns from the SQL of ZaiPrintYoyakuGenponDac.vb
CREATE TABLE [M_ZaiPrintYoyakuGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [YoyakuGroupCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectChohyoName: typed DataSet ZaiProjectChohyoNameData.Designer.vb
CREATE TABLE [M_ZaiProjectChohyoName] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ChohyoNameHaifugaku] nvarchar(100) NULL,
    [ChohyoNameKanri] nvarchar(100) NULL,
    [WordNameKaishi] nvarchar(100) NULL,
    [WordNameShuryo] nvarchar(100) NULL,
    [ChohyoNameYosan] nvarchar(100) NULL,
    [ChohyoNameKanseiKanri] nvarchar(100) NULL,
    [ColumnNameUriageDaka] nvarchar(100) NULL,
    [ColumnNameSeizoGenka] nvarchar(100) NULL,
    [ColumnNameUriageSoRieki] nvarchar(100) NULL,
    [ChohyoNameGenkaRengetsu] nvarchar(100) NULL,
    [ChohyoNameZandakaTangetsu] nvarchar(100) NULL,
    [ChohyoNameHaifusaki] nvarchar(100) NULL,
    [ChohyoNameDaicho] nvarchar(100) NULL,
    [ChohyoNameGenka] nvarchar(100) NULL,
    [ChohyoNameSonneki] nvarchar(100) NULL,
    [KeihiName1] nvarchar(100) NULL,
    [KeihiName2] nvarchar(100) NULL,
    [KeihiName3] nvarchar(100) NULL,
    [KeihiName4] nvarchar(100) NULL,
    [KeihiName5] nvarchar(100) NULL,
    [KeihiName6] nvarchar(100) NULL,
    [KeihiName7] nvarchar(100) NULL,
    [KeihiName8] nvarchar(100) NULL,
    [GenkaName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectChohyoNameGenpon: columns from the SQL of ZaiProjectChohyoNameGenponDac.vb, and the name columns of
-- M_ZaiProjectChohyoName, as ZaiPjChohyoNameInitialDac reads its rows with SELECT * into ZaiProjectChohyoNameData
CREATE TABLE [M_ZaiProjectChohyoNameGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [ChohyoNameHaifugaku] nvarchar(100) NULL,
    [ChohyoNameKanri] nvarchar(100) NULL,
    [WordNameKaishi] nvarchar(100) NULL,
    [WordNameShuryo] nvarchar(100) NULL,
    [ChohyoNameYosan] nvarchar(100) NULL,
    [ChohyoNameKanseiKanri] nvarchar(100) NULL,
    [ColumnNameUriageDaka] nvarchar(100) NULL,
    [ColumnNameSeizoGenka] nvarchar(100) NULL,
    [ColumnNameUriageSoRieki] nvarchar(100) NULL,
    [ChohyoNameGenkaRengetsu] nvarchar(100) NULL,
    [ChohyoNameZandakaTangetsu] nvarchar(100) NULL,
    [ChohyoNameHaifusaki] nvarchar(100) NULL,
    [ChohyoNameDaicho] nvarchar(100) NULL,
    [ChohyoNameGenka] nvarchar(100) NULL,
    [ChohyoNameSonneki] nvarchar(100) NULL,
    [KeihiName1] nvarchar(100) NULL,
    [KeihiName2] nvarchar(100) NULL,
    [KeihiName3] nvarchar(100) NULL,
    [KeihiName4] nvarchar(100) NULL,
    [KeihiName5] nvarchar(100) NULL,
    [KeihiName6] nvarchar(100) NULL,
    [KeihiName7] nvarchar(100) NULL,
    [KeihiName8] nvarchar(100) NULL,
    [GenkaName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectGenkaKamoku: columns from the SQL of ZaiProjectGenkaKamokuDac.vb
CREATE TABLE [M_ZaiProjectGenkaKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectGenkaKamokuGenpon: columns from the SQL of ZaiProjectGenkaKamokuGenponDac.vb
CREATE TABLE [M_ZaiProjectGenkaKamokuGenpon] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectHaifuHassei: columns from the SQL of ZaiFwPjCalcDac.vb, ZaiProjectHaifuHasseiDac.vb
CREATE TABLE [M_ZaiProjectHaifuHassei] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KansetsuhiNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [Tsukisu] int NULL,
    [HaifuHasseiGaku] decimal(15,0) NULL,
    [HaifuHasseiGakuKessanNashi] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectHaifuRitsu: columns from the SQL of ZaiProjectHaifuRitsuDac.vb, ZaiPjHaifugakuResultDac.vb
CREATE TABLE [M_ZaiProjectHaifuRitsu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KansetsuhiNaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [Tsukisu] int NULL,
    [HaifuRitsu] decimal(9,4) NULL,
    [HaifuRitsuKessanNashi] decimal(9,4) NULL,
    [HasuFutan] decimal(15,0) NULL,
    [HasuFutanKessanNashi] decimal(15,0) NULL,
    [HaifuKijunGaku] decimal(15,0) NULL,
    [HaifuKijunGakuKessanNashi] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectInfo: typed DataSet ZaiProjectInfoData.designer.vb
CREATE TABLE [M_ZaiProjectInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [BumonNaibuID] int NOT NULL,
    [ProjectAddress] nvarchar(400) NULL,
    [Hacchusha] nvarchar(100) NULL,
    [UkeoiGaku] decimal(15,0) NULL,
    [KaishiDate] datetime NULL,
    [ShuryoDate] datetime NULL,
    [KanseiSetteiKbn] bit NULL,
    [KanseiDate] datetime NULL,
    [KanseiDateKessanKbn] bit NULL,
    [FurikaeKbn] bit NULL,
    [KanseiDeleteKbn] bit NULL,
    [BumonCode] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiProjectInfo] PRIMARY KEY ([JimushoID], [NaibuID], [BumonNaibuID])
);

-- M_ZaiProjectKamokuZandaka: columns from the SQL of ZaiFwPjCalcDac.vb, ZaiProjectKamokuZandakaDac.vb
CREATE TABLE [M_ZaiProjectKamokuZandaka] (
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [Tsukisu] int NULL,
    [KarikataHasseiGakuKessanNashi] nvarchar(100) NULL,
    [KashikataHasseiGakuKessanNashi] nvarchar(100) NULL,
    [KashikataHasseiGaku] decimal(15,0) NULL,
    [KarikataHasseiGaku] decimal(15,0) NULL,
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KessanKbn] nvarchar(2) NULL,
    [KariKamokuNaibuID] int NULL,
    [KariBumonNaibuID] int NULL,
    [Denpyodate] nvarchar(100) NULL,
    [DeleteKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiBumonNaibuID] int NULL,
    [Tsuki] int NULL,
    [Zandaka] decimal(15,0) NULL,
    [KanseiDate] datetime NULL,
    [KanseiDateKessanKbn] nvarchar(2) NULL,
    [FurikaeKbn] nvarchar(2) NULL,
    [KamokuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiProjectYosan: columns from the SQL of ZaiProjectYosanDac.vb
CREATE TABLE [M_ZaiProjectYosan] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [YosanGaku] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiReportCategory: columns from the SQL of ZaiReportCategoryDac.vb
CREATE TABLE [M_ZaiReportCategory] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [CategoryKbn] nvarchar(2) NULL,
    [ColorKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiSharedImportMapping: typed DataSet ZaiSharedImportMappingData.Designer.vb
CREATE TABLE [M_ZaiSharedImportMapping] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [ServiceType] nvarchar(2) NOT NULL,
    [KamokuType] nvarchar(2) NOT NULL,
    [DataClass] nvarchar(100) NOT NULL,
    [Payment] nvarchar(100) NOT NULL,
    [Renban] int NOT NULL,
    [AiteRenban] int NOT NULL,
    [PreferenceOrder] int NULL,
    [IsAutoRegist] bit NULL,
    [TradeName] nvarchar(100) NULL,
    [TradeNameConditions] nvarchar(100) NULL,
    [IsPointPay] bit NULL,
    [Contents] nvarchar(400) NULL,
    [ContentsConditions] nvarchar(100) NULL,
    [KingakuConditions] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [BumonNaibuID] int NULL,
    [InputKbn] nvarchar(2) NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [KazeiKbn] int NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [Tekiyo] nvarchar(400) NULL,
    [TekiyoConditions] nvarchar(100) NULL,
    [TokureiName] nvarchar(100) NULL,
    [LastUseDate] datetime NULL,
    [DenpyoDate] datetime NULL,
    [JiKamokuRenban] int NULL,
    [Sort] int NULL,
    [KamokuGaibuName] nvarchar(100) NULL,
    [HojoGaibuName] nvarchar(100) NULL,
    [DefaultSiwakeType] int NULL,
    [AiteDataClass] nvarchar(100) NULL,
    [Import] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [ReceiptYoso] nvarchar(100) NULL,
    [AiteKamokuName] nvarchar(100) NULL,
    [AiteKamokuNameConditions] nvarchar(100) NULL,
    [AiteHojoName] nvarchar(100) NULL,
    [AiteHojoNameConditions] nvarchar(100) NULL,
    [AiteBumonName] nvarchar(100) NULL,
    [AiteBumonConditions] nvarchar(100) NULL,
    CONSTRAINT [PK_M_ZaiSharedImportMapping] PRIMARY KEY ([JimushoID], [NaibuID], [ServiceType], [KamokuType], [DataClass], [Payment], [Renban], [AiteRenban])
);

-- M_ZaiSharedImportSelectInfo: typed DataSet ZaiSharedImportSelectInfoData.designer.vb
CREATE TABLE [M_ZaiSharedImportSelectInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [ServiceType] nvarchar(2) NOT NULL,
    [GroupID] nvarchar(20) NOT NULL,
    [CaptureDate] datetime NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiSharedImportSelectInfo] PRIMARY KEY ([JimushoID], [NaibuID], [ServiceType], [GroupID])
);

-- M_ZaiShikinGuri: typed DataSet ZaiShikinGuriData.Designer.vb
CREATE TABLE [M_ZaiShikinGuri] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KiKbn] nvarchar(2) NOT NULL,
    [ShikinGuriCode] nvarchar(20) NOT NULL,
    [SetteiKbn] nvarchar(2) NULL,
    [Tsuki13] nvarchar(100) NULL,
    [Tsuki12] int NULL,
    [ShikinGuriJisseki13] decimal(15,0) NULL,
    [ShikinGuriJisseki13KessanNashi] decimal(15,0) NULL,
    [GyoshuKbn] nvarchar(2) NULL,
    [ShikinGuriJisseki1KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki2KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki3KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki4KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki5KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki6KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki7KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki8KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki9KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki10KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki11KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki12KessanNashi] decimal(15,0) NULL,
    [ShikinGuriJisseki1] decimal(15,0) NULL,
    [ShikinGuriJisseki2] decimal(15,0) NULL,
    [ShikinGuriJisseki3] decimal(15,0) NULL,
    [ShikinGuriJisseki4] decimal(15,0) NULL,
    [ShikinGuriJisseki5] decimal(15,0) NULL,
    [ShikinGuriJisseki6] decimal(15,0) NULL,
    [ShikinGuriJisseki7] decimal(15,0) NULL,
    [ShikinGuriJisseki8] decimal(15,0) NULL,
    [ShikinGuriJisseki9] decimal(15,0) NULL,
    [ShikinGuriJisseki10] decimal(15,0) NULL,
    [ShikinGuriJisseki11] decimal(15,0) NULL,
    [ShikinGuriJisseki12] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiShikinGuri] PRIMARY KEY ([JimushoID], [NaibuID], [KiKbn], [ShikinGuriCode])
);

-- M_ZaiShikinGuriName: columns from the SQL of ZaiShikinGuriNameDac.vb
CREATE TABLE [M_ZaiShikinGuriName] (
    [JimushoID] nvarchar(20) NULL,
    [ShikinGuriCode] nvarchar(20) NULL,
    [GyoshuKbn] nvarchar(2) NULL,
    [ShikinGuriName] nvarchar(100) NULL,
    [KariYosoShikibetsuID] nvarchar(100) NULL,
    [KashiYosoShikibetsuID] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiShiwakeDataExportKomoku: columns from the SQL of ZaiShiwakeDataExportKomokuDac.vb
CREATE TABLE [M_ZaiShiwakeDataExportKomoku] (
    [JimushoID] nvarchar(20) NULL,
    [ExportKomokuID] nvarchar(20) NULL,
    [ExportKomokuName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiShiwakeDataExportPattern: columns from the SQL of ZaiShiwakeDataExportPatternDac.vb, and the columns of its typed DataSet, which the DAC fills with SELECT *
CREATE TABLE [M_ZaiShiwakeDataExportPattern] (
    [JimushoID] nvarchar(20) NULL,
    [PatternID] nvarchar(20) NULL,
    [ExportPatternName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiShiwakeDataExportPatternMeisai: columns from the SQL of ZaiShiwakeDataExportPatternMeisaiDac.vb
CREATE TABLE [M_ZaiShiwakeDataExportPatternMeisai] (
    [JimushoID] nvarchar(20) NULL,
    [PatternID] nvarchar(20) NULL,
    [ExportKomokuID] nvarchar(20) NULL,
    [DisplayOrder] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiShiwakeDataExportPatternMeisaiUser: typed DataSet ZaiShiwakeDataExportPatternMeisaiUserData.Designer.vb
CREATE TABLE [M_ZaiShiwakeDataExportPatternMeisaiUser] (
    [JimushoID] nvarchar(20) NOT NULL,
    [UserID] nvarchar(20) NOT NULL,
    [PatternID] int NOT NULL,
    [ExportKomokuID] int NOT NULL,
    [DisplayOrder] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiShiwakeDataExportPatternMeisaiUser] PRIMARY KEY ([JimushoID], [UserID], [PatternID], [ExportKomokuID])
);

-- M_ZaiShiwakeDataExportPatternUser: typed DataSet ZaiShiwakeDataExportPatternUserData.Designer.vb
CREATE TABLE [M_ZaiShiwakeDataExportPatternUser] (
    [JimushoID] nvarchar(20) NOT NULL,
    [UserID] nvarchar(20) NOT NULL,
    [PatternID] int NOT NULL,
    [ExportPatternName] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiShiwakeDataExportPatternUser] PRIMARY KEY ([JimushoID], [UserID], [PatternID])
);

-- M_ZaiShiwakeDenpyoExtension: typed DataSet ZaiShiwakeDenpyoExtensionData.Designer.vb
CREATE TABLE [M_ZaiShiwakeDenpyoExtension] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [SerialNumber] int NOT NULL,
    [ReceiptMeisaiKey] varbinary(max) NULL,
    [BankMeisaiKey] nvarchar(100) NULL,
    [ImageType] nvarchar(2) NULL,
    [ImageKey] nvarchar(100) NULL,
    [AnalysisPositionX] int NULL,
    [AnalysisPositionY] int NULL,
    [AnalysisPositionWidth] int NULL,
    [AnalysisPositionHeight] int NULL,
    [UniqueKey] nvarchar(100) NULL,
    [SilinganKey] nvarchar(100) NULL,
    [ImageHash] varbinary(max) NULL,
    [DenpyoDate] datetime NULL,
    [KariKamokuNaibuID] int NULL,
    [KariHojoNaibuID] int NULL,
    [KariBumonCode] nvarchar(20) NULL,
    [KariZeiritsuKbn] nvarchar(2) NULL,
    [KariKazeiKbn] int NULL,
    [KariSeikyuKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiHojoNaibuID] int NULL,
    [KashiBumonCode] nvarchar(20) NULL,
    [KashiZeiritsuKbn] nvarchar(2) NULL,
    [KashiKazeiKbn] int NULL,
    [KashiSeikyuKbn] nvarchar(2) NULL,
    [Kingaku] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [InvoiceNumber] nvarchar(20) NULL,
    [AnalysisPositions] nvarchar(100) NULL,
    [ReceiptKamokuInferenceData] nvarchar(400) NULL,
    [TelephoneNumber] nvarchar(20) NULL,
    [KamokuInferenceData] nvarchar(400) NULL,
    CONSTRAINT [PK_M_ZaiShiwakeDenpyoExtension] PRIMARY KEY ([JimushoID], [NaibuID], [SerialNumber])
);

-- M_ZaiShiwakeErrCheck: typed DataSet ZaiShiwakeErrCheckData.Designer.vb
CREATE TABLE [M_ZaiShiwakeErrCheck] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [SerialNumber] int NOT NULL,
    [JikkoKbn] nvarchar(2) NULL,
    [SearchPatternName] nvarchar(100) NULL,
    [KariKamokuNaibuIDFrom] int NULL,
    [KariHojoNaibuIDFrom] int NULL,
    [KariKamokuNaibuIDTo] int NULL,
    [KariHojoNaibuIDTo] int NULL,
    [KariRonriKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuIDFrom] int NULL,
    [KashiHojoNaibuIDFrom] int NULL,
    [KashiKamokuNaibuIDTo] int NULL,
    [KashiHojoNaibuIDTo] int NULL,
    [KessanShiwakeKbn] nvarchar(2) NULL,
    [DenpyoNumberFrom] int NULL,
    [DenpyoNumberTo] int NULL,
    [KingakuFrom] decimal(15,0) NULL,
    [KingakuTo] decimal(15,0) NULL,
    [Tekiyo1] nvarchar(100) NULL,
    [Tekiyo2] nvarchar(100) NULL,
    [Tekiyo3] nvarchar(100) NULL,
    [TekiyoRonriKbn] nvarchar(2) NULL,
    [BumonKariKashiKbn] nvarchar(2) NULL,
    [BumonNaibuIDFrom] int NULL,
    [BumonNaibuIDTo] int NULL,
    [InputKariKashiKbn] nvarchar(2) NULL,
    [InputMatchKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [ZeiritsuKariKashiKbn] nvarchar(2) NULL,
    [ZeiritsuMatchKbn] nvarchar(2) NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [KazeiKariKashiKbn] nvarchar(2) NULL,
    [KazeiMatchKbn] nvarchar(2) NULL,
    [KazeiKbnFrom] int NULL,
    [KazeiKbnTo] int NULL,
    [SeikyuKariKashiKbn] nvarchar(2) NULL,
    [SeikyuMatchKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [ZeikomiSanmanKbn] int NULL,
    [KakuninMarkNaibuID] int NULL,
    [FusenColorKbn] nvarchar(2) NULL,
    [FusenText] nvarchar(400) NULL,
    [NaibuTorihikiKbn] nvarchar(2) NULL,
    [DeleteKbn] nvarchar(2) NULL,
    [SortNumber] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    CONSTRAINT [PK_M_ZaiShiwakeErrCheck] PRIMARY KEY ([JimushoID], [NaibuID], [SerialNumber])
);

-- M_ZaiShiwakeJisho: typed DataSet ZaiShiwakeJishoData.Designer.vb
CREATE TABLE [M_ZaiShiwakeJisho] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [EntryStyleKbn] nvarchar(2) NOT NULL,
    [JishoID] int NOT NULL,
    [JishoCode] nvarchar(20) NULL,
    [TorihikiTekiyoName] nvarchar(100) NULL,
    [TorihikiTekiyoNameFurigana] nvarchar(100) NULL,
    [MRow] nvarchar(100) NULL,
    [Row] int NULL,
    [KamokuNaibuID] int NULL,
    [HojoNaibuID] int NULL,
    [HojoCode] nvarchar(20) NULL,
    [HojoName] nvarchar(100) NULL,
    [HyojiName] nvarchar(100) NULL,
    [Furigana] nvarchar(100) NULL,
    [KazeiKbn] int NULL,
    [ZeirituKbn] nvarchar(2) NULL,
    [ZeiritsuHenkoKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [TokureiName] nvarchar(100) NULL,
    [MeisaiID] int NULL,
    [KariBumonNaibuID] int NULL,
    [KashiBumonNaibuID] int NULL,
    [KariKamokuNaibuID] int NULL,
    [KariHojoNaibuID] int NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiHojoNaibuID] int NULL,
    [KariZeiritsuKbn] nvarchar(2) NULL,
    [KashiZeiritsuKbn] nvarchar(2) NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiShiwakeJisho] PRIMARY KEY ([JimushoID], [NaibuID], [EntryStyleKbn], [JishoID])
);

-- M_ZaiShohinUriageKamoku: columns from the SQL of ZaiShohinUriageKamokuDac.vb
CREATE TABLE [M_ZaiShohinUriageKamoku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ShohinUriageKamokuNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiShzErrCheckTsukibetsuJokyo: columns from the SQL of ZaiShzErrCheckTsukibetsuJokyoDac.vb
CREATE TABLE [M_ZaiShzErrCheckTsukibetsuJokyo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [Tsukisu] int NULL,
    [CheckUmu] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiTekiyoCode: typed DataSet ZaiTekiyoCodeData.Designer.vb
CREATE TABLE [M_ZaiTekiyoCode] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [CodeTekiyoID] nvarchar(20) NOT NULL,
    [Tekiyo] nvarchar(400) NULL,
    [Furigana] nvarchar(100) NULL,
    [KazeiKbn] int NULL,
    [ZeiRituKbn] nvarchar(2) NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [TokureiName] nvarchar(100) NULL,
    [ZeiritsuTekiyoKikanFrom] datetime NULL,
    [UseOutSide] datetime NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiTekiyoCode] PRIMARY KEY ([JimushoID], [NaibuID], [CodeTekiyoID])
);

-- M_ZaiTekiyoCodeGenpon: columns from the SQL of ZaiFwDataConvertDac.2.vb, ZaiTekiyoCodeGenponDac.vb
CREATE TABLE [M_ZaiTekiyoCodeGenpon] (
    [ZeirituKbn] nvarchar(2) NULL,
    [JimushoID] nvarchar(20) NULL,
    [CodeTekiyoID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiTekiyoKey: typed DataSet ZaiTekiyoKeyData.Designer.vb
CREATE TABLE [M_ZaiTekiyoKey] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [TrimEnd] nvarchar(100) NULL,
    [KeyTekiyoNaibuID] int NOT NULL,
    [KeyTekiyoKey] nvarchar(100) NULL,
    [KeyTekiyoNumber] int NULL,
    [UseCount] int NULL,
    [Furigana] nvarchar(100) NULL,
    [KamokuNaibuID] int NULL,
    [RensoTekiyoNumber] int NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [ZeiritsuTekiyoKikanFrom] datetime NULL,
    [UseOutSide] datetime NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiTekiyoKey] PRIMARY KEY ([JimushoID], [NaibuID], [KeyTekiyoNaibuID])
);

-- M_ZaiTekiyoKeyMeisai: typed DataSet ZaiTekiyoKeyMeisaiData.Designer.vb
CREATE TABLE [M_ZaiTekiyoKeyMeisai] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KeyTekiyoNaibuID] int NOT NULL,
    [KeyTekiyoNumber] int NOT NULL,
    [UseCount] int NULL,
    [Tekiyo] nvarchar(400) NULL,
    [Furigana] nvarchar(100) NULL,
    [KariKashiKbn] nvarchar(2) NULL,
    [KazeiKbn] int NULL,
    [ZeiRituKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    CONSTRAINT [PK_M_ZaiTekiyoKeyMeisai] PRIMARY KEY ([JimushoID], [NaibuID], [KeyTekiyoNaibuID], [KeyTekiyoNumber])
);

-- M_ZaiTekiyoRenso: typed DataSet ZaiTekiyoRensoData.Designer.vb
CREATE TABLE [M_ZaiTekiyoRenso] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [RensoTekiyoNumber] int NOT NULL,
    [UseCount] int NULL,
    [Tekiyo] nvarchar(400) NULL,
    [Furigana] nvarchar(100) NULL,
    [KazeiKbn] int NULL,
    [ZeiRituKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    CONSTRAINT [PK_M_ZaiTekiyoRenso] PRIMARY KEY ([JimushoID], [NaibuID], [KamokuNaibuID], [RensoTekiyoNumber])
);

-- M_ZaiTekiyoRensoGenpon: typed DataSet ZaiTekiyoRensoGenponData.Designer.vb
CREATE TABLE [M_ZaiTekiyoRensoGenpon] (
    [JimushoID] nvarchar(20) NOT NULL,
    [KamokuTaikeiNaibuID] int NOT NULL,
    [KamokuNaibuID] int NOT NULL,
    [RensoTekiyoNumber] int NOT NULL,
    [UseCount] int NULL,
    [Tekiyo] nvarchar(400) NULL,
    [Furigana] nvarchar(100) NULL,
    [KazeiKbn] int NULL,
    [ZeiRituKbn] nvarchar(2) NULL,
    [InputKbn] nvarchar(2) NULL,
    [SeikyuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    CONSTRAINT [PK_M_ZaiTekiyoRensoGenpon] PRIMARY KEY ([JimushoID], [KamokuTaikeiNaibuID], [KamokuNaibuID], [RensoTekiyoNumber])
);

-- M_ZaiVerifyItemCheckSettei: typed DataSet ZaiVerifyItemCheckSetteiData.Designer.vb
CREATE TABLE [M_ZaiVerifyItemCheckSettei] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [DenpyoNumberCheckSettei] bit NULL,
    [MonthCheckSettei] bit NULL,
    [DayCheckSettei] bit NULL,
    [KariKamokuCheckSettei] bit NULL,
    [KariHojoCheckSettei] bit NULL,
    [KariBumonCheckSettei] bit NULL,
    [KariInputKbnCheckSettei] bit NULL,
    [KariZeiritsuKbnCheckSettei] bit NULL,
    [KariKazeiKbnCheckSettei] bit NULL,
    [KariSeikyuKbnCheckSettei] bit NULL,
    [KashiKamokuCheckSettei] bit NULL,
    [KashiHojoCheckSettei] bit NULL,
    [KashiBumonCheckSettei] bit NULL,
    [KashiInputKbnCheckSettei] bit NULL,
    [KashiZeiritsuKbnCheckSettei] bit NULL,
    [KashiKazeiKbnCheckSettei] bit NULL,
    [KashiSeikyuKbnCheckSettei] bit NULL,
    [KingakuCheckSettei] bit NULL,
    [TekiyoCheckSettei] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [ShohizeigakuCheckSettei] bit NULL,
    [TokureiNameCheckSettei] bit NULL,
    CONSTRAINT [PK_M_ZaiVerifyItemCheckSettei] PRIMARY KEY ([JimushoID], [NaibuID])
);

-- M_ZaiWarningSettei: columns from the SQL of ZaiWarningSetteiDac.vb
CREATE TABLE [M_ZaiWarningSettei] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [CheckType] nvarchar(2) NULL,
    [WarningType] nvarchar(2) NULL,
    [KamokuNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiYosan: columns from the SQL of ZaiYosanDac.vb
CREATE TABLE [M_ZaiYosan] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KamokuNaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [YosanGaku1] decimal(15,0) NULL,
    [YosanGaku2] decimal(15,0) NULL,
    [YosanGaku3] decimal(15,0) NULL,
    [YosanGaku4] decimal(15,0) NULL,
    [YosanGaku5] decimal(15,0) NULL,
    [YosanGaku6] decimal(15,0) NULL,
    [YosanGaku7] decimal(15,0) NULL,
    [YosanGaku8] decimal(15,0) NULL,
    [YosanGaku9] decimal(15,0) NULL,
    [YosanGaku10] decimal(15,0) NULL,
    [YosanGaku11] decimal(15,0) NULL,
    [YosanGaku12] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiYoso: typed DataSet ZaiYosoData.Designer.vb
CREATE TABLE [M_ZaiYoso] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [YosoKbn] nvarchar(2) NOT NULL,
    [YosoName] nvarchar(100) NULL,
    [InyoKamokuNaibuID] int NULL,
    [GroupName] nvarchar(100) NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [KamokuKbn] nvarchar(2) NULL,
    [YosoShikibetsuID] nvarchar(20) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiYoso] PRIMARY KEY ([JimushoID], [NaibuID], [YosoKbn])
);

-- M_ZaiYosoGenpon: typed DataSet ZaiYosoGenponData.Designer.vb
CREATE TABLE [M_ZaiYosoGenpon] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NULL,
    [GroupName] nvarchar(100) NULL,
    [YosoName] nvarchar(100) NULL,
    [KamokuTaikeiNaibuID] int NOT NULL,
    [YosoKbn] nvarchar(2) NOT NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiYosoGenpon] PRIMARY KEY ([JimushoID], [KamokuTaikeiNaibuID], [YosoKbn])
);

-- M_ZaiYosoShikibetsu: typed DataSet ZaiYosoShikibetsuData.Designer.vb
CREATE TABLE [M_ZaiYosoShikibetsu] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [YosoShikibetsuID] nvarchar(20) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [YukoKbn] nvarchar(2) NULL,
    [KikanTo] nvarchar(100) NULL,
    [KikanToEra] nvarchar(20) NULL,
    [KikanToYear] nvarchar(100) NULL,
    [KikanToMonth] nvarchar(100) NULL,
    [Tsukisu] int NULL,
    [KamokuKbn] nvarchar(2) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiZaimuInyoMapList: columns from the SQL of ZaiZaimuInyoMapListDac.vb
CREATE TABLE [M_ZaiZaimuInyoMapList] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiID] nvarchar(20) NULL,
    [YosoKbn] nvarchar(2) NULL,
    [KamokuKijunCode] nvarchar(100) NULL,
    [KamokuNaibuCode] nvarchar(100) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiZandakaPopup: typed DataSet ZaiZandakaPopupData.Designer.vb
CREATE TABLE [M_ZaiZandakaPopup] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [Renban] int NULL,
    [ZandakaKamokuNaibuID] int NULL,
    [ZandakaHojoKamokuNaibuID] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiZeiritsu: typed DataSet ZaiZeiritsuData_b.vb
CREATE TABLE [M_ZaiZeiritsu] (
    [JimushoID] nvarchar(20) NOT NULL,
    [ZeiritsuTekiyoKikanFrom] datetime NOT NULL,
    [ZeiritsuTekiyoKikanTo] datetime NOT NULL,
    [ZeiritsuKbn] nvarchar(2) NOT NULL,
    [Zeiritsu] decimal(9,4) NULL,
    [ZeiritsuName] nvarchar(100) NULL,
    [IsReducedTax] bit NULL,
    [NationalTexRate] decimal(9,4) NULL,
    [ZeiritsuInputNo] nvarchar(20) NULL,
    [DisplayKbn] bit NULL,
    [SelectDisplayKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiZeiritsu] PRIMARY KEY ([JimushoID], [ZeiritsuTekiyoKikanFrom], [ZeiritsuTekiyoKikanTo], [ZeiritsuKbn])
);

-- M_ZaiZeiritsuCustomInfo: typed DataSet ZaiZeiritsuCustomInfoData.Designer.vb
CREATE TABLE [M_ZaiZeiritsuCustomInfo] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [ZeiritsuTekiyoKikanFrom] datetime NULL,
    [ZeiritsuTekiyoKikanTo] datetime NULL,
    [ZeiritsuKbn] nvarchar(2) NULL,
    [ZeiritsuInputNo] nvarchar(20) NULL,
    [DisplayKbn] bit NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiZenkiZenzenkiShohizeigaku: columns from the SQL of ZaiZenkiZenzenkiShohizeigakuDac.vb, and the columns of its typed DataSet, which the DAC fills with SELECT *
CREATE TABLE [M_ZaiZenkiZenzenkiShohizeigaku] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [KiKbn] nvarchar(2) NULL,
    [KazeiHyojungaku] decimal(15,0) NULL,
    [KazeiHyojungakuShohizei] decimal(15,0) NULL,
    [KazeiUriageKazeiShiire] decimal(15,0) NULL,
    [HikazeiUriageKazeiShiire] decimal(15,0) NULL,
    [KazeiHikazeiUriageKazeiShiire] decimal(15,0) NULL,
    [HenkantoTaika] decimal(15,0) NULL,
    [KashidaoreSonshitsu] decimal(15,0) NULL,
    [KojoTaishoShiireZeigaku] decimal(15,0) NULL,
    [HenkantoTaikaZeigaku] decimal(15,0) NULL,
    [KashidaoreZeigaku] decimal(15,0) NULL,
    [ShohizeiHonsoku] decimal(15,0) NULL,
    [ShohizeiKanni] decimal(15,0) NULL,
    [KazeiUriagedaka] decimal(15,0) NULL,
    [YushutuUriagedaka] decimal(15,0) NULL,
    [HiKazeiYushutuUriagedaka] decimal(15,0) NULL,
    [HiKazeiUriagedaka] decimal(15,0) NULL,
    [ChihoShohizeiHonsoku] decimal(15,0) NULL,
    [ChihoShohizeiKanni] decimal(15,0) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- M_ZaiZenshaNinzu: typed DataSet ZaiZenshaNinzuData.Designer.vb
CREATE TABLE [M_ZaiZenshaNinzu] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [KiKbn] nvarchar(2) NOT NULL,
    [Tsuki13] int NULL,
    [SetteiKbn] nvarchar(2) NOT NULL,
    [Tsuki12] int NULL,
    [ShikinGuriJisseki13] nvarchar(100) NULL,
    [ShikinGuriJisseki13KessanNashi] nvarchar(100) NULL,
    [ShikinGuriCode] nvarchar(20) NULL,
    [Tsuki1] int NULL,
    [Tsuki2] int NULL,
    [Tsuki3] int NULL,
    [Tsuki4] int NULL,
    [Tsuki5] int NULL,
    [Tsuki6] int NULL,
    [Tsuki7] int NULL,
    [Tsuki8] int NULL,
    [Tsuki9] int NULL,
    [Tsuki10] int NULL,
    [Tsuki11] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    CONSTRAINT [PK_M_ZaiZenshaNinzu] PRIMARY KEY ([JimushoID], [NaibuID], [KiKbn], [SetteiKbn])
);

-- T_ZaiFusenTemp: columns from the SQL of ZaiFusenTempDac.vb
CREATE TABLE [T_ZaiFusenTemp] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [DenpyoKanriNumber] int NULL,
    [DeleteKbn] bit NULL,
    [FusenTitle] nvarchar(100) NULL,
    [FusenText] nvarchar(100) NULL,
    [SerialNumber] int NULL,
    [FusenColorKbn] int NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL
);

-- T_ZaiHistoryTemp: typed DataSet ZaiHistoryTempData.Designer.vb
CREATE TABLE [T_ZaiHistoryTemp] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [DenpyoKanriNumber] int NOT NULL,
    [RirekiKanriNumber] int NOT NULL,
    [SerialNumber] int NULL,
    [Renban] int NULL,
    [ActionKbn] nvarchar(2) NULL,
    [UserID] nvarchar(20) NULL,
    [TimeStampDate] datetime NULL,
    [ActionKinoKbn] nvarchar(2) NULL,
    [DeleteKbn] bit NULL,
    [KessanKbn] nvarchar(2) NULL,
    [DenpyoNumber] int NULL,
    [DenpyoDate] datetime NULL,
    [KariKamokuNaibuID] int NULL,
    [KariHojoNaibuID] int NULL,
    [KariBumonNaibuID] int NULL,
    [KariKingaku] decimal(15,0) NULL,
    [KariHasseigaku] decimal(15,0) NULL,
    [KariKariUkeShohizei] decimal(15,0) NULL,
    [KariKariBaraiShohizei] decimal(15,0) NULL,
    [KariInputKbn] nvarchar(2) NULL,
    [KariZeiritsuKbn] nvarchar(2) NULL,
    [KariKazeiKbn] int NULL,
    [KariSeikyuKbn] nvarchar(2) NULL,
    [KashiKamokuNaibuID] int NULL,
    [KashiHojoNaibuID] int NULL,
    [KashiBumonNaibuID] int NULL,
    [KashiKingaku] decimal(15,0) NULL,
    [KashiHasseigaku] decimal(15,0) NULL,
    [KashiKariUkeShohizei] decimal(15,0) NULL,
    [KashiKariBaraiShohizei] decimal(15,0) NULL,
    [KashiInputKbn] nvarchar(2) NULL,
    [KashiZeiritsuKbn] nvarchar(2) NULL,
    [KashiKazeiKbn] int NULL,
    [KashiSeikyuKbn] nvarchar(2) NULL,
    [Kingaku] decimal(15,0) NULL,
    [Tekiyo] nvarchar(400) NULL,
    [RowVersion] timestamp,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    [TokureiName] nvarchar(100) NULL,
    [IsZeigakuOverWrite] bit NULL,
    [IsZeigakuDenpyoOmit] bit NULL,
    CONSTRAINT [PK_T_ZaiHistoryTemp] PRIMARY KEY ([JimushoID], [NaibuID], [DenpyoKanriNumber], [RirekiKanriNumber])
);

-- V_ZaiChohyoOrderEx: the report lines (typed DataSet VZaiChohyoOrderExData.Designer.vb), a view over the line
-- (M_ZaiChohyoOrder), its breakdown (M_ZaiGokeiUchiwake), the account or total it quotes (M_ZaiChohyoInyoKamoku) and that
-- account's (M_ZaiKanjoKamoku) or total's (M_ZaiGokeiKamoku) own columns, joined as 024
-- ZaiFw2VChohyoOrderExDac.SelectInfoFw2VChohyoOrderExYosanIchiran joins them (InyoKamokuKbn '0' an account, line kind
-- GyoKbn '0'; '1' a total, GyoKbn '2'): a renamed account prints its new name.
CREATE VIEW V_ZaiChohyoOrderEx AS
SELECT m01.JimushoID, m01.NaibuID, m01.ChohyoNumber, m01.HyoKbn, m01.Renban AS GyoRenban, m01.UchiwakeNumber, m01.NameKbn,
       m01.ShiteiNameH, m01.ShiteiHyojiNameH, m01.ShiteiNameP, m01.ShiteiHyojiNameP, m01.ShiteiNameM, m01.ShiteiHyojiNameM,
       m01.SeifuKbn, m01.NameKakkoKbn, m01.KingakuKakkoKbn, m01.KasenKbn, m01.HasseiHyogenKbn, m01.ZeroOutputKbn,
       m01.CodeOutputKbn, m01.KingakuOutputKbn, m01.HaichiKbn, m01.TokushuLineKbn, m01.TitleNumberingKbn, m01.NameOutPutPos,
       CAST(CASE m02.InyoKamokuKbn WHEN '0' THEN '0' WHEN '1' THEN '2' END AS nvarchar(2)) AS GyoKbn, m02.InyoKamokuKbn, m02.InyoKamokuNaibuID,
       m03.UchiwakeHyodai, m03.OutputKbn,
       m04.ShiyoKbn AS KamokuShiyoKbn, m04.KamokuCode, m04.KamokuCodeChar, m04.KamokuName, m04.HyojiName AS KamokuHyojiName,
       m04.Furigana AS KamokuFurigana, m04.KubunHenkoKbn AS KamokuKubunHenkoKbn, m04.YosoKbn AS KamokuYosoKbn,
       m04.KariKashiKbn AS KamokuKariKashiKbn, m04.BSPLKbn AS KamokuBSPLKbn, m04.TotalHyoKbn AS KamokuTotalHyoKbn,
       m04.TotalGyoKbn AS KamokuTotalGyoKbn, m04.TotalLevelKbn AS KamokuTotalLevelKbn, m04.TotalSeifuKbn AS KamokuTotalSeifuKbn,
       m04.ShukeisakiNaibuID AS KamokuShukeisakiNaibuID, m04.BumonShiyoKbn AS KamokuBumonShiyoKbn,
       m04.ProjectShiyoKbn AS KamokuProjectShiyoKbn, m04.KazeiKbn AS KamokuKazeiKbn, m04.ZeirituKbn AS KamokuZeirituKbn,
       m04.ZeiritsuHenkoKbn AS KamokuZeiritsuHenkoKbn, m04.InputKbn AS KamokuInputKbn, m04.SeikyuKbn AS KamokuSeikyuKbn,
       m04.GokeiTenkiKbn AS KamokuGokeiTenkiKbn, m04.HojoShiyoKbn AS KamokuHojoShiyoKbn,
       m04.SpaceHojoShiyoKbn AS KamokuSpaceHojoShiyoKbn, m04.HojoNameTenkiKbn AS KamokuHojoNameTenkiKbn,
       m04.GuideDispKbn AS KamokuGuideDispKbn, m04.ShuyoChangeKbn AS KamokuShuyoChangeKbn,
       m05.ShiyoKbn AS GokeiShiyoKbn, m05.GokeiCode, m05.GokeiCodeChar, m05.GokeiName, m05.HyojiName AS GokeiHyojiName,
       m05.YosoKbn AS GokeiYosoKbn, m05.KariKashiKbn AS GokeiKariKashiKbn, m05.BSPLKbn AS GokeiBSPLKbn, m05.HyoKbn AS GokeiHyoKbn,
       m05.GyoKbn AS GokeiGyoKbn, m05.LevelKbn AS GokeiLevelKbn, m05.SeifuKbn AS GokeiSeifuKbn,
       m05.ShukeisakiNaibuID AS GokeiShukeisakiNaibuID, m05.BumonShiyoKbn AS GokeiBumonShiyoKbn,
       m05.ProjectShiyoKbn AS GokeiProjectShiyoKbn
  FROM M_ZaiChohyoOrder AS m01
  LEFT OUTER JOIN M_ZaiGokeiUchiwake AS m03 ON m01.JimushoID = m03.JimushoID AND m01.NaibuID = m03.NaibuID
                                          AND m01.ChohyoNumber = m03.ChohyoNumber AND m01.UchiwakeNumber = m03.UchiwakeNumber
  INNER JOIN M_ZaiChohyoInyoKamoku AS m02 ON m01.JimushoID = m02.JimushoID AND m01.NaibuID = m02.NaibuID
                                         AND m01.ChohyoNumber = m02.ChohyoNumber AND m01.HyoKbn = m02.HyoKbn AND m01.Renban = m02.GyoRenban
  LEFT OUTER JOIN M_ZaiKanjoKamoku AS m04 ON m02.JimushoID = m04.JimushoID AND m02.NaibuID = m04.NaibuID
                                        AND m02.InyoKamokuNaibuID = m04.KamokuNaibuID AND m02.InyoKamokuKbn = '0'
  LEFT OUTER JOIN M_ZaiGokeiKamoku AS m05 ON m02.JimushoID = m05.JimushoID AND m02.NaibuID = m05.NaibuID
                                        AND m02.InyoKamokuNaibuID = m05.GokeiNaibuID AND m02.InyoKamokuKbn = '1';

-- V_ZaiChohyoOrderGenponEx: columns from the SQL of VZaiChohyoOrderGenponExDac.vb (view in the original database; a table here)
CREATE TABLE [V_ZaiChohyoOrderGenponEx] (
    [JimushoID] nvarchar(20) NULL,
    [KamokuTaikeiNaibuID] int NULL,
    [ChohyoNumber] int NULL,
    [HyoKbn] int NULL,
    [GyoRenban] int NULL,
    [GyoKbn] int NULL,
    [KamokuCode] int NULL,
    [GokeiLevelKbn] int NULL,
    [GokeiName] nvarchar(100) NULL,
    [KamokuName] nvarchar(100) NULL,
    [KamokuTotalLevelKbn] int NULL,
    [KamokuHyojiName] nvarchar(100) NULL,
    [GokeiHyojiName] nvarchar(100) NULL,
    [KamokuFurigana] nvarchar(100) NULL,
    [KamokuSpaceHojoShiyoKbn] bit NULL,
    [KamokuKazeiKbn] int NULL,
    [KamokuZeirituKbn] nvarchar(2) NULL,
    [KamokuYosoKbn] nvarchar(2) NULL,
    [KamokuShiyoKbn] nvarchar(2) NULL,
    [GokeiShiyoKbn] nvarchar(2) NULL,
    [KamokuKariKashiKbn] nvarchar(2) NULL,
    [GokeiKariKashiKbn] nvarchar(2) NULL,
    [KamokuBSPLKbn] nvarchar(2) NULL,
    [GokeiBSPLKbn] nvarchar(2) NULL,
    [KamokuTotalSeifuKbn] nvarchar(2) NULL,
    [GokeiSeifuKbn] nvarchar(2) NULL,
    [KamokuHojoShiyoKbn] bit NULL,
    [KamokuGokeiTenkiKbn] bit NULL,
    [GokeiYosoKbn] nvarchar(2) NULL,
    [InyoKamokuKbn] nvarchar(2) NULL,
    [InyoKamokuNaibuID] int NULL,
    [KamokuZeiritsuHenkoKbn] nvarchar(2) NULL,
    [KamokuInputKbn] nvarchar(2) NULL,
    [KamokuSeikyuKbn] nvarchar(2) NULL
);

-- V_ZaiShiwakeDenpyoInputBase: columns from the SQL of VZaiShiwakeDenpyoInputBaseDac.vb (view in the original database; a table here)
CREATE TABLE [V_ZaiShiwakeDenpyoInputBase] (
    [JimushoID] nvarchar(20) NULL,
    [NaibuID] int NULL,
    [SerialNumber] int NULL
);

-- V_ZaiShiwakeDenpyoOutputBase: the vouchers as 025 ZaiSwShisanhyoKanjoShukeiDac.ShiwakeTotalSelect totals them (the
-- 勘定集計 screen's 合計: Kingaku of the period's vouchers not deleted, by KessanKbn): a view over M_ZaiShiwakeDenpyo.
CREATE VIEW V_ZaiShiwakeDenpyoOutputBase AS
SELECT D.* FROM M_ZaiShiwakeDenpyo AS D;

-- V_ZaiShiwakeJishoMeisai: the dictionary entries' lines as 007 VZaiShiwakeJishoMeisaiDac reads them (003's entry screen
-- opens a saved entry from them): a view here, as V_ZaiShiwakeDenpyoInput, with the columns of its typed DataSet
-- (VZaiShiwakeJishoMeisaiData.Designer.vb). Each line of M_ZaiShiwakeJishoMeisai with its entry's code and names
-- (M_ZaiShiwakeJisho, single-entry style 0), each side's account code/char/display name/sub-account use, sub-account
-- code/display name and department code/name from those masters, as the screen puts them in a line it confirms, each side's
-- rate name and invoice kind name (MasterHyojiName, as the entry screen names a line's kind) of the kind's latest period (a
-- dictionary line has no date), which 01-36's list prints; the other derived columns are NULL: how the original view
-- derived them is not in the code.
CREATE VIEW V_ZaiShiwakeJishoMeisai AS
SELECT M.JimushoID, M.NaibuID, M.JishoID, J.JishoCode, J.TorihikiTekiyoName, J.TorihikiTekiyoNameFurigana, M.MeisaiID,
       M.KariKamokuNaibuID, M.KariHojoNaibuID, M.KariBumonNaibuID, M.KariInputKbn, M.KariZeiritsuKbn, M.KariKazeiKbn, M.KariSeikyuKbn,
       M.KashiKamokuNaibuID, M.KashiHojoNaibuID, M.KashiBumonNaibuID, M.KashiInputKbn, M.KashiZeiritsuKbn, M.KashiKazeiKbn, M.KashiSeikyuKbn,
       M.Kingaku, M.ShohizeiKingaku, M.Tekiyo, M.TokureiName, M.IsZeigakuOverWrite, M.IsZeigakuDenpyoOmit, M.InvoiceNumber,
       CAST(NULL AS nvarchar(20)) AS TorihikisakiCode, M.RowVersion, M.LastUpdateUserID, M.LastUpdateTime,
       RK.KamokuCode AS KariKamokuCode, RK.KamokuCodeChar AS KariKamokuCodeChar, RK.HyojiName AS KariKamokuName,
       RK.HojoShiyoKbn AS KariHojoShiyoKbn, RH.HojoCode AS KariHojoCode, RH.HyojiName AS KariHojoName,
       RB.BumonCode AS KariBumonCode, RB.BumonName AS KariBumonName,
       CAST(NULL AS nvarchar(100)) AS KariInputKbnName1, CAST(NULL AS nvarchar(100)) AS KariInputKbnName2, CAST(NULL AS nvarchar(100)) AS KariInputKbnName3,
       CAST(NULL AS decimal(9,4)) AS KariZeiritsu,
       (SELECT TOP 1 Z.ZeiritsuName FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M.JimushoID AND Z.ZeiritsuKbn = M.KariZeiritsuKbn
         ORDER BY Z.ZeiritsuTekiyoKikanTo DESC) AS KariZeiritsuName, CAST(NULL AS nvarchar(100)) AS KariZeiritsuReplaceName,
       CAST(NULL AS nvarchar(100)) AS KariKazeiKbnName1, CAST(NULL AS nvarchar(100)) AS KariKazeiKbnName2,
       CAST(NULL AS int) AS KariSeikyuKbnCode,
       (SELECT TOP 1 S.MasterHyojiName FROM M_ZaiSeikyuKbnInfo AS S WHERE S.JimushoID = M.JimushoID AND S.SeikyuKbn = M.KariSeikyuKbn
         ORDER BY S.ToDate DESC) AS KariSeikyuKbnName, CAST(NULL AS nvarchar(100)) AS KariSeikyuKbnName2,
       CAST(NULL AS nvarchar(100)) AS KariSeikyuKbnName3, RK.BumonShiyoKbn AS KariBumonShiyoKbn,
       SK.KamokuCode AS KashiKamokuCode, SK.KamokuCodeChar AS KashiKamokuCodeChar, SK.HyojiName AS KashiKamokuName,
       SK.HojoShiyoKbn AS KashiHojoShiyoKbn, SH.HojoCode AS KashiHojoCode, SH.HyojiName AS KashiHojoName,
       SB.BumonCode AS KashiBumonCode, SB.BumonName AS KashiBumonName,
       CAST(NULL AS nvarchar(100)) AS KashiInputKbnName1, CAST(NULL AS nvarchar(100)) AS KashiInputKbnName2, CAST(NULL AS nvarchar(100)) AS KashiInputKbnName3,
       CAST(NULL AS decimal(9,4)) AS KashiZeiritsu,
       (SELECT TOP 1 Z.ZeiritsuName FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M.JimushoID AND Z.ZeiritsuKbn = M.KashiZeiritsuKbn
         ORDER BY Z.ZeiritsuTekiyoKikanTo DESC) AS KashiZeiritsuName, CAST(NULL AS nvarchar(100)) AS KashiZeiritsuReplaceName,
       CAST(NULL AS nvarchar(100)) AS KashiKazeiKbnName1, CAST(NULL AS nvarchar(100)) AS KashiKazeiKbnName2,
       CAST(NULL AS int) AS KashiSeikyuKbnCode,
       (SELECT TOP 1 S.MasterHyojiName FROM M_ZaiSeikyuKbnInfo AS S WHERE S.JimushoID = M.JimushoID AND S.SeikyuKbn = M.KashiSeikyuKbn
         ORDER BY S.ToDate DESC) AS KashiSeikyuKbnName, CAST(NULL AS nvarchar(100)) AS KashiSeikyuKbnName2,
       CAST(NULL AS nvarchar(100)) AS KashiSeikyuKbnName3, SK.BumonShiyoKbn AS KashiBumonShiyoKbn,
       CAST(NULL AS nvarchar(2)) AS ShohizeiTorihikiKbn, CAST(NULL AS nvarchar(2)) AS KessanKbn, CAST(NULL AS bit) AS NaibuTorihikiKbn,
       CAST(NULL AS nvarchar(2)) AS InputStyleKbn
  FROM M_ZaiShiwakeJishoMeisai AS M
  JOIN M_ZaiShiwakeJisho AS J ON J.JimushoID = M.JimushoID AND J.NaibuID = M.NaibuID AND J.EntryStyleKbn = '0' AND J.JishoID = M.JishoID
  LEFT JOIN M_ZaiKanjoKamoku AS RK ON RK.JimushoID = M.JimushoID AND RK.NaibuID = M.NaibuID AND RK.KamokuNaibuID = M.KariKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS RH ON RH.JimushoID = M.JimushoID AND RH.NaibuID = M.NaibuID AND RH.KamokuNaibuID = M.KariKamokuNaibuID
                              AND RH.HojoNaibuID = M.KariHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS RB ON RB.JimushoID = M.JimushoID AND RB.NaibuID = M.NaibuID AND RB.BumonNaibuID = M.KariBumonNaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS SK ON SK.JimushoID = M.JimushoID AND SK.NaibuID = M.NaibuID AND SK.KamokuNaibuID = M.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS SH ON SH.JimushoID = M.JimushoID AND SH.NaibuID = M.NaibuID AND SH.KamokuNaibuID = M.KashiKamokuNaibuID
                              AND SH.HojoNaibuID = M.KashiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS SB ON SB.JimushoID = M.JimushoID AND SB.NaibuID = M.NaibuID AND SB.BumonNaibuID = M.KashiBumonNaibuID
GO

-- T_ShzKentoInfo: columns from the SQL of ZaiShKentouInputDac.vb (066)
CREATE TABLE [T_ShzKentoInfo] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL,
    [HanteiTantosha] nvarchar(100) NULL,
    [YohiKbn] bit NULL,
    [LastUpdateUserID] nvarchar(20) NULL,
    [LastUpdateTime] datetime NULL,
    PRIMARY KEY ([JimushoID], [NaibuID])
);


-- T_ShzJigyoKazei2005: columns from the SQL of Fwk_DatalistDac.vb (028), which counts the client's rows
CREATE TABLE [T_ShzJigyoKazei2005] (
    [JimushoID] nvarchar(20) NOT NULL,
    [NaibuID] int NOT NULL
);

GO
-- V_ZaiShiwakeDenpyoOutput: the vouchers as the output readers take them (007 VZaiShiwakeDenpyoOutputDac, 024
-- ZaiFw2ShiwakeDenpyoDac, 025 ZaiSwNikkeiHyoDac, 012 ZaiKsKessanHokokushoDac, 031 ZaiFw2DenpyoSearchLogic, 051 Hj totals):
-- a view here too, over M_ZaiShiwakeDenpyo with the codes and names of each side's account, sub-account and department
-- (the columns of VZaiShiwakeDenpyoData that come from those masters). The output amounts OutputKari/KashiKingaku are each
-- side's posted amount Kari/KashiHasseigaku (lead's reading, 04:36: 051 adds the side's tax on top only with direct
-- posting, so the output amount is the one without it); IsMenzei is the client's tax-exempt state as 042 ZaiShohizeiSetting
-- reads it (KazeiKbn '0' and no tax calculation for the exempt, MenzeiShohizeiCalcKbn). Each side's rate and its name come from
-- M_ZaiZeiritsu for the voucher's date, as the voucher search (routines.sql) takes them, and each side's SeikyuYukoKbn from
-- its tax category (M_ZaiKazeiKbn), as the voucher search takes it (024 ZaiFw2VShiwakeDenpyoOutputBaseDac keeps the taxable
-- purchase vouchers by it, 03-31's 課税仕入伝票のみ). The typed set's other columns (tax
-- and invoice names, output tax amounts, notes) are not in it: how the original view derived them is not in the code.
-- A voucher that keeps its outside tax (IsZeigakuDenpyoOmit, a side of InputKbn 1, none of 2) stands as two rows, the typed
-- set's IsZeinukiSeparation (its readers sort by SerialNumber, IsZeinukiSeparation): the voucher with its tax columns 0, and
-- per taxed side and tax column a row of that tax (IsZeinukiSeparation 1) between the 仮受/仮払消費税 account on the taxed
-- side (as UF_ZaiFwGetShiwakeTsukiMeisai finds it) and the other side's account. So its readers that post each row's own
-- amounts and own tax columns (084 ZaiSwNikkeiHyoBusinessLogic, 051 ZaiHjNenkanShukeiOutputCreateLogic, 012
-- ZaiKsKessanHokokushoDac's Kingaku) give the counter side the tax as 031 and 046 do.
CREATE VIEW V_ZaiShiwakeDenpyoOutput AS
SELECT D.*,
       RK.KamokuCode AS KariKamokuCode, RK.KamokuCodeChar AS KariKamokuCodeChar, RK.KamokuName AS KariKamokuName,
       RK.HyojiName AS KariHyojiName, RK.YosoKbn AS KariYosoKbn, RK.KariKashiKbn AS KariKariKashiKbn, RK.TotalSeifuKbn AS KariTotalSeifuKbn,
       RH.HojoCode AS KariHojoCode, RH.HojoName AS KariHojoName, RH.HyojiName AS KariHojoHyojiName,
       RB.BumonCode AS KariBumonCode, RB.BumonName AS KariBumonName,
       SK.KamokuCode AS KashiKamokuCode, SK.KamokuCodeChar AS KashiKamokuCodeChar, SK.KamokuName AS KashiKamokuName,
       SK.HyojiName AS KashiHyojiName, SK.YosoKbn AS KashiYosoKbn, SK.KariKashiKbn AS KashiKariKashiKbn, SK.TotalSeifuKbn AS KashiTotalSeifuKbn,
       SH.HojoCode AS KashiHojoCode, SH.HojoName AS KashiHojoName, SH.HyojiName AS KashiHojoHyojiName,
       SB.BumonCode AS KashiBumonCode, SB.BumonName AS KashiBumonName,
       RK.HojoShiyoKbn AS KariHojoShiyoKbn, SK.HojoShiyoKbn AS KashiHojoShiyoKbn,
       D.KariHasseigaku AS OutputKariKingaku, D.KashiHasseigaku AS OutputKashiKingaku,
       CAST(CASE WHEN KI.KazeiKbn = '0' AND ISNULL(BI.MenzeiShohizeiCalcKbn, 0) = 0 THEN 1 ELSE 0 END AS bit) AS IsMenzei,
       RZ.Zeiritsu AS KariZeiritsu, RZ.ZeiritsuName AS KariZeiritsuName, SZ.Zeiritsu AS KashiZeiritsu, SZ.ZeiritsuName AS KashiZeiritsuName,
       RC.SeikyuYukoKbn AS KariSeikyuYukoKbn, SC.SeikyuYukoKbn AS KashiSeikyuYukoKbn
  FROM (SELECT JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate,
               KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku,
               CASE WHEN TaxApart = 1 THEN 0 ELSE KariKariUkeShohizei END AS KariKariUkeShohizei,
               CASE WHEN TaxApart = 1 THEN 0 ELSE KariKariBaraiShohizei END AS KariKariBaraiShohizei,
               KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn,
               KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku,
               CASE WHEN TaxApart = 1 THEN 0 ELSE KashiKariUkeShohizei END AS KashiKariUkeShohizei,
               CASE WHEN TaxApart = 1 THEN 0 ELSE KashiKariBaraiShohizei END AS KashiKariBaraiShohizei,
               KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn,
               KariShohizeiSeikyuKbn, KashiShohizeiSeikyuKbn, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite,
               IsZeigakuDenpyoOmit, CAST(0 AS bit) AS IsZeinukiSeparation
          FROM (SELECT M.*, CASE WHEN IsZeigakuDenpyoOmit = 1 AND (KariInputKbn = '1' OR KashiInputKbn = '1') AND ISNULL(KariInputKbn, '') <> '2' AND ISNULL(KashiInputKbn, '') <> '2' THEN 1 ELSE 0 END AS TaxApart
                  FROM M_ZaiShiwakeDenpyo AS M) AS M
        UNION ALL
        SELECT JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate,
               CASE WHEN TaxOnKari = 1 THEN TaxKamokuNaibuID ELSE KariKamokuNaibuID END, CASE WHEN TaxOnKari = 1 THEN 0 ELSE KariHojoNaibuID END,
               KariBumonNaibuID, Tax, Tax, 0, 0, '0', '0', 0, KariSeikyuKbn,
               CASE WHEN TaxOnKari = 0 THEN TaxKamokuNaibuID ELSE KashiKamokuNaibuID END, CASE WHEN TaxOnKari = 0 THEN 0 ELSE KashiHojoNaibuID END,
               KashiBumonNaibuID, Tax, Tax, 0, 0, '0', '0', 0, KashiSeikyuKbn, Tax, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn,
               KariShohizeiSeikyuKbn, KashiShohizeiSeikyuKbn, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite,
               CAST(0 AS bit), CAST(1 AS bit)
          FROM (SELECT X.*, (SELECT TOP 1 K.KamokuNaibuID
                               FROM M_ZaiYosoShikibetsu AS Y
                               JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Y.JimushoID AND K.NaibuID = X.NaibuID AND K.YosoKbn LIKE Y.YosoKbn + '%'
                              WHERE Y.JimushoID = X.JimushoID AND Y.KamokuKbn = '0' AND Y.YosoShikibetsuID = X.TaxYoso
                              ORDER BY Y.YosoKbn, K.KamokuCodeChar) AS TaxKamokuNaibuID
                  FROM (SELECT M.*, 1 AS TaxOnKari, 'KariukeShohizei' AS TaxYoso, M.KariKariUkeShohizei AS Tax FROM M_ZaiShiwakeDenpyo AS M
                         WHERE M.KariInputKbn = '1' AND ISNULL(M.KariKariUkeShohizei, 0) <> 0
                        UNION ALL
                        SELECT M.*, 1, 'KaribaraiShohizei', M.KariKariBaraiShohizei FROM M_ZaiShiwakeDenpyo AS M
                         WHERE M.KariInputKbn = '1' AND ISNULL(M.KariKariBaraiShohizei, 0) <> 0
                        UNION ALL
                        SELECT M.*, 0, 'KariukeShohizei', M.KashiKariUkeShohizei FROM M_ZaiShiwakeDenpyo AS M
                         WHERE M.KashiInputKbn = '1' AND ISNULL(M.KashiKariUkeShohizei, 0) <> 0
                        UNION ALL
                        SELECT M.*, 0, 'KaribaraiShohizei', M.KashiKariBaraiShohizei FROM M_ZaiShiwakeDenpyo AS M
                         WHERE M.KashiInputKbn = '1' AND ISNULL(M.KashiKariBaraiShohizei, 0) <> 0) AS X
                 WHERE X.IsZeigakuDenpyoOmit = 1 AND (X.KariInputKbn = '1' OR X.KashiInputKbn = '1') AND ISNULL(X.KariInputKbn, '') <> '2' AND ISNULL(X.KashiInputKbn, '') <> '2') AS T) AS D
  LEFT JOIN M_CmmKomonsakiInfo AS KI ON KI.JimushoID = D.JimushoID AND KI.NaibuID = D.NaibuID
  LEFT JOIN M_ZaiBasicInfo AS BI ON BI.JimushoID = D.JimushoID AND BI.NaibuID = D.NaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS RK ON RK.JimushoID = D.JimushoID AND RK.NaibuID = D.NaibuID AND RK.KamokuNaibuID = D.KariKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS RH ON RH.JimushoID = D.JimushoID AND RH.NaibuID = D.NaibuID AND RH.KamokuNaibuID = D.KariKamokuNaibuID
                              AND RH.HojoNaibuID = D.KariHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS RB ON RB.JimushoID = D.JimushoID AND RB.NaibuID = D.NaibuID AND RB.BumonNaibuID = D.KariBumonNaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS SK ON SK.JimushoID = D.JimushoID AND SK.NaibuID = D.NaibuID AND SK.KamokuNaibuID = D.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS SH ON SH.JimushoID = D.JimushoID AND SH.NaibuID = D.NaibuID AND SH.KamokuNaibuID = D.KashiKamokuNaibuID
                              AND SH.HojoNaibuID = D.KashiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS SB ON SB.JimushoID = D.JimushoID AND SB.NaibuID = D.NaibuID AND SB.BumonNaibuID = D.KashiBumonNaibuID
  LEFT JOIN M_ZaiZeiritsu AS RZ ON RZ.JimushoID = D.JimushoID AND RZ.ZeiritsuKbn = D.KariZeiritsuKbn AND CAST(D.DenpyoDate AS datetime) BETWEEN RZ.ZeiritsuTekiyoKikanFrom AND RZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiZeiritsu AS SZ ON SZ.JimushoID = D.JimushoID AND SZ.ZeiritsuKbn = D.KashiZeiritsuKbn AND CAST(D.DenpyoDate AS datetime) BETWEEN SZ.ZeiritsuTekiyoKikanFrom AND SZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiKazeiKbn AS RC ON RC.JimushoID = D.JimushoID AND RC.NaibuID = D.NaibuID AND RC.KazeiKbn = D.KariKazeiKbn
  LEFT JOIN M_ZaiKazeiKbn AS SC ON SC.JimushoID = D.JimushoID AND SC.NaibuID = D.NaibuID AND SC.KazeiKbn = D.KashiKazeiKbn
GO

-- V_ZaiMotochoShiwakeDenpyo: the vouchers as the search ledger reads them (024 ZaiFw2VMotochoShiwakeDenpyoDac for 046
-- ZaiGtSearchMotochoLogic, 007 VZaiMotochoShiwakeDenpyoDac): a view here, over V_ZaiShiwakeDenpyoOutput, so a voucher that keeps
-- its outside tax stands as its rows there (IsZeinukiSeparation, IsMenzei, each side's codes, the posted amounts). Each row stands
-- once per side (K.Side) as the ledger of that side's account sees it: JiKariKashiFlg '0' the debit side (Ji = Kari, Aite = Kashi, its
-- posted amount in MotoKariKingaku), '1' the credit side (Ji = Kashi, Aite = Kari, in MotoKashiKingaku); MotoKari/KashiShohizeiKingaku
-- the own side's tax. The own and counter side's account code/char/display name/sub-account use, sub-account code/display name,
-- department code/name and department/project use come from those masters, the voucher's sticky note (title, text, colour) from
-- M_ZaiFusen; the own side's input name (KbnNameID 1, item 2), rate name (for the voucher's date)
-- and tax category name (HyojiName2) as the voucher search (routines.sql) takes them. The account+sub-account keys are the code
-- padded to 4 and the sub-account to 3, as 046 builds its range bounds; KessanTsukiKbn puts the closing vouchers (KessanKbn 2)
-- after the others; Syubetsu 10 is 046's kind of a voucher line. ZeikomiKingaku is NULL and the note colour name and check
-- mark name are not in it: how the original view derived them is not in the code.
CREATE VIEW V_ZaiMotochoShiwakeDenpyo AS
SELECT S.*,
       JK.KamokuCode AS JiKamokuCode, JK.KamokuCodeChar AS JiKamokuCodeChar, JK.HyojiName AS JiHyojiName, JK.HojoShiyoKbn AS JiHojoShiyoKbn,
       JH.HojoCode AS JiHojoCode, JH.HyojiName AS JiHojoHyojiName, JB.BumonCode AS JiBumonCode, JB.BumonName AS JiBumonName,
       ISNULL(JN.KbnNameItemName2, '') AS JiInputKbnName, JZ.Zeiritsu AS JiZeiritsu, ISNULL(JZ.ZeiritsuName, '') AS JiZeiritsuKbnName,
       ISNULL(JC.HyojiName2, '') AS JiKazeiKbnName,
       AK.KamokuCode AS AiteKamokuCode, AK.KamokuCodeChar AS AiteKamokuCodeChar, AK.HyojiName AS AiteHyojiName, AK.HojoShiyoKbn AS AiteHojoShiyoKbn,
       AH.HojoCode AS AiteHojoCode, AH.HyojiName AS AiteHojoHyojiName, AB.BumonCode AS AiteBumonCode, AB.BumonName AS AiteBumonName,
       LEFT(JK.KamokuCodeChar + SPACE(4), 4) + LEFT(ISNULL(JH.HojoCode, '') + SPACE(3), 3) AS JiKamokuHojoCode,
       LEFT(AK.KamokuCodeChar + SPACE(4), 4) + LEFT(ISNULL(AH.HojoCode, '') + SPACE(3), 3) AS AiteKamokuHojoCode,
       JK.BumonShiyoKbn AS JiBumonShiyoKbn, JK.ProjectShiyoKbn AS JiProjectShiyoKbn, AK.BumonShiyoKbn AS AiteBumonShiyoKbn,
       AK.ProjectShiyoKbn AS AiteProjectShiyoKbn, F.FusenTitle, F.FusenText, F.FusenColorKbn,
       CAST(10 AS int) AS Syubetsu, CAST(NULL AS decimal(15,0)) AS ZeikomiKingaku
  FROM (SELECT O.JimushoID, O.NaibuID, O.SerialNumber, O.DeleteKbn, O.KessanKbn, O.NaibuTorihikiKbn, O.InputSortNumber, O.DenpyoNumber, O.DenpyoDate,
               O.KariKamokuNaibuID, O.KariHojoNaibuID, O.KariBumonNaibuID, O.KariKingaku, O.KariInputKbn, O.KariZeiritsuKbn, O.KariKazeiKbn, O.KariSeikyuKbn,
               O.KashiKamokuNaibuID, O.KashiHojoNaibuID, O.KashiBumonNaibuID, O.KashiKingaku, O.KashiInputKbn, O.KashiZeiritsuKbn, O.KashiKazeiKbn, O.KashiSeikyuKbn,
               O.Kingaku, O.Tekiyo, O.KakuninMarkNaibuID, O.InputStyleKbn, O.ModeKbn, O.RowVersion, O.LastUpdateUserID, O.LastUpdateTime, O.TokureiName,
               O.IsZeigakuOverWrite, O.IsZeigakuDenpyoOmit, O.IsZeinukiSeparation, O.IsMenzei, O.KariKamokuCode, O.KariHojoCode, O.KashiKamokuCode, O.KashiHojoCode,
               LEFT(O.KariKamokuCodeChar + SPACE(4), 4) + LEFT(ISNULL(O.KariHojoCode, '') + SPACE(3), 3) AS KariKamokuHojoCode,
               LEFT(O.KashiKamokuCodeChar + SPACE(4), 4) + LEFT(ISNULL(O.KashiHojoCode, '') + SPACE(3), 3) AS KashiKamokuHojoCode,
               CASE WHEN O.KessanKbn = '2' THEN '1' ELSE '0' END AS KessanTsukiKbn,
               K.Side AS JiKariKashiFlg,
               CASE K.Side WHEN '0' THEN O.KariKamokuNaibuID ELSE O.KashiKamokuNaibuID END AS JiKamokuNaibuID,
               CASE K.Side WHEN '0' THEN O.KariHojoNaibuID ELSE O.KashiHojoNaibuID END AS JiHojoNaibuID,
               CASE K.Side WHEN '0' THEN O.KariBumonNaibuID ELSE O.KashiBumonNaibuID END AS JiBumonNaibuID,
               CASE K.Side WHEN '0' THEN O.KariInputKbn ELSE O.KashiInputKbn END AS JiInputKbn,
               CASE K.Side WHEN '0' THEN O.KariZeiritsuKbn ELSE O.KashiZeiritsuKbn END AS JiZeiritsuKbn,
               CASE K.Side WHEN '0' THEN O.KariKazeiKbn ELSE O.KashiKazeiKbn END AS JiKazeiKbn,
               CASE K.Side WHEN '0' THEN O.KariSeikyuKbn ELSE O.KashiSeikyuKbn END AS JiSeikyuKbn,
               CASE K.Side WHEN '0' THEN O.KashiKamokuNaibuID ELSE O.KariKamokuNaibuID END AS AiteKamokuNaibuID,
               CASE K.Side WHEN '0' THEN O.KashiHojoNaibuID ELSE O.KariHojoNaibuID END AS AiteHojoNaibuID,
               CASE K.Side WHEN '0' THEN O.KashiBumonNaibuID ELSE O.KariBumonNaibuID END AS AiteBumonNaibuID,
               CASE K.Side WHEN '0' THEN O.OutputKariKingaku ELSE CAST(0 AS decimal(15,0)) END AS MotoKariKingaku,
               CASE K.Side WHEN '0' THEN CAST(0 AS decimal(15,0)) ELSE O.OutputKashiKingaku END AS MotoKashiKingaku,
               CASE K.Side WHEN '0' THEN ISNULL(O.KariKariUkeShohizei, 0) + ISNULL(O.KariKariBaraiShohizei, 0) ELSE CAST(0 AS decimal(15,0)) END AS MotoKariShohizeiKingaku,
               CASE K.Side WHEN '0' THEN CAST(0 AS decimal(15,0)) ELSE ISNULL(O.KashiKariUkeShohizei, 0) + ISNULL(O.KashiKariBaraiShohizei, 0) END AS MotoKashiShohizeiKingaku
          FROM V_ZaiShiwakeDenpyoOutput AS O CROSS JOIN (SELECT '0' AS Side UNION ALL SELECT '1') AS K) AS S
  LEFT JOIN M_ZaiKanjoKamoku AS JK ON JK.JimushoID = S.JimushoID AND JK.NaibuID = S.NaibuID AND JK.KamokuNaibuID = S.JiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS JH ON JH.JimushoID = S.JimushoID AND JH.NaibuID = S.NaibuID AND JH.KamokuNaibuID = S.JiKamokuNaibuID
                              AND JH.HojoNaibuID = S.JiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS JB ON JB.JimushoID = S.JimushoID AND JB.NaibuID = S.NaibuID AND JB.BumonNaibuID = S.JiBumonNaibuID
  LEFT JOIN M_ZaiKbnNameInfo AS JN ON JN.JimushoID = S.JimushoID AND JN.KbnNameID = 1 AND JN.KbnNameItemID = S.JiInputKbn
  LEFT JOIN M_ZaiZeiritsu AS JZ ON JZ.JimushoID = S.JimushoID AND JZ.ZeiritsuKbn = S.JiZeiritsuKbn AND CAST(S.DenpyoDate AS datetime) BETWEEN JZ.ZeiritsuTekiyoKikanFrom AND JZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiKazeiKbn AS JC ON JC.JimushoID = S.JimushoID AND JC.NaibuID = S.NaibuID AND JC.KazeiKbn = S.JiKazeiKbn
  LEFT JOIN M_ZaiKanjoKamoku AS AK ON AK.JimushoID = S.JimushoID AND AK.NaibuID = S.NaibuID AND AK.KamokuNaibuID = S.AiteKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS AH ON AH.JimushoID = S.JimushoID AND AH.NaibuID = S.NaibuID AND AH.KamokuNaibuID = S.AiteKamokuNaibuID
                              AND AH.HojoNaibuID = S.AiteHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS AB ON AB.JimushoID = S.JimushoID AND AB.NaibuID = S.NaibuID AND AB.BumonNaibuID = S.AiteBumonNaibuID
  LEFT JOIN M_ZaiFusen AS F ON F.JimushoID = S.JimushoID AND F.NaibuID = S.NaibuID AND F.SerialNumber = S.SerialNumber
GO

GO
-- V_ZaiShiwakeDenpyoInput: the vouchers as the input-side readers take them (007 VZaiShiwakeDenpyoInputDac, 024
-- ZaiFw2VShiwakeDenpyoDac, 025 ZaiSwShiwakeDenpyoViewDac, 031 ZaiFw2DenpyoSearchLogic, 037 ZaiSpHonshitenResultDac, 011
-- ZaiFtSharedImportDac): a view here too, as V_ZaiShiwakeDenpyoOutput, with the columns it had as a table. Each side's account
-- code/char/name/display name/sub-account use, sub-account code/names and department code/name come from those masters;
-- each side's search code (Kari/KashiSearchCode, text as VZaiShiwakeDenpyoData types it) is the account code padded to 4 and
-- the sub-account code to 3, as 031 ZaiFw2DenpyoSearchLogic builds the bounds it searches them between;
-- the other derived columns (KariInputKbnName1, KariInputKbnName2, KariInputKbnName3, KariZeiritsu, KariZeiritsuName, KariKazeiKbnName1, KariKazeiKbnName2, KariKazeiYukoKbn, KariSeikyuYukoKbn, KariSeikyuKbnCode, KariSeikyuKbnName, KariSeikyuKbnName2, KariSeikyuKbnName3, KashiInputKbnName1, KashiInputKbnName2, KashiInputKbnName3, KashiZeiritsu, KashiZeiritsuName, KashiKazeiKbnName1, KashiKazeiKbnName2, KashiKazeiYukoKbn, KashiSeikyuYukoKbn, KashiSeikyuKbnCode, KashiSeikyuKbnName, KashiSeikyuKbnName2, KashiSeikyuKbnName3, FusenTitle, FusenText, FusenColorKbn, ZeikomiKingaku) are NULL: how the original view derived them is not in the code.
CREATE VIEW V_ZaiShiwakeDenpyoInput AS
SELECT D.*,
       LEFT(CAST(RK.KamokuCode AS nvarchar(10)) + SPACE(4), 4) + LEFT(ISNULL(RH.HojoCode, '') + SPACE(3), 3) AS KariSearchCode,
       LEFT(CAST(SK.KamokuCode AS nvarchar(10)) + SPACE(4), 4) + LEFT(ISNULL(SH.HojoCode, '') + SPACE(3), 3) AS KashiSearchCode,
       RK.KamokuCode AS KariKamokuCode,
       RK.KamokuCodeChar AS KariKamokuCodeChar,
       RK.KamokuName AS KariKamokuName,
       RK.HyojiName AS KariHyojiName,
       RK.HojoShiyoKbn AS KariHojoShiyoKbn,
       RH.HojoCode AS KariHojoCode,
       RH.HojoName AS KariHojoName,
       RH.HyojiName AS KariHojoHyojiName,
       RB.BumonCode AS KariBumonCode,
       RB.BumonName AS KariBumonName,
       CAST(NULL AS nvarchar(100)) AS KariInputKbnName1,
       CAST(NULL AS nvarchar(100)) AS KariInputKbnName2,
       CAST(NULL AS nvarchar(100)) AS KariInputKbnName3,
       CAST(NULL AS decimal(9,4)) AS KariZeiritsu,
       CAST(NULL AS nvarchar(100)) AS KariZeiritsuName,
       CAST(NULL AS nvarchar(100)) AS KariKazeiKbnName1,
       CAST(NULL AS nvarchar(100)) AS KariKazeiKbnName2,
       CAST(NULL AS nvarchar(2)) AS KariKazeiYukoKbn,
       CAST(NULL AS nvarchar(2)) AS KariSeikyuYukoKbn,
       CAST(NULL AS int) AS KariSeikyuKbnCode,
       CAST(NULL AS nvarchar(100)) AS KariSeikyuKbnName,
       CAST(NULL AS nvarchar(100)) AS KariSeikyuKbnName2,
       CAST(NULL AS nvarchar(100)) AS KariSeikyuKbnName3,
       SK.KamokuCode AS KashiKamokuCode,
       SK.KamokuCodeChar AS KashiKamokuCodeChar,
       SK.KamokuName AS KashiKamokuName,
       SK.HyojiName AS KashiHyojiName,
       SK.HojoShiyoKbn AS KashiHojoShiyoKbn,
       SH.HojoCode AS KashiHojoCode,
       SH.HojoName AS KashiHojoName,
       SH.HyojiName AS KashiHojoHyojiName,
       SB.BumonCode AS KashiBumonCode,
       SB.BumonName AS KashiBumonName,
       CAST(NULL AS nvarchar(100)) AS KashiInputKbnName1,
       CAST(NULL AS nvarchar(100)) AS KashiInputKbnName2,
       CAST(NULL AS nvarchar(100)) AS KashiInputKbnName3,
       CAST(NULL AS decimal(9,4)) AS KashiZeiritsu,
       CAST(NULL AS nvarchar(100)) AS KashiZeiritsuName,
       CAST(NULL AS nvarchar(100)) AS KashiKazeiKbnName1,
       CAST(NULL AS nvarchar(100)) AS KashiKazeiKbnName2,
       CAST(NULL AS nvarchar(2)) AS KashiKazeiYukoKbn,
       CAST(NULL AS nvarchar(2)) AS KashiSeikyuYukoKbn,
       CAST(NULL AS int) AS KashiSeikyuKbnCode,
       CAST(NULL AS nvarchar(100)) AS KashiSeikyuKbnName,
       CAST(NULL AS nvarchar(100)) AS KashiSeikyuKbnName2,
       CAST(NULL AS nvarchar(100)) AS KashiSeikyuKbnName3,
       CAST(NULL AS nvarchar(100)) AS FusenTitle,
       CAST(NULL AS nvarchar(400)) AS FusenText,
       CAST(NULL AS nvarchar(2)) AS FusenColorKbn,
       CAST(NULL AS decimal(15,0)) AS ZeikomiKingaku
  FROM M_ZaiShiwakeDenpyo AS D
  LEFT JOIN M_ZaiKanjoKamoku AS RK ON RK.JimushoID = D.JimushoID AND RK.NaibuID = D.NaibuID AND RK.KamokuNaibuID = D.KariKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS RH ON RH.JimushoID = D.JimushoID AND RH.NaibuID = D.NaibuID AND RH.KamokuNaibuID = D.KariKamokuNaibuID
                              AND RH.HojoNaibuID = D.KariHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS RB ON RB.JimushoID = D.JimushoID AND RB.NaibuID = D.NaibuID AND RB.BumonNaibuID = D.KariBumonNaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS SK ON SK.JimushoID = D.JimushoID AND SK.NaibuID = D.NaibuID AND SK.KamokuNaibuID = D.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS SH ON SH.JimushoID = D.JimushoID AND SH.NaibuID = D.NaibuID AND SH.KamokuNaibuID = D.KashiKamokuNaibuID
                              AND SH.HojoNaibuID = D.KashiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS SB ON SB.JimushoID = D.JimushoID AND SB.NaibuID = D.NaibuID AND SB.BumonNaibuID = D.KashiBumonNaibuID
GO
