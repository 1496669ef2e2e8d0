Namespace drabeDexDataSet7TableAdapters
    
    Partial Public Class CusTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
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
                    ByVal WQJZ As Global.System.Nullable(Of Date)) As Integer
            If (CustomerNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CustomerNumber,String)
            End If
            If (CustomerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CustomerName,String)
            End If
            If (Licence Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Licence,String)
            End If
            If (QYDM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(QYDM,String)
            End If
            If (LXR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LXR,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Address,String)
            End If
            If (Phone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Phone,String)
            End If
            If (Phone1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Phone1,String)
            End If
            If (Phone2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Phone2,String)
            End If
            If (RHSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RHSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (JSSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(JSSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (NSSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(NSSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Birthdate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Birthdate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (_CType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(_CType,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Status,String)
            End If
            If (SSFB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SSFB,String)
            End If
            If (Price.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Price.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (FKFS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FKFS,String)
            End If
            If (YSSJ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(YSSJ,String)
            End If
            If (SerialNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SerialNumber,String)
            End If
            If (VehicleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(VehicleName,String)
            End If
            If (VehicleTypeName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(VehicleTypeName,String)
            End If
            If (CLLB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CLLB,String)
            End If
            If (Color Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Color,String)
            End If
            If (CLCQ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CLCQ,String)
            End If
            If (CCH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CCH,String)
            End If
            If (FDJH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(FDJH,String)
            End If
            If (CDJSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CDJSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (NJSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(NJSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (EJWHSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(EJWHSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (EJWHJZSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(EJWHJZSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DKSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DKSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DKJZSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DKJZSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BBXR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BBXR,String)
            End If
            If (SFZH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SFZH,String)
            End If
            If (SYXZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SYXZ,String)
            End If
            If (BXGS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BXGS,String)
            End If
            If (BXDLGS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BXDLGS,String)
            End If
            If (BADH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BADH,String)
            End If
            If (TBJE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(TBJE.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SYXBDH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SYXBDH,String)
            End If
            If (STBSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(STBSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (STBJZSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(STBJZSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (JQXBDH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(JQXBDH,String)
            End If
            If (JTBSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(JTBSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (JTBJZSJ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(JTBJZSJ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Employee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Employee,String)
            End If
            If (Employee1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Employee1,String)
            End If
            If (Employee2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Employee2,String)
            End If
            If (Phone3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Phone3,String)
            End If
            If (Descri Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Descri,String)
            End If
            If (Sex Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Sex,String)
            End If
            If (DABH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DABH,String)
            End If
            If (ZL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ZL,String)
            End If
            If (LXFS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(LXFS,String)
            End If
            If (XQAH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(XQAH,String)
            End If
            If (XWFW Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(XWFW,String)
            End If
            If (EAMIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(EAMIL,String)
            End If
            If (QQ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(QQ,String)
            End If
            If (XZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(XZ,String)
            End If
            If (WQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(WQ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (WQJZ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(WQJZ.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
