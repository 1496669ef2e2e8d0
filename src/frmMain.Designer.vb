<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.业务功能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新增会员ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.会员服务ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.会员活动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.会员投诉ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.会员积分ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.配送安装调试ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保险理赔ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.业务设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.员工信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.供应商信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.部门信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.物品信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.仓库信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.采购类型ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.供应商类型ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.供应商级别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.供应商来源ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.付款方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.采购管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.采购申请单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.采购询价ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.供应商选择ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.采购订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.采购合同ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.采购到货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.采购退货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.仓库管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.入库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.出库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.转库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.盘点ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.库存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.库存警告ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.库存报表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.零售管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.零售单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.零售退货单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.财务管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.应付单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.预付单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.付款单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.退款单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.费用单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.收入单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.直接入账ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.户间转账ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.现金银行ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.充值记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.预存付款ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.消费记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.报表汇总ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.系统管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.产品设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.会员类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.服务内容ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.数据库备份还原ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.权限设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.修改密码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.业务功能ToolStripMenuItem, Me.业务设置ToolStripMenuItem, Me.采购管理ToolStripMenuItem, Me.仓库管理ToolStripMenuItem, Me.零售管理ToolStripMenuItem, Me.财务管理ToolStripMenuItem, Me.报表汇总ToolStripMenuItem, Me.系统管理ToolStripMenuItem, Me.ToolStripMenuItem1, Me.WindowsMenu, Me.ViewMenu, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(938, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '业务功能ToolStripMenuItem
        '
        Me.业务功能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新增会员ToolStripMenuItem, Me.会员服务ToolStripMenuItem, Me.会员活动ToolStripMenuItem, Me.会员投诉ToolStripMenuItem, Me.ToolStripSeparator16, Me.会员积分ToolStripMenuItem, Me.配送安装调试ToolStripMenuItem, Me.保险理赔ToolStripMenuItem})
        Me.业务功能ToolStripMenuItem.Name = "业务功能ToolStripMenuItem"
        Me.业务功能ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.业务功能ToolStripMenuItem.Text = "业务功能"
        '
        '新增会员ToolStripMenuItem
        '
        Me.新增会员ToolStripMenuItem.Image = My.Resources.Resources.eConference
        Me.新增会员ToolStripMenuItem.Name = "新增会员ToolStripMenuItem"
        Me.新增会员ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.新增会员ToolStripMenuItem.Text = "新增客户"
        '
        '会员服务ToolStripMenuItem
        '
        Me.会员服务ToolStripMenuItem.Image = My.Resources.Resources.Users
        Me.会员服务ToolStripMenuItem.Name = "会员服务ToolStripMenuItem"
        Me.会员服务ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.会员服务ToolStripMenuItem.Text = "租赁管理"
        '
        '会员活动ToolStripMenuItem
        '
        Me.会员活动ToolStripMenuItem.Image = My.Resources.Resources.TextTemplate
        Me.会员活动ToolStripMenuItem.Name = "会员活动ToolStripMenuItem"
        Me.会员活动ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.会员活动ToolStripMenuItem.Text = "材料报停"
        '
        '会员投诉ToolStripMenuItem
        '
        Me.会员投诉ToolStripMenuItem.Image = My.Resources.Resources.System_Stuff
        Me.会员投诉ToolStripMenuItem.Name = "会员投诉ToolStripMenuItem"
        Me.会员投诉ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.会员投诉ToolStripMenuItem.Text = "丢失赔偿"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(121, 6)
        '
        '会员积分ToolStripMenuItem
        '
        Me.会员积分ToolStripMenuItem.Image = My.Resources.Resources._71
        Me.会员积分ToolStripMenuItem.Name = "会员积分ToolStripMenuItem"
        Me.会员积分ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.会员积分ToolStripMenuItem.Text = "合同完成"
        '
        '配送安装调试ToolStripMenuItem
        '
        Me.配送安装调试ToolStripMenuItem.Name = "配送安装调试ToolStripMenuItem"
        Me.配送安装调试ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.配送安装调试ToolStripMenuItem.Text = "配送安装调试"
        '
        '保险理赔ToolStripMenuItem
        '
        Me.保险理赔ToolStripMenuItem.Name = "保险理赔ToolStripMenuItem"
        Me.保险理赔ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.保险理赔ToolStripMenuItem.Text = "保险理赔"
        '
        '业务设置ToolStripMenuItem
        '
        Me.业务设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.员工信息ToolStripMenuItem, Me.供应商信息ToolStripMenuItem, Me.部门信息ToolStripMenuItem, Me.ToolStripSeparator7, Me.物品信息ToolStripMenuItem, Me.仓库信息ToolStripMenuItem, Me.采购类型ToolStripMenuItem, Me.供应商类型ToolStripMenuItem, Me.供应商级别ToolStripMenuItem, Me.供应商来源ToolStripMenuItem, Me.付款方式ToolStripMenuItem})
        Me.业务设置ToolStripMenuItem.Name = "业务设置ToolStripMenuItem"
        Me.业务设置ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.业务设置ToolStripMenuItem.Text = "基础信息"
        '
        '员工信息ToolStripMenuItem
        '
        Me.员工信息ToolStripMenuItem.Image = My.Resources.Resources.eConversation
        Me.员工信息ToolStripMenuItem.Name = "员工信息ToolStripMenuItem"
        Me.员工信息ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.员工信息ToolStripMenuItem.Text = "员工信息"
        '
        '供应商信息ToolStripMenuItem
        '
        Me.供应商信息ToolStripMenuItem.Image = My.Resources.Resources.eShoppers
        Me.供应商信息ToolStripMenuItem.Name = "供应商信息ToolStripMenuItem"
        Me.供应商信息ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.供应商信息ToolStripMenuItem.Text = "供应商信息"
        '
        '部门信息ToolStripMenuItem
        '
        Me.部门信息ToolStripMenuItem.Image = My.Resources.Resources.Newsstand
        Me.部门信息ToolStripMenuItem.Name = "部门信息ToolStripMenuItem"
        Me.部门信息ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.部门信息ToolStripMenuItem.Text = "部门信息"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(133, 6)
        '
        '物品信息ToolStripMenuItem
        '
        Me.物品信息ToolStripMenuItem.Image = My.Resources.Resources.Construction
        Me.物品信息ToolStripMenuItem.Name = "物品信息ToolStripMenuItem"
        Me.物品信息ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.物品信息ToolStripMenuItem.Text = "物品信息"
        '
        '仓库信息ToolStripMenuItem
        '
        Me.仓库信息ToolStripMenuItem.Image = My.Resources.Resources.Home
        Me.仓库信息ToolStripMenuItem.Name = "仓库信息ToolStripMenuItem"
        Me.仓库信息ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.仓库信息ToolStripMenuItem.Text = "仓库信息"
        '
        '采购类型ToolStripMenuItem
        '
        Me.采购类型ToolStripMenuItem.Image = My.Resources.Resources.Video_Stack
        Me.采购类型ToolStripMenuItem.Name = "采购类型ToolStripMenuItem"
        Me.采购类型ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.采购类型ToolStripMenuItem.Text = "采购类型"
        '
        '供应商类型ToolStripMenuItem
        '
        Me.供应商类型ToolStripMenuItem.Image = My.Resources.Resources.French_Metro_ticket
        Me.供应商类型ToolStripMenuItem.Name = "供应商类型ToolStripMenuItem"
        Me.供应商类型ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.供应商类型ToolStripMenuItem.Text = "供应商类型"
        '
        '供应商级别ToolStripMenuItem
        '
        Me.供应商级别ToolStripMenuItem.Image = My.Resources.Resources.Sites1
        Me.供应商级别ToolStripMenuItem.Name = "供应商级别ToolStripMenuItem"
        Me.供应商级别ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.供应商级别ToolStripMenuItem.Text = "供应商级别"
        '
        '供应商来源ToolStripMenuItem
        '
        Me.供应商来源ToolStripMenuItem.Image = My.Resources.Resources.eForum
        Me.供应商来源ToolStripMenuItem.Name = "供应商来源ToolStripMenuItem"
        Me.供应商来源ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.供应商来源ToolStripMenuItem.Text = "供应商来源"
        '
        '付款方式ToolStripMenuItem
        '
        Me.付款方式ToolStripMenuItem.Image = My.Resources.Resources.eLetters
        Me.付款方式ToolStripMenuItem.Name = "付款方式ToolStripMenuItem"
        Me.付款方式ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.付款方式ToolStripMenuItem.Text = "付款方式"
        '
        '采购管理ToolStripMenuItem
        '
        Me.采购管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.采购申请单ToolStripMenuItem, Me.采购询价ToolStripMenuItem, Me.供应商选择ToolStripMenuItem, Me.ToolStripSeparator8, Me.采购订单ToolStripMenuItem, Me.采购合同ToolStripMenuItem, Me.ToolStripSeparator9, Me.采购到货ToolStripMenuItem, Me.采购退货ToolStripMenuItem})
        Me.采购管理ToolStripMenuItem.Name = "采购管理ToolStripMenuItem"
        Me.采购管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.采购管理ToolStripMenuItem.Text = "采购管理"
        '
        '采购申请单ToolStripMenuItem
        '
        Me.采购申请单ToolStripMenuItem.Image = My.Resources.Resources.eFolder_blue
        Me.采购申请单ToolStripMenuItem.Name = "采购申请单ToolStripMenuItem"
        Me.采购申请单ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.采购申请单ToolStripMenuItem.Text = "采购申请单"
        '
        '采购询价ToolStripMenuItem
        '
        Me.采购询价ToolStripMenuItem.Image = My.Resources.Resources.eNet_Folder
        Me.采购询价ToolStripMenuItem.Name = "采购询价ToolStripMenuItem"
        Me.采购询价ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.采购询价ToolStripMenuItem.Text = "采购询价"
        '
        '供应商选择ToolStripMenuItem
        '
        Me.供应商选择ToolStripMenuItem.Image = My.Resources.Resources.eFiles
        Me.供应商选择ToolStripMenuItem.Name = "供应商选择ToolStripMenuItem"
        Me.供应商选择ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.供应商选择ToolStripMenuItem.Text = "供应商选择"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(133, 6)
        '
        '采购订单ToolStripMenuItem
        '
        Me.采购订单ToolStripMenuItem.Image = My.Resources.Resources.PlannerAddress_Book
        Me.采购订单ToolStripMenuItem.Name = "采购订单ToolStripMenuItem"
        Me.采购订单ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.采购订单ToolStripMenuItem.Text = "采购订单"
        '
        '采购合同ToolStripMenuItem
        '
        Me.采购合同ToolStripMenuItem.Image = My.Resources.Resources.eSystem_Folder_32
        Me.采购合同ToolStripMenuItem.Name = "采购合同ToolStripMenuItem"
        Me.采购合同ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.采购合同ToolStripMenuItem.Text = "采购合同"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(133, 6)
        '
        '采购到货ToolStripMenuItem
        '
        Me.采购到货ToolStripMenuItem.Image = My.Resources.Resources._71
        Me.采购到货ToolStripMenuItem.Name = "采购到货ToolStripMenuItem"
        Me.采购到货ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.采购到货ToolStripMenuItem.Text = "采购到货"
        '
        '采购退货ToolStripMenuItem
        '
        Me.采购退货ToolStripMenuItem.Image = My.Resources.Resources._61
        Me.采购退货ToolStripMenuItem.Name = "采购退货ToolStripMenuItem"
        Me.采购退货ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.采购退货ToolStripMenuItem.Text = "采购退货"
        '
        '仓库管理ToolStripMenuItem
        '
        Me.仓库管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.入库ToolStripMenuItem, Me.出库ToolStripMenuItem, Me.转库ToolStripMenuItem, Me.盘点ToolStripMenuItem, Me.ToolStripSeparator10, Me.库存ToolStripMenuItem, Me.ToolStripSeparator11, Me.库存警告ToolStripMenuItem, Me.库存报表ToolStripMenuItem})
        Me.仓库管理ToolStripMenuItem.Name = "仓库管理ToolStripMenuItem"
        Me.仓库管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.仓库管理ToolStripMenuItem.Text = "仓库管理"
        '
        '入库ToolStripMenuItem
        '
        Me.入库ToolStripMenuItem.Image = My.Resources.Resources.Compose_Mail
        Me.入库ToolStripMenuItem.Name = "入库ToolStripMenuItem"
        Me.入库ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.入库ToolStripMenuItem.Text = "入库"
        '
        '出库ToolStripMenuItem
        '
        Me.出库ToolStripMenuItem.Image = My.Resources.Resources.Moving_Van
        Me.出库ToolStripMenuItem.Name = "出库ToolStripMenuItem"
        Me.出库ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.出库ToolStripMenuItem.Text = "出库"
        '
        '转库ToolStripMenuItem
        '
        Me.转库ToolStripMenuItem.Image = My.Resources.Resources.New_Text_Doc
        Me.转库ToolStripMenuItem.Name = "转库ToolStripMenuItem"
        Me.转库ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.转库ToolStripMenuItem.Text = "转库"
        '
        '盘点ToolStripMenuItem
        '
        Me.盘点ToolStripMenuItem.Image = My.Resources.Resources.Burn
        Me.盘点ToolStripMenuItem.Name = "盘点ToolStripMenuItem"
        Me.盘点ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.盘点ToolStripMenuItem.Text = "盘点"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(121, 6)
        '
        '库存ToolStripMenuItem
        '
        Me.库存ToolStripMenuItem.Image = My.Resources.Resources.eMail_Center
        Me.库存ToolStripMenuItem.Name = "库存ToolStripMenuItem"
        Me.库存ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.库存ToolStripMenuItem.Text = "库存"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(121, 6)
        '
        '库存警告ToolStripMenuItem
        '
        Me.库存警告ToolStripMenuItem.Image = My.Resources.Resources.alarm_clock
        Me.库存警告ToolStripMenuItem.Name = "库存警告ToolStripMenuItem"
        Me.库存警告ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.库存警告ToolStripMenuItem.Text = "库存警告"
        '
        '库存报表ToolStripMenuItem
        '
        Me.库存报表ToolStripMenuItem.Image = My.Resources.Resources.Bulletin_Board
        Me.库存报表ToolStripMenuItem.Name = "库存报表ToolStripMenuItem"
        Me.库存报表ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.库存报表ToolStripMenuItem.Text = "库存报表"
        '
        '零售管理ToolStripMenuItem
        '
        Me.零售管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.零售单ToolStripMenuItem, Me.零售退货单ToolStripMenuItem})
        Me.零售管理ToolStripMenuItem.Name = "零售管理ToolStripMenuItem"
        Me.零售管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.零售管理ToolStripMenuItem.Text = "销售管理"
        '
        '零售单ToolStripMenuItem
        '
        Me.零售单ToolStripMenuItem.Name = "零售单ToolStripMenuItem"
        Me.零售单ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.零售单ToolStripMenuItem.Text = "销售单"
        '
        '零售退货单ToolStripMenuItem
        '
        Me.零售退货单ToolStripMenuItem.Name = "零售退货单ToolStripMenuItem"
        Me.零售退货单ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.零售退货单ToolStripMenuItem.Text = "销售退货单"
        '
        '财务管理ToolStripMenuItem
        '
        Me.财务管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.应付单ToolStripMenuItem, Me.预付单ToolStripMenuItem, Me.付款单ToolStripMenuItem, Me.退款单ToolStripMenuItem, Me.ToolStripSeparator12, Me.费用单ToolStripMenuItem, Me.收入单ToolStripMenuItem, Me.ToolStripSeparator13, Me.直接入账ToolStripMenuItem, Me.户间转账ToolStripMenuItem, Me.现金银行ToolStripMenuItem, Me.ToolStripSeparator15, Me.充值记录ToolStripMenuItem, Me.预存付款ToolStripMenuItem, Me.消费记录ToolStripMenuItem})
        Me.财务管理ToolStripMenuItem.Name = "财务管理ToolStripMenuItem"
        Me.财务管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.财务管理ToolStripMenuItem.Text = "财务管理"
        '
        '应付单ToolStripMenuItem
        '
        Me.应付单ToolStripMenuItem.Image = My.Resources.Resources.Applications
        Me.应付单ToolStripMenuItem.Name = "应付单ToolStripMenuItem"
        Me.应付单ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.应付单ToolStripMenuItem.Text = "应付单"
        '
        '预付单ToolStripMenuItem
        '
        Me.预付单ToolStripMenuItem.Image = My.Resources.Resources.Library
        Me.预付单ToolStripMenuItem.Name = "预付单ToolStripMenuItem"
        Me.预付单ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.预付单ToolStripMenuItem.Text = "预付单"
        '
        '付款单ToolStripMenuItem
        '
        Me.付款单ToolStripMenuItem.Image = My.Resources.Resources.eLetters
        Me.付款单ToolStripMenuItem.Name = "付款单ToolStripMenuItem"
        Me.付款单ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.付款单ToolStripMenuItem.Text = "付款单"
        '
        '退款单ToolStripMenuItem
        '
        Me.退款单ToolStripMenuItem.Image = My.Resources.Resources.eCredit_Card
        Me.退款单ToolStripMenuItem.Name = "退款单ToolStripMenuItem"
        Me.退款单ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.退款单ToolStripMenuItem.Text = "退款单"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(121, 6)
        '
        '费用单ToolStripMenuItem
        '
        Me.费用单ToolStripMenuItem.Image = My.Resources.Resources.Documents
        Me.费用单ToolStripMenuItem.Name = "费用单ToolStripMenuItem"
        Me.费用单ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.费用单ToolStripMenuItem.Text = "费用单"
        '
        '收入单ToolStripMenuItem
        '
        Me.收入单ToolStripMenuItem.Image = My.Resources.Resources.eMail
        Me.收入单ToolStripMenuItem.Name = "收入单ToolStripMenuItem"
        Me.收入单ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.收入单ToolStripMenuItem.Text = "收入单"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(121, 6)
        '
        '直接入账ToolStripMenuItem
        '
        Me.直接入账ToolStripMenuItem.Image = My.Resources.Resources.eCash
        Me.直接入账ToolStripMenuItem.Name = "直接入账ToolStripMenuItem"
        Me.直接入账ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.直接入账ToolStripMenuItem.Text = "直接入账"
        '
        '户间转账ToolStripMenuItem
        '
        Me.户间转账ToolStripMenuItem.Image = My.Resources.Resources.eMate_300
        Me.户间转账ToolStripMenuItem.Name = "户间转账ToolStripMenuItem"
        Me.户间转账ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.户间转账ToolStripMenuItem.Text = "户间转账"
        '
        '现金银行ToolStripMenuItem
        '
        Me.现金银行ToolStripMenuItem.Image = My.Resources.Resources.Community_Center
        Me.现金银行ToolStripMenuItem.Name = "现金银行ToolStripMenuItem"
        Me.现金银行ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.现金银行ToolStripMenuItem.Text = "现金银行"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(121, 6)
        '
        '充值记录ToolStripMenuItem
        '
        Me.充值记录ToolStripMenuItem.Image = My.Resources.Resources.TextTemplate
        Me.充值记录ToolStripMenuItem.Name = "充值记录ToolStripMenuItem"
        Me.充值记录ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.充值记录ToolStripMenuItem.Text = "充值记录"
        '
        '预存付款ToolStripMenuItem
        '
        Me.预存付款ToolStripMenuItem.Image = My.Resources.Resources._32
        Me.预存付款ToolStripMenuItem.Name = "预存付款ToolStripMenuItem"
        Me.预存付款ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.预存付款ToolStripMenuItem.Text = "预存付款"
        '
        '消费记录ToolStripMenuItem
        '
        Me.消费记录ToolStripMenuItem.Image = My.Resources.Resources.Applications_AppleWorks_6
        Me.消费记录ToolStripMenuItem.Name = "消费记录ToolStripMenuItem"
        Me.消费记录ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.消费记录ToolStripMenuItem.Text = "消费记录"
        '
        '报表汇总ToolStripMenuItem
        '
        Me.报表汇总ToolStripMenuItem.Name = "报表汇总ToolStripMenuItem"
        Me.报表汇总ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.报表汇总ToolStripMenuItem.Text = "报表汇总"
        '
        '系统管理ToolStripMenuItem
        '
        Me.系统管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.产品设置ToolStripMenuItem, Me.会员类别ToolStripMenuItem, Me.服务内容ToolStripMenuItem, Me.ToolStripSeparator14})
        Me.系统管理ToolStripMenuItem.Name = "系统管理ToolStripMenuItem"
        Me.系统管理ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.系统管理ToolStripMenuItem.Text = "系统管理"
        '
        '产品设置ToolStripMenuItem
        '
        Me.产品设置ToolStripMenuItem.Image = My.Resources.Resources.System_Stuff
        Me.产品设置ToolStripMenuItem.Name = "产品设置ToolStripMenuItem"
        Me.产品设置ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.产品设置ToolStripMenuItem.Text = "产品设置"
        '
        '会员类别ToolStripMenuItem
        '
        Me.会员类别ToolStripMenuItem.Image = My.Resources.Resources.Applications_MSN
        Me.会员类别ToolStripMenuItem.Name = "会员类别ToolStripMenuItem"
        Me.会员类别ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.会员类别ToolStripMenuItem.Text = "客户类别"
        '
        '服务内容ToolStripMenuItem
        '
        Me.服务内容ToolStripMenuItem.Image = My.Resources.Resources.orange_install
        Me.服务内容ToolStripMenuItem.Name = "服务内容ToolStripMenuItem"
        Me.服务内容ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.服务内容ToolStripMenuItem.Text = "服务内容"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(121, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.数据库备份还原ToolStripMenuItem, Me.权限设置ToolStripMenuItem, Me.修改密码ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(68, 21)
        Me.ToolStripMenuItem1.Text = "系统设置"
        '
        '数据库备份还原ToolStripMenuItem
        '
        Me.数据库备份还原ToolStripMenuItem.Image = My.Resources.Resources.Yamaha_Speakers
        Me.数据库备份还原ToolStripMenuItem.Name = "数据库备份还原ToolStripMenuItem"
        Me.数据库备份还原ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.数据库备份还原ToolStripMenuItem.Text = "数据库备份还原"
        '
        '权限设置ToolStripMenuItem
        '
        Me.权限设置ToolStripMenuItem.Image = My.Resources.Resources.Users
        Me.权限设置ToolStripMenuItem.Name = "权限设置ToolStripMenuItem"
        Me.权限设置ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.权限设置ToolStripMenuItem.Text = "权限设置"
        '
        '修改密码ToolStripMenuItem
        '
        Me.修改密码ToolStripMenuItem.Image = My.Resources.Resources.t
        Me.修改密码ToolStripMenuItem.Name = "修改密码ToolStripMenuItem"
        Me.修改密码ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.修改密码ToolStripMenuItem.Text = "修改密码"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(64, 21)
        Me.WindowsMenu.Text = "窗口(&W)"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.NewWindowToolStripMenuItem.Text = "新建窗口(&N)"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.CascadeToolStripMenuItem.Text = "层叠(&C)"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.TileVerticalToolStripMenuItem.Text = "垂直平铺(&V)"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "水平平铺(&H)"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.CloseAllToolStripMenuItem.Text = "全部关闭(&L)"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "排列图标(&A)"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(60, 21)
        Me.ViewMenu.Text = "视图(&V)"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.ToolBarToolStripMenuItem.Text = "工具栏(&T)"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.StatusBarToolStripMenuItem.Text = "状态栏(&S)"
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于ToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.帮助ToolStripMenuItem.Text = "帮助"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.关于ToolStripMenuItem.Text = "关于"
        '
        'ToolStrip
        '
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.ToolStripSeparator3, Me.ToolStripButton2, Me.ToolStripButton3, Me.SaveToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.PrintToolStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton, Me.ToolStripButton6})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(938, 56)
        Me.ToolStrip.TabIndex = 7
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Image = My.Resources.Resources.eConference
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.NewToolStripButton.Text = "新增客户"
        Me.NewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.Users
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton2.Text = "租出管理"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources._71
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton3.Text = "合同完成"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Image = My.Resources.Resources.M_M_s_calculator
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(48, 53)
        Me.SaveToolStripButton.Text = "结算单"
        Me.SaveToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.Image = My.Resources.Resources.TextTemplate
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.PrintPreviewToolStripButton.Text = "租期报停"
        Me.PrintPreviewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.System_Stuff
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(60, 53)
        Me.ToolStripButton5.Text = "丢失赔偿"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 56)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.Image = My.Resources.Resources.eCash
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.PrintToolStripButton.Text = "收款管理"
        Me.PrintToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 56)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.Image = My.Resources.Resources.alarm_clock
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(60, 53)
        Me.HelpToolStripButton.Text = "综合提醒"
        Me.HelpToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 53)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 469)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(938, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel1.Text = "时间："
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(134, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(12, 17)
        Me.ToolStripStatusLabel3.Text = " "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel4.Text = "使用者："
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(134, 17)
        Me.ToolStripStatusLabel5.Text = "ToolStripStatusLabel5"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(938, 491)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "办公设备租赁管理系统"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 业务功能ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 业务设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新增会员ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 仓库管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 零售管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 财务管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 报表汇总ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 会员服务ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员活动ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员投诉ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员积分ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 配送安装调试ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保险理赔ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 员工信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 供应商信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 部门信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 物品信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 仓库信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购类型ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 供应商类型ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 供应商级别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 供应商来源ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 付款方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 产品设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据库备份还原ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 权限设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 修改密码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会员类别ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 服务内容ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 零售单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 零售退货单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购申请单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购询价ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 供应商选择ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 采购订单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购合同ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 采购到货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购退货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 入库ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 出库ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 转库ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 盘点ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 库存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 库存警告ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 库存报表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 应付单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 预付单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 付款单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退款单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 费用单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 收入单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 直接入账ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 户间转账ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 现金银行ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 充值记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 预存付款ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 消费记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton

End Class
