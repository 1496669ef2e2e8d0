' Reads customer and purchase-request rows from an OLE DB database into VB Collections of Cus and
' CGSQ objects. The constructor creates DBConn and calls OpenConnection, which sets the DB_Cn_Suss
' flag. Each query method checks that flag, builds a positional "?" command on DBConn.DBConnect,
' and copies every column of each row through CorrectStringSyntax. Runtime errors in the queries
' are passed over by On Error Resume Next. A failed ExecuteReader therefore leaves the reader
' Nothing and yields an empty collection instead of an exception.
Imports System.Data.OleDb


Partial Public Class eCommDBCall

#Region "变量、枚举定义"



    ''' <summary>
    ''' Tags passed to CorrectStringSyntax as iType, one per column. Members take values from 0 in
    ''' declaration order, so inserting or reordering members changes the numbers passed. The
    ''' returned text depends only on the input string, never on the tag.
    ''' </summary>
    Private Enum String_Types
        eCar_Powers '权限
        eCar_UserN '会员帐号
        eCar_DKC
        eCar_GKC
        eCar_ShuiL
        eCar_GLDD
        eCar_GYS '供应商
        eCar_SHR
        eCar_BM '部门
        eCar_GSXZ
        eCar_LY
        eCar_ZYYW
        eCar_ZCZJ
        eCar_YHZH
        eCar_XYDJ
        eCar_XZBM
        eCar_XCLXSJ
        eCar_WebSite
        eCar_SH '税号
        eCar_KYSJ
        eCar_KHYH '开户银行
        eCar_HY
        eCar_GSGM
        eCar_FR '法人
        eCar_JLSJ '记录时间
        eCar_CPLX '产品类型
        eCar_CPMC
        eCar_GuiG
        eCar_JLDW
        eCar_Price2
        eCar_Price3
        eCar_Price4
        eCar_TXM '条形码
        eCar_DD '地点
        eCar_HYBH
        eCar_TCR
        eCar_HYMC
        eCar_SM
        eCar_KF
        eCar_TCL
        eCar_ZL
        eCar_DWMC '单位名称
        eCar_ZW '职位
        eCar_LXFS '联系方式
        eCar_XWFW
        eCar_QQ
        eCar_XZ
        eCar_yea
        eCar_CusName '客户名称
        eCar_JE '金额
        eCar_mo
        eCar_da
        eCar_ZKL '折扣率
        eCar_ZHYE '账户余额
        eCar_MM '密码
        eCar_SJ '手机
        eCar_BXBAH
        eCar_we
        eCar_JASJ '结案时间
        eCar_TBJE1 '投保金额1
        eCar_LKR
        eCar_LKSJ
        eCar_LKSJ1
        eCar_PKSJ
        eCar_BH1
        eCar_SYR
        eCar_JHJ
        eCar_SumFee1 '金额
        eCar_JSumFee
        eCar_GSF
        eCar_MRZHID
        eCar_ZKSM '折扣说明
        eCar_Price1
        eCar_LSJ '零售价
        eCar_DJJ
        eCar_GJJ
        eCar_TZSJ
        eCar_JHDJ '进货单价
        eCar_THSJ '提货时间
        eCar_FPBH '发票编号
        eCar_SKFS '收款方式
        eCar_JHSumFee '进货金额
        eCar_SJDJ '实际单价
        eCar_SJSL '实际数量
        eCar_SJSumFee '实际总价
        eCar_DDBH '订单编号
        eCar_CPLXID ' 产品类型ID
        eCar_FacID
        eCar_pp '品牌
        eCar_XL '系列
        eCar_lxmc
        eCar_FAC
        eCar_JHSL '进货数量
        eCar_JXType
        eCar_JQXBDH '交强险保单号
        eCar_JTBJZSJ
        eCar_XFFS
        eCar_JTBSJ
        eCar_NJSJ '年检时间
        eCar_Phone3 ' 电话3
        eCar_QYDM1 '区域代码1
        eCar_SFZH '身份证号
        eCar_STBJZSJ
        eCar_STBSJ
        eCar_SYXBDH '商业险保单号
        eCar_CK '仓库
        eCar_YSSJ
        eCar_WXBYID
        eCar_Dealer
        eCar_SL ' 数量
        eCar_Descri2 ' 描述2
        eCar_Descri3 ' 描述3
        eCar_Employee4 ' 员工4
        eCar_Employee3 '职员3
        eCar_JF2
        eCar_JHDate '进货时间
        eCar_JPrice '进货价
        eCar_KCJHSL
        eCar_LBJType
        eCar_PDDate '盘点时间
        eCar_PDSYSL '盘点损益数量
        eCar_XPrice '销售价
        eCar_Employee1 '职员1
        eCar_Employee2 '职员2
        eCar_EJWHJZSJ '二级维护截止时间
        eCar_EJWHSJ '二级维护时间
        eCar_DKSJ
        eCar_DKJZSJ
        eCar_CLLB
        eCar_CDJSJ
        eCar_CCDD '出车地点
        eCar_CCLC '  出车里程
        eCar_FWNR ' 服务内容
        eCar_BXDLGS ' 保险代理公司
        eCar_SPYJ ' 审批意见
        eCar_CXSJ '出险时间
        eCar_Descri1 ' 描述1
        eCar_FHDD '返回地点
        eCar_FHSJ '返回时间
        eCar_FWCPH ' 服务车牌号
        eCar_FWRY ' 服务人员
        eCar_TSSJ '投诉时间
        eCar_TSYG '投诉员工
        eCar_BXGS '保险公司
        eCar_BJBH '报价编号
        eCar_LPCLJE
        eCar_LPJSSJ ' 理赔结算时间
        eCar_LPSJ '理赔时间
        eCar_PFJE
        eCar_PKSYR
        eCar_SGWXNR ' 事故维修内容
        eCar_ZFPKSJ
        eCar_CusBH ' 客户编号
        eCar_FKJE '付款金额
        eCar_FKQK ' 付款情况
        eCar_SKQK ' 收款情况
        eCar_SKSJ ' 收款时间
        eCar_SSJE ' 实收金额
        eCar_TBJE '投保金额
        eCar_TBNR ' 投保内容
        eCar_TBSJ ' 投保时间
        eCar_YWY ' 业务员
        eCar_FKFS ' 付款方式
        eCar_BBXR '被保险人
        eCar_ZJH
        eCar_CPH
        eCar_SYBDH1
        eCar_SYBDH2
        eCar_SYBDH3
        eCar_SYBDH4
        eCar_JQBDH1 ' 交强险保单号1
        eCar_JQBDH2 ' 交强险保单号2
        eCar_JQBDH3 ' 交强险保单号3
        eCar_JQBDH4 ' 交强险保单号4
        eCar_STBSJ1
        eCar_STBSJ2
        eCar_STBSJ3
        eCar_STBSJ4
        eCar_SJZSJ1
        eCar_SJZSJ2
        eCar_SJZSJ3
        eCar_SJZSJ4
        eCar_JTBSJ1
        eCar_JTBSJ2
        eCar_JTBSJ3
        eCar_JTBSJ4
        eCar_JJZSJ1
        eCar_JJZSJ2
        eCar_JJZSJ3
        eCar_JJZSJ4
        eCar_BADH
        eCar_DLGS ' 代理公司
        eCar_XianZhong
        eCar_JFFS '缴费方式
        eCar_SYXZ
        eCar_QYDM ' 区域代码
        eCar_YXSJ ' 有效时间
        eCar_CCH
        eCar_Phone2 ' 电话2
        eCar_YZBM ' 郵政编码
        eCar_LXR ' 联系人
        eCar_CLCQ
        eCar_YYZSJ ' 营业执照时间
        eCar_YYZJZSJ ' 营业执照截止时间
        eCar_bxid
        eCar_BH
        eCar_yf '月份
        eCar_YLSJ
        eCar_FWXM '服务项目
        eCar_zhl
        eCar_JF
        eCar_qx
        eCar_jf1
        eCar_TSNR '投诉内容
        eCar_CJH '车架号
        eCar_FDJH
        eCar_TBGS '投保公司
        eCar_XXMS '现象描述
        eCar_CLJG '处理结果
        eCar_YLJZSJ
        eCar_LXID
        eCar_ZongE1
        eCar_lx '类型
        eCar_CCSJ '出厂时间
        eCar_CCJZSJ
        eCar_jhsj '计划时间
        eCar_dw
        eCar_RHSJ '入户时间
        eCar_kssj '开始时间
        eCar_JSSJ '结束时间
        eCar_NSSJ '年审时间
        eCar_jlfs '记录方式
        eCar_XQAH
        eCar_lzsj '离职时间
        eCar_Birthdate '出生日期
        eCar_zjcx '准驾车型
        eCar_txfs '通讯方式
        eCar_SSFB '所属分部
        eCar_hname
        eCar_CNJSJ
        eCar_CJZSJ
        eCar_LQSJ '领取时间
        eCar_lqJZSJ '领取截止时间
        eCar_BXSJ '保险时间
        eCar_BXJZSJ '保险截止时间
        eCar_zq '周期
        eCar_fk '付款
        eCar_FKSJ '付款时间
        eCar_YSBH '预算编号
        eCar_WLDW
        eCar_YfBH
        eCar_MC '名称
        eCar_ZH '帐号
        eCar_ye '余额
        eCar_ZHLXR
        eCar_ZHPhone
        eCar_SHPhone
        eCar_ShuLiang '数量
        eCar_JSTime '结算时间
        eCar_FixFee
        eCar_SKR
        eCar_ZNJ
        eCar_SLSJ
        eCar_QFJE '欠费金额
        eCar_Ass
        eCar_clf
        eCar_drivertc '司机提成
        eCar_CompleteTime '完成时间
        eCar_jhtime '计划时间
        eCar_jkje '借款金额
        eCar_lqf
        eCar_PCD
        eCar_sjsr
        eCar_ywsr
        eCar_yxgl
        eCar_yygl '营运公里
        eCar_Employee '员工
        eCar_SHDD '送货地点
        eCar_SHLXR '送货联系人
        eCar_SHSJ '送货时间
        eCar_YWTC '业务提成
        eCar_YFJE '预付金额
        eCar_TJ
        eCar_Weight '重量
        eCar_GoodsName '货品名称
        eCar_DJ '单价
        eCar_Customer '客户
        eCar_ZHSJ
        eCar_SHDW '收货单位
        eCar_ZHDD
        eCar_YWBH '业务编号
        eCar_shenhe '审核
        eCar_CityStart '开始城市
        eCar_CityEnd '结束城市
        eCar_CoverCity '走过城市
        eCar_LineTime '路线时间
        eCar_LineName '路线名称
        eCar_GKName '港口名称
        eCar_MyType
        eCar_CityName '城市名称
        eCar_GKNumber  '港口号
        eCar_ProvinceID '省ID
        eCar_Account
        eCar_ProvinceName '省名称
        eCar_MType
        eCar_YingYunZheng '营运证
        eCar_CType
        eCar_AskModal
        eCar_Reson
        eCar_PositionTo
        eCar_PositionNow
        eCar_FixTypeName '维修类别
        eCar_FeeFix '维修费
        eCar_otherfee '其他费
        eCar_OtherFeeName
        eCar_FixTypeID '维修类别ID
        eCar_FixNameID '维修名称ID
        eCar_FittingsItemID
        eCar_RepairShopID '维修厂ID
        eCar_YuDingNumber
        eCar_Position2
        eCar_Driver
        eCar_EmployeeName1
        eCar_VehicleID
        eCar_RShopName
        eCar_OilTypeID
        eCar_Fee
        eCar_DatePut
        eCar_GasID
        eCar_OilID '油料ID
        eCar_SafetyTypeID
        eCar_Posi
        eCar_租赁记录数
        eCar_车辆名称
        eCar_租金总额
        eCar_租车模式
        eCar_车牌号
        eCar_客户名称
        eCar_客户类别
        eCar_维修记录数
        eCar_维修总额
        eCar_油费总额
        eCar_加油记录数
        eCar_保险记录数
        eCar_保费总额
        eCar_保险费用总额
        eCar_费用记录数
        eCar_费用总额
        eCar_维修费用总额
        eCar_加油费用总额
        eCar_其他费用总额
        eCar_部件费用总额
        eCar_违章事故费用总额
        eCar_BodyID
        eCar_FeeYuJi
        eCar_EType
        eCar_Tag
        eCar_Degreen
        eCar_Logo
        eCar_SumFee
        eCar_PMiaoShu
        eCar_PawnName
        eCar_FGLS
        eCar_MoID
        eCar_TFee
        eCar_HireModal
        eCar_FYL
        eCar_BaoDanID
        eCar_HireFee
        eCar_FixName
        eCar_CheSunFee
        eCar_FitVehicle
        eCar_DriverFee
        eCar_Reason
        eCar_CGLS
        eCar_oilfee
        eCar_CYL
        eCar_PactID
        eCar_Pawn
        eCar_HourPaiy
        eCar_VehicleItemID
        eCar_SafetyID
        eCar_Discount
        eCar_VLossLevel
        eCar_customerID
        eCar_PLossLevel
        eCar_EmployeeID
        eCar_VLossMoney
        eCar_PLossMoney
        eCar_Damage
        eCar_CountSlant
        eCar_HappenDate
        eCar_DFee
        eCar_PoliceSlant
        eCar_Charter
        eCar_CustomerNumber
        eCar_PutDate
        eCar_Quentity
        eCar_Standard
        eCar_ZongE
        eCar_Descriptio
        eCar_Description
        eCar_SafetyTypeName
        eCar_SafetyName
        eCar_Descri
        eCar_Fax
        eCar_Site
        eCar_FittingsTypeName
        eCar_Price
        eCar_DateOffYJ
        eCar_OilName
        eCar_Descr
        eCar_FittingsName
        eCar_OilTypeName
        eCar_GasName
        eCar_Age
        eCar_VeID
        eCar_License
        eCar_EmployeeName
        eCar_ID
        eCar_CustomerCode
        eCar_CustomerName
        eCar_Licence
        eCar_card
        eCar_Contract
        eCar_RepairshopName
        eCar_Phone
        eCar_LoginName
        eCar_Password
        eCar_Manfacturer
        eCar_CategoryName
        eCar_VehicleTypeName
        eCar_VehicleName
        eCar_VehicleItemName
        eCar_SerialNumber
        eCar_DatePurchased
        eCar_PurchasePrice
        eCar_DailyHireCharge
        eCar_MonthHireCharge
        eCar_WeekHireCharge
        eCar_Address
        eCar_Phone1
        eCar_Email
        eCar_Sale
        eCar_Contact
        eCar_Status
        eCar_Color
        eCar_Number
        eCar_DateOff
        eCar_DateOffYuJu
        eCar_DateOn
        eCar_OrderStatusName
        eCar_OrderDate
        eCar_Deposit
        eCar_Limit
        eCar_UnitPaiy
        eCar_PyTime
        eCar_Sex
        eCar_DealerName
        eCar_CarSaleName
        eCar_PostID
        eCar_Delegate
        eCar_MyBank
        eCar_BankNumber
        eCar_CLQK
        eCar_CXDD
        eCar_KHYJ
        eCar_FWCP
        eCar_CCD
        eCar_VehicleTypeID
        eCar_fzr
    End Enum

#End Region

#Region "方法实现"
    ''' <summary>
    ''' Returns a Collection holding one Cus for each cus row whose CustomerNumber equals sMC. Only
    ''' CustomerName, Phone and SSFB are filled on each Cus.
    ''' </summary>
    Public Function ShowHYLXByKH(ByVal sMC As String) As Collection
        Dim cns As New OleDbConnection
        Dim myCom As New OleDbCommand
        Dim dbread As OleDbDataReader
        ' Any failing statement is skipped and execution continues. The "IsNot Nothing" checks on
        ' dbread below keep a failed ExecuteReader from causing further errors.
        On Error Resume Next
        myCom.CommandType = CommandType.Text
        ' The text is set on this first command only so that the new command below can copy it.
        myCom.CommandText = "Select CustomerName,Phone,SSFB From cus WHERE [CustomerNumber] = ?"
        ' DB_Cn_Suss is set only in OpenConnection. When it is False the Else branch
        ' does nothing and the function value stays Nothing.
        If DB_Cn_Suss Then
            ' Replaces myCom with a command bound to the shared connection. OleDb binds "?" by
            ' position, so the parameter name "mc" plays no part in matching.
            myCom = New OleDbCommand(myCom.CommandText, DBConn.DBConnect)
            ' Appending "" turns a Nothing sMC into an empty string. The query then compares
            ' against "" instead of receiving a null parameter.
            myCom.Parameters.AddWithValue("mc", sMC & "")

            dbread = myCom.ExecuteReader()
            Dim oColl As New Collection
            Dim oCus As Cus
            ' Rows are read in whatever order the database returns them, since the SQL has no
            ' ORDER BY. No matching row gives an empty but non-Nothing collection.
            Do While dbread IsNot Nothing AndAlso dbread.Read
                oCus = New Cus
                ' Columns are read by name. If a column is missing, the assignment raises an error
                ' and is skipped, so that property is never set.
                oCus.CustomerName = CorrectStringSyntax(dbread.Item("CustomerName").ToString, String_Types.eCar_CustomerName)
                oCus.Phone = CorrectStringSyntax(dbread.Item("Phone").ToString, String_Types.eCar_Phone)
                oCus.SSFB = CorrectStringSyntax(dbread.Item("SSFB").ToString, String_Types.eCar_SSFB)

                ' Added without a key, so duplicate customers are all kept. Items are reached by
                ' 1-based index.
                oColl.Add(oCus, )
            Loop
            ' Closing the reader frees the shared connection for the next command. The connection
            ' itself is left open.
            If dbread IsNot Nothing Then dbread.Close()
            oCus = Nothing
            ' Assigning to the function name sets the return value. Clearing oColl afterwards
            ' drops only the local reference.
            ShowHYLXByKH = oColl
            oColl = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Returns a Collection of CGSQ objects, one for each cgsq row whose BH equals sBH. sBH is
    ''' untyped, so any value CStr accepts can be passed.
    ''' </summary>
    Public Function ShowCGSQByBH(ByVal sBH) As Collection
        Dim cns As New OleDbConnection
        Dim myCom As New OleDbCommand
        Dim dbread As OleDbDataReader
        On Error Resume Next
        myCom.CommandType = CommandType.Text
        myCom.CommandText = "Select * From cgsq WHERE [BH] = ?"
        If DB_Cn_Suss Then
            myCom = New OleDbCommand(myCom.CommandText, DBConn.DBConnect)
            ' CStr of Nothing followed by & "" gives "", so a missing number searches for an empty
            ' BH. A number such as 15 is sent as the text "15".
            myCom.Parameters.AddWithValue("BH", CStr(sBH) & "")

            dbread = myCom.ExecuteReader()
            Dim oColl As New Collection
            Dim oC As CGSQ
            Do While dbread IsNot Nothing AndAlso dbread.Read
                oC = New CGSQ
                ' The key column cgsqID goes into ID. Every value is stored as trimmed text.
                oC.ID = CorrectStringSyntax(dbread.Item("cgsqID").ToString, String_Types.eCar_ID)
                oC.BH = CorrectStringSyntax(dbread.Item("bh").ToString, String_Types.eCar_BH)
                oC.BM = CorrectStringSyntax(dbread.Item("BM").ToString, String_Types.eCar_BM)
                oC.CK = CorrectStringSyntax(dbread.Item("CK").ToString, String_Types.eCar_CK)
                ' DateOn goes through ToString, so a date column arrives formatted by the current
                ' culture, not as a Date value.
                oC.DateOn = CorrectStringSyntax(dbread.Item("DateOn").ToString, String_Types.eCar_DateOn)
                oC.Descri = CorrectStringSyntax(dbread.Item("Descri").ToString, String_Types.eCar_Descri)
                oC.Employee = CorrectStringSyntax(dbread.Item("Employee").ToString, String_Types.eCar_Employee)
                oC.LX = CorrectStringSyntax(dbread.Item("lx").ToString, String_Types.eCar_lx)
                oC.Status = CorrectStringSyntax(dbread.Item("Status").ToString, String_Types.eCar_Status)
                ' Same keyless append as in ShowHYLXByKH, so repeated BH rows are all returned.
                oColl.Add(oC, )
            Loop
            If dbread IsNot Nothing Then dbread.Close()
            oC = Nothing
            ShowCGSQByBH = oColl
            oColl = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Returns Trim(CStr(vString)); for example, "  A12 " becomes "A12". A DBNull column has
    ''' already been turned into "" by ToString, so null fields come back as empty strings. iType is
    ''' accepted but not consulted, and neither ByRef argument is changed.
    ''' </summary>
    Private Function CorrectStringSyntax(ByRef vString As Object, ByRef iType As Int16) As String
        ' Modify String
        CorrectStringSyntax = Trim(CStr(vString))
    End Function

    ''' <summary>
    ''' Sets DB_Cn_Suss, the flag every query checks before touching the database. It is cleared
    ''' first, so any failure on the way leaves it False.
    ''' </summary>
    Private Sub OpenConnection()
        On Error GoTo Hundle
        DB_Cn_Suss = False
        ' Closing before opening lets a repeat call reconnect from a clean state instead of
        ' opening twice.
        DBConn.DBConnClose()
        DBConn.DBConnOpen() '建立连接
        ' Success is judged by DBConn.ErrConnect after DBConnOpen, not by an exception. A failed
        ' open that raises no error still shows the message and keeps the flag False.
        If Not DBConn.ErrConnect Then
            DB_Cn_Suss = True
        Else
            DB_Cn_Suss = False
            MsgBox("数据库连接不成功", , )
        End If
        ' Stops the normal path from falling into the error handler below.
        Exit Sub
Hundle:
        ' Reached only on a raised error. DB_Cn_Suss keeps the False set at the start, so later
        ' queries return Nothing.
        MsgBox("对象初始化出错，" & Chr(13) & "错误类型： " & Err.Description, , )
    End Sub
    Public Sub New()
        MyBase.New()
        ' DBConn must exist before OpenConnection calls DBConnClose on it. Otherwise the
        ' call fails and only the error message box is shown.
        DBConn = New ConnectDB
        OpenConnection()
    End Sub

    ''' <summary>
    ''' Does nothing; the connection stays open after calling it.
    ''' </summary>
    Public Sub close()
    End Sub
    ''' <summary>
    ''' Replaces DBConn with a fresh ConnectDB, calls DBConnClose on it, then sets DBConn to
    ''' Nothing. DB_Cn_Suss is not reset here.
    ''' </summary>
    Public Sub Class_Terminate_Renamed()
        DBConn = New ConnectDB
        DBConn.DBConnClose()
        ' After this, OpenConnection would fail on DBConnClose because DBConn is Nothing. A new
        ' instance is the shown way to get a working connection again.
        DBConn = Nothing
    End Sub

#End Region
End Class
