Namespace drabeDexDataSet7TableAdapters
    
    Partial Public Class CusTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal CustomerNumber As String,  _
                    ByVal CustomerName As String,  _
                    ByVal Licence As String,  _
                    ByVal QYDM As String,  _
                    ByVal LXR As String,  _
                    ByVal Address As String,  _
                    ByVal Phone As String,  _
                    ByVal Phone1 As String,  _
                    ByVal Phone2 As String,  _
                    ByVal RHSJ As Global.System.Nullable(Of Date),  _
                    ByVal JSSJ As Global.System.Nullable(Of Date),  _
                    ByVal NSSJ As Global.System.Nullable(Of Date),  _
                    ByVal Birthdate As Global.System.Nullable(Of Date),  _
                    ByVal _CType As String,  _
                    ByVal Status As String,  _
                    ByVal SSFB As String,  _
                    ByVal Price As Global.System.Nullable(Of Decimal),  _
                    ByVal FKFS As String,  _
                    ByVal YSSJ As String,  _
                    ByVal SerialNumber As String,  _
                    ByVal VehicleName As String,  _
                    ByVal VehicleTypeName As String,  _
                    ByVal CLLB As String,  _
                    ByVal Color As String,  _
                    ByVal CLCQ As String,  _
                    ByVal CCH As String,  _
                    ByVal FDJH As String,  _
                    ByVal CDJSJ As Global.System.Nullable(Of Date),  _
                    ByVal NJSJ As Global.System.Nullable(Of Date),  _
                    ByVal EJWHSJ As Global.System.Nullable(Of Date),  _
                    ByVal EJWHJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal DKSJ As Global.System.Nullable(Of Date),  _
                    ByVal DKJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal BBXR As String,  _
                    ByVal SFZH As String,  _
                    ByVal SYXZ As String,  _
                    ByVal BXGS As String,  _
                    ByVal BXDLGS As String,  _
                    ByVal BADH As String,  _
                    ByVal TBJE As Global.System.Nullable(Of Decimal),  _
                    ByVal SYXBDH As String,  _
                    ByVal STBSJ As Global.System.Nullable(Of Date),  _
                    ByVal STBJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal JQXBDH As String,  _
                    ByVal JTBSJ As Global.System.Nullable(Of Date),  _
                    ByVal JTBJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal Employee As String,  _
                    ByVal Employee1 As String,  _
                    ByVal Employee2 As String,  _
                    ByVal Phone3 As String,  _
                    ByVal Descri As String,  _
                    ByVal Sex As String,  _
                    ByVal DABH As String,  _
                    ByVal ZL As String,  _
                    ByVal LXFS As String,  _
                    ByVal XQAH As String,  _
                    ByVal XWFW As String,  _
                    ByVal EAMIL As String,  _
                    ByVal QQ As String,  _
                    ByVal XZ As String,  _
                    ByVal WQ As Global.System.Nullable(Of Date),  _
                    ByVal WQJZ As Global.System.Nullable(Of Date),  _
                    ByVal Original_CusID As Integer,  _
                    ByVal Original_CustomerNumber As String,  _
                    ByVal Original_CustomerName As String,  _
                    ByVal Original_Licence As String,  _
                    ByVal Original_QYDM As String,  _
                    ByVal Original_LXR As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_Phone As String,  _
                    ByVal Original_Phone1 As String,  _
                    ByVal Original_Phone2 As String,  _
                    ByVal Original_RHSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_JSSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_NSSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_Birthdate As Global.System.Nullable(Of Date),  _
                    ByVal Original_CType As String,  _
                    ByVal Original_Status As String,  _
                    ByVal Original_SSFB As String,  _
                    ByVal Original_Price As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_FKFS As String,  _
                    ByVal Original_YSSJ As String,  _
                    ByVal Original_SerialNumber As String,  _
                    ByVal Original_VehicleName As String,  _
                    ByVal Original_VehicleTypeName As String,  _
                    ByVal Original_CLLB As String,  _
                    ByVal Original_Color As String,  _
                    ByVal Original_CLCQ As String,  _
                    ByVal Original_CCH As String,  _
                    ByVal Original_FDJH As String,  _
                    ByVal Original_CDJSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_NJSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_EJWHSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_EJWHJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_DKSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_DKJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_BBXR As String,  _
                    ByVal Original_SFZH As String,  _
                    ByVal Original_SYXZ As String,  _
                    ByVal Original_BXGS As String,  _
                    ByVal Original_BXDLGS As String,  _
                    ByVal Original_BADH As String,  _
                    ByVal Original_TBJE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SYXBDH As String,  _
                    ByVal Original_STBSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_STBJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_JQXBDH As String,  _
                    ByVal Original_JTBSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_JTBJZSJ As Global.System.Nullable(Of Date),  _
                    ByVal Original_Employee As String,  _
                    ByVal Original_Employee1 As String,  _
                    ByVal Original_Employee2 As String,  _
                    ByVal Original_Phone3 As String,  _
                    ByVal Original_Descri As String,  _
                    ByVal Original_Sex As String,  _
                    ByVal Original_DABH As String,  _
                    ByVal Original_ZL As String,  _
                    ByVal Original_LXFS As String,  _
                    ByVal Original_XQAH As String,  _
                    ByVal Original_XWFW As String,  _
                    ByVal Original_EAMIL As String,  _
                    ByVal Original_QQ As String,  _
                    ByVal Original_XZ As String,  _
                    ByVal Original_WQ As Global.System.Nullable(Of Date),  _
                    ByVal Original_WQJZ As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update( _
                    CustomerNumber, _
                    CustomerName, _
                    Licence, _
                    QYDM, _
                    LXR, _
                    Address, _
                    Phone, _
                    Phone1, _
                    Phone2, _
                    RHSJ, _
                    JSSJ, _
                    NSSJ, _
                    Birthdate, _
                    _CType, _
                    Status, _
                    SSFB, _
                    Price, _
                    FKFS, _
                    YSSJ, _
                    SerialNumber, _
                    VehicleName, _
                    VehicleTypeName, _
                    CLLB, _
                    Color, _
                    CLCQ, _
                    CCH, _
                    FDJH, _
                    CDJSJ, _
                    NJSJ, _
                    EJWHSJ, _
                    EJWHJZSJ, _
                    DKSJ, _
                    DKJZSJ, _
                    BBXR, _
                    SFZH, _
                    SYXZ, _
                    BXGS, _
                    BXDLGS, _
                    BADH, _
                    TBJE, _
                    SYXBDH, _
                    STBSJ, _
                    STBJZSJ, _
                    JQXBDH, _
                    JTBSJ, _
                    JTBJZSJ, _
                    Employee, _
                    Employee1, _
                    Employee2, _
                    Phone3, _
                    Descri, _
                    Sex, _
                    DABH, _
                    ZL, _
                    LXFS, _
                    XQAH, _
                    XWFW, _
                    EAMIL, _
                    QQ, _
                    XZ, _
                    WQ, _
                    WQJZ, _
                    Original_CusID, _
                    Original_CustomerNumber, _
                    Original_CustomerName, _
                    Original_Licence, _
                    Original_QYDM, _
                    Original_LXR, _
                    Original_Address, _
                    Original_Phone, _
                    Original_Phone1, _
                    Original_Phone2, _
                    Original_RHSJ, _
                    Original_JSSJ, _
                    Original_NSSJ, _
                    Original_Birthdate, _
                    Original_CType, _
                    Original_Status, _
                    Original_SSFB, _
                    Original_Price, _
                    Original_FKFS, _
                    Original_YSSJ, _
                    Original_SerialNumber, _
                    Original_VehicleName, _
                    Original_VehicleTypeName, _
                    Original_CLLB, _
                    Original_Color, _
                    Original_CLCQ, _
                    Original_CCH, _
                    Original_FDJH, _
                    Original_CDJSJ, _
                    Original_NJSJ, _
                    Original_EJWHSJ, _
                    Original_EJWHJZSJ, _
                    Original_DKSJ, _
                    Original_DKJZSJ, _
                    Original_BBXR, _
                    Original_SFZH, _
                    Original_SYXZ, _
                    Original_BXGS, _
                    Original_BXDLGS, _
                    Original_BADH, _
                    Original_TBJE, _
                    Original_SYXBDH, _
                    Original_STBSJ, _
                    Original_STBJZSJ, _
                    Original_JQXBDH, _
                    Original_JTBSJ, _
                    Original_JTBJZSJ, _
                    Original_Employee, _
                    Original_Employee1, _
                    Original_Employee2, _
                    Original_Phone3, _
                    Original_Descri, _
                    Original_Sex, _
                    Original_DABH, _
                    Original_ZL, _
                    Original_LXFS, _
                    Original_XQAH, _
                    Original_XWFW, _
                    Original_EAMIL, _
                    Original_QQ, _
                    Original_XZ, _
                    Original_WQ, _
                    Original_WQJZ, _
                    Original_CusID)
        End Function
    End Class
    
End Namespace
