' Acts as the MDI main window: its menu items and toolbar buttons open child forms, mostly inside
' this window, while the View and Window menus toggle bars and arrange children. On load it shows
' Form2 and puts the date and the user name from LoginForm into the status bar. It then reads that
' user's permission string through GetPo, tests ids 1 to 301 with TestPower, and calls DisableMenu
' for each id the user lacks. PowerS is the state these steps share, so GetPo must finish before
' the test loop runs. Closing asks for confirmation and, when confirmed, also closes LoginForm.
Option Compare Text
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class frmMain
    ''' <summary>
    ''' Permission list for the logged-in user, written by GetPo and read by TestPower. TestPower
    ''' needs a comma before and after every id, such as ",3,9,15,". It stays Nothing until GetPo
    ''' finds a record.
    ''' </summary>
    Dim PowerS As String
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Copies the item's Checked state as it stands at click time; this handler never changes
        ' Checked itself.
        Me.ToolStrip.Visible = Me.ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        Me.StatusStrip1.Visible = Me.StatusBarToolStripMenuItem.Checked
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        ' LayoutMdi arranges only the current MdiChildren. Forms opened below without an MdiParent
        ' are separate windows and are not moved.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
        ' frmCLBT and the other frm names are the project's default form instances, so each click
        ' reuses the open instance rather than creating another. Setting MdiParent before Show
        ' keeps the form inside this window. 会员活动ToolStripMenuItem opens this same form.
        frmCLBT.MdiParent = Me
        frmCLBT.Show()
    End Sub
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        frmHYJS.MdiParent = Me
        frmHYJS.Show()
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        frmXTTX.MdiParent = Me
        frmXTTX.Show()
    End Sub
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        ' This toolbar button and 新增会员ToolStripMenuItem open the same frmCus instance, and
        ' permission 209 disables both.
        frmCus.MdiParent = Me
        frmCus.Show()
    End Sub

    Private Sub 新增会员ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新增会员ToolStripMenuItem.Click
        frmCus.MdiParent = Me
        frmCus.Show()
    End Sub

    Private Sub 会员服务ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员服务ToolStripMenuItem.Click
        ' ToolStripButton2 also opens frmHire, and permission 224 disables both entry points
        ' together.
        frmHire.MdiParent = Me
        frmHire.Show()
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 会员活动ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员活动ToolStripMenuItem.Click
        frmCLBT.MdiParent = Me
        frmCLBT.Show()
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click

        ' frmJSD is reached only from this button, which permission 241 disables.
        frmJSD.MdiParent = Me
        frmJSD.Show()
    End Sub

    Private Sub 保险理赔ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保险理赔ToolStripMenuItem.Click
        frmBXLP.MdiParent = Me
        ' 保险理赔ToolStripMenuItem and 配送安装调试ToolStripMenuItem have no Case in DisableMenu, so they
        ' stay enabled for every user.
        frmBXLP.Show()
    End Sub

    Private Sub 配送安装调试ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 配送安装调试ToolStripMenuItem.Click
        frmPSYH.MdiParent = Me
        frmPSYH.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        frmHire.MdiParent = Me
        frmHire.Show()
    End Sub

    Private Sub 维修保养ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmWXBY.MdiParent = Me
        frmWXBY.Show()
    End Sub

    Private Sub 员工信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 员工信息ToolStripMenuItem.Click
        frmEmployee.MdiParent = Me
        frmEmployee.Show()
    End Sub

    Private Sub 供应商信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商信息ToolStripMenuItem.Click
        frmGYS.MdiParent = Me
        frmGYS.Show()
    End Sub


    Private Sub 部门信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 部门信息ToolStripMenuItem.Click
        frmBM.MdiParent = Me
        frmBM.Show()
    End Sub

    Private Sub 物品信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 物品信息ToolStripMenuItem.Click
        frmHW.MdiParent = Me
        frmHW.Show()
    End Sub

    Private Sub 仓库信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仓库信息ToolStripMenuItem.Click
        ' Unlike most handlers, these lookup forms are shown without an MdiParent. They open as
        ' top-level windows outside the MDI area, so the Window menu layouts and Close All do not
        ' touch them.
        frmCK.Show()
    End Sub

    Private Sub 采购类型ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购类型ToolStripMenuItem.Click
        frmCGLX.Show()
    End Sub

    Private Sub 供应商类型ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商类型ToolStripMenuItem.Click
        frmGYSLX.Show()
    End Sub

    Private Sub 供应商级别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商级别ToolStripMenuItem.Click
        frmGYSDJ.Show()
    End Sub

    Private Sub 供应商来源ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商来源ToolStripMenuItem.Click
        frmGYSLY.Show()
    End Sub

    Private Sub 付款方式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 付款方式ToolStripMenuItem.Click
        frmZFFS.Show()
    End Sub

    Private Sub 会员投诉ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员投诉ToolStripMenuItem.Click
        frmDSPC.MdiParent = Me
        frmDSPC.Show()
    End Sub

    Private Sub 采购申请单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购申请单ToolStripMenuItem.Click
        frmCGSQ.MdiParent = Me
        frmCGSQ.Show()
    End Sub

    Private Sub 采购询价ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购询价ToolStripMenuItem.Click
        frmCGXJ.MdiParent = Me
        frmCGXJ.Show()
    End Sub

    Private Sub 供应商选择ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商选择ToolStripMenuItem.Click
        frmGYSZB.MdiParent = Me
        frmGYSZB.Show()
    End Sub

    Private Sub 采购订单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购订单ToolStripMenuItem.Click
        frmCGDD.MdiParent = Me
        frmCGDD.Show()
    End Sub

    Private Sub 采购合同ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购合同ToolStripMenuItem.Click
        frmCGHT.MdiParent = Me
        frmCGHT.Show()
    End Sub

    Private Sub 采购到货ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购到货ToolStripMenuItem.Click
        frmDHD.MdiParent = Me
        frmDHD.Show()
    End Sub

    Private Sub 采购退货ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购退货ToolStripMenuItem.Click
        frmCGTH.MdiParent = Me
        frmCGTH.Show()
    End Sub

    Private Sub 入库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 入库ToolStripMenuItem.Click
        frmRKD.MdiParent = Me
        frmRKD.Show()
    End Sub

    Private Sub 出库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 出库ToolStripMenuItem.Click
        frmCKD.MdiParent = Me
        frmCKD.Show()
    End Sub

    Private Sub 转库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 转库ToolStripMenuItem.Click
        frmZKD.MdiParent = Me
        frmZKD.Show()
    End Sub

    Private Sub 盘点ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 盘点ToolStripMenuItem.Click
        frmPDD.MdiParent = Me
        frmPDD.Show()
    End Sub

    Private Sub 库存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 库存ToolStripMenuItem.Click
        frmDQKC.MdiParent = Me
        frmDQKC.Show()
    End Sub

    Private Sub 库存警告ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 库存警告ToolStripMenuItem.Click
        frmKCJG.MdiParent = Me
        frmKCJG.Show()
    End Sub

    Private Sub 库存报表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 库存报表ToolStripMenuItem.Click
        frmKCZ.MdiParent = Me
        frmKCZ.Show()
    End Sub

    Private Sub 应付单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 应付单ToolStripMenuItem.Click
        ' Permission 99 disables this menu item and two shortcut pairs on Form2.
        frmYFD.MdiParent = Me
        frmYFD.Show()
    End Sub

    Private Sub 预付单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 预付单ToolStripMenuItem.Click
        frmYuFD.MdiParent = Me
        frmYuFD.Show()
    End Sub

    Private Sub 付款单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 付款单ToolStripMenuItem.Click
        frmFKD.MdiParent = Me
        frmFKD.Show()
    End Sub

    Private Sub 退款单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退款单ToolStripMenuItem.Click
        frmTKD.MdiParent = Me
        frmTKD.Show()
    End Sub

    Private Sub 费用单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 费用单ToolStripMenuItem.Click
        frmFYD.MdiParent = Me
        frmFYD.Show()
    End Sub

    Private Sub 收入单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 收入单ToolStripMenuItem.Click
        frmSRD.MdiParent = Me
        frmSRD.Show()
    End Sub

    Private Sub 直接入账ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 直接入账ToolStripMenuItem.Click
        frmZJRZ.MdiParent = Me
        frmZJRZ.Show()
    End Sub

    Private Sub 户间转账ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 户间转账ToolStripMenuItem.Click
        frmZJZZ.MdiParent = Me
        frmZJZZ.Show()
    End Sub

    Private Sub 现金银行ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 现金银行ToolStripMenuItem.Click
        frmZHMX.MdiParent = Me
        frmZHMX.Show()
    End Sub

    Private Sub 充值记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 充值记录ToolStripMenuItem.Click
        frmCZJL.MdiParent = Me
        frmCZJL.Show()
    End Sub

    Private Sub 预存付款ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 预存付款ToolStripMenuItem.Click
        frmZHZFJL.MdiParent = Me
        frmZHZFJL.Show()
    End Sub

    Private Sub 消费记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 消费记录ToolStripMenuItem.Click
        frmXFJL.MdiParent = Me
        frmXFJL.Show()
    End Sub

    Private Sub 产品设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 产品设置ToolStripMenuItem.Click
        frmWPWH.MdiParent = Me
        frmWPWH.Show()
    End Sub

    Private Sub 会员类别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员类别ToolStripMenuItem.Click
        ' 会员类别ToolStripMenuItem and 服务内容ToolStripMenuItem are not handled by DisableMenu and stay
        ' enabled for every user.
        frmHYLX.MdiParent = Me
        frmHYLX.Show()
    End Sub

    Private Sub 服务内容ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 服务内容ToolStripMenuItem.Click
        frmFWNR.MdiParent = Me
        frmFWNR.Show()
    End Sub


    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        ' frmAbout, frmPower and frmPassword also open as top-level windows rather than as MDI
        ' children.
        frmAbout.Show()
    End Sub


    Private Sub 权限设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 权限设置ToolStripMenuItem.Click
        ' Permission 182 disables this menu item, so a user without that id cannot reach frmPower
        ' from here.
        frmPower.Show()
    End Sub

    Private Sub 修改密码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 修改密码ToolStripMenuItem.Click
        frmPassword.Show()

    End Sub
    ''' <summary>
    ''' Runs for every close request on this window, including ToolStripButton6, which calls
    ''' Me.Close. Answering No cancels the close. Answering Yes closes LoginForm and disposes this
    ''' form.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If MsgBox("您是否确定退出系统？", MsgBoxStyle.YesNo, "提示") = MsgBoxResult.No Then
                ' Leaving right after setting Cancel skips LoginForm.Close and Dispose, so both
                ' windows stay as they were.
                e.Cancel = True
                Exit Sub
            End If
            LoginForm.Close()
            Me.Dispose()

        Catch dbError As System.Data.DBConcurrencyException
            MsgBox(dbError.Message, MsgBoxStyle.Exclamation, "提示")
        Catch generalError As Exception
            MsgBox(generalError.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' DisableMenu changes the picture boxes and labels of this same Form2 instance. Showing it
        ' here means the user sees those controls in their final enabled or disabled state.
        Form2.MdiParent = Me
        Form2.Show()

        ' Today is a Date and is turned into text in the current culture's date format.
        ToolStripStatusLabel2.Text = Today
        ToolStripStatusLabel2.Text = Today
        ' This status bar text also serves as the user name passed to GetPo, so the value of
        ' LoginForm.Label1 at this point decides which permissions are loaded.
        ToolStripStatusLabel5.Text = LoginForm.Label1.Text
        GetPo(ToolStripStatusLabel5.Text)
        ' GetPo must have set PowerS before this loop, or every id tests False. Only ids with a
        ' Case in DisableMenu change anything. For example, with PowerS = ",3,27," ids 3 and 27
        ' keep their controls enabled, while every other listed Case, such as 9, disables its
        ' controls.
        For i = 1 To 301
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next i


    End Sub

    ''' <summary>
    ''' Wraps the id in commas before searching, so id 3 matches ",3," but not the 3 inside ",33,".
    ''' This is why PowerS needs a leading and a trailing comma; without them the first or last id
    ''' would not be found. InStr treats a Nothing PowerS as empty and returns 0, so a user with no
    ''' record fails every test.
    ''' </summary>
    Function TestPower(ByVal PowerId As Integer) As Boolean
        If InStr(1, PowerS, "," & PowerId & ",") > 0 Then Return True Else Return False
    End Function
    ''' <summary>
    ''' Gets a Collection from eCommDBCall.GetPowerS for the given user name and reads each item as
    ''' an Employee. Every item overwrites PowerS, so when several records come back the last one
    ''' wins. An empty collection leaves PowerS at its previous value.
    ''' </summary>
    Sub GetPo(ByVal sUserN As String)

        Dim args As New eCommDBCall
        Dim empCollection As Collection
        Dim emp As Employee = Nothing
        empCollection = args.GetPowerS(sUserN)

        For Each emp In empCollection
                    PowerS = emp.Powers
        Next

    End Sub
    ''' <summary>
    ''' Maps one permission id to the controls it guards: the main menu item, sometimes a toolbar
    ''' button, and the matching PictureBox and Label on Form2. Ids without a Case do nothing. Some
    ''' controls appear under more than one id: PrintToolStripButton under 111, 123 and 274, and
    ''' PrintPreviewToolStripButton under 105, 229 and 272. Nothing here re-enables a control, so
    ''' lacking any one of those ids is enough to disable it.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            ' In this first block the ids step by 6 (3, 9, 15 up to 123). The numbers in between
            ' have no Case, so granting or removing them changes nothing on these screens.
            Case 3
                采购申请单ToolStripMenuItem.Enabled = False
                Form2.PictureBox1.Enabled = False
                Form2.Label1.Enabled = False
            Case 9
                采购询价ToolStripMenuItem.Enabled = False
                Form2.PictureBox3.Enabled = False
                Form2.Label2.Enabled = False
            Case 15
                供应商选择ToolStripMenuItem.Enabled = False
                Form2.PictureBox108.Enabled = False
                Form2.Label53.Enabled = False
            Case 21
                采购合同ToolStripMenuItem.Enabled = False
                Form2.PictureBox19.Enabled = False
                Form2.Label10.Enabled = False
            Case 27
                采购订单ToolStripMenuItem.Enabled = False
                Form2.PictureBox5.Enabled = False
                Form2.Label3.Enabled = False
            Case 33
                采购到货ToolStripMenuItem.Enabled = False
                Form2.PictureBox7.Enabled = False
                Form2.Label4.Enabled = False
            Case 39
                采购退货ToolStripMenuItem.Enabled = False
                Form2.PictureBox9.Enabled = False
                Form2.Label5.Enabled = False

            Case 45
                入库ToolStripMenuItem.Enabled = False
                Form2.PictureBox25.Enabled = False
                Form2.Label13.Enabled = False
            Case 51
                出库ToolStripMenuItem.Enabled = False
                Form2.PictureBox27.Enabled = False
                Form2.Label14.Enabled = False
            Case 57
                转库ToolStripMenuItem.Enabled = False
                Form2.PictureBox31.Enabled = False
                Form2.Label16.Enabled = False
            Case 63
                盘点ToolStripMenuItem.Enabled = False
                Form2.PictureBox33.Enabled = False
                Form2.Label17.Enabled = False
            Case 69
                库存ToolStripMenuItem.Enabled = False
                Form2.PictureBox29.Enabled = False
                Form2.Label15.Enabled = False
            ' Some ids disable two Form2 shortcut pairs. Id 75 turns off both PictureBox37/Label19
            ' and PictureBox23/Label12.
            Case 75
                库存报表ToolStripMenuItem.Enabled = False
                Form2.PictureBox37.Enabled = False
                Form2.Label19.Enabled = False
                Form2.PictureBox23.Enabled = False
                Form2.Label12.Enabled = False
            Case 81
                费用单ToolStripMenuItem.Enabled = False
                Form2.PictureBox43.Enabled = False
                Form2.Label22.Enabled = False
            Case 87
                收入单ToolStripMenuItem.Enabled = False
                Form2.PictureBox45.Enabled = False
                Form2.Label23.Enabled = False
            Case 93
                预付单ToolStripMenuItem.Enabled = False
                Form2.PictureBox47.Enabled = False
                Form2.Label24.Enabled = False
                Form2.PictureBox17.Enabled = False
                Form2.Label9.Enabled = False
            Case 99
                应付单ToolStripMenuItem.Enabled = False
                Form2.PictureBox49.Enabled = False
                Form2.Label25.Enabled = False
                Form2.PictureBox13.Enabled = False
                Form2.Label7.Enabled = False
            Case 105
                付款单ToolStripMenuItem.Enabled = False
                PrintPreviewToolStripButton.Enabled = False
                Form2.PictureBox51.Enabled = False
                Form2.Label26.Enabled = False
                Form2.PictureBox15.Enabled = False
                Form2.Label8.Enabled = False
            Case 111
                户间转账ToolStripMenuItem.Enabled = False
                PrintToolStripButton.Enabled = False
                Form2.PictureBox55.Enabled = False
                Form2.Label28.Enabled = False
            Case 117
                直接入账ToolStripMenuItem.Enabled = False
                Form2.PictureBox53.Enabled = False
                Form2.Label27.Enabled = False
            Case 123
                现金银行ToolStripMenuItem.Enabled = False
                PrintToolStripButton.Enabled = False
                Form2.PictureBox41.Enabled = False
                Form2.Label21.Enabled = False
            ' From here through 146 the ids touch only Form2 controls and leave every main menu
            ' item enabled.
            Case 129
                Form2.PictureBox59.Enabled = False
                Form2.Label30.Enabled = False
            Case 133
                Form2.PictureBox79.Enabled = False
                Form2.Label54.Enabled = False
            Case 134
                Form2.PictureBox81.Enabled = False
                Form2.Label55.Enabled = False
            Case 135
                Form2.PictureBox89.Enabled = False
                Form2.Label59.Enabled = False
            Case 136
                Form2.PictureBox105.Enabled = False
                Form2.Label67.Enabled = False
            Case 137
                Form2.PictureBox101.Enabled = False
                Form2.Label65.Enabled = False
            Case 138
                Form2.PictureBox103.Enabled = False
                Form2.Label62.Enabled = False
            Case 139
                Form2.PictureBox97.Enabled = False
                Form2.Label63.Enabled = False
            Case 140
                Form2.PictureBox114.Enabled = False
                Form2.Label73.Enabled = False
            Case 141
                Form2.PictureBox112.Enabled = False
                Form2.Label71.Enabled = False
            ' This is the same pair as Case 140, so it is disabled when either id is missing.
            Case 142
                Form2.PictureBox114.Enabled = False
                Form2.Label73.Enabled = False
            Case 143
                Form2.PictureBox99.Enabled = False
                Form2.Label64.Enabled = False
            Case 144
                Form2.PictureBox111.Enabled = False
                Form2.Label68.Enabled = False
            Case 145
                Form2.PictureBox91.Enabled = False
                Form2.Label60.Enabled = False
            Case 146
                Form2.PictureBox93.Enabled = False
                Form2.Label61.Enabled = False
            ' From 149 on the ids are not evenly spaced, and each listed value is matched exactly.
            Case 149
                员工信息ToolStripMenuItem.Enabled = False
                Form2.PictureBox72.Enabled = False
                Form2.Label35.Enabled = False
            Case 154
                供应商信息ToolStripMenuItem.Enabled = False
                Form2.PictureBox74.Enabled = False
                Form2.Label36.Enabled = False
            Case 159
                Form2.PictureBox90.Enabled = False
                Form2.Label43.Enabled = False
            Case 164
                部门信息ToolStripMenuItem.Enabled = False
                Form2.PictureBox76.Enabled = False
                Form2.Label37.Enabled = False
            Case 169
                物品信息ToolStripMenuItem.Enabled = False
                Form2.PictureBox78.Enabled = False
                Form2.Label38.Enabled = False
                Form2.PictureBox39.Enabled = False
                Form2.Label20.Enabled = False
            Case 172
                仓库信息ToolStripMenuItem.Enabled = False
                Form2.PictureBox80.Enabled = False
                Form2.Label39.Enabled = False
            Case 173
                Form2.PictureBox153.Enabled = False
                Form2.Label99.Enabled = False
            Case 174
                供应商类型ToolStripMenuItem.Enabled = False
                Form2.PictureBox92.Enabled = False
                Form2.Label45.Enabled = False
            Case 175
                供应商级别ToolStripMenuItem.Enabled = False
                Form2.PictureBox94.Enabled = False
                Form2.Label46.Enabled = False
            Case 176
                供应商来源ToolStripMenuItem.Enabled = False
                Form2.PictureBox96.Enabled = False
                Form2.Label47.Enabled = False
            Case 177
                采购类型ToolStripMenuItem.Enabled = False
                Form2.PictureBox84.Enabled = False
                Form2.Label41.Enabled = False
            Case 178
                Form2.PictureBox86.Enabled = False
                Form2.Label42.Enabled = False
            Case 179
                Form2.PictureBox88.Enabled = False
                Form2.Label44.Enabled = False
            Case 180
                付款方式ToolStripMenuItem.Enabled = False
                Form2.PictureBox82.Enabled = False
                Form2.Label40.Enabled = False
            Case 182
                权限设置ToolStripMenuItem.Enabled = False
                Form2.PictureBox102.Enabled = False
                Form2.Label50.Enabled = False
            Case 185
                退款单ToolStripMenuItem.Enabled = False
                Form2.PictureBox155.Enabled = False
                Form2.Label101.Enabled = False
            Case 189
                Form2.PictureBox147.Enabled = False
                Form2.Label93.Enabled = False
            Case 190
                产品设置ToolStripMenuItem.Enabled = False
                Form2.PictureBox145.Enabled = False
                Form2.Label91.Enabled = False
            Case 191
                Form2.PictureBox70.Enabled = False
                Form2.Label51.Enabled = False
            Case 192
                Form2.PictureBox67.Enabled = False
                Form2.Label34.Enabled = False
            Case 193
                Form2.PictureBox44.Enabled = False
                Form2.Label31.Enabled = False
            Case 194
                Form2.PictureBox122.Enabled = False
                Form2.Label86.Enabled = False
            Case 209
                新增会员ToolStripMenuItem.Enabled = False
                NewToolStripButton.Enabled = False
                Form2.PictureBox131.Enabled = False
                Form2.Label79.Enabled = False
            Case 214
                Form2.PictureBox140.Enabled = False
                Form2.Label85.Enabled = False
            Case 219
                会员投诉ToolStripMenuItem.Enabled = False
                Form2.PictureBox124.Enabled = False
                Form2.Label77.Enabled = False
            Case 224
                会员服务ToolStripMenuItem.Enabled = False
                Form2.PictureBox158.Enabled = False
                Form2.Label102.Enabled = False
                ToolStripButton2.Enabled = False
            ' PrintPreviewToolStripButton opens frmCLBT, the same form as 会员活动ToolStripMenuItem,
            ' so this id turns both off together.
            Case 229
                PrintPreviewToolStripButton.Enabled = False
                会员活动ToolStripMenuItem.Enabled = False
                Form2.PictureBox172.Enabled = False
                Form2.Label108.Enabled = False
            ' ToolStripButton5 opens frmDSPC, the same form as 会员投诉ToolStripMenuItem. Case 219
            ' also disables that menu item, and Case 277 also disables ToolStripButton5.
            Case 235
                ToolStripButton5.Enabled = False
                会员投诉ToolStripMenuItem.Enabled = False
                Form2.PictureBox168.Enabled = False
                Form2.Label107.Enabled = False

            Case 241
                SaveToolStripButton.Enabled = False
                Form2.PictureBox137.Enabled = False
                Form2.Label83.Enabled = False
            Case 247
                会员积分ToolStripMenuItem.Enabled = False

                Form2.PictureBox193.Enabled = False
                Form2.Label120.Enabled = False
            Case 252
                Form2.PictureBox104.Enabled = False
                Form2.Label48.Enabled = False
            ' This is the same PictureBox88/Label44 pair as Case 179, so the pair is disabled when
            ' either id is missing.
            Case 255
                Form2.PictureBox88.Enabled = False
                Form2.Label44.Enabled = False
            Case 259
                ToolStripButton3.Enabled = False
                Form2.PictureBox165.Enabled = False
                Form2.Label105.Enabled = False
            Case 264
                Form2.PictureBox152.Enabled = False
                Form2.Label98.Enabled = False

            Case 269
                Form2.PictureBox151.Enabled = False
                Form2.Label97.Enabled = False

            Case 272
                PrintPreviewToolStripButton.Enabled = False
                Form2.PictureBox136.Enabled = False
                Form2.Label87.Enabled = False
            Case 273
                充值记录ToolStripMenuItem.Enabled = False
                Form2.PictureBox57.Enabled = False
                Form2.Label29.Enabled = False
            Case 274
                PrintToolStripButton.Enabled = False
                Form2.PictureBox150.Enabled = False
                Form2.Label96.Enabled = False
            ' One id disables two menu items and two Form2 pairs. One of those pairs,
            ' PictureBox59/Label30, is also covered by Case 129.
            Case 275
                预存付款ToolStripMenuItem.Enabled = False
                消费记录ToolStripMenuItem.Enabled = False
                Form2.PictureBox154.Enabled = False
                Form2.Label100.Enabled = False
                Form2.PictureBox59.Enabled = False
                Form2.Label30.Enabled = False
            Case 276
                会员积分ToolStripMenuItem.Enabled = False
                Form2.PictureBox149.Enabled = False
                Form2.Label95.Enabled = False
            Case 277
                ToolStripButton5.Enabled = False
                Form2.PictureBox148.Enabled = False
                Form2.Label94.Enabled = False
            Case 282
                Form2.PictureBox117.Enabled = False
                Form2.Label74.Enabled = False
            Case 286
                Form2.PictureBox160.Enabled = False
                Form2.Label103.Enabled = False


        End Select

    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Goes through Me.Close, so the confirmation in frmMain_FormClosing still applies.
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Opens the same frmDSPC instance as 会员投诉ToolStripMenuItem. Permissions 235 and 277
        ' disable this button.
        frmDSPC.MdiParent = Me
        frmDSPC.Show()
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' frmHireEnd is shared with 会员积分ToolStripMenuItem, and permission 259 disables this
        ' button.
        frmHireEnd.MdiParent = Me
        frmHireEnd.Show()
    End Sub

    Private Sub 零售单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 零售单ToolStripMenuItem.Click
        ' 零售单ToolStripMenuItem has no Case in DisableMenu, so it stays enabled for every user.
        frmLSD.MdiParent = Me
        frmLSD.Show()
    End Sub

    Private Sub 会员积分ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员积分ToolStripMenuItem.Click
        ' Permissions 247 and 276 each disable this menu item, so it is enabled only when the user
        ' holds both.
        frmHireEnd.MdiParent = Me
        frmHireEnd.Show()
    End Sub

End Class
