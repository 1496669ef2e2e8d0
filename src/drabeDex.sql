CREATE TABLE [dbo].[BM] (
    [BMID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [FZR] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[BXDLGS] (
    [BXDLGSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[BXGS] (
    [BXGSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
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
CREATE TABLE [dbo].[BZ] (
    [BZID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[CGDD] (
    [CGDDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [DateOn] datetime NULL,
    [LX] varchar(50) NULL,
    [CK] varchar(50) NULL,
    [Employee] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [Status] char(10) NULL,
    [GYS] varchar(50) NULL,
    [Address] varchar(50) NULL,
    [HTBH] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [JHFS] varchar(50) NULL,
    [JHSJ] datetime NULL,
    [JHAddress] varchar(50) NULL,
    [FKYD] varchar(50) NULL,
    [ZFFS] varchar(50) NULL,
    [SFKP] char(10) NULL,
    [FPLX] varchar(50) NULL,
    [JSFS] varchar(50) NULL,
    [Price] money NULL,
    [Descri] varchar(250) NULL,
    [DYSQDBH] varchar(50) NULL,
    [YFDH] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[CGDDNR] (
    [CGDDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [SL] decimal(18, 0) NULL,
    [Price] money NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL
)
GO
CREATE TABLE [dbo].[CGHT] (
    [CGHTID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [DateOn] datetime NULL,
    [MC] varchar(50) NULL,
    [LX] varchar(50) NULL,
    [GYS] varchar(50) NULL,
    [YFDB] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [Fax] varchar(50) NULL,
    [Address] varchar(50) NULL,
    [QYDD] varchar(50) NULL,
    [JFDB] varchar(50) NULL,
    [SXSJ] datetime NULL,
    [ZZSJ] datetime NULL,
    [Price] money NULL,
    [FKQX] datetime NULL,
    [FKLX] varchar(50) NULL,
    [FKFS] varchar(50) NULL,
    [HTTK] varchar(210) NULL,
    [Descri] varchar(210) NULL,
    [CGDB] varchar(50) NULL,
    [CGBM] varchar(50) NULL,
    [Status] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[CGLX] (
    [CGLXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[CGSQ] (
    [CGSQID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] datetime NULL,
    [LX] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL,
    [Status] nvarchar(50) NULL DEFAULT N'未审核'
)
GO
CREATE TABLE [dbo].[CGSQNR] (
    [CGSQNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [SL] decimal(18, 2) NULL,
    [BM] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL
)
GO
CREATE TABLE [dbo].[CGTH] (
    [CGTHID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [Employee] nvarchar(50) NULL,
    [Descri] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[CGXJD] (
    [CGXJDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] datetime NULL,
    [BM] nvarchar(50) NULL,
    [GLDD] nvarchar(50) NULL,
    [DateOff] datetime NULL,
    [GYS] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [SHR] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL,
    [Status] nvarchar(50) NULL DEFAULT N'未审核'
)
GO
CREATE TABLE [dbo].[CGXJNR] (
    [CGXJNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [GuiG] nvarchar(50) NULL,
    [Price] money NULL,
    [ShuiL] decimal(18, 2) NULL,
    [ZongE] money NULL,
    [JLDW] nvarchar(50) NULL,
    [GYS] nvarchar(50) NULL,
    [GLDD] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL
)
GO
CREATE TABLE [dbo].[CK] (
    [CKID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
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
CREATE TABLE [dbo].[CLBTNR] (
    [CLBTNRID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [LX] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [GG] varchar(50) NULL,
    [DW] varchar(50) NULL,
    [SL] int NULL,
    [BTSL] int NULL,
    [DJ] money NULL,
    [ZJ] money NULL,
    [DateOn] smalldatetime NULL,
    [DateOff] smalldatetime NULL,
    [TS] int NULL
)
GO
CREATE TABLE [dbo].[CPLX] (
    [CPLXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[CPMC] (
    [CPMCID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CPLXID] int NULL,
    [MC] nvarchar(50) NULL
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
    [WQJZ] datetime NULL
)
GO
CREATE TABLE [dbo].[CZJL] (
    [CZJLID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [JE] money NULL,
    [DateOn] smalldatetime NULL,
    [Employee] varchar(50) NULL,
    [Descri] varchar(max) NULL,
    [CusBH] varchar(50) NULL,
    [CusName] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[DHD] (
    [DHDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [DDBH] varchar(50) NULL,
    [DaetOn] datetime NULL,
    [CGLX] varchar(50) NULL,
    [CK] varchar(50) NULL,
    [GYS] varchar(50) NULL,
    [JHFS] varchar(50) NULL,
    [JHSJ] datetime NULL,
    [JHR] varchar(50) NULL,
    [JHAddress] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [FKYD] varchar(150) NULL,
    [SFKP] varchar(50) NULL,
    [FPLX] varchar(50) NULL,
    [JKFS] varchar(50) NULL,
    [ZFFS] varchar(50) NULL,
    [YFJS] varchar(50) NULL,
    [YunFei] money NULL,
    [WLGS] varchar(50) NULL,
    [WLLXR] varchar(50) NULL,
    [WLPhone] varchar(50) NULL,
    [Price] money NULL,
    [JBR] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [Descri] varchar(250) NULL,
    [Status] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[DHDNR] (
    [DHDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [SL] decimal(18, 0) NULL,
    [Price] money NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL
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
CREATE TABLE [dbo].[DSPCNR] (
    [DSPCNRID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [LX] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [GG] varchar(50) NULL,
    [DW] varchar(50) NULL,
    [SL] int NULL,
    [DSSL] int NULL,
    [DJ] money NULL,
    [ZJ] money NULL,
    [DateOn] smalldatetime NULL
)
GO
CREATE TABLE [dbo].[Employee] (
    [EmployeeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EmployeeName] nvarchar(30) NULL,
    [Address] nvarchar(50) NULL,
    [License] nvarchar(50) NULL,
    [Card] nvarchar(30) NULL,
    [Phone] nvarchar(30) NULL,
    [Sex] nvarchar(10) NULL,
    [Age] nvarchar(30) NULL,
    [PyTime] datetime NULL,
    [Degreen] nvarchar(50) NULL,
    [Descri] nvarchar(100) NULL,
    [EType] nvarchar(100) NULL,
    [Posi] nvarchar(30) NULL,
    [Status] nvarchar(10) NULL,
    [Logo] nvarchar(50) NULL,
    [UserN] nvarchar(50) NULL,
    [Password] nvarchar(50) NULL,
    [Powers] nvarchar(4000) NULL,
    [PMiaoShu] nvarchar(250) NULL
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
CREATE TABLE [dbo].[GHNR] (
    [GHNRID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [LX] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [GG] varchar(50) NULL,
    [DW] varchar(50) NULL,
    [SL] int NULL,
    [DSSL] int NULL,
    [DJ] money NULL,
    [ZJ] money NULL,
    [DateOn] smalldatetime NULL,
    [Descri] varchar(max) NULL
)
GO
CREATE TABLE [dbo].[GYS] (
    [GYSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL,
    [LX] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL,
    [Fax] nvarchar(50) NULL,
    [WebSite] nvarchar(50) NULL,
    [Email] nvarchar(50) NULL,
    [Address] nvarchar(50) NULL,
    [PostID] nvarchar(50) NULL,
    [DJ] nvarchar(50) NULL,
    [LY] nvarchar(50) NULL,
    [GSXZ] nvarchar(50) NULL,
    [HY] nvarchar(50) NULL,
    [ZYYW] nvarchar(50) NULL,
    [GSGM] nvarchar(50) NULL,
    [KYSJ] nvarchar(50) NULL,
    [ZCZJ] nvarchar(50) NULL,
    [FR] nvarchar(50) NULL,
    [XYDJ] nvarchar(50) NULL,
    [KHYH] nvarchar(50) NULL,
    [YHZH] nvarchar(50) NULL,
    [SH] nvarchar(50) NULL,
    [XCLXSJ] nvarchar(50) NULL,
    [JLSJ] nvarchar(50) NULL,
    [XZBM] nvarchar(50) NULL,
    [Employee] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL
)
GO
CREATE TABLE [dbo].[GYSDJ] (
    [GYSDJID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[GYSLX] (
    [GYSLXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[GYSLY] (
    [GYSLYID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[GYSXZ] (
    [GYSXZID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [SQDBH] varchar(50) NULL,
    [XJDBH] varchar(50) NULL,
    [GYS] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [Price] money NULL,
    [DateOn] datetime NULL,
    [ShuL] decimal(18, 0) NULL,
    [Employee] varchar(50) NULL,
    [SHR] varchar(50) NULL,
    [Descri] varchar(250) NULL,
    [Status] varchar(50) NULL,
    [GuiG] varchar(50) NULL,
    [JLDW] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[Hire] (
    [HireID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [KHBH] varchar(50) NULL,
    [KHMC] varchar(50) NULL,
    [JBR] varchar(50) NULL,
    [SFZ] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [GDDZ] varchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [DateOff] smalldatetime NULL,
    [SJDate] smalldatetime NULL,
    [JFFS] varchar(50) NULL,
    [Descri] varchar(max) NULL,
    [Status] varchar(50) NULL,
    [YaJin] money NULL,
    [FKFS] varchar(50) NULL,
    [Price] money NULL
)
GO
CREATE TABLE [dbo].[Hire1] (
    [Hire1ID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [KHMC] varchar(50) NULL,
    [JBR] varchar(50) NULL,
    [DateOn] smalldatetime NULL,
    [DateOff] smalldatetime NULL,
    [SJDate] smalldatetime NULL,
    [JFFS] varchar(50) NULL,
    [Descri] varchar(max) NULL,
    [Status] varchar(50) NULL,
    [YaJin] money NULL,
    [FKFS] varchar(50) NULL,
    [Price] money NULL,
    [THYJ] money NULL,
    [Employee] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[HireghNR] (
    [HireghNRID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BM] varchar(50) NULL,
    [LX] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [GG] varchar(50) NULL,
    [DW] varchar(50) NULL,
    [SL] int NULL,
    [BH] varchar(50) NULL,
    [GHSJ] smalldatetime NULL,
    [SJSL] int NULL,
    [Descri] varchar(50) NULL,
    [RKSJ] smalldatetime NULL,
    [ChaZhi] int NULL
)
GO
CREATE TABLE [dbo].[HireNR] (
    [HireNRID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BM] varchar(50) NULL,
    [LX] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [GG] varchar(50) NULL,
    [DW] varchar(50) NULL,
    [SL] int NULL,
    [DJ] money NULL,
    [ZJ] money NULL,
    [BH] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[HireNR1] (
    [HireNR1ID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BM] varchar(50) NULL,
    [LX] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [GG] varchar(50) NULL,
    [DW] varchar(50) NULL,
    [SL] int NULL,
    [DJ] money NULL,
    [ZJ] money NULL,
    [BH] varchar(50) NULL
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
    [BM] nvarchar(50) NULL,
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
CREATE TABLE [dbo].[JF] (
    [JFID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SumFee] money NULL,
    [JF] int NULL,
    [JF1] int NULL,
    [CustomerNumber] nvarchar(50) NULL,
    [JF2] int NULL,
    [ZHYE] money NULL,
    [MM] nvarchar(100) NULL
)
GO
CREATE TABLE [dbo].[JFXF] (
    [JFXFID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerNumber] nvarchar(20) NULL,
    [MC] varchar(50) NULL,
    [DateOn] smalldatetime NULL
)
GO
CREATE TABLE [dbo].[JLDW] (
    [JLDWID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[JSD] (
    [JSDID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [KHMC] varchar(50) NULL,
    [HTBH] varchar(50) NULL,
    [ND] int NULL,
    [YD] int NULL,
    [D1] smalldatetime NULL,
    [D2] smalldatetime NULL,
    [ZJ] money NULL,
    [ZF] money NULL,
    [YKBT] money NULL,
    [DPF] money NULL,
    [SJSK] money NULL,
    [QFJE] money NULL,
    [JFFS] varchar(50) NULL,
    [JSSJ] smalldatetime NULL,
    [STATUS] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[KCZ] (
    [KCZID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DateOn] datetime NULL,
    [LX] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL,
    [GYS] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL
)
GO
CREATE TABLE [dbo].[KCZNR] (
    [KCZNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [SL] decimal(18, 0) NULL,
    [Price] money NULL,
    [GuiG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [Descrit] nvarchar(250) NULL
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
CREATE TABLE [dbo].[LSXJNR] (
    [LSXJNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BM] nvarchar(50) NULL,
    [MC] nvarchar(50) NULL,
    [GG] nvarchar(50) NULL,
    [JLDW] nvarchar(50) NULL,
    [SL] decimal(18, 0) NULL
)
GO
CREATE TABLE [dbo].[LX] (
    [LXID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LX] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[LXJL] (
    [LXJLID] decimal(18, 0) IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [KH] nvarchar(20) NULL,
    [LXFS] varchar(50) NULL,
    [DateOn] smalldatetime NULL
)
GO
CREATE TABLE [dbo].[MC] (
    [MCID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LXID] int NULL,
    [MC] nvarchar(50) NULL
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
CREATE TABLE [dbo].[RKD] (
    [RKDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [DHD] nvarchar(50) NULL,
    [DateOn] datetime NULL,
    [LX] nvarchar(50) NULL,
    [CK] nvarchar(50) NULL,
    [GYS] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL,
    [Status] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[RKDNR] (
    [RKDNRID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] varchar(50) NULL,
    [BM] varchar(50) NULL,
    [MC] varchar(50) NULL,
    [SL] decimal(18, 0) NULL,
    [Price] money NULL,
    [GuiG] varchar(50) NULL,
    [JLDW] varchar(50) NULL,
    [Descri] varchar(210) NULL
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
    [JEDX] varchar(50) NULL,
    [YSBH] nvarchar(50) NULL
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
CREATE TABLE [dbo].[THFS] (
    [THFSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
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
CREATE TABLE [dbo].[THYY] (
    [THYYID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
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
CREATE TABLE [dbo].[Vehicle] (
    [VehicleID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VehicleTypeID] int NULL,
    [VehicleName] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[VehicleType] (
    [VehicleTypeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VehicleTypeName] nvarchar(50) NULL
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
CREATE TABLE [dbo].[XJDYDD] (
    [XJDYDDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [XJD] nvarchar(50) NULL,
    [DD] nvarchar(50) NULL
)
GO
CREATE TABLE [dbo].[YFD] (
    [YFDID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BH] nvarchar(50) NULL,
    [CGDH] nvarchar(50) NULL,
    [LX] nvarchar(50) NULL,
    [DateOn] datetime NULL,
    [Price] money NULL,
    [GYS] nvarchar(50) NULL,
    [LXR] nvarchar(50) NULL,
    [Phone] nvarchar(50) NULL,
    [FKFS] nvarchar(50) NULL,
    [FKQX] datetime NULL,
    [SFKP] nvarchar(50) NULL,
    [FPLX] nvarchar(50) NULL,
    [JKFS] nvarchar(50) NULL,
    [JBR] nvarchar(50) NULL,
    [BM] nvarchar(50) NULL,
    [Status] nvarchar(50) NULL,
    [Descri] nvarchar(250) NULL
)
GO
CREATE TABLE [dbo].[YS] (
    [YSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [YSBH] nvarchar(50) NULL,
    [BH] nvarchar(50) NULL,
    [WLDW] nvarchar(50) NULL,
    [YF] money NULL,
    [SumFee] money NULL,
    [Employee] nvarchar(50) NULL,
    [DateOn] datetime NULL,
    [Descri] varchar(50) NULL,
    [FK] money NULL,
    [ZH] varchar(50) NULL,
    [FKSJ] datetime NULL,
    [Status] nvarchar(50) NULL,
    [Descri1] varchar(50) NULL,
    [ZKL] nvarchar(50) NULL,
    [SL] nvarchar(50) NULL,
    [WZYJ] decimal(18, 0) NULL,
    [SKDH] varchar(50) NULL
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
CREATE TABLE [dbo].[ZFFS] (
    [ZFFSID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MC] nvarchar(50) NULL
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
    [YE] money NULL DEFAULT 0,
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
-- A new member (frmCus) gets a member card row: the program only ever updates JF (top-ups, points, password).
CREATE TRIGGER [dbo].[Cus_JF] ON [dbo].[Cus] AFTER INSERT AS
INSERT INTO [dbo].[JF] ([CustomerNumber], [SumFee], [JF], [JF1], [JF2], [ZHYE]) SELECT [CustomerNumber], 0, 0, 0, 0, 0 FROM inserted
GO
INSERT INTO [dbo].[Employee] ([EmployeeName], [UserN], [Password], [Powers]) VALUES (N'管理员', N'admin', N'123', N',1,2,3,4,5,6,7,8,9,10,11,12,13,14,15,16,17,18,19,20,21,22,23,24,25,26,27,28,29,30,31,32,33,34,35,36,37,38,39,40,41,42,43,44,45,46,47,48,49,50,51,52,53,54,55,56,57,58,59,60,61,62,63,64,65,66,67,68,69,70,71,72,73,74,75,76,77,78,79,80,81,82,83,84,85,86,87,88,89,90,91,92,93,94,95,96,97,98,99,100,101,102,103,104,105,106,107,108,109,110,111,112,113,114,115,116,117,118,119,120,121,122,123,124,125,126,127,128,129,130,131,132,133,134,135,136,137,138,139,140,141,142,143,144,145,146,147,148,149,150,151,152,153,154,155,156,157,158,159,160,161,162,163,164,165,166,167,168,169,170,171,172,173,174,175,176,177,178,179,180,181,182,183,184,185,186,187,188,189,190,191,192,193,194,195,196,197,198,199,200,201,202,203,204,205,206,207,208,209,210,211,212,213,214,215,216,217,218,219,220,221,222,223,224,225,226,227,228,229,230,231,232,233,234,235,236,237,238,239,240,241,242,243,244,245,246,247,248,249,250,251,252,253,254,255,256,257,258,259,260,261,262,263,264,265,266,267,268,269,270,271,272,273,274,275,276,277,278,279,280,281,282,283,284,285,286,287,288,289,290,291,292,293,294,295,296,297,298,299,300,301,')
GO
