CREATE TABLE [dbo].[BXLP] (
    [BXLPID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerNumber] nvarchar(50) NULL,
    [CType] nvarchar(50) NULL,
    [SSFB] nvarchar(50) NULL,
    [SerialNumber] nvarchar(50) NULL,
    [CustomerName] nvarchar(50) NULL,
    [LXR] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL,
    [BH] nvarchar(50) NULL,
    [TBGS] nvarchar(50) NULL,
    [BXBAH] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [Employee1] nvarchar(50) NULL,
    [SYR] nvarchar(50) NULL,
    [LKR] nvarchar(50) NULL,
    [Price] money NULL,
    [Price1] money NULL,
    [SumFee] money NULL,
    [JASJ] smalldatetime NULL,
    [JSSJ] smalldatetime NULL,
    [PKSJ] smalldatetime NULL,
    [LKSJ] smalldatetime NULL,
    [LKSJ1] smalldatetime NULL,
    [Descri] ntext NULL
)
GO
CREATE TABLE [dbo].[BXM] (
    [BXMID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LX] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [Price] money NULL,
    [BH] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[BXTB] (
    [BXTBID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerNumber] nvarchar(50) NULL,
    [SerialNumber] nvarchar(50) NULL,
    [CustomerName] nvarchar(50) NULL,
    [TBNR] nvarchar(50) NULL,
    [TBJE1] money NULL,
    [TBJE] money NULL,
    [SumFee] money NULL,
    [SumFee1] money NULL,
    [TBSJ] smalldatetime NULL,
    [TBGS] nvarchar(50) NULL,
    [FKSJ] smalldatetime NULL,
    [DLGS] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[BYNR] (
    [BYNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LX] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [PP] nvarchar(50) NULL,
    [XL] nvarchar(50) NULL,
    [Color] nvarchar(50) NULL,
    [SL] int NULL,
    [DJ] money NULL,
    [SumFee] money NULL,
    [GSF] money NULL,
    [SumFee1] money NULL,
    [Descri] nvarchar(50) NULL,
    [BH] nvarchar(50) NULL,
    [BH1] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[CKD] (
    [CKDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [LX] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[CKDNR] (
    [CKDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [SL] decimal(18, 2) NULL,
    [Price] money NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[Cus] (
    [CusID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerNumber] nvarchar(20) NULL,
    [CustomerName] nvarchar(50) NOT NULL,
    [Licence] nvarchar(30) NULL,
    [QYDM] nvarchar(30) NULL,
    [LXR] nvarchar(50) NULL,
    [Address] nvarchar(50) NOT NULL,
    [Phone] nvarchar(15) NOT NULL,
    [Phone1] nvarchar(50) NULL,
    [Phone2] nvarchar(50) NULL,
    [RHSJ] datetime NULL,
    [JSSJ] datetime NULL,
    [NSSJ] datetime NULL,
    [Birthdate] datetime NULL,
    [CType] nvarchar(15) NULL,
    [Status] nvarchar(10) NULL,
    [SSFB] nvarchar(50) NULL,
    [Price] money NULL,
    [FKFS] nvarchar(10) NULL,
    [YSSJ] nvarchar(10) NULL,
    [SerialNumber] nvarchar(15) NULL,
    [VehicleName] nvarchar(50) NULL,
    [VehicleTypeName] nvarchar(50) NULL,
    [CLLB] nvarchar(50) NULL,
    [Color] nvarchar(50) NULL,
    [CLCQ] nvarchar(150) NULL,
    [CCH] nvarchar(50) NULL,
    [FDJH] nvarchar(50) NULL,
    [CDJSJ] datetime NULL,
    [NJSJ] datetime NULL,
    [EJWHSJ] datetime NULL,
    [EJWHJZSJ] datetime NULL,
    [DKSJ] datetime NULL,
    [DKJZSJ] datetime NULL,
    [BBXR] nvarchar(150) NULL,
    [SFZH] nvarchar(20) NULL,
    [SYXZ] nvarchar(150) NULL,
    [BXGS] nvarchar(50) NULL,
    [BXDLGS] nvarchar(50) NULL,
    [BADH] nvarchar(50) NULL,
    [TBJE] money NULL,
    [SYXBDH] nvarchar(50) NULL,
    [STBSJ] datetime NULL,
    [STBJZSJ] datetime NULL,
    [JQXBDH] nvarchar(50) NULL,
    [JTBSJ] datetime NULL,
    [JTBJZSJ] datetime NULL,
    [Employee] nvarchar(50) NULL,
    [Employee1] nvarchar(50) NULL,
    [Employee2] nvarchar(50) NULL,
    [Phone3] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL,
    [Sex] nvarchar(10) NULL,
    [DABH] nvarchar(50) NULL,
    [ZL] nvarchar(50) NULL,
    [LXFS] nvarchar(50) NULL,
    [XQAH] nvarchar(50) NULL,
    [XWFW] nvarchar(50) NULL,
    [EAMIL] nvarchar(50) NULL,
    [QQ] nvarchar(50) NULL,
    [XZ] nvarchar(150) NULL,
    [WQ] datetime NULL,
    [WQJZ] datetime NULL,
    [DATEXC] datetime NULL
)
GO
CREATE TABLE [dbo].[DQKC] (
    [DQKCID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [DJ] money NULL,
    [SL] int NULL,
    [JE] money NULL,
    [DateOn] smalldatetime NULL,
    [CK] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[FKD] (
    [FKDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [GLDD] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [GYS] nvarchar(50) NULL,
    [LXR] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL,
    [FKFS] nvarchar(50) NULL,
    [JSJE] money NULL,
    [SFJE] money NULL,
    [JMJE] money NULL,
    [ZH] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[FKDNR] (
    [FKDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DYBH] nvarchar(50) NULL,
    [Price] money NULL,
    [Status] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[FWHY] (
    [FWHYID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CCD] nvarchar(50) NULL,
    [CXDD] nvarchar(50) NULL,
    [CCSJ] smalldatetime NULL,
    [FHSJ] smalldatetime NULL,
    [FWCPH] nvarchar(50) NULL,
    [FWRY] nvarchar(50) NULL,
    [CCLC] int NULL,
    [Price] money NULL,
    [FWNR] nvarchar(50) NULL,
    [CLQK] nvarchar(50) NULL,
    [KHYJ] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [Descri1] nvarchar(50) NULL,
    [CusBH] nvarchar(50) NULL,
    [SSFB] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[FWNR] (
    [FWNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LX] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [Price] money NULL,
    [DateOn] smalldatetime NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[FYD] (
    [FYDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [KH] nvarchar(50) NULL,
    [GYS] nvarchar(50) NULL,
    [LX] nvarchar(50) NULL,
    [FKFS] nvarchar(50) NULL,
    [Price] money NULL,
    [ZH] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[HWXX] (
    [HWXXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(30) NULL,
    [CPLX] nvarchar(50) NULL,
    [CPMC] nvarchar(50) NULL,
    [GuiG] nvarchar(30) NULL,
    [TXM] nvarchar(30) NULL,
    [PP] nvarchar(50) NULL,
    [JLDW] nvarchar(30) NULL,
    [JHJ] money NULL,
    [Price] money NULL,
    [Price1] money NULL,
    [Price2] money NULL,
    [Price3] money NULL,
    [Price4] money NULL,
    [Descri] nvarchar(50) NULL,
    [DKC] int NULL,
    [GKC] int NULL
)
GO
CREATE TABLE [dbo].[HY] (
    [HYID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [HName] nvarchar(50) NULL,
    [Price] money NULL,
    [ZQ] int NULL,
    [ZKL] float NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[HYHD] (
    [HYHDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL,
    [JHSJ] smalldatetime NULL,
    [DateOn] smalldatetime NULL,
    [DateOff] smalldatetime NULL,
    [Employee] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [XXMS] nvarchar(50) NULL,
    [Price] money NULL,
    [BH] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[LSDD] (
    [LSDDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [Employee] nvarchar(50) NULL,
    [Descri] nvarchar(210) NULL,
    [Status] nvarchar(50) NULL,
    [SKFS] nvarchar(50) NULL,
    [FPBH] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL,
    [Address] nvarchar(110) NULL,
    [Price] money NULL
)
GO
CREATE TABLE [dbo].[LSNR] (
    [LSNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LX] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [PP] nvarchar(50) NULL,
    [XL] nvarchar(50) NULL,
    [JHSL] nvarchar(50) NULL,
    [JHDJ] money NULL,
    [JHSumFee] money NULL,
    [Descri] nvarchar(210) NULL,
    [Color] nvarchar(50) NULL,
    [BH] nvarchar(50) NULL,
    [TH] nvarchar(50) NULL,
    [IMEI] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[PCFJ] (
    [PCFJID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL,
    [ZP] image NULL,
    [BH] int NULL
)
GO
CREATE TABLE [dbo].[PDD] (
    [PDDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [LX] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[PDDNR] (
    [PDDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [SL] decimal(18, 2) NULL,
    [Price] money NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[PGD] (
    [PGDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [LX] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [BZ] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [Price] money NULL,
    [DJ] money NULL,
    [GS] int NULL,
    [ZongE] money NULL,
    [DateOn] smalldatetime NULL,
    [DateOff] smalldatetime NULL,
    [Descri] nvarchar(50) NULL,
    [KH] nvarchar(50) NULL,
    [CuNa] nvarchar(50) NULL,
    [SN] nvarchar(50) NULL,
    [JCSJ] smalldatetime NULL,
    [Employee1] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[PGDS] (
    [PGDSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [KH] nvarchar(50) NULL,
    [CuNa] nvarchar(50) NULL,
    [SN] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [Status] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [YY] nvarchar(50) NULL,
    [SJSJ] smalldatetime NULL,
    [JYY] nvarchar(50) NULL,
    [QCSJ] smalldatetime NULL
)
GO
CREATE TABLE [dbo].[PS] (
    [PSID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [HTBH] varchar(50) NULL,
    [KHMC] varchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [PSDD] varchar(50) NULL,
    [Employee] varchar(50) NULL,
    [Descri] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[SKJL] (
    [SKJLID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Employee] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [SK] money NULL,
    [ZL] money NULL,
    [SKFS] nvarchar(50) NULL,
    [CusBH] nvarchar(50) NULL,
    [CusName] nvarchar(50) NULL,
    [BH] nvarchar(50) NULL,
    [JLJF] int NULL,
    [JEDX] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[SRD] (
    [SRDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [KH] nvarchar(50) NULL,
    [GYS] nvarchar(50) NULL,
    [LX] nvarchar(50) NULL,
    [FKFS] nvarchar(50) NULL,
    [Price] money NULL,
    [ZH] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[THNR] (
    [THNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [SL] decimal(18, 2) NULL,
    [Price] money NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[TKD] (
    [TKDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [GLDD] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [GYS] nvarchar(50) NULL,
    [LXR] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL,
    [Price] money NULL,
    [ZH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[TS] (
    [TSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerNumber] nvarchar(50) NULL,
    [TSNR] nvarchar(50) NULL,
    [CLJG] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [SLSJ] smalldatetime NULL,
    [KHYJ] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [TSYG] nvarchar(50) NULL,
    [TSSJ] smalldatetime NULL,
    [SPYJ] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[WXBY] (
    [WXBYID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [Price] money NULL,
    [DateOn] smalldatetime NULL,
    [MC] nvarchar(50) NULL,
    [FKFS] nvarchar(50) NULL,
    [JF] int NULL,
    [Employee] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [CusBH] nvarchar(50) NULL,
    [BJBH] nvarchar(50) NULL,
    [SSFB] nvarchar(50) NULL,
    [DateOff] smalldatetime NULL,
    [ZKSM] nvarchar(50) NULL,
    [Price1] money NULL,
    [Status] nvarchar(50) NULL,
    [CJH] nvarchar(50) NULL,
    [GLS] nvarchar(50) NULL,
    [LX] nvarchar(50) NULL,
    [SN] nvarchar(50) NULL,
    [FDJH] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[XCYH] (
    [XCYHID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [HTBH] varchar(50) NULL,
    [KHMC] varchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [LX] varchar(50) NULL,
    [NR] varchar(50) NULL,
    [Employee] varchar(50) NULL,
    [Descri] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[YUFD] (
    [YUFDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [GYS] nvarchar(50) NULL,
    [GLDD] nvarchar(50) NULL,
    [ZFFS] nvarchar(50) NULL,
    [ZH] nvarchar(50) NULL,
    [Price] money NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [Status] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[ZHMX] (
    [ZHMXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [ZH] nvarchar(50) NULL,
    [Dai] money NULL,
    [Jie] money NULL,
    [YuE] money NULL,
    [ZhaiYao] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [DJID] int NULL,
    [Status] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[ZHXX] (
    [ZHXXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [ZH] nvarchar(50) NULL,
    [YE] money NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[ZJRZ] (
    [ZJRZID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [ZH] nvarchar(50) NULL,
    [Jie] money NULL,
    [Dai] money NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[ZKD] (
    [ZKDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [LX] nvarchar(50) NULL,
    [CCK] nvarchar(50) NULL,
    [RCK] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[ZKDNR] (
    [ZKDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [SL] decimal(18, 2) NULL,
    [Price] money NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL
)
GO
